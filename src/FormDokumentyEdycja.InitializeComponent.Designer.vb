Partial Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy systemu Windows. 
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Id_dziennikLabel As System.Windows.Forms.Label
        Dim Data_dokumentuLabel As System.Windows.Forms.Label
        Dim Termin_platnosciLabel As System.Windows.Forms.Label
        Dim Numer_dokumentuLabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim NrKsefLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDokumentyEdycja))
        Me.Data_dokumentuDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DokumentyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDokumentyEdycja = New VelveZo.DataSetDokumentyEdycja()
        Me.Termin_platnosciDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Numer_dokumentuMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Id_dziennikComboBox = New System.Windows.Forms.ComboBox()
        Me.FkwspolnedziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WartoscDokumentuTb = New VelveZo.myDecimalBox(Me.components)
        Me.RodzajDokumentuCombo = New System.Windows.Forms.ComboBox()
        Me.RodzajeDokumentowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dataDostTb = New System.Windows.Forms.DateTimePicker()
        Me.DataKsiegowaniaTb = New System.Windows.Forms.DateTimePicker()
        Me.NrKsefTb = New VelveZo.myStringBox(Me.components)
        Me.Id_sposob_zaplatyComboBox = New System.Windows.Forms.ComboBox()
        Me.FkwspolnesposobyzaplatyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DokumentMyStringBox = New VelveZo.myStringBox(Me.components)
        Me.SumyGroupBox = New System.Windows.Forms.GroupBox()
        Me.SaldoTextBox = New System.Windows.Forms.TextBox()
        Me.ObrotyMaTextBox = New System.Windows.Forms.TextBox()
        Me.ObrotyWnTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DekretyMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.DataGridViewTextBoxColumn_numer_pozycji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_konto_wn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_konto_ma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_kwota = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_tresc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_uwagi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_kwota_waluty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn_id_waluta = New VelveZo.myDataGridViewComboBoxColumn()
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn_kurs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_dokument = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_dekret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_dekret_wn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_dekret_ma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DekretyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DekretyMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.DekretyTableAdapter = New VelveZo.DataSetDokumentyEdycjaTableAdapters.dekretyTableAdapter()
        Me.DokumentyTableAdapter = New VelveZo.DataSetDokumentyEdycjaTableAdapters.dokumentyTableAdapter()
        Me.Fk_wspolne_sposoby_zaplatyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_sposoby_zaplatyTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.FkwspolnekontroladuplikatowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_kontrola_duplikatowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontrola_duplikatowTableAdapter()
        Me.NazwaKontaToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.NazwaKontaTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IdfdekretyiddokumentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rodzaje_DokumentowTableAdapter = New VelveZo.DataSetDokumentyEdycjaTableAdapters.Rodzaje_DokumentowTableAdapter()
        Id_dziennikLabel = New System.Windows.Forms.Label()
        Data_dokumentuLabel = New System.Windows.Forms.Label()
        Termin_platnosciLabel = New System.Windows.Forms.Label()
        Numer_dokumentuLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        NrKsefLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        CType(Me.DokumentyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDokumentyEdycja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.RodzajeDokumentowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnesposobyzaplatyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SumyGroupBox.SuspendLayout()
        CType(Me.DekretyMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DekretyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnekontroladuplikatowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdfdekretyiddokumentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Id_dziennikLabel
        '
        Id_dziennikLabel.AutoSize = True
        Id_dziennikLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Id_dziennikLabel.Location = New System.Drawing.Point(4, 15)
        Id_dziennikLabel.Name = "Id_dziennikLabel"
        Id_dziennikLabel.Size = New System.Drawing.Size(140, 15)
        Id_dziennikLabel.TabIndex = 2
        Id_dziennikLabel.Text = "Symbol dziennika (F10):"
        '
        'Data_dokumentuLabel
        '
        Data_dokumentuLabel.AutoSize = True
        Data_dokumentuLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Data_dokumentuLabel.Location = New System.Drawing.Point(42, 127)
        Data_dokumentuLabel.Name = "Data_dokumentuLabel"
        Data_dokumentuLabel.Size = New System.Drawing.Size(103, 15)
        Data_dokumentuLabel.TabIndex = 6
        Data_dokumentuLabel.Text = "Data dokumentu:"
        '
        'Termin_platnosciLabel
        '
        Termin_platnosciLabel.AutoSize = True
        Termin_platnosciLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Termin_platnosciLabel.Location = New System.Drawing.Point(304, 71)
        Termin_platnosciLabel.Name = "Termin_platnosciLabel"
        Termin_platnosciLabel.Size = New System.Drawing.Size(104, 15)
        Termin_platnosciLabel.TabIndex = 8
        Termin_platnosciLabel.Text = "Termin płatności:"
        '
        'Numer_dokumentuLabel1
        '
        Numer_dokumentuLabel1.AutoSize = True
        Numer_dokumentuLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Numer_dokumentuLabel1.Location = New System.Drawing.Point(29, 44)
        Numer_dokumentuLabel1.Name = "Numer_dokumentuLabel1"
        Numer_dokumentuLabel1.Size = New System.Drawing.Size(115, 15)
        Numer_dokumentuLabel1.TabIndex = 12
        Numer_dokumentuLabel1.Text = "Numer dokumentu:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label1.Location = New System.Drawing.Point(75, 180)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(68, 15)
        Label1.TabIndex = 21
        Label1.Text = "Dokument:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label2.Location = New System.Drawing.Point(313, 100)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(96, 15)
        Label2.TabIndex = 22
        Label2.Text = "Sposób zapłaty:"
        '
        'NrKsefLabel
        '
        NrKsefLabel.AutoSize = True
        NrKsefLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        NrKsefLabel.Location = New System.Drawing.Point(617, 112)
        NrKsefLabel.Name = "NrKsefLabel"
        NrKsefLabel.Size = New System.Drawing.Size(55, 15)
        NrKsefLabel.TabIndex = 23
        NrKsefLabel.Text = "Nr KSeF:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label6.Location = New System.Drawing.Point(33, 102)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(111, 15)
        Label6.TabIndex = 25
        Label6.Text = "Data ksiegowania:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label7.Location = New System.Drawing.Point(48, 154)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(90, 15)
        Label7.TabIndex = 27
        Label7.Text = "Data dost/wyk:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label8.Location = New System.Drawing.Point(48, 71)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(72, 15)
        Label8.TabIndex = 29
        Label8.Text = "Rodzaj dok."
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label9.Location = New System.Drawing.Point(326, 130)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(83, 15)
        Label9.TabIndex = 31
        Label9.Text = "Wartość dok."
        '
        'Data_dokumentuDateTimePicker
        '
        Me.Data_dokumentuDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DokumentyBindingSource, "data_dokumentu", True))
        Me.Data_dokumentuDateTimePicker.Enabled = False
        Me.Data_dokumentuDateTimePicker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Data_dokumentuDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Data_dokumentuDateTimePicker.Location = New System.Drawing.Point(151, 124)
        Me.Data_dokumentuDateTimePicker.Name = "Data_dokumentuDateTimePicker"
        Me.Data_dokumentuDateTimePicker.Size = New System.Drawing.Size(100, 21)
        Me.Data_dokumentuDateTimePicker.TabIndex = 4
        Me.Data_dokumentuDateTimePicker.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'DokumentyBindingSource
        '
        Me.DokumentyBindingSource.DataMember = "dokumenty"
        Me.DokumentyBindingSource.DataSource = Me.DataSetDokumentyEdycja
        '
        'DataSetDokumentyEdycja
        '
        Me.DataSetDokumentyEdycja.DataSetName = "DataSetDokumentyEdycja"
        Me.DataSetDokumentyEdycja.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Termin_platnosciDateTimePicker
        '
        Me.Termin_platnosciDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DokumentyBindingSource, "termin_platnosci", True))
        Me.Termin_platnosciDateTimePicker.Enabled = False
        Me.Termin_platnosciDateTimePicker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Termin_platnosciDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Termin_platnosciDateTimePicker.Location = New System.Drawing.Point(415, 68)
        Me.Termin_platnosciDateTimePicker.Name = "Termin_platnosciDateTimePicker"
        Me.Termin_platnosciDateTimePicker.Size = New System.Drawing.Size(100, 21)
        Me.Termin_platnosciDateTimePicker.TabIndex = 7
        Me.Termin_platnosciDateTimePicker.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'Numer_dokumentuMaskedTextBox
        '
        Me.Numer_dokumentuMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokumentyBindingSource, "numer_dokumentu", True))
        Me.Numer_dokumentuMaskedTextBox.Enabled = False
        Me.Numer_dokumentuMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Numer_dokumentuMaskedTextBox.Location = New System.Drawing.Point(150, 41)
        Me.Numer_dokumentuMaskedTextBox.Mask = "099999"
        Me.Numer_dokumentuMaskedTextBox.Name = "Numer_dokumentuMaskedTextBox"
        Me.Numer_dokumentuMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Numer_dokumentuMaskedTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Numer_dokumentuMaskedTextBox.TabIndex = 1
        '
        'Id_dziennikComboBox
        '
        Me.Id_dziennikComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Id_dziennikComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Id_dziennikComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DokumentyBindingSource, "id_dziennik", True))
        Me.Id_dziennikComboBox.DataSource = Me.FkwspolnedziennikiBindingSource
        Me.Id_dziennikComboBox.DisplayMember = "v_nazwa_dziennika"
        Me.Id_dziennikComboBox.Enabled = False
        Me.Id_dziennikComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Id_dziennikComboBox.FormattingEnabled = True
        Me.Id_dziennikComboBox.Location = New System.Drawing.Point(150, 12)
        Me.Id_dziennikComboBox.MaxDropDownItems = 16
        Me.Id_dziennikComboBox.Name = "Id_dziennikComboBox"
        Me.Id_dziennikComboBox.Size = New System.Drawing.Size(365, 23)
        Me.Id_dziennikComboBox.TabIndex = 0
        Me.Id_dziennikComboBox.ValueMember = "id_dziennik"
        '
        'FkwspolnedziennikiBindingSource
        '
        Me.FkwspolnedziennikiBindingSource.DataMember = "fk_wspolne_dzienniki"
        Me.FkwspolnedziennikiBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DekretyMyDataGridView, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(962, 617)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.WartoscDokumentuTb)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.RodzajDokumentuCombo)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.dataDostTb)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.DataKsiegowaniaTb)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.NrKsefTb)
        Me.Panel1.Controls.Add(NrKsefLabel)
        Me.Panel1.Controls.Add(Me.Id_sposob_zaplatyComboBox)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.DokumentMyStringBox)
        Me.Panel1.Controls.Add(Me.SumyGroupBox)
        Me.Panel1.Controls.Add(Numer_dokumentuLabel1)
        Me.Panel1.Controls.Add(Id_dziennikLabel)
        Me.Panel1.Controls.Add(Me.Data_dokumentuDateTimePicker)
        Me.Panel1.Controls.Add(Me.Termin_platnosciDateTimePicker)
        Me.Panel1.Controls.Add(Termin_platnosciLabel)
        Me.Panel1.Controls.Add(Me.Numer_dokumentuMaskedTextBox)
        Me.Panel1.Controls.Add(Data_dokumentuLabel)
        Me.Panel1.Controls.Add(Me.Id_dziennikComboBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(956, 245)
        Me.Panel1.TabIndex = 0
        '
        'WartoscDokumentuTb
        '
        Me.WartoscDokumentuTb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokumentyBindingSource, "wartosc_dokumentu", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.WartoscDokumentuTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WartoscDokumentuTb.Location = New System.Drawing.Point(415, 127)
        Me.WartoscDokumentuTb.myAutoSelect = False
        Me.WartoscDokumentuTb.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.WartoscDokumentuTb.myColorLeave = System.Drawing.SystemColors.Window
        Me.WartoscDokumentuTb.myMaxLength = 18
        Me.WartoscDokumentuTb.myMaxLengthDecimal = 2
        Me.WartoscDokumentuTb.myValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.WartoscDokumentuTb.Name = "WartoscDokumentuTb"
        Me.WartoscDokumentuTb.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.WartoscDokumentuTb.Size = New System.Drawing.Size(100, 21)
        Me.WartoscDokumentuTb.TabIndex = 9
        Me.WartoscDokumentuTb.Text = "0,00"
        Me.WartoscDokumentuTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.WartoscDokumentuTb.ValidatingType = GetType(Decimal)
        '
        'RodzajDokumentuCombo
        '
        Me.RodzajDokumentuCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.RodzajDokumentuCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RodzajDokumentuCombo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DokumentyBindingSource, "id_rodzaj_dokumentu", True))
        Me.RodzajDokumentuCombo.DataSource = Me.RodzajeDokumentowBindingSource
        Me.RodzajDokumentuCombo.DisplayMember = "nazwa"
        Me.RodzajDokumentuCombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RodzajDokumentuCombo.FormattingEnabled = True
        Me.RodzajDokumentuCombo.Location = New System.Drawing.Point(150, 68)
        Me.RodzajDokumentuCombo.MaxDropDownItems = 16
        Me.RodzajDokumentuCombo.Name = "RodzajDokumentuCombo"
        Me.RodzajDokumentuCombo.Size = New System.Drawing.Size(100, 23)
        Me.RodzajDokumentuCombo.TabIndex = 2
        Me.RodzajDokumentuCombo.ValueMember = "id_rodzaj_dokumentu"
        '
        'RodzajeDokumentowBindingSource
        '
        Me.RodzajeDokumentowBindingSource.DataMember = "Rodzaje_Dokumentow"
        Me.RodzajeDokumentowBindingSource.DataSource = Me.DataSetDokumentyEdycja
        '
        'dataDostTb
        '
        Me.dataDostTb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DokumentyBindingSource, "data_operacji", True))
        Me.dataDostTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dataDostTb.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dataDostTb.Location = New System.Drawing.Point(150, 150)
        Me.dataDostTb.Name = "dataDostTb"
        Me.dataDostTb.Size = New System.Drawing.Size(100, 21)
        Me.dataDostTb.TabIndex = 5
        Me.dataDostTb.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'DataKsiegowaniaTb
        '
        Me.DataKsiegowaniaTb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DokumentyBindingSource, "data_ksiegowania", True))
        Me.DataKsiegowaniaTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataKsiegowaniaTb.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataKsiegowaniaTb.Location = New System.Drawing.Point(150, 97)
        Me.DataKsiegowaniaTb.Name = "DataKsiegowaniaTb"
        Me.DataKsiegowaniaTb.Size = New System.Drawing.Size(100, 21)
        Me.DataKsiegowaniaTb.TabIndex = 3
        Me.DataKsiegowaniaTb.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'NrKsefTb
        '
        Me.NrKsefTb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokumentyBindingSource, "numer_ksef", True))
        Me.NrKsefTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NrKsefTb.Location = New System.Drawing.Point(678, 109)
        Me.NrKsefTb.MaxLength = 40
        Me.NrKsefTb.myAutoSelect = False
        Me.NrKsefTb.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.NrKsefTb.myColorLeave = System.Drawing.SystemColors.Window
        Me.NrKsefTb.Name = "NrKsefTb"
        Me.NrKsefTb.Size = New System.Drawing.Size(269, 21)
        Me.NrKsefTb.TabIndex = 10
        Me.NrKsefTb.TabStop = False
        '
        'Id_sposob_zaplatyComboBox
        '
        Me.Id_sposob_zaplatyComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Id_sposob_zaplatyComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Id_sposob_zaplatyComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DokumentyBindingSource, "id_sposob_zaplaty", True))
        Me.Id_sposob_zaplatyComboBox.DataSource = Me.FkwspolnesposobyzaplatyBindingSource
        Me.Id_sposob_zaplatyComboBox.DisplayMember = "v_sposob_zaplaty"
        Me.Id_sposob_zaplatyComboBox.Enabled = False
        Me.Id_sposob_zaplatyComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Id_sposob_zaplatyComboBox.FormattingEnabled = True
        Me.Id_sposob_zaplatyComboBox.Location = New System.Drawing.Point(415, 97)
        Me.Id_sposob_zaplatyComboBox.MaxDropDownItems = 16
        Me.Id_sposob_zaplatyComboBox.Name = "Id_sposob_zaplatyComboBox"
        Me.Id_sposob_zaplatyComboBox.Size = New System.Drawing.Size(100, 23)
        Me.Id_sposob_zaplatyComboBox.TabIndex = 8
        Me.Id_sposob_zaplatyComboBox.ValueMember = "id_sposob_zaplaty"
        '
        'FkwspolnesposobyzaplatyBindingSource
        '
        Me.FkwspolnesposobyzaplatyBindingSource.DataMember = "fk_wspolne_sposoby_zaplaty"
        Me.FkwspolnesposobyzaplatyBindingSource.DataSource = Me.DataSetWspolne
        '
        'DokumentMyStringBox
        '
        Me.DokumentMyStringBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokumentyBindingSource, "dokument", True))
        Me.DokumentMyStringBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DokumentMyStringBox.Location = New System.Drawing.Point(150, 177)
        Me.DokumentMyStringBox.MaxLength = 20
        Me.DokumentMyStringBox.myAutoSelect = False
        Me.DokumentMyStringBox.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DokumentMyStringBox.myColorLeave = System.Drawing.SystemColors.Window
        Me.DokumentMyStringBox.Name = "DokumentMyStringBox"
        Me.DokumentMyStringBox.Size = New System.Drawing.Size(197, 21)
        Me.DokumentMyStringBox.TabIndex = 6
        '
        'SumyGroupBox
        '
        Me.SumyGroupBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SumyGroupBox.Controls.Add(Me.SaldoTextBox)
        Me.SumyGroupBox.Controls.Add(Me.ObrotyMaTextBox)
        Me.SumyGroupBox.Controls.Add(Me.ObrotyWnTextBox)
        Me.SumyGroupBox.Controls.Add(Me.Label3)
        Me.SumyGroupBox.Controls.Add(Me.Label5)
        Me.SumyGroupBox.Controls.Add(Me.Label4)
        Me.SumyGroupBox.Location = New System.Drawing.Point(747, 3)
        Me.SumyGroupBox.Name = "SumyGroupBox"
        Me.SumyGroupBox.Size = New System.Drawing.Size(200, 95)
        Me.SumyGroupBox.TabIndex = 19
        Me.SumyGroupBox.TabStop = False
        '
        'SaldoTextBox
        '
        Me.SaldoTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.SaldoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SaldoTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SaldoTextBox.ForeColor = System.Drawing.Color.Red
        Me.SaldoTextBox.Location = New System.Drawing.Point(85, 69)
        Me.SaldoTextBox.Name = "SaldoTextBox"
        Me.SaldoTextBox.ReadOnly = True
        Me.SaldoTextBox.Size = New System.Drawing.Size(109, 14)
        Me.SaldoTextBox.TabIndex = 22
        Me.SaldoTextBox.TabStop = False
        Me.SaldoTextBox.Text = "0,00"
        Me.SaldoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ObrotyMaTextBox
        '
        Me.ObrotyMaTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ObrotyMaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ObrotyMaTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ObrotyMaTextBox.Location = New System.Drawing.Point(85, 41)
        Me.ObrotyMaTextBox.Name = "ObrotyMaTextBox"
        Me.ObrotyMaTextBox.ReadOnly = True
        Me.ObrotyMaTextBox.Size = New System.Drawing.Size(109, 14)
        Me.ObrotyMaTextBox.TabIndex = 21
        Me.ObrotyMaTextBox.TabStop = False
        Me.ObrotyMaTextBox.Text = "0,00"
        Me.ObrotyMaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ObrotyWnTextBox
        '
        Me.ObrotyWnTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ObrotyWnTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ObrotyWnTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ObrotyWnTextBox.Location = New System.Drawing.Point(85, 14)
        Me.ObrotyWnTextBox.Name = "ObrotyWnTextBox"
        Me.ObrotyWnTextBox.ReadOnly = True
        Me.ObrotyWnTextBox.Size = New System.Drawing.Size(109, 14)
        Me.ObrotyWnTextBox.TabIndex = 20
        Me.ObrotyWnTextBox.TabStop = False
        Me.ObrotyWnTextBox.Text = "0,00"
        Me.ObrotyWnTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Obroty Wn :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(34, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 15)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Saldo :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Obroty Ma :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DekretyMyDataGridView
        '
        Me.DekretyMyDataGridView.AllowUserToAddRows = False
        Me.DekretyMyDataGridView.AllowUserToDeleteRows = False
        Me.DekretyMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DekretyMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DekretyMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn_numer_pozycji, Me.DataGridViewTextBoxColumn_konto_wn, Me.DataGridViewTextBoxColumn_konto_ma, Me.DataGridViewTextBoxColumn_kwota, Me.kierunek, Me.DataGridViewTextBoxColumn_tresc, Me.DataGridViewTextBoxColumn_uwagi, Me.DataGridViewTextBoxColumn_kwota_waluty, Me.DataGridViewComboBoxColumn_id_waluta, Me.DataGridViewTextBoxColumn_kurs, Me.DataGridViewTextBoxColumn_id_dokument, Me.DataGridViewTextBoxColumn_id_dekret, Me.DataGridViewTextBoxColumn_id_dekret_wn, Me.DataGridViewTextBoxColumn_id_dekret_ma})
        Me.DekretyMyDataGridView.DataSource = Me.DekretyBindingSource
        Me.DekretyMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DekretyMyDataGridView.Location = New System.Drawing.Point(3, 254)
        Me.DekretyMyDataGridView.MultiSelect = False
        Me.DekretyMyDataGridView.myBindingNavigator = Me.DekretyMyBindingNavigator
        Me.DekretyMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DekretyMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.DekretyMyDataGridView.myHorizontalEnter = True
        Me.DekretyMyDataGridView.Name = "DekretyMyDataGridView"
        Me.DekretyMyDataGridView.ReadOnly = True
        Me.DekretyMyDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DekretyMyDataGridView.ShowCellToolTips = False
        Me.DekretyMyDataGridView.Size = New System.Drawing.Size(956, 360)
        Me.DekretyMyDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn_numer_pozycji
        '
        Me.DataGridViewTextBoxColumn_numer_pozycji.DataPropertyName = "numer_pozycji"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn_numer_pozycji.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn_numer_pozycji.HeaderText = "Lp"
        Me.DataGridViewTextBoxColumn_numer_pozycji.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn_numer_pozycji.Name = "DataGridViewTextBoxColumn_numer_pozycji"
        Me.DataGridViewTextBoxColumn_numer_pozycji.ReadOnly = True
        Me.DataGridViewTextBoxColumn_numer_pozycji.Width = 35
        '
        'DataGridViewTextBoxColumn_konto_wn
        '
        Me.DataGridViewTextBoxColumn_konto_wn.DataPropertyName = "konto_wn"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn_konto_wn.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn_konto_wn.HeaderText = "Konto WN"
        Me.DataGridViewTextBoxColumn_konto_wn.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn_konto_wn.Name = "DataGridViewTextBoxColumn_konto_wn"
        Me.DataGridViewTextBoxColumn_konto_wn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn_konto_ma
        '
        Me.DataGridViewTextBoxColumn_konto_ma.DataPropertyName = "konto_ma"
        Me.DataGridViewTextBoxColumn_konto_ma.HeaderText = "Konto MA"
        Me.DataGridViewTextBoxColumn_konto_ma.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn_konto_ma.Name = "DataGridViewTextBoxColumn_konto_ma"
        Me.DataGridViewTextBoxColumn_konto_ma.ReadOnly = True
        '
        'DataGridViewTextBoxColumn_kwota
        '
        Me.DataGridViewTextBoxColumn_kwota.DataPropertyName = "kwota"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn_kwota.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn_kwota.HeaderText = "Kwota PLN"
        Me.DataGridViewTextBoxColumn_kwota.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn_kwota.Name = "DataGridViewTextBoxColumn_kwota"
        Me.DataGridViewTextBoxColumn_kwota.ReadOnly = True
        '
        'kierunek
        '
        Me.kierunek.DataPropertyName = "kierunek"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.kierunek.DefaultCellStyle = DataGridViewCellStyle15
        Me.kierunek.HeaderText = "W/Z"
        Me.kierunek.MaxInputLength = 1
        Me.kierunek.Name = "kierunek"
        Me.kierunek.ReadOnly = True
        Me.kierunek.Width = 35
        '
        'DataGridViewTextBoxColumn_tresc
        '
        Me.DataGridViewTextBoxColumn_tresc.DataPropertyName = "tresc"
        Me.DataGridViewTextBoxColumn_tresc.HeaderText = "Numer faktury"
        Me.DataGridViewTextBoxColumn_tresc.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn_tresc.Name = "DataGridViewTextBoxColumn_tresc"
        Me.DataGridViewTextBoxColumn_tresc.ReadOnly = True
        '
        'DataGridViewTextBoxColumn_uwagi
        '
        Me.DataGridViewTextBoxColumn_uwagi.DataPropertyName = "uwagi"
        Me.DataGridViewTextBoxColumn_uwagi.HeaderText = "Uwagi"
        Me.DataGridViewTextBoxColumn_uwagi.MaxInputLength = 60
        Me.DataGridViewTextBoxColumn_uwagi.Name = "DataGridViewTextBoxColumn_uwagi"
        Me.DataGridViewTextBoxColumn_uwagi.ReadOnly = True
        Me.DataGridViewTextBoxColumn_uwagi.Width = 200
        '
        'DataGridViewTextBoxColumn_kwota_waluty
        '
        Me.DataGridViewTextBoxColumn_kwota_waluty.DataPropertyName = "kwota_waluty"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn_kwota_waluty.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn_kwota_waluty.HeaderText = "Kwota waluty"
        Me.DataGridViewTextBoxColumn_kwota_waluty.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn_kwota_waluty.Name = "DataGridViewTextBoxColumn_kwota_waluty"
        Me.DataGridViewTextBoxColumn_kwota_waluty.ReadOnly = True
        '
        'DataGridViewComboBoxColumn_id_waluta
        '
        Me.DataGridViewComboBoxColumn_id_waluta.DataPropertyName = "id_waluta"
        Me.DataGridViewComboBoxColumn_id_waluta.DataSource = Me.FkwspolnewalutyBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewComboBoxColumn_id_waluta.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewComboBoxColumn_id_waluta.DisplayMember = "waluta"
        Me.DataGridViewComboBoxColumn_id_waluta.HeaderText = "Waluta"
        Me.DataGridViewComboBoxColumn_id_waluta.Name = "DataGridViewComboBoxColumn_id_waluta"
        Me.DataGridViewComboBoxColumn_id_waluta.ReadOnly = True
        Me.DataGridViewComboBoxColumn_id_waluta.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn_id_waluta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn_id_waluta.ValueMember = "id_waluta"
        Me.DataGridViewComboBoxColumn_id_waluta.Width = 60
        '
        'FkwspolnewalutyBindingSource
        '
        Me.FkwspolnewalutyBindingSource.DataMember = "fk_wspolne_waluty"
        Me.FkwspolnewalutyBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataGridViewTextBoxColumn_kurs
        '
        Me.DataGridViewTextBoxColumn_kurs.DataPropertyName = "kurs"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N4"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn_kurs.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn_kurs.HeaderText = "Kurs waluty"
        Me.DataGridViewTextBoxColumn_kurs.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn_kurs.Name = "DataGridViewTextBoxColumn_kurs"
        Me.DataGridViewTextBoxColumn_kurs.ReadOnly = True
        Me.DataGridViewTextBoxColumn_kurs.Width = 60
        '
        'DataGridViewTextBoxColumn_id_dokument
        '
        Me.DataGridViewTextBoxColumn_id_dokument.DataPropertyName = "id_dokument"
        Me.DataGridViewTextBoxColumn_id_dokument.HeaderText = "id_dokument"
        Me.DataGridViewTextBoxColumn_id_dokument.Name = "DataGridViewTextBoxColumn_id_dokument"
        Me.DataGridViewTextBoxColumn_id_dokument.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_dokument.Visible = False
        '
        'DataGridViewTextBoxColumn_id_dekret
        '
        Me.DataGridViewTextBoxColumn_id_dekret.DataPropertyName = "id_dekret"
        Me.DataGridViewTextBoxColumn_id_dekret.HeaderText = "id_dekret"
        Me.DataGridViewTextBoxColumn_id_dekret.Name = "DataGridViewTextBoxColumn_id_dekret"
        Me.DataGridViewTextBoxColumn_id_dekret.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_dekret.Visible = False
        '
        'DataGridViewTextBoxColumn_id_dekret_wn
        '
        Me.DataGridViewTextBoxColumn_id_dekret_wn.DataPropertyName = "id_dekret_wn"
        Me.DataGridViewTextBoxColumn_id_dekret_wn.HeaderText = "id_dekret_wn"
        Me.DataGridViewTextBoxColumn_id_dekret_wn.Name = "DataGridViewTextBoxColumn_id_dekret_wn"
        Me.DataGridViewTextBoxColumn_id_dekret_wn.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_dekret_wn.Visible = False
        '
        'DataGridViewTextBoxColumn_id_dekret_ma
        '
        Me.DataGridViewTextBoxColumn_id_dekret_ma.DataPropertyName = "id_dekret_ma"
        Me.DataGridViewTextBoxColumn_id_dekret_ma.HeaderText = "id_dekret_ma"
        Me.DataGridViewTextBoxColumn_id_dekret_ma.Name = "DataGridViewTextBoxColumn_id_dekret_ma"
        Me.DataGridViewTextBoxColumn_id_dekret_ma.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_dekret_ma.Visible = False
        '
        'DekretyBindingSource
        '
        Me.DekretyBindingSource.DataMember = "dekrety"
        Me.DekretyBindingSource.DataSource = Me.DataSetDokumentyEdycja
        '
        'DekretyMyBindingNavigator
        '
        Me.DekretyMyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DekretyMyBindingNavigator.ImageDEL = CType(resources.GetObject("DekretyMyBindingNavigator.ImageDEL"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageENT = CType(resources.GetObject("DekretyMyBindingNavigator.ImageENT"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageESC = CType(resources.GetObject("DekretyMyBindingNavigator.ImageESC"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF1 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF1"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF10 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF10"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF11 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF11"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF12 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF2 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF3 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF4 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF5 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF5"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF6 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF7 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF8 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageF9 = CType(resources.GetObject("DekretyMyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageINS = CType(resources.GetObject("DekretyMyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.ImageSpace = CType(resources.GetObject("DekretyMyBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.DekretyMyBindingNavigator.Location = New System.Drawing.Point(0, 642)
        Me.DekretyMyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.DekretyMyBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DekretyMyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.DekretyMyBindingNavigator.Name = "DekretyMyBindingNavigator"
        Me.DekretyMyBindingNavigator.OdblokowaneDEL = False
        Me.DekretyMyBindingNavigator.OdblokowaneENT = False
        Me.DekretyMyBindingNavigator.OdblokowaneESC = False
        Me.DekretyMyBindingNavigator.OdblokowaneF1 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF10 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF11 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF12 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF2 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF3 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF4 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF5 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF6 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF7 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF8 = False
        Me.DekretyMyBindingNavigator.OdblokowaneF9 = False
        Me.DekretyMyBindingNavigator.OdblokowaneINS = False
        Me.DekretyMyBindingNavigator.OdblokowaneMOVE = True
        Me.DekretyMyBindingNavigator.OdblokowaneSpace = False
        Me.DekretyMyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.DekretyMyBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.DekretyMyBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.DekretyMyBindingNavigator.OpisF1 = "F1"
        Me.DekretyMyBindingNavigator.OpisF10 = "F10"
        Me.DekretyMyBindingNavigator.OpisF11 = "F11"
        Me.DekretyMyBindingNavigator.OpisF12 = "F12"
        Me.DekretyMyBindingNavigator.OpisF2 = "F2"
        Me.DekretyMyBindingNavigator.OpisF3 = "F3"
        Me.DekretyMyBindingNavigator.OpisF4 = "F4"
        Me.DekretyMyBindingNavigator.OpisF5 = "F5"
        Me.DekretyMyBindingNavigator.OpisF6 = "F6"
        Me.DekretyMyBindingNavigator.OpisF7 = "F7"
        Me.DekretyMyBindingNavigator.OpisF8 = "F8"
        Me.DekretyMyBindingNavigator.OpisF9 = "F9"
        Me.DekretyMyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.DekretyMyBindingNavigator.OpisSpace = "Space"
        Me.DekretyMyBindingNavigator.Size = New System.Drawing.Size(962, 22)
        Me.DekretyMyBindingNavigator.TabIndex = 20
        Me.DekretyMyBindingNavigator.WidoczneDEL = False
        Me.DekretyMyBindingNavigator.WidoczneENT = False
        Me.DekretyMyBindingNavigator.WidoczneESC = False
        Me.DekretyMyBindingNavigator.WidoczneF1 = False
        Me.DekretyMyBindingNavigator.WidoczneF10 = False
        Me.DekretyMyBindingNavigator.WidoczneF11 = False
        Me.DekretyMyBindingNavigator.WidoczneF12 = False
        Me.DekretyMyBindingNavigator.WidoczneF2 = False
        Me.DekretyMyBindingNavigator.WidoczneF3 = False
        Me.DekretyMyBindingNavigator.WidoczneF4 = False
        Me.DekretyMyBindingNavigator.WidoczneF5 = False
        Me.DekretyMyBindingNavigator.WidoczneF6 = False
        Me.DekretyMyBindingNavigator.WidoczneF7 = False
        Me.DekretyMyBindingNavigator.WidoczneF8 = False
        Me.DekretyMyBindingNavigator.WidoczneF9 = False
        Me.DekretyMyBindingNavigator.WidoczneINS = False
        Me.DekretyMyBindingNavigator.WidoczneSpace = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(962, 25)
        Me.Naglowek.TabIndex = 2
        Me.Naglowek.TabStop = False
        '
        'DekretyTableAdapter
        '
        Me.DekretyTableAdapter.ClearBeforeFill = True
        '
        'DokumentyTableAdapter
        '
        Me.DokumentyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_sposoby_zaplatyTableAdapter
        '
        Me.Fk_wspolne_sposoby_zaplatyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_dziennikiTableAdapter
        '
        Me.Fk_wspolne_dziennikiTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'FkwspolnekontroladuplikatowBindingSource
        '
        Me.FkwspolnekontroladuplikatowBindingSource.DataMember = "fk_wspolne_kontrola_duplikatow"
        Me.FkwspolnekontroladuplikatowBindingSource.DataSource = Me.DataSetWspolne
        '
        'Fk_wspolne_kontrola_duplikatowTableAdapter
        '
        Me.Fk_wspolne_kontrola_duplikatowTableAdapter.ClearBeforeFill = True
        '
        'NazwaKontaTimer
        '
        Me.NazwaKontaTimer.Interval = 1000
        '
        'IdfdekretyiddokumentBindingSource
        '
        Me.IdfdekretyiddokumentBindingSource.DataMember = "idf_dekrety__id_dokument"
        Me.IdfdekretyiddokumentBindingSource.DataSource = Me.DokumentyBindingSource
        '
        'Rodzaje_DokumentowTableAdapter
        '
        Me.Rodzaje_DokumentowTableAdapter.ClearBeforeFill = True
        '
        'FormDokumentyEdycja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(962, 664)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.DekretyMyBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.MinimumSize = New System.Drawing.Size(500, 400)
        Me.Name = "FormDokumentyEdycja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edycja dokumentu księgowego"
        CType(Me.DokumentyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDokumentyEdycja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RodzajeDokumentowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnesposobyzaplatyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SumyGroupBox.ResumeLayout(False)
        Me.SumyGroupBox.PerformLayout()
        CType(Me.DekretyMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DekretyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnekontroladuplikatowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdfdekretyiddokumentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
