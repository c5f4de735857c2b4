<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukNotyOdsetkoweRozliczone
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnekontasyntetyczneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnedanefirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObiektyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiacDo = New myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyComboBoxWaluta = New myComboBox(Me.components)
        Me.myButtonPrzygotuj = New myButton(Me.components)
        Me.myComboBoxMiesiacOd = New myComboBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.myComboBoxKontoSyntetyczne = New myComboBox(Me.components)
        Me.myMaskedTextBoxKontoOd = New myMaskedTextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.myMaskedTextBoxKontoDo = New myMaskedTextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.Fk_wspolne_konta_syntetyczneTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_konta_syntetyczneTableAdapter()
        Me.Fk_wspolne_dane_firmyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dane_firmyTableAdapter()
        Me.ObiektyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.obiektyTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter()
        CType(Me.FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnekontasyntetyczneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedanefirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObiektyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolneokresyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource
        '
        Me.FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource.DataMember = "fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych"
        Me.FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource.DataSource = Me.DataSetRozrachunki
        '
        'DataSetRozrachunki
        '
        Me.DataSetRozrachunki.DataSetName = "DataSetRozrachunki"
        Me.DataSetRozrachunki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolneokresybilansoweBindingSource
        '
        Me.FkwspolneokresybilansoweBindingSource.DataMember = "fk_wspolne_okresy_bilansowe"
        Me.FkwspolneokresybilansoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolneokresyBindingSource
        '
        Me.FkwspolneokresyBindingSource.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnenaglowekwydrukowBindingSource
        '
        Me.FkwspolnenaglowekwydrukowBindingSource.DataMember = "fk_wspolne_naglowek_wydrukow"
        Me.FkwspolnenaglowekwydrukowBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnekontasyntetyczneBindingSource
        '
        Me.FkwspolnekontasyntetyczneBindingSource.DataMember = "fk_wspolne_konta_syntetyczne"
        Me.FkwspolnekontasyntetyczneBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnedanefirmyBindingSource
        '
        Me.FkwspolnedanefirmyBindingSource.DataMember = "fk_wspolne_dane_firmy"
        Me.FkwspolnedanefirmyBindingSource.DataSource = Me.DataSetWspolne
        '
        'ObiektyBindingSource
        '
        Me.ObiektyBindingSource.DataMember = "obiekty"
        Me.ObiektyBindingSource.DataSource = Me.DataSetWspolne
        '
        'FkwspolnewalutyBindingSource
        '
        Me.FkwspolnewalutyBindingSource.DataMember = "fk_wspolne_waluty"
        Me.FkwspolnewalutyBindingSource.DataSource = Me.DataSetWspolne
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ReportViewer1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(892, 441)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 130)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.myComboBoxMiesiacDo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxWaluta)
        Me.GroupBox1.Controls.Add(Me.myButtonPrzygotuj)
        Me.GroupBox1.Controls.Add(Me.myComboBoxMiesiacOd)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(639, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 127)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Miesiąc do:"
        '
        'myComboBoxMiesiacDo
        '
        Me.myComboBoxMiesiacDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myComboBoxMiesiacDo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiacDo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiacDo.DataSource = Me.FkwspolneokresyBindingSource1
        Me.myComboBoxMiesiacDo.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiacDo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiacDo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiacDo.FormattingEnabled = True
        Me.myComboBoxMiesiacDo.Location = New System.Drawing.Point(82, 42)
        Me.myComboBoxMiesiacDo.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiacDo.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiacDo.Name = "myComboBoxMiesiacDo"
        Me.myComboBoxMiesiacDo.Size = New System.Drawing.Size(150, 23)
        Me.myComboBoxMiesiacDo.TabIndex = 27
        Me.myComboBoxMiesiacDo.ValueMember = "id_okres"
        '
        'FkwspolneokresyBindingSource1
        '
        Me.FkwspolneokresyBindingSource1.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource1.DataSource = Me.DataSetWspolne
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Waluta:"
        '
        'MyComboBoxWaluta
        '
        Me.MyComboBoxWaluta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyComboBoxWaluta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWaluta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWaluta.DataSource = Me.FkwspolnewalutyBindingSource
        Me.MyComboBoxWaluta.DisplayMember = "v_nazwa"
        Me.MyComboBoxWaluta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWaluta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWaluta.FormattingEnabled = True
        Me.MyComboBoxWaluta.Location = New System.Drawing.Point(82, 69)
        Me.MyComboBoxWaluta.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.Name = "MyComboBoxWaluta"
        Me.MyComboBoxWaluta.Size = New System.Drawing.Size(70, 23)
        Me.MyComboBoxWaluta.TabIndex = 1
        Me.MyComboBoxWaluta.ValueMember = "id_waluta"
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(82, 98)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(150, 23)
        Me.myButtonPrzygotuj.TabIndex = 2
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'myComboBoxMiesiacOd
        '
        Me.myComboBoxMiesiacOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myComboBoxMiesiacOd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiacOd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiacOd.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiacOd.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiacOd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiacOd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiacOd.FormattingEnabled = True
        Me.myComboBoxMiesiacOd.Location = New System.Drawing.Point(82, 13)
        Me.myComboBoxMiesiacOd.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiacOd.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiacOd.Name = "myComboBoxMiesiacOd"
        Me.myComboBoxMiesiacOd.Size = New System.Drawing.Size(150, 23)
        Me.myComboBoxMiesiacOd.TabIndex = 0
        Me.myComboBoxMiesiacOd.ValueMember = "id_okres"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Miesiąc od:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.myComboBoxKontoSyntetyczne)
        Me.GroupBox2.Controls.Add(Me.myMaskedTextBoxKontoOd)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.myMaskedTextBoxKontoDo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(614, 127)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        '
        'myComboBoxKontoSyntetyczne
        '
        Me.myComboBoxKontoSyntetyczne.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxKontoSyntetyczne.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxKontoSyntetyczne.DataSource = Me.FkwspolnekontasyntetyczneBindingSource
        Me.myComboBoxKontoSyntetyczne.DisplayMember = "v_nazwa_konta_syntetycznego"
        Me.myComboBoxKontoSyntetyczne.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxKontoSyntetyczne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxKontoSyntetyczne.FormattingEnabled = True
        Me.myComboBoxKontoSyntetyczne.Location = New System.Drawing.Point(154, 16)
        Me.myComboBoxKontoSyntetyczne.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxKontoSyntetyczne.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxKontoSyntetyczne.Name = "myComboBoxKontoSyntetyczne"
        Me.myComboBoxKontoSyntetyczne.Size = New System.Drawing.Size(329, 23)
        Me.myComboBoxKontoSyntetyczne.TabIndex = 0
        Me.myComboBoxKontoSyntetyczne.ValueMember = "id_konto_syntetyczne"
        '
        'myMaskedTextBoxKontoOd
        '
        Me.myMaskedTextBoxKontoOd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myMaskedTextBoxKontoOd.Location = New System.Drawing.Point(154, 46)
        Me.myMaskedTextBoxKontoOd.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myMaskedTextBoxKontoOd.myColorLeave = System.Drawing.SystemColors.Window
        Me.myMaskedTextBoxKontoOd.Name = "myMaskedTextBoxKontoOd"
        Me.myMaskedTextBoxKontoOd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.myMaskedTextBoxKontoOd.Size = New System.Drawing.Size(85, 21)
        Me.myMaskedTextBoxKontoOd.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Konto rozrachunkowe:"
        '
        'myMaskedTextBoxKontoDo
        '
        Me.myMaskedTextBoxKontoDo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myMaskedTextBoxKontoDo.Location = New System.Drawing.Point(262, 46)
        Me.myMaskedTextBoxKontoDo.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myMaskedTextBoxKontoDo.myColorLeave = System.Drawing.SystemColors.Window
        Me.myMaskedTextBoxKontoDo.Name = "myMaskedTextBoxKontoDo"
        Me.myMaskedTextBoxKontoDo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.myMaskedTextBoxKontoDo.Size = New System.Drawing.Size(85, 21)
        Me.myMaskedTextBoxKontoDo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Zakres kont:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(245, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "-"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "brivefen_fkd_raport"
        ReportDataSource1.Value = Me.FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource
        ReportDataSource2.Name = "brivefen_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "brivefen_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "brivefen_fkd_naglowek"
        ReportDataSource4.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource5.Name = "brivefen_fkd_konta_syntetyczne"
        ReportDataSource5.Value = Me.FkwspolnekontasyntetyczneBindingSource
        ReportDataSource6.Name = "brivefen_fkd_dane_firmy"
        ReportDataSource6.Value = Me.FkwspolnedanefirmyBindingSource
        ReportDataSource7.Name = "brivefen_fkd_tekst"
        ReportDataSource7.Value = Me.ObiektyBindingSource
        ReportDataSource8.Name = "brivefen_fkd_waluty"
        ReportDataSource8.Value = Me.FkwspolnewalutyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Noty odsetkowe rozliczone.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 139)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 299)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.TabStop = False
        '
        'StatusStripNaglowek1
        '
        Me.StatusStripNaglowek1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripNaglowek1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripNaglowek1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripNaglowek1.Name = "StatusStripNaglowek1"
        Me.StatusStripNaglowek1.Size = New System.Drawing.Size(892, 25)
        Me.StatusStripNaglowek1.TabIndex = 2
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_naglowek_wydrukowTableAdapter
        '
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_konta_syntetyczneTableAdapter
        '
        Me.Fk_wspolne_konta_syntetyczneTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_dane_firmyTableAdapter
        '
        Me.Fk_wspolne_dane_firmyTableAdapter.ClearBeforeFill = True
        '
        'ObiektyTableAdapter
        '
        Me.ObiektyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter
        '
        Me.Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukNotyOdsetkoweRozliczone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukNotyOdsetkoweRozliczone"
        Me.ShowInTaskbar = False
        Me.Text = "Noty odsetkowe od transakcji rozliczonych"
        CType(Me.FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnekontasyntetyczneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedanefirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObiektyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FkwspolneokresyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myComboBoxMiesiacOd As VelveZo.myComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents myButtonPrzygotuj As VelveZo.myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents myMaskedTextBoxKontoDo As VelveZo.myMaskedTextBox
    Friend WithEvents myMaskedTextBoxKontoOd As VelveZo.myMaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents myComboBoxKontoSyntetyczne As VelveZo.myComboBox
    Friend WithEvents StatusStripNaglowek1 As VelveZo.StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents FkwspolnekontasyntetyczneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_konta_syntetyczneTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_konta_syntetyczneTableAdapter
    Friend WithEvents DataSetRozrachunki As VelveZo.DataSetRozrachunki
    Friend WithEvents FkwspolnedanefirmyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_dane_firmyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dane_firmyTableAdapter
    Friend WithEvents ObiektyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObiektyTableAdapter As VelveZo.DataSetWspolneTableAdapters.obiektyTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxWaluta As VelveZo.myComboBox
    Friend WithEvents FkwspolnewalutyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents FkwydruknotyodsetkoweodnaleznoscirozliczonychBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter
    Friend WithEvents myComboBoxMiesiacDo As VelveZo.myComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents FkwspolneokresyBindingSource1 As BindingSource
End Class
