<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRozrachunkiTransakcjeDoZaplaty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiTransakcjeDoZaplaty))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxKontrahent = New System.Windows.Forms.GroupBox()
        Me.MyMaskedTextBoxKodPocztowy = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxNazwaKonta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxAdres = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMiejscowosc = New VelveZo.myMaskedTextBox(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MyComboBoxSposobZaplaty = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnesposobyzaplatyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MyCheckBoxTylkoPrzeterminowane = New VelveZo.myCheckBox(Me.components)
        Me.MyButtonUsunFiltr = New VelveZo.myButton(Me.components)
        Me.MyDecimalBoxKwota = New VelveZo.myDecimalBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MyStringBoxFaktura = New VelveZo.myStringBox(Me.components)
        Me.MyStringBoxDziennik = New VelveZo.myStringBox(Me.components)
        Me.RozliczeniaMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.termin_platnosci_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tresc_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sposob_zaplaty_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_faktury_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_do_zaplaty_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_przelewow_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uwagi_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dni_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oprocentowanie_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.odsetki_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_konta_clumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_pozycji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dokument_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dekret_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_sposoby_zaplatyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_sposoby_zaplatyTableAdapter()
        Me.MyMaskedTextBoxNip = New VelveZo.myMaskedTextBox(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxKontrahent.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkwspolnesposobyzaplatyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1118, 415)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.GroupBoxKontrahent)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1112, 130)
        Me.Panel1.TabIndex = 0
        '
        'GroupBoxKontrahent
        '
        Me.GroupBoxKontrahent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxNip)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxKodPocztowy)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxNazwaKonta)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxAdres)
        Me.GroupBoxKontrahent.Controls.Add(Me.MyMaskedTextBoxMiejscowosc)
        Me.GroupBoxKontrahent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxKontrahent.Location = New System.Drawing.Point(479, 7)
        Me.GroupBoxKontrahent.Name = "GroupBoxKontrahent"
        Me.GroupBoxKontrahent.Size = New System.Drawing.Size(624, 119)
        Me.GroupBoxKontrahent.TabIndex = 33
        Me.GroupBoxKontrahent.TabStop = False
        Me.GroupBoxKontrahent.Text = "Kontrahent"
        '
        'MyMaskedTextBoxKodPocztowy
        '
        Me.MyMaskedTextBoxKodPocztowy.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxKodPocztowy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKodPocztowy.Location = New System.Drawing.Point(18, 38)
        Me.MyMaskedTextBoxKodPocztowy.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.Name = "MyMaskedTextBoxKodPocztowy"
        Me.MyMaskedTextBoxKodPocztowy.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKodPocztowy.ReadOnly = True
        Me.MyMaskedTextBoxKodPocztowy.Size = New System.Drawing.Size(53, 14)
        Me.MyMaskedTextBoxKodPocztowy.TabIndex = 22
        Me.MyMaskedTextBoxKodPocztowy.TabStop = False
        '
        'MyMaskedTextBoxNazwaKonta
        '
        Me.MyMaskedTextBoxNazwaKonta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxNazwaKonta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNazwaKonta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNazwaKonta.Location = New System.Drawing.Point(18, 17)
        Me.MyMaskedTextBoxNazwaKonta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.Name = "MyMaskedTextBoxNazwaKonta"
        Me.MyMaskedTextBoxNazwaKonta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwaKonta.ReadOnly = True
        Me.MyMaskedTextBoxNazwaKonta.Size = New System.Drawing.Size(600, 14)
        Me.MyMaskedTextBoxNazwaKonta.TabIndex = 18
        Me.MyMaskedTextBoxNazwaKonta.TabStop = False
        '
        'MyMaskedTextBoxAdres
        '
        Me.MyMaskedTextBoxAdres.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxAdres.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxAdres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxAdres.Location = New System.Drawing.Point(18, 57)
        Me.MyMaskedTextBoxAdres.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.Name = "MyMaskedTextBoxAdres"
        Me.MyMaskedTextBoxAdres.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxAdres.ReadOnly = True
        Me.MyMaskedTextBoxAdres.Size = New System.Drawing.Size(600, 14)
        Me.MyMaskedTextBoxAdres.TabIndex = 21
        Me.MyMaskedTextBoxAdres.TabStop = False
        '
        'MyMaskedTextBoxMiejscowosc
        '
        Me.MyMaskedTextBoxMiejscowosc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxMiejscowosc.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxMiejscowosc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxMiejscowosc.Location = New System.Drawing.Point(77, 38)
        Me.MyMaskedTextBoxMiejscowosc.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.Name = "MyMaskedTextBoxMiejscowosc"
        Me.MyMaskedTextBoxMiejscowosc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMiejscowosc.ReadOnly = True
        Me.MyMaskedTextBoxMiejscowosc.Size = New System.Drawing.Size(541, 14)
        Me.MyMaskedTextBoxMiejscowosc.TabIndex = 19
        Me.MyMaskedTextBoxMiejscowosc.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.MyComboBoxSposobZaplaty)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.MyCheckBoxTylkoPrzeterminowane)
        Me.GroupBox2.Controls.Add(Me.MyButtonUsunFiltr)
        Me.GroupBox2.Controls.Add(Me.MyDecimalBoxKwota)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.MyStringBoxFaktura)
        Me.GroupBox2.Controls.Add(Me.MyStringBoxDziennik)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 123)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtr"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 15)
        Me.Label13.TabIndex = 44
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
        Me.MyComboBoxSposobZaplaty.Location = New System.Drawing.Point(126, 95)
        Me.MyComboBoxSposobZaplaty.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxSposobZaplaty.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxSposobZaplaty.Name = "MyComboBoxSposobZaplaty"
        Me.MyComboBoxSposobZaplaty.Size = New System.Drawing.Size(168, 23)
        Me.MyComboBoxSposobZaplaty.TabIndex = 43
        Me.MyComboBoxSposobZaplaty.TabStop = False
        Me.MyComboBoxSposobZaplaty.ValueMember = "id_sposob_zaplaty"
        '
        'FkwspolnesposobyzaplatyBindingSource
        '
        Me.FkwspolnesposobyzaplatyBindingSource.DataMember = "fk_wspolne_sposoby_zaplaty"
        Me.FkwspolnesposobyzaplatyBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(278, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Tylko przeterminowane :"
        '
        'MyCheckBoxTylkoPrzeterminowane
        '
        Me.MyCheckBoxTylkoPrzeterminowane.AutoSize = True
        Me.MyCheckBoxTylkoPrzeterminowane.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyCheckBoxTylkoPrzeterminowane.Location = New System.Drawing.Point(429, 18)
        Me.MyCheckBoxTylkoPrzeterminowane.Name = "MyCheckBoxTylkoPrzeterminowane"
        Me.MyCheckBoxTylkoPrzeterminowane.Size = New System.Drawing.Size(15, 14)
        Me.MyCheckBoxTylkoPrzeterminowane.TabIndex = 5
        Me.MyCheckBoxTylkoPrzeterminowane.TabStop = False
        Me.MyCheckBoxTylkoPrzeterminowane.UseVisualStyleBackColor = True
        '
        'MyButtonUsunFiltr
        '
        Me.MyButtonUsunFiltr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonUsunFiltr.Location = New System.Drawing.Point(337, 94)
        Me.MyButtonUsunFiltr.Name = "MyButtonUsunFiltr"
        Me.MyButtonUsunFiltr.Size = New System.Drawing.Size(107, 23)
        Me.MyButtonUsunFiltr.TabIndex = 7
        Me.MyButtonUsunFiltr.TabStop = False
        Me.MyButtonUsunFiltr.Text = "Usuń filtr"
        Me.MyButtonUsunFiltr.UseVisualStyleBackColor = True
        '
        'MyDecimalBoxKwota
        '
        Me.MyDecimalBoxKwota.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKwota.Location = New System.Drawing.Point(126, 68)
        Me.MyDecimalBoxKwota.myAutoSelect = True
        Me.MyDecimalBoxKwota.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKwota.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKwota.myMaxLength = 18
        Me.MyDecimalBoxKwota.myMaxLengthDecimal = 0
        Me.MyDecimalBoxKwota.myValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyDecimalBoxKwota.Name = "MyDecimalBoxKwota"
        Me.MyDecimalBoxKwota.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKwota.Size = New System.Drawing.Size(100, 21)
        Me.MyDecimalBoxKwota.TabIndex = 2
        Me.MyDecimalBoxKwota.Text = "0"
        Me.MyDecimalBoxKwota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKwota.ValidatingType = GetType(Decimal)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Do zapłaty :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(59, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Faktura :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(54, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Dziennik :"
        '
        'MyStringBoxFaktura
        '
        Me.MyStringBoxFaktura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxFaktura.Location = New System.Drawing.Point(126, 41)
        Me.MyStringBoxFaktura.MaxLength = 100
        Me.MyStringBoxFaktura.myAutoSelect = True
        Me.MyStringBoxFaktura.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxFaktura.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxFaktura.Name = "MyStringBoxFaktura"
        Me.MyStringBoxFaktura.Size = New System.Drawing.Size(100, 21)
        Me.MyStringBoxFaktura.TabIndex = 1
        '
        'MyStringBoxDziennik
        '
        Me.MyStringBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxDziennik.Location = New System.Drawing.Point(126, 14)
        Me.MyStringBoxDziennik.MaxLength = 100
        Me.MyStringBoxDziennik.myAutoSelect = True
        Me.MyStringBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxDziennik.Name = "MyStringBoxDziennik"
        Me.MyStringBoxDziennik.Size = New System.Drawing.Size(100, 21)
        Me.MyStringBoxDziennik.TabIndex = 0
        '
        'RozliczeniaMyDataGridView
        '
        Me.RozliczeniaMyDataGridView.AllowUserToAddRows = False
        Me.RozliczeniaMyDataGridView.AllowUserToDeleteRows = False
        Me.RozliczeniaMyDataGridView.AutoGenerateColumns = False
        Me.RozliczeniaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.termin_platnosci_column, Me.dziennik_column, Me.kierunek_column, Me.tresc_column, Me.sposob_zaplaty_column, Me.kwota_faktury_column, Me.kwota_do_zaplaty_column, Me.kwota_przelewow_column, Me.uwagi_column, Me.dni_column, Me.oprocentowanie_column, Me.odsetki_column, Me.konto_column, Me.nazwa_konta_clumn, Me.numer_dokumentu_column, Me.numer_pozycji_column, Me.data_dokumentu_column, Me.id_okres_bilansowy_column, Me.id_konto_column, Me.id_dziennik_column, Me.id_dokument_column, Me.id_dekret_column})
        Me.RozliczeniaMyDataGridView.DataSource = Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource
        Me.RozliczeniaMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RozliczeniaMyDataGridView.Location = New System.Drawing.Point(3, 139)
        Me.RozliczeniaMyDataGridView.MultiSelect = False
        Me.RozliczeniaMyDataGridView.myBindingNavigator = Me.KontaMyBindingNavigator
        Me.RozliczeniaMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.RozliczeniaMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.RozliczeniaMyDataGridView.myHorizontalEnter = True
        Me.RozliczeniaMyDataGridView.Name = "RozliczeniaMyDataGridView"
        Me.RozliczeniaMyDataGridView.ReadOnly = True
        Me.RozliczeniaMyDataGridView.ShowCellToolTips = False
        Me.RozliczeniaMyDataGridView.Size = New System.Drawing.Size(1112, 273)
        Me.RozliczeniaMyDataGridView.TabIndex = 0
        '
        'termin_platnosci_column
        '
        Me.termin_platnosci_column.DataPropertyName = "termin_platnosci"
        Me.termin_platnosci_column.HeaderText = "Termin"
        Me.termin_platnosci_column.Name = "termin_platnosci_column"
        Me.termin_platnosci_column.ReadOnly = True
        Me.termin_platnosci_column.Width = 80
        '
        'dziennik_column
        '
        Me.dziennik_column.DataPropertyName = "dziennik"
        Me.dziennik_column.HeaderText = "DZ"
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
        Me.tresc_column.Width = 150
        '
        'sposob_zaplaty_column
        '
        Me.sposob_zaplaty_column.DataPropertyName = "sposob_zaplaty"
        Me.sposob_zaplaty_column.HeaderText = "Sposób zapłaty"
        Me.sposob_zaplaty_column.Name = "sposob_zaplaty_column"
        Me.sposob_zaplaty_column.ReadOnly = True
        '
        'kwota_faktury_column
        '
        Me.kwota_faktury_column.DataPropertyName = "kwota_faktury"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.kwota_faktury_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.kwota_faktury_column.HeaderText = "Kwota faktury"
        Me.kwota_faktury_column.Name = "kwota_faktury_column"
        Me.kwota_faktury_column.ReadOnly = True
        '
        'kwota_do_zaplaty_column
        '
        Me.kwota_do_zaplaty_column.DataPropertyName = "kwota_do_zaplaty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.kwota_do_zaplaty_column.DefaultCellStyle = DataGridViewCellStyle2
        Me.kwota_do_zaplaty_column.HeaderText = "Do zapłaty"
        Me.kwota_do_zaplaty_column.Name = "kwota_do_zaplaty_column"
        Me.kwota_do_zaplaty_column.ReadOnly = True
        '
        'kwota_przelewow_column
        '
        Me.kwota_przelewow_column.DataPropertyName = "kwota_przelewow"
        Me.kwota_przelewow_column.HeaderText = "Przelewy"
        Me.kwota_przelewow_column.Name = "kwota_przelewow_column"
        Me.kwota_przelewow_column.ReadOnly = True
        '
        'uwagi_column
        '
        Me.uwagi_column.DataPropertyName = "uwagi"
        Me.uwagi_column.HeaderText = "Uwagi"
        Me.uwagi_column.Name = "uwagi_column"
        Me.uwagi_column.ReadOnly = True
        Me.uwagi_column.Width = 200
        '
        'dni_column
        '
        Me.dni_column.DataPropertyName = "dni"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dni_column.DefaultCellStyle = DataGridViewCellStyle3
        Me.dni_column.HeaderText = "Dni"
        Me.dni_column.Name = "dni_column"
        Me.dni_column.ReadOnly = True
        Me.dni_column.Width = 50
        '
        'oprocentowanie_column
        '
        Me.oprocentowanie_column.DataPropertyName = "oprocentowanie"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.oprocentowanie_column.DefaultCellStyle = DataGridViewCellStyle4
        Me.oprocentowanie_column.HeaderText = "%"
        Me.oprocentowanie_column.Name = "oprocentowanie_column"
        Me.oprocentowanie_column.ReadOnly = True
        Me.oprocentowanie_column.Width = 50
        '
        'odsetki_column
        '
        Me.odsetki_column.DataPropertyName = "odsetki"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.odsetki_column.DefaultCellStyle = DataGridViewCellStyle5
        Me.odsetki_column.HeaderText = "Odsetki"
        Me.odsetki_column.Name = "odsetki_column"
        Me.odsetki_column.ReadOnly = True
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "konto"
        Me.konto_column.Name = "konto_column"
        Me.konto_column.ReadOnly = True
        Me.konto_column.Visible = False
        '
        'nazwa_konta_clumn
        '
        Me.nazwa_konta_clumn.DataPropertyName = "nazwa_konta"
        Me.nazwa_konta_clumn.HeaderText = "nazwa_konta"
        Me.nazwa_konta_clumn.Name = "nazwa_konta_clumn"
        Me.nazwa_konta_clumn.ReadOnly = True
        Me.nazwa_konta_clumn.Visible = False
        '
        'numer_dokumentu_column
        '
        Me.numer_dokumentu_column.DataPropertyName = "numer_dokumentu"
        Me.numer_dokumentu_column.HeaderText = "numer_dokumentu"
        Me.numer_dokumentu_column.Name = "numer_dokumentu_column"
        Me.numer_dokumentu_column.ReadOnly = True
        Me.numer_dokumentu_column.Visible = False
        '
        'numer_pozycji_column
        '
        Me.numer_pozycji_column.DataPropertyName = "numer_pozycji"
        Me.numer_pozycji_column.HeaderText = "numer_pozycji"
        Me.numer_pozycji_column.Name = "numer_pozycji_column"
        Me.numer_pozycji_column.ReadOnly = True
        Me.numer_pozycji_column.Visible = False
        '
        'data_dokumentu_column
        '
        Me.data_dokumentu_column.DataPropertyName = "data_dokumentu"
        Me.data_dokumentu_column.HeaderText = "data_dokumentu"
        Me.data_dokumentu_column.Name = "data_dokumentu_column"
        Me.data_dokumentu_column.ReadOnly = True
        Me.data_dokumentu_column.Visible = False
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
        'FkrozrachunkiwykaztransakcjidozaplatyBindingSource
        '
        Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.DataMember = "fk_rozrachunki_wykaz_transakcji_do_zaplaty"
        Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.DataSource = Me.DataSetRozrachunki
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
        Me.KontaMyBindingNavigator.ImageF11 = Global.VelveZo.My.Resources.Resources.RepeatHS
        Me.KontaMyBindingNavigator.ImageF12 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF2 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF3 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF4 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF5 = Global.VelveZo.My.Resources.Resources.CascadeWindowsHS
        Me.KontaMyBindingNavigator.ImageF6 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF7 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF8 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF9 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageINS = CType(resources.GetObject("KontaMyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageSpace = CType(resources.GetObject("KontaMyBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.Location = New System.Drawing.Point(0, 440)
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
        Me.KontaMyBindingNavigator.Size = New System.Drawing.Size(1118, 22)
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
        'Fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter.ClearBeforeFill = True
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(1118, 25)
        Me.Naglowek.TabIndex = 1
        '
        'Fk_wspolne_sposoby_zaplatyTableAdapter
        '
        Me.Fk_wspolne_sposoby_zaplatyTableAdapter.ClearBeforeFill = True
        '
        'MyMaskedTextBoxNip
        '
        Me.MyMaskedTextBoxNip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxNip.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNip.Location = New System.Drawing.Point(18, 77)
        Me.MyMaskedTextBoxNip.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.Name = "MyMaskedTextBoxNip"
        Me.MyMaskedTextBoxNip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNip.ReadOnly = True
        Me.MyMaskedTextBoxNip.Size = New System.Drawing.Size(600, 14)
        Me.MyMaskedTextBoxNip.TabIndex = 23
        Me.MyMaskedTextBoxNip.TabStop = False
        '
        'FormRozrachunkiTransakcjeDoZaplaty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1118, 462)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRozrachunkiTransakcjeDoZaplaty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Faktury do zapłaty"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBoxKontrahent.ResumeLayout(False)
        Me.GroupBoxKontrahent.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkwspolnesposobyzaplatyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kwota_wnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents kwota_maDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents kwota_saldoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RozliczeniaMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents KontaMyBindingNavigator As myBindingNavigator
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents KontoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NazwakontaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MiejscowoscDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KodpocztowyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AdresDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NipDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdokresbilansowyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdkontoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KontosyntetyczneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DziennikDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumerdokumentuDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumerpozycjiDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatadokumentuDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TerminplatnosciDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KierunekDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TrescDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UwagiDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents CheckboxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents IddziennikDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IddokumentDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IddekretDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataSetRozrachunki As DataSetRozrachunki
    Friend WithEvents MyStringBoxDziennik As VelveZo.myStringBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents MyStringBoxFaktura As VelveZo.myStringBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents MyDecimalBoxKwota As VelveZo.myDecimalBox
    Friend WithEvents MyButtonUsunFiltr As VelveZo.myButton
    Friend WithEvents MyCheckBoxTylkoPrzeterminowane As VelveZo.myCheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents FkrozrachunkiwykaztransakcjidozaplatyBindingSource As BindingSource
    Friend WithEvents Fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter As DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter
    Friend WithEvents GroupBoxKontrahent As GroupBox
    Friend WithEvents MyMaskedTextBoxKodPocztowy As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxNazwaKonta As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxAdres As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxMiejscowosc As myMaskedTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents MyComboBoxSposobZaplaty As myComboBox
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents FkwspolnesposobyzaplatyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_sposoby_zaplatyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_sposoby_zaplatyTableAdapter
    Friend WithEvents termin_platnosci_column As DataGridViewTextBoxColumn
    Friend WithEvents dziennik_column As DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As DataGridViewTextBoxColumn
    Friend WithEvents tresc_column As DataGridViewTextBoxColumn
    Friend WithEvents sposob_zaplaty_column As DataGridViewTextBoxColumn
    Friend WithEvents kwota_faktury_column As DataGridViewTextBoxColumn
    Friend WithEvents kwota_do_zaplaty_column As DataGridViewTextBoxColumn
    Friend WithEvents kwota_przelewow_column As DataGridViewTextBoxColumn
    Friend WithEvents uwagi_column As DataGridViewTextBoxColumn
    Friend WithEvents dni_column As DataGridViewTextBoxColumn
    Friend WithEvents oprocentowanie_column As DataGridViewTextBoxColumn
    Friend WithEvents odsetki_column As DataGridViewTextBoxColumn
    Friend WithEvents konto_column As DataGridViewTextBoxColumn
    Friend WithEvents nazwa_konta_clumn As DataGridViewTextBoxColumn
    Friend WithEvents numer_dokumentu_column As DataGridViewTextBoxColumn
    Friend WithEvents numer_pozycji_column As DataGridViewTextBoxColumn
    Friend WithEvents data_dokumentu_column As DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As DataGridViewTextBoxColumn
    Friend WithEvents id_dziennik_column As DataGridViewTextBoxColumn
    Friend WithEvents id_dokument_column As DataGridViewTextBoxColumn
    Friend WithEvents id_dekret_column As DataGridViewTextBoxColumn
    Friend WithEvents MyMaskedTextBoxNip As myMaskedTextBox
End Class
