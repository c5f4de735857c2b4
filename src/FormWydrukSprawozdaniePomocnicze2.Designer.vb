<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukSprawozdaniePomocnicze2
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
        Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetSprawozdania = New VelveZo.DataSetSprawozdania()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnenaglowekwydrukowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter()
        Me.Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter()
        Me.MyButtonWykazPlacowek = New VelveZo.myButton(Me.components)
        Me.LabelDzialalnosci = New System.Windows.Forms.Label()
        Me.MyComboBoxPlacowka = New VelveZo.myComboBox(Me.components)
        Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter()
        CType(Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource
        '
        Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource.DataMember = "fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2"
        Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource.DataSource = Me.DataSetSprawozdania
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
        Me.Panel1.Controls.Add(Me.MyButtonWykazPlacowek)
        Me.Panel1.Controls.Add(Me.LabelDzialalnosci)
        Me.Panel1.Controls.Add(Me.MyComboBoxPlacowka)
        Me.Panel1.Controls.Add(Me.myButtonPrzygotuj)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.myComboBoxMiesiac)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 60)
        Me.Panel1.TabIndex = 1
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
        ReportDataSource1.Value = Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource
        ReportDataSource2.Name = "brivefen_fkd_okresy_bilansowe"
        ReportDataSource2.Value = Me.FkwspolneokresybilansoweBindingSource
        ReportDataSource3.Name = "brivefen_fkd_okresy"
        ReportDataSource3.Value = Me.FkwspolneokresyBindingSource
        ReportDataSource4.Name = "brivefen_fkd_naglowek"
        ReportDataSource4.Value = Me.FkwspolnenaglowekwydrukowBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Sprawozdanie pomocnicze2.rdlc"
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
        'Fk_wspolne_naglowek_wydrukowTableAdapter
        '
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.ClearBeforeFill = True
        '
        'Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter
        '
        Me.Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter.ClearBeforeFill = True
        '
        'MyButtonWykazPlacowek
        '
        Me.MyButtonWykazPlacowek.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonWykazPlacowek.Location = New System.Drawing.Point(89, 34)
        Me.MyButtonWykazPlacowek.Name = "MyButtonWykazPlacowek"
        Me.MyButtonWykazPlacowek.Size = New System.Drawing.Size(110, 23)
        Me.MyButtonWykazPlacowek.TabIndex = 17
        Me.MyButtonWykazPlacowek.Text = "Wykaz"
        Me.MyButtonWykazPlacowek.UseVisualStyleBackColor = True
        '
        'LabelDzialalnosci
        '
        Me.LabelDzialalnosci.AutoSize = True
        Me.LabelDzialalnosci.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDzialalnosci.Location = New System.Drawing.Point(8, 8)
        Me.LabelDzialalnosci.Name = "LabelDzialalnosci"
        Me.LabelDzialalnosci.Size = New System.Drawing.Size(75, 15)
        Me.LabelDzialalnosci.TabIndex = 18
        Me.LabelDzialalnosci.Text = "Działalność:"
        '
        'MyComboBoxPlacowka
        '
        Me.MyComboBoxPlacowka.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxPlacowka.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxPlacowka.DataSource = Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource
        Me.MyComboBoxPlacowka.DisplayMember = "opis"
        Me.MyComboBoxPlacowka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxPlacowka.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxPlacowka.FormattingEnabled = True
        Me.MyComboBoxPlacowka.Location = New System.Drawing.Point(89, 5)
        Me.MyComboBoxPlacowka.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxPlacowka.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxPlacowka.Name = "MyComboBoxPlacowka"
        Me.MyComboBoxPlacowka.Size = New System.Drawing.Size(281, 23)
        Me.MyComboBoxPlacowka.TabIndex = 16
        Me.MyComboBoxPlacowka.ValueMember = "placowka"
        '
        'Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource
        '
        Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource.DataMember = "fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowki"
        Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter
        '
        Me.Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukSprawozdaniePomocnicze2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukSprawozdaniePomocnicze2"
        Me.ShowInTaskbar = False
        Me.Text = "Sprawozdanie pomocnicze 2"
        CType(Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnenaglowekwydrukowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents FkwspolnenaglowekwydrukowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_naglowek_wydrukowTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_naglowek_wydrukowTableAdapter
    Friend WithEvents DataSetSprawozdania As VelveZo.DataSetSprawozdania
    Friend WithEvents Fksprawozdaniafunkcjasprawozdaniepomocnicze2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2TableAdapter
    Friend WithEvents MyButtonWykazPlacowek As VelveZo.myButton
    Friend WithEvents LabelDzialalnosci As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxPlacowka As VelveZo.myComboBox
    Friend WithEvents Fksprawozdaniafunkcjasprawozdaniepomocnicze2placowkiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_funkcja_sprawozdanie_pomocnicze2_placowkiTableAdapter
End Class
