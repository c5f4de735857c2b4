<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRejestryVatFakturyWykaz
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.FkrejestryvatwykazfakturBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRejestryVAT = New VelveZo.DataSetRejestryVAT()
        Me.FakturyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.Fk_rejestry_vat_wykaz_fakturTableAdapter = New VelveZo.DataSetRejestryVATTableAdapters.fk_rejestry_vat_wykaz_fakturTableAdapter()
        Me.FakturyTableAdapter = New VelveZo.DataSetRejestryVATTableAdapters.fakturyTableAdapter()
        Me.rejestr_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_pozycji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_faktury_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dotyczy_faktury_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data1_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data2_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data3_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_faktura_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dokument_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrejestryvatwykazfakturBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AllowUserToAddRows = False
        Me.GridMyDataGridView.AllowUserToDeleteRows = False
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridMyDataGridView.ColumnHeadersHeight = 46
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.rejestr_column, Me.numer_pozycji_column, Me.konto_column, Me.numer_faktury_column, Me.dotyczy_faktury_column, Me.data1_column, Me.data2_column, Me.data3_column, Me.id_faktura_column, Me.id_okres_bilansowy_column, Me.id_okres_column, Me.id_konto_column, Me.id_dokument_column})
        Me.GridMyDataGridView.DataSource = Me.FkrejestryvatwykazfakturBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.FakturyBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = False
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        Me.GridMyDataGridView.ReadOnly = True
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
        Me.GridMyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(884, 395)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'FkrejestryvatwykazfakturBindingSource
        '
        Me.FkrejestryvatwykazfakturBindingSource.DataMember = "fk_rejestry_vat_wykaz_faktur"
        Me.FkrejestryvatwykazfakturBindingSource.DataSource = Me.DataSetRejestryVAT
        '
        'DataSetRejestryVAT
        '
        Me.DataSetRejestryVAT.DataSetName = "DataSetRejestryVAT"
        Me.DataSetRejestryVAT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FakturyBindingNavigator
        '
        Me.FakturyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FakturyBindingNavigator.Location = New System.Drawing.Point(0, 420)
        Me.FakturyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.FakturyBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.FakturyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.FakturyBindingNavigator.Name = "FakturyBindingNavigator"
        Me.FakturyBindingNavigator.OdblokowaneDEL = False
        Me.FakturyBindingNavigator.OdblokowaneENT = False
        Me.FakturyBindingNavigator.OdblokowaneESC = False
        Me.FakturyBindingNavigator.OdblokowaneF11 = False
        Me.FakturyBindingNavigator.OdblokowaneINS = False
        Me.FakturyBindingNavigator.OdblokowaneMOVE = True
        Me.FakturyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.FakturyBindingNavigator.OpisENT = "Popraw (Enter)"
        Me.FakturyBindingNavigator.OpisESC = "Zamknij (Esc)"
        Me.FakturyBindingNavigator.OpisF11 = "Odśwież (F11)"
        Me.FakturyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.FakturyBindingNavigator.Size = New System.Drawing.Size(884, 25)
        Me.FakturyBindingNavigator.TabIndex = 3
        Me.FakturyBindingNavigator.WidoczneDEL = False
        Me.FakturyBindingNavigator.WidoczneENT = False
        Me.FakturyBindingNavigator.WidoczneESC = False
        Me.FakturyBindingNavigator.WidoczneF11 = False
        Me.FakturyBindingNavigator.WidoczneINS = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(884, 25)
        Me.Naglowek.TabIndex = 2
        '
        'Fk_rejestry_vat_wykaz_fakturTableAdapter
        '
        Me.Fk_rejestry_vat_wykaz_fakturTableAdapter.ClearBeforeFill = True
        '
        'FakturyTableAdapter
        '
        Me.FakturyTableAdapter.ClearBeforeFill = True
        '
        'rejestr_column
        '
        Me.rejestr_column.DataPropertyName = "rejestr"
        Me.rejestr_column.HeaderText = "Rejestr"
        Me.rejestr_column.Name = "rejestr_column"
        Me.rejestr_column.ReadOnly = True
        Me.rejestr_column.Width = 60
        '
        'numer_pozycji_column
        '
        Me.numer_pozycji_column.DataPropertyName = "numer_pozycji"
        Me.numer_pozycji_column.HeaderText = "Pozycja"
        Me.numer_pozycji_column.Name = "numer_pozycji_column"
        Me.numer_pozycji_column.ReadOnly = True
        Me.numer_pozycji_column.Width = 60
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "Konto kontrahenta"
        Me.konto_column.Name = "konto_column"
        Me.konto_column.ReadOnly = True
        Me.konto_column.Width = 120
        '
        'numer_faktury_column
        '
        Me.numer_faktury_column.DataPropertyName = "numer_faktury"
        Me.numer_faktury_column.HeaderText = "Numer faktury"
        Me.numer_faktury_column.Name = "numer_faktury_column"
        Me.numer_faktury_column.ReadOnly = True
        Me.numer_faktury_column.Width = 160
        '
        'dotyczy_faktury_column
        '
        Me.dotyczy_faktury_column.DataPropertyName = "dotyczy_faktury"
        Me.dotyczy_faktury_column.HeaderText = "Dotyczy faktury"
        Me.dotyczy_faktury_column.Name = "dotyczy_faktury_column"
        Me.dotyczy_faktury_column.ReadOnly = True
        Me.dotyczy_faktury_column.Width = 160
        '
        'data1_column
        '
        Me.data1_column.DataPropertyName = "data1"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.data1_column.DefaultCellStyle = DataGridViewCellStyle4
        Me.data1_column.HeaderText = "Data wystawienia"
        Me.data1_column.Name = "data1_column"
        Me.data1_column.ReadOnly = True
        Me.data1_column.Width = 90
        '
        'data2_column
        '
        Me.data2_column.DataPropertyName = "data2"
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.data2_column.DefaultCellStyle = DataGridViewCellStyle5
        Me.data2_column.HeaderText = "Data dostawy"
        Me.data2_column.Name = "data2_column"
        Me.data2_column.ReadOnly = True
        Me.data2_column.Width = 90
        '
        'data3_column
        '
        Me.data3_column.DataPropertyName = "data3"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.data3_column.DefaultCellStyle = DataGridViewCellStyle6
        Me.data3_column.HeaderText = "Data wpływu"
        Me.data3_column.Name = "data3_column"
        Me.data3_column.ReadOnly = True
        Me.data3_column.Width = 90
        '
        'id_faktura_column
        '
        Me.id_faktura_column.DataPropertyName = "id_faktura"
        Me.id_faktura_column.HeaderText = "id_faktura"
        Me.id_faktura_column.Name = "id_faktura_column"
        Me.id_faktura_column.ReadOnly = True
        Me.id_faktura_column.Visible = False
        Me.id_faktura_column.Width = 100
        '
        'id_okres_bilansowy_column
        '
        Me.id_okres_bilansowy_column.DataPropertyName = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.HeaderText = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.Name = "id_okres_bilansowy_column"
        Me.id_okres_bilansowy_column.ReadOnly = True
        Me.id_okres_bilansowy_column.Visible = False
        Me.id_okres_bilansowy_column.Width = 100
        '
        'id_okres_column
        '
        Me.id_okres_column.DataPropertyName = "id_okres"
        Me.id_okres_column.HeaderText = "id_okres"
        Me.id_okres_column.Name = "id_okres_column"
        Me.id_okres_column.ReadOnly = True
        Me.id_okres_column.Visible = False
        Me.id_okres_column.Width = 100
        '
        'id_konto_column
        '
        Me.id_konto_column.DataPropertyName = "id_konto"
        Me.id_konto_column.HeaderText = "id_konto"
        Me.id_konto_column.Name = "id_konto_column"
        Me.id_konto_column.ReadOnly = True
        Me.id_konto_column.Visible = False
        Me.id_konto_column.Width = 100
        '
        'id_dokument_column
        '
        Me.id_dokument_column.DataPropertyName = "id_dokument"
        Me.id_dokument_column.HeaderText = "id_dokument"
        Me.id_dokument_column.Name = "id_dokument_column"
        Me.id_dokument_column.ReadOnly = True
        Me.id_dokument_column.Visible = False
        Me.id_dokument_column.Width = 100
        '
        'FormRejestryVatFakturyWykaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 445)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.FakturyBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormRejestryVatFakturyWykaz"
        Me.Text = "Rejestry VAT"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrejestryvatwykazfakturBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents FakturyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetRejestryVAT As VelveZo.DataSetRejestryVAT
    Friend WithEvents FkrejestryvatwykazfakturBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_rejestry_vat_wykaz_fakturTableAdapter As VelveZo.DataSetRejestryVATTableAdapters.fk_rejestry_vat_wykaz_fakturTableAdapter
    Friend WithEvents FakturyTableAdapter As VelveZo.DataSetRejestryVATTableAdapters.fakturyTableAdapter
    Friend WithEvents rejestr_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_pozycji_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_faktury_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dotyczy_faktury_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data1_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data2_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data3_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_faktura_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dokument_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
