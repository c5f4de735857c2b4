<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukWyszukiwaniePozycjiKsiegowych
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FkwydrukwyszukiwaniepozycjiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDzienniki = New VelveZo.DataSetDzienniki()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnedziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MyStringBoxTresc = New VelveZo.myStringBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MyStringBoxKonto = New VelveZo.myStringBox(Me.components)
        Me.MyDecimalBoxKwota_waluty_do = New VelveZo.myDecimalBox(Me.components)
        Me.MyDecimalBoxKwota_waluty_od = New VelveZo.myDecimalBox(Me.components)
        Me.MyDecimalBoxKwota_do = New VelveZo.myDecimalBox(Me.components)
        Me.MyDecimalBoxKwota_od = New VelveZo.myDecimalBox(Me.components)
        Me.MyIntegerBoxNumer_dokumentu_do = New VelveZo.myIntegerBox(Me.components)
        Me.MyIntegerBoxNumer_dokumentu_od = New VelveZo.myIntegerBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MyDataTimePickerData_do = New VelveZo.myDataTimePicker(Me.components)
        Me.MyDataTimePickerData_od = New VelveZo.myDataTimePicker(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyComboBoxWaluty = New VelveZo.myComboBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.myComboBoxDziennik = New VelveZo.myComboBox(Me.components)
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.Fk_wydruk_wyszukiwanie_pozycjiTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.fk_wydruk_wyszukiwanie_pozycjiTableAdapter()
        CType(Me.FkwydrukwyszukiwaniepozycjiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FkwydrukwyszukiwaniepozycjiBindingSource
        '
        Me.FkwydrukwyszukiwaniepozycjiBindingSource.DataMember = "fk_wydruk_wyszukiwanie_pozycji"
        Me.FkwydrukwyszukiwaniepozycjiBindingSource.DataSource = Me.DataSetDzienniki
        '
        'DataSetDzienniki
        '
        Me.DataSetDzienniki.DataSetName = "DataSetDzienniki"
        Me.DataSetDzienniki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'FkwspolnedziennikiBindingSource
        '
        Me.FkwspolnedziennikiBindingSource.DataMember = "fk_wspolne_dzienniki"
        Me.FkwspolnedziennikiBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnewalutyBindingSource
        '
        Me.FkwspolnewalutyBindingSource.DataMember = "fk_wspolne_waluty"
        Me.FkwspolnewalutyBindingSource.DataSource = Me.DataSetWspolne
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
        Me.Panel1.Controls.Add(Me.MyStringBoxTresc)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.MyStringBoxKonto)
        Me.Panel1.Controls.Add(Me.MyDecimalBoxKwota_waluty_do)
        Me.Panel1.Controls.Add(Me.MyDecimalBoxKwota_waluty_od)
        Me.Panel1.Controls.Add(Me.MyDecimalBoxKwota_do)
        Me.Panel1.Controls.Add(Me.MyDecimalBoxKwota_od)
        Me.Panel1.Controls.Add(Me.MyIntegerBoxNumer_dokumentu_do)
        Me.Panel1.Controls.Add(Me.MyIntegerBoxNumer_dokumentu_od)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.MyDataTimePickerData_do)
        Me.Panel1.Controls.Add(Me.MyDataTimePickerData_od)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MyComboBoxWaluty)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.myComboBoxDziennik)
        Me.Panel1.Controls.Add(Me.myButtonPrzygotuj)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.myComboBoxMiesiac)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 115)
        Me.Panel1.TabIndex = 1
        '
        'MyStringBoxTresc
        '
        Me.MyStringBoxTresc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxTresc.Location = New System.Drawing.Point(518, 32)
        Me.MyStringBoxTresc.MaxLength = 20
        Me.MyStringBoxTresc.myAutoSelect = True
        Me.MyStringBoxTresc.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxTresc.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxTresc.Name = "MyStringBoxTresc"
        Me.MyStringBoxTresc.Size = New System.Drawing.Size(104, 21)
        Me.MyStringBoxTresc.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(518, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 15)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Numer faktury"
        '
        'MyStringBoxKonto
        '
        Me.MyStringBoxKonto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKonto.Location = New System.Drawing.Point(414, 32)
        Me.MyStringBoxKonto.MaxLength = 15
        Me.MyStringBoxKonto.myAutoSelect = True
        Me.MyStringBoxKonto.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKonto.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKonto.Name = "MyStringBoxKonto"
        Me.MyStringBoxKonto.Size = New System.Drawing.Size(98, 21)
        Me.MyStringBoxKonto.TabIndex = 6
        '
        'MyDecimalBoxKwota_waluty_do
        '
        Me.MyDecimalBoxKwota_waluty_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKwota_waluty_do.Location = New System.Drawing.Point(796, 59)
        Me.MyDecimalBoxKwota_waluty_do.myAutoSelect = True
        Me.MyDecimalBoxKwota_waluty_do.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKwota_waluty_do.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKwota_waluty_do.myMaxLength = 15
        Me.MyDecimalBoxKwota_waluty_do.myMaxLengthDecimal = 2
        Me.MyDecimalBoxKwota_waluty_do.myValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.MyDecimalBoxKwota_waluty_do.Name = "MyDecimalBoxKwota_waluty_do"
        Me.MyDecimalBoxKwota_waluty_do.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKwota_waluty_do.Size = New System.Drawing.Size(81, 21)
        Me.MyDecimalBoxKwota_waluty_do.TabIndex = 12
        Me.MyDecimalBoxKwota_waluty_do.Text = "0,00"
        Me.MyDecimalBoxKwota_waluty_do.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKwota_waluty_do.ValidatingType = GetType(Decimal)
        '
        'MyDecimalBoxKwota_waluty_od
        '
        Me.MyDecimalBoxKwota_waluty_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKwota_waluty_od.Location = New System.Drawing.Point(796, 32)
        Me.MyDecimalBoxKwota_waluty_od.myAutoSelect = True
        Me.MyDecimalBoxKwota_waluty_od.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKwota_waluty_od.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKwota_waluty_od.myMaxLength = 15
        Me.MyDecimalBoxKwota_waluty_od.myMaxLengthDecimal = 2
        Me.MyDecimalBoxKwota_waluty_od.myValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.MyDecimalBoxKwota_waluty_od.Name = "MyDecimalBoxKwota_waluty_od"
        Me.MyDecimalBoxKwota_waluty_od.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKwota_waluty_od.Size = New System.Drawing.Size(81, 21)
        Me.MyDecimalBoxKwota_waluty_od.TabIndex = 11
        Me.MyDecimalBoxKwota_waluty_od.Text = "0,00"
        Me.MyDecimalBoxKwota_waluty_od.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKwota_waluty_od.ValidatingType = GetType(Decimal)
        '
        'MyDecimalBoxKwota_do
        '
        Me.MyDecimalBoxKwota_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKwota_do.Location = New System.Drawing.Point(628, 59)
        Me.MyDecimalBoxKwota_do.myAutoSelect = True
        Me.MyDecimalBoxKwota_do.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKwota_do.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKwota_do.myMaxLength = 15
        Me.MyDecimalBoxKwota_do.myMaxLengthDecimal = 2
        Me.MyDecimalBoxKwota_do.myValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.MyDecimalBoxKwota_do.Name = "MyDecimalBoxKwota_do"
        Me.MyDecimalBoxKwota_do.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKwota_do.Size = New System.Drawing.Size(91, 21)
        Me.MyDecimalBoxKwota_do.TabIndex = 9
        Me.MyDecimalBoxKwota_do.Text = "0,00"
        Me.MyDecimalBoxKwota_do.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKwota_do.ValidatingType = GetType(Decimal)
        '
        'MyDecimalBoxKwota_od
        '
        Me.MyDecimalBoxKwota_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKwota_od.Location = New System.Drawing.Point(628, 32)
        Me.MyDecimalBoxKwota_od.myAutoSelect = True
        Me.MyDecimalBoxKwota_od.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKwota_od.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKwota_od.myMaxLength = 15
        Me.MyDecimalBoxKwota_od.myMaxLengthDecimal = 2
        Me.MyDecimalBoxKwota_od.myValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.MyDecimalBoxKwota_od.Name = "MyDecimalBoxKwota_od"
        Me.MyDecimalBoxKwota_od.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKwota_od.Size = New System.Drawing.Size(91, 21)
        Me.MyDecimalBoxKwota_od.TabIndex = 8
        Me.MyDecimalBoxKwota_od.Text = "0,00"
        Me.MyDecimalBoxKwota_od.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKwota_od.ValidatingType = GetType(Decimal)
        '
        'MyIntegerBoxNumer_dokumentu_do
        '
        Me.MyIntegerBoxNumer_dokumentu_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyIntegerBoxNumer_dokumentu_do.Location = New System.Drawing.Point(218, 59)
        Me.MyIntegerBoxNumer_dokumentu_do.myAutoSelect = True
        Me.MyIntegerBoxNumer_dokumentu_do.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyIntegerBoxNumer_dokumentu_do.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyIntegerBoxNumer_dokumentu_do.myMaxLength = 9
        Me.MyIntegerBoxNumer_dokumentu_do.myValue = 0
        Me.MyIntegerBoxNumer_dokumentu_do.Name = "MyIntegerBoxNumer_dokumentu_do"
        Me.MyIntegerBoxNumer_dokumentu_do.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyIntegerBoxNumer_dokumentu_do.Size = New System.Drawing.Size(65, 21)
        Me.MyIntegerBoxNumer_dokumentu_do.TabIndex = 3
        Me.MyIntegerBoxNumer_dokumentu_do.Text = "0"
        Me.MyIntegerBoxNumer_dokumentu_do.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyIntegerBoxNumer_dokumentu_do.ValidatingType = GetType(Integer)
        '
        'MyIntegerBoxNumer_dokumentu_od
        '
        Me.MyIntegerBoxNumer_dokumentu_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyIntegerBoxNumer_dokumentu_od.Location = New System.Drawing.Point(218, 32)
        Me.MyIntegerBoxNumer_dokumentu_od.myAutoSelect = True
        Me.MyIntegerBoxNumer_dokumentu_od.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyIntegerBoxNumer_dokumentu_od.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyIntegerBoxNumer_dokumentu_od.myMaxLength = 9
        Me.MyIntegerBoxNumer_dokumentu_od.myValue = 0
        Me.MyIntegerBoxNumer_dokumentu_od.Name = "MyIntegerBoxNumer_dokumentu_od"
        Me.MyIntegerBoxNumer_dokumentu_od.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyIntegerBoxNumer_dokumentu_od.Size = New System.Drawing.Size(65, 21)
        Me.MyIntegerBoxNumer_dokumentu_od.TabIndex = 2
        Me.MyIntegerBoxNumer_dokumentu_od.Text = "0"
        Me.MyIntegerBoxNumer_dokumentu_od.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyIntegerBoxNumer_dokumentu_od.ValidatingType = GetType(Integer)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(722, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 15)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Waluta"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(289, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 15)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Data dokumentu"
        '
        'MyDataTimePickerData_do
        '
        Me.MyDataTimePickerData_do.Checked = False
        Me.MyDataTimePickerData_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData_do.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData_do.Location = New System.Drawing.Point(289, 59)
        Me.MyDataTimePickerData_do.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData_do.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData_do.Name = "MyDataTimePickerData_do"
        Me.MyDataTimePickerData_do.ShowCheckBox = True
        Me.MyDataTimePickerData_do.Size = New System.Drawing.Size(119, 21)
        Me.MyDataTimePickerData_do.TabIndex = 5
        Me.MyDataTimePickerData_do.Value = New Date(2020, 1, 1, 0, 0, 0, 0)
        '
        'MyDataTimePickerData_od
        '
        Me.MyDataTimePickerData_od.Checked = False
        Me.MyDataTimePickerData_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData_od.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData_od.Location = New System.Drawing.Point(289, 32)
        Me.MyDataTimePickerData_od.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData_od.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData_od.Name = "MyDataTimePickerData_od"
        Me.MyDataTimePickerData_od.ShowCheckBox = True
        Me.MyDataTimePickerData_od.Size = New System.Drawing.Size(119, 21)
        Me.MyDataTimePickerData_od.TabIndex = 4
        Me.MyDataTimePickerData_od.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(793, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 15)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Kwota waluty"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(650, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Kwota PLN"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(411, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Konto"
        '
        'MyComboBoxWaluty
        '
        Me.MyComboBoxWaluty.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWaluty.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWaluty.DataSource = Me.FkwspolnewalutyBindingSource
        Me.MyComboBoxWaluty.DisplayMember = "v_nazwa"
        Me.MyComboBoxWaluty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWaluty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWaluty.FormattingEnabled = True
        Me.MyComboBoxWaluty.Location = New System.Drawing.Point(725, 32)
        Me.MyComboBoxWaluty.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxWaluty.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluty.Name = "MyComboBoxWaluty"
        Me.MyComboBoxWaluty.Size = New System.Drawing.Size(65, 23)
        Me.MyComboBoxWaluty.TabIndex = 10
        Me.MyComboBoxWaluty.ValueMember = "id_waluta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(196, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 15)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Nr dokumentu"
        '
        'myComboBoxDziennik
        '
        Me.myComboBoxDziennik.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxDziennik.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxDziennik.DataSource = Me.FkwspolnedziennikiBindingSource
        Me.myComboBoxDziennik.DisplayMember = "v_nazwa_dziennika"
        Me.myComboBoxDziennik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxDziennik.FormattingEnabled = True
        Me.myComboBoxDziennik.Location = New System.Drawing.Point(9, 60)
        Me.myComboBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxDziennik.Name = "myComboBoxDziennik"
        Me.myComboBoxDziennik.Size = New System.Drawing.Size(203, 23)
        Me.myComboBoxDziennik.TabIndex = 1
        Me.myComboBoxDziennik.ValueMember = "id_dziennik"
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(745, 87)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(132, 23)
        Me.myButtonPrzygotuj.TabIndex = 13
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Miesiąc / Dziennik"
        '
        'myComboBoxMiesiac
        '
        Me.myComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiac.FormattingEnabled = True
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(9, 32)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(203, 23)
        Me.myComboBoxMiesiac.TabIndex = 0
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "brivefen_fkd_raport"
        ReportDataSource7.Value = Me.FkwydrukwyszukiwaniepozycjiBindingSource
        ReportDataSource8.Name = "brivefen_fkd_okresy_bilansowe"
        ReportDataSource8.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource9.Name = "brivefen_fkd_okresy"
        ReportDataSource9.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource1.Name = "brivefen_fkd_naglowek"
        ReportDataSource1.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource2.Name = "brivefen_fkd_dzienniki"
        ReportDataSource2.Value = Me.FkwspolnedziennikiBindingSource
        ReportDataSource3.Name = "brivefen_fkd_waluty"
        ReportDataSource3.Value = Me.FkwspolnewalutyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Wyszukiwanie pozycji ksiegowych.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 124)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 314)
        Me.ReportViewer1.TabIndex = 1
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
        'Fk_wspolne_dziennikiTableAdapter
        '
        Me.Fk_wspolne_dziennikiTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wydruk_wyszukiwanie_pozycjiTableAdapter
        '
        Me.Fk_wydruk_wyszukiwanie_pozycjiTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukWyszukiwaniePozycjiKsiegowych
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukWyszukiwaniePozycjiKsiegowych"
        Me.ShowInTaskbar = False
        Me.Text = "Pozycje księgowe"
        CType(Me.FkwydrukwyszukiwaniepozycjiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myComboBoxMiesiac As VelveZo.myComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents myButtonPrzygotuj As VelveZo.myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents myComboBoxDziennik As myComboBox
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FkwspolnedziennikiBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_dziennikiTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter
    Friend WithEvents MyComboBoxWaluty As myComboBox
    Friend WithEvents FkwspolnewalutyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents FkwydrukwyszukiwaniepozycjiBindingSource As BindingSource
    Friend WithEvents DataSetDzienniki As DataSetDzienniki
    Friend WithEvents Fk_wydruk_wyszukiwanie_pozycjiTableAdapter As DataSetDziennikiTableAdapters.fk_wydruk_wyszukiwanie_pozycjiTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MyDataTimePickerData_do As VelveZo.myDataTimePicker
    Friend WithEvents MyDataTimePickerData_od As VelveZo.myDataTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MyIntegerBoxNumer_dokumentu_do As VelveZo.myIntegerBox
    Friend WithEvents MyIntegerBoxNumer_dokumentu_od As VelveZo.myIntegerBox
    Friend WithEvents MyDecimalBoxKwota_od As VelveZo.myDecimalBox
    Friend WithEvents MyDecimalBoxKwota_do As VelveZo.myDecimalBox
    Friend WithEvents MyDecimalBoxKwota_waluty_do As VelveZo.myDecimalBox
    Friend WithEvents MyDecimalBoxKwota_waluty_od As VelveZo.myDecimalBox
    Friend WithEvents MyStringBoxKonto As VelveZo.myStringBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MyStringBoxTresc As VelveZo.myStringBox
End Class
