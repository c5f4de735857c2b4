<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKontaTransakcje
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
        Dim KontoLabel As System.Windows.Forms.Label
        Dim Nazwa_kontaLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DekretyDataGridView = New VelveZo.myDataGridView()
        Me.DekretyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetKontaTransakcje = New VelveZo.DataSetKontaTransakcje()
        Me.BindingNavigator = New VelveZo.myBindingNavigator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Nazwa_kontaTextBox = New System.Windows.Forms.TextBox()
        Me.KontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontoTextBox = New System.Windows.Forms.TextBox()
        Me.DekretyTableAdapter = New VelveZo.DataSetKontaTransakcjeTableAdapters.dekretyTableAdapter()
        Me.KontaTableAdapter = New VelveZo.DataSetKontaTransakcjeTableAdapters.kontaTableAdapter()
        Me.StatusStripInfo = New VelveZo.StatusStripInfo()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_dokument = New System.Windows.Forms.DataGridViewTextBoxColumn()
        KontoLabel = New System.Windows.Forms.Label()
        Nazwa_kontaLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DekretyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DekretyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKontaTransakcje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.KontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KontoLabel
        '
        KontoLabel.AutoSize = True
        KontoLabel.Location = New System.Drawing.Point(9, 15)
        KontoLabel.Name = "KontoLabel"
        KontoLabel.Size = New System.Drawing.Size(87, 15)
        KontoLabel.TabIndex = 0
        KontoLabel.Text = "Symbol konta:"
        '
        'Nazwa_kontaLabel
        '
        Nazwa_kontaLabel.AutoSize = True
        Nazwa_kontaLabel.Location = New System.Drawing.Point(13, 35)
        Nazwa_kontaLabel.Name = "Nazwa_kontaLabel"
        Nazwa_kontaLabel.Size = New System.Drawing.Size(83, 15)
        Nazwa_kontaLabel.TabIndex = 2
        Nazwa_kontaLabel.Text = "Nazwa konta:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DekretyDataGridView, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(770, 421)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'DekretyDataGridView
        '
        Me.DekretyDataGridView.AutoGenerateColumns = False
        Me.DekretyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.id_dokument})
        Me.DekretyDataGridView.DataSource = Me.DekretyBindingSource
        Me.DekretyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DekretyDataGridView.Location = New System.Drawing.Point(3, 80)
        Me.DekretyDataGridView.myBindingNavigator = Me.BindingNavigator
        Me.DekretyDataGridView.Name = "DekretyDataGridView"
        Me.DekretyDataGridView.Size = New System.Drawing.Size(764, 338)
        Me.DekretyDataGridView.TabIndex = 2
        '
        'DekretyBindingSource
        '
        Me.DekretyBindingSource.DataMember = "dekrety"
        Me.DekretyBindingSource.DataSource = Me.DataSetKontaTransakcje
        '
        'DataSetKontaTransakcje
        '
        Me.DataSetKontaTransakcje.DataSetName = "DataSetKontaTransakcje"
        Me.DataSetKontaTransakcje.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator
        '
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 446)
        Me.BindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.OdblokowaneDEL = False
        Me.BindingNavigator.OdblokowaneENT = False
        Me.BindingNavigator.OdblokowaneESC = False
        Me.BindingNavigator.OdblokowaneF1 = False
        Me.BindingNavigator.OdblokowaneF10 = False
        Me.BindingNavigator.OdblokowaneF2 = False
        Me.BindingNavigator.OdblokowaneF3 = False
        Me.BindingNavigator.OdblokowaneF4 = False
        Me.BindingNavigator.OdblokowaneF5 = False
        Me.BindingNavigator.OdblokowaneF6 = False
        Me.BindingNavigator.OdblokowaneF7 = False
        Me.BindingNavigator.OdblokowaneF8 = False
        Me.BindingNavigator.OdblokowaneF9 = False
        Me.BindingNavigator.OdblokowaneINS = False
        Me.BindingNavigator.OdblokowaneMOVE = True
        Me.BindingNavigator.Size = New System.Drawing.Size(770, 22)
        Me.BindingNavigator.TabIndex = 3
        Me.BindingNavigator.WidoczneDEL = False
        Me.BindingNavigator.WidoczneENT = False
        Me.BindingNavigator.WidoczneESC = False
        Me.BindingNavigator.WidoczneF1 = False
        Me.BindingNavigator.WidoczneF10 = False
        Me.BindingNavigator.WidoczneF2 = False
        Me.BindingNavigator.WidoczneF3 = False
        Me.BindingNavigator.WidoczneF4 = False
        Me.BindingNavigator.WidoczneF5 = False
        Me.BindingNavigator.WidoczneF6 = False
        Me.BindingNavigator.WidoczneF7 = False
        Me.BindingNavigator.WidoczneF8 = False
        Me.BindingNavigator.WidoczneF9 = False
        Me.BindingNavigator.WidoczneINS = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Nazwa_kontaLabel)
        Me.Panel1.Controls.Add(Me.Nazwa_kontaTextBox)
        Me.Panel1.Controls.Add(KontoLabel)
        Me.Panel1.Controls.Add(Me.KontoTextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(764, 71)
        Me.Panel1.TabIndex = 2
        '
        'Nazwa_kontaTextBox
        '
        Me.Nazwa_kontaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Nazwa_kontaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KontaBindingSource, "nazwa_konta", True))
        Me.Nazwa_kontaTextBox.Location = New System.Drawing.Point(102, 36)
        Me.Nazwa_kontaTextBox.Name = "Nazwa_kontaTextBox"
        Me.Nazwa_kontaTextBox.ReadOnly = True
        Me.Nazwa_kontaTextBox.Size = New System.Drawing.Size(641, 14)
        Me.Nazwa_kontaTextBox.TabIndex = 3
        '
        'KontaBindingSource
        '
        Me.KontaBindingSource.DataMember = "konta"
        Me.KontaBindingSource.DataSource = Me.DataSetKontaTransakcje
        '
        'KontoTextBox
        '
        Me.KontoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KontoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KontaBindingSource, "konto", True))
        Me.KontoTextBox.Location = New System.Drawing.Point(102, 16)
        Me.KontoTextBox.Name = "KontoTextBox"
        Me.KontoTextBox.ReadOnly = True
        Me.KontoTextBox.Size = New System.Drawing.Size(123, 14)
        Me.KontoTextBox.TabIndex = 1
        '
        'DekretyTableAdapter
        '
        Me.DekretyTableAdapter.ClearBeforeFill = True
        '
        'KontaTableAdapter
        '
        Me.KontaTableAdapter.ClearBeforeFill = True
        '
        'StatusStripInfo
        '
        Me.StatusStripInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripInfo.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripInfo.Name = "StatusStripInfo"
        Me.StatusStripInfo.Size = New System.Drawing.Size(770, 25)
        Me.StatusStripInfo.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "dziennik"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Dz."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "numer_dokumentu"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn14.HeaderText = "Dok."
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "numer_pozycji"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = "Poz."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "data_dokumentu"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn15.HeaderText = "Data dokumentu"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "termin_platnosci"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn16.HeaderText = "Termin płatności"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "kwota_wn"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn17.HeaderText = "Kwota WN"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "kwota_ma"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn18.HeaderText = "Kwota MA"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "kierunek"
        Me.DataGridViewTextBoxColumn4.HeaderText = "W/Z"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 35
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "tresc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Numer faktury"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "uwagi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Uwagi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'id_dokument
        '
        Me.id_dokument.DataPropertyName = "id_dokument"
        Me.id_dokument.HeaderText = "id_dokument"
        Me.id_dokument.Name = "id_dokument"
        Me.id_dokument.ReadOnly = True
        Me.id_dokument.Visible = False
        '
        'FormKontaTransakcje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 468)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Controls.Add(Me.StatusStripInfo)
        Me.Name = "FormKontaTransakcje"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DekretyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DekretyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKontaTransakcje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.KontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusStripInfo As VelveZo.StatusStripInfo
    Friend WithEvents BindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nazwa_kontaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataSetKontaTransakcje As VelveZo.DataSetKontaTransakcje
    Friend WithEvents DekretyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DekretyTableAdapter As VelveZo.DataSetKontaTransakcjeTableAdapters.dekretyTableAdapter
    Friend WithEvents DekretyDataGridView As VelveZo.myDataGridView
    Friend WithEvents KontaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontaTableAdapter As VelveZo.DataSetKontaTransakcjeTableAdapters.kontaTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_dokument As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
