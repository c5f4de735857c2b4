<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukZestawienieRejestrowVat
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FkwydrukrejestrvatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRejestryVAT = New VelveZo.DataSetRejestryVAT()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnerejestryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnetypyrejestrowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.myComboBoxRejestr = New VelveZo.myComboBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyIntegerBoxNumerPozycjiDo = New VelveZo.myIntegerBox(Me.components)
        Me.MyIntegerBoxNumerPozycjiOd = New VelveZo.myIntegerBox(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.Fk_wspolne_rejestryTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rejestryTableAdapter()
        Me.Fk_wspolne_typy_rejestrowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_typy_rejestrowTableAdapter()
        Me.Fk_wydruk_rejestr_vatTableAdapter = New VelveZo.DataSetRejestryVATTableAdapters.fk_wydruk_rejestr_vatTableAdapter()
        CType(Me.FkwydrukrejestrvatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnerejestryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnetypyrejestrowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FkwydrukrejestrvatBindingSource
        '
        Me.FkwydrukrejestrvatBindingSource.DataMember = "fk_wydruk_rejestr_vat"
        Me.FkwydrukrejestrvatBindingSource.DataSource = Me.DataSetRejestryVAT
        '
        'DataSetRejestryVAT
        '
        Me.DataSetRejestryVAT.DataSetName = "DataSetRejestryVAT"
        Me.DataSetRejestryVAT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolneokresybilansoweBindingSource
        '
        Me.FkwspolneokresybilansoweBindingSource.DataMember = "fk_wspolne_okresy_bilansowe"
        Me.FkwspolneokresybilansoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolneokresyBindingSource
        '
        Me.FkwspolneokresyBindingSource.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnenaglowekwydrukowBindingSource
        '
        Me.FkwspolnenaglowekwydrukowBindingSource.DataMember = "fk_wspolne_naglowek_wydrukow"
        Me.FkwspolnenaglowekwydrukowBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnerejestryBindingSource
        '
        Me.FkwspolnerejestryBindingSource.DataMember = "fk_wspolne_rejestry"
        Me.FkwspolnerejestryBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnetypyrejestrowBindingSource
        '
        Me.FkwspolnetypyrejestrowBindingSource.DataMember = "fk_wspolne_typy_rejestrow"
        Me.FkwspolnetypyrejestrowBindingSource.DataSource = Me.DataSetWspolne
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ReportViewer1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(892, 441)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 105)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.myComboBoxRejestr)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.MyIntegerBoxNumerPozycjiDo)
        Me.GroupBox2.Controls.Add(Me.MyIntegerBoxNumerPozycjiOd)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(622, 102)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'myComboBoxRejestr
        '
        Me.myComboBoxRejestr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxRejestr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxRejestr.DataSource = Me.FkwspolnerejestryBindingSource
        Me.myComboBoxRejestr.DisplayMember = "v_nazwa_rejestru"
        Me.myComboBoxRejestr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxRejestr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxRejestr.FormattingEnabled = True
        Me.myComboBoxRejestr.Location = New System.Drawing.Point(78, 16)
        Me.myComboBoxRejestr.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxRejestr.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxRejestr.Name = "myComboBoxRejestr"
        Me.myComboBoxRejestr.Size = New System.Drawing.Size(303, 23)
        Me.myComboBoxRejestr.TabIndex = 0
        Me.myComboBoxRejestr.ValueMember = "id_rejestr"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Rejestr:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(159, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 15)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 15)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Pozycja:"
        '
        'MyIntegerBoxNumerPozycjiDo
        '
        Me.MyIntegerBoxNumerPozycjiDo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyIntegerBoxNumerPozycjiDo.Location = New System.Drawing.Point(176, 45)
        Me.MyIntegerBoxNumerPozycjiDo.myAutoSelect = False
        Me.MyIntegerBoxNumerPozycjiDo.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyIntegerBoxNumerPozycjiDo.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyIntegerBoxNumerPozycjiDo.myMaxLength = 6
        Me.MyIntegerBoxNumerPozycjiDo.myValue = 0
        Me.MyIntegerBoxNumerPozycjiDo.Name = "MyIntegerBoxNumerPozycjiDo"
        Me.MyIntegerBoxNumerPozycjiDo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyIntegerBoxNumerPozycjiDo.Size = New System.Drawing.Size(75, 21)
        Me.MyIntegerBoxNumerPozycjiDo.TabIndex = 2
        Me.MyIntegerBoxNumerPozycjiDo.Text = "0"
        Me.MyIntegerBoxNumerPozycjiDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyIntegerBoxNumerPozycjiDo.ValidatingType = GetType(Integer)
        '
        'MyIntegerBoxNumerPozycjiOd
        '
        Me.MyIntegerBoxNumerPozycjiOd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyIntegerBoxNumerPozycjiOd.Location = New System.Drawing.Point(78, 45)
        Me.MyIntegerBoxNumerPozycjiOd.myAutoSelect = False
        Me.MyIntegerBoxNumerPozycjiOd.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyIntegerBoxNumerPozycjiOd.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyIntegerBoxNumerPozycjiOd.myMaxLength = 6
        Me.MyIntegerBoxNumerPozycjiOd.myValue = 0
        Me.MyIntegerBoxNumerPozycjiOd.Name = "MyIntegerBoxNumerPozycjiOd"
        Me.MyIntegerBoxNumerPozycjiOd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyIntegerBoxNumerPozycjiOd.Size = New System.Drawing.Size(75, 21)
        Me.MyIntegerBoxNumerPozycjiOd.TabIndex = 1
        Me.MyIntegerBoxNumerPozycjiOd.Text = "0"
        Me.MyIntegerBoxNumerPozycjiOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyIntegerBoxNumerPozycjiOd.ValidatingType = GetType(Integer)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.myButtonPrzygotuj)
        Me.GroupBox1.Controls.Add(Me.myComboBoxMiesiac)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(648, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 102)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(72, 73)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(150, 23)
        Me.myButtonPrzygotuj.TabIndex = 1
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'myComboBoxMiesiac
        '
        Me.myComboBoxMiesiac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiac.FormattingEnabled = True
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(72, 16)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(150, 23)
        Me.myComboBoxMiesiac.TabIndex = 0
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Miesiąc:"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "sigmapiw_fkd_raport"
        ReportDataSource1.Value = Me.FkwydrukrejestrvatBindingSource
        ReportDataSource2.Name = "sigmapiw_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "sigmapiw_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "sigmapiw_fkd_naglowek"
        ReportDataSource4.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource5.Name = "sigmapiw_fkd_rejestry"
        ReportDataSource5.Value = Me.FkwspolnerejestryBindingSource
        ReportDataSource6.Name = "sigmapiw_fkd_typy_rejestrow"
        ReportDataSource6.Value = Me.FkwspolnetypyrejestrowBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Rejestr VAT.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 114)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 324)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.TabStop = False
        '
        'StatusStripNaglowek1
        '
        Me.StatusStripNaglowek1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripNaglowek1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripNaglowek1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripNaglowek1.Name = "StatusStripNaglowek1"
        Me.StatusStripNaglowek1.Size = New System.Drawing.Size(892, 25)
        Me.StatusStripNaglowek1.TabIndex = 2
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_naglowek_wydrukowTableAdapter
        '
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_rejestryTableAdapter
        '
        Me.Fk_wspolne_rejestryTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_typy_rejestrowTableAdapter
        '
        Me.Fk_wspolne_typy_rejestrowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wydruk_rejestr_vatTableAdapter
        '
        Me.Fk_wydruk_rejestr_vatTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukZestawienieRejestrowVat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukZestawienieRejestrowVat"
        Me.ShowInTaskbar = False
        Me.Text = "Rejestr VAT"
        CType(Me.FkwydrukrejestrvatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnerejestryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnetypyrejestrowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myComboBoxMiesiac As myComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents myButtonPrzygotuj As myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents myComboBoxRejestr As myComboBox
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents FkwspolnerejestryBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_rejestryTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_rejestryTableAdapter
    Friend WithEvents FkwspolnetypyrejestrowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_typy_rejestrowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_typy_rejestrowTableAdapter
    Friend WithEvents FkwydrukrejestrvatBindingSource As BindingSource
    Friend WithEvents DataSetRejestryVAT As DataSetRejestryVAT
    Friend WithEvents Fk_wydruk_rejestr_vatTableAdapter As DataSetRejestryVATTableAdapters.fk_wydruk_rejestr_vatTableAdapter
    Friend WithEvents Label2 As Label
    Friend WithEvents MyIntegerBoxNumerPozycjiDo As myIntegerBox
    Friend WithEvents MyIntegerBoxNumerPozycjiOd As myIntegerBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
End Class
