<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWydrukKpKw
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
        Me.FkwydrukkpkwBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDzienniki = New VelveZo.DataSetDzienniki()
        Me.FkwspolnedanefirmyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Fk_wydruk_kpkwTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.fk_wydruk_kpkwTableAdapter()
        Me.Fk_wspolne_dane_firmyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_dane_firmyTableAdapter()
        CType(Me.FkwydrukkpkwBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnedanefirmyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FkwydrukkpkwBindingSource
        '
        Me.FkwydrukkpkwBindingSource.DataMember = "fk_wydruk_kpkw"
        Me.FkwydrukkpkwBindingSource.DataSource = Me.DataSetDzienniki
        '
        'DataSetDzienniki
        '
        Me.DataSetDzienniki.DataSetName = "DataSetDzienniki"
        Me.DataSetDzienniki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolnedanefirmyBindingSource
        '
        Me.FkwspolnedanefirmyBindingSource.DataMember = "fk_wspolne_dane_firmy"
        Me.FkwspolnedanefirmyBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "brivefen_fkd_raport"
        ReportDataSource1.Value = Me.FkwydrukkpkwBindingSource
        ReportDataSource2.Name = "brivefen_fkd_dane_firmy"
        ReportDataSource2.Value = Me.FkwspolnedanefirmyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "VelveZo.Dokument_KPKW.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(886, 435)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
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
        'Fk_wydruk_kpkwTableAdapter
        '
        Me.Fk_wydruk_kpkwTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_dane_firmyTableAdapter
        '
        Me.Fk_wspolne_dane_firmyTableAdapter.ClearBeforeFill = True
        '
        'FormWydrukKpKw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormWydrukKpKw"
        Me.ShowInTaskbar = False
        Me.Text = "Dokument kasowy"
        CType(Me.FkwydrukkpkwBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnedanefirmyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusStripNaglowek1 As StatusStripNaglowek
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents DataSetDzienniki As DataSetDzienniki
    Friend WithEvents FkwydrukkpkwBindingSource As BindingSource
    Friend WithEvents Fk_wydruk_kpkwTableAdapter As DataSetDziennikiTableAdapters.fk_wydruk_kpkwTableAdapter
    Friend WithEvents DataSetWspolne As DataSetWspolne
    Friend WithEvents FkwspolnedanefirmyBindingSource As BindingSource
    Friend WithEvents Fk_wspolne_dane_firmyTableAdapter As DataSetWspolneTableAdapters.fk_wspolne_dane_firmyTableAdapter
End Class
