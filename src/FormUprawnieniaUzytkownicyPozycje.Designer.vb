<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUprawnieniaUzytkownicyPozycje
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
        Me.GrupyuprawnienBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetUprawnienia = New VelveZo.DataSetUprawnienia()
        Me.UprawnieniauzytkownikowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Uprawnienia_uzytkownikowTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.uprawnienia_uzytkownikowTableAdapter()
        Me.Grupy_uprawnienTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.grupy_uprawnienTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.IdgrupauprawnienDataGridViewTextBoxColumn = New VelveZo.myDataGridViewComboBoxColumn()
        Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IduzytkownikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        CType(Me.GrupyuprawnienBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UprawnieniauzytkownikowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrupyuprawnienBindingSource
        '
        Me.GrupyuprawnienBindingSource.DataMember = "grupy_uprawnien"
        Me.GrupyuprawnienBindingSource.DataSource = Me.DataSetUprawnienia
        '
        'DataSetUprawnienia
        '
        Me.DataSetUprawnienia.DataSetName = "DataSetUprawnienia"
        Me.DataSetUprawnienia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UprawnieniauzytkownikowBindingSource
        '
        Me.UprawnieniauzytkownikowBindingSource.DataMember = "uprawnienia_uzytkownikow"
        Me.UprawnieniauzytkownikowBindingSource.DataSource = Me.DataSetUprawnienia
        '
        'Uprawnienia_uzytkownikowTableAdapter
        '
        Me.Uprawnienia_uzytkownikowTableAdapter.ClearBeforeFill = True
        '
        'Grupy_uprawnienTableAdapter
        '
        Me.Grupy_uprawnienTableAdapter.ClearBeforeFill = True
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdgrupauprawnienDataGridViewTextBoxColumn, Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn, Me.IduzytkownikDataGridViewTextBoxColumn})
        Me.GridMyDataGridView.DataSource = Me.UprawnieniauzytkownikowBindingSource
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(687, 416)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'IdgrupauprawnienDataGridViewTextBoxColumn
        '
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.DataPropertyName = "id_grupa_uprawnien"
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.DataSource = Me.GrupyuprawnienBindingSource
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.DisplayMember = "grupa_uprawnien"
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.HeaderText = "Grupa uprawnień"
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.Name = "IdgrupauprawnienDataGridViewTextBoxColumn"
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.ValueMember = "id_grupa_uprawnien"
        Me.IdgrupauprawnienDataGridViewTextBoxColumn.Width = 500
        '
        'IduprawnienieuzytkownikaDataGridViewTextBoxColumn
        '
        Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn.DataPropertyName = "id_uprawnienie_uzytkownika"
        Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn.HeaderText = "id_uprawnienie_uzytkownika"
        Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn.Name = "IduprawnienieuzytkownikaDataGridViewTextBoxColumn"
        Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IduprawnienieuzytkownikaDataGridViewTextBoxColumn.Visible = False
        '
        'IduzytkownikDataGridViewTextBoxColumn
        '
        Me.IduzytkownikDataGridViewTextBoxColumn.DataPropertyName = "id_uzytkownik"
        Me.IduzytkownikDataGridViewTextBoxColumn.HeaderText = "id_uzytkownik"
        Me.IduzytkownikDataGridViewTextBoxColumn.Name = "IduzytkownikDataGridViewTextBoxColumn"
        Me.IduzytkownikDataGridViewTextBoxColumn.Visible = False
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
        Me.GridBindingNavigator.Size = New System.Drawing.Size(687, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(687, 25)
        Me.Naglowek.TabIndex = 2
        '
        'FormUprawnieniaUzytkownicyPozycje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 466)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.GridBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormUprawnieniaUzytkownicyPozycje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uprawnienia użytkownika"
        CType(Me.GrupyuprawnienBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UprawnieniauzytkownikowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents GridBindingNavigator As myBindingNavigator
    Friend WithEvents DataSetUprawnienia As DataSetUprawnienia
    Friend WithEvents UprawnieniauzytkownikowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Uprawnienia_uzytkownikowTableAdapter As DataSetUprawnieniaTableAdapters.uprawnienia_uzytkownikowTableAdapter
    Friend WithEvents GrupyuprawnienBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grupy_uprawnienTableAdapter As DataSetUprawnieniaTableAdapters.grupy_uprawnienTableAdapter
    Friend WithEvents IdgrupauprawnienDataGridViewTextBoxColumn As myDataGridViewComboBoxColumn
    Friend WithEvents IduprawnienieuzytkownikaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IduzytkownikDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
