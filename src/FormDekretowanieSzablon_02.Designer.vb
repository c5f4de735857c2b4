<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieSzablon_02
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
        Dim LabelData1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDekretowanieSzablon_02))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.LabelOkres = New System.Windows.Forms.Label()
        Me.MyComboBoxOkres = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        Me.GroupBoxKontrahent = New System.Windows.Forms.GroupBox()
        Me.MyMaskedTextBoxNip = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxKodPocztowy = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxNazwaKonta = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxAdres = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxMiejscowosc = New VelveZo.myMaskedTextBox(Me.components)
        Me.FkwspolnekontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelKontrahent = New System.Windows.Forms.Label()
        Me.MyStringBoxKontrahent = New VelveZo.myStringBox(Me.components)
        Me.MyDataTimePickerData1 = New VelveZo.myDataTimePicker(Me.components)
        Me.MyStringBoxKonto_kosztow = New VelveZo.myStringBox(Me.components)
        Me.LabelKonto_kosztow = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelDane = New System.Windows.Forms.Panel()
        Me.MyButtonKsiegujIDrukuj = New VelveZo.myButton(Me.components)
        Me.MyDecimalBoxKurs = New VelveZo.myDecimalBox(Me.components)
        Me.MyComboBoxWaluta = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyButtonKsieguj = New VelveZo.myButton(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MyDataGridViewDekrety = New VelveZo.myDataGridView(Me.components)
        Me.DekretyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Fk_wspolne_kontaTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.DekretyTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.dekretyTableAdapter()
        Me.tresc_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uwagi_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kwota_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.odsetki_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dekret_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dekret_rozliczenia_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pomoc_odsetki_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pomoc_kwota_column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        LabelData1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.MiejscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxKontrahent.SuspendLayout()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelDane.SuspendLayout()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.MyDataGridViewDekrety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DekretyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNaglowek.SuspendLayout()
        CType(Me.DataGridViewDekret, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelData1
        '
        LabelData1.AutoSize = True
        LabelData1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        LabelData1.Location = New System.Drawing.Point(37, 85)
        LabelData1.Name = "LabelData1"
        LabelData1.Size = New System.Drawing.Size(106, 15)
        LabelData1.TabIndex = 33
        LabelData1.Text = "Data dokumentu :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label2.Location = New System.Drawing.Point(90, 110)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 15)
        Label2.TabIndex = 44
        Label2.Text = "Waluta :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label3.Location = New System.Drawing.Point(64, 137)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(80, 15)
        Label3.TabIndex = 45
        Label3.Text = "Kurs waluty :"
        '
        'MyComboBoxMiejsce
        '
        Me.MyComboBoxMiejsce.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxMiejsce.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxMiejsce.DataSource = Me.MiejscaBindingSource
        Me.MyComboBoxMiejsce.DisplayMember = "nazwa_miejsca"
        Me.MyComboBoxMiejsce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxMiejsce.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxMiejsce.FormattingEnabled = True
        Me.MyComboBoxMiejsce.Location = New System.Drawing.Point(74, 26)
        Me.MyComboBoxMiejsce.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxMiejsce.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxMiejsce.Name = "MyComboBoxMiejsce"
        Me.MyComboBoxMiejsce.Size = New System.Drawing.Size(290, 23)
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
        Me.LabelMiejsce.Location = New System.Drawing.Point(11, 29)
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
        Me.MyComboBoxOperacja.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOperacja.FormattingEnabled = True
        Me.MyComboBoxOperacja.Location = New System.Drawing.Point(74, 52)
        Me.MyComboBoxOperacja.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxOperacja.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOperacja.Name = "MyComboBoxOperacja"
        Me.MyComboBoxOperacja.Size = New System.Drawing.Size(290, 23)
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
        Me.LabelOperacje.Location = New System.Drawing.Point(4, 55)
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
        Me.MyComboBoxDziennik.Enabled = False
        Me.MyComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxDziennik.FormattingEnabled = True
        Me.MyComboBoxDziennik.Location = New System.Drawing.Point(150, 32)
        Me.MyComboBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxDziennik.Name = "MyComboBoxDziennik"
        Me.MyComboBoxDziennik.Size = New System.Drawing.Size(216, 23)
        Me.MyComboBoxDziennik.TabIndex = 1
        Me.MyComboBoxDziennik.TabStop = False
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
        Me.LabelDziennik.Location = New System.Drawing.Point(83, 35)
        Me.LabelDziennik.Name = "LabelDziennik"
        Me.LabelDziennik.Size = New System.Drawing.Size(61, 15)
        Me.LabelDziennik.TabIndex = 2
        Me.LabelDziennik.Text = "Dziennik :"
        '
        'MyButtonDalej
        '
        Me.MyButtonDalej.Enabled = False
        Me.MyButtonDalej.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonDalej.Location = New System.Drawing.Point(236, 81)
        Me.MyButtonDalej.Name = "MyButtonDalej"
        Me.MyButtonDalej.Size = New System.Drawing.Size(128, 23)
        Me.MyButtonDalej.TabIndex = 2
        Me.MyButtonDalej.Text = "Dalej"
        Me.MyButtonDalej.UseVisualStyleBackColor = True
        '
        'LabelOkres
        '
        Me.LabelOkres.AutoSize = True
        Me.LabelOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelOkres.Location = New System.Drawing.Point(96, 9)
        Me.LabelOkres.Name = "LabelOkres"
        Me.LabelOkres.Size = New System.Drawing.Size(48, 15)
        Me.LabelOkres.TabIndex = 3
        Me.LabelOkres.Text = "Okres :"
        '
        'MyComboBoxOkres
        '
        Me.MyComboBoxOkres.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxOkres.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxOkres.DataSource = Me.FkwspolneokresyBindingSource
        Me.MyComboBoxOkres.DisplayMember = "v_nazwa_okresu"
        Me.MyComboBoxOkres.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxOkres.Enabled = False
        Me.MyComboBoxOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOkres.FormattingEnabled = True
        Me.MyComboBoxOkres.Location = New System.Drawing.Point(150, 6)
        Me.MyComboBoxOkres.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxOkres.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOkres.Name = "MyComboBoxOkres"
        Me.MyComboBoxOkres.Size = New System.Drawing.Size(216, 23)
        Me.MyComboBoxOkres.TabIndex = 0
        Me.MyComboBoxOkres.TabStop = False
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
        Me.GroupBoxKontrahent.Location = New System.Drawing.Point(383, 2)
        Me.GroupBoxKontrahent.Name = "GroupBoxKontrahent"
        Me.GroupBoxKontrahent.Size = New System.Drawing.Size(487, 108)
        Me.GroupBoxKontrahent.TabIndex = 23
        Me.GroupBoxKontrahent.TabStop = False
        Me.GroupBoxKontrahent.Text = "Kontrahent"
        '
        'MyMaskedTextBoxNip
        '
        Me.MyMaskedTextBoxNip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyMaskedTextBoxNip.BackColor = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MyMaskedTextBoxNip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxNip.Location = New System.Drawing.Point(15, 80)
        Me.MyMaskedTextBoxNip.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNip.Name = "MyMaskedTextBoxNip"
        Me.MyMaskedTextBoxNip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNip.ReadOnly = True
        Me.MyMaskedTextBoxNip.Size = New System.Drawing.Size(463, 14)
        Me.MyMaskedTextBoxNip.TabIndex = 23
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
        Me.MyMaskedTextBoxNazwaKonta.Location = New System.Drawing.Point(15, 19)
        Me.MyMaskedTextBoxNazwaKonta.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxNazwaKonta.Name = "MyMaskedTextBoxNazwaKonta"
        Me.MyMaskedTextBoxNazwaKonta.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxNazwaKonta.ReadOnly = True
        Me.MyMaskedTextBoxNazwaKonta.Size = New System.Drawing.Size(463, 14)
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
        Me.MyMaskedTextBoxAdres.Location = New System.Drawing.Point(15, 59)
        Me.MyMaskedTextBoxAdres.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxAdres.Name = "MyMaskedTextBoxAdres"
        Me.MyMaskedTextBoxAdres.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxAdres.ReadOnly = True
        Me.MyMaskedTextBoxAdres.Size = New System.Drawing.Size(463, 14)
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
        Me.MyMaskedTextBoxMiejscowosc.Location = New System.Drawing.Point(74, 40)
        Me.MyMaskedTextBoxMiejscowosc.myColorEnter = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.myColorLeave = System.Drawing.SystemColors.Control
        Me.MyMaskedTextBoxMiejscowosc.Name = "MyMaskedTextBoxMiejscowosc"
        Me.MyMaskedTextBoxMiejscowosc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxMiejscowosc.ReadOnly = True
        Me.MyMaskedTextBoxMiejscowosc.Size = New System.Drawing.Size(404, 14)
        Me.MyMaskedTextBoxMiejscowosc.TabIndex = 19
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
        Me.LabelKontrahent.Location = New System.Drawing.Point(9, 60)
        Me.LabelKontrahent.Name = "LabelKontrahent"
        Me.LabelKontrahent.Size = New System.Drawing.Size(134, 15)
        Me.LabelKontrahent.TabIndex = 24
        Me.LabelKontrahent.Text = "KONTRAHENT (konto) :"
        '
        'MyStringBoxKontrahent
        '
        Me.MyStringBoxKontrahent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKontrahent.Location = New System.Drawing.Point(150, 58)
        Me.MyStringBoxKontrahent.MaxLength = 100
        Me.MyStringBoxKontrahent.myAutoSelect = False
        Me.MyStringBoxKontrahent.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKontrahent.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKontrahent.Name = "MyStringBoxKontrahent"
        Me.MyStringBoxKontrahent.Size = New System.Drawing.Size(167, 21)
        Me.MyStringBoxKontrahent.TabIndex = 2
        '
        'MyDataTimePickerData1
        '
        Me.MyDataTimePickerData1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerData1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerData1.Location = New System.Drawing.Point(150, 82)
        Me.MyDataTimePickerData1.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataTimePickerData1.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerData1.Name = "MyDataTimePickerData1"
        Me.MyDataTimePickerData1.Size = New System.Drawing.Size(101, 21)
        Me.MyDataTimePickerData1.TabIndex = 3
        '
        'MyStringBoxKonto_kosztow
        '
        Me.MyStringBoxKonto_kosztow.AcceptsTab = True
        Me.MyStringBoxKonto_kosztow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyStringBoxKonto_kosztow.Location = New System.Drawing.Point(500, 134)
        Me.MyStringBoxKonto_kosztow.MaxLength = 100
        Me.MyStringBoxKonto_kosztow.myAutoSelect = False
        Me.MyStringBoxKonto_kosztow.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyStringBoxKonto_kosztow.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyStringBoxKonto_kosztow.Name = "MyStringBoxKonto_kosztow"
        Me.MyStringBoxKonto_kosztow.Size = New System.Drawing.Size(167, 21)
        Me.MyStringBoxKonto_kosztow.TabIndex = 6
        '
        'LabelKonto_kosztow
        '
        Me.LabelKonto_kosztow.AutoSize = True
        Me.LabelKonto_kosztow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelKonto_kosztow.Location = New System.Drawing.Point(391, 137)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(885, 548)
        Me.TableLayoutPanel1.TabIndex = 41
        '
        'PanelDane
        '
        Me.PanelDane.Controls.Add(Me.MyButtonKsiegujIDrukuj)
        Me.PanelDane.Controls.Add(Me.MyDecimalBoxKurs)
        Me.PanelDane.Controls.Add(Me.MyComboBoxWaluta)
        Me.PanelDane.Controls.Add(Label3)
        Me.PanelDane.Controls.Add(Label2)
        Me.PanelDane.Controls.Add(Me.MyButtonKsieguj)
        Me.PanelDane.Controls.Add(Me.Panel3)
        Me.PanelDane.Controls.Add(Me.GroupBoxKontrahent)
        Me.PanelDane.Controls.Add(Me.MyComboBoxOkres)
        Me.PanelDane.Controls.Add(Me.LabelOkres)
        Me.PanelDane.Controls.Add(Me.MyStringBoxKonto_kosztow)
        Me.PanelDane.Controls.Add(Me.LabelDziennik)
        Me.PanelDane.Controls.Add(Me.MyDataTimePickerData1)
        Me.PanelDane.Controls.Add(Me.LabelKonto_kosztow)
        Me.PanelDane.Controls.Add(Me.MyComboBoxDziennik)
        Me.PanelDane.Controls.Add(Me.MyStringBoxKontrahent)
        Me.PanelDane.Controls.Add(LabelData1)
        Me.PanelDane.Controls.Add(Me.LabelKontrahent)
        Me.PanelDane.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDane.Location = New System.Drawing.Point(3, 119)
        Me.PanelDane.Name = "PanelDane"
        Me.PanelDane.Size = New System.Drawing.Size(879, 426)
        Me.PanelDane.TabIndex = 0
        '
        'MyButtonKsiegujIDrukuj
        '
        Me.MyButtonKsiegujIDrukuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonKsiegujIDrukuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonKsiegujIDrukuj.Location = New System.Drawing.Point(566, 400)
        Me.MyButtonKsiegujIDrukuj.Name = "MyButtonKsiegujIDrukuj"
        Me.MyButtonKsiegujIDrukuj.Size = New System.Drawing.Size(144, 23)
        Me.MyButtonKsiegujIDrukuj.TabIndex = 46
        Me.MyButtonKsiegujIDrukuj.Text = "Księguj i drukuj"
        Me.MyButtonKsiegujIDrukuj.UseVisualStyleBackColor = True
        '
        'MyDecimalBoxKurs
        '
        Me.MyDecimalBoxKurs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBoxKurs.Location = New System.Drawing.Point(150, 134)
        Me.MyDecimalBoxKurs.myAutoSelect = True
        Me.MyDecimalBoxKurs.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDecimalBoxKurs.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBoxKurs.myMaxLength = 10
        Me.MyDecimalBoxKurs.myMaxLengthDecimal = 4
        Me.MyDecimalBoxKurs.myValue = New Decimal(New Integer() {0, 0, 0, 262144})
        Me.MyDecimalBoxKurs.Name = "MyDecimalBoxKurs"
        Me.MyDecimalBoxKurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBoxKurs.Size = New System.Drawing.Size(100, 21)
        Me.MyDecimalBoxKurs.TabIndex = 5
        Me.MyDecimalBoxKurs.Text = "0,0000"
        Me.MyDecimalBoxKurs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBoxKurs.ValidatingType = GetType(Decimal)
        '
        'MyComboBoxWaluta
        '
        Me.MyComboBoxWaluta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWaluta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWaluta.DataSource = Me.FkwspolnewalutyBindingSource
        Me.MyComboBoxWaluta.DisplayMember = "v_nazwa"
        Me.MyComboBoxWaluta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWaluta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWaluta.FormattingEnabled = True
        Me.MyComboBoxWaluta.Location = New System.Drawing.Point(150, 107)
        Me.MyComboBoxWaluta.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxWaluta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.Name = "MyComboBoxWaluta"
        Me.MyComboBoxWaluta.Size = New System.Drawing.Size(101, 23)
        Me.MyComboBoxWaluta.TabIndex = 4
        Me.MyComboBoxWaluta.ValueMember = "id_waluta"
        '
        'FkwspolnewalutyBindingSource
        '
        Me.FkwspolnewalutyBindingSource.DataMember = "fk_wspolne_waluty"
        Me.FkwspolnewalutyBindingSource.DataSource = Me.DataSetWspolne
        '
        'MyButtonKsieguj
        '
        Me.MyButtonKsieguj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonKsieguj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonKsieguj.Location = New System.Drawing.Point(728, 400)
        Me.MyButtonKsieguj.Name = "MyButtonKsieguj"
        Me.MyButtonKsieguj.Size = New System.Drawing.Size(142, 23)
        Me.MyButtonKsieguj.TabIndex = 43
        Me.MyButtonKsieguj.Text = "Księguj"
        Me.MyButtonKsieguj.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.MyDataGridViewDekrety)
        Me.Panel3.Controls.Add(Me.MyBindingNavigatorGridVat)
        Me.Panel3.Location = New System.Drawing.Point(9, 161)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(861, 233)
        Me.Panel3.TabIndex = 40
        '
        'MyDataGridViewDekrety
        '
        Me.MyDataGridViewDekrety.AllowUserToAddRows = False
        Me.MyDataGridViewDekrety.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyDataGridViewDekrety.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MyDataGridViewDekrety.ColumnHeadersHeight = 60
        Me.MyDataGridViewDekrety.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tresc_column2, Me.uwagi_column2, Me.kwota_column2, Me.odsetki_column2, Me.id_dekret_column2, Me.id_dekret_rozliczenia_column2, Me.pomoc_odsetki_column2, Me.pomoc_kwota_column2})
        Me.MyDataGridViewDekrety.DataSource = Me.DekretyBindingSource
        Me.MyDataGridViewDekrety.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyDataGridViewDekrety.Location = New System.Drawing.Point(0, 0)
        Me.MyDataGridViewDekrety.myBindingNavigator = Me.MyBindingNavigatorGridVat
        Me.MyDataGridViewDekrety.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyDataGridViewDekrety.myColorLeave = System.Drawing.Color.Empty
        Me.MyDataGridViewDekrety.myHorizontalEnter = True
        Me.MyDataGridViewDekrety.Name = "MyDataGridViewDekrety"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyDataGridViewDekrety.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataGridViewDekrety.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.MyDataGridViewDekrety.ShowCellToolTips = False
        Me.MyDataGridViewDekrety.Size = New System.Drawing.Size(861, 209)
        Me.MyDataGridViewDekrety.TabIndex = 0
        '
        'DekretyBindingSource
        '
        Me.DekretyBindingSource.DataMember = "dekrety"
        Me.DekretyBindingSource.DataSource = Me.DataSetDekretowanie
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
        Me.MyBindingNavigatorGridVat.Location = New System.Drawing.Point(0, 209)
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
        Me.MyBindingNavigatorGridVat.Size = New System.Drawing.Size(861, 24)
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
        Me.PanelNaglowek.Size = New System.Drawing.Size(879, 110)
        Me.PanelNaglowek.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(11, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 16)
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDekret.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewDekret.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewDekret.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.wn_column, Me.ma_column, Me.kierunek_column, Me.kwota_column, Me.warunek_column})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewDekret.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewDekret.Location = New System.Drawing.Point(381, 0)
        Me.DataGridViewDekret.MultiSelect = False
        Me.DataGridViewDekret.Name = "DataGridViewDekret"
        Me.DataGridViewDekret.ReadOnly = True
        Me.DataGridViewDekret.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridViewDekret.RowHeadersVisible = False
        Me.DataGridViewDekret.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewDekret.Size = New System.Drawing.Size(494, 104)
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
        'Fk_wspolne_kontaTableAdapter
        '
        Me.Fk_wspolne_kontaTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'DekretyTableAdapter
        '
        Me.DekretyTableAdapter.ClearBeforeFill = True
        '
        'tresc_column2
        '
        Me.tresc_column2.DataPropertyName = "tresc"
        Me.tresc_column2.HeaderText = "Numer faktury"
        Me.tresc_column2.MaxInputLength = 40
        Me.tresc_column2.Name = "tresc_column2"
        Me.tresc_column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tresc_column2.Width = 230
        '
        'uwagi_column2
        '
        Me.uwagi_column2.DataPropertyName = "uwagi"
        Me.uwagi_column2.HeaderText = "Uwagi"
        Me.uwagi_column2.MaxInputLength = 60
        Me.uwagi_column2.Name = "uwagi_column2"
        Me.uwagi_column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.uwagi_column2.Width = 320
        '
        'kwota_column2
        '
        Me.kwota_column2.DataPropertyName = "kwota"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.kwota_column2.DefaultCellStyle = DataGridViewCellStyle6
        Me.kwota_column2.HeaderText = "Kwota"
        Me.kwota_column2.Name = "kwota_column2"
        Me.kwota_column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.kwota_column2.Width = 120
        '
        'odsetki_column2
        '
        Me.odsetki_column2.DataPropertyName = "odsetki"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.odsetki_column2.DefaultCellStyle = DataGridViewCellStyle7
        Me.odsetki_column2.HeaderText = "Odsetki"
        Me.odsetki_column2.Name = "odsetki_column2"
        Me.odsetki_column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.odsetki_column2.Width = 120
        '
        'id_dekret_column2
        '
        Me.id_dekret_column2.DataPropertyName = "id_dekret"
        Me.id_dekret_column2.HeaderText = "id_dekret"
        Me.id_dekret_column2.Name = "id_dekret_column2"
        Me.id_dekret_column2.ReadOnly = True
        Me.id_dekret_column2.Visible = False
        '
        'id_dekret_rozliczenia_column2
        '
        Me.id_dekret_rozliczenia_column2.DataPropertyName = "id_dekret_rozliczenia"
        Me.id_dekret_rozliczenia_column2.HeaderText = "id_dekret_rozliczenia"
        Me.id_dekret_rozliczenia_column2.Name = "id_dekret_rozliczenia_column2"
        Me.id_dekret_rozliczenia_column2.Visible = False
        '
        'pomoc_odsetki_column2
        '
        Me.pomoc_odsetki_column2.DataPropertyName = "pomoc_odsetki"
        Me.pomoc_odsetki_column2.HeaderText = "pomoc_odsetki"
        Me.pomoc_odsetki_column2.Name = "pomoc_odsetki_column2"
        Me.pomoc_odsetki_column2.Visible = False
        '
        'pomoc_kwota_column2
        '
        Me.pomoc_kwota_column2.DataPropertyName = "pomoc_kwota"
        Me.pomoc_kwota_column2.HeaderText = "pomoc_kwota"
        Me.pomoc_kwota_column2.Name = "pomoc_kwota_column2"
        Me.pomoc_kwota_column2.Visible = False
        '
        'FormDekretowanieSzablon_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(885, 548)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FormDekretowanieSzablon_02"
        Me.Text = "Szablon dokumenty kasowe"
        CType(Me.MiejscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxKontrahent.ResumeLayout(False)
        Me.GroupBoxKontrahent.PerformLayout()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelDane.ResumeLayout(False)
        Me.PanelDane.PerformLayout()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.MyDataGridViewDekrety, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DekretyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNaglowek.ResumeLayout(False)
        Me.PanelNaglowek.PerformLayout()
        CType(Me.DataGridViewDekret, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewzorceksiegowaniadekretyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyComboBoxMiejsce As VelveZo.myComboBox
    Friend WithEvents LabelMiejsce As System.Windows.Forms.Label
    Friend WithEvents MiejscaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents MiejscaTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.miejscaTableAdapter
    Friend WithEvents MyComboBoxOperacja As VelveZo.myComboBox
    Friend WithEvents OperacjeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelOperacje As System.Windows.Forms.Label
    Friend WithEvents OperacjeTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.operacjeTableAdapter
    Friend WithEvents MyComboBoxDziennik As VelveZo.myComboBox
    Friend WithEvents LabelDziennik As System.Windows.Forms.Label
    Friend WithEvents LabelOkres As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxOkres As VelveZo.myComboBox
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolnedziennikiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_dziennikiTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter
    Friend WithEvents MyButtonDalej As VelveZo.myButton
    Friend WithEvents GroupBoxKontrahent As System.Windows.Forms.GroupBox
    Friend WithEvents MyMaskedTextBoxKodPocztowy As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxNazwaKonta As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxAdres As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxMiejscowosc As VelveZo.myMaskedTextBox
    Friend WithEvents LabelKontrahent As System.Windows.Forms.Label
    Friend WithEvents MyStringBoxKontrahent As VelveZo.myStringBox
    Friend WithEvents MyDataTimePickerData1 As VelveZo.myDataTimePicker
    Friend WithEvents MyStringBoxKonto_kosztow As VelveZo.myStringBox
    Friend WithEvents LabelKonto_kosztow As System.Windows.Forms.Label
    Friend WithEvents PanelDane As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelNaglowek As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MyBindingNavigatorGridVat As VelveZo.myBindingNavigator
    Friend WithEvents MyDataGridViewDekrety As VelveZo.myDataGridView
    Friend WithEvents FkdekretowaniewzorceksiegowaniadekretyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter
    Friend WithEvents DataGridViewDekret As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyButtonKsieguj As VelveZo.myButton
    Friend WithEvents FkwspolnekontaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_kontaTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter
    Friend WithEvents wn_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ma_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents warunek_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MyComboBoxWaluta As VelveZo.myComboBox
    Friend WithEvents FkwspolnewalutyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents MyDecimalBoxKurs As VelveZo.myDecimalBox
    Friend WithEvents DekretyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DekretyTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.dekretyTableAdapter
    Friend WithEvents MyButtonKsiegujIDrukuj As VelveZo.myButton
    Friend WithEvents MyMaskedTextBoxNip As VelveZo.myMaskedTextBox
    Friend WithEvents tresc_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uwagi_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kwota_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents odsetki_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dekret_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dekret_rozliczenia_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pomoc_odsetki_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pomoc_kwota_column2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
