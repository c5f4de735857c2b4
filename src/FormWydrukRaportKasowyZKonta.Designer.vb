<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukRaportKasowyZKonta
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
        Me.FkwydrukraportukasowegozkontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDzienniki = New VelveZo.DataSetDzienniki()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnekontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetKonta = New VelveZo.DataSetKonta()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MyDataTimePickerDataDo = New VelveZo.myDataTimePicker(Me.components)
        Me.MyDataTimePickerDataOd = New VelveZo.myDataTimePicker(Me.components)
        Me.MyComboBoxKonto = New VelveZo.myComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyComboBoxWaluta = New VelveZo.myComboBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.Fk_wydruk_raportu_kasowego_z_kontaTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.fk_wydruk_raportu_kasowego_z_kontaTableAdapter()
        Me.Fk_wspolne_kontaTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.FkwydrukraportukasowegozkontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FkwydrukraportukasowegozkontaBindingSource
        '
        Me.FkwydrukraportukasowegozkontaBindingSource.DataMember = "fk_wydruk_raportu_kasowego_z_konta"
        Me.FkwydrukraportukasowegozkontaBindingSource.DataSource = Me.DataSetDzienniki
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
        'FkwspolnekontaBindingSource
        '
        Me.FkwspolnekontaBindingSource.DataMember = "fk_wspolne_konta"
        Me.FkwspolnekontaBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetKonta
        '
        Me.DataSetKonta.DataSetName = "DataSetKonta"
        Me.DataSetKonta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 105)
        Me.Panel1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 15)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Okres do:"
        '
        'MyDataTimePickerDataDo
        '
        Me.MyDataTimePickerDataDo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerDataDo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerDataDo.Location = New System.Drawing.Point(105, 65)
        Me.MyDataTimePickerDataDo.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerDataDo.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerDataDo.Name = "MyDataTimePickerDataDo"
        Me.MyDataTimePickerDataDo.Size = New System.Drawing.Size(112, 21)
        Me.MyDataTimePickerDataDo.TabIndex = 2
        '
        'MyDataTimePickerDataOd
        '
        Me.MyDataTimePickerDataOd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyDataTimePickerDataOd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MyDataTimePickerDataOd.Location = New System.Drawing.Point(105, 39)
        Me.MyDataTimePickerDataOd.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerDataOd.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyDataTimePickerDataOd.Name = "MyDataTimePickerDataOd"
        Me.MyDataTimePickerDataOd.Size = New System.Drawing.Size(112, 21)
        Me.MyDataTimePickerDataOd.TabIndex = 1
        '
        'MyComboBoxKonto
        '
        Me.MyComboBoxKonto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxKonto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxKonto.DataSource = Me.FkwspolnekontaBindingSource
        Me.MyComboBoxKonto.DisplayMember = "v_nazwa_konta"
        Me.MyComboBoxKonto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxKonto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxKonto.FormattingEnabled = True
        Me.MyComboBoxKonto.Location = New System.Drawing.Point(105, 13)
        Me.MyComboBoxKonto.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxKonto.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxKonto.Name = "MyComboBoxKonto"
        Me.MyComboBoxKonto.Size = New System.Drawing.Size(362, 23)
        Me.MyComboBoxKonto.TabIndex = 0
        Me.MyComboBoxKonto.ValueMember = "id_konto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 46)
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
        Me.MyComboBoxWaluta.Location = New System.Drawing.Point(72, 43)
        Me.MyComboBoxWaluta.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWaluta.Name = "MyComboBoxWaluta"
        Me.MyComboBoxWaluta.Size = New System.Drawing.Size(70, 23)
        Me.MyComboBoxWaluta.TabIndex = 1
        Me.MyComboBoxWaluta.ValueMember = "id_waluta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Okres od:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Konto:"
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(72, 73)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(150, 23)
        Me.myButtonPrzygotuj.TabIndex = 2
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Miesiąc:"
        '
        'myComboBoxMiesiac
        '
        Me.myComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiac.FormattingEnabled = True
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(72, 16)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(150, 23)
        Me.myComboBoxMiesiac.TabIndex = 0
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "sigmapiw_fkd_raport"
        ReportDataSource1.Value = Me.FkwydrukraportukasowegozkontaBindingSource
        ReportDataSource2.Name = "sigmapiw_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "sigmapiw_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "sigmapiw_fkd_naglowek"
        ReportDataSource4.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource5.Name = "sigmapiw_fkd_waluty"
        ReportDataSource5.Value = Me.FkwspolnewalutyBindingSource
        ReportDataSource6.Name = "sigmapiw_fkd_konta"
        ReportDataSource6.Value = Me.FkwspolnekontaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Raport kasowy z konta.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 114)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 324)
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
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wydruk_raportu_kasowego_z_kontaTableAdapter
        '
        Me.Fk_wydruk_raportu_kasowego_z_kontaTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_kontaTableAdapter
        '
        Me.Fk_wspolne_kontaTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.myComboBoxMiesiac)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.myButtonPrzygotuj)
        Me.GroupBox1.Controls.Add(Me.MyComboBoxWaluta)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(648, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 102)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.MyComboBoxKonto)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.MyDataTimePickerDataDo)
        Me.GroupBox2.Controls.Add(Me.MyDataTimePickerDataOd)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(622, 102)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'FormWydrukRaportKasowyZKonta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukRaportKasowyZKonta"
        Me.ShowInTaskbar = False
        Me.Text = "Raport kasowy"
        CType(Me.FkwydrukraportukasowegozkontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnekontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKonta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents myComboBoxMiesiac As myComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents myButtonPrzygotuj As myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents DataSetKonta As DataSetKonta
    Friend WithEvents FkwspolneokresybilansoweBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents FkwspolnewalutyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents MyComboBoxWaluta As myComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents MyDataTimePickerDataDo As myDataTimePicker
    Friend WithEvents MyDataTimePickerDataOd As myDataTimePicker
    Friend WithEvents MyComboBoxKonto As myComboBox
    Friend WithEvents FkwspolnekontaBindingSource As BindingSource
    Friend WithEvents FkwydrukraportukasowegozkontaBindingSource As BindingSource
    Friend WithEvents DataSetDzienniki As DataSetDzienniki
    Friend WithEvents Fk_wydruk_raportu_kasowego_z_kontaTableAdapter As DataSetDziennikiTableAdapters.fk_wydruk_raportu_kasowego_z_kontaTableAdapter
    Friend WithEvents Fk_wspolne_kontaTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_kontaTableAdapter
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
End Class
