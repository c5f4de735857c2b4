<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanie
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
        Me.ButtonZapisz_dekret = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxMiesiac = New System.Windows.Forms.ComboBox()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.ComboBoxDziennik = New System.Windows.Forms.ComboBox()
        Me.FkwspolnedziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxDekret = New System.Windows.Forms.ComboBox()
        Me.FkdekretowaniewykazdekretowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePickerData_od = New System.Windows.Forms.DateTimePicker()
        Me.ButtonPrzygotuj_dekret = New System.Windows.Forms.Button()
        Me.DateTimePickerData_do = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_dekretowanie_wykaz_dekretowTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_dekretowTableAdapter()
        Me.Fk_dekretowanie_buforTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter()
        Me.Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        CType(Me.FkdekretowaniebuforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewykazbrakujacychkontBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDekrety.SuspendLayout()
        Me.TabPageBrakujaceKonta.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkdekretowaniewykazdekretowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControl1.Location = New System.Drawing.Point(3, 114)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(886, 324)
        Me.TabControl1.TabIndex = 8
        '
        'TabPageDekrety
        '
        Me.TabPageDekrety.Controls.Add(Me.ReportViewerPolecenieKsiegowania)
        Me.TabPageDekrety.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDekrety.Name = "TabPageDekrety"
        Me.TabPageDekrety.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDekrety.Size = New System.Drawing.Size(878, 296)
        Me.TabPageDekrety.TabIndex = 0
        Me.TabPageDekrety.Text = "Polecenie księgowania"
        Me.TabPageDekrety.UseVisualStyleBackColor = True
        '
        'ReportViewerPolecenieKsiegowania
        '
        Me.ReportViewerPolecenieKsiegowania.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewerPolecenieKsiegowania.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "sigmapiw_fkd"
        ReportDataSource1.Value = Me.FkdekretowaniebuforBindingSource
        Me.ReportViewerPolecenieKsiegowania.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerPolecenieKsiegowania.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Polecenie Ksiegowania.rdlc"
        Me.ReportViewerPolecenieKsiegowania.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerPolecenieKsiegowania.Name = "ReportViewerPolecenieKsiegowania"
        Me.ReportViewerPolecenieKsiegowania.Size = New System.Drawing.Size(872, 290)
        Me.ReportViewerPolecenieKsiegowania.TabIndex = 0
        Me.ReportViewerPolecenieKsiegowania.TabStop = False
        '
        'TabPageBrakujaceKonta
        '
        Me.TabPageBrakujaceKonta.Controls.Add(Me.ReportViewerBrakujaceKonta)
        Me.TabPageBrakujaceKonta.Location = New System.Drawing.Point(4, 24)
        Me.TabPageBrakujaceKonta.Name = "TabPageBrakujaceKonta"
        Me.TabPageBrakujaceKonta.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBrakujaceKonta.Size = New System.Drawing.Size(878, 296)
        Me.TabPageBrakujaceKonta.TabIndex = 1
        Me.TabPageBrakujaceKonta.UseVisualStyleBackColor = True
        '
        'ReportViewerBrakujaceKonta
        '
        Me.ReportViewerBrakujaceKonta.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "sigmapiw_fkd"
        ReportDataSource2.Value = Me.FkdekretowaniewykazbrakujacychkontBindingSource
        Me.ReportViewerBrakujaceKonta.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerBrakujaceKonta.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Brakujace Konta.rdlc"
        Me.ReportViewerBrakujaceKonta.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerBrakujaceKonta.Name = "ReportViewerBrakujaceKonta"
        Me.ReportViewerBrakujaceKonta.Size = New System.Drawing.Size(872, 290)
        Me.ReportViewerBrakujaceKonta.TabIndex = 0
        Me.ReportViewerBrakujaceKonta.TabStop = False
        Me.ReportViewerBrakujaceKonta.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 105)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ButtonZapisz_dekret)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBoxMiesiac)
        Me.GroupBox1.Controls.Add(Me.ComboBoxDziennik)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(558, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'ButtonZapisz_dekret
        '
        Me.ButtonZapisz_dekret.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonZapisz_dekret.Enabled = False
        Me.ButtonZapisz_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZapisz_dekret.Location = New System.Drawing.Point(89, 69)
        Me.ButtonZapisz_dekret.Name = "ButtonZapisz_dekret"
        Me.ButtonZapisz_dekret.Size = New System.Drawing.Size(217, 23)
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
        'ComboBoxMiesiac
        '
        Me.ComboBoxMiesiac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.ComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.ComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxMiesiac.FormattingEnabled = True
        Me.ComboBoxMiesiac.Location = New System.Drawing.Point(89, 13)
        Me.ComboBoxMiesiac.Name = "ComboBoxMiesiac"
        Me.ComboBoxMiesiac.Size = New System.Drawing.Size(217, 23)
        Me.ComboBoxMiesiac.TabIndex = 0
        Me.ComboBoxMiesiac.ValueMember = "id_okres"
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
        'ComboBoxDziennik
        '
        Me.ComboBoxDziennik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxDziennik.DataSource = Me.FkwspolnedziennikiBindingSource
        Me.ComboBoxDziennik.DisplayMember = "v_nazwa_dziennika"
        Me.ComboBoxDziennik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDziennik.Enabled = False
        Me.ComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxDziennik.FormattingEnabled = True
        Me.ComboBoxDziennik.Location = New System.Drawing.Point(89, 42)
        Me.ComboBoxDziennik.Name = "ComboBoxDziennik"
        Me.ComboBoxDziennik.Size = New System.Drawing.Size(217, 23)
        Me.ComboBoxDziennik.TabIndex = 1
        Me.ComboBoxDziennik.ValueMember = "id_dziennik"
        '
        'FkwspolnedziennikiBindingSource
        '
        Me.FkwspolnedziennikiBindingSource.DataMember = "fk_wspolne_dzienniki"
        Me.FkwspolnedziennikiBindingSource.DataSource = Me.DataSetWspolne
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
        Me.GroupBox2.Controls.Add(Me.ComboBoxDekret)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DateTimePickerData_od)
        Me.GroupBox2.Controls.Add(Me.ButtonPrzygotuj_dekret)
        Me.GroupBox2.Controls.Add(Me.DateTimePickerData_do)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(531, 100)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'ComboBoxDekret
        '
        Me.ComboBoxDekret.DataSource = Me.FkdekretowaniewykazdekretowBindingSource
        Me.ComboBoxDekret.DisplayMember = "tytul"
        Me.ComboBoxDekret.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBoxDekret.FormattingEnabled = True
        Me.ComboBoxDekret.Location = New System.Drawing.Point(83, 13)
        Me.ComboBoxDekret.Name = "ComboBoxDekret"
        Me.ComboBoxDekret.Size = New System.Drawing.Size(400, 23)
        Me.ComboBoxDekret.TabIndex = 0
        Me.ComboBoxDekret.ValueMember = "nazwa"
        '
        'FkdekretowaniewykazdekretowBindingSource
        '
        Me.FkdekretowaniewykazdekretowBindingSource.DataMember = "fk_dekretowanie_wykaz_dekretow"
        Me.FkdekretowaniewykazdekretowBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dekret :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(185, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "-"
        '
        'DateTimePickerData_od
        '
        Me.DateTimePickerData_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateTimePickerData_od.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerData_od.Location = New System.Drawing.Point(83, 42)
        Me.DateTimePickerData_od.Name = "DateTimePickerData_od"
        Me.DateTimePickerData_od.Size = New System.Drawing.Size(96, 21)
        Me.DateTimePickerData_od.TabIndex = 1
        Me.DateTimePickerData_od.Value = New Date(2008, 6, 1, 0, 0, 0, 0)
        '
        'ButtonPrzygotuj_dekret
        '
        Me.ButtonPrzygotuj_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPrzygotuj_dekret.Location = New System.Drawing.Point(83, 69)
        Me.ButtonPrzygotuj_dekret.Name = "ButtonPrzygotuj_dekret"
        Me.ButtonPrzygotuj_dekret.Size = New System.Drawing.Size(217, 23)
        Me.ButtonPrzygotuj_dekret.TabIndex = 3
        Me.ButtonPrzygotuj_dekret.Text = "Przygotuj dekret"
        Me.ButtonPrzygotuj_dekret.UseVisualStyleBackColor = True
        '
        'DateTimePickerData_do
        '
        Me.DateTimePickerData_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateTimePickerData_do.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerData_do.Location = New System.Drawing.Point(202, 42)
        Me.DateTimePickerData_do.Name = "DateTimePickerData_do"
        Me.DateTimePickerData_do.Size = New System.Drawing.Size(98, 21)
        Me.DateTimePickerData_do.TabIndex = 2
        Me.DateTimePickerData_do.Value = New Date(2008, 6, 30, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(29, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Okres :"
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
        'Fk_dekretowanie_wykaz_dekretowTableAdapter
        '
        Me.Fk_dekretowanie_wykaz_dekretowTableAdapter.ClearBeforeFill = True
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
        'FormDekretowanie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormDekretowanie"
        Me.Text = "Automatyczne dekretowanie"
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
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkdekretowaniewykazdekretowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReportViewerPolecenieKsiegowania As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ComboBoxDekret As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerData_do As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerData_od As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents StatusStripNaglowek1 As VelveZo.StatusStripNaglowek
    Friend WithEvents ButtonPrzygotuj_dekret As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FkdekretowaniewykazdekretowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_dekretowTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_dekretowTableAdapter
    Friend WithEvents FkdekretowaniebuforBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_buforTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter
    Friend WithEvents ButtonZapisz_dekret As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDekrety As System.Windows.Forms.TabPage
    Friend WithEvents TabPageBrakujaceKonta As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewerBrakujaceKonta As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FkdekretowaniewykazbrakujacychkontBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter
    Friend WithEvents ComboBoxMiesiac As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDziennik As System.Windows.Forms.ComboBox
    Friend WithEvents FkwspolnedziennikiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents Fk_wspolne_dziennikiTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
