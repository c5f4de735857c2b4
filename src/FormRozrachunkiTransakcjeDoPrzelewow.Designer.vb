<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class FormRozrachunkiTransakcjeDoPrzelewow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiTransakcjeDoPrzelewow))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MyComboBoxRachunkiBankowe = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnerachunkibankoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.MyButtonRozlicz = New VelveZo.myButton(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxSumaFakturOgolem = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxSumaFakturWidocznych = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxSumaPrzelewowOgolem = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych = New VelveZo.myMaskedTextBox(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MyDataTimePickerDataFaktury = New VelveZo.myDataTimePicker(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MyComboBoxSposobZaplaty = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnesposobyzaplatyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyStringBoxKontoKsiegowe = New VelveZo.myStringBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MyButtonPokazTylkoZaznaczone = New VelveZo.myButton(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MyCheckBoxTylkoZaznaczone = New VelveZo.myCheckBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MyCheckBoxTylkoPrzeterminowane = New VelveZo.myCheckBox(Me.components)
        Me.MyButtonUsunFiltr = New VelveZo.myButton(Me.components)
        Me.MyDecimalBoxKwota = New VelveZo.myDecimalBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MyStringBoxKontrahent = New VelveZo.myStringBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MyStringBoxFaktura = New VelveZo.myStringBox(Me.components)
        Me.MyStringBoxDziennik = New VelveZo.myStringBox(Me.components)
        Me.RozliczeniaMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.FkrozrachunkiwykaztransakcjidoprzelewowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_rachunki_bankoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rachunki_bankoweTableAdapter()
        Me.Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter()
        Me.PrzelewyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrzelewyTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.przelewyTableAdapter()
        Me.FkrozrachunkieksportujprzelewyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_rozrachunki_eksportuj_przelewyTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_eksportuj_przelewyTableAdapter()
        Me.Fk_wspolne_sposoby_zaplatyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_sposoby_zaplatyTableAdapter()
        Me.termin_platnosci_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tresc_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sposob_zaplaty_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_faktury_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_do_zaplaty_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.checkbox_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.kwota_przelewow_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_konta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_bankowe_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uwagi_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dokument_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dekret_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_pozycji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FkwspolnerachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkwspolnesposobyzaplatyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykaztransakcjidoprzelewowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrzelewyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkieksportujprzelewyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RozliczeniaMyDataGridView, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(984, 445)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 205)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.MyComboBoxRachunkiBankowe)
        Me.GroupBox3.Controls.Add(Me.MyButtonRozlicz)
        Me.GroupBox3.Location = New System.Drawing.Point(604, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(365, 114)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rachunek bankowy"
        '
        'MyComboBoxRachunkiBankowe
        '
        Me.MyComboBoxRachunkiBankowe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxRachunkiBankowe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxRachunkiBankowe.DataSource = Me.FkwspolnerachunkibankoweBindingSource
        Me.MyComboBoxRachunkiBankowe.DisplayMember = "v_nazwa_rachunku"
        Me.MyComboBoxRachunkiBankowe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxRachunkiBankowe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxRachunkiBankowe.FormattingEnabled = True
        Me.MyComboBoxRachunkiBankowe.Location = New System.Drawing.Point(15, 20)
        Me.MyComboBoxRachunkiBankowe.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxRachunkiBankowe.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxRachunkiBankowe.Name = "MyComboBoxRachunkiBankowe"
        Me.MyComboBoxRachunkiBankowe.Size = New System.Drawing.Size(334, 23)
        Me.MyComboBoxRachunkiBankowe.TabIndex = 0
        Me.MyComboBoxRachunkiBankowe.TabStop = False
        Me.MyComboBoxRachunkiBankowe.ValueMember = "id_rachunek_bankowy"
        '
        'FkwspolnerachunkibankoweBindingSource
        '
        Me.FkwspolnerachunkibankoweBindingSource.DataMember = "fk_wspolne_rachunki_bankowe"
        Me.FkwspolnerachunkibankoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MyButtonRozlicz
        '
        Me.MyButtonRozlicz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonRozlicz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonRozlicz.Location = New System.Drawing.Point(190, 59)
        Me.MyButtonRozlicz.Name = "MyButtonRozlicz"
        Me.MyButtonRozlicz.Size = New System.Drawing.Size(159, 23)
        Me.MyButtonRozlicz.TabIndex = 1
        Me.MyButtonRozlicz.TabStop = False
        Me.MyButtonRozlicz.Text = "Eksportuj przelewy (F5)"
        Me.MyButtonRozlicz.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSumaFakturOgolem)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSumaFakturWidocznych)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSumaPrzelewowOgolem)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSumaPrzelewowWidocznych)
        Me.GroupBox1.Location = New System.Drawing.Point(604, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 79)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Podsumowanie"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(283, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 15)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Wszystkie"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(119, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 15)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Zaznaczone"
        '
        'MyMaskedTextBoxSumaFakturOgolem
        '
        Me.MyMaskedTextBoxSumaFakturOgolem.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaFakturOgolem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSumaFakturOgolem.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSumaFakturOgolem.Location = New System.Drawing.Point(213, 33)
        Me.MyMaskedTextBoxSumaFakturOgolem.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaFakturOgolem.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaFakturOgolem.Name = "MyMaskedTextBoxSumaFakturOgolem"
        Me.MyMaskedTextBoxSumaFakturOgolem.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSumaFakturOgolem.ReadOnly = True
        Me.MyMaskedTextBoxSumaFakturOgolem.Size = New System.Drawing.Size(136, 16)
        Me.MyMaskedTextBoxSumaFakturOgolem.TabIndex = 20
        Me.MyMaskedTextBoxSumaFakturOgolem.TabStop = False
        Me.MyMaskedTextBoxSumaFakturOgolem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyMaskedTextBoxSumaFakturWidocznych
        '
        Me.MyMaskedTextBoxSumaFakturWidocznych.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaFakturWidocznych.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSumaFakturWidocznych.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSumaFakturWidocznych.Location = New System.Drawing.Point(213, 55)
        Me.MyMaskedTextBoxSumaFakturWidocznych.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaFakturWidocznych.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaFakturWidocznych.Name = "MyMaskedTextBoxSumaFakturWidocznych"
        Me.MyMaskedTextBoxSumaFakturWidocznych.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSumaFakturWidocznych.ReadOnly = True
        Me.MyMaskedTextBoxSumaFakturWidocznych.Size = New System.Drawing.Size(136, 16)
        Me.MyMaskedTextBoxSumaFakturWidocznych.TabIndex = 19
        Me.MyMaskedTextBoxSumaFakturWidocznych.TabStop = False
        Me.MyMaskedTextBoxSumaFakturWidocznych.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Razem (filtr) :"
        '
        'MyMaskedTextBoxSumaPrzelewowOgolem
        '
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.Location = New System.Drawing.Point(94, 33)
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.Name = "MyMaskedTextBoxSumaPrzelewowOgolem"
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.ReadOnly = True
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.TabIndex = 17
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.TabStop = False
        Me.MyMaskedTextBoxSumaPrzelewowOgolem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(36, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Razem :"
        '
        'MyMaskedTextBoxSumaPrzelewowWidocznych
        '
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.Location = New System.Drawing.Point(94, 55)
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.Name = "MyMaskedTextBoxSumaPrzelewowWidocznych"
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.ReadOnly = True
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.TabIndex = 16
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.TabStop = False
        Me.MyMaskedTextBoxSumaPrzelewowWidocznych.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.MyDataTimePickerDataFaktury)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.MyComboBoxSposobZaplaty)
        Me.GroupBox2.Controls.Add(Me.MyStringBoxKontoKsiegowe)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.MyButtonPokazTylkoZaznaczone)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.MyCheckBoxTylkoZaznaczone)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.MyCheckBoxTylkoPrzeterminowane)
        Me.GroupBox2.Controls.Add(Me.MyButtonUsunFiltr)
        Me.GroupBox2.Controls.Add(Me.MyDecimalBoxKwota)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.MyStringBoxKontrahent)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.MyStringBoxFaktura)
        Me.GroupBox2.Controls.Add(Me.MyStringBoxDziennik)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(543, 199)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtr"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(66, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 15)
        Me.Label12.TabIndex = 44
        Me.Label12.Text = "Data faktury :"
        '
        'MyDataTimePickerDataFaktury
        '
        Me.MyDataTimePickerDataFaktury.Checked = False
        Me.MyDataTimePickerDataFaktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerDataFaktury.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerDataFaktury.Location = New System.Drawing.Point(160, 117)
        Me.MyDataTimePickerDataFaktury.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerDataFaktury.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerDataFaktury.Name = "MyDataTimePickerDataFaktury"
        Me.MyDataTimePickerDataFaktury.ShowCheckBox = True
        Me.MyDataTimePickerDataFaktury.Size = New System.Drawing.Size(168, 21)
        Me.MyDataTimePickerDataFaktury.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(50, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 15)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Sposób zapłaty :"
        '
        'MyComboBoxSposobZaplaty
        '
        Me.MyComboBoxSposobZaplaty.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxSposobZaplaty.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxSposobZaplaty.DataSource = Me.FkwspolnesposobyzaplatyBindingSource
        Me.MyComboBoxSposobZaplaty.DisplayMember = "v_sposob_zaplaty"
        Me.MyComboBoxSposobZaplaty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxSposobZaplaty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxSposobZaplaty.FormattingEnabled = True
        Me.MyComboBoxSposobZaplaty.Location = New System.Drawing.Point(160, 170)
        Me.MyComboBoxSposobZaplaty.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxSposobZaplaty.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxSposobZaplaty.Name = "MyComboBoxSposobZaplaty"
        Me.MyComboBoxSposobZaplaty.Size = New System.Drawing.Size(168, 23)
        Me.MyComboBoxSposobZaplaty.TabIndex = 6
        Me.MyComboBoxSposobZaplaty.TabStop = False
        Me.MyComboBoxSposobZaplaty.ValueMember = "id_sposob_zaplaty"
        '
        'FkwspolnesposobyzaplatyBindingSource
        '
        Me.FkwspolnesposobyzaplatyBindingSource.DataMember = "fk_wspolne_sposoby_zaplaty"
        Me.FkwspolnesposobyzaplatyBindingSource.DataSource = Me.DataSetWspolne
        '
        'MyStringBoxKontoKsiegowe
        '
        Me.MyStringBoxKontoKsiegowe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKontoKsiegowe.Location = New System.Drawing.Point(160, 14)
        Me.MyStringBoxKontoKsiegowe.MaxLength = 100
        Me.MyStringBoxKontoKsiegowe.myAutoSelect = True
        Me.MyStringBoxKontoKsiegowe.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKontoKsiegowe.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKontoKsiegowe.Name = "MyStringBoxKontoKsiegowe"
        Me.MyStringBoxKontoKsiegowe.Size = New System.Drawing.Size(100, 21)
        Me.MyStringBoxKontoKsiegowe.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(48, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 15)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Konto księgowe:"
        '
        'MyButtonPokazTylkoZaznaczone
        '
        Me.MyButtonPokazTylkoZaznaczone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonPokazTylkoZaznaczone.Location = New System.Drawing.Point(344, 117)
        Me.MyButtonPokazTylkoZaznaczone.Name = "MyButtonPokazTylkoZaznaczone"
        Me.MyButtonPokazTylkoZaznaczone.Size = New System.Drawing.Size(185, 23)
        Me.MyButtonPokazTylkoZaznaczone.TabIndex = 9
        Me.MyButtonPokazTylkoZaznaczone.TabStop = False
        Me.MyButtonPokazTylkoZaznaczone.Text = "Pokaż zaznaczone pozycje"
        Me.MyButtonPokazTylkoZaznaczone.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(390, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 15)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Tylko zaznaczone :"
        '
        'MyCheckBoxTylkoZaznaczone
        '
        Me.MyCheckBoxTylkoZaznaczone.AutoSize = True
        Me.MyCheckBoxTylkoZaznaczone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyCheckBoxTylkoZaznaczone.Location = New System.Drawing.Point(514, 97)
        Me.MyCheckBoxTylkoZaznaczone.Name = "MyCheckBoxTylkoZaznaczone"
        Me.MyCheckBoxTylkoZaznaczone.Size = New System.Drawing.Size(15, 14)
        Me.MyCheckBoxTylkoZaznaczone.TabIndex = 8
        Me.MyCheckBoxTylkoZaznaczone.TabStop = False
        Me.MyCheckBoxTylkoZaznaczone.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(357, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 15)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Tylko przeterminowane :"
        '
        'MyCheckBoxTylkoPrzeterminowane
        '
        Me.MyCheckBoxTylkoPrzeterminowane.AutoSize = True
        Me.MyCheckBoxTylkoPrzeterminowane.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyCheckBoxTylkoPrzeterminowane.Location = New System.Drawing.Point(514, 74)
        Me.MyCheckBoxTylkoPrzeterminowane.Name = "MyCheckBoxTylkoPrzeterminowane"
        Me.MyCheckBoxTylkoPrzeterminowane.Size = New System.Drawing.Size(15, 14)
        Me.MyCheckBoxTylkoPrzeterminowane.TabIndex = 7
        Me.MyCheckBoxTylkoPrzeterminowane.TabStop = False
        Me.MyCheckBoxTylkoPrzeterminowane.UseVisualStyleBackColor = True
        '
        'MyButtonUsunFiltr
        '
        Me.MyButtonUsunFiltr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonUsunFiltr.Location = New System.Drawing.Point(344, 144)
        Me.MyButtonUsunFiltr.Name = "MyButtonUsunFiltr"
        Me.MyButtonUsunFiltr.Size = New System.Drawing.Size(185, 23)
        Me.MyButtonUsunFiltr.TabIndex = 10
        Me.MyButtonUsunFiltr.TabStop = False
        Me.MyButtonUsunFiltr.Text = "Usuń filtr"
        Me.MyButtonUsunFiltr.UseVisualStyleBackColor = True
        '
        'MyDecimalBoxKwota
        '
        Me.MyDecimalBoxKwota.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKwota.Location = New System.Drawing.Point(160, 144)
        Me.MyDecimalBoxKwota.myAutoSelect = True
        Me.MyDecimalBoxKwota.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKwota.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKwota.myMaxLength = 18
        Me.MyDecimalBoxKwota.myMaxLengthDecimal = 0
        Me.MyDecimalBoxKwota.myValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyDecimalBoxKwota.Name = "MyDecimalBoxKwota"
        Me.MyDecimalBoxKwota.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKwota.Size = New System.Drawing.Size(100, 21)
        Me.MyDecimalBoxKwota.TabIndex = 5
        Me.MyDecimalBoxKwota.Text = "0"
        Me.MyDecimalBoxKwota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKwota.ValidatingType = GetType(Decimal)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Do zapłaty :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(92, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Faktura :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(88, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Dziennik :"
        '
        'MyStringBoxKontrahent
        '
        Me.MyStringBoxKontrahent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKontrahent.Location = New System.Drawing.Point(160, 40)
        Me.MyStringBoxKontrahent.MaxLength = 100
        Me.MyStringBoxKontrahent.myAutoSelect = True
        Me.MyStringBoxKontrahent.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKontrahent.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKontrahent.Name = "MyStringBoxKontrahent"
        Me.MyStringBoxKontrahent.Size = New System.Drawing.Size(369, 21)
        Me.MyStringBoxKontrahent.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 15)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Nazwa kontrahenta :"
        '
        'MyStringBoxFaktura
        '
        Me.MyStringBoxFaktura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxFaktura.Location = New System.Drawing.Point(160, 92)
        Me.MyStringBoxFaktura.MaxLength = 100
        Me.MyStringBoxFaktura.myAutoSelect = True
        Me.MyStringBoxFaktura.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxFaktura.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxFaktura.Name = "MyStringBoxFaktura"
        Me.MyStringBoxFaktura.Size = New System.Drawing.Size(100, 21)
        Me.MyStringBoxFaktura.TabIndex = 3
        '
        'MyStringBoxDziennik
        '
        Me.MyStringBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxDziennik.Location = New System.Drawing.Point(160, 67)
        Me.MyStringBoxDziennik.MaxLength = 100
        Me.MyStringBoxDziennik.myAutoSelect = True
        Me.MyStringBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxDziennik.Name = "MyStringBoxDziennik"
        Me.MyStringBoxDziennik.Size = New System.Drawing.Size(100, 21)
        Me.MyStringBoxDziennik.TabIndex = 2
        '
        'RozliczeniaMyDataGridView
        '
        Me.RozliczeniaMyDataGridView.AllowUserToAddRows = False
        Me.RozliczeniaMyDataGridView.AllowUserToDeleteRows = False
        Me.RozliczeniaMyDataGridView.AutoGenerateColumns = False
        Me.RozliczeniaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.termin_platnosci_column, Me.dziennik_column, Me.kierunek_column, Me.tresc_column, Me.sposob_zaplaty_column, Me.kwota_faktury_column, Me.kwota_do_zaplaty_column, Me.checkbox_column, Me.kwota_przelewow_column, Me.nazwa_konta_column, Me.konto_bankowe_column, Me.konto_column, Me.data_dokumentu_column, Me.uwagi_column, Me.id_okres_bilansowy_column, Me.id_konto_column, Me.id_dziennik_column, Me.id_dokument_column, Me.id_dekret_column, Me.numer_dokumentu_column, Me.numer_pozycji_column})
        Me.RozliczeniaMyDataGridView.DataSource = Me.FkrozrachunkiwykaztransakcjidoprzelewowBindingSource
        Me.RozliczeniaMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RozliczeniaMyDataGridView.Location = New System.Drawing.Point(3, 214)
        Me.RozliczeniaMyDataGridView.MultiSelect = False
        Me.RozliczeniaMyDataGridView.myBindingNavigator = Me.KontaMyBindingNavigator
        Me.RozliczeniaMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.RozliczeniaMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.RozliczeniaMyDataGridView.myHorizontalEnter = True
        Me.RozliczeniaMyDataGridView.Name = "RozliczeniaMyDataGridView"
        Me.RozliczeniaMyDataGridView.ShowCellToolTips = False
        Me.RozliczeniaMyDataGridView.Size = New System.Drawing.Size(978, 228)
        Me.RozliczeniaMyDataGridView.TabIndex = 0
        '
        'FkrozrachunkiwykaztransakcjidoprzelewowBindingSource
        '
        Me.FkrozrachunkiwykaztransakcjidoprzelewowBindingSource.DataMember = "fk_rozrachunki_wykaz_transakcji_do_przelewow"
        Me.FkrozrachunkiwykaztransakcjidoprzelewowBindingSource.DataSource = Me.DataSetRozrachunki
        '
        'DataSetRozrachunki
        '
        Me.DataSetRozrachunki.DataSetName = "DataSetRozrachunki"
        Me.DataSetRozrachunki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontaMyBindingNavigator
        '
        Me.KontaMyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KontaMyBindingNavigator.ImageDEL = CType(resources.GetObject("KontaMyBindingNavigator.ImageDEL"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageENT = CType(resources.GetObject("KontaMyBindingNavigator.ImageENT"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageESC = CType(resources.GetObject("KontaMyBindingNavigator.ImageESC"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF1 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF1"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF10 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF10"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF11 = My.Resources.Resources.RepeatHS
        Me.KontaMyBindingNavigator.ImageF12 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF2 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF3 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF4 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF5 = My.Resources.Resources.CascadeWindowsHS
        Me.KontaMyBindingNavigator.ImageF6 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF7 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF8 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF9 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageINS = CType(resources.GetObject("KontaMyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageSpace = CType(resources.GetObject("KontaMyBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.Location = New System.Drawing.Point(0, 470)
        Me.KontaMyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.KontaMyBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.KontaMyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.KontaMyBindingNavigator.Name = "KontaMyBindingNavigator"
        Me.KontaMyBindingNavigator.OdblokowaneDEL = False
        Me.KontaMyBindingNavigator.OdblokowaneENT = False
        Me.KontaMyBindingNavigator.OdblokowaneESC = False
        Me.KontaMyBindingNavigator.OdblokowaneF1 = False
        Me.KontaMyBindingNavigator.OdblokowaneF10 = False
        Me.KontaMyBindingNavigator.OdblokowaneF11 = False
        Me.KontaMyBindingNavigator.OdblokowaneF12 = False
        Me.KontaMyBindingNavigator.OdblokowaneF2 = False
        Me.KontaMyBindingNavigator.OdblokowaneF3 = False
        Me.KontaMyBindingNavigator.OdblokowaneF4 = False
        Me.KontaMyBindingNavigator.OdblokowaneF5 = False
        Me.KontaMyBindingNavigator.OdblokowaneF6 = False
        Me.KontaMyBindingNavigator.OdblokowaneF7 = False
        Me.KontaMyBindingNavigator.OdblokowaneF8 = False
        Me.KontaMyBindingNavigator.OdblokowaneF9 = False
        Me.KontaMyBindingNavigator.OdblokowaneINS = False
        Me.KontaMyBindingNavigator.OdblokowaneMOVE = True
        Me.KontaMyBindingNavigator.OdblokowaneSpace = False
        Me.KontaMyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.KontaMyBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.KontaMyBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.KontaMyBindingNavigator.OpisF1 = "F1"
        Me.KontaMyBindingNavigator.OpisF10 = "F10"
        Me.KontaMyBindingNavigator.OpisF11 = "F11"
        Me.KontaMyBindingNavigator.OpisF12 = "F12"
        Me.KontaMyBindingNavigator.OpisF2 = "F2"
        Me.KontaMyBindingNavigator.OpisF3 = "F3"
        Me.KontaMyBindingNavigator.OpisF4 = "F4"
        Me.KontaMyBindingNavigator.OpisF5 = "F5"
        Me.KontaMyBindingNavigator.OpisF6 = "F6"
        Me.KontaMyBindingNavigator.OpisF7 = "F7"
        Me.KontaMyBindingNavigator.OpisF8 = "F8"
        Me.KontaMyBindingNavigator.OpisF9 = "F9"
        Me.KontaMyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.KontaMyBindingNavigator.OpisSpace = "Space"
        Me.KontaMyBindingNavigator.Size = New System.Drawing.Size(984, 22)
        Me.KontaMyBindingNavigator.TabIndex = 1
        Me.KontaMyBindingNavigator.WidoczneDEL = False
        Me.KontaMyBindingNavigator.WidoczneENT = False
        Me.KontaMyBindingNavigator.WidoczneESC = False
        Me.KontaMyBindingNavigator.WidoczneF1 = False
        Me.KontaMyBindingNavigator.WidoczneF10 = False
        Me.KontaMyBindingNavigator.WidoczneF11 = False
        Me.KontaMyBindingNavigator.WidoczneF12 = False
        Me.KontaMyBindingNavigator.WidoczneF2 = False
        Me.KontaMyBindingNavigator.WidoczneF3 = False
        Me.KontaMyBindingNavigator.WidoczneF4 = False
        Me.KontaMyBindingNavigator.WidoczneF5 = False
        Me.KontaMyBindingNavigator.WidoczneF6 = False
        Me.KontaMyBindingNavigator.WidoczneF7 = False
        Me.KontaMyBindingNavigator.WidoczneF8 = False
        Me.KontaMyBindingNavigator.WidoczneF9 = False
        Me.KontaMyBindingNavigator.WidoczneINS = False
        Me.KontaMyBindingNavigator.WidoczneSpace = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(984, 25)
        Me.Naglowek.TabIndex = 1
        '
        'FkwspolneokresybilansoweBindingSource
        '
        Me.FkwspolneokresybilansoweBindingSource.DataMember = "fk_wspolne_okresy_bilansowe"
        Me.FkwspolneokresybilansoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_rachunki_bankoweTableAdapter
        '
        Me.Fk_wspolne_rachunki_bankoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter.ClearBeforeFill = True
        '
        'PrzelewyBindingSource
        '
        Me.PrzelewyBindingSource.DataMember = "przelewy"
        Me.PrzelewyBindingSource.DataSource = Me.DataSetRozrachunki
        '
        'PrzelewyTableAdapter
        '
        Me.PrzelewyTableAdapter.ClearBeforeFill = True
        '
        'FkrozrachunkieksportujprzelewyBindingSource
        '
        Me.FkrozrachunkieksportujprzelewyBindingSource.DataMember = "fk_rozrachunki_eksportuj_przelewy"
        Me.FkrozrachunkieksportujprzelewyBindingSource.DataSource = Me.DataSetRozrachunki
        '
        'Fk_rozrachunki_eksportuj_przelewyTableAdapter
        '
        Me.Fk_rozrachunki_eksportuj_przelewyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_sposoby_zaplatyTableAdapter
        '
        Me.Fk_wspolne_sposoby_zaplatyTableAdapter.ClearBeforeFill = True
        '
        'termin_platnosci_column
        '
        Me.termin_platnosci_column.DataPropertyName = "termin_platnosci"
        Me.termin_platnosci_column.HeaderText = "Termin"
        Me.termin_platnosci_column.Name = "termin_platnosci_column"
        Me.termin_platnosci_column.ReadOnly = True
        '
        'dziennik_column
        '
        Me.dziennik_column.DataPropertyName = "dziennik"
        Me.dziennik_column.HeaderText = "Dz"
        Me.dziennik_column.Name = "dziennik_column"
        Me.dziennik_column.ReadOnly = True
        Me.dziennik_column.Width = 50
        '
        'kierunek_column
        '
        Me.kierunek_column.DataPropertyName = "kierunek"
        Me.kierunek_column.HeaderText = ""
        Me.kierunek_column.Name = "kierunek_column"
        Me.kierunek_column.ReadOnly = True
        Me.kierunek_column.Width = 20
        '
        'tresc_column
        '
        Me.tresc_column.DataPropertyName = "tresc"
        Me.tresc_column.HeaderText = "Faktura"
        Me.tresc_column.Name = "tresc_column"
        Me.tresc_column.ReadOnly = True
        Me.tresc_column.Width = 200
        '
        'sposob_zaplaty_column
        '
        Me.sposob_zaplaty_column.DataPropertyName = "sposob_zaplaty"
        Me.sposob_zaplaty_column.HeaderText = "Sposób zapłaty"
        Me.sposob_zaplaty_column.Name = "sposob_zaplaty_column"
        '
        'kwota_faktury_column
        '
        Me.kwota_faktury_column.DataPropertyName = "kwota_faktury"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.kwota_faktury_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.kwota_faktury_column.HeaderText = "Kwota faktury"
        Me.kwota_faktury_column.Name = "kwota_faktury_column"
        Me.kwota_faktury_column.ReadOnly = True
        '
        'kwota_do_zaplaty_column
        '
        Me.kwota_do_zaplaty_column.DataPropertyName = "kwota_do_zaplaty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.kwota_do_zaplaty_column.DefaultCellStyle = DataGridViewCellStyle2
        Me.kwota_do_zaplaty_column.HeaderText = "Do zaplaty"
        Me.kwota_do_zaplaty_column.Name = "kwota_do_zaplaty_column"
        Me.kwota_do_zaplaty_column.ReadOnly = True
        '
        'checkbox_column
        '
        Me.checkbox_column.DataPropertyName = "checkbox"
        Me.checkbox_column.HeaderText = ""
        Me.checkbox_column.Name = "checkbox_column"
        Me.checkbox_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.checkbox_column.Width = 30
        '
        'kwota_przelewow_column
        '
        Me.kwota_przelewow_column.DataPropertyName = "kwota_przelewow"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.kwota_przelewow_column.DefaultCellStyle = DataGridViewCellStyle3
        Me.kwota_przelewow_column.HeaderText = "Przelewy"
        Me.kwota_przelewow_column.Name = "kwota_przelewow_column"
        Me.kwota_przelewow_column.ReadOnly = True
        '
        'nazwa_konta_column
        '
        Me.nazwa_konta_column.DataPropertyName = "nazwa_konta"
        Me.nazwa_konta_column.HeaderText = "Kontrahent"
        Me.nazwa_konta_column.Name = "nazwa_konta_column"
        Me.nazwa_konta_column.ReadOnly = True
        Me.nazwa_konta_column.Width = 250
        '
        'konto_bankowe_column
        '
        Me.konto_bankowe_column.DataPropertyName = "konto_bankowe"
        Me.konto_bankowe_column.HeaderText = "Rachunek bankowy"
        Me.konto_bankowe_column.Name = "konto_bankowe_column"
        Me.konto_bankowe_column.ReadOnly = True
        Me.konto_bankowe_column.Width = 200
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "Konto"
        Me.konto_column.Name = "konto_column"
        Me.konto_column.ReadOnly = True
        '
        'data_dokumentu_column
        '
        Me.data_dokumentu_column.DataPropertyName = "data_dokumentu"
        Me.data_dokumentu_column.HeaderText = "Data dok."
        Me.data_dokumentu_column.Name = "data_dokumentu_column"
        Me.data_dokumentu_column.ReadOnly = True
        '
        'uwagi_column
        '
        Me.uwagi_column.DataPropertyName = "uwagi"
        Me.uwagi_column.HeaderText = "Uwagi"
        Me.uwagi_column.Name = "uwagi_column"
        Me.uwagi_column.ReadOnly = True
        Me.uwagi_column.Width = 300
        '
        'id_okres_bilansowy_column
        '
        Me.id_okres_bilansowy_column.DataPropertyName = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.HeaderText = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.Name = "id_okres_bilansowy_column"
        Me.id_okres_bilansowy_column.ReadOnly = True
        Me.id_okres_bilansowy_column.Visible = False
        '
        'id_konto_column
        '
        Me.id_konto_column.DataPropertyName = "id_konto"
        Me.id_konto_column.HeaderText = "id_konto"
        Me.id_konto_column.Name = "id_konto_column"
        Me.id_konto_column.ReadOnly = True
        Me.id_konto_column.Visible = False
        '
        'id_dziennik_column
        '
        Me.id_dziennik_column.DataPropertyName = "id_dziennik"
        Me.id_dziennik_column.HeaderText = "id_dziennik"
        Me.id_dziennik_column.Name = "id_dziennik_column"
        Me.id_dziennik_column.ReadOnly = True
        Me.id_dziennik_column.Visible = False
        '
        'id_dokument_column
        '
        Me.id_dokument_column.DataPropertyName = "id_dokument"
        Me.id_dokument_column.HeaderText = "id_dokument"
        Me.id_dokument_column.Name = "id_dokument_column"
        Me.id_dokument_column.ReadOnly = True
        Me.id_dokument_column.Visible = False
        '
        'id_dekret_column
        '
        Me.id_dekret_column.DataPropertyName = "id_dekret"
        Me.id_dekret_column.HeaderText = "id_dekret"
        Me.id_dekret_column.Name = "id_dekret_column"
        Me.id_dekret_column.ReadOnly = True
        Me.id_dekret_column.Visible = False
        '
        'numer_dokumentu_column
        '
        Me.numer_dokumentu_column.DataPropertyName = "numer_dokumentu"
        Me.numer_dokumentu_column.HeaderText = "nr dok."
        Me.numer_dokumentu_column.Name = "numer_dokumentu_column"
        Me.numer_dokumentu_column.ReadOnly = True
        Me.numer_dokumentu_column.Width = 80
        '
        'numer_pozycji_column
        '
        Me.numer_pozycji_column.DataPropertyName = "numer_pozycji"
        Me.numer_pozycji_column.HeaderText = "numer_pozycji"
        Me.numer_pozycji_column.Name = "numer_pozycji_column"
        Me.numer_pozycji_column.ReadOnly = True
        Me.numer_pozycji_column.Visible = False
        '
        'FormRozrachunkiTransakcjeDoPrzelewow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 492)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRozrachunkiTransakcjeDoPrzelewow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transakcje nierozliczone do przelewów"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FkwspolnerachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkwspolnesposobyzaplatyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykaztransakcjidoprzelewowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrzelewyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkieksportujprzelewyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
        Friend WithEvents kwota_wnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents kwota_maDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents kwota_saldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents RozliczeniaMyDataGridView As VelveZo.myDataGridView
        Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents KontaMyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazwakontaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiejscowoscDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KodpocztowyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdresDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdokresbilansowyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdkontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontosyntetyczneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DziennikDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumerdokumentuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumerpozycjiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatadokumentuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TerminplatnosciDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KierunekDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UwagiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckboxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IddziennikDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IddokumentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IddekretDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxSumaPrzelewowWidocznych As VelveZo.myMaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MyButtonRozlicz As VelveZo.myButton
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents MyComboBoxRachunkiBankowe As VelveZo.myComboBox
    Friend WithEvents FkwspolnerachunkibankoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_rachunki_bankoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rachunki_bankoweTableAdapter
    Friend WithEvents FkrozrachunkiwykaztransakcjidoprzelewowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetRozrachunki As VelveZo.DataSetRozrachunki
    Friend WithEvents Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter
    Friend WithEvents PrzelewyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrzelewyTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.przelewyTableAdapter
    Friend WithEvents FkrozrachunkieksportujprzelewyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_rozrachunki_eksportuj_przelewyTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_eksportuj_przelewyTableAdapter
    Friend WithEvents MyStringBoxKontrahent As VelveZo.myStringBox
    Friend WithEvents MyStringBoxDziennik As VelveZo.myStringBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MyStringBoxFaktura As VelveZo.myStringBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MyDecimalBoxKwota As VelveZo.myDecimalBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MyButtonUsunFiltr As VelveZo.myButton
    Friend WithEvents MyMaskedTextBoxSumaPrzelewowOgolem As VelveZo.myMaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyCheckBoxTylkoPrzeterminowane As VelveZo.myCheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MyCheckBoxTylkoZaznaczone As VelveZo.myCheckBox
    Friend WithEvents MyButtonPokazTylkoZaznaczone As VelveZo.myButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxSumaFakturOgolem As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxSumaFakturWidocznych As VelveZo.myMaskedTextBox
    Friend WithEvents MyStringBoxKontoKsiegowe As VelveZo.myStringBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxSposobZaplaty As VelveZo.myComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FkwspolnesposobyzaplatyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_sposoby_zaplatyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_sposoby_zaplatyTableAdapter
    Friend WithEvents MyDataTimePickerDataFaktury As VelveZo.myDataTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents termin_platnosci_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tresc_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sposob_zaplaty_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_faktury_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_do_zaplaty_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents checkbox_column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents kwota_przelewow_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_konta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_bankowe_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_dokumentu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uwagi_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dokument_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dekret_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_dokumentu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_pozycji_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
