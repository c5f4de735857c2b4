<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormWydrukZestawienieDziennikow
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FkwydrukdziennikowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDzienniki = New VelveZo.DataSetDzienniki()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnetypydziennikowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.myMaskedTextBoxDziennik = New VelveZo.myMaskedTextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.myComboBoxTypDziennika = New VelveZo.myComboBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.myComboBoxTypWydruku = New VelveZo.myComboBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_typy_dziennikowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_typy_dziennikowTableAdapter()
        Me.Fk_wydruk_dziennikowTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.fk_wydruk_dziennikowTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.MyIntegerBoxNumer_dokumentu_od = New VelveZo.myIntegerBox(Me.components)
        Me.MyIntegerBoxNumer_dokumentu_do = New VelveZo.myIntegerBox(Me.components)
        CType(Me.FkwydrukdziennikowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnetypydziennikowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FkwydrukdziennikowBindingSource
        '
        Me.FkwydrukdziennikowBindingSource.DataMember = "fk_wydruk_dziennikow"
        Me.FkwydrukdziennikowBindingSource.DataSource = Me.DataSetDzienniki
        '
        'DataSetDzienniki
        '
        Me.DataSetDzienniki.DataSetName = "DataSetDzienniki"
        Me.DataSetDzienniki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'FkwspolnetypydziennikowBindingSource
        '
        Me.FkwspolnetypydziennikowBindingSource.DataMember = "fk_wspolne_typy_dziennikow"
        Me.FkwspolnetypydziennikowBindingSource.DataSource = Me.DataSetWspolne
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
        Me.Panel1.Controls.Add(Me.MyIntegerBoxNumer_dokumentu_do)
        Me.Panel1.Controls.Add(Me.MyIntegerBoxNumer_dokumentu_od)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.myMaskedTextBoxDziennik)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.myComboBoxTypDziennika)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.myComboBoxTypWydruku)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.myButtonPrzygotuj)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.myComboBoxMiesiac)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 110)
        Me.Panel1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Dziennik:"
        '
        'myMaskedTextBoxDziennik
        '
        Me.myMaskedTextBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.myMaskedTextBoxDziennik.Location = New System.Drawing.Point(115, 30)
        Me.myMaskedTextBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myMaskedTextBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.myMaskedTextBoxDziennik.Name = "myMaskedTextBoxDziennik"
        Me.myMaskedTextBoxDziennik.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.myMaskedTextBoxDziennik.Size = New System.Drawing.Size(93, 21)
        Me.myMaskedTextBoxDziennik.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Typ dziennika:"
        '
        'myComboBoxTypDziennika
        '
        Me.myComboBoxTypDziennika.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxTypDziennika.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxTypDziennika.DataSource = Me.FkwspolnetypydziennikowBindingSource
        Me.myComboBoxTypDziennika.DisplayMember = "nazwa_typu_dziennika"
        Me.myComboBoxTypDziennika.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxTypDziennika.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxTypDziennika.FormattingEnabled = True
        Me.myComboBoxTypDziennika.Location = New System.Drawing.Point(115, 1)
        Me.myComboBoxTypDziennika.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxTypDziennika.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxTypDziennika.Name = "myComboBoxTypDziennika"
        Me.myComboBoxTypDziennika.Size = New System.Drawing.Size(211, 23)
        Me.myComboBoxTypDziennika.TabIndex = 0
        Me.myComboBoxTypDziennika.ValueMember = "typ_dziennika"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(27, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Typ wydruku:"
        '
        'myComboBoxTypWydruku
        '
        Me.myComboBoxTypWydruku.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxTypWydruku.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxTypWydruku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxTypWydruku.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxTypWydruku.FormattingEnabled = True
        Me.myComboBoxTypWydruku.Items.AddRange(New Object() {"Analityczny", "Syntetyczny", "Podsumowania"})
        Me.myComboBoxTypWydruku.Location = New System.Drawing.Point(115, 84)
        Me.myComboBoxTypWydruku.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxTypWydruku.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxTypWydruku.Name = "myComboBoxTypWydruku"
        Me.myComboBoxTypWydruku.Size = New System.Drawing.Size(211, 23)
        Me.myComboBoxTypWydruku.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(214, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Zakres numerów:"
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(749, 79)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(128, 23)
        Me.myButtonPrzygotuj.TabIndex = 6
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(619, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Miesiąc:"
        '
        'myComboBoxMiesiac
        '
        Me.myComboBoxMiesiac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiac.FormattingEnabled = True
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(682, 6)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(195, 23)
        Me.myComboBoxMiesiac.TabIndex = 5
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "brivefen_fkd_raport"
        ReportDataSource1.Value = Me.FkwydrukdziennikowBindingSource
        ReportDataSource2.Name = "brivefen_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "brivefen_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "brivefen_fkd_naglowek"
        ReportDataSource4.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource5.Name = "brivefen_fkd_typy_dziennikow"
        ReportDataSource5.Value = Me.FkwspolnetypydziennikowBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Zestawienie dziennikow.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 119)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 319)
        Me.ReportViewer1.TabIndex = 1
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
        'Fk_wspolne_typy_dziennikowTableAdapter
        '
        Me.Fk_wspolne_typy_dziennikowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wydruk_dziennikowTableAdapter
        '
        Me.Fk_wydruk_dziennikowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_naglowek_wydrukowTableAdapter
        '
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.ClearBeforeFill = True
        '
        'MyIntegerBoxNumer_dokumentu_od
        '
        Me.MyIntegerBoxNumer_dokumentu_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyIntegerBoxNumer_dokumentu_od.Location = New System.Drawing.Point(115, 57)
        Me.MyIntegerBoxNumer_dokumentu_od.myAutoSelect = True
        Me.MyIntegerBoxNumer_dokumentu_od.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyIntegerBoxNumer_dokumentu_od.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyIntegerBoxNumer_dokumentu_od.myMaxLength = 9
        Me.MyIntegerBoxNumer_dokumentu_od.myValue = 0
        Me.MyIntegerBoxNumer_dokumentu_od.Name = "MyIntegerBoxNumer_dokumentu_od"
        Me.MyIntegerBoxNumer_dokumentu_od.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyIntegerBoxNumer_dokumentu_od.Size = New System.Drawing.Size(92, 21)
        Me.MyIntegerBoxNumer_dokumentu_od.TabIndex = 2
        Me.MyIntegerBoxNumer_dokumentu_od.Text = "0"
        Me.MyIntegerBoxNumer_dokumentu_od.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyIntegerBoxNumer_dokumentu_od.ValidatingType = GetType(Integer)
        '
        'MyIntegerBoxNumer_dokumentu_do
        '
        Me.MyIntegerBoxNumer_dokumentu_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyIntegerBoxNumer_dokumentu_do.Location = New System.Drawing.Point(231, 57)
        Me.MyIntegerBoxNumer_dokumentu_do.myAutoSelect = True
        Me.MyIntegerBoxNumer_dokumentu_do.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyIntegerBoxNumer_dokumentu_do.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyIntegerBoxNumer_dokumentu_do.myMaxLength = 9
        Me.MyIntegerBoxNumer_dokumentu_do.myValue = 999999999
        Me.MyIntegerBoxNumer_dokumentu_do.Name = "MyIntegerBoxNumer_dokumentu_do"
        Me.MyIntegerBoxNumer_dokumentu_do.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyIntegerBoxNumer_dokumentu_do.Size = New System.Drawing.Size(92, 21)
        Me.MyIntegerBoxNumer_dokumentu_do.TabIndex = 3
        Me.MyIntegerBoxNumer_dokumentu_do.Text = "999999999"
        Me.MyIntegerBoxNumer_dokumentu_do.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyIntegerBoxNumer_dokumentu_do.ValidatingType = GetType(Integer)
        '
        'FormWydrukZestawienieDziennikow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukZestawienieDziennikow"
        Me.ShowInTaskbar = False
        Me.Text = "Zestawienie dzienników"
        CType(Me.FkwydrukdziennikowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnetypydziennikowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents myComboBoxMiesiac As myComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents myButtonPrzygotuj As myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents myComboBoxTypWydruku As myComboBox
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents myMaskedTextBoxDziennik As myMaskedTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents myComboBoxTypDziennika As myComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolnetypydziennikowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_typy_dziennikowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_typy_dziennikowTableAdapter
    Friend WithEvents DataSetDzienniki As DataSetDzienniki
    Friend WithEvents FkwydrukdziennikowBindingSource As BindingSource
    Friend WithEvents Fk_wydruk_dziennikowTableAdapter As DataSetDziennikiTableAdapters.fk_wydruk_dziennikowTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents MyIntegerBoxNumer_dokumentu_od As myIntegerBox
    Friend WithEvents MyIntegerBoxNumer_dokumentu_do As myIntegerBox
End Class
