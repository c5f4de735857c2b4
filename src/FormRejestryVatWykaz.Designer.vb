<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRejestryVatWykaz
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.RejestryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRejestryVAT = New VelveZo.DataSetRejestryVAT()
        Me.RejestryBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.RejestryTableAdapter = New VelveZo.DataSetRejestryVATTableAdapters.rejestryTableAdapter()
        Me.rejestr_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_rejestru_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_rejestr_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typ_rejestru_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RejestryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridMyDataGridView.ColumnHeadersHeight = 46
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.rejestr_column, Me.nazwa_rejestru_column, Me.id_rejestr_column, Me.id_okres_bilansowy_column, Me.typ_rejestru_column})
        Me.GridMyDataGridView.DataSource = Me.RejestryBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.RejestryBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(484, 295)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'RejestryBindingSource
        '
        Me.RejestryBindingSource.DataMember = "rejestry"
        Me.RejestryBindingSource.DataSource = Me.DataSetRejestryVAT
        '
        'DataSetRejestryVAT
        '
        Me.DataSetRejestryVAT.DataSetName = "DataSetRejestryVAT"
        Me.DataSetRejestryVAT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RejestryBindingNavigator
        '
        Me.RejestryBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RejestryBindingNavigator.Location = New System.Drawing.Point(0, 320)
        Me.RejestryBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.RejestryBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.RejestryBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.RejestryBindingNavigator.Name = "RejestryBindingNavigator"
        Me.RejestryBindingNavigator.OdblokowaneDEL = False
        Me.RejestryBindingNavigator.OdblokowaneENT = False
        Me.RejestryBindingNavigator.OdblokowaneESC = False
        Me.RejestryBindingNavigator.OdblokowaneINS = False
        Me.RejestryBindingNavigator.OdblokowaneMOVE = True
        Me.RejestryBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.RejestryBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.RejestryBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.RejestryBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.RejestryBindingNavigator.Size = New System.Drawing.Size(484, 25)
        Me.RejestryBindingNavigator.TabIndex = 3
        Me.RejestryBindingNavigator.WidoczneDEL = False
        Me.RejestryBindingNavigator.WidoczneENT = False
        Me.RejestryBindingNavigator.WidoczneESC = False
        Me.RejestryBindingNavigator.WidoczneINS = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(484, 25)
        Me.Naglowek.TabIndex = 2
        '
        'RejestryTableAdapter
        '
        Me.RejestryTableAdapter.ClearBeforeFill = True
        '
        'rejestr_column
        '
        Me.rejestr_column.DataPropertyName = "rejestr"
        Me.rejestr_column.Frozen = True
        Me.rejestr_column.HeaderText = "Rejestr"
        Me.rejestr_column.MaxInputLength = 5
        Me.rejestr_column.Name = "rejestr_column"
        Me.rejestr_column.Width = 80
        '
        'nazwa_rejestru_column
        '
        Me.nazwa_rejestru_column.DataPropertyName = "nazwa_rejestru"
        Me.nazwa_rejestru_column.HeaderText = "Nazwa rejestru"
        Me.nazwa_rejestru_column.MaxInputLength = 32
        Me.nazwa_rejestru_column.Name = "nazwa_rejestru_column"
        Me.nazwa_rejestru_column.Width = 300
        '
        'id_rejestr_column
        '
        Me.id_rejestr_column.DataPropertyName = "id_rejestr"
        Me.id_rejestr_column.HeaderText = "id_rejestr"
        Me.id_rejestr_column.Name = "id_rejestr_column"
        Me.id_rejestr_column.ReadOnly = True
        Me.id_rejestr_column.Visible = False
        '
        'id_okres_bilansowy_column
        '
        Me.id_okres_bilansowy_column.DataPropertyName = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.HeaderText = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.Name = "id_okres_bilansowy_column"
        Me.id_okres_bilansowy_column.Visible = False
        '
        'typ_rejestru_column
        '
        Me.typ_rejestru_column.DataPropertyName = "typ_rejestru"
        Me.typ_rejestru_column.HeaderText = "typ_rejestru"
        Me.typ_rejestru_column.Name = "typ_rejestru_column"
        Me.typ_rejestru_column.Visible = False
        '
        'FormRejestryVatWykaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 345)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.RejestryBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormRejestryVatWykaz"
        Me.Text = "Rejestry VAT"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RejestryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRejestryVAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents RejestryBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetRejestryVAT As VelveZo.DataSetRejestryVAT
    Friend WithEvents RejestryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RejestryTableAdapter As VelveZo.DataSetRejestryVATTableAdapters.rejestryTableAdapter
    Friend WithEvents rejestr_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_rejestru_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_rejestr_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents typ_rejestru_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
