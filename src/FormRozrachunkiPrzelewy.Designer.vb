<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRozrachunkiPrzelewy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiPrzelewy))
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MyMaskedTextBoxNazwaKonta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyComboBoxWyborRachunku = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnerachunkibankoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.KontaMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.FkwykazprzelewowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_rachunki_bankoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rachunki_bankoweTableAdapter()
        Me.Fk_wykaz_przelewowTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_wykaz_przelewowTableAdapter()
        Me.DatapaczkiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KwotaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazwakontaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdprzelewDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdokresbilansowyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdrachunekbankowyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolnerachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwykazprzelewowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Rachunek (F7)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 15)
        Me.Label3.TabIndex = 3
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
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxNazwaKonta)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxWyborRachunku)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 74)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtr"
        '
        'MyMaskedTextBoxNazwaKonta
        '
        Me.MyMaskedTextBoxNazwaKonta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNazwaKonta.Location = New System.Drawing.Point(123, 43)
        Me.MyMaskedTextBoxNazwaKonta.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyMaskedTextBoxNazwaKonta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxNazwaKonta.Name = "MyMaskedTextBoxNazwaKonta"
        Me.MyMaskedTextBoxNazwaKonta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwaKonta.Size = New System.Drawing.Size(257, 21)
        Me.MyMaskedTextBoxNazwaKonta.TabIndex = 1
        '
        'MyComboBoxWyborRachunku
        '
        Me.MyComboBoxWyborRachunku.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWyborRachunku.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWyborRachunku.DataSource = Me.FkwspolnerachunkibankoweBindingSource
        Me.MyComboBoxWyborRachunku.DisplayMember = "symbol_rachunku"
        Me.MyComboBoxWyborRachunku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWyborRachunku.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWyborRachunku.FormattingEnabled = True
        Me.MyComboBoxWyborRachunku.Location = New System.Drawing.Point(123, 16)
        Me.MyComboBoxWyborRachunku.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxWyborRachunku.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWyborRachunku.Name = "MyComboBoxWyborRachunku"
        Me.MyComboBoxWyborRachunku.Size = New System.Drawing.Size(257, 23)
        Me.MyComboBoxWyborRachunku.TabIndex = 0
        Me.MyComboBoxWyborRachunku.ValueMember = "id_rachunek_bankowy"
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
        'KontaMyDataGridView
        '
        Me.KontaMyDataGridView.AllowUserToAddRows = False
        Me.KontaMyDataGridView.AutoGenerateColumns = False
        Me.KontaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatapaczkiDataGridViewTextBoxColumn, Me.KwotaDataGridViewTextBoxColumn, Me.TrescDataGridViewTextBoxColumn, Me.KontoDataGridViewTextBoxColumn, Me.NazwakontaDataGridViewTextBoxColumn, Me.IdprzelewDataGridViewTextBoxColumn, Me.IdokresbilansowyDataGridViewTextBoxColumn, Me.IdrachunekbankowyDataGridViewTextBoxColumn})
        Me.KontaMyDataGridView.DataSource = Me.FkwykazprzelewowBindingSource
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
        'FkwykazprzelewowBindingSource
        '
        Me.FkwykazprzelewowBindingSource.DataMember = "fk_wykaz_przelewow"
        Me.FkwykazprzelewowBindingSource.DataSource = Me.DataSetRozrachunki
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
        'Fk_wykaz_przelewowTableAdapter
        '
        Me.Fk_wykaz_przelewowTableAdapter.ClearBeforeFill = True
        '
        'DatapaczkiDataGridViewTextBoxColumn
        '
        Me.DatapaczkiDataGridViewTextBoxColumn.DataPropertyName = "data_paczki"
        Me.DatapaczkiDataGridViewTextBoxColumn.HeaderText = "Paczka przelewów"
        Me.DatapaczkiDataGridViewTextBoxColumn.Name = "DatapaczkiDataGridViewTextBoxColumn"
        Me.DatapaczkiDataGridViewTextBoxColumn.Width = 130
        '
        'KwotaDataGridViewTextBoxColumn
        '
        Me.KwotaDataGridViewTextBoxColumn.DataPropertyName = "kwota"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.KwotaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.KwotaDataGridViewTextBoxColumn.HeaderText = "Kwota"
        Me.KwotaDataGridViewTextBoxColumn.Name = "KwotaDataGridViewTextBoxColumn"
        '
        'TrescDataGridViewTextBoxColumn
        '
        Me.TrescDataGridViewTextBoxColumn.DataPropertyName = "tresc"
        Me.TrescDataGridViewTextBoxColumn.HeaderText = "Numer faktury"
        Me.TrescDataGridViewTextBoxColumn.Name = "TrescDataGridViewTextBoxColumn"
        Me.TrescDataGridViewTextBoxColumn.Width = 150
        '
        'KontoDataGridViewTextBoxColumn
        '
        Me.KontoDataGridViewTextBoxColumn.DataPropertyName = "konto"
        Me.KontoDataGridViewTextBoxColumn.HeaderText = "Konto"
        Me.KontoDataGridViewTextBoxColumn.Name = "KontoDataGridViewTextBoxColumn"
        Me.KontoDataGridViewTextBoxColumn.Width = 150
        '
        'NazwakontaDataGridViewTextBoxColumn
        '
        Me.NazwakontaDataGridViewTextBoxColumn.DataPropertyName = "nazwa_konta"
        Me.NazwakontaDataGridViewTextBoxColumn.HeaderText = "Kontrahent"
        Me.NazwakontaDataGridViewTextBoxColumn.Name = "NazwakontaDataGridViewTextBoxColumn"
        Me.NazwakontaDataGridViewTextBoxColumn.Width = 300
        '
        'IdprzelewDataGridViewTextBoxColumn
        '
        Me.IdprzelewDataGridViewTextBoxColumn.DataPropertyName = "id_przelew"
        Me.IdprzelewDataGridViewTextBoxColumn.HeaderText = "id_przelew"
        Me.IdprzelewDataGridViewTextBoxColumn.Name = "IdprzelewDataGridViewTextBoxColumn"
        Me.IdprzelewDataGridViewTextBoxColumn.Visible = False
        '
        'IdokresbilansowyDataGridViewTextBoxColumn
        '
        Me.IdokresbilansowyDataGridViewTextBoxColumn.DataPropertyName = "id_okres_bilansowy"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.HeaderText = "id_okres_bilansowy"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.Name = "IdokresbilansowyDataGridViewTextBoxColumn"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.Visible = False
        '
        'IdrachunekbankowyDataGridViewTextBoxColumn
        '
        Me.IdrachunekbankowyDataGridViewTextBoxColumn.DataPropertyName = "id_rachunek_bankowy"
        Me.IdrachunekbankowyDataGridViewTextBoxColumn.HeaderText = "id_rachunek_bankowy"
        Me.IdrachunekbankowyDataGridViewTextBoxColumn.Name = "IdrachunekbankowyDataGridViewTextBoxColumn"
        Me.IdrachunekbankowyDataGridViewTextBoxColumn.Visible = False
        '
        'FormRozrachunkiPrzelewy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRozrachunkiPrzelewy"
        Me.Text = "Przelewy"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FkwspolnerachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwykazprzelewowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DataSetRozrachunki As VelveZo.DataSetRozrachunki
    Friend WithEvents MyComboBoxWyborRachunku As VelveZo.myComboBox
    Friend WithEvents MyMaskedTextBoxNazwaKonta As VelveZo.myMaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnerachunkibankoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_rachunki_bankoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rachunki_bankoweTableAdapter
    Friend WithEvents FkwykazprzelewowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wykaz_przelewowTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_wykaz_przelewowTableAdapter
    Friend WithEvents DatapaczkiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KwotaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazwakontaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdprzelewDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdokresbilansowyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdrachunekbankowyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
