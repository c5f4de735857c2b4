Partial Class FormDekretowanieSzablon_01
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularza systemu Windows
    'Możesz to modyfikować, używając Projektanta formularza systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LabelData1 As System.Windows.Forms.Label
        Dim LabelTermin As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDekretowanieSzablon_01))
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim MyDataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.MyComboBoxMiejsce = New VelveZo.myComboBox(Me.components)
        Me.MiejscaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.LabelMiejsce = New System.Windows.Forms.Label()
        Me.MiejscaTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.miejscaTableAdapter()
        Me.MyComboBoxOperacja = New VelveZo.myComboBox(Me.components)
        Me.OperacjeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelOperacje = New System.Windows.Forms.Label()
        Me.OperacjeTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.operacjeTableAdapter()
        Me.MyComboBoxDziennik = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnedziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.LabelDziennik = New System.Windows.Forms.Label()
        Me.MyButtonDalej = New VelveZo.myButton(Me.components)
        Me.MyComboBoxOkres = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        Me.MyComboBoxRejestr = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnerejestryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelRejestr = New System.Windows.Forms.Label()
        Me.Fk_wspolne_rejestryTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rejestryTableAdapter()
        Me.GroupBoxKontrahent = New System.Windows.Forms.GroupBox()
        Me.MyMaskedTextBoxKonto = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxNip = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxKodPocztowy = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxNazwaKonta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxAdres = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMiejscowosc = New VelveZo.myMaskedTextBox(Me.components)
        Me.FkwspolnekontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelKontrahent = New System.Windows.Forms.Label()
        Me.MyStringBoxKontrahent = New VelveZo.myStringBox(Me.components)
        Me.MyStringBoxNumer_faktury = New VelveZo.myStringBox(Me.components)
        Me.MyStringBoxDotyczy_faktury = New VelveZo.myStringBox(Me.components)
        Me.LabelNumer_faktury = New System.Windows.Forms.Label()
        Me.LabelDotyczy_faktury = New System.Windows.Forms.Label()
        Me.LabelData3 = New System.Windows.Forms.Label()
        Me.LabelData2 = New System.Windows.Forms.Label()
        Me.DataWplywuTb = New VelveZo.myDataTimePicker(Me.components)
        Me.DataDostWykPicker = New VelveZo.myDataTimePicker(Me.components)
        Me.DataDokumentuPicker = New VelveZo.myDataTimePicker(Me.components)
        Me.MyDataTimePickerTermin = New VelveZo.myDataTimePicker(Me.components)
        Me.MyStringBoxKonto_kosztow = New VelveZo.myStringBox(Me.components)
        Me.LabelKonto_kosztow = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelDane = New System.Windows.Forms.Panel()
        Me.MyDataKsiegPicker = New VelveZo.myDataTimePicker(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WartoscDokTb = New VelveZo.myDecimalBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DokumentTB = New VelveZo.myStringBox(Me.components)
        Me.NumerKsefTb = New VelveZo.myStringBox(Me.components)
        Me.KsefLabel = New System.Windows.Forms.Label()
        Me.PobierzZKSeF = New VelveZo.myButton(Me.components)
        Me.DataWystawieniaDokZakupowegoTb = New VelveZo.myDataTimePicker(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MyComboBoxOkresRejestru = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSourceRejestry = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyStringBoxKonto_pracownika = New VelveZo.myStringBox(Me.components)
        Me.LabelKonto_pracownika = New System.Windows.Forms.Label()
        Me.MyComboBoxSposob_platnosci = New VelveZo.myComboBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MyButtonKsieguj = New VelveZo.myButton(Me.components)
        Me.LabelUwagi = New System.Windows.Forms.Label()
        Me.MyStringBoxUwagi = New VelveZo.myStringBox(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MyDataGridViewVat = New VelveZo.myDataGridView(Me.components)
        Me.id_stawka_vat_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.FkwspolnestawkivatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.netto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vat_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.brutto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.detaliczna_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_vat_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_faktura_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyBindingNavigatorGridVat = New VelveZo.myBindingNavigator()
        Me.PanelNaglowek = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewDekret = New System.Windows.Forms.DataGridView()
        Me.wn_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ma_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.warunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter()
        Me.VatTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.vatTableAdapter()
        Me.Fk_wspolne_stawki_vatTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_stawki_vatTableAdapter()
        Me.Fk_wspolne_kontaTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter()
        Me.FkwspolnekontroladuplikatowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_kontrola_duplikatowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontrola_duplikatowTableAdapter()
        LabelData1 = New System.Windows.Forms.Label()
        LabelTermin = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.MiejscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnerejestryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxKontrahent.SuspendLayout()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelDane.SuspendLayout()
        CType(Me.FkwspolneokresyBindingSourceRejestry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.MyDataGridViewVat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnestawkivatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNaglowek.SuspendLayout()
        CType(Me.DataGridViewDekret, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnekontroladuplikatowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelData1
        '
        LabelData1.AutoSize = True
        LabelData1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelData1.Location = New System.Drawing.Point(38, 233)
        LabelData1.Name = "LabelData1"
        LabelData1.Size = New System.Drawing.Size(106, 15)
        LabelData1.TabIndex = 33
        LabelData1.Text = "Data dokumentu :"
        '
        'LabelTermin
        '
        LabelTermin.AutoSize = True
        LabelTermin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelTermin.Location = New System.Drawing.Point(261, 258)
        LabelTermin.Name = "LabelTermin"
        LabelTermin.Size = New System.Drawing.Size(107, 15)
        LabelTermin.TabIndex = 37
        LabelTermin.Text = "Termin płatności :"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label6.Location = New System.Drawing.Point(33, 208)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(111, 15)
        Label6.TabIndex = 56
        Label6.Text = "Data księgowania:"
        '
        'MyComboBoxMiejsce
        '
        Me.MyComboBoxMiejsce.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxMiejsce.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxMiejsce.DataSource = Me.MiejscaBindingSource
        Me.MyComboBoxMiejsce.DisplayMember = "nazwa_miejsca"
        Me.MyComboBoxMiejsce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxMiejsce.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MyComboBoxMiejsce.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxMiejsce.FormattingEnabled = True
        Me.MyComboBoxMiejsce.Location = New System.Drawing.Point(74, 31)
        Me.MyComboBoxMiejsce.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxMiejsce.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxMiejsce.Name = "MyComboBoxMiejsce"
        Me.MyComboBoxMiejsce.Size = New System.Drawing.Size(371, 23)
        Me.MyComboBoxMiejsce.TabIndex = 0
        Me.MyComboBoxMiejsce.ValueMember = "id_miejsce"
        '
        'MiejscaBindingSource
        '
        Me.MiejscaBindingSource.DataMember = "miejsca"
        Me.MiejscaBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelMiejsce
        '
        Me.LabelMiejsce.AutoSize = True
        Me.LabelMiejsce.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelMiejsce.Location = New System.Drawing.Point(11, 34)
        Me.LabelMiejsce.Name = "LabelMiejsce"
        Me.LabelMiejsce.Size = New System.Drawing.Size(57, 15)
        Me.LabelMiejsce.TabIndex = 4
        Me.LabelMiejsce.Text = "Miejsce :"
        '
        'MiejscaTableAdapter
        '
        Me.MiejscaTableAdapter.ClearBeforeFill = True
        '
        'MyComboBoxOperacja
        '
        Me.MyComboBoxOperacja.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxOperacja.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxOperacja.DataSource = Me.OperacjeBindingSource
        Me.MyComboBoxOperacja.DisplayMember = "nazwa_operacji"
        Me.MyComboBoxOperacja.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxOperacja.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MyComboBoxOperacja.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOperacja.FormattingEnabled = True
        Me.MyComboBoxOperacja.Location = New System.Drawing.Point(74, 61)
        Me.MyComboBoxOperacja.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxOperacja.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOperacja.Name = "MyComboBoxOperacja"
        Me.MyComboBoxOperacja.Size = New System.Drawing.Size(371, 23)
        Me.MyComboBoxOperacja.TabIndex = 1
        Me.MyComboBoxOperacja.ValueMember = "id_operacja"
        '
        'OperacjeBindingSource
        '
        Me.OperacjeBindingSource.DataMember = "operacje"
        Me.OperacjeBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'LabelOperacje
        '
        Me.LabelOperacje.AutoSize = True
        Me.LabelOperacje.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelOperacje.Location = New System.Drawing.Point(3, 64)
        Me.LabelOperacje.Name = "LabelOperacje"
        Me.LabelOperacje.Size = New System.Drawing.Size(65, 15)
        Me.LabelOperacje.TabIndex = 5
        Me.LabelOperacje.Text = "Operacja :"
        '
        'OperacjeTableAdapter
        '
        Me.OperacjeTableAdapter.ClearBeforeFill = True
        '
        'MyComboBoxDziennik
        '
        Me.MyComboBoxDziennik.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxDziennik.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxDziennik.DataSource = Me.FkwspolnedziennikiBindingSource
        Me.MyComboBoxDziennik.DisplayMember = "v_nazwa_dziennika"
        Me.MyComboBoxDziennik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxDziennik.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MyComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxDziennik.FormattingEnabled = True
        Me.MyComboBoxDziennik.Location = New System.Drawing.Point(150, 12)
        Me.MyComboBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxDziennik.Name = "MyComboBoxDziennik"
        Me.MyComboBoxDziennik.Size = New System.Drawing.Size(216, 23)
        Me.MyComboBoxDziennik.TabIndex = 0
        Me.MyComboBoxDziennik.ValueMember = "id_dziennik"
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
        'LabelDziennik
        '
        Me.LabelDziennik.AutoSize = True
        Me.LabelDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDziennik.Location = New System.Drawing.Point(39, 15)
        Me.LabelDziennik.Name = "LabelDziennik"
        Me.LabelDziennik.Size = New System.Drawing.Size(105, 15)
        Me.LabelDziennik.TabIndex = 2
        Me.LabelDziennik.Text = "Dziennik / Okres :"
        '
        'MyButtonDalej
        '
        Me.MyButtonDalej.Enabled = False
        Me.MyButtonDalej.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonDalej.Location = New System.Drawing.Point(317, 90)
        Me.MyButtonDalej.Name = "MyButtonDalej"
        Me.MyButtonDalej.Size = New System.Drawing.Size(128, 23)
        Me.MyButtonDalej.TabIndex = 2
        Me.MyButtonDalej.Text = "Dalej"
        Me.MyButtonDalej.UseVisualStyleBackColor = True
        '
        'MyComboBoxOkres
        '
        Me.MyComboBoxOkres.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxOkres.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxOkres.DataSource = Me.FkwspolneokresyBindingSource
        Me.MyComboBoxOkres.DisplayMember = "v_nazwa_okresu"
        Me.MyComboBoxOkres.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOkres.FormattingEnabled = True
        Me.MyComboBoxOkres.Location = New System.Drawing.Point(375, 12)
        Me.MyComboBoxOkres.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxOkres.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOkres.Name = "MyComboBoxOkres"
        Me.MyComboBoxOkres.Size = New System.Drawing.Size(123, 23)
        Me.MyComboBoxOkres.TabIndex = 1
        Me.MyComboBoxOkres.ValueMember = "id_okres"
        '
        'FkwspolneokresyBindingSource
        '
        Me.FkwspolneokresyBindingSource.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource.DataSource = Me.DataSetWspolne
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_dziennikiTableAdapter
        '
        Me.Fk_wspolne_dziennikiTableAdapter.ClearBeforeFill = True
        '
        'MyComboBoxRejestr
        '
        Me.MyComboBoxRejestr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxRejestr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxRejestr.DataSource = Me.FkwspolnerejestryBindingSource
        Me.MyComboBoxRejestr.DisplayMember = "v_nazwa_rejestru"
        Me.MyComboBoxRejestr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxRejestr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MyComboBoxRejestr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxRejestr.FormattingEnabled = True
        Me.MyComboBoxRejestr.Location = New System.Drawing.Point(150, 41)
        Me.MyComboBoxRejestr.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxRejestr.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxRejestr.Name = "MyComboBoxRejestr"
        Me.MyComboBoxRejestr.Size = New System.Drawing.Size(216, 23)
        Me.MyComboBoxRejestr.TabIndex = 2
        Me.MyComboBoxRejestr.ValueMember = "id_rejestr"
        '
        'FkwspolnerejestryBindingSource
        '
        Me.FkwspolnerejestryBindingSource.DataMember = "fk_wspolne_rejestry"
        Me.FkwspolnerejestryBindingSource.DataSource = Me.DataSetWspolne
        '
        'LabelRejestr
        '
        Me.LabelRejestr.AutoSize = True
        Me.LabelRejestr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRejestr.Location = New System.Drawing.Point(21, 44)
        Me.LabelRejestr.Name = "LabelRejestr"
        Me.LabelRejestr.Size = New System.Drawing.Size(122, 15)
        Me.LabelRejestr.TabIndex = 5
        Me.LabelRejestr.Text = "Rejestr VAT / Okres :"
        '
        'Fk_wspolne_rejestryTableAdapter
        '
        Me.Fk_wspolne_rejestryTableAdapter.ClearBeforeFill = True
        '
        'GroupBoxKontrahent
        '
        Me.GroupBoxKontrahent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxKonto)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxNip)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxKodPocztowy)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxNazwaKonta)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxAdres)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxMiejscowosc)
        Me.GroupBoxKontrahent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxKontrahent.Location = New System.Drawing.Point(523, 2)
        Me.GroupBoxKontrahent.Name = "GroupBoxKontrahent"
        Me.GroupBoxKontrahent.Size = New System.Drawing.Size(551, 106)
        Me.GroupBoxKontrahent.TabIndex = 14
        Me.GroupBoxKontrahent.TabStop = False
        Me.GroupBoxKontrahent.Text = "Kontrahent"
        '
        'MyMaskedTextBoxKonto
        '
        Me.MyMaskedTextBoxKonto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxKonto.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKonto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxKonto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKonto.Location = New System.Drawing.Point(334, 79)
        Me.MyMaskedTextBoxKonto.MaximumSize = New System.Drawing.Size(200, 0)
        Me.MyMaskedTextBoxKonto.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKonto.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKonto.Name = "MyMaskedTextBoxKonto"
        Me.MyMaskedTextBoxKonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKonto.ReadOnly = True
        Me.MyMaskedTextBoxKonto.Size = New System.Drawing.Size(200, 14)
        Me.MyMaskedTextBoxKonto.TabIndex = 5
        Me.MyMaskedTextBoxKonto.TabStop = False
        '
        'MyMaskedTextBoxNip
        '
        Me.MyMaskedTextBoxNip.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNip.Location = New System.Drawing.Point(15, 79)
        Me.MyMaskedTextBoxNip.MaximumSize = New System.Drawing.Size(200, 0)
        Me.MyMaskedTextBoxNip.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.Name = "MyMaskedTextBoxNip"
        Me.MyMaskedTextBoxNip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNip.ReadOnly = True
        Me.MyMaskedTextBoxNip.Size = New System.Drawing.Size(200, 14)
        Me.MyMaskedTextBoxNip.TabIndex = 4
        Me.MyMaskedTextBoxNip.TabStop = False
        '
        'MyMaskedTextBoxKodPocztowy
        '
        Me.MyMaskedTextBoxKodPocztowy.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxKodPocztowy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKodPocztowy.Location = New System.Drawing.Point(15, 40)
        Me.MyMaskedTextBoxKodPocztowy.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.Name = "MyMaskedTextBoxKodPocztowy"
        Me.MyMaskedTextBoxKodPocztowy.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKodPocztowy.ReadOnly = True
        Me.MyMaskedTextBoxKodPocztowy.Size = New System.Drawing.Size(53, 14)
        Me.MyMaskedTextBoxKodPocztowy.TabIndex = 1
        Me.MyMaskedTextBoxKodPocztowy.TabStop = False
        '
        'MyMaskedTextBoxNazwaKonta
        '
        Me.MyMaskedTextBoxNazwaKonta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxNazwaKonta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNazwaKonta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNazwaKonta.Location = New System.Drawing.Point(15, 19)
        Me.MyMaskedTextBoxNazwaKonta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.Name = "MyMaskedTextBoxNazwaKonta"
        Me.MyMaskedTextBoxNazwaKonta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwaKonta.ReadOnly = True
        Me.MyMaskedTextBoxNazwaKonta.Size = New System.Drawing.Size(527, 14)
        Me.MyMaskedTextBoxNazwaKonta.TabIndex = 0
        Me.MyMaskedTextBoxNazwaKonta.TabStop = False
        '
        'MyMaskedTextBoxAdres
        '
        Me.MyMaskedTextBoxAdres.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxAdres.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxAdres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxAdres.Location = New System.Drawing.Point(15, 59)
        Me.MyMaskedTextBoxAdres.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.Name = "MyMaskedTextBoxAdres"
        Me.MyMaskedTextBoxAdres.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxAdres.ReadOnly = True
        Me.MyMaskedTextBoxAdres.Size = New System.Drawing.Size(527, 14)
        Me.MyMaskedTextBoxAdres.TabIndex = 3
        Me.MyMaskedTextBoxAdres.TabStop = False
        '
        'MyMaskedTextBoxMiejscowosc
        '
        Me.MyMaskedTextBoxMiejscowosc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxMiejscowosc.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxMiejscowosc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxMiejscowosc.Location = New System.Drawing.Point(74, 40)
        Me.MyMaskedTextBoxMiejscowosc.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.Name = "MyMaskedTextBoxMiejscowosc"
        Me.MyMaskedTextBoxMiejscowosc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMiejscowosc.ReadOnly = True
        Me.MyMaskedTextBoxMiejscowosc.Size = New System.Drawing.Size(468, 14)
        Me.MyMaskedTextBoxMiejscowosc.TabIndex = 2
        Me.MyMaskedTextBoxMiejscowosc.TabStop = False
        '
        'FkwspolnekontaBindingSource
        '
        Me.FkwspolnekontaBindingSource.DataMember = "fk_wspolne_konta"
        Me.FkwspolnekontaBindingSource.DataSource = Me.DataSetWspolne
        '
        'LabelKontrahent
        '
        Me.LabelKontrahent.AutoSize = True
        Me.LabelKontrahent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKontrahent.Location = New System.Drawing.Point(10, 74)
        Me.LabelKontrahent.Name = "LabelKontrahent"
        Me.LabelKontrahent.Size = New System.Drawing.Size(134, 15)
        Me.LabelKontrahent.TabIndex = 24
        Me.LabelKontrahent.Text = "KONTRAHENT (konto) :"
        '
        'MyStringBoxKontrahent
        '
        Me.MyStringBoxKontrahent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKontrahent.Location = New System.Drawing.Point(150, 71)
        Me.MyStringBoxKontrahent.MaxLength = 100
        Me.MyStringBoxKontrahent.myAutoSelect = False
        Me.MyStringBoxKontrahent.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKontrahent.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKontrahent.Name = "MyStringBoxKontrahent"
        Me.MyStringBoxKontrahent.Size = New System.Drawing.Size(349, 21)
        Me.MyStringBoxKontrahent.TabIndex = 4
        '
        'MyStringBoxNumer_faktury
        '
        Me.MyStringBoxNumer_faktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxNumer_faktury.Location = New System.Drawing.Point(150, 98)
        Me.MyStringBoxNumer_faktury.MaxLength = 40
        Me.MyStringBoxNumer_faktury.myAutoSelect = False
        Me.MyStringBoxNumer_faktury.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxNumer_faktury.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxNumer_faktury.Name = "MyStringBoxNumer_faktury"
        Me.MyStringBoxNumer_faktury.Size = New System.Drawing.Size(349, 21)
        Me.MyStringBoxNumer_faktury.TabIndex = 5
        '
        'MyStringBoxDotyczy_faktury
        '
        Me.MyStringBoxDotyczy_faktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxDotyczy_faktury.Location = New System.Drawing.Point(150, 125)
        Me.MyStringBoxDotyczy_faktury.MaxLength = 40
        Me.MyStringBoxDotyczy_faktury.myAutoSelect = False
        Me.MyStringBoxDotyczy_faktury.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxDotyczy_faktury.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxDotyczy_faktury.Name = "MyStringBoxDotyczy_faktury"
        Me.MyStringBoxDotyczy_faktury.Size = New System.Drawing.Size(349, 21)
        Me.MyStringBoxDotyczy_faktury.TabIndex = 6
        '
        'LabelNumer_faktury
        '
        Me.LabelNumer_faktury.AutoSize = True
        Me.LabelNumer_faktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelNumer_faktury.Location = New System.Drawing.Point(75, 101)
        Me.LabelNumer_faktury.Name = "LabelNumer_faktury"
        Me.LabelNumer_faktury.Size = New System.Drawing.Size(69, 15)
        Me.LabelNumer_faktury.TabIndex = 28
        Me.LabelNumer_faktury.Text = "Nr faktury :"
        '
        'LabelDotyczy_faktury
        '
        Me.LabelDotyczy_faktury.AutoSize = True
        Me.LabelDotyczy_faktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDotyczy_faktury.Location = New System.Drawing.Point(44, 128)
        Me.LabelDotyczy_faktury.Name = "LabelDotyczy_faktury"
        Me.LabelDotyczy_faktury.Size = New System.Drawing.Size(100, 15)
        Me.LabelDotyczy_faktury.TabIndex = 29
        Me.LabelDotyczy_faktury.Text = "Dotyczy faktury :"
        '
        'LabelData3
        '
        Me.LabelData3.AutoSize = True
        Me.LabelData3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelData3.Location = New System.Drawing.Point(24, 287)
        Me.LabelData3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelData3.Name = "LabelData3"
        Me.LabelData3.Size = New System.Drawing.Size(120, 15)
        Me.LabelData3.TabIndex = 35
        Me.LabelData3.Text = "Data wpływu :"
        Me.LabelData3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelData2
        '
        Me.LabelData2.AutoSize = True
        Me.LabelData2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelData2.Location = New System.Drawing.Point(24, 260)
        Me.LabelData2.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelData2.Name = "LabelData2"
        Me.LabelData2.Size = New System.Drawing.Size(120, 15)
        Me.LabelData2.TabIndex = 34
        Me.LabelData2.Text = "Data dst./wyk. :"
        Me.LabelData2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataWplywuTb
        '
        Me.DataWplywuTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataWplywuTb.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataWplywuTb.Location = New System.Drawing.Point(150, 284)
        Me.DataWplywuTb.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DataWplywuTb.myColorLeave = System.Drawing.SystemColors.Window
        Me.DataWplywuTb.Name = "DataWplywuTb"
        Me.DataWplywuTb.Size = New System.Drawing.Size(101, 21)
        Me.DataWplywuTb.TabIndex = 15
        '
        'DataDostWykPicker
        '
        Me.DataDostWykPicker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataDostWykPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataDostWykPicker.Location = New System.Drawing.Point(150, 257)
        Me.DataDostWykPicker.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DataDostWykPicker.myColorLeave = System.Drawing.SystemColors.Window
        Me.DataDostWykPicker.Name = "DataDostWykPicker"
        Me.DataDostWykPicker.Size = New System.Drawing.Size(101, 21)
        Me.DataDostWykPicker.TabIndex = 14
        '
        'DataDokumentuPicker
        '
        Me.DataDokumentuPicker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataDokumentuPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataDokumentuPicker.Location = New System.Drawing.Point(150, 230)
        Me.DataDokumentuPicker.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DataDokumentuPicker.myColorLeave = System.Drawing.SystemColors.Window
        Me.DataDokumentuPicker.Name = "DataDokumentuPicker"
        Me.DataDokumentuPicker.Size = New System.Drawing.Size(101, 21)
        Me.DataDokumentuPicker.TabIndex = 13
        '
        'MyDataTimePickerTermin
        '
        Me.MyDataTimePickerTermin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerTermin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerTermin.Location = New System.Drawing.Point(374, 257)
        Me.MyDataTimePickerTermin.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerTermin.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerTermin.Name = "MyDataTimePickerTermin"
        Me.MyDataTimePickerTermin.Size = New System.Drawing.Size(125, 21)
        Me.MyDataTimePickerTermin.TabIndex = 17
        '
        'MyStringBoxKonto_kosztow
        '
        Me.MyStringBoxKonto_kosztow.AcceptsTab = True
        Me.MyStringBoxKonto_kosztow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKonto_kosztow.Location = New System.Drawing.Point(149, 313)
        Me.MyStringBoxKonto_kosztow.MaxLength = 100
        Me.MyStringBoxKonto_kosztow.myAutoSelect = False
        Me.MyStringBoxKonto_kosztow.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKonto_kosztow.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKonto_kosztow.Name = "MyStringBoxKonto_kosztow"
        Me.MyStringBoxKonto_kosztow.Size = New System.Drawing.Size(349, 21)
        Me.MyStringBoxKonto_kosztow.TabIndex = 20
        '
        'LabelKonto_kosztow
        '
        Me.LabelKonto_kosztow.AutoSize = True
        Me.LabelKonto_kosztow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKonto_kosztow.Location = New System.Drawing.Point(41, 316)
        Me.LabelKonto_kosztow.Name = "LabelKonto_kosztow"
        Me.LabelKonto_kosztow.Size = New System.Drawing.Size(102, 15)
        Me.LabelKonto_kosztow.TabIndex = 38
        Me.LabelKonto_kosztow.Text = "KOSZTY (konto) :"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelDane, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelNaglowek, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1089, 588)
        Me.TableLayoutPanel1.TabIndex = 41
        '
        'PanelDane
        '
        Me.PanelDane.Controls.Add(Me.MyDataKsiegPicker)
        Me.PanelDane.Controls.Add(Label6)
        Me.PanelDane.Controls.Add(Me.Label5)
        Me.PanelDane.Controls.Add(Me.WartoscDokTb)
        Me.PanelDane.Controls.Add(Me.Label4)
        Me.PanelDane.Controls.Add(Me.DokumentTB)
        Me.PanelDane.Controls.Add(Me.NumerKsefTb)
        Me.PanelDane.Controls.Add(Me.KsefLabel)
        Me.PanelDane.Controls.Add(Me.PobierzZKSeF)
        Me.PanelDane.Controls.Add(Me.DataWystawieniaDokZakupowegoTb)
        Me.PanelDane.Controls.Add(Me.Label3)
        Me.PanelDane.Controls.Add(Me.MyComboBoxOkresRejestru)
        Me.PanelDane.Controls.Add(Me.MyStringBoxKonto_pracownika)
        Me.PanelDane.Controls.Add(Me.LabelKonto_pracownika)
        Me.PanelDane.Controls.Add(Me.MyComboBoxSposob_platnosci)
        Me.PanelDane.Controls.Add(Me.Label2)
        Me.PanelDane.Controls.Add(Me.MyButtonKsieguj)
        Me.PanelDane.Controls.Add(Me.LabelUwagi)
        Me.PanelDane.Controls.Add(Me.MyStringBoxUwagi)
        Me.PanelDane.Controls.Add(Me.Panel3)
        Me.PanelDane.Controls.Add(Me.GroupBoxKontrahent)
        Me.PanelDane.Controls.Add(Me.MyComboBoxOkres)
        Me.PanelDane.Controls.Add(Me.LabelDotyczy_faktury)
        Me.PanelDane.Controls.Add(Me.MyStringBoxKonto_kosztow)
        Me.PanelDane.Controls.Add(Me.LabelNumer_faktury)
        Me.PanelDane.Controls.Add(Me.LabelDziennik)
        Me.PanelDane.Controls.Add(Me.DataDokumentuPicker)
        Me.PanelDane.Controls.Add(Me.LabelKonto_kosztow)
        Me.PanelDane.Controls.Add(Me.MyStringBoxDotyczy_faktury)
        Me.PanelDane.Controls.Add(Me.MyComboBoxDziennik)
        Me.PanelDane.Controls.Add(Me.DataDostWykPicker)
        Me.PanelDane.Controls.Add(LabelTermin)
        Me.PanelDane.Controls.Add(Me.MyStringBoxNumer_faktury)
        Me.PanelDane.Controls.Add(Me.DataWplywuTb)
        Me.PanelDane.Controls.Add(Me.MyDataTimePickerTermin)
        Me.PanelDane.Controls.Add(Me.MyStringBoxKontrahent)
        Me.PanelDane.Controls.Add(Me.MyComboBoxRejestr)
        Me.PanelDane.Controls.Add(LabelData1)
        Me.PanelDane.Controls.Add(Me.LabelData3)
        Me.PanelDane.Controls.Add(Me.LabelKontrahent)
        Me.PanelDane.Controls.Add(Me.LabelRejestr)
        Me.PanelDane.Controls.Add(Me.LabelData2)
        Me.PanelDane.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDane.Location = New System.Drawing.Point(3, 149)
        Me.PanelDane.Name = "PanelDane"
        Me.PanelDane.Size = New System.Drawing.Size(1083, 436)
        Me.PanelDane.TabIndex = 0
        '
        'MyDataKsiegPicker
        '
        Me.MyDataKsiegPicker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataKsiegPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataKsiegPicker.Location = New System.Drawing.Point(150, 203)
        Me.MyDataKsiegPicker.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataKsiegPicker.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataKsiegPicker.Name = "MyDataKsiegPicker"
        Me.MyDataKsiegPicker.Size = New System.Drawing.Size(101, 21)
        Me.MyDataKsiegPicker.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(282, 234)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 15)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Wartość dok.:"
        '
        'WartoscDokTb
        '
        Me.WartoscDokTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WartoscDokTb.Location = New System.Drawing.Point(373, 230)
        Me.WartoscDokTb.myAutoSelect = False
        Me.WartoscDokTb.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.WartoscDokTb.myColorLeave = System.Drawing.SystemColors.Window
        Me.WartoscDokTb.myMaxLength = 18
        Me.WartoscDokTb.myMaxLengthDecimal = 2
        Me.WartoscDokTb.myValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.WartoscDokTb.Name = "WartoscDokTb"
        Me.WartoscDokTb.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.WartoscDokTb.Size = New System.Drawing.Size(126, 21)
        Me.WartoscDokTb.TabIndex = 16
        Me.WartoscDokTb.Text = "0,00"
        Me.WartoscDokTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.WartoscDokTb.ValidatingType = GetType(Decimal)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Dokument:"
        '
        'DokumentTB
        '
        Me.DokumentTB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DokumentTB.Location = New System.Drawing.Point(149, 150)
        Me.DokumentTB.MaxLength = 20
        Me.DokumentTB.myAutoSelect = False
        Me.DokumentTB.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DokumentTB.myColorLeave = System.Drawing.SystemColors.Window
        Me.DokumentTB.Name = "DokumentTB"
        Me.DokumentTB.Size = New System.Drawing.Size(349, 21)
        Me.DokumentTB.TabIndex = 7
        '
        'NumerKsefTb
        '
        Me.NumerKsefTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumerKsefTb.Location = New System.Drawing.Point(149, 370)
        Me.NumerKsefTb.MaxLength = 40
        Me.NumerKsefTb.myAutoSelect = False
        Me.NumerKsefTb.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.NumerKsefTb.myColorLeave = System.Drawing.SystemColors.Window
        Me.NumerKsefTb.Name = "NumerKsefTb"
        Me.NumerKsefTb.Size = New System.Drawing.Size(349, 21)
        Me.NumerKsefTb.TabIndex = 22
        '
        'KsefLabel
        '
        Me.KsefLabel.AutoSize = True
        Me.KsefLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KsefLabel.Location = New System.Drawing.Point(62, 373)
        Me.KsefLabel.Name = "KsefLabel"
        Me.KsefLabel.Size = New System.Drawing.Size(80, 15)
        Me.KsefLabel.TabIndex = 50
        Me.KsefLabel.Text = "Numer KSeF:"
        '
        'PobierzZKSeF
        '
        Me.PobierzZKSeF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PobierzZKSeF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PobierzZKSeF.Location = New System.Drawing.Point(812, 400)
        Me.PobierzZKSeF.Name = "PobierzZKSeF"
        Me.PobierzZKSeF.Size = New System.Drawing.Size(128, 23)
        Me.PobierzZKSeF.TabIndex = 49
        Me.PobierzZKSeF.Text = "Pobierz z KSeF"
        Me.PobierzZKSeF.UseVisualStyleBackColor = True
        '
        'DataWystawieniaDokZakupowegoTb
        '
        Me.DataWystawieniaDokZakupowegoTb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DataWystawieniaDokZakupowegoTb.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataWystawieniaDokZakupowegoTb.Location = New System.Drawing.Point(149, 396)
        Me.DataWystawieniaDokZakupowegoTb.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DataWystawieniaDokZakupowegoTb.myColorLeave = System.Drawing.SystemColors.Window
        Me.DataWystawieniaDokZakupowegoTb.Name = "DataWystawieniaDokZakupowegoTb"
        Me.DataWystawieniaDokZakupowegoTb.Size = New System.Drawing.Size(101, 21)
        Me.DataWystawieniaDokZakupowegoTb.TabIndex = 11
        Me.DataWystawieniaDokZakupowegoTb.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 400)
        Me.Label3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 15)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Data wyst. dokumentu :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Visible = False
        '
        'MyComboBoxOkresRejestru
        '
        Me.MyComboBoxOkresRejestru.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxOkresRejestru.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxOkresRejestru.DataSource = Me.FkwspolneokresyBindingSourceRejestry
        Me.MyComboBoxOkresRejestru.DisplayMember = "v_nazwa_okresu"
        Me.MyComboBoxOkresRejestru.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxOkresRejestru.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MyComboBoxOkresRejestru.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOkresRejestru.FormattingEnabled = True
        Me.MyComboBoxOkresRejestru.Location = New System.Drawing.Point(375, 41)
        Me.MyComboBoxOkresRejestru.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxOkresRejestru.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOkresRejestru.Name = "MyComboBoxOkresRejestru"
        Me.MyComboBoxOkresRejestru.Size = New System.Drawing.Size(123, 23)
        Me.MyComboBoxOkresRejestru.TabIndex = 3
        Me.MyComboBoxOkresRejestru.ValueMember = "id_okres"
        '
        'FkwspolneokresyBindingSourceRejestry
        '
        Me.FkwspolneokresyBindingSourceRejestry.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSourceRejestry.DataSource = Me.DataSetWspolne
        '
        'MyStringBoxKonto_pracownika
        '
        Me.MyStringBoxKonto_pracownika.AcceptsTab = True
        Me.MyStringBoxKonto_pracownika.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKonto_pracownika.Location = New System.Drawing.Point(149, 341)
        Me.MyStringBoxKonto_pracownika.MaxLength = 100
        Me.MyStringBoxKonto_pracownika.myAutoSelect = False
        Me.MyStringBoxKonto_pracownika.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKonto_pracownika.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKonto_pracownika.Name = "MyStringBoxKonto_pracownika"
        Me.MyStringBoxKonto_pracownika.Size = New System.Drawing.Size(349, 21)
        Me.MyStringBoxKonto_pracownika.TabIndex = 21
        '
        'LabelKonto_pracownika
        '
        Me.LabelKonto_pracownika.AutoSize = True
        Me.LabelKonto_pracownika.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKonto_pracownika.Location = New System.Drawing.Point(15, 344)
        Me.LabelKonto_pracownika.Name = "LabelKonto_pracownika"
        Me.LabelKonto_pracownika.Size = New System.Drawing.Size(128, 15)
        Me.LabelKonto_pracownika.TabIndex = 46
        Me.LabelKonto_pracownika.Text = "PRACOWNIK (konto) :"
        '
        'MyComboBoxSposob_platnosci
        '
        Me.MyComboBoxSposob_platnosci.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxSposob_platnosci.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxSposob_platnosci.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxSposob_platnosci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MyComboBoxSposob_platnosci.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxSposob_platnosci.FormattingEnabled = True
        Me.MyComboBoxSposob_platnosci.Items.AddRange(New Object() {"Przelew", "Gotówka", "Karta", "Zaliczka", "Przelew MPP"})
        Me.MyComboBoxSposob_platnosci.Location = New System.Drawing.Point(372, 284)
        Me.MyComboBoxSposob_platnosci.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxSposob_platnosci.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxSposob_platnosci.Name = "MyComboBoxSposob_platnosci"
        Me.MyComboBoxSposob_platnosci.Size = New System.Drawing.Size(127, 23)
        Me.MyComboBoxSposob_platnosci.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(257, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 15)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Sposób płatności :"
        '
        'MyButtonKsieguj
        '
        Me.MyButtonKsieguj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonKsieguj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonKsieguj.Location = New System.Drawing.Point(946, 400)
        Me.MyButtonKsieguj.Name = "MyButtonKsieguj"
        Me.MyButtonKsieguj.Size = New System.Drawing.Size(128, 23)
        Me.MyButtonKsieguj.TabIndex = 43
        Me.MyButtonKsieguj.Text = "Księguj (F12)"
        Me.MyButtonKsieguj.UseVisualStyleBackColor = True
        '
        'LabelUwagi
        '
        Me.LabelUwagi.AutoSize = True
        Me.LabelUwagi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelUwagi.Location = New System.Drawing.Point(96, 179)
        Me.LabelUwagi.Name = "LabelUwagi"
        Me.LabelUwagi.Size = New System.Drawing.Size(48, 15)
        Me.LabelUwagi.TabIndex = 42
        Me.LabelUwagi.Text = "Uwagi :"
        '
        'MyStringBoxUwagi
        '
        Me.MyStringBoxUwagi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxUwagi.Location = New System.Drawing.Point(150, 176)
        Me.MyStringBoxUwagi.MaxLength = 60
        Me.MyStringBoxUwagi.myAutoSelect = False
        Me.MyStringBoxUwagi.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxUwagi.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxUwagi.Name = "MyStringBoxUwagi"
        Me.MyStringBoxUwagi.Size = New System.Drawing.Size(349, 21)
        Me.MyStringBoxUwagi.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.MyDataGridViewVat)
        Me.Panel3.Controls.Add(Me.MyBindingNavigatorGridVat)
        Me.Panel3.Location = New System.Drawing.Point(523, 114)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(551, 280)
        Me.Panel3.TabIndex = 40
        '
        'MyDataGridViewVat
        '
        Me.MyDataGridViewVat.AllowUserToAddRows = False
        Me.MyDataGridViewVat.AutoGenerateColumns = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyDataGridViewVat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.MyDataGridViewVat.ColumnHeadersHeight = 60
        Me.MyDataGridViewVat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_stawka_vat_column, Me.netto_column, Me.vat_column, Me.brutto_column, Me.detaliczna_column, Me.id_vat_column, Me.id_faktura_column})
        Me.MyDataGridViewVat.DataSource = Me.VatBindingSource
        Me.MyDataGridViewVat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyDataGridViewVat.Location = New System.Drawing.Point(0, 0)
        Me.MyDataGridViewVat.myBindingNavigator = Me.MyBindingNavigatorGridVat
        Me.MyDataGridViewVat.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataGridViewVat.myColorLeave = System.Drawing.Color.Empty
        Me.MyDataGridViewVat.myHorizontalEnter = True
        Me.MyDataGridViewVat.Name = "MyDataGridViewVat"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyDataGridViewVat.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataGridViewVat.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.MyDataGridViewVat.ShowCellToolTips = False
        Me.MyDataGridViewVat.Size = New System.Drawing.Size(551, 254)
        Me.MyDataGridViewVat.TabIndex = 0
        '
        'id_stawka_vat_column
        '
        Me.id_stawka_vat_column.DataPropertyName = "id_stawka_vat"
        Me.id_stawka_vat_column.DataSource = Me.FkwspolnestawkivatBindingSource
        Me.id_stawka_vat_column.DisplayMember = "v_opis"
        Me.id_stawka_vat_column.HeaderText = "Stawka VAT"
        Me.id_stawka_vat_column.Name = "id_stawka_vat_column"
        Me.id_stawka_vat_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_stawka_vat_column.ValueMember = "id_stawka_vat"
        Me.id_stawka_vat_column.Width = 70
        '
        'FkwspolnestawkivatBindingSource
        '
        Me.FkwspolnestawkivatBindingSource.DataMember = "fk_wspolne_stawki_vat"
        Me.FkwspolnestawkivatBindingSource.DataSource = Me.DataSetWspolne
        '
        'netto_column
        '
        Me.netto_column.DataPropertyName = "netto"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.netto_column.DefaultCellStyle = DataGridViewCellStyle23
        Me.netto_column.HeaderText = "Netto"
        Me.netto_column.Name = "netto_column"
        Me.netto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vat_column
        '
        Me.vat_column.DataPropertyName = "vat"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.vat_column.DefaultCellStyle = DataGridViewCellStyle24
        Me.vat_column.HeaderText = "Vat"
        Me.vat_column.Name = "vat_column"
        Me.vat_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'brutto_column
        '
        Me.brutto_column.DataPropertyName = "brutto"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.brutto_column.DefaultCellStyle = DataGridViewCellStyle25
        Me.brutto_column.HeaderText = "Brutto"
        Me.brutto_column.Name = "brutto_column"
        Me.brutto_column.ReadOnly = True
        Me.brutto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'detaliczna_column
        '
        Me.detaliczna_column.DataPropertyName = "detaliczna"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        Me.detaliczna_column.DefaultCellStyle = DataGridViewCellStyle26
        Me.detaliczna_column.HeaderText = "Detaliczna"
        Me.detaliczna_column.Name = "detaliczna_column"
        Me.detaliczna_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'id_vat_column
        '
        Me.id_vat_column.DataPropertyName = "id_vat"
        Me.id_vat_column.HeaderText = "id_vat"
        Me.id_vat_column.Name = "id_vat_column"
        Me.id_vat_column.ReadOnly = True
        Me.id_vat_column.Visible = False
        '
        'id_faktura_column
        '
        Me.id_faktura_column.DataPropertyName = "id_faktura"
        Me.id_faktura_column.HeaderText = "id_faktura"
        Me.id_faktura_column.Name = "id_faktura_column"
        Me.id_faktura_column.Visible = False
        '
        'VatBindingSource
        '
        Me.VatBindingSource.DataMember = "vat"
        Me.VatBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'MyBindingNavigatorGridVat
        '
        Me.MyBindingNavigatorGridVat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MyBindingNavigatorGridVat.ImageDEL = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageDEL"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageENT = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageENT"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageESC = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageESC"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF1 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF1"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF10 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF10"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF11 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF11"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF12 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF12"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF2 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF2"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF3 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF3"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF4 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF4"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF5 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF5"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF6 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF6"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF7 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF7"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF8 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF8"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageF9 = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageF9"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageINS = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageINS"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.ImageSpace = CType(resources.GetObject("MyBindingNavigatorGridVat.ImageSpace"), System.Drawing.Image)
        Me.MyBindingNavigatorGridVat.Location = New System.Drawing.Point(0, 254)
        Me.MyBindingNavigatorGridVat.Margin = New System.Windows.Forms.Padding(0)
        Me.MyBindingNavigatorGridVat.myColorEnter = System.Drawing.Color.Empty
        Me.MyBindingNavigatorGridVat.myColorLeave = System.Drawing.Color.Empty
        Me.MyBindingNavigatorGridVat.Name = "MyBindingNavigatorGridVat"
        Me.MyBindingNavigatorGridVat.OdblokowaneDEL = False
        Me.MyBindingNavigatorGridVat.OdblokowaneENT = False
        Me.MyBindingNavigatorGridVat.OdblokowaneESC = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF1 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF10 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF11 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF12 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF2 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF3 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF4 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF5 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF6 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF7 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF8 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneF9 = False
        Me.MyBindingNavigatorGridVat.OdblokowaneINS = False
        Me.MyBindingNavigatorGridVat.OdblokowaneMOVE = True
        Me.MyBindingNavigatorGridVat.OdblokowaneSpace = False
        Me.MyBindingNavigatorGridVat.OpisDEL = "Skasuj (Del)"
        Me.MyBindingNavigatorGridVat.OpisENT = "Wybierz (Enter)"
        Me.MyBindingNavigatorGridVat.OpisESC = "Anuluj (Esc)"
        Me.MyBindingNavigatorGridVat.OpisF1 = "F1"
        Me.MyBindingNavigatorGridVat.OpisF10 = "F10"
        Me.MyBindingNavigatorGridVat.OpisF11 = "F11"
        Me.MyBindingNavigatorGridVat.OpisF12 = "F12"
        Me.MyBindingNavigatorGridVat.OpisF2 = "F2"
        Me.MyBindingNavigatorGridVat.OpisF3 = "F3"
        Me.MyBindingNavigatorGridVat.OpisF4 = "F4"
        Me.MyBindingNavigatorGridVat.OpisF5 = "F5"
        Me.MyBindingNavigatorGridVat.OpisF6 = "F6"
        Me.MyBindingNavigatorGridVat.OpisF7 = "F7"
        Me.MyBindingNavigatorGridVat.OpisF8 = "F8"
        Me.MyBindingNavigatorGridVat.OpisF9 = "F9"
        Me.MyBindingNavigatorGridVat.OpisINS = "Dodaj (Ins)"
        Me.MyBindingNavigatorGridVat.OpisSpace = "Space"
        Me.MyBindingNavigatorGridVat.Size = New System.Drawing.Size(551, 26)
        Me.MyBindingNavigatorGridVat.TabIndex = 1
        Me.MyBindingNavigatorGridVat.WidoczneDEL = False
        Me.MyBindingNavigatorGridVat.WidoczneENT = False
        Me.MyBindingNavigatorGridVat.WidoczneESC = False
        Me.MyBindingNavigatorGridVat.WidoczneF1 = False
        Me.MyBindingNavigatorGridVat.WidoczneF10 = False
        Me.MyBindingNavigatorGridVat.WidoczneF11 = False
        Me.MyBindingNavigatorGridVat.WidoczneF12 = False
        Me.MyBindingNavigatorGridVat.WidoczneF2 = False
        Me.MyBindingNavigatorGridVat.WidoczneF3 = False
        Me.MyBindingNavigatorGridVat.WidoczneF4 = False
        Me.MyBindingNavigatorGridVat.WidoczneF5 = False
        Me.MyBindingNavigatorGridVat.WidoczneF6 = False
        Me.MyBindingNavigatorGridVat.WidoczneF7 = False
        Me.MyBindingNavigatorGridVat.WidoczneF8 = False
        Me.MyBindingNavigatorGridVat.WidoczneF9 = False
        Me.MyBindingNavigatorGridVat.WidoczneINS = False
        Me.MyBindingNavigatorGridVat.WidoczneSpace = False
        '
        'PanelNaglowek
        '
        Me.PanelNaglowek.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelNaglowek.Controls.Add(Me.Label1)
        Me.PanelNaglowek.Controls.Add(Me.DataGridViewDekret)
        Me.PanelNaglowek.Controls.Add(Me.MyButtonDalej)
        Me.PanelNaglowek.Controls.Add(Me.MyComboBoxMiejsce)
        Me.PanelNaglowek.Controls.Add(Me.LabelOperacje)
        Me.PanelNaglowek.Controls.Add(Me.LabelMiejsce)
        Me.PanelNaglowek.Controls.Add(Me.MyComboBoxOperacja)
        Me.PanelNaglowek.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNaglowek.Location = New System.Drawing.Point(3, 3)
        Me.PanelNaglowek.Name = "PanelNaglowek"
        Me.PanelNaglowek.Size = New System.Drawing.Size(1083, 140)
        Me.PanelNaglowek.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(11, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(196, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Wybierz szablon księgowania"
        '
        'DataGridViewDekret
        '
        Me.DataGridViewDekret.AllowUserToAddRows = False
        Me.DataGridViewDekret.AllowUserToDeleteRows = False
        Me.DataGridViewDekret.AllowUserToResizeColumns = False
        Me.DataGridViewDekret.AllowUserToResizeRows = False
        Me.DataGridViewDekret.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewDekret.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewDekret.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridViewDekret.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewDekret.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDekret.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewDekret.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewDekret.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.wn_column, Me.ma_column, Me.kierunek_column, Me.kwota_column, Me.warunek_column})
        MyDataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        MyDataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        MyDataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MyDataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        MyDataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        MyDataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        MyDataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewDekret.DefaultCellStyle = MyDataGridViewCellStyle1
        Me.DataGridViewDekret.Location = New System.Drawing.Point(465, 0)
        Me.DataGridViewDekret.MultiSelect = False
        Me.DataGridViewDekret.Name = "DataGridViewDekret"
        Me.DataGridViewDekret.ReadOnly = True
        Me.DataGridViewDekret.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridViewDekret.RowHeadersVisible = False
        Me.DataGridViewDekret.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewDekret.Size = New System.Drawing.Size(614, 136)
        Me.DataGridViewDekret.TabIndex = 0
        '
        'wn_column
        '
        Me.wn_column.HeaderText = "Wn"
        Me.wn_column.Name = "wn_column"
        Me.wn_column.ReadOnly = True
        '
        'ma_column
        '
        Me.ma_column.HeaderText = "Ma"
        Me.ma_column.Name = "ma_column"
        Me.ma_column.ReadOnly = True
        '
        'kierunek_column
        '
        Me.kierunek_column.HeaderText = ""
        Me.kierunek_column.Name = "kierunek_column"
        Me.kierunek_column.ReadOnly = True
        Me.kierunek_column.Width = 30
        '
        'kwota_column
        '
        Me.kwota_column.HeaderText = "Kwota"
        Me.kwota_column.Name = "kwota_column"
        Me.kwota_column.ReadOnly = True
        Me.kwota_column.Width = 140
        '
        'warunek_column
        '
        Me.warunek_column.HeaderText = "Warunek"
        Me.warunek_column.Name = "warunek_column"
        Me.warunek_column.ReadOnly = True
        '
        'FkdekretowaniewzorceksiegowaniadekretyBindingSource
        '
        Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource.DataMember = "fk_dekretowanie_wzorce_ksiegowania_dekrety"
        Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter
        '
        Me.Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.ClearBeforeFill = True
        '
        'VatTableAdapter
        '
        Me.VatTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_stawki_vatTableAdapter
        '
        Me.Fk_wspolne_stawki_vatTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_kontaTableAdapter
        '
        Me.Fk_wspolne_kontaTableAdapter.ClearBeforeFill = True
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
        'FormDekretowanieSzablon_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1089, 588)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FormDekretowanieSzablon_01"
        Me.Text = "Szablon faktury zakupu / sprzedaży"
        CType(Me.MiejscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnerejestryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxKontrahent.ResumeLayout(False)
        Me.GroupBoxKontrahent.PerformLayout()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelDane.ResumeLayout(False)
        Me.PanelDane.PerformLayout()
        CType(Me.FkwspolneokresyBindingSourceRejestry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.MyDataGridViewVat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnestawkivatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNaglowek.ResumeLayout(False)
        Me.PanelNaglowek.PerformLayout()
        CType(Me.DataGridViewDekret, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnekontroladuplikatowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
