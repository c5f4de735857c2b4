<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRozrachunkiTransakcjeNierozliczone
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiTransakcjeNierozliczone))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MyComboBoxOkres = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelOkres = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxRozniceKursowe = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyButtonRozlicz = New VelveZo.myButton(Me.components)
        Me.MyMaskedTextBoxSaldoMAWaluta = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxWnWaluta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMaWaluta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxSaldoWnWaluta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxSaldoMa = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxWn = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMa = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxSaldoWn = New VelveZo.myMaskedTextBox(Me.components)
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
        Me.dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_pozycji_kolumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.data_dokumentu_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.termin_platnosci_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tresc_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wn_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ma_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.checkbox_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.wn_waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ma_waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kurs_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uwagi_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dokument_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dekret_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_waluta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.FkwspolnekontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_kontaTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter()
        Me.Naglowek = New StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(942, 419)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(936, 160)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxOkres)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.LabelOkres)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxRozniceKursowe)
        Me.GroupBox1.Controls.Add(Me.MyButtonRozlicz)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSaldoMAWaluta)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxWnWaluta)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxMaWaluta)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSaldoWnWaluta)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSaldoMa)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxWn)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxMa)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxSaldoWn)
        Me.GroupBox1.Location = New System.Drawing.Point(568, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(359, 154)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zaznaczone pozycje"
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
        Me.MyComboBoxOkres.Location = New System.Drawing.Point(143, 128)
        Me.MyComboBoxOkres.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxOkres.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOkres.Name = "MyComboBoxOkres"
        Me.MyComboBoxOkres.Size = New System.Drawing.Size(100, 23)
        Me.MyComboBoxOkres.TabIndex = 28
        Me.MyComboBoxOkres.ValueMember = "id_okres"
        '
        'FkwspolneokresyBindingSource
        '
        Me.FkwspolneokresyBindingSource.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(19, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 15)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Różnice kursowe :"
        '
        'LabelOkres
        '
        Me.LabelOkres.AutoSize = True
        Me.LabelOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelOkres.Location = New System.Drawing.Point(9, 132)
        Me.LabelOkres.Name = "LabelOkres"
        Me.LabelOkres.Size = New System.Drawing.Size(121, 15)
        Me.LabelOkres.TabIndex = 29
        Me.LabelOkres.Text = "Rozlicz w miesiącu :"
        '
        'MyMaskedTextBoxRozniceKursowe
        '
        Me.MyMaskedTextBoxRozniceKursowe.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxRozniceKursowe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxRozniceKursowe.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxRozniceKursowe.ForeColor = System.Drawing.Color.Black
        Me.MyMaskedTextBoxRozniceKursowe.Location = New System.Drawing.Point(122, 108)
        Me.MyMaskedTextBoxRozniceKursowe.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxRozniceKursowe.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxRozniceKursowe.Name = "MyMaskedTextBoxRozniceKursowe"
        Me.MyMaskedTextBoxRozniceKursowe.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxRozniceKursowe.ReadOnly = True
        Me.MyMaskedTextBoxRozniceKursowe.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxRozniceKursowe.TabIndex = 28
        Me.MyMaskedTextBoxRozniceKursowe.TabStop = False
        Me.MyMaskedTextBoxRozniceKursowe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyButtonRozlicz
        '
        Me.MyButtonRozlicz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonRozlicz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonRozlicz.Location = New System.Drawing.Point(268, 128)
        Me.MyButtonRozlicz.Name = "MyButtonRozlicz"
        Me.MyButtonRozlicz.Size = New System.Drawing.Size(85, 23)
        Me.MyButtonRozlicz.TabIndex = 2
        Me.MyButtonRozlicz.TabStop = False
        Me.MyButtonRozlicz.Text = "Rozlicz (F5)"
        Me.MyButtonRozlicz.UseVisualStyleBackColor = True
        '
        'MyMaskedTextBoxSaldoMAWaluta
        '
        Me.MyMaskedTextBoxSaldoMAWaluta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoMAWaluta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSaldoMAWaluta.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSaldoMAWaluta.ForeColor = System.Drawing.Color.Red
        Me.MyMaskedTextBoxSaldoMAWaluta.Location = New System.Drawing.Point(237, 88)
        Me.MyMaskedTextBoxSaldoMAWaluta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoMAWaluta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoMAWaluta.Name = "MyMaskedTextBoxSaldoMAWaluta"
        Me.MyMaskedTextBoxSaldoMAWaluta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSaldoMAWaluta.ReadOnly = True
        Me.MyMaskedTextBoxSaldoMAWaluta.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxSaldoMAWaluta.TabIndex = 26
        Me.MyMaskedTextBoxSaldoMAWaluta.TabStop = False
        Me.MyMaskedTextBoxSaldoMAWaluta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(40, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 15)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Obroty waluta:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(84, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 15)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Saldo :"
        '
        'MyMaskedTextBoxWnWaluta
        '
        Me.MyMaskedTextBoxWnWaluta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxWnWaluta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxWnWaluta.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxWnWaluta.Location = New System.Drawing.Point(122, 68)
        Me.MyMaskedTextBoxWnWaluta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxWnWaluta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxWnWaluta.Name = "MyMaskedTextBoxWnWaluta"
        Me.MyMaskedTextBoxWnWaluta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxWnWaluta.ReadOnly = True
        Me.MyMaskedTextBoxWnWaluta.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxWnWaluta.TabIndex = 23
        Me.MyMaskedTextBoxWnWaluta.TabStop = False
        Me.MyMaskedTextBoxWnWaluta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyMaskedTextBoxMaWaluta
        '
        Me.MyMaskedTextBoxMaWaluta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMaWaluta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxMaWaluta.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxMaWaluta.Location = New System.Drawing.Point(237, 68)
        Me.MyMaskedTextBoxMaWaluta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMaWaluta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMaWaluta.Name = "MyMaskedTextBoxMaWaluta"
        Me.MyMaskedTextBoxMaWaluta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMaWaluta.ReadOnly = True
        Me.MyMaskedTextBoxMaWaluta.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxMaWaluta.TabIndex = 24
        Me.MyMaskedTextBoxMaWaluta.TabStop = False
        Me.MyMaskedTextBoxMaWaluta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyMaskedTextBoxSaldoWnWaluta
        '
        Me.MyMaskedTextBoxSaldoWnWaluta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoWnWaluta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSaldoWnWaluta.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSaldoWnWaluta.ForeColor = System.Drawing.Color.Red
        Me.MyMaskedTextBoxSaldoWnWaluta.Location = New System.Drawing.Point(122, 88)
        Me.MyMaskedTextBoxSaldoWnWaluta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoWnWaluta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoWnWaluta.Name = "MyMaskedTextBoxSaldoWnWaluta"
        Me.MyMaskedTextBoxSaldoWnWaluta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSaldoWnWaluta.ReadOnly = True
        Me.MyMaskedTextBoxSaldoWnWaluta.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxSaldoWnWaluta.TabIndex = 25
        Me.MyMaskedTextBoxSaldoWnWaluta.TabStop = False
        Me.MyMaskedTextBoxSaldoWnWaluta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyMaskedTextBoxSaldoMa
        '
        Me.MyMaskedTextBoxSaldoMa.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoMa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSaldoMa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSaldoMa.ForeColor = System.Drawing.Color.Red
        Me.MyMaskedTextBoxSaldoMa.Location = New System.Drawing.Point(237, 48)
        Me.MyMaskedTextBoxSaldoMa.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoMa.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoMa.Name = "MyMaskedTextBoxSaldoMa"
        Me.MyMaskedTextBoxSaldoMa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSaldoMa.ReadOnly = True
        Me.MyMaskedTextBoxSaldoMa.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxSaldoMa.TabIndex = 20
        Me.MyMaskedTextBoxSaldoMa.TabStop = False
        Me.MyMaskedTextBoxSaldoMa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(270, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = " Kwota MA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(153, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 15)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = " Kwota WN"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(55, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Obroty PLN:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(84, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Saldo :"
        '
        'MyMaskedTextBoxWn
        '
        Me.MyMaskedTextBoxWn.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxWn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxWn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxWn.Location = New System.Drawing.Point(122, 28)
        Me.MyMaskedTextBoxWn.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxWn.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxWn.Name = "MyMaskedTextBoxWn"
        Me.MyMaskedTextBoxWn.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxWn.ReadOnly = True
        Me.MyMaskedTextBoxWn.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxWn.TabIndex = 16
        Me.MyMaskedTextBoxWn.TabStop = False
        Me.MyMaskedTextBoxWn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyMaskedTextBoxMa
        '
        Me.MyMaskedTextBoxMa.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxMa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxMa.Location = New System.Drawing.Point(237, 28)
        Me.MyMaskedTextBoxMa.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMa.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMa.Name = "MyMaskedTextBoxMa"
        Me.MyMaskedTextBoxMa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMa.ReadOnly = True
        Me.MyMaskedTextBoxMa.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxMa.TabIndex = 17
        Me.MyMaskedTextBoxMa.TabStop = False
        Me.MyMaskedTextBoxMa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MyMaskedTextBoxSaldoWn
        '
        Me.MyMaskedTextBoxSaldoWn.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoWn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxSaldoWn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxSaldoWn.ForeColor = System.Drawing.Color.Red
        Me.MyMaskedTextBoxSaldoWn.Location = New System.Drawing.Point(122, 48)
        Me.MyMaskedTextBoxSaldoWn.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoWn.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxSaldoWn.Name = "MyMaskedTextBoxSaldoWn"
        Me.MyMaskedTextBoxSaldoWn.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxSaldoWn.ReadOnly = True
        Me.MyMaskedTextBoxSaldoWn.Size = New System.Drawing.Size(100, 16)
        Me.MyMaskedTextBoxSaldoWn.TabIndex = 18
        Me.MyMaskedTextBoxSaldoWn.TabStop = False
        Me.MyMaskedTextBoxSaldoWn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.GroupBox2.Size = New System.Drawing.Size(547, 154)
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
        Me.MyMaskedTextBoxNazwa_konta.Size = New System.Drawing.Size(430, 14)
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
        Me.MyMaskedTextBoxMiejscowosc.Size = New System.Drawing.Size(362, 14)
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
        Me.MyMaskedTextBoxAdres.Size = New System.Drawing.Size(430, 14)
        Me.MyMaskedTextBoxAdres.TabIndex = 7
        Me.MyMaskedTextBoxAdres.TabStop = False
        '
        'RozliczeniaMyDataGridView
        '
        Me.RozliczeniaMyDataGridView.AllowUserToAddRows = False
        Me.RozliczeniaMyDataGridView.AllowUserToDeleteRows = False
        Me.RozliczeniaMyDataGridView.AutoGenerateColumns = False
        Me.RozliczeniaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dziennik_column, Me.numer_dokumentu_column, Me.numer_pozycji_kolumn, Me.data_dokumentu_column, Me.termin_platnosci_column, Me.kierunek_column, Me.tresc_column, Me.wn_column, Me.ma_column, Me.checkbox_column, Me.wn_waluta_column, Me.ma_waluta_column, Me.Waluta_column, Me.kurs_column, Me.uwagi_column, Me.id_okres_bilansowy_column, Me.id_konto_column, Me.id_dziennik_column, Me.id_dokument_column, Me.id_dekret_column, Me.id_waluta_column})
        Me.RozliczeniaMyDataGridView.DataSource = Me.FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource
        Me.RozliczeniaMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RozliczeniaMyDataGridView.Location = New System.Drawing.Point(3, 169)
        Me.RozliczeniaMyDataGridView.MultiSelect = False
        Me.RozliczeniaMyDataGridView.myBindingNavigator = Me.KontaMyBindingNavigator
        Me.RozliczeniaMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.RozliczeniaMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.RozliczeniaMyDataGridView.myHorizontalEnter = True
        Me.RozliczeniaMyDataGridView.Name = "RozliczeniaMyDataGridView"
        Me.RozliczeniaMyDataGridView.ShowCellToolTips = False
        Me.RozliczeniaMyDataGridView.Size = New System.Drawing.Size(936, 247)
        Me.RozliczeniaMyDataGridView.TabIndex = 0
        '
        'dziennik_column
        '
        Me.dziennik_column.DataPropertyName = "dziennik"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.dziennik_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.dziennik_column.Frozen = True
        Me.dziennik_column.HeaderText = "Dz"
        Me.dziennik_column.Name = "dziennik_column"
        Me.dziennik_column.ReadOnly = True
        Me.dziennik_column.Width = 50
        '
        'numer_dokumentu_column
        '
        Me.numer_dokumentu_column.DataPropertyName = "numer_dokumentu"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.numer_dokumentu_column.DefaultCellStyle = DataGridViewCellStyle2
        Me.numer_dokumentu_column.HeaderText = "Nr"
        Me.numer_dokumentu_column.Name = "numer_dokumentu_column"
        Me.numer_dokumentu_column.ReadOnly = True
        Me.numer_dokumentu_column.Width = 50
        '
        'numer_pozycji_kolumn
        '
        Me.numer_pozycji_kolumn.DataPropertyName = "numer_pozycji"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.numer_pozycji_kolumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.numer_pozycji_kolumn.HeaderText = "Poz"
        Me.numer_pozycji_kolumn.Name = "numer_pozycji_kolumn"
        Me.numer_pozycji_kolumn.ReadOnly = True
        Me.numer_pozycji_kolumn.Visible = False
        Me.numer_pozycji_kolumn.Width = 50
        '
        'data_dokumentu_column
        '
        Me.data_dokumentu_column.DataPropertyName = "data_dokumentu"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.data_dokumentu_column.DefaultCellStyle = DataGridViewCellStyle4
        Me.data_dokumentu_column.HeaderText = "Data"
        Me.data_dokumentu_column.Name = "data_dokumentu_column"
        Me.data_dokumentu_column.ReadOnly = True
        Me.data_dokumentu_column.Width = 80
        '
        'termin_platnosci_column
        '
        Me.termin_platnosci_column.DataPropertyName = "termin_platnosci"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.termin_platnosci_column.DefaultCellStyle = DataGridViewCellStyle5
        Me.termin_platnosci_column.HeaderText = "Termin"
        Me.termin_platnosci_column.Name = "termin_platnosci_column"
        Me.termin_platnosci_column.ReadOnly = True
        Me.termin_platnosci_column.Width = 80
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
        'checkbox_column
        '
        Me.checkbox_column.DataPropertyName = "checkbox"
        Me.checkbox_column.HeaderText = ""
        Me.checkbox_column.Name = "checkbox_column"
        Me.checkbox_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.checkbox_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.checkbox_column.Width = 30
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
        Me.ma_waluta_column.HeaderText = "Waluty Ma"
        Me.ma_waluta_column.Name = "ma_waluta_column"
        Me.ma_waluta_column.ReadOnly = True
        Me.ma_waluta_column.Width = 80
        '
        'Waluta_column
        '
        Me.Waluta_column.DataPropertyName = "waluta"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Waluta_column.DefaultCellStyle = DataGridViewCellStyle11
        Me.Waluta_column.HeaderText = ""
        Me.Waluta_column.Name = "Waluta_column"
        Me.Waluta_column.ReadOnly = True
        Me.Waluta_column.Width = 40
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
        'id_waluta_column
        '
        Me.id_waluta_column.DataPropertyName = "id_waluta"
        Me.id_waluta_column.HeaderText = "id_waluta"
        Me.id_waluta_column.Name = "id_waluta_column"
        Me.id_waluta_column.ReadOnly = True
        Me.id_waluta_column.Visible = False
        '
        'FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource
        '
        Me.FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource.DataMember = "fk_rozrachunki_wykaz_transakcji_do_rozliczenia"
        Me.FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource.DataSource = Me.DataSetRozrachunki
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
        Me.KontaMyBindingNavigator.ImageF12 = My.Resources.Resources.ViewThumbnailsHS
        Me.KontaMyBindingNavigator.ImageF2 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF3 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF4 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF5 = My.Resources.Resources.CheckGrammarHS
        Me.KontaMyBindingNavigator.ImageF6 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF7 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF8 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageF9 = CType(resources.GetObject("KontaMyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageINS = CType(resources.GetObject("KontaMyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.KontaMyBindingNavigator.ImageSpace = My.Resources.Resources.CheckBoxHS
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
        Me.KontaMyBindingNavigator.Size = New System.Drawing.Size(942, 22)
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
        'Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter.ClearBeforeFill = True
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(942, 25)
        Me.Naglowek.TabIndex = 1
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'FormRozrachunkiTransakcjeNierozliczone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRozrachunkiTransakcjeNierozliczone"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transakcje nierozliczone"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RozliczeniaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents FkrozrachunkiwykaztransakcjidorozliczeniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetRozrachunki As VelveZo.DataSetRozrachunki
    Friend WithEvents Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxNazwa_konta As VelveZo.myMaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxKonto As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxAdres As VelveZo.myMaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxMiejscowosc As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxNip As VelveZo.myMaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxKodPocztowy As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxKontoBankowe As VelveZo.myMaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxSaldoWn As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxMa As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxWn As VelveZo.myMaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MyButtonRozlicz As VelveZo.myButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolnekontaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_kontaTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxSaldoMa As VelveZo.myMaskedTextBox
    Friend WithEvents dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_dokumentu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_pozycji_kolumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_dokumentu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents termin_platnosci_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tresc_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wn_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ma_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents checkbox_column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents wn_waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ma_waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kurs_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uwagi_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dokument_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dekret_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_waluta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MyMaskedTextBoxSaldoMAWaluta As VelveZo.myMaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxWnWaluta As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxMaWaluta As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxSaldoWnWaluta As VelveZo.myMaskedTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxRozniceKursowe As VelveZo.myMaskedTextBox
    Friend WithEvents MyComboBoxOkres As VelveZo.myComboBox
    Friend WithEvents LabelOkres As System.Windows.Forms.Label
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
End Class
