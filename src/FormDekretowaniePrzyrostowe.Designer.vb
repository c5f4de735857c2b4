<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormDekretowaniePrzyrostowe
    Inherits System.Windows.Forms.Form

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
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

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FkdekretowaniebuforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowaniePolecenieKsiegowania = New VelveZo.DataSetDekretowanie()
        Me.FkdekretowaniewykazbrakujacychkontBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkdekretowaniebuforBindingSourceDekretyDoDodania = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanieDekretyDoDodania = New VelveZo.DataSetDekretowanie()
        Me.FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanieDekretyDoZmodyfikowania = New VelveZo.DataSetDekretowanie()
        Me.FkdekretowaniebuforBindingSourceDekretyDoSkasowania = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanieDekretyDoSkasowania = New VelveZo.DataSetDekretowanie()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageDekrety = New System.Windows.Forms.TabPage()
        Me.ReportViewerPolecenieKsiegowania = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageBrakujaceKonta = New System.Windows.Forms.TabPage()
        Me.ReportViewerBrakujaceKonta = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageDekretyDoDodania = New System.Windows.Forms.TabPage()
        Me.ReportViewerDekretyDoDodania = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageDekretyDoZmodyfikowania = New System.Windows.Forms.TabPage()
        Me.ReportViewerDekretyDoZmodyfikowania = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageDekretyDoSkasowania = New System.Windows.Forms.TabPage()
        Me.ReportViewerDekretyDoSkasowania = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.myButtonZapisz_dekret = New VelveZo.myButton(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.myComboBoxDziennik = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnedziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.myComboBoxDekret = New VelveZo.myComboBox(Me.components)
        Me.FkdekretowaniewykazdekretowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.myDateTimePickerData_od = New VelveZo.myDataTimePicker(Me.components)
        Me.myButtonPrzygotuj_dekret = New VelveZo.myButton(Me.components)
        Me.myDateTimePickerData_do = New VelveZo.myDataTimePicker(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_dekretowanie_wykaz_dekretowTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_dekretowTableAdapter()
        Me.Fk_dekretowanie_buforTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter()
        Me.Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_dziennikiTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter()
        CType(Me.FkdekretowaniebuforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowaniePolecenieKsiegowania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewykazbrakujacychkontBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniebuforBindingSourceDekretyDoDodania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanieDekretyDoDodania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanieDekretyDoZmodyfikowania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniebuforBindingSourceDekretyDoSkasowania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanieDekretyDoSkasowania, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDekrety.SuspendLayout()
        Me.TabPageBrakujaceKonta.SuspendLayout()
        Me.TabPageDekretyDoDodania.SuspendLayout()
        Me.TabPageDekretyDoZmodyfikowania.SuspendLayout()
        Me.TabPageDekretyDoSkasowania.SuspendLayout()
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
        Me.FkdekretowaniebuforBindingSource.DataSource = Me.DataSetDekretowaniePolecenieKsiegowania
        '
        'DataSetDekretowaniePolecenieKsiegowania
        '
        Me.DataSetDekretowaniePolecenieKsiegowania.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowaniePolecenieKsiegowania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkdekretowaniewykazbrakujacychkontBindingSource
        '
        Me.FkdekretowaniewykazbrakujacychkontBindingSource.DataMember = "fk_dekretowanie_wykaz_brakujacych_kont"
        Me.FkdekretowaniewykazbrakujacychkontBindingSource.DataSource = Me.DataSetDekretowaniePolecenieKsiegowania
        '
        'FkdekretowaniebuforBindingSourceDekretyDoDodania
        '
        Me.FkdekretowaniebuforBindingSourceDekretyDoDodania.DataMember = "fk_dekretowanie_bufor"
        Me.FkdekretowaniebuforBindingSourceDekretyDoDodania.DataSource = Me.DataSetDekretowanieDekretyDoDodania
        '
        'DataSetDekretowanieDekretyDoDodania
        '
        Me.DataSetDekretowanieDekretyDoDodania.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanieDekretyDoDodania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania
        '
        Me.FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania.DataMember = "fk_dekretowanie_bufor"
        Me.FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania.DataSource = Me.DataSetDekretowanieDekretyDoZmodyfikowania
        '
        'DataSetDekretowanieDekretyDoZmodyfikowania
        '
        Me.DataSetDekretowanieDekretyDoZmodyfikowania.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanieDekretyDoZmodyfikowania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkdekretowaniebuforBindingSourceDekretyDoSkasowania
        '
        Me.FkdekretowaniebuforBindingSourceDekretyDoSkasowania.DataMember = "fk_dekretowanie_bufor"
        Me.FkdekretowaniebuforBindingSourceDekretyDoSkasowania.DataSource = Me.DataSetDekretowanieDekretyDoSkasowania
        '
        'DataSetDekretowanieDekretyDoSkasowania
        '
        Me.DataSetDekretowanieDekretyDoSkasowania.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanieDekretyDoSkasowania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TabControl1.Controls.Add(Me.TabPageDekretyDoDodania)
        Me.TabControl1.Controls.Add(Me.TabPageDekretyDoZmodyfikowania)
        Me.TabControl1.Controls.Add(Me.TabPageDekretyDoSkasowania)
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
        Me.ReportViewerPolecenieKsiegowania.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Polecenie Ksiegowania Przyrostowe.rdlc"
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
        '
        'TabPageDekretyDoDodania
        '
        Me.TabPageDekretyDoDodania.Controls.Add(Me.ReportViewerDekretyDoDodania)
        Me.TabPageDekretyDoDodania.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDekretyDoDodania.Name = "TabPageDekretyDoDodania"
        Me.TabPageDekretyDoDodania.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDekretyDoDodania.Size = New System.Drawing.Size(878, 296)
        Me.TabPageDekretyDoDodania.TabIndex = 2
        Me.TabPageDekretyDoDodania.UseVisualStyleBackColor = True
        '
        'ReportViewerDekretyDoDodania
        '
        Me.ReportViewerDekretyDoDodania.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "sigmapiw_fkd"
        ReportDataSource3.Value = Me.FkdekretowaniebuforBindingSourceDekretyDoDodania
        Me.ReportViewerDekretyDoDodania.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewerDekretyDoDodania.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Polecenie Ksiegowania Przyrostowe.rdlc"
        Me.ReportViewerDekretyDoDodania.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerDekretyDoDodania.Name = "ReportViewerDekretyDoDodania"
        Me.ReportViewerDekretyDoDodania.Size = New System.Drawing.Size(872, 290)
        Me.ReportViewerDekretyDoDodania.TabIndex = 1
        Me.ReportViewerDekretyDoDodania.TabStop = False
        '
        'TabPageDekretyDoZmodyfikowania
        '
        Me.TabPageDekretyDoZmodyfikowania.Controls.Add(Me.ReportViewerDekretyDoZmodyfikowania)
        Me.TabPageDekretyDoZmodyfikowania.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDekretyDoZmodyfikowania.Name = "TabPageDekretyDoZmodyfikowania"
        Me.TabPageDekretyDoZmodyfikowania.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDekretyDoZmodyfikowania.Size = New System.Drawing.Size(878, 296)
        Me.TabPageDekretyDoZmodyfikowania.TabIndex = 3
        Me.TabPageDekretyDoZmodyfikowania.UseVisualStyleBackColor = True
        '
        'ReportViewerDekretyDoZmodyfikowania
        '
        Me.ReportViewerDekretyDoZmodyfikowania.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "sigmapiw_fkd"
        ReportDataSource4.Value = Me.FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania
        Me.ReportViewerDekretyDoZmodyfikowania.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewerDekretyDoZmodyfikowania.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Polecenie Ksiegowania Przyrostowe.rdlc"
        Me.ReportViewerDekretyDoZmodyfikowania.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerDekretyDoZmodyfikowania.Name = "ReportViewerDekretyDoZmodyfikowania"
        Me.ReportViewerDekretyDoZmodyfikowania.Size = New System.Drawing.Size(872, 290)
        Me.ReportViewerDekretyDoZmodyfikowania.TabIndex = 1
        Me.ReportViewerDekretyDoZmodyfikowania.TabStop = False
        '
        'TabPageDekretyDoSkasowania
        '
        Me.TabPageDekretyDoSkasowania.Controls.Add(Me.ReportViewerDekretyDoSkasowania)
        Me.TabPageDekretyDoSkasowania.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDekretyDoSkasowania.Name = "TabPageDekretyDoSkasowania"
        Me.TabPageDekretyDoSkasowania.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDekretyDoSkasowania.Size = New System.Drawing.Size(878, 296)
        Me.TabPageDekretyDoSkasowania.TabIndex = 4
        Me.TabPageDekretyDoSkasowania.UseVisualStyleBackColor = True
        '
        'ReportViewerDekretyDoSkasowania
        '
        Me.ReportViewerDekretyDoSkasowania.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "sigmapiw_fkd"
        ReportDataSource5.Value = Me.FkdekretowaniebuforBindingSourceDekretyDoSkasowania
        Me.ReportViewerDekretyDoSkasowania.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewerDekretyDoSkasowania.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Polecenie Ksiegowania Przyrostowe.rdlc"
        Me.ReportViewerDekretyDoSkasowania.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerDekretyDoSkasowania.Name = "ReportViewerDekretyDoSkasowania"
        Me.ReportViewerDekretyDoSkasowania.Size = New System.Drawing.Size(872, 290)
        Me.ReportViewerDekretyDoSkasowania.TabIndex = 1
        Me.ReportViewerDekretyDoSkasowania.TabStop = False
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
        Me.GroupBox1.Controls.Add(Me.myButtonZapisz_dekret)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.myComboBoxMiesiac)
        Me.GroupBox1.Controls.Add(Me.myComboBoxDziennik)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(558, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'myButtonZapisz_dekret
        '
        Me.myButtonZapisz_dekret.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonZapisz_dekret.Enabled = False
        Me.myButtonZapisz_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonZapisz_dekret.Location = New System.Drawing.Point(89, 69)
        Me.myButtonZapisz_dekret.Name = "myButtonZapisz_dekret"
        Me.myButtonZapisz_dekret.Size = New System.Drawing.Size(217, 23)
        Me.myButtonZapisz_dekret.TabIndex = 2
        Me.myButtonZapisz_dekret.Text = "Zapisz dekret"
        Me.myButtonZapisz_dekret.UseVisualStyleBackColor = True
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
        'myComboBoxMiesiac
        '
        Me.myComboBoxMiesiac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.myComboBoxMiesiac.FormattingEnabled = True
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(89, 13)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(217, 23)
        Me.myComboBoxMiesiac.TabIndex = 0
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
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
        'myComboBoxDziennik
        '
        Me.myComboBoxDziennik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myComboBoxDziennik.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxDziennik.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxDziennik.DataSource = Me.FkwspolnedziennikiBindingSource
        Me.myComboBoxDziennik.DisplayMember = "v_nazwa_dziennika"
        Me.myComboBoxDziennik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxDziennik.Enabled = False
        Me.myComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.myComboBoxDziennik.FormattingEnabled = True
        Me.myComboBoxDziennik.Location = New System.Drawing.Point(89, 42)
        Me.myComboBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxDziennik.Name = "myComboBoxDziennik"
        Me.myComboBoxDziennik.Size = New System.Drawing.Size(217, 23)
        Me.myComboBoxDziennik.TabIndex = 1
        Me.myComboBoxDziennik.ValueMember = "id_dziennik"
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
        Me.GroupBox2.Controls.Add(Me.myComboBoxDekret)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.myDateTimePickerData_od)
        Me.GroupBox2.Controls.Add(Me.myButtonPrzygotuj_dekret)
        Me.GroupBox2.Controls.Add(Me.myDateTimePickerData_do)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(531, 100)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'myComboBoxDekret
        '
        Me.myComboBoxDekret.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxDekret.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxDekret.DataSource = Me.FkdekretowaniewykazdekretowBindingSource
        Me.myComboBoxDekret.DisplayMember = "tytul"
        Me.myComboBoxDekret.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxDekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxDekret.FormattingEnabled = True
        Me.myComboBoxDekret.Location = New System.Drawing.Point(83, 13)
        Me.myComboBoxDekret.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxDekret.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxDekret.Name = "myComboBoxDekret"
        Me.myComboBoxDekret.Size = New System.Drawing.Size(400, 23)
        Me.myComboBoxDekret.TabIndex = 0
        Me.myComboBoxDekret.ValueMember = "nazwa"
        '
        'FkdekretowaniewykazdekretowBindingSource
        '
        Me.FkdekretowaniewykazdekretowBindingSource.DataMember = "fk_dekretowanie_wykaz_dekretow"
        Me.FkdekretowaniewykazdekretowBindingSource.DataSource = Me.DataSetDekretowaniePolecenieKsiegowania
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
        'myDateTimePickerData_od
        '
        Me.myDateTimePickerData_od.Enabled = False
        Me.myDateTimePickerData_od.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myDateTimePickerData_od.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.myDateTimePickerData_od.Location = New System.Drawing.Point(83, 42)
        Me.myDateTimePickerData_od.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myDateTimePickerData_od.myColorLeave = System.Drawing.SystemColors.Window
        Me.myDateTimePickerData_od.Name = "myDateTimePickerData_od"
        Me.myDateTimePickerData_od.Size = New System.Drawing.Size(96, 21)
        Me.myDateTimePickerData_od.TabIndex = 1
        Me.myDateTimePickerData_od.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'myButtonPrzygotuj_dekret
        '
        Me.myButtonPrzygotuj_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj_dekret.Location = New System.Drawing.Point(83, 69)
        Me.myButtonPrzygotuj_dekret.Name = "myButtonPrzygotuj_dekret"
        Me.myButtonPrzygotuj_dekret.Size = New System.Drawing.Size(217, 23)
        Me.myButtonPrzygotuj_dekret.TabIndex = 3
        Me.myButtonPrzygotuj_dekret.Text = "Przygotuj dekret"
        Me.myButtonPrzygotuj_dekret.UseVisualStyleBackColor = True
        '
        'myDateTimePickerData_do
        '
        Me.myDateTimePickerData_do.Enabled = False
        Me.myDateTimePickerData_do.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myDateTimePickerData_do.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.myDateTimePickerData_do.Location = New System.Drawing.Point(202, 42)
        Me.myDateTimePickerData_do.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myDateTimePickerData_do.myColorLeave = System.Drawing.SystemColors.Window
        Me.myDateTimePickerData_do.Name = "myDateTimePickerData_do"
        Me.myDateTimePickerData_do.Size = New System.Drawing.Size(98, 21)
        Me.myDateTimePickerData_do.TabIndex = 2
        Me.myDateTimePickerData_do.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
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
        'FormDekretowaniePrzyrostowe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormDekretowaniePrzyrostowe"
        Me.Text = "Automatyczne dekretowanie przyrostowe"
        CType(Me.FkdekretowaniebuforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowaniePolecenieKsiegowania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewykazbrakujacychkontBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniebuforBindingSourceDekretyDoDodania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanieDekretyDoDodania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanieDekretyDoZmodyfikowania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniebuforBindingSourceDekretyDoSkasowania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanieDekretyDoSkasowania, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageDekrety.ResumeLayout(False)
        Me.TabPageBrakujaceKonta.ResumeLayout(False)
        Me.TabPageDekretyDoDodania.ResumeLayout(False)
        Me.TabPageDekretyDoZmodyfikowania.ResumeLayout(False)
        Me.TabPageDekretyDoSkasowania.ResumeLayout(False)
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

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ReportViewerPolecenieKsiegowania As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents myComboBoxDekret As myComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents myDateTimePickerData_do As myDataTimePicker
    Friend WithEvents myDateTimePickerData_od As myDataTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents DataSetDekretowaniePolecenieKsiegowania As DataSetDekretowanie
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents myButtonPrzygotuj_dekret As myButton
    Friend WithEvents Label3 As Label
    Friend WithEvents FkdekretowaniewykazdekretowBindingSource As BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_dekretowTableAdapter As DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_dekretowTableAdapter
    Friend WithEvents FkdekretowaniebuforBindingSource As BindingSource
    Friend WithEvents Fk_dekretowanie_buforTableAdapter As DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter
    Friend WithEvents myButtonZapisz_dekret As myButton
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageDekrety As TabPage
    Friend WithEvents TabPageBrakujaceKonta As TabPage
    Friend WithEvents ReportViewerBrakujaceKonta As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FkdekretowaniewykazbrakujacychkontBindingSource As BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter As DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter
    Friend WithEvents myComboBoxMiesiac As myComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents myComboBoxDziennik As myComboBox
    Friend WithEvents FkwspolnedziennikiBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents Fk_wspolne_dziennikiTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_dziennikiTableAdapter
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TabPageDekretyDoDodania As TabPage
    Friend WithEvents ReportViewerDekretyDoDodania As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabPageDekretyDoZmodyfikowania As TabPage
    Friend WithEvents ReportViewerDekretyDoZmodyfikowania As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabPageDekretyDoSkasowania As TabPage
    Friend WithEvents ReportViewerDekretyDoSkasowania As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FkdekretowaniebuforBindingSourceDekretyDoDodania As BindingSource
    Friend WithEvents DataSetDekretowanieDekretyDoDodania As DataSetDekretowanie
    Friend WithEvents DataSetDekretowanieDekretyDoZmodyfikowania As DataSetDekretowanie
    Friend WithEvents FkdekretowaniebuforBindingSourceDekretyDoZmodyfikowania As BindingSource
    Friend WithEvents DataSetDekretowanieDekretyDoSkasowania As DataSetDekretowanie
    Friend WithEvents FkdekretowaniebuforBindingSourceDekretyDoSkasowania As BindingSource
End Class
