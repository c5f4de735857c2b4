<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieAtrybutow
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
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageInsert = New System.Windows.Forms.TabPage()
        Me.ReportViewerInsert = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageUpdate = New System.Windows.Forms.TabPage()
        Me.ReportViewerUpdate = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPageDelete = New System.Windows.Forms.TabPage()
        Me.ReportViewerDelete = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.myButtonZapisz_dekret = New VelveZo.myButton(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.myComboBoxDekret = New VelveZo.myComboBox(Me.components)
        Me.FkdekretowaniewykazdekretowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.myButtonPrzygotuj_dekret = New VelveZo.myButton(Me.components)
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_dekretowanie_wykaz_dekretowTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_dekretowTableAdapter()
        Me.FkdekretowaniebuforatrybutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_dekretowanie_bufor_atrybutyTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_bufor_atrybutyTableAdapter()
        Me.DataSetDekretowanieInsert = New VelveZo.DataSetDekretowanie()
        Me.DataSetDekretowanieDelete = New VelveZo.DataSetDekretowanie()
        Me.DataSetDekretowanieUpdate = New VelveZo.DataSetDekretowanie()
        Me.FkdekretowaniewykazatrybutowInsertBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_dekretowanie_wykaz_atrybutowTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_atrybutowTableAdapter()
        Me.FkdekretowaniewykazatrybutowUpdateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkdekretowaniewykazatrybutowDeleteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageInsert.SuspendLayout()
        Me.TabPageUpdate.SuspendLayout()
        Me.TabPageDelete.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkdekretowaniewykazdekretowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniebuforatrybutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanieInsert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanieDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanieUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewykazatrybutowInsertBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewykazatrybutowUpdateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkdekretowaniewykazatrybutowDeleteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TabControl1.Controls.Add(Me.TabPageInsert)
        Me.TabControl1.Controls.Add(Me.TabPageUpdate)
        Me.TabControl1.Controls.Add(Me.TabPageDelete)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 89)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(886, 349)
        Me.TabControl1.TabIndex = 8
        '
        'TabPageInsert
        '
        Me.TabPageInsert.Controls.Add(Me.ReportViewerInsert)
        Me.TabPageInsert.Location = New System.Drawing.Point(4, 24)
        Me.TabPageInsert.Name = "TabPageInsert"
        Me.TabPageInsert.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInsert.Size = New System.Drawing.Size(878, 321)
        Me.TabPageInsert.TabIndex = 0
        Me.TabPageInsert.UseVisualStyleBackColor = True
        '
        'ReportViewerInsert
        '
        Me.ReportViewerInsert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewerInsert.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "sigmapiw_raport"
        ReportDataSource1.Value = Me.FkdekretowaniewykazatrybutowInsertBindingSource
        Me.ReportViewerInsert.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerInsert.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Import atrybutow.rdlc"
        Me.ReportViewerInsert.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerInsert.Name = "ReportViewerInsert"
        Me.ReportViewerInsert.Size = New System.Drawing.Size(872, 315)
        Me.ReportViewerInsert.TabIndex = 0
        Me.ReportViewerInsert.TabStop = False
        '
        'TabPageUpdate
        '
        Me.TabPageUpdate.Controls.Add(Me.ReportViewerUpdate)
        Me.TabPageUpdate.Location = New System.Drawing.Point(4, 24)
        Me.TabPageUpdate.Name = "TabPageUpdate"
        Me.TabPageUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageUpdate.Size = New System.Drawing.Size(878, 321)
        Me.TabPageUpdate.TabIndex = 1
        Me.TabPageUpdate.UseVisualStyleBackColor = True
        '
        'ReportViewerUpdate
        '
        Me.ReportViewerUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "sigmapiw_raport"
        ReportDataSource2.Value = Me.FkdekretowaniewykazatrybutowUpdateBindingSource
        Me.ReportViewerUpdate.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerUpdate.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Import atrybutow.rdlc"
        Me.ReportViewerUpdate.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerUpdate.Name = "ReportViewerUpdate"
        Me.ReportViewerUpdate.Size = New System.Drawing.Size(872, 315)
        Me.ReportViewerUpdate.TabIndex = 0
        Me.ReportViewerUpdate.TabStop = False
        '
        'TabPageDelete
        '
        Me.TabPageDelete.Controls.Add(Me.ReportViewerDelete)
        Me.TabPageDelete.Location = New System.Drawing.Point(4, 24)
        Me.TabPageDelete.Name = "TabPageDelete"
        Me.TabPageDelete.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDelete.Size = New System.Drawing.Size(878, 321)
        Me.TabPageDelete.TabIndex = 2
        Me.TabPageDelete.UseVisualStyleBackColor = True
        '
        'ReportViewerDelete
        '
        Me.ReportViewerDelete.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "sigmapiw_raport"
        ReportDataSource3.Value = Me.FkdekretowaniewykazatrybutowDeleteBindingSource
        Me.ReportViewerDelete.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewerDelete.LocalReport.ReportEmbeddedResource = "VelveZo.Dekretowanie Import atrybutow.rdlc"
        Me.ReportViewerDelete.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerDelete.Name = "ReportViewerDelete"
        Me.ReportViewerDelete.Size = New System.Drawing.Size(872, 315)
        Me.ReportViewerDelete.TabIndex = 1
        Me.ReportViewerDelete.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 80)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.myButtonZapisz_dekret)
        Me.GroupBox1.Location = New System.Drawing.Point(558, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 74)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'myButtonZapisz_dekret
        '
        Me.myButtonZapisz_dekret.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myButtonZapisz_dekret.Enabled = False
        Me.myButtonZapisz_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonZapisz_dekret.Location = New System.Drawing.Point(88, 42)
        Me.myButtonZapisz_dekret.Name = "myButtonZapisz_dekret"
        Me.myButtonZapisz_dekret.Size = New System.Drawing.Size(217, 23)
        Me.myButtonZapisz_dekret.TabIndex = 2
        Me.myButtonZapisz_dekret.Text = "Zapisz dane"
        Me.myButtonZapisz_dekret.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.myComboBoxDekret)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.myButtonPrzygotuj_dekret)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(531, 74)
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
        Me.FkdekretowaniewykazdekretowBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Import :"
        '
        'myButtonPrzygotuj_dekret
        '
        Me.myButtonPrzygotuj_dekret.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj_dekret.Location = New System.Drawing.Point(83, 42)
        Me.myButtonPrzygotuj_dekret.Name = "myButtonPrzygotuj_dekret"
        Me.myButtonPrzygotuj_dekret.Size = New System.Drawing.Size(217, 23)
        Me.myButtonPrzygotuj_dekret.TabIndex = 3
        Me.myButtonPrzygotuj_dekret.Text = "Przygotuj dane"
        Me.myButtonPrzygotuj_dekret.UseVisualStyleBackColor = True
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
        'FkdekretowaniebuforatrybutyBindingSource
        '
        Me.FkdekretowaniebuforatrybutyBindingSource.DataMember = "fk_dekretowanie_bufor_atrybuty"
        Me.FkdekretowaniebuforatrybutyBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Fk_dekretowanie_bufor_atrybutyTableAdapter
        '
        Me.Fk_dekretowanie_bufor_atrybutyTableAdapter.ClearBeforeFill = True
        '
        'DataSetDekretowanieInsert
        '
        Me.DataSetDekretowanieInsert.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanieInsert.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetDekretowanieDelete
        '
        Me.DataSetDekretowanieDelete.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanieDelete.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetDekretowanieUpdate
        '
        Me.DataSetDekretowanieUpdate.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanieUpdate.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkdekretowaniewykazatrybutowInsertBindingSource
        '
        Me.FkdekretowaniewykazatrybutowInsertBindingSource.DataMember = "fk_dekretowanie_wykaz_atrybutow"
        Me.FkdekretowaniewykazatrybutowInsertBindingSource.DataSource = Me.DataSetDekretowanieInsert
        '
        'Fk_dekretowanie_wykaz_atrybutowTableAdapter
        '
        Me.Fk_dekretowanie_wykaz_atrybutowTableAdapter.ClearBeforeFill = True
        '
        'FkdekretowaniewykazatrybutowUpdateBindingSource
        '
        Me.FkdekretowaniewykazatrybutowUpdateBindingSource.DataMember = "fk_dekretowanie_wykaz_atrybutow"
        Me.FkdekretowaniewykazatrybutowUpdateBindingSource.DataSource = Me.DataSetDekretowanieUpdate
        '
        'FkdekretowaniewykazatrybutowDeleteBindingSource
        '
        Me.FkdekretowaniewykazatrybutowDeleteBindingSource.DataMember = "fk_dekretowanie_wykaz_atrybutow"
        Me.FkdekretowaniewykazatrybutowDeleteBindingSource.DataSource = Me.DataSetDekretowanieDelete
        '
        'FormDekretowanieAtrybutow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormDekretowanieAtrybutow"
        Me.Text = "Import danych dodatkowych (atrybutów)  dotyczących kont księgowych"
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageInsert.ResumeLayout(False)
        Me.TabPageUpdate.ResumeLayout(False)
        Me.TabPageDelete.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkdekretowaniewykazdekretowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniebuforatrybutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanieInsert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanieDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanieUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewykazatrybutowInsertBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewykazatrybutowUpdateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkdekretowaniewykazatrybutowDeleteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReportViewerInsert As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents myComboBoxDekret As VelveZo.myComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStripNaglowek1 As VelveZo.StatusStripNaglowek
    Friend WithEvents myButtonPrzygotuj_dekret As VelveZo.myButton
    Friend WithEvents myButtonZapisz_dekret As VelveZo.myButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageInsert As System.Windows.Forms.TabPage
    Friend WithEvents TabPageUpdate As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewerUpdate As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPageDelete As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewerDelete As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataSetDekretowanie As DataSetDekretowanie
    Friend WithEvents FkdekretowaniewykazdekretowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_dekretowTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_dekretowTableAdapter
    Friend WithEvents FkdekretowaniebuforatrybutyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_bufor_atrybutyTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_bufor_atrybutyTableAdapter
    Friend WithEvents DataSetDekretowanieInsert As DataSetDekretowanie
    Friend WithEvents DataSetDekretowanieDelete As DataSetDekretowanie
    Friend WithEvents DataSetDekretowanieUpdate As DataSetDekretowanie
    Friend WithEvents FkdekretowaniewykazatrybutowInsertBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_dekretowanie_wykaz_atrybutowTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_atrybutowTableAdapter
    Friend WithEvents FkdekretowaniewykazatrybutowUpdateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FkdekretowaniewykazatrybutowDeleteBindingSource As System.Windows.Forms.BindingSource
End Class
