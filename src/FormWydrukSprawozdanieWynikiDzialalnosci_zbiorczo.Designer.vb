<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo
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
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetSprawozdania = New VelveZo.DataSetSprawozdania()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyComboBoxTyp = New VelveZo.myComboBox(Me.components)
        Me.FkwspolnetypyobrotowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.DataSetSprawozdaniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter()
        Me.Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter()
        Me.Fk_wspolne_typy_obrotowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_typy_obrotowTableAdapter()
        CType(Me.FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FkwspolnetypyobrotowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSprawozdaniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource
        '
        Me.FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource.DataMember = "fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo"
        Me.FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource.DataSource = Me.DataSetSprawozdania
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
        'FkwspolnenaglowekwydrukowBindingSource
        '
        Me.FkwspolnenaglowekwydrukowBindingSource.DataMember = "fk_wspolne_naglowek_wydrukow"
        Me.FkwspolnenaglowekwydrukowBindingSource.DataSource = Me.DataSetWspolne
        '
        'FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource
        '
        Me.FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource.DataMember = "fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy"
        Me.FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource.DataSource = Me.DataSetSprawozdania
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1031, 441)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MyComboBoxTyp)
        Me.Panel1.Controls.Add(Me.myButtonPrzygotuj)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.myComboBoxMiesiac)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1025, 60)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 15)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Wynik:"
        '
        'MyComboBoxTyp
        '
        Me.MyComboBoxTyp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxTyp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxTyp.DataSource = Me.FkwspolnetypyobrotowBindingSource
        Me.MyComboBoxTyp.DisplayMember = "nazwa_obrotow"
        Me.MyComboBoxTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxTyp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxTyp.FormattingEnabled = True
        Me.MyComboBoxTyp.Location = New System.Drawing.Point(60, 5)
        Me.MyComboBoxTyp.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxTyp.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxTyp.Name = "MyComboBoxTyp"
        Me.MyComboBoxTyp.Size = New System.Drawing.Size(278, 23)
        Me.MyComboBoxTyp.TabIndex = 11
        Me.MyComboBoxTyp.ValueMember = "typ_obrotow"
        '
        'FkwspolnetypyobrotowBindingSource
        '
        Me.FkwspolnetypyobrotowBindingSource.DataMember = "fk_wspolne_typy_obrotow"
        Me.FkwspolnetypyobrotowBindingSource.DataSource = Me.DataSetWspolne
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(888, 34)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(128, 23)
        Me.myButtonPrzygotuj.TabIndex = 2
        Me.myButtonPrzygotuj.Text = "Przygotuj raport"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(761, 8)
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
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(821, 5)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(195, 23)
        Me.myComboBoxMiesiac.TabIndex = 1
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource11.Name = "sigmapiw_fkd_raport"
        ReportDataSource11.Value = Me.FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource
        ReportDataSource12.Name = "sigmapiw_fkd_okresy_bilansowe"
        ReportDataSource12.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource13.Name = "sigmapiw_fkd_okresy"
        ReportDataSource13.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource14.Name = "sigmapiw_fkd_naglowek"
        ReportDataSource14.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        ReportDataSource15.Name = "sigmapiw_fkd_grupy"
        ReportDataSource15.Value = Me.FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource
        ReportDataSource16.Name = "sigmapiw_fkd_typ"
        ReportDataSource16.Value = Me.FkwspolnetypyobrotowBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Wyniki dzialalnosci zbiorczo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 69)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1025, 369)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.TabStop = False
        '
        'StatusStripNaglowek1
        '
        Me.StatusStripNaglowek1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripNaglowek1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripNaglowek1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripNaglowek1.Name = "StatusStripNaglowek1"
        Me.StatusStripNaglowek1.Size = New System.Drawing.Size(1031, 25)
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
        'DataSetSprawozdaniaBindingSource
        '
        Me.DataSetSprawozdaniaBindingSource.DataSource = Me.DataSetSprawozdania
        Me.DataSetSprawozdaniaBindingSource.Position = 0
        '
        'Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter
        '
        Me.Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter.ClearBeforeFill = True
        '
        'Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter
        '
        Me.Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_typy_obrotowTableAdapter
        '
        Me.Fk_wspolne_typy_obrotowTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1031, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo"
        Me.ShowInTaskbar = False
        Me.Text = "Wyniki zbiorcze działalności"
        CType(Me.FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FkwspolnetypyobrotowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSprawozdaniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents myComboBoxMiesiac As myComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents myButtonPrzygotuj As myButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As BindingSource
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents DataSetSprawozdania As DataSetSprawozdania
    Friend WithEvents DataSetSprawozdaniaBindingSource As BindingSource
    Friend WithEvents FksprawozdaniafunkcjawynikidzialalnoscigrupyBindingSource As BindingSource
    Friend WithEvents Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter As DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter
    Friend WithEvents FksprawozdaniafunkcjawynikidzialalnoscizbiorczoBindingSource As BindingSource
    Friend WithEvents Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter As DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents MyComboBoxTyp As myComboBox
    Friend WithEvents FkwspolnetypyobrotowBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_typy_obrotowTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_typy_obrotowTableAdapter
End Class
