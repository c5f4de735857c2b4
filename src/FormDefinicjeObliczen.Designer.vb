<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormDefinicjeObliczen
    Inherits System.Windows.Forms.Form

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy Windows.  
    'Nie należy tego modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDefinicjeObliczen))
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.myComboBoxTyp = New VelveZo.myComboBox(Me.components)
        Me.FkedeklaracjewykazBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEDeklaracje = New VelveZo.DataSetEDeklaracje()
        Me.Fk_e_deklaracje_wykazTableAdapter = New VelveZo.DataSetEDeklaracjeTableAdapters.fk_e_deklaracje_wykazTableAdapter()
        Me.DataSetSprawozdania = New VelveZo.DataSetSprawozdania()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.FksprawozdaniasymboleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkznakBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SprawozdaniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.SprawozdaniaTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter()
        Me.Fk_sprawozdania_symboleTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_symboleTableAdapter()
        Me.Fk_znakTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_znakTableAdapter()
        Me.FunkcjaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParametrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZnakDataGridViewTextBoxColumn = New VelveZo.myDataGridViewComboBoxColumn()
        Me.OpisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkedeklaracjewykazBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEDeklaracje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FksprawozdaniasymboleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkznakBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprawozdaniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStripNaglowek1
        '
        Me.StatusStripNaglowek1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripNaglowek1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripNaglowek1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripNaglowek1.Name = "StatusStripNaglowek1"
        Me.StatusStripNaglowek1.Size = New System.Drawing.Size(909, 25)
        Me.StatusStripNaglowek1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.myComboBoxTyp)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(909, 72)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Deklaracja:"
        '
        'myComboBoxTyp
        '
        Me.myComboBoxTyp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxTyp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxTyp.DataSource = Me.FkedeklaracjewykazBindingSource
        Me.myComboBoxTyp.DisplayMember = "tytul"
        Me.myComboBoxTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxTyp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxTyp.FormattingEnabled = True
        Me.myComboBoxTyp.Location = New System.Drawing.Point(96, 11)
        Me.myComboBoxTyp.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxTyp.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxTyp.Name = "myComboBoxTyp"
        Me.myComboBoxTyp.Size = New System.Drawing.Size(243, 23)
        Me.myComboBoxTyp.TabIndex = 2
        Me.myComboBoxTyp.ValueMember = "tytul"
        '
        'FkedeklaracjewykazBindingSource
        '
        Me.FkedeklaracjewykazBindingSource.DataMember = "fk_e_deklaracje_wykaz"
        Me.FkedeklaracjewykazBindingSource.DataSource = Me.DataSetEDeklaracje
        '
        'DataSetEDeklaracje
        '
        Me.DataSetEDeklaracje.DataSetName = "DataSetEDeklaracje"
        Me.DataSetEDeklaracje.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fk_e_deklaracje_wykazTableAdapter
        '
        Me.Fk_e_deklaracje_wykazTableAdapter.ClearBeforeFill = True
        '
        'DataSetSprawozdania
        '
        Me.DataSetSprawozdania.DataSetName = "DataSetSprawozdania"
        Me.DataSetSprawozdania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridMyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FunkcjaDataGridViewTextBoxColumn, Me.PoleDataGridViewTextBoxColumn, Me.ParametrDataGridViewTextBoxColumn, Me.ZnakDataGridViewTextBoxColumn, Me.OpisDataGridViewTextBoxColumn})
        Me.GridMyDataGridView.DataSource = Me.SprawozdaniaBindingSource
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 106)
        Me.GridMyDataGridView.myBindingNavigator = Me.MyBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(909, 321)
        Me.GridMyDataGridView.TabIndex = 2
        '
        'FksprawozdaniasymboleBindingSource
        '
        Me.FksprawozdaniasymboleBindingSource.DataMember = "fk_sprawozdania_symbole"
        Me.FksprawozdaniasymboleBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'FkznakBindingSource
        '
        Me.FkznakBindingSource.DataMember = "fk_znak"
        Me.FkznakBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'SprawozdaniaBindingSource
        '
        Me.SprawozdaniaBindingSource.DataMember = "sprawozdania"
        Me.SprawozdaniaBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'MyBindingNavigator
        '
        Me.MyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MyBindingNavigator.ImageDEL = CType(resources.GetObject("MyBindingNavigator.ImageDEL"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageENT = CType(resources.GetObject("MyBindingNavigator.ImageENT"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageESC = CType(resources.GetObject("MyBindingNavigator.ImageESC"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF1 = CType(resources.GetObject("MyBindingNavigator.ImageF1"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF10 = CType(resources.GetObject("MyBindingNavigator.ImageF10"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF11 = CType(resources.GetObject("MyBindingNavigator.ImageF11"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF12 = CType(resources.GetObject("MyBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF2 = CType(resources.GetObject("MyBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF3 = CType(resources.GetObject("MyBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF4 = CType(resources.GetObject("MyBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF5 = CType(resources.GetObject("MyBindingNavigator.ImageF5"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF6 = CType(resources.GetObject("MyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF7 = CType(resources.GetObject("MyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF8 = CType(resources.GetObject("MyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageF9 = CType(resources.GetObject("MyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageINS = CType(resources.GetObject("MyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.MyBindingNavigator.ImageSpace = CType(resources.GetObject("MyBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.MyBindingNavigator.Location = New System.Drawing.Point(0, 430)
        Me.MyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.MyBindingNavigator.myColorEnter = System.Drawing.Color.Empty
        Me.MyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.MyBindingNavigator.Name = "MyBindingNavigator"
        Me.MyBindingNavigator.OdblokowaneDEL = False
        Me.MyBindingNavigator.OdblokowaneENT = False
        Me.MyBindingNavigator.OdblokowaneESC = False
        Me.MyBindingNavigator.OdblokowaneF1 = False
        Me.MyBindingNavigator.OdblokowaneF10 = False
        Me.MyBindingNavigator.OdblokowaneF11 = False
        Me.MyBindingNavigator.OdblokowaneF12 = False
        Me.MyBindingNavigator.OdblokowaneF2 = False
        Me.MyBindingNavigator.OdblokowaneF3 = False
        Me.MyBindingNavigator.OdblokowaneF4 = False
        Me.MyBindingNavigator.OdblokowaneF5 = False
        Me.MyBindingNavigator.OdblokowaneF6 = False
        Me.MyBindingNavigator.OdblokowaneF7 = False
        Me.MyBindingNavigator.OdblokowaneF8 = False
        Me.MyBindingNavigator.OdblokowaneF9 = False
        Me.MyBindingNavigator.OdblokowaneINS = False
        Me.MyBindingNavigator.OdblokowaneMOVE = True
        Me.MyBindingNavigator.OdblokowaneSpace = False
        Me.MyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.MyBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.MyBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.MyBindingNavigator.OpisF1 = "F1"
        Me.MyBindingNavigator.OpisF10 = "F10"
        Me.MyBindingNavigator.OpisF11 = "F11"
        Me.MyBindingNavigator.OpisF12 = "F12"
        Me.MyBindingNavigator.OpisF2 = "F2"
        Me.MyBindingNavigator.OpisF3 = "F3"
        Me.MyBindingNavigator.OpisF4 = "F4"
        Me.MyBindingNavigator.OpisF5 = "F5"
        Me.MyBindingNavigator.OpisF6 = "F6"
        Me.MyBindingNavigator.OpisF7 = "F7"
        Me.MyBindingNavigator.OpisF8 = "F8"
        Me.MyBindingNavigator.OpisF9 = "F9"
        Me.MyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.MyBindingNavigator.OpisSpace = "Space"
        Me.MyBindingNavigator.Size = New System.Drawing.Size(909, 25)
        Me.MyBindingNavigator.TabIndex = 3
        Me.MyBindingNavigator.WidoczneDEL = False
        Me.MyBindingNavigator.WidoczneENT = False
        Me.MyBindingNavigator.WidoczneESC = False
        Me.MyBindingNavigator.WidoczneF1 = False
        Me.MyBindingNavigator.WidoczneF10 = False
        Me.MyBindingNavigator.WidoczneF11 = False
        Me.MyBindingNavigator.WidoczneF12 = False
        Me.MyBindingNavigator.WidoczneF2 = False
        Me.MyBindingNavigator.WidoczneF3 = False
        Me.MyBindingNavigator.WidoczneF4 = False
        Me.MyBindingNavigator.WidoczneF5 = False
        Me.MyBindingNavigator.WidoczneF6 = False
        Me.MyBindingNavigator.WidoczneF7 = False
        Me.MyBindingNavigator.WidoczneF8 = False
        Me.MyBindingNavigator.WidoczneF9 = False
        Me.MyBindingNavigator.WidoczneINS = False
        Me.MyBindingNavigator.WidoczneSpace = False
        '
        'SprawozdaniaTableAdapter
        '
        Me.SprawozdaniaTableAdapter.ClearBeforeFill = True
        '
        'Fk_sprawozdania_symboleTableAdapter
        '
        Me.Fk_sprawozdania_symboleTableAdapter.ClearBeforeFill = True
        '
        'Fk_znakTableAdapter
        '
        Me.Fk_znakTableAdapter.ClearBeforeFill = True
        '
        'FunkcjaDataGridViewTextBoxColumn
        '
        Me.FunkcjaDataGridViewTextBoxColumn.DataPropertyName = "funkcja"
        Me.FunkcjaDataGridViewTextBoxColumn.DataSource = Me.FksprawozdaniasymboleBindingSource
        Me.FunkcjaDataGridViewTextBoxColumn.DisplayMember = "nazwa"
        Me.FunkcjaDataGridViewTextBoxColumn.HeaderText = "Funkcja"
        Me.FunkcjaDataGridViewTextBoxColumn.Name = "FunkcjaDataGridViewTextBoxColumn"
        Me.FunkcjaDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FunkcjaDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FunkcjaDataGridViewTextBoxColumn.ValueMember = "symbol"
        Me.FunkcjaDataGridViewTextBoxColumn.Width = 300
        '
        'PoleDataGridViewTextBoxColumn
        '
        Me.PoleDataGridViewTextBoxColumn.DataPropertyName = "pole"
        Me.PoleDataGridViewTextBoxColumn.HeaderText = "Pole"
        Me.PoleDataGridViewTextBoxColumn.Name = "PoleDataGridViewTextBoxColumn"
        Me.PoleDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ParametrDataGridViewTextBoxColumn
        '
        Me.ParametrDataGridViewTextBoxColumn.DataPropertyName = "parametr"
        Me.ParametrDataGridViewTextBoxColumn.HeaderText = "Parametr"
        Me.ParametrDataGridViewTextBoxColumn.Name = "ParametrDataGridViewTextBoxColumn"
        '
        'ZnakDataGridViewTextBoxColumn
        '
        Me.ZnakDataGridViewTextBoxColumn.DataPropertyName = "znak"
        Me.ZnakDataGridViewTextBoxColumn.DataSource = Me.FkznakBindingSource
        Me.ZnakDataGridViewTextBoxColumn.DisplayMember = "nazwa"
        Me.ZnakDataGridViewTextBoxColumn.HeaderText = "Znak"
        Me.ZnakDataGridViewTextBoxColumn.Name = "ZnakDataGridViewTextBoxColumn"
        Me.ZnakDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ZnakDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ZnakDataGridViewTextBoxColumn.ValueMember = "znak"
        Me.ZnakDataGridViewTextBoxColumn.Width = 60
        '
        'OpisDataGridViewTextBoxColumn
        '
        Me.OpisDataGridViewTextBoxColumn.DataPropertyName = "opis"
        Me.OpisDataGridViewTextBoxColumn.HeaderText = "Opis"
        Me.OpisDataGridViewTextBoxColumn.Name = "OpisDataGridViewTextBoxColumn"
        Me.OpisDataGridViewTextBoxColumn.Width = 300
        '
        'FormDefinicjeObliczen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 455)
        Me.Controls.Add(Me.MyBindingNavigator)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormDefinicjeObliczen"
        Me.Text = "Definicje obliczeń"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkedeklaracjewykazBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEDeklaracje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FksprawozdaniasymboleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkznakBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprawozdaniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusStripNaglowek1 As VelveZo.StatusStripNaglowek
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents myComboBoxTyp As VelveZo.myComboBox
    Friend WithEvents DataSetEDeklaracje As VelveZo.DataSetEDeklaracje
    Friend WithEvents FkedeklaracjewykazBindingSource As BindingSource
    Friend WithEvents Fk_e_deklaracje_wykazTableAdapter As VelveZo.DataSetEDeklaracjeTableAdapters.fk_e_deklaracje_wykazTableAdapter
    Friend WithEvents DataSetSprawozdania As VelveZo.DataSetSprawozdania
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents SprawozdaniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SprawozdaniaTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter
    Friend WithEvents MyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents Fk_sprawozdania_symboleTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_symboleTableAdapter
    Friend WithEvents Fk_znakTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_znakTableAdapter
    Friend WithEvents FkznakBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FksprawozdaniasymboleBindingSource As BindingSource
    Friend WithEvents FunkcjaDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents PoleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParametrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZnakDataGridViewTextBoxColumn As myDataGridViewComboBoxColumn
    Friend WithEvents OpisDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
