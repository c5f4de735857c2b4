<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukSprawozdaniePit5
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
        Me.Fksprawozdaniafunkcjapit52009BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetSprawozdania = New VelveZo.DataSetSprawozdania()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnedanefirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MyDecimalBox_Ulga = New VelveZo.myDecimalBox(Me.components)
        Me.Label_Ulga = New System.Windows.Forms.Label()
        Me.MyDecimalBox_Prog = New VelveZo.myDecimalBox(Me.components)
        Me.Label_Prog = New System.Windows.Forms.Label()
        Me.Label_Procent2 = New System.Windows.Forms.Label()
        Me.Label_Procent1 = New System.Windows.Forms.Label()
        Me.MyDecimalBox_Stawka2 = New VelveZo.myDecimalBox(Me.components)
        Me.Label_Stawka2 = New System.Windows.Forms.Label()
        Me.MyDecimalBox_Stawka1 = New VelveZo.myDecimalBox(Me.components)
        Me.Label_Stawka1 = New System.Windows.Forms.Label()
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_dane_firmyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dane_firmyTableAdapter()
        Me.Fk_sprawozdania_funkcja_pit5_2009TableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_pit5_2009TableAdapter()
        CType(Me.Fksprawozdaniafunkcjapit52009BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedanefirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fksprawozdaniafunkcjapit52009BindingSource
        '
        Me.Fksprawozdaniafunkcjapit52009BindingSource.DataMember = "fk_sprawozdania_funkcja_pit5_2009"
        Me.Fksprawozdaniafunkcjapit52009BindingSource.DataSource = Me.DataSetSprawozdania
        '
        'DataSetSprawozdania
        '
        Me.DataSetSprawozdania.DataSetName = "DataSetSprawozdania"
        Me.DataSetSprawozdania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'FkwspolnedanefirmyBindingSource
        '
        Me.FkwspolnedanefirmyBindingSource.DataMember = "fk_wspolne_dane_firmy"
        Me.FkwspolnedanefirmyBindingSource.DataSource = Me.DataSetWspolne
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
        Me.Panel1.Controls.Add(Me.MyDecimalBox_Ulga)
        Me.Panel1.Controls.Add(Me.Label_Ulga)
        Me.Panel1.Controls.Add(Me.MyDecimalBox_Prog)
        Me.Panel1.Controls.Add(Me.Label_Prog)
        Me.Panel1.Controls.Add(Me.Label_Procent2)
        Me.Panel1.Controls.Add(Me.Label_Procent1)
        Me.Panel1.Controls.Add(Me.MyDecimalBox_Stawka2)
        Me.Panel1.Controls.Add(Me.Label_Stawka2)
        Me.Panel1.Controls.Add(Me.MyDecimalBox_Stawka1)
        Me.Panel1.Controls.Add(Me.Label_Stawka1)
        Me.Panel1.Controls.Add(Me.myButtonPrzygotuj)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.myComboBoxMiesiac)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 60)
        Me.Panel1.TabIndex = 1
        '
        'MyDecimalBox_Ulga
        '
        Me.MyDecimalBox_Ulga.BackColor = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Ulga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MyDecimalBox_Ulga.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBox_Ulga.Location = New System.Drawing.Point(375, 31)
        Me.MyDecimalBox_Ulga.myAutoSelect = False
        Me.MyDecimalBox_Ulga.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Ulga.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Ulga.myMaxLength = 12
        Me.MyDecimalBox_Ulga.myMaxLengthDecimal = 2
        Me.MyDecimalBox_Ulga.myValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyDecimalBox_Ulga.Name = "MyDecimalBox_Ulga"
        Me.MyDecimalBox_Ulga.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBox_Ulga.ReadOnly = True
        Me.MyDecimalBox_Ulga.Size = New System.Drawing.Size(103, 21)
        Me.MyDecimalBox_Ulga.TabIndex = 21
        Me.MyDecimalBox_Ulga.TabStop = False
        Me.MyDecimalBox_Ulga.Text = "0"
        Me.MyDecimalBox_Ulga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBox_Ulga.ValidatingType = GetType(Decimal)
        Me.MyDecimalBox_Ulga.Visible = False
        '
        'Label_Ulga
        '
        Me.Label_Ulga.AutoSize = True
        Me.Label_Ulga.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Ulga.Location = New System.Drawing.Point(265, 31)
        Me.Label_Ulga.Name = "Label_Ulga"
        Me.Label_Ulga.Size = New System.Drawing.Size(104, 15)
        Me.Label_Ulga.TabIndex = 20
        Me.Label_Ulga.Text = "Ulga podatkowa :"
        Me.Label_Ulga.Visible = False
        '
        'MyDecimalBox_Prog
        '
        Me.MyDecimalBox_Prog.BackColor = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Prog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MyDecimalBox_Prog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBox_Prog.Location = New System.Drawing.Point(375, 5)
        Me.MyDecimalBox_Prog.myAutoSelect = False
        Me.MyDecimalBox_Prog.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Prog.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Prog.myMaxLength = 12
        Me.MyDecimalBox_Prog.myMaxLengthDecimal = 2
        Me.MyDecimalBox_Prog.myValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyDecimalBox_Prog.Name = "MyDecimalBox_Prog"
        Me.MyDecimalBox_Prog.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBox_Prog.ReadOnly = True
        Me.MyDecimalBox_Prog.Size = New System.Drawing.Size(103, 21)
        Me.MyDecimalBox_Prog.TabIndex = 19
        Me.MyDecimalBox_Prog.TabStop = False
        Me.MyDecimalBox_Prog.Text = "0"
        Me.MyDecimalBox_Prog.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBox_Prog.ValidatingType = GetType(Decimal)
        Me.MyDecimalBox_Prog.Visible = False
        '
        'Label_Prog
        '
        Me.Label_Prog.AutoSize = True
        Me.Label_Prog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Prog.Location = New System.Drawing.Point(265, 8)
        Me.Label_Prog.Name = "Label_Prog"
        Me.Label_Prog.Size = New System.Drawing.Size(105, 15)
        Me.Label_Prog.TabIndex = 18
        Me.Label_Prog.Text = "Próg podatkowy :"
        Me.Label_Prog.Visible = False
        '
        'Label_Procent2
        '
        Me.Label_Procent2.AutoSize = True
        Me.Label_Procent2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Procent2.Location = New System.Drawing.Point(208, 34)
        Me.Label_Procent2.Name = "Label_Procent2"
        Me.Label_Procent2.Size = New System.Drawing.Size(16, 15)
        Me.Label_Procent2.TabIndex = 17
        Me.Label_Procent2.Text = "%"
        Me.Label_Procent2.Visible = False
        '
        'Label_Procent1
        '
        Me.Label_Procent1.AutoSize = True
        Me.Label_Procent1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Procent1.Location = New System.Drawing.Point(208, 8)
        Me.Label_Procent1.Name = "Label_Procent1"
        Me.Label_Procent1.Size = New System.Drawing.Size(16, 15)
        Me.Label_Procent1.TabIndex = 16
        Me.Label_Procent1.Text = "%"
        Me.Label_Procent1.Visible = False
        '
        'MyDecimalBox_Stawka2
        '
        Me.MyDecimalBox_Stawka2.BackColor = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Stawka2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MyDecimalBox_Stawka2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBox_Stawka2.Location = New System.Drawing.Point(147, 31)
        Me.MyDecimalBox_Stawka2.myAutoSelect = False
        Me.MyDecimalBox_Stawka2.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Stawka2.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Stawka2.myMaxLength = 6
        Me.MyDecimalBox_Stawka2.myMaxLengthDecimal = 0
        Me.MyDecimalBox_Stawka2.myValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyDecimalBox_Stawka2.Name = "MyDecimalBox_Stawka2"
        Me.MyDecimalBox_Stawka2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBox_Stawka2.ReadOnly = True
        Me.MyDecimalBox_Stawka2.Size = New System.Drawing.Size(55, 21)
        Me.MyDecimalBox_Stawka2.TabIndex = 15
        Me.MyDecimalBox_Stawka2.TabStop = False
        Me.MyDecimalBox_Stawka2.Text = "0"
        Me.MyDecimalBox_Stawka2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBox_Stawka2.ValidatingType = GetType(Decimal)
        Me.MyDecimalBox_Stawka2.Visible = False
        '
        'Label_Stawka2
        '
        Me.Label_Stawka2.AutoSize = True
        Me.Label_Stawka2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Stawka2.Location = New System.Drawing.Point(9, 34)
        Me.Label_Stawka2.Name = "Label_Stawka2"
        Me.Label_Stawka2.Size = New System.Drawing.Size(132, 15)
        Me.Label_Stawka2.TabIndex = 14
        Me.Label_Stawka2.Text = "Stawka podatkowa 2 :"
        Me.Label_Stawka2.Visible = False
        '
        'MyDecimalBox_Stawka1
        '
        Me.MyDecimalBox_Stawka1.BackColor = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Stawka1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MyDecimalBox_Stawka1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDecimalBox_Stawka1.Location = New System.Drawing.Point(147, 5)
        Me.MyDecimalBox_Stawka1.myAutoSelect = False
        Me.MyDecimalBox_Stawka1.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Stawka1.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDecimalBox_Stawka1.myMaxLength = 6
        Me.MyDecimalBox_Stawka1.myMaxLengthDecimal = 0
        Me.MyDecimalBox_Stawka1.myValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyDecimalBox_Stawka1.Name = "MyDecimalBox_Stawka1"
        Me.MyDecimalBox_Stawka1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyDecimalBox_Stawka1.ReadOnly = True
        Me.MyDecimalBox_Stawka1.Size = New System.Drawing.Size(55, 21)
        Me.MyDecimalBox_Stawka1.TabIndex = 13
        Me.MyDecimalBox_Stawka1.TabStop = False
        Me.MyDecimalBox_Stawka1.Text = "0"
        Me.MyDecimalBox_Stawka1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyDecimalBox_Stawka1.ValidatingType = GetType(Decimal)
        Me.MyDecimalBox_Stawka1.Visible = False
        '
        'Label_Stawka1
        '
        Me.Label_Stawka1.AutoSize = True
        Me.Label_Stawka1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Stawka1.Location = New System.Drawing.Point(9, 8)
        Me.Label_Stawka1.Name = "Label_Stawka1"
        Me.Label_Stawka1.Size = New System.Drawing.Size(132, 15)
        Me.Label_Stawka1.TabIndex = 12
        Me.Label_Stawka1.Text = "Stawka podatkowa 1 :"
        Me.Label_Stawka1.Visible = False
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(749, 34)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(128, 23)
        Me.myButtonPrzygotuj.TabIndex = 4
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(622, 8)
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
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(682, 5)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(195, 23)
        Me.myComboBoxMiesiac.TabIndex = 3
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "brivefen_fkd_raport"
        ReportDataSource1.Value = Me.Fksprawozdaniafunkcjapit52009BindingSource
        ReportDataSource2.Name = "brivefen_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "brivefen_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "brivefen_fkd_firma"
        ReportDataSource4.Value = Me.FkwspolnedanefirmyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Deklaracja PIT-5 (2009).rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 69)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 369)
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
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_dane_firmyTableAdapter
        '
        Me.Fk_wspolne_dane_firmyTableAdapter.ClearBeforeFill = True
        '
        'Fk_sprawozdania_funkcja_pit5_2009TableAdapter
        '
        Me.Fk_sprawozdania_funkcja_pit5_2009TableAdapter.ClearBeforeFill = True
        '
        'FormWydrukSprawozdaniePit5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukSprawozdaniePit5"
        Me.ShowInTaskbar = False
        Me.Text = "PIT-5"
        CType(Me.Fksprawozdaniafunkcjapit52009BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedanefirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myComboBoxMiesiac As VelveZo.myComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents myButtonPrzygotuj As VelveZo.myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents StatusStripNaglowek1 As VelveZo.StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnedanefirmyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_dane_firmyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dane_firmyTableAdapter
    Friend WithEvents DataSetSprawozdania As VelveZo.DataSetSprawozdania
    Friend WithEvents Fksprawozdaniafunkcjapit52009BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_sprawozdania_funkcja_pit5_2009TableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_pit5_2009TableAdapter
    Friend WithEvents MyDecimalBox_Stawka1 As VelveZo.myDecimalBox
    Friend WithEvents Label_Stawka1 As System.Windows.Forms.Label
    Friend WithEvents MyDecimalBox_Ulga As VelveZo.myDecimalBox
    Friend WithEvents Label_Ulga As System.Windows.Forms.Label
    Friend WithEvents MyDecimalBox_Prog As VelveZo.myDecimalBox
    Friend WithEvents Label_Prog As System.Windows.Forms.Label
    Friend WithEvents Label_Procent2 As System.Windows.Forms.Label
    Friend WithEvents Label_Procent1 As System.Windows.Forms.Label
    Friend WithEvents MyDecimalBox_Stawka2 As VelveZo.myDecimalBox
    Friend WithEvents Label_Stawka2 As System.Windows.Forms.Label
End Class
