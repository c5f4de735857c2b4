<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRozrachunkiTransakcjeRozliczone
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiTransakcjeRozliczone))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxKonto = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxKontoBankowe = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxNazwa_konta = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxNip = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMiejscowosc = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxKodPocztowy = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxAdres = New VelveZo.myMaskedTextBox(Me.components)
        Me.RozliczeniaMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.id_rozliczenie_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_okresu_rozliczenia_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_pozycji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tresc_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wn_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ma_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wn_waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ma_waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kurs_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.termin_platnosci_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uwagi_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_transakcja_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_rozliczenia_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FkrozrachunkiwykaztransakcjirozliczonychBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolnekontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_kontaTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykaztransakcjirozliczonychBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(892, 419)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 150)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxKonto)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxKontoBankowe)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxNazwa_konta)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxNip)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxMiejscowosc)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxKodPocztowy)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxAdres)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(617, 140)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dane kontrahenta"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Konto :"
        '
        'MyMaskedTextBoxKonto
        '
        Me.MyMaskedTextBoxKonto.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKonto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxKonto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKonto.Location = New System.Drawing.Point(111, 17)
        Me.MyMaskedTextBoxKonto.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKonto.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKonto.Name = "MyMaskedTextBoxKonto"
        Me.MyMaskedTextBoxKonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKonto.ReadOnly = True
        Me.MyMaskedTextBoxKonto.Size = New System.Drawing.Size(146, 14)
        Me.MyMaskedTextBoxKonto.TabIndex = 0
        Me.MyMaskedTextBoxKonto.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(54, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nazwa :"
        '
        'MyMaskedTextBoxKontoBankowe
        '
        Me.MyMaskedTextBoxKontoBankowe.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKontoBankowe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxKontoBankowe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKontoBankowe.Location = New System.Drawing.Point(111, 117)
        Me.MyMaskedTextBoxKontoBankowe.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKontoBankowe.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKontoBankowe.Name = "MyMaskedTextBoxKontoBankowe"
        Me.MyMaskedTextBoxKontoBankowe.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKontoBankowe.ReadOnly = True
        Me.MyMaskedTextBoxKontoBankowe.Size = New System.Drawing.Size(241, 14)
        Me.MyMaskedTextBoxKontoBankowe.TabIndex = 12
        Me.MyMaskedTextBoxKontoBankowe.TabStop = False
        '
        'MyMaskedTextBoxNazwa_konta
        '
        Me.MyMaskedTextBoxNazwa_konta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwa_konta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNazwa_konta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNazwa_konta.Location = New System.Drawing.Point(111, 37)
        Me.MyMaskedTextBoxNazwa_konta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwa_konta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwa_konta.Name = "MyMaskedTextBoxNazwa_konta"
        Me.MyMaskedTextBoxNazwa_konta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwa_konta.ReadOnly = True
        Me.MyMaskedTextBoxNazwa_konta.Size = New System.Drawing.Size(493, 14)
        Me.MyMaskedTextBoxNazwa_konta.TabIndex = 3
        Me.MyMaskedTextBoxNazwa_konta.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Konto bankowe :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(59, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Adres :"
        '
        'MyMaskedTextBoxNip
        '
        Me.MyMaskedTextBoxNip.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNip.Location = New System.Drawing.Point(111, 97)
        Me.MyMaskedTextBoxNip.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.Name = "MyMaskedTextBoxNip"
        Me.MyMaskedTextBoxNip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNip.ReadOnly = True
        Me.MyMaskedTextBoxNip.Size = New System.Drawing.Size(146, 14)
        Me.MyMaskedTextBoxNip.TabIndex = 10
        Me.MyMaskedTextBoxNip.TabStop = False
        '
        'MyMaskedTextBoxMiejscowosc
        '
        Me.MyMaskedTextBoxMiejscowosc.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxMiejscowosc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxMiejscowosc.Location = New System.Drawing.Point(179, 57)
        Me.MyMaskedTextBoxMiejscowosc.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.Name = "MyMaskedTextBoxMiejscowosc"
        Me.MyMaskedTextBoxMiejscowosc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMiejscowosc.ReadOnly = True
        Me.MyMaskedTextBoxMiejscowosc.Size = New System.Drawing.Size(425, 14)
        Me.MyMaskedTextBoxMiejscowosc.TabIndex = 5
        Me.MyMaskedTextBoxMiejscowosc.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(74, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Nip :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Miasto :"
        '
        'MyMaskedTextBoxKodPocztowy
        '
        Me.MyMaskedTextBoxKodPocztowy.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxKodPocztowy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKodPocztowy.Location = New System.Drawing.Point(111, 57)
        Me.MyMaskedTextBoxKodPocztowy.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxKodPocztowy.Name = "MyMaskedTextBoxKodPocztowy"
        Me.MyMaskedTextBoxKodPocztowy.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKodPocztowy.ReadOnly = True
        Me.MyMaskedTextBoxKodPocztowy.Size = New System.Drawing.Size(65, 14)
        Me.MyMaskedTextBoxKodPocztowy.TabIndex = 8
        Me.MyMaskedTextBoxKodPocztowy.TabStop = False
        '
        'MyMaskedTextBoxAdres
        '
        Me.MyMaskedTextBoxAdres.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxAdres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxAdres.Location = New System.Drawing.Point(111, 77)
        Me.MyMaskedTextBoxAdres.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.Name = "MyMaskedTextBoxAdres"
        Me.MyMaskedTextBoxAdres.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxAdres.ReadOnly = True
        Me.MyMaskedTextBoxAdres.Size = New System.Drawing.Size(493, 14)
        Me.MyMaskedTextBoxAdres.TabIndex = 7
        Me.MyMaskedTextBoxAdres.TabStop = False
        '
        'RozliczeniaMyDataGridView
        '
        Me.RozliczeniaMyDataGridView.AllowUserToAddRows = False
        Me.RozliczeniaMyDataGridView.AllowUserToDeleteRows = False
        Me.RozliczeniaMyDataGridView.AutoGenerateColumns = False
        Me.RozliczeniaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_rozliczenie_column, Me.numer_okresu_rozliczenia_column, Me.dziennik_column, Me.numer_dokumentu_column, Me.numer_pozycji_column, Me.data_dokumentu_column, Me.kierunek_column, Me.tresc_column, Me.wn_column, Me.ma_column, Me.wn_waluta_column, Me.ma_waluta_column, Me.waluta_column, Me.kurs_column, Me.termin_platnosci_column, Me.uwagi_column, Me.id_okres_bilansowy_column, Me.id_transakcja_column, Me.id_konto_column, Me.id_okres_rozliczenia_column})
        Me.RozliczeniaMyDataGridView.DataSource = Me.FkrozrachunkiwykaztransakcjirozliczonychBindingSource
        Me.RozliczeniaMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RozliczeniaMyDataGridView.Location = New System.Drawing.Point(3, 159)
        Me.RozliczeniaMyDataGridView.MultiSelect = False
        Me.RozliczeniaMyDataGridView.myBindingNavigator = Me.KontaMyBindingNavigator
        Me.RozliczeniaMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.RozliczeniaMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.RozliczeniaMyDataGridView.myHorizontalEnter = True
        Me.RozliczeniaMyDataGridView.Name = "RozliczeniaMyDataGridView"
        Me.RozliczeniaMyDataGridView.ReadOnly = True
        Me.RozliczeniaMyDataGridView.ShowCellToolTips = False
        Me.RozliczeniaMyDataGridView.Size = New System.Drawing.Size(886, 257)
        Me.RozliczeniaMyDataGridView.TabIndex = 0
        '
        'id_rozliczenie_column
        '
        Me.id_rozliczenie_column.DataPropertyName = "id_rozliczenie"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.id_rozliczenie_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.id_rozliczenie_column.Frozen = True
        Me.id_rozliczenie_column.HeaderText = "Rozliczenie"
        Me.id_rozliczenie_column.Name = "id_rozliczenie_column"
        Me.id_rozliczenie_column.ReadOnly = True
        Me.id_rozliczenie_column.Width = 80
        '
        'numer_okresu_rozliczenia_column
        '
        Me.numer_okresu_rozliczenia_column.DataPropertyName = "numer_okresu_rozliczenia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.numer_okresu_rozliczenia_column.DefaultCellStyle = DataGridViewCellStyle2
        Me.numer_okresu_rozliczenia_column.Frozen = True
        Me.numer_okresu_rozliczenia_column.HeaderText = "Okres"
        Me.numer_okresu_rozliczenia_column.Name = "numer_okresu_rozliczenia_column"
        Me.numer_okresu_rozliczenia_column.ReadOnly = True
        Me.numer_okresu_rozliczenia_column.Width = 70
        '
        'dziennik_column
        '
        Me.dziennik_column.DataPropertyName = "dziennik"
        Me.dziennik_column.Frozen = True
        Me.dziennik_column.HeaderText = "Dz"
        Me.dziennik_column.Name = "dziennik_column"
        Me.dziennik_column.ReadOnly = True
        Me.dziennik_column.Width = 50
        '
        'numer_dokumentu_column
        '
        Me.numer_dokumentu_column.DataPropertyName = "numer_dokumentu"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.numer_dokumentu_column.DefaultCellStyle = DataGridViewCellStyle3
        Me.numer_dokumentu_column.HeaderText = "Nr"
        Me.numer_dokumentu_column.Name = "numer_dokumentu_column"
        Me.numer_dokumentu_column.ReadOnly = True
        Me.numer_dokumentu_column.Width = 50
        '
        'numer_pozycji_column
        '
        Me.numer_pozycji_column.DataPropertyName = "numer_pozycji"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.numer_pozycji_column.DefaultCellStyle = DataGridViewCellStyle4
        Me.numer_pozycji_column.HeaderText = "Poz"
        Me.numer_pozycji_column.Name = "numer_pozycji_column"
        Me.numer_pozycji_column.ReadOnly = True
        Me.numer_pozycji_column.Visible = False
        Me.numer_pozycji_column.Width = 50
        '
        'data_dokumentu_column
        '
        Me.data_dokumentu_column.DataPropertyName = "data_dokumentu"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.data_dokumentu_column.DefaultCellStyle = DataGridViewCellStyle5
        Me.data_dokumentu_column.HeaderText = "Data"
        Me.data_dokumentu_column.Name = "data_dokumentu_column"
        Me.data_dokumentu_column.ReadOnly = True
        Me.data_dokumentu_column.Width = 80
        '
        'kierunek_column
        '
        Me.kierunek_column.DataPropertyName = "kierunek"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.kierunek_column.DefaultCellStyle = DataGridViewCellStyle6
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
        'wn_column
        '
        Me.wn_column.DataPropertyName = "wn"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.wn_column.DefaultCellStyle = DataGridViewCellStyle7
        Me.wn_column.HeaderText = "Wn"
        Me.wn_column.Name = "wn_column"
        Me.wn_column.ReadOnly = True
        '
        'ma_column
        '
        Me.ma_column.DataPropertyName = "ma"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.ma_column.DefaultCellStyle = DataGridViewCellStyle8
        Me.ma_column.HeaderText = "Ma"
        Me.ma_column.Name = "ma_column"
        Me.ma_column.ReadOnly = True
        '
        'wn_waluta_column
        '
        Me.wn_waluta_column.DataPropertyName = "wn_waluta"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.wn_waluta_column.DefaultCellStyle = DataGridViewCellStyle9
        Me.wn_waluta_column.HeaderText = "Waluta Wn"
        Me.wn_waluta_column.Name = "wn_waluta_column"
        Me.wn_waluta_column.ReadOnly = True
        Me.wn_waluta_column.Width = 80
        '
        'ma_waluta_column
        '
        Me.ma_waluta_column.DataPropertyName = "ma_waluta"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        Me.ma_waluta_column.DefaultCellStyle = DataGridViewCellStyle10
        Me.ma_waluta_column.HeaderText = "Waluta Ma"
        Me.ma_waluta_column.Name = "ma_waluta_column"
        Me.ma_waluta_column.ReadOnly = True
        Me.ma_waluta_column.Width = 80
        '
        'waluta_column
        '
        Me.waluta_column.DataPropertyName = "waluta"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.waluta_column.DefaultCellStyle = DataGridViewCellStyle11
        Me.waluta_column.HeaderText = ""
        Me.waluta_column.Name = "waluta_column"
        Me.waluta_column.ReadOnly = True
        Me.waluta_column.Width = 40
        '
        'kurs_column
        '
        Me.kurs_column.DataPropertyName = "kurs"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "###0.0000;-###0.0000;"""""
        Me.kurs_column.DefaultCellStyle = DataGridViewCellStyle12
        Me.kurs_column.HeaderText = "Kurs"
        Me.kurs_column.Name = "kurs_column"
        Me.kurs_column.ReadOnly = True
        Me.kurs_column.Width = 70
        '
        'termin_platnosci_column
        '
        Me.termin_platnosci_column.DataPropertyName = "termin_platnosci"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.termin_platnosci_column.DefaultCellStyle = DataGridViewCellStyle13
        Me.termin_platnosci_column.HeaderText = "Termin"
        Me.termin_platnosci_column.Name = "termin_platnosci_column"
        Me.termin_platnosci_column.ReadOnly = True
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
        'id_transakcja_column
        '
        Me.id_transakcja_column.DataPropertyName = "id_transakcja"
        Me.id_transakcja_column.HeaderText = "id_transakcja"
        Me.id_transakcja_column.Name = "id_transakcja_column"
        Me.id_transakcja_column.ReadOnly = True
        Me.id_transakcja_column.Visible = False
        '
        'id_konto_column
        '
        Me.id_konto_column.DataPropertyName = "id_konto"
        Me.id_konto_column.HeaderText = "id_konto"
        Me.id_konto_column.Name = "id_konto_column"
        Me.id_konto_column.ReadOnly = True
        Me.id_konto_column.Visible = False
        '
        'id_okres_rozliczenia_column
        '
        Me.id_okres_rozliczenia_column.DataPropertyName = "id_okres_rozliczenia"
        Me.id_okres_rozliczenia_column.HeaderText = "id_okres_rozliczenia"
        Me.id_okres_rozliczenia_column.Name = "id_okres_rozliczenia_column"
        Me.id_okres_rozliczenia_column.ReadOnly = True
        Me.id_okres_rozliczenia_column.Visible = False
        '
        'FkrozrachunkiwykaztransakcjirozliczonychBindingSource
        '
        Me.FkrozrachunkiwykaztransakcjirozliczonychBindingSource.DataMember = "fk_rozrachunki_wykaz_transakcji_rozliczonych"
        Me.FkrozrachunkiwykaztransakcjirozliczonychBindingSource.DataSource = Me.DataSetRozrachunki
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
        Me.KontaMyBindingNavigator.ImageF5 = My.Resources.Resources.CheckGrammarHS
        Me.KontaMyBindingNavigator.ImageF6 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF7 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF8 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF9 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageINS = CType(resources.GetObject("KontaMyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageSpace = CType(resources.GetObject("KontaMyBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.Location = New System.Drawing.Point(0, 444)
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
        Me.KontaMyBindingNavigator.Size = New System.Drawing.Size(892, 22)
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
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolnekontaBindingSource
        '
        Me.FkwspolnekontaBindingSource.DataMember = "fk_wspolne_konta"
        Me.FkwspolnekontaBindingSource.DataSource = Me.DataSetWspolne
        '
        'Fk_wspolne_kontaTableAdapter
        '
        Me.Fk_wspolne_kontaTableAdapter.ClearBeforeFill = True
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
        'Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter.ClearBeforeFill = True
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
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(892, 25)
        Me.Naglowek.TabIndex = 1
        '
        'FormRozrachunkiTransakcjeRozliczone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRozrachunkiTransakcjeRozliczone"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transakcje rozliczone"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykaztransakcjirozliczonychBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kwota_wnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_maDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_saldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RozliczeniaMyDataGridView As myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents KontaMyBindingNavigator As myBindingNavigator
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
    Friend WithEvents DataSetRozrachunki As DataSetRozrachunki
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxNazwa_konta As myMaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxKonto As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxAdres As myMaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxMiejscowosc As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxNip As myMaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxKodPocztowy As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxKontoBankowe As myMaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents FkwspolnekontaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_kontaTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkrozrachunkiwykaztransakcjirozliczonychBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents id_rozliczenie_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_okresu_rozliczenia_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_dokumentu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_pozycji_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_dokumentu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tresc_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wn_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ma_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wn_waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ma_waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kurs_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents termin_platnosci_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uwagi_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_transakcja_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_rozliczenia_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
