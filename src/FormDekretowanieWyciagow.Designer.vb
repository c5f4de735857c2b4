<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieWyciagow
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FkdekretowaniebuforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.FkdekretowaniewykazbrakujacychkontBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageDekrety = New System.Windows.Forms.TabPage()
        Me.ReportViewerPolecenieKsiegowania = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageBrakujaceKonta = New System.Windows.Forms.TabPage()
        Me.ReportViewerBrakujaceKonta = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MyComboBoxDziennik = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnedziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.MyComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonZapisz_dekret = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MyDecimalBoxKurs = New VelveZo.myDecimalBox(Me.components)
        Me.MyButtonKonta = New VelveZo.myButton(Me.components)
        Me.MyDataTimePickerData = New VelveZo.myDataTimePicker(Me.components)
        Me.ButtonWyborPliku = New System.Windows.Forms.Button()
        Me.MyMaskedTextBoxPlikWyciagu = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MyComboBoxRachunekBankowy = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnerachunkibankoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonPrzygotuj_dekret = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_dekretowanie_buforTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter()
        Me.Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        Me.Fk_wspolne_rachunki_bankoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_rachunki_bankoweTableAdapter()
        CType(Me.FkdekretowaniebuforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewykazbrakujacychkontBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDekrety.SuspendLayout()
        Me.TabPageBrakujaceKonta.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkwspolnerachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FkdekretowaniebuforBindingSource
        '
        Me.FkdekretowaniebuforBindingSource.DataMember = "fk_dekretowanie_bufor"
        Me.FkdekretowaniebuforBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkdekretowaniewykazbrakujacychkontBindingSource
        '
        Me.FkdekretowaniewykazbrakujacychkontBindingSource.DataMember = "fk_dekretowanie_wykaz_brakujacych_kont"
        Me.FkdekretowaniewykazbrakujacychkontBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(892, 441)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDekrety)
        Me.TabControl1.Controls.Add(Me.TabPageBrakujaceKonta)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 139)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(886, 299)
        Me.TabControl1.TabIndex = 8
        '
        'TabPageDekrety
        '
        Me.TabPageDekrety.Controls.Add(Me.ReportViewerPolecenieKsiegowania)
        Me.TabPageDekrety.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDekrety.Name = "TabPageDekrety"
        Me.TabPageDekrety.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDekrety.Size = New System.Drawing.Size(878, 271)
        Me.TabPageDekrety.TabIndex = 0
        Me.TabPageDekrety.Text = "Polecenie księgowania"
        Me.TabPageDekrety.UseVisualStyleBackColor = True
        '
        'ReportViewerPolecenieKsiegowania
        '
        Me.ReportViewerPolecenieKsiegowania.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewerPolecenieKsiegowania.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "brivefen_fkd"
        ReportDataSource1.Value = Me.FkdekretowaniebuforBindingSource
        Me.ReportViewerPolecenieKsiegowania.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerPolecenieKsiegowania.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Polecenie Ksiegowania Wyciagu.rdlc"
        Me.ReportViewerPolecenieKsiegowania.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerPolecenieKsiegowania.Name = "ReportViewerPolecenieKsiegowania"
        Me.ReportViewerPolecenieKsiegowania.Size = New System.Drawing.Size(872, 265)
        Me.ReportViewerPolecenieKsiegowania.TabIndex = 0
        Me.ReportViewerPolecenieKsiegowania.TabStop = False
        '
        'TabPageBrakujaceKonta
        '
        Me.TabPageBrakujaceKonta.Controls.Add(Me.ReportViewerBrakujaceKonta)
        Me.TabPageBrakujaceKonta.Location = New System.Drawing.Point(4, 24)
        Me.TabPageBrakujaceKonta.Name = "TabPageBrakujaceKonta"
        Me.TabPageBrakujaceKonta.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBrakujaceKonta.Size = New System.Drawing.Size(878, 271)
        Me.TabPageBrakujaceKonta.TabIndex = 1
        Me.TabPageBrakujaceKonta.UseVisualStyleBackColor = True
        '
        'ReportViewerBrakujaceKonta
        '
        Me.ReportViewerBrakujaceKonta.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "brivefen_fkd"
        ReportDataSource2.Value = Me.FkdekretowaniewykazbrakujacychkontBindingSource
        Me.ReportViewerBrakujaceKonta.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerBrakujaceKonta.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Brakujace Konta.rdlc"
        Me.ReportViewerBrakujaceKonta.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerBrakujaceKonta.Name = "ReportViewerBrakujaceKonta"
        Me.ReportViewerBrakujaceKonta.Size = New System.Drawing.Size(872, 265)
        Me.ReportViewerBrakujaceKonta.TabIndex = 0
        Me.ReportViewerBrakujaceKonta.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 130)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxDziennik)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxMiesiac)
        Me.GroupBox1.Controls.Add(Me.ButtonZapisz_dekret)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(558, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 127)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'MyComboBoxDziennik
        '
        Me.MyComboBoxDziennik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyComboBoxDziennik.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxDziennik.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxDziennik.DataSource = Me.FkwspolnedziennikiBindingSource
        Me.MyComboBoxDziennik.DisplayMember = "v_nazwa_dziennika"
        Me.MyComboBoxDziennik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxDziennik.Enabled = False
        Me.MyComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxDziennik.FormattingEnabled = True
        Me.MyComboBoxDziennik.Location = New System.Drawing.Point(89, 42)
        Me.MyComboBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxDziennik.Name = "MyComboBoxDziennik"
        Me.MyComboBoxDziennik.Size = New System.Drawing.Size(217, 23)
        Me.MyComboBoxDziennik.TabIndex = 1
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
        'MyComboBoxMiesiac
        '
        Me.MyComboBoxMiesiac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.MyComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.MyComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxMiesiac.FormattingEnabled = True
        Me.MyComboBoxMiesiac.Location = New System.Drawing.Point(89, 13)
        Me.MyComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxMiesiac.Name = "MyComboBoxMiesiac"
        Me.MyComboBoxMiesiac.Size = New System.Drawing.Size(217, 23)
        Me.MyComboBoxMiesiac.TabIndex = 0
        Me.MyComboBoxMiesiac.ValueMember = "id_okres"
        '
        'FkwspolneokresyBindingSource
        '
        Me.FkwspolneokresyBindingSource.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource.DataSource = Me.DataSetWspolne
        '
        'ButtonZapisz_dekret
        '
        Me.ButtonZapisz_dekret.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonZapisz_dekret.Enabled = False
        Me.ButtonZapisz_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZapisz_dekret.Location = New System.Drawing.Point(198, 69)
        Me.ButtonZapisz_dekret.Name = "ButtonZapisz_dekret"
        Me.ButtonZapisz_dekret.Size = New System.Drawing.Size(108, 23)
        Me.ButtonZapisz_dekret.TabIndex = 2
        Me.ButtonZapisz_dekret.Text = "Zapisz dekret"
        Me.ButtonZapisz_dekret.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Dziennik:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(29, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Miesiąc:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.MyDecimalBoxKurs)
        Me.GroupBox2.Controls.Add(Me.MyButtonKonta)
        Me.GroupBox2.Controls.Add(Me.MyDataTimePickerData)
        Me.GroupBox2.Controls.Add(Me.ButtonWyborPliku)
        Me.GroupBox2.Controls.Add(Me.MyMaskedTextBoxPlikWyciagu)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.MyComboBoxRachunekBankowy)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ButtonPrzygotuj_dekret)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(543, 127)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(46, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Kurs waluty :"
        '
        'MyDecimalBoxKurs
        '
        Me.MyDecimalBoxKurs.Enabled = False
        Me.MyDecimalBoxKurs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKurs.Location = New System.Drawing.Point(133, 98)
        Me.MyDecimalBoxKurs.myAutoSelect = True
        Me.MyDecimalBoxKurs.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKurs.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKurs.myMaxLength = 18
        Me.MyDecimalBoxKurs.myMaxLengthDecimal = 6
        Me.MyDecimalBoxKurs.myValue = New Decimal(New Integer() {0, 0, 0, 393216})
        Me.MyDecimalBoxKurs.Name = "MyDecimalBoxKurs"
        Me.MyDecimalBoxKurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKurs.Size = New System.Drawing.Size(120, 21)
        Me.MyDecimalBoxKurs.TabIndex = 4
        Me.MyDecimalBoxKurs.Text = "0,000000"
        Me.MyDecimalBoxKurs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKurs.ValidatingType = GetType(Decimal)
        '
        'MyButtonKonta
        '
        Me.MyButtonKonta.Enabled = False
        Me.MyButtonKonta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonKonta.Location = New System.Drawing.Point(273, 69)
        Me.MyButtonKonta.Name = "MyButtonKonta"
        Me.MyButtonKonta.Size = New System.Drawing.Size(124, 23)
        Me.MyButtonKonta.TabIndex = 6
        Me.MyButtonKonta.TabStop = False
        Me.MyButtonKonta.Text = "Uzupełnij konta"
        Me.MyButtonKonta.UseVisualStyleBackColor = True
        '
        'MyDataTimePickerData
        '
        Me.MyDataTimePickerData.Checked = False
        Me.MyDataTimePickerData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData.Location = New System.Drawing.Point(133, 71)
        Me.MyDataTimePickerData.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData.Name = "MyDataTimePickerData"
        Me.MyDataTimePickerData.ShowCheckBox = True
        Me.MyDataTimePickerData.Size = New System.Drawing.Size(120, 21)
        Me.MyDataTimePickerData.TabIndex = 3
        '
        'ButtonWyborPliku
        '
        Me.ButtonWyborPliku.Image = My.Resources.Resources.Open
        Me.ButtonWyborPliku.Location = New System.Drawing.Point(514, 41)
        Me.ButtonWyborPliku.Name = "ButtonWyborPliku"
        Me.ButtonWyborPliku.Size = New System.Drawing.Size(23, 23)
        Me.ButtonWyborPliku.TabIndex = 2
        Me.ButtonWyborPliku.UseVisualStyleBackColor = True
        '
        'MyMaskedTextBoxPlikWyciagu
        '
        Me.MyMaskedTextBoxPlikWyciagu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxPlikWyciagu.Location = New System.Drawing.Point(133, 42)
        Me.MyMaskedTextBoxPlikWyciagu.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxPlikWyciagu.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxPlikWyciagu.Name = "MyMaskedTextBoxPlikWyciagu"
        Me.MyMaskedTextBoxPlikWyciagu.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxPlikWyciagu.ReadOnly = True
        Me.MyMaskedTextBoxPlikWyciagu.Size = New System.Drawing.Size(375, 21)
        Me.MyMaskedTextBoxPlikWyciagu.TabIndex = 1
        Me.MyMaskedTextBoxPlikWyciagu.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(46, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Plik wyciągu:"
        '
        'MyComboBoxRachunekBankowy
        '
        Me.MyComboBoxRachunekBankowy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxRachunekBankowy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxRachunekBankowy.DataSource = Me.FkwspolnerachunkibankoweBindingSource
        Me.MyComboBoxRachunekBankowy.DisplayMember = "v_nazwa_rachunku"
        Me.MyComboBoxRachunekBankowy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxRachunekBankowy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxRachunekBankowy.FormattingEnabled = True
        Me.MyComboBoxRachunekBankowy.Location = New System.Drawing.Point(133, 13)
        Me.MyComboBoxRachunekBankowy.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxRachunekBankowy.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxRachunekBankowy.Name = "MyComboBoxRachunekBankowy"
        Me.MyComboBoxRachunekBankowy.Size = New System.Drawing.Size(375, 23)
        Me.MyComboBoxRachunekBankowy.TabIndex = 0
        Me.MyComboBoxRachunekBankowy.ValueMember = "id_rachunek_bankowy"
        '
        'FkwspolnerachunkibankoweBindingSource
        '
        Me.FkwspolnerachunkibankoweBindingSource.DataMember = "fk_wspolne_rachunki_bankowe"
        Me.FkwspolnerachunkibankoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Rachunek bankowy:"
        '
        'ButtonPrzygotuj_dekret
        '
        Me.ButtonPrzygotuj_dekret.Enabled = False
        Me.ButtonPrzygotuj_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPrzygotuj_dekret.Location = New System.Drawing.Point(414, 69)
        Me.ButtonPrzygotuj_dekret.Name = "ButtonPrzygotuj_dekret"
        Me.ButtonPrzygotuj_dekret.Size = New System.Drawing.Size(123, 23)
        Me.ButtonPrzygotuj_dekret.TabIndex = 5
        Me.ButtonPrzygotuj_dekret.Text = "Przygotuj dekret"
        Me.ButtonPrzygotuj_dekret.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Data wyciągu :"
        '
        'StatusStripNaglowek1
        '
        Me.StatusStripNaglowek1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripNaglowek1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripNaglowek1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripNaglowek1.Name = "StatusStripNaglowek1"
        Me.StatusStripNaglowek1.Size = New System.Drawing.Size(892, 25)
        Me.StatusStripNaglowek1.TabIndex = 1
        Me.StatusStripNaglowek1.TabStop = False
        '
        'Fk_dekretowanie_buforTableAdapter
        '
        Me.Fk_dekretowanie_buforTableAdapter.ClearBeforeFill = True
        '
        'Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter
        '
        Me.Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_dziennikiTableAdapter
        '
        Me.Fk_wspolne_dziennikiTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_rachunki_bankoweTableAdapter
        '
        Me.Fk_wspolne_rachunki_bankoweTableAdapter.ClearBeforeFill = True
        '
        'FormDekretowanieWyciagow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormDekretowanieWyciagow"
        Me.Text = "Dekretowanie wyciągów bankowych"
        CType(Me.FkdekretowaniebuforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewykazbrakujacychkontBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageDekrety.ResumeLayout(False)
        Me.TabPageBrakujaceKonta.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkwspolnerachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ReportViewerPolecenieKsiegowania As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DataSetDekretowanie As DataSetDekretowanie
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents ButtonPrzygotuj_dekret As Button
    Friend WithEvents FkdekretowaniebuforBindingSource As BindingSource
    Friend WithEvents Fk_dekretowanie_buforTableAdapter As DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter
    Friend WithEvents ButtonZapisz_dekret As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageDekrety As TabPage
    Friend WithEvents TabPageBrakujaceKonta As TabPage
    Friend WithEvents ReportViewerBrakujaceKonta As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FkdekretowaniewykazbrakujacychkontBindingSource As BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter As DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents FkwspolnedziennikiBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents Fk_wspolne_dziennikiTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FkwspolnerachunkibankoweBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_rachunki_bankoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_rachunki_bankoweTableAdapter
    Friend WithEvents MyComboBoxRachunekBankowy As myComboBox
    Friend WithEvents MyMaskedTextBoxPlikWyciagu As myMaskedTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ButtonWyborPliku As Button
    Friend WithEvents MyDataTimePickerData As myDataTimePicker
    Friend WithEvents MyComboBoxMiesiac As myComboBox
    Friend WithEvents MyComboBoxDziennik As myComboBox
    Friend WithEvents MyButtonKonta As myButton
    Friend WithEvents Label3 As Label
    Friend WithEvents MyDecimalBoxKurs As myDecimalBox
End Class
