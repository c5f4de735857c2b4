<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKontaObroty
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
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataSetKontaObroty = New VelveZo.DataSetKontaObroty()
        Me.Fk_sumy_kontBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_sumy_kontTableAdapter = New VelveZo.DataSetKontaObrotyTableAdapters.fk_sumy_kontTableAdapter()
        Me.KontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontaTableAdapter = New VelveZo.DataSetKontaObrotyTableAdapters.kontaTableAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Fk_sumy_kontDataGridView = New VelveZo.myDataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxSaldo1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxSaldo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxSaldo3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fk_sumy_kontBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Nazwa_kontaTextBox = New System.Windows.Forms.TextBox()
        Me.KontoTextBox = New System.Windows.Forms.TextBox()
        Me.StatusStripInfo1 = New VelveZo.StatusStripInfo()
        KontoLabel = New System.Windows.Forms.Label()
        Nazwa_kontaLabel = New System.Windows.Forms.Label()
        CType(Me.DataSetKontaObroty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fk_sumy_kontBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Fk_sumy_kontDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        'DataSetKontaObroty
        '
        Me.DataSetKontaObroty.DataSetName = "DataSetKontaObroty"
        Me.DataSetKontaObroty.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Fk_sumy_kontBindingSource
        '
        Me.Fk_sumy_kontBindingSource.DataMember = "fk_sumy_kont"
        Me.Fk_sumy_kontBindingSource.DataSource = Me.DataSetKontaObroty
        '
        'Fk_sumy_kontTableAdapter
        '
        Me.Fk_sumy_kontTableAdapter.ClearBeforeFill = True
        '
        'KontaBindingSource
        '
        Me.KontaBindingSource.DataMember = "konta"
        Me.KontaBindingSource.DataSource = Me.DataSetKontaObroty
        '
        'KontaTableAdapter
        '
        Me.KontaTableAdapter.ClearBeforeFill = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Fk_sumy_kontDataGridView, 0, 1)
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
        'Fk_sumy_kontDataGridView
        '
        Me.Fk_sumy_kontDataGridView.AutoGenerateColumns = False
        Me.Fk_sumy_kontDataGridView.ColumnHeadersHeight = 46
        Me.Fk_sumy_kontDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxSaldo1, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxSaldo2, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxSaldo3, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Fk_sumy_kontDataGridView.DataSource = Me.Fk_sumy_kontBindingSource
        Me.Fk_sumy_kontDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fk_sumy_kontDataGridView.Location = New System.Drawing.Point(3, 73)
        Me.Fk_sumy_kontDataGridView.MultiSelect = False
        Me.Fk_sumy_kontDataGridView.myBindingNavigator = Me.Fk_sumy_kontBindingNavigator
        Me.Fk_sumy_kontDataGridView.Name = "Fk_sumy_kontDataGridView"
        Me.Fk_sumy_kontDataGridView.ReadOnly = True
        Me.Fk_sumy_kontDataGridView.Size = New System.Drawing.Size(764, 345)
        Me.Fk_sumy_kontDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "rok"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn14.Frozen = True
        Me.DataGridViewTextBoxColumn14.HeaderText = "Rok"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "miesiac"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn15.Frozen = True
        Me.DataGridViewTextBoxColumn15.HeaderText = "M-c"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "narastajace_obroty_wn"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle67.Format = "N2"
        DataGridViewCellStyle67.NullValue = Nothing
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn16.HeaderText = "Narastające Obroty WN"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "narastajace_obroty_ma"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle68.Format = "N2"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridViewTextBoxColumn17.HeaderText = "Narastające Obroty MA"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxSaldo1
        '
        Me.DataGridViewTextBoxSaldo1.DataPropertyName = "narastajace_saldo"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle69.Format = "N2"
        Me.DataGridViewTextBoxSaldo1.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridViewTextBoxSaldo1.HeaderText = "Narastające Saldo"
        Me.DataGridViewTextBoxSaldo1.Name = "DataGridViewTextBoxSaldo1"
        Me.DataGridViewTextBoxSaldo1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "miesieczne_obroty_wn"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle70.Format = "N2"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn19.HeaderText = "Miesięczne Obroty WN"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "miesieczne_obroty_ma"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle71.Format = "N2"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn20.HeaderText = "Miesięczne Obroty MA"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxSaldo2
        '
        Me.DataGridViewTextBoxSaldo2.DataPropertyName = "miesieczne_saldo"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle72.Format = "N2"
        Me.DataGridViewTextBoxSaldo2.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxSaldo2.HeaderText = "Miesięczne Saldo"
        Me.DataGridViewTextBoxSaldo2.Name = "DataGridViewTextBoxSaldo2"
        Me.DataGridViewTextBoxSaldo2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "bilans_obroty_wn"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle73.Format = "N2"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn22.HeaderText = "Bilans Obroty WN"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "bilans_obroty_ma"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle74.Format = "N2"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewTextBoxColumn23.HeaderText = "Bilans Obroty MA"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxSaldo3
        '
        Me.DataGridViewTextBoxSaldo3.DataPropertyName = "bilans_saldo"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle75.Format = "N2"
        Me.DataGridViewTextBoxSaldo3.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridViewTextBoxSaldo3.HeaderText = "Bilans Saldo"
        Me.DataGridViewTextBoxSaldo3.Name = "DataGridViewTextBoxSaldo3"
        Me.DataGridViewTextBoxSaldo3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "id_okres_bilansowy"
        Me.DataGridViewTextBoxColumn2.HeaderText = "id_okres_bilansowy"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "id_okres"
        Me.DataGridViewTextBoxColumn4.HeaderText = "id_okres"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "id_konto"
        Me.DataGridViewTextBoxColumn5.HeaderText = "id_konto"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'Fk_sumy_kontBindingNavigator
        '
        Me.Fk_sumy_kontBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Fk_sumy_kontBindingNavigator.Location = New System.Drawing.Point(0, 446)
        Me.Fk_sumy_kontBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.Fk_sumy_kontBindingNavigator.Name = "Fk_sumy_kontBindingNavigator"
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneDEL = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneENT = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneESC = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF1 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF10 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF2 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF3 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF4 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF5 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF6 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF7 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF8 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneF9 = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneINS = False
        Me.Fk_sumy_kontBindingNavigator.OdblokowaneMOVE = True
        Me.Fk_sumy_kontBindingNavigator.Size = New System.Drawing.Size(770, 22)
        Me.Fk_sumy_kontBindingNavigator.TabIndex = 3
        Me.Fk_sumy_kontBindingNavigator.WidoczneDEL = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneENT = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneESC = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF1 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF10 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF2 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF3 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF4 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF5 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF6 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF7 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF8 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneF9 = False
        Me.Fk_sumy_kontBindingNavigator.WidoczneINS = False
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
        Me.Panel1.Size = New System.Drawing.Size(764, 64)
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
        'StatusStripInfo1
        '
        Me.StatusStripInfo1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripInfo1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripInfo1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripInfo1.Name = "StatusStripInfo1"
        Me.StatusStripInfo1.Size = New System.Drawing.Size(770, 25)
        Me.StatusStripInfo1.TabIndex = 2
        '
        'FormKontaObroty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 468)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Fk_sumy_kontBindingNavigator)
        Me.Controls.Add(Me.StatusStripInfo1)
        Me.Name = "FormKontaObroty"
        Me.Text = "Salda i obroty konta"
        CType(Me.DataSetKontaObroty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fk_sumy_kontBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Fk_sumy_kontDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataSetKontaObroty As VelveZo.DataSetKontaObroty
    Friend WithEvents Fk_sumy_kontBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_sumy_kontTableAdapter As VelveZo.DataSetKontaObrotyTableAdapters.fk_sumy_kontTableAdapter
    Friend WithEvents KontaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontaTableAdapter As VelveZo.DataSetKontaObrotyTableAdapters.kontaTableAdapter
    Friend WithEvents StatusStripInfo1 As VelveZo.StatusStripInfo
    Friend WithEvents Fk_sumy_kontBindingNavigator As VelveZo.myBindingNavigator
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
    Friend WithEvents Fk_sumy_kontDataGridView As VelveZo.myDataGridView
    Friend WithEvents Nazwa_kontaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxSaldo1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxSaldo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxSaldo3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
