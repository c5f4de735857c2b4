<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRejestryVatFakturyEdycja
    Inherits System.Windows.Forms.Form

    'Formularz przesłania metodę dispose, by wyczyścić listę składników.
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

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRejestryVatFakturyEdycja))
        Me.LabelData2 = New System.Windows.Forms.Label()
        Me.LabelData3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MyComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.MyStringBoxDotyczy_faktury = New VelveZo.myStringBox(Me.components)
        Me.FakturyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRejestryVAT = New VelveZo.DataSetRejestryVAT()
        Me.MyStringBoxNumer_faktury = New VelveZo.myStringBox(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MyMaskedTextBoxNip = New VelveZo.myMaskedTextBox(Me.components)
        Me.FkwspolnekontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyMaskedTextBox1 = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxNazwaKonta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxAdres = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMiejscowosc = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxId_konto = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxKonto = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyDataTimePickerData3 = New VelveZo.myDataTimePicker(Me.components)
        Me.MyDataTimePickerData2 = New VelveZo.myDataTimePicker(Me.components)
        Me.MyDataTimePickerData1 = New VelveZo.myDataTimePicker(Me.components)
        Me.MyMaskedTextBoxNumer_pozycji = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyComboBoxRejestr = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnerejestryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.id_stawka_vat_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.FkwspolnestawkivatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.netto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vat_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.brutto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_faktura_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_vat_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_rejestryTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rejestryTableAdapter()
        Me.FakturyTableAdapter = New VelveZo.DataSetRejestryVATTableAdapters.fakturyTableAdapter()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_kontaTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter()
        Me.VatTableAdapter = New VelveZo.DataSetRejestryVATTableAdapters.vatTableAdapter()
        Me.Fk_wspolne_stawki_vatTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_stawki_vatTableAdapter()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FakturyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnerejestryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnestawkivatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label1.Location = New System.Drawing.Point(29, 36)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(54, 15)
        Label1.TabIndex = 8
        Label1.Text = "Rejestr :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label2.Location = New System.Drawing.Point(26, 63)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(57, 15)
        Label2.TabIndex = 9
        Label2.Text = "Pozycja :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label3.Location = New System.Drawing.Point(37, 90)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(46, 15)
        Label3.TabIndex = 10
        Label3.Text = "Konto :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label4.Location = New System.Drawing.Point(524, 11)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(94, 15)
        Label4.TabIndex = 11
        Label4.Text = "Numer faktury :"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label5.Location = New System.Drawing.Point(518, 39)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(100, 15)
        Label5.TabIndex = 12
        Label5.Text = "Dotyczy faktury :"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label6.Location = New System.Drawing.Point(462, 65)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(156, 15)
        Label6.TabIndex = 13
        Label6.Text = "Data wystaw. dokumentu :"
        '
        'LabelData2
        '
        Me.LabelData2.AutoSize = True
        Me.LabelData2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelData2.Location = New System.Drawing.Point(498, 92)
        Me.LabelData2.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelData2.Name = "LabelData2"
        Me.LabelData2.Size = New System.Drawing.Size(120, 15)
        Me.LabelData2.TabIndex = 14
        Me.LabelData2.Text = "Data 2 :"
        Me.LabelData2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelData3
        '
        Me.LabelData3.AutoSize = True
        Me.LabelData3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelData3.Location = New System.Drawing.Point(498, 119)
        Me.LabelData3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelData3.Name = "LabelData3"
        Me.LabelData3.Size = New System.Drawing.Size(120, 15)
        Me.LabelData3.TabIndex = 15
        Me.LabelData3.Text = "Data 3 :"
        Me.LabelData3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GridMyDataGridView, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(792, 419)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.MyComboBoxMiesiac)
        Me.Panel1.Controls.Add(Me.MyStringBoxDotyczy_faktury)
        Me.Panel1.Controls.Add(Me.MyStringBoxNumer_faktury)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.MyMaskedTextBoxId_konto)
        Me.Panel1.Controls.Add(Me.MyMaskedTextBoxKonto)
        Me.Panel1.Controls.Add(Me.LabelData3)
        Me.Panel1.Controls.Add(Me.LabelData2)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.MyDataTimePickerData3)
        Me.Panel1.Controls.Add(Me.MyDataTimePickerData2)
        Me.Panel1.Controls.Add(Me.MyDataTimePickerData1)
        Me.Panel1.Controls.Add(Me.MyMaskedTextBoxNumer_pozycji)
        Me.Panel1.Controls.Add(Me.MyComboBoxRejestr)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 220)
        Me.Panel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(-35, 11)
        Me.Label7.MinimumSize = New System.Drawing.Size(120, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 15)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Miesiąc :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MyComboBoxMiesiac
        '
        Me.MyComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.MyComboBoxMiesiac.DisplayMember = "nazwa_okresu"
        Me.MyComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxMiesiac.Enabled = False
        Me.MyComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxMiesiac.FormattingEnabled = True
        Me.MyComboBoxMiesiac.Location = New System.Drawing.Point(91, 6)
        Me.MyComboBoxMiesiac.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxMiesiac.Name = "MyComboBoxMiesiac"
        Me.MyComboBoxMiesiac.Size = New System.Drawing.Size(251, 23)
        Me.MyComboBoxMiesiac.TabIndex = 0
        Me.MyComboBoxMiesiac.TabStop = False
        Me.MyComboBoxMiesiac.ValueMember = "id_okres"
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
        'MyStringBoxDotyczy_faktury
        '
        Me.MyStringBoxDotyczy_faktury.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FakturyBindingSource, "dotyczy_faktury", True))
        Me.MyStringBoxDotyczy_faktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxDotyczy_faktury.Location = New System.Drawing.Point(624, 33)
        Me.MyStringBoxDotyczy_faktury.MaxLength = 40
        Me.MyStringBoxDotyczy_faktury.myAutoSelect = False
        Me.MyStringBoxDotyczy_faktury.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxDotyczy_faktury.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxDotyczy_faktury.Name = "MyStringBoxDotyczy_faktury"
        Me.MyStringBoxDotyczy_faktury.Size = New System.Drawing.Size(153, 21)
        Me.MyStringBoxDotyczy_faktury.TabIndex = 5
        '
        'FakturyBindingSource
        '
        Me.FakturyBindingSource.DataMember = "faktury"
        Me.FakturyBindingSource.DataSource = Me.DataSetRejestryVAT
        '
        'DataSetRejestryVAT
        '
        Me.DataSetRejestryVAT.DataSetName = "DataSetRejestryVAT"
        Me.DataSetRejestryVAT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MyStringBoxNumer_faktury
        '
        Me.MyStringBoxNumer_faktury.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FakturyBindingSource, "numer_faktury", True))
        Me.MyStringBoxNumer_faktury.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxNumer_faktury.Location = New System.Drawing.Point(624, 8)
        Me.MyStringBoxNumer_faktury.MaxLength = 40
        Me.MyStringBoxNumer_faktury.myAutoSelect = False
        Me.MyStringBoxNumer_faktury.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxNumer_faktury.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxNumer_faktury.Name = "MyStringBoxNumer_faktury"
        Me.MyStringBoxNumer_faktury.Size = New System.Drawing.Size(153, 21)
        Me.MyStringBoxNumer_faktury.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxNip)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBox1)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxNazwaKonta)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxAdres)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxMiejscowosc)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(498, 105)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kontrahent"
        '
        'MyMaskedTextBoxNip
        '
        Me.MyMaskedTextBoxNip.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FkwspolnekontaBindingSource, "nip", True))
        Me.MyMaskedTextBoxNip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNip.Location = New System.Drawing.Point(15, 79)
        Me.MyMaskedTextBoxNip.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.Name = "MyMaskedTextBoxNip"
        Me.MyMaskedTextBoxNip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNip.ReadOnly = True
        Me.MyMaskedTextBoxNip.Size = New System.Drawing.Size(467, 14)
        Me.MyMaskedTextBoxNip.TabIndex = 23
        Me.MyMaskedTextBoxNip.TabStop = False
        '
        'FkwspolnekontaBindingSource
        '
        Me.FkwspolnekontaBindingSource.DataMember = "fk_wspolne_konta"
        Me.FkwspolnekontaBindingSource.DataSource = Me.DataSetWspolne
        '
        'MyMaskedTextBox1
        '
        Me.MyMaskedTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FkwspolnekontaBindingSource, "kod_pocztowy", True))
        Me.MyMaskedTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBox1.Location = New System.Drawing.Point(15, 40)
        Me.MyMaskedTextBox1.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBox1.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBox1.Name = "MyMaskedTextBox1"
        Me.MyMaskedTextBox1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBox1.ReadOnly = True
        Me.MyMaskedTextBox1.Size = New System.Drawing.Size(53, 14)
        Me.MyMaskedTextBox1.TabIndex = 22
        Me.MyMaskedTextBox1.TabStop = False
        '
        'MyMaskedTextBoxNazwaKonta
        '
        Me.MyMaskedTextBoxNazwaKonta.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNazwaKonta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FkwspolnekontaBindingSource, "nazwa_konta", True))
        Me.MyMaskedTextBoxNazwaKonta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNazwaKonta.Location = New System.Drawing.Point(15, 20)
        Me.MyMaskedTextBoxNazwaKonta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.Name = "MyMaskedTextBoxNazwaKonta"
        Me.MyMaskedTextBoxNazwaKonta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwaKonta.ReadOnly = True
        Me.MyMaskedTextBoxNazwaKonta.Size = New System.Drawing.Size(467, 14)
        Me.MyMaskedTextBoxNazwaKonta.TabIndex = 18
        Me.MyMaskedTextBoxNazwaKonta.TabStop = False
        '
        'MyMaskedTextBoxAdres
        '
        Me.MyMaskedTextBoxAdres.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxAdres.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FkwspolnekontaBindingSource, "adres", True))
        Me.MyMaskedTextBoxAdres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxAdres.Location = New System.Drawing.Point(15, 59)
        Me.MyMaskedTextBoxAdres.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.Name = "MyMaskedTextBoxAdres"
        Me.MyMaskedTextBoxAdres.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxAdres.ReadOnly = True
        Me.MyMaskedTextBoxAdres.Size = New System.Drawing.Size(467, 14)
        Me.MyMaskedTextBoxAdres.TabIndex = 21
        Me.MyMaskedTextBoxAdres.TabStop = False
        '
        'MyMaskedTextBoxMiejscowosc
        '
        Me.MyMaskedTextBoxMiejscowosc.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxMiejscowosc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FkwspolnekontaBindingSource, "miejscowosc", True))
        Me.MyMaskedTextBoxMiejscowosc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxMiejscowosc.Location = New System.Drawing.Point(74, 40)
        Me.MyMaskedTextBoxMiejscowosc.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.Name = "MyMaskedTextBoxMiejscowosc"
        Me.MyMaskedTextBoxMiejscowosc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMiejscowosc.ReadOnly = True
        Me.MyMaskedTextBoxMiejscowosc.Size = New System.Drawing.Size(408, 14)
        Me.MyMaskedTextBoxMiejscowosc.TabIndex = 19
        Me.MyMaskedTextBoxMiejscowosc.TabStop = False
        '
        'MyMaskedTextBoxId_konto
        '
        Me.MyMaskedTextBoxId_konto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FakturyBindingSource, "id_konto", True))
        Me.MyMaskedTextBoxId_konto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxId_konto.Location = New System.Drawing.Point(260, 87)
        Me.MyMaskedTextBoxId_konto.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxId_konto.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxId_konto.Name = "MyMaskedTextBoxId_konto"
        Me.MyMaskedTextBoxId_konto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxId_konto.Size = New System.Drawing.Size(82, 21)
        Me.MyMaskedTextBoxId_konto.TabIndex = 20
        Me.MyMaskedTextBoxId_konto.TabStop = False
        '
        'MyMaskedTextBoxKonto
        '
        Me.MyMaskedTextBoxKonto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxKonto.Location = New System.Drawing.Point(91, 87)
        Me.MyMaskedTextBoxKonto.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyMaskedTextBoxKonto.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxKonto.Name = "MyMaskedTextBoxKonto"
        Me.MyMaskedTextBoxKonto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxKonto.Size = New System.Drawing.Size(161, 21)
        Me.MyMaskedTextBoxKonto.TabIndex = 3
        '
        'MyDataTimePickerData3
        '
        Me.MyDataTimePickerData3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FakturyBindingSource, "data3", True))
        Me.MyDataTimePickerData3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData3.Location = New System.Drawing.Point(624, 114)
        Me.MyDataTimePickerData3.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData3.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData3.Name = "MyDataTimePickerData3"
        Me.MyDataTimePickerData3.Size = New System.Drawing.Size(101, 21)
        Me.MyDataTimePickerData3.TabIndex = 8
        '
        'MyDataTimePickerData2
        '
        Me.MyDataTimePickerData2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FakturyBindingSource, "data2", True))
        Me.MyDataTimePickerData2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData2.Location = New System.Drawing.Point(624, 87)
        Me.MyDataTimePickerData2.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData2.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData2.Name = "MyDataTimePickerData2"
        Me.MyDataTimePickerData2.Size = New System.Drawing.Size(101, 21)
        Me.MyDataTimePickerData2.TabIndex = 7
        '
        'MyDataTimePickerData1
        '
        Me.MyDataTimePickerData1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FakturyBindingSource, "data1", True))
        Me.MyDataTimePickerData1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData1.Location = New System.Drawing.Point(624, 60)
        Me.MyDataTimePickerData1.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData1.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData1.Name = "MyDataTimePickerData1"
        Me.MyDataTimePickerData1.Size = New System.Drawing.Size(101, 21)
        Me.MyDataTimePickerData1.TabIndex = 6
        '
        'MyMaskedTextBoxNumer_pozycji
        '
        Me.MyMaskedTextBoxNumer_pozycji.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FakturyBindingSource, "numer_pozycji", True))
        Me.MyMaskedTextBoxNumer_pozycji.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNumer_pozycji.Location = New System.Drawing.Point(91, 60)
        Me.MyMaskedTextBoxNumer_pozycji.Mask = "000000000"
        Me.MyMaskedTextBoxNumer_pozycji.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyMaskedTextBoxNumer_pozycji.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxNumer_pozycji.Name = "MyMaskedTextBoxNumer_pozycji"
        Me.MyMaskedTextBoxNumer_pozycji.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNumer_pozycji.Size = New System.Drawing.Size(82, 21)
        Me.MyMaskedTextBoxNumer_pozycji.TabIndex = 2
        '
        'MyComboBoxRejestr
        '
        Me.MyComboBoxRejestr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxRejestr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxRejestr.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FakturyBindingSource, "id_rejestr", True))
        Me.MyComboBoxRejestr.DataSource = Me.FkwspolnerejestryBindingSource
        Me.MyComboBoxRejestr.DisplayMember = "v_nazwa_rejestru"
        Me.MyComboBoxRejestr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxRejestr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxRejestr.FormattingEnabled = True
        Me.MyComboBoxRejestr.Location = New System.Drawing.Point(91, 33)
        Me.MyComboBoxRejestr.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxRejestr.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxRejestr.Name = "MyComboBoxRejestr"
        Me.MyComboBoxRejestr.Size = New System.Drawing.Size(251, 23)
        Me.MyComboBoxRejestr.TabIndex = 1
        Me.MyComboBoxRejestr.ValueMember = "id_rejestr"
        '
        'FkwspolnerejestryBindingSource
        '
        Me.FkwspolnerejestryBindingSource.DataMember = "fk_wspolne_rejestry"
        Me.FkwspolnerejestryBindingSource.DataSource = Me.DataSetWspolne
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridMyDataGridView.ColumnHeadersHeight = 60
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_stawka_vat_column, Me.netto_column, Me.vat_column, Me.brutto_column, Me.id_faktura_column, Me.id_vat_column})
        Me.GridMyDataGridView.DataSource = Me.VatBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(3, 229)
        Me.GridMyDataGridView.MultiSelect = False
        Me.GridMyDataGridView.myBindingNavigator = Me.GridMyBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(786, 187)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'id_stawka_vat_column
        '
        Me.id_stawka_vat_column.DataPropertyName = "id_stawka_vat"
        Me.id_stawka_vat_column.DataSource = Me.FkwspolnestawkivatBindingSource
        Me.id_stawka_vat_column.DisplayMember = "v_opis"
        Me.id_stawka_vat_column.HeaderText = "Stawka VAT"
        Me.id_stawka_vat_column.Name = "id_stawka_vat_column"
        Me.id_stawka_vat_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_stawka_vat_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.id_stawka_vat_column.ValueMember = "id_stawka_vat"
        Me.id_stawka_vat_column.Width = 150
        '
        'FkwspolnestawkivatBindingSource
        '
        Me.FkwspolnestawkivatBindingSource.DataMember = "fk_wspolne_stawki_vat"
        Me.FkwspolnestawkivatBindingSource.DataSource = Me.DataSetWspolne
        '
        'netto_column
        '
        Me.netto_column.DataPropertyName = "netto"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.netto_column.DefaultCellStyle = DataGridViewCellStyle4
        Me.netto_column.HeaderText = "Netto"
        Me.netto_column.Name = "netto_column"
        Me.netto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.netto_column.Width = 180
        '
        'vat_column
        '
        Me.vat_column.DataPropertyName = "vat"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.vat_column.DefaultCellStyle = DataGridViewCellStyle5
        Me.vat_column.HeaderText = "VAT"
        Me.vat_column.Name = "vat_column"
        Me.vat_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vat_column.Width = 180
        '
        'brutto_column
        '
        Me.brutto_column.DataPropertyName = "brutto"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.brutto_column.DefaultCellStyle = DataGridViewCellStyle6
        Me.brutto_column.HeaderText = "Brutto"
        Me.brutto_column.Name = "brutto_column"
        Me.brutto_column.ReadOnly = True
        Me.brutto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.brutto_column.Width = 180
        '
        'id_faktura_column
        '
        Me.id_faktura_column.DataPropertyName = "id_faktura"
        Me.id_faktura_column.HeaderText = "id_faktura"
        Me.id_faktura_column.Name = "id_faktura_column"
        Me.id_faktura_column.Visible = False
        '
        'id_vat_column
        '
        Me.id_vat_column.DataPropertyName = "id_vat"
        Me.id_vat_column.HeaderText = "id_vat"
        Me.id_vat_column.Name = "id_vat_column"
        Me.id_vat_column.ReadOnly = True
        Me.id_vat_column.Visible = False
        '
        'VatBindingSource
        '
        Me.VatBindingSource.DataMember = "vat"
        Me.VatBindingSource.DataSource = Me.DataSetRejestryVAT
        '
        'GridMyBindingNavigator
        '
        Me.GridMyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridMyBindingNavigator.ImageDEL = CType(resources.GetObject("GridMyBindingNavigator.ImageDEL"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageENT = CType(resources.GetObject("GridMyBindingNavigator.ImageENT"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageESC = CType(resources.GetObject("GridMyBindingNavigator.ImageESC"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF1 = CType(resources.GetObject("GridMyBindingNavigator.ImageF1"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF10 = My.Resources.Resources.TextboxHS
        Me.GridMyBindingNavigator.ImageF11 = CType(resources.GetObject("GridMyBindingNavigator.ImageF11"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF12 = CType(resources.GetObject("GridMyBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF2 = CType(resources.GetObject("GridMyBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF3 = CType(resources.GetObject("GridMyBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF4 = CType(resources.GetObject("GridMyBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF5 = CType(resources.GetObject("GridMyBindingNavigator.ImageF5"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF6 = CType(resources.GetObject("GridMyBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF7 = CType(resources.GetObject("GridMyBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF8 = CType(resources.GetObject("GridMyBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageF9 = CType(resources.GetObject("GridMyBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageINS = CType(resources.GetObject("GridMyBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.GridMyBindingNavigator.ImageSpace = CType(resources.GetObject("GridMyBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.GridMyBindingNavigator.Location = New System.Drawing.Point(0, 444)
        Me.GridMyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.GridMyBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyBindingNavigator.Name = "GridMyBindingNavigator"
        Me.GridMyBindingNavigator.OdblokowaneDEL = False
        Me.GridMyBindingNavigator.OdblokowaneENT = False
        Me.GridMyBindingNavigator.OdblokowaneESC = False
        Me.GridMyBindingNavigator.OdblokowaneF1 = False
        Me.GridMyBindingNavigator.OdblokowaneF10 = False
        Me.GridMyBindingNavigator.OdblokowaneF11 = False
        Me.GridMyBindingNavigator.OdblokowaneF12 = False
        Me.GridMyBindingNavigator.OdblokowaneF2 = False
        Me.GridMyBindingNavigator.OdblokowaneF3 = False
        Me.GridMyBindingNavigator.OdblokowaneF4 = False
        Me.GridMyBindingNavigator.OdblokowaneF5 = False
        Me.GridMyBindingNavigator.OdblokowaneF6 = False
        Me.GridMyBindingNavigator.OdblokowaneF7 = False
        Me.GridMyBindingNavigator.OdblokowaneF8 = False
        Me.GridMyBindingNavigator.OdblokowaneF9 = False
        Me.GridMyBindingNavigator.OdblokowaneINS = False
        Me.GridMyBindingNavigator.OdblokowaneMOVE = True
        Me.GridMyBindingNavigator.OdblokowaneSpace = False
        Me.GridMyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.GridMyBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.GridMyBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.GridMyBindingNavigator.OpisF1 = "F1"
        Me.GridMyBindingNavigator.OpisF10 = "F10"
        Me.GridMyBindingNavigator.OpisF11 = "F11"
        Me.GridMyBindingNavigator.OpisF12 = "F12"
        Me.GridMyBindingNavigator.OpisF2 = "F2"
        Me.GridMyBindingNavigator.OpisF3 = "F3"
        Me.GridMyBindingNavigator.OpisF4 = "F4"
        Me.GridMyBindingNavigator.OpisF5 = "F5"
        Me.GridMyBindingNavigator.OpisF6 = "F6"
        Me.GridMyBindingNavigator.OpisF7 = "F7"
        Me.GridMyBindingNavigator.OpisF8 = "F8"
        Me.GridMyBindingNavigator.OpisF9 = "F9"
        Me.GridMyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.GridMyBindingNavigator.OpisSpace = "Space"
        Me.GridMyBindingNavigator.Size = New System.Drawing.Size(792, 22)
        Me.GridMyBindingNavigator.TabIndex = 1
        Me.GridMyBindingNavigator.WidoczneDEL = False
        Me.GridMyBindingNavigator.WidoczneENT = False
        Me.GridMyBindingNavigator.WidoczneESC = False
        Me.GridMyBindingNavigator.WidoczneF1 = False
        Me.GridMyBindingNavigator.WidoczneF10 = False
        Me.GridMyBindingNavigator.WidoczneF11 = False
        Me.GridMyBindingNavigator.WidoczneF12 = False
        Me.GridMyBindingNavigator.WidoczneF2 = False
        Me.GridMyBindingNavigator.WidoczneF3 = False
        Me.GridMyBindingNavigator.WidoczneF4 = False
        Me.GridMyBindingNavigator.WidoczneF5 = False
        Me.GridMyBindingNavigator.WidoczneF6 = False
        Me.GridMyBindingNavigator.WidoczneF7 = False
        Me.GridMyBindingNavigator.WidoczneF8 = False
        Me.GridMyBindingNavigator.WidoczneF9 = False
        Me.GridMyBindingNavigator.WidoczneINS = False
        Me.GridMyBindingNavigator.WidoczneSpace = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(792, 25)
        Me.Naglowek.TabIndex = 1
        '
        'Fk_wspolne_rejestryTableAdapter
        '
        Me.Fk_wspolne_rejestryTableAdapter.ClearBeforeFill = True
        '
        'FakturyTableAdapter
        '
        Me.FakturyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_kontaTableAdapter
        '
        Me.Fk_wspolne_kontaTableAdapter.ClearBeforeFill = True
        '
        'VatTableAdapter
        '
        Me.VatTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_stawki_vatTableAdapter
        '
        Me.Fk_wspolne_stawki_vatTableAdapter.ClearBeforeFill = True
        '
        'FormRejestryVatFakturyEdycja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Naglowek)
        Me.Controls.Add(Me.GridMyBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FormRejestryVatFakturyEdycja"
        Me.Text = "Rejestr VAT"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FakturyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnerejestryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnestawkivatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kwota_wnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_maDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_saldoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridMyDataGridView As myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents GridMyBindingNavigator As myBindingNavigator
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MyComboBoxRejestr As myComboBox
    Friend WithEvents FkwspolnerejestryBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents Fk_wspolne_rejestryTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rejestryTableAdapter
    Friend WithEvents DataSetRejestryVAT As VelveZo.DataSetRejestryVAT
    Friend WithEvents FakturyBindingSource As BindingSource
    Friend WithEvents FakturyTableAdapter As VelveZo.DataSetRejestryVATTableAdapters.fakturyTableAdapter
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents MyMaskedTextBoxNumer_pozycji As myMaskedTextBox
    Friend WithEvents MyDataTimePickerData3 As myDataTimePicker
    Friend WithEvents MyDataTimePickerData2 As myDataTimePicker
    Friend WithEvents MyDataTimePickerData1 As myDataTimePicker
    Friend WithEvents LabelData2 As Label
    Friend WithEvents LabelData3 As Label
    Friend WithEvents MyMaskedTextBoxKonto As myMaskedTextBox
    Friend WithEvents FkwspolnekontaBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_kontaTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter
    Friend WithEvents MyMaskedTextBoxNazwaKonta As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxMiejscowosc As myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxId_konto As myMaskedTextBox
    Friend WithEvents VatBindingSource As BindingSource
    Friend WithEvents VatTableAdapter As VelveZo.DataSetRejestryVATTableAdapters.vatTableAdapter
    Friend WithEvents MyMaskedTextBoxAdres As myMaskedTextBox
    Friend WithEvents FkwspolnestawkivatBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_stawki_vatTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_stawki_vatTableAdapter
    Friend WithEvents id_stawka_vat_column As myDataGridViewComboBoxColumn
    Friend WithEvents netto_column As DataGridViewTextBoxColumn
    Friend WithEvents vat_column As DataGridViewTextBoxColumn
    Friend WithEvents brutto_column As DataGridViewTextBoxColumn
    Friend WithEvents id_faktura_column As DataGridViewTextBoxColumn
    Friend WithEvents id_vat_column As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents MyMaskedTextBox1 As myMaskedTextBox
    Friend WithEvents MyStringBoxNumer_faktury As myStringBox
    Friend WithEvents MyStringBoxDotyczy_faktury As myStringBox
    Friend WithEvents MyComboBoxMiesiac As myComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents MyMaskedTextBoxNip As myMaskedTextBox
End Class
