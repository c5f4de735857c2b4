<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormWydrukZestawienieHistoriiObrotow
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
        Me.FkwydrukhistoriaobrotowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDzienniki = New VelveZo.DataSetDzienniki()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MyComboBoxMiesiacDo = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyComboBoxWaluta = New VelveZo.myComboBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.myMaskedTextBoxKontoDo = New VelveZo.myMaskedTextBox(Me.components)
        Me.myMaskedTextBoxKontoOd = New VelveZo.myMaskedTextBox(Me.components)
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiacOd = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.Fk_wydruk_historia_obrotowTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.fk_wydruk_historia_obrotowTableAdapter()
        CType(Me.FkwydrukhistoriaobrotowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FkwspolneokresyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FkwydrukhistoriaobrotowBindingSource
        '
        Me.FkwydrukhistoriaobrotowBindingSource.DataMember = "fk_wydruk_historia_obrotow"
        Me.FkwydrukhistoriaobrotowBindingSource.DataSource = Me.DataSetDzienniki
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
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.MyComboBoxMiesiacDo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MyComboBoxWaluta)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.myMaskedTextBoxKontoDo)
        Me.Panel1.Controls.Add(Me.myMaskedTextBoxKontoOd)
        Me.Panel1.Controls.Add(Me.myButtonPrzygotuj)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.myComboBoxMiesiacOd)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 80)
        Me.Panel1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(672, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Miesiąc do:"
        '
        'MyComboBoxMiesiacDo
        '
        Me.MyComboBoxMiesiacDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyComboBoxMiesiacDo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxMiesiacDo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxMiesiacDo.DataSource = Me.FkwspolneokresyBindingSource1
        Me.MyComboBoxMiesiacDo.DisplayMember = "v_nazwa_okresu"
        Me.MyComboBoxMiesiacDo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxMiesiacDo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxMiesiacDo.FormattingEnabled = True
        Me.MyComboBoxMiesiacDo.Location = New System.Drawing.Point(749, 28)
        Me.MyComboBoxMiesiacDo.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxMiesiacDo.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxMiesiacDo.Name = "MyComboBoxMiesiacDo"
        Me.MyComboBoxMiesiacDo.Size = New System.Drawing.Size(128, 23)
        Me.MyComboBoxMiesiacDo.TabIndex = 25
        Me.MyComboBoxMiesiacDo.ValueMember = "id_okres"
        '
        'FkwspolneokresyBindingSource1
        '
        Me.FkwspolneokresyBindingSource1.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource1.DataSource = Me.DataSetWspolne
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Waluta:"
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
        Me.MyComboBoxWaluta.Location = New System.Drawing.Point(106, 28)
        Me.MyComboBoxWaluta.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.Name = "MyComboBoxWaluta"
        Me.MyComboBoxWaluta.Size = New System.Drawing.Size(76, 23)
        Me.MyComboBoxWaluta.TabIndex = 6
        Me.MyComboBoxWaluta.ValueMember = "id_waluta"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(188, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Zakres kont:"
        '
        'myMaskedTextBoxKontoDo
        '
        Me.myMaskedTextBoxKontoDo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myMaskedTextBoxKontoDo.Location = New System.Drawing.Point(205, 1)
        Me.myMaskedTextBoxKontoDo.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myMaskedTextBoxKontoDo.myColorLeave = System.Drawing.SystemColors.Window
        Me.myMaskedTextBoxKontoDo.Name = "myMaskedTextBoxKontoDo"
        Me.myMaskedTextBoxKontoDo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.myMaskedTextBoxKontoDo.Size = New System.Drawing.Size(77, 21)
        Me.myMaskedTextBoxKontoDo.TabIndex = 1
        '
        'myMaskedTextBoxKontoOd
        '
        Me.myMaskedTextBoxKontoOd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myMaskedTextBoxKontoOd.Location = New System.Drawing.Point(106, 1)
        Me.myMaskedTextBoxKontoOd.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myMaskedTextBoxKontoOd.myColorLeave = System.Drawing.SystemColors.Window
        Me.myMaskedTextBoxKontoOd.Name = "myMaskedTextBoxKontoOd"
        Me.myMaskedTextBoxKontoOd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.myMaskedTextBoxKontoOd.Size = New System.Drawing.Size(76, 21)
        Me.myMaskedTextBoxKontoOd.TabIndex = 0
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(749, 55)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(128, 23)
        Me.myButtonPrzygotuj.TabIndex = 9
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(672, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Miesiąc od:"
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
        Me.myComboBoxMiesiacOd.Location = New System.Drawing.Point(749, 1)
        Me.myComboBoxMiesiacOd.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiacOd.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiacOd.Name = "myComboBoxMiesiacOd"
        Me.myComboBoxMiesiacOd.Size = New System.Drawing.Size(128, 23)
        Me.myComboBoxMiesiacOd.TabIndex = 8
        Me.myComboBoxMiesiacOd.ValueMember = "id_okres"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "brivefen_fkd_raport"
        ReportDataSource1.Value = Me.FkwydrukhistoriaobrotowBindingSource
        ReportDataSource2.Name = "brivefen_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "brivefen_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "brivefen_fkd_naglowek"
        ReportDataSource4.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource5.Name = "brivefen_fkd_waluty"
        ReportDataSource5.Value = Me.FkwspolnewalutyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Historia obrotow na kontach.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 89)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 349)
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
        'Fk_wspolne_naglowek_wydrukowTableAdapter
        '
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wydruk_historia_obrotowTableAdapter
        '
        Me.Fk_wydruk_historia_obrotowTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukZestawienieHistoriiObrotow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukZestawienieHistoriiObrotow"
        Me.ShowInTaskbar = False
        Me.Text = "Zestawienie historii obrotów na kontach"
        CType(Me.FkwydrukhistoriaobrotowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FkwspolneokresyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Friend WithEvents myComboBoxMiesiacOd As myComboBox
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents myButtonPrzygotuj As myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents myMaskedTextBoxKontoDo As myMaskedTextBox
    Friend WithEvents myMaskedTextBoxKontoOd As myMaskedTextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents FkwspolnewalutyBindingSource As Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents MyComboBoxWaluta As myComboBox
    Friend WithEvents FkwydrukhistoriaobrotowBindingSource As Windows.Forms.BindingSource
    Friend WithEvents DataSetDzienniki As DataSetDzienniki
    Friend WithEvents Fk_wydruk_historia_obrotowTableAdapter As DataSetDziennikiTableAdapters.fk_wydruk_historia_obrotowTableAdapter
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents MyComboBoxMiesiacDo As myComboBox
    Friend WithEvents FkwspolneokresyBindingSource1 As Windows.Forms.BindingSource
End Class
