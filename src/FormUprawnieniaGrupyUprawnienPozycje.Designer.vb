<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUprawnieniaGrupyUprawnienPozycje
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FunkcjeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetUprawnienia = New VelveZo.DataSetUprawnienia()
        Me.UprawnieniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UprawnieniaTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.uprawnieniaTableAdapter()
        Me.FunkcjeTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.funkcjeTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.id_funkcjaColumn = New VelveZo.myDataGridViewComboBoxColumn()
        Me.przegladanieColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.edycjaColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dodawanieColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.usuwanieColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.uruchamianieColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.id_grupa_uprawnienColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_uprawnienieColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        CType(Me.FunkcjeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UprawnieniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FunkcjeBindingSource
        '
        Me.FunkcjeBindingSource.DataMember = "funkcje"
        Me.FunkcjeBindingSource.DataSource = Me.DataSetUprawnienia
        '
        'DataSetUprawnienia
        '
        Me.DataSetUprawnienia.DataSetName = "DataSetUprawnienia"
        Me.DataSetUprawnienia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UprawnieniaBindingSource
        '
        Me.UprawnieniaBindingSource.DataMember = "uprawnienia"
        Me.UprawnieniaBindingSource.DataSource = Me.DataSetUprawnienia
        '
        'UprawnieniaTableAdapter
        '
        Me.UprawnieniaTableAdapter.ClearBeforeFill = True
        '
        'FunkcjeTableAdapter
        '
        Me.FunkcjeTableAdapter.ClearBeforeFill = True
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_funkcjaColumn, Me.przegladanieColumn, Me.edycjaColumn, Me.dodawanieColumn, Me.usuwanieColumn, Me.uruchamianieColumn, Me.id_grupa_uprawnienColumn, Me.id_uprawnienieColumn})
        Me.GridMyDataGridView.DataSource = Me.UprawnieniaBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.GridBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(892, 416)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'id_funkcjaColumn
        '
        Me.id_funkcjaColumn.DataPropertyName = "id_funkcja"
        Me.id_funkcjaColumn.DataSource = Me.FunkcjeBindingSource
        Me.id_funkcjaColumn.DisplayMember = "nazwa_funkcji"
        Me.id_funkcjaColumn.HeaderText = "Formularz/Raport/Funkcja"
        Me.id_funkcjaColumn.Name = "id_funkcjaColumn"
        Me.id_funkcjaColumn.ReadOnly = True
        Me.id_funkcjaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_funkcjaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.id_funkcjaColumn.ValueMember = "id_funkcja"
        Me.id_funkcjaColumn.Width = 400
        '
        'przegladanieColumn
        '
        Me.przegladanieColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.przegladanieColumn.DataPropertyName = "przegladanie"
        Me.przegladanieColumn.HeaderText = "Przeglądanie"
        Me.przegladanieColumn.Name = "przegladanieColumn"
        Me.przegladanieColumn.Width = 87
        '
        'edycjaColumn
        '
        Me.edycjaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.edycjaColumn.DataPropertyName = "edycja"
        Me.edycjaColumn.HeaderText = "Edycja"
        Me.edycjaColumn.Name = "edycjaColumn"
        Me.edycjaColumn.Width = 50
        '
        'dodawanieColumn
        '
        Me.dodawanieColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dodawanieColumn.DataPropertyName = "dodawanie"
        Me.dodawanieColumn.HeaderText = "Dodawanie"
        Me.dodawanieColumn.Name = "dodawanieColumn"
        Me.dodawanieColumn.Width = 76
        '
        'usuwanieColumn
        '
        Me.usuwanieColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.usuwanieColumn.DataPropertyName = "usuwanie"
        Me.usuwanieColumn.HeaderText = "Usuwanie"
        Me.usuwanieColumn.Name = "usuwanieColumn"
        Me.usuwanieColumn.Width = 69
        '
        'uruchamianieColumn
        '
        Me.uruchamianieColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.uruchamianieColumn.DataPropertyName = "uruchamianie"
        Me.uruchamianieColumn.HeaderText = "Uruchamianie"
        Me.uruchamianieColumn.Name = "uruchamianieColumn"
        Me.uruchamianieColumn.Width = 92
        '
        'id_grupa_uprawnienColumn
        '
        Me.id_grupa_uprawnienColumn.DataPropertyName = "id_grupa_uprawnien"
        Me.id_grupa_uprawnienColumn.HeaderText = "id_grupa_uprawnien"
        Me.id_grupa_uprawnienColumn.Name = "id_grupa_uprawnienColumn"
        Me.id_grupa_uprawnienColumn.Visible = False
        '
        'id_uprawnienieColumn
        '
        Me.id_uprawnienieColumn.DataPropertyName = "id_uprawnienie"
        Me.id_uprawnienieColumn.HeaderText = "id_uprawnienie"
        Me.id_uprawnienieColumn.Name = "id_uprawnienieColumn"
        Me.id_uprawnienieColumn.ReadOnly = True
        Me.id_uprawnienieColumn.Visible = False
        '
        'GridBindingNavigator
        '
        Me.GridBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridBindingNavigator.Location = New System.Drawing.Point(0, 441)
        Me.GridBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.GridBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.GridBindingNavigator.Name = "GridBindingNavigator"
        Me.GridBindingNavigator.OdblokowaneDEL = False
        Me.GridBindingNavigator.OdblokowaneENT = False
        Me.GridBindingNavigator.OdblokowaneESC = False
        Me.GridBindingNavigator.OdblokowaneF1 = False
        Me.GridBindingNavigator.OdblokowaneF10 = False
        Me.GridBindingNavigator.OdblokowaneF11 = False
        Me.GridBindingNavigator.OdblokowaneF12 = False
        Me.GridBindingNavigator.OdblokowaneF2 = False
        Me.GridBindingNavigator.OdblokowaneF3 = False
        Me.GridBindingNavigator.OdblokowaneF4 = False
        Me.GridBindingNavigator.OdblokowaneF5 = False
        Me.GridBindingNavigator.OdblokowaneF6 = False
        Me.GridBindingNavigator.OdblokowaneF7 = False
        Me.GridBindingNavigator.OdblokowaneF8 = False
        Me.GridBindingNavigator.OdblokowaneF9 = False
        Me.GridBindingNavigator.OdblokowaneINS = False
        Me.GridBindingNavigator.OdblokowaneMOVE = True
        Me.GridBindingNavigator.OdblokowaneSpace = False
        Me.GridBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.GridBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.GridBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.GridBindingNavigator.OpisF1 = "F1"
        Me.GridBindingNavigator.OpisF10 = "F10"
        Me.GridBindingNavigator.OpisF11 = "F11"
        Me.GridBindingNavigator.OpisF12 = "F12"
        Me.GridBindingNavigator.OpisF2 = "F2"
        Me.GridBindingNavigator.OpisF3 = "F3"
        Me.GridBindingNavigator.OpisF4 = "F4"
        Me.GridBindingNavigator.OpisF5 = "F5"
        Me.GridBindingNavigator.OpisF6 = "F6"
        Me.GridBindingNavigator.OpisF7 = "F7"
        Me.GridBindingNavigator.OpisF8 = "F8"
        Me.GridBindingNavigator.OpisF9 = "F9"
        Me.GridBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.GridBindingNavigator.OpisSpace = "Space"
        Me.GridBindingNavigator.Size = New System.Drawing.Size(892, 25)
        Me.GridBindingNavigator.TabIndex = 3
        Me.GridBindingNavigator.WidoczneDEL = False
        Me.GridBindingNavigator.WidoczneENT = False
        Me.GridBindingNavigator.WidoczneESC = False
        Me.GridBindingNavigator.WidoczneF1 = False
        Me.GridBindingNavigator.WidoczneF10 = False
        Me.GridBindingNavigator.WidoczneF11 = False
        Me.GridBindingNavigator.WidoczneF12 = False
        Me.GridBindingNavigator.WidoczneF2 = False
        Me.GridBindingNavigator.WidoczneF3 = False
        Me.GridBindingNavigator.WidoczneF4 = False
        Me.GridBindingNavigator.WidoczneF5 = False
        Me.GridBindingNavigator.WidoczneF6 = False
        Me.GridBindingNavigator.WidoczneF7 = False
        Me.GridBindingNavigator.WidoczneF8 = False
        Me.GridBindingNavigator.WidoczneF9 = False
        Me.GridBindingNavigator.WidoczneINS = False
        Me.GridBindingNavigator.WidoczneSpace = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(892, 25)
        Me.Naglowek.TabIndex = 2
        '
        'FormUprawnieniaGrupyUprawnienPozycje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.GridBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormUprawnieniaGrupyUprawnienPozycje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uprawnienia do formularzy, raportów, funkcji"
        CType(Me.FunkcjeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UprawnieniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents GridBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetUprawnienia As VelveZo.DataSetUprawnienia
    Friend WithEvents UprawnieniaBindingSource As BindingSource
    Friend WithEvents UprawnieniaTableAdapter As VelveZo.DataSetUprawnieniaTableAdapters.uprawnieniaTableAdapter
    Friend WithEvents FunkcjeBindingSource As BindingSource
    Friend WithEvents FunkcjeTableAdapter As VelveZo.DataSetUprawnieniaTableAdapters.funkcjeTableAdapter
    Friend WithEvents id_funkcjaColumn As myDataGridViewComboBoxColumn
    Friend WithEvents przegladanieColumn As DataGridViewCheckBoxColumn
    Friend WithEvents edycjaColumn As DataGridViewCheckBoxColumn
    Friend WithEvents dodawanieColumn As DataGridViewCheckBoxColumn
    Friend WithEvents usuwanieColumn As DataGridViewCheckBoxColumn
    Friend WithEvents uruchamianieColumn As DataGridViewCheckBoxColumn
    Friend WithEvents id_grupa_uprawnienColumn As DataGridViewTextBoxColumn
    Friend WithEvents id_uprawnienieColumn As DataGridViewTextBoxColumn
End Class
