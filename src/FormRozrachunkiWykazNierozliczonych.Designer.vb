<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormRozrachunkiWykazNierozliczonych
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiWykazNierozliczonych))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MyMaskedTextBoxNazwaKOnta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyComboBoxWyborKonta = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnekontasyntetyczneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.KontaMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wn_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ma_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.saldo_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_konta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.miejscowosc_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kod_pocztowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adres_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nip_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_syntetyczne_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FkrozrachunkiwykazkontzobrotamiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter()
        Me.Fk_wspolne_konta_syntetyczneTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_konta_syntetyczneTableAdapter()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolnekontasyntetyczneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykazkontzobrotamiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Symbol konta (F7)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nazwa konta (F8)"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KontaMyDataGridView, 0, 1)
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
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 80)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxNazwaKOnta)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxWyborKonta)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 74)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtr"
        '
        'MyMaskedTextBoxNazwaKOnta
        '
        Me.MyMaskedTextBoxNazwaKOnta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNazwaKOnta.Location = New System.Drawing.Point(123, 43)
        Me.MyMaskedTextBoxNazwaKOnta.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyMaskedTextBoxNazwaKOnta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxNazwaKOnta.Name = "MyMaskedTextBoxNazwaKOnta"
        Me.MyMaskedTextBoxNazwaKOnta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwaKOnta.Size = New System.Drawing.Size(257, 21)
        Me.MyMaskedTextBoxNazwaKOnta.TabIndex = 8
        '
        'MyComboBoxWyborKonta
        '
        Me.MyComboBoxWyborKonta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWyborKonta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWyborKonta.DataSource = Me.FkwspolnekontasyntetyczneBindingSource
        Me.MyComboBoxWyborKonta.DisplayMember = "v_nazwa_konta_syntetycznego"
        Me.MyComboBoxWyborKonta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWyborKonta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWyborKonta.FormattingEnabled = True
        Me.MyComboBoxWyborKonta.Location = New System.Drawing.Point(123, 16)
        Me.MyComboBoxWyborKonta.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxWyborKonta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWyborKonta.Name = "MyComboBoxWyborKonta"
        Me.MyComboBoxWyborKonta.Size = New System.Drawing.Size(257, 23)
        Me.MyComboBoxWyborKonta.TabIndex = 7
        Me.MyComboBoxWyborKonta.ValueMember = "konto_syntetyczne"
        '
        'FkwspolnekontasyntetyczneBindingSource
        '
        Me.FkwspolnekontasyntetyczneBindingSource.DataMember = "fk_wspolne_konta_syntetyczne"
        Me.FkwspolnekontasyntetyczneBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontaMyDataGridView
        '
        Me.KontaMyDataGridView.AllowUserToAddRows = False
        Me.KontaMyDataGridView.AllowUserToDeleteRows = False
        Me.KontaMyDataGridView.AutoGenerateColumns = False
        Me.KontaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.konto_column, Me.wn_column, Me.ma_column, Me.saldo_column, Me.nazwa_konta_column, Me.miejscowosc_column, Me.kod_pocztowy_column, Me.adres_column, Me.nip_column, Me.id_okres_bilansowy_column, Me.id_konto_column, Me.konto_syntetyczne_column})
        Me.KontaMyDataGridView.DataSource = Me.FkrozrachunkiwykazkontzobrotamiBindingSource
        Me.KontaMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KontaMyDataGridView.Location = New System.Drawing.Point(3, 89)
        Me.KontaMyDataGridView.MultiSelect = False
        Me.KontaMyDataGridView.myBindingNavigator = Me.KontaMyBindingNavigator
        Me.KontaMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.KontaMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.KontaMyDataGridView.myHorizontalEnter = True
        Me.KontaMyDataGridView.Name = "KontaMyDataGridView"
        Me.KontaMyDataGridView.ShowCellToolTips = False
        Me.KontaMyDataGridView.Size = New System.Drawing.Size(886, 327)
        Me.KontaMyDataGridView.TabIndex = 0
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.Frozen = True
        Me.konto_column.HeaderText = "Konto"
        Me.konto_column.MinimumWidth = 100
        Me.konto_column.Name = "konto_column"
        '
        'wn_column
        '
        Me.wn_column.DataPropertyName = "wn"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        DataGridViewCellStyle1.NullValue = Nothing
        Me.wn_column.DefaultCellStyle = DataGridViewCellStyle1
        Me.wn_column.HeaderText = "Wn"
        Me.wn_column.Name = "wn_column"
        Me.wn_column.ReadOnly = True
        '
        'ma_column
        '
        Me.ma_column.DataPropertyName = "ma"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ma_column.DefaultCellStyle = DataGridViewCellStyle2
        Me.ma_column.HeaderText = "Ma"
        Me.ma_column.Name = "ma_column"
        Me.ma_column.ReadOnly = True
        '
        'saldo_column
        '
        Me.saldo_column.DataPropertyName = "saldo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "# ### ### ### ##0.00;-# ### ### ### ##0.00;"""""
        DataGridViewCellStyle3.NullValue = Nothing
        Me.saldo_column.DefaultCellStyle = DataGridViewCellStyle3
        Me.saldo_column.HeaderText = "Saldo"
        Me.saldo_column.Name = "saldo_column"
        Me.saldo_column.ReadOnly = True
        '
        'nazwa_konta_column
        '
        Me.nazwa_konta_column.DataPropertyName = "nazwa_konta"
        Me.nazwa_konta_column.HeaderText = "Nazwa konta"
        Me.nazwa_konta_column.Name = "nazwa_konta_column"
        Me.nazwa_konta_column.Width = 300
        '
        'miejscowosc_column
        '
        Me.miejscowosc_column.DataPropertyName = "miejscowosc"
        Me.miejscowosc_column.HeaderText = "Miejscowość"
        Me.miejscowosc_column.Name = "miejscowosc_column"
        Me.miejscowosc_column.Width = 200
        '
        'kod_pocztowy_column
        '
        Me.kod_pocztowy_column.DataPropertyName = "kod_pocztowy"
        Me.kod_pocztowy_column.HeaderText = "Kod pocztowy"
        Me.kod_pocztowy_column.Name = "kod_pocztowy_column"
        '
        'adres_column
        '
        Me.adres_column.DataPropertyName = "adres"
        Me.adres_column.HeaderText = "Adres"
        Me.adres_column.Name = "adres_column"
        Me.adres_column.Width = 200
        '
        'nip_column
        '
        Me.nip_column.DataPropertyName = "nip"
        Me.nip_column.HeaderText = "NIP"
        Me.nip_column.Name = "nip_column"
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
        'konto_syntetyczne_column
        '
        Me.konto_syntetyczne_column.DataPropertyName = "konto_syntetyczne"
        Me.konto_syntetyczne_column.HeaderText = "konto_syntetyczne"
        Me.konto_syntetyczne_column.Name = "konto_syntetyczne_column"
        Me.konto_syntetyczne_column.ReadOnly = True
        Me.konto_syntetyczne_column.Visible = False
        '
        'FkrozrachunkiwykazkontzobrotamiBindingSource
        '
        Me.FkrozrachunkiwykazkontzobrotamiBindingSource.DataMember = "fk_rozrachunki_wykaz_kont_z_obrotami"
        Me.FkrozrachunkiwykazkontzobrotamiBindingSource.DataSource = Me.DataSetRozrachunki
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
        Me.KontaMyBindingNavigator.ImageF7 = My.Resources.Resources.FindHS
        Me.KontaMyBindingNavigator.ImageF8 = My.Resources.Resources.FindHS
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
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(892, 25)
        Me.Naglowek.TabIndex = 1
        '
        'Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_konta_syntetyczneTableAdapter
        '
        Me.Fk_wspolne_konta_syntetyczneTableAdapter.ClearBeforeFill = True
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
        'FormRozrachunkiWykazNierozliczonych
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRozrachunkiWykazNierozliczonych"
        Me.Text = "Transakcje nierozliczone"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FkwspolnekontasyntetyczneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykazkontzobrotamiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents kwota_wnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_maDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_saldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontaMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents KontaMyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FkrozrachunkiwykazkontzobrotamiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetRozrachunki As VelveZo.DataSetRozrachunki
    Friend WithEvents Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter
    Friend WithEvents MyComboBoxWyborKonta As VelveZo.myComboBox
    Friend WithEvents MyMaskedTextBoxNazwaKOnta As VelveZo.myMaskedTextBox
    Friend WithEvents KontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wn_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ma_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saldo_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_konta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents miejscowosc_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kod_pocztowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents adres_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nip_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_syntetyczne_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FkwspolnekontasyntetyczneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents Fk_wspolne_konta_syntetyczneTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_konta_syntetyczneTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
End Class
