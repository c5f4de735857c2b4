<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKontaSyntetyczneWykaz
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.KontaBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.DataSetKonta = New VelveZo.DataSetKonta()
        Me.KontasyntetyczneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Konta_syntetyczneTableAdapter = New VelveZo.DataSetKontaTableAdapters.konta_syntetyczneTableAdapter()
        Me.KontoSyntetyczneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilansoweDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.WynikoweDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PozabilansoweDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RozrachunkoweDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IdokresbilansowyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdkontosyntetyczneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontasyntetyczneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KontoSyntetyczneDataGridViewTextBoxColumn, Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn, Me.BilansoweDataGridViewCheckBoxColumn, Me.WynikoweDataGridViewCheckBoxColumn, Me.PozabilansoweDataGridViewCheckBoxColumn, Me.RozrachunkoweDataGridViewCheckBoxColumn, Me.IdokresbilansowyDataGridViewTextBoxColumn, Me.IdkontosyntetyczneDataGridViewTextBoxColumn})
        Me.GridMyDataGridView.DataSource = Me.KontasyntetyczneBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.MultiSelect = False
        Me.GridMyDataGridView.myBindingNavigator = Me.KontaBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(760, 295)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'KontaBindingNavigator
        '
        Me.KontaBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KontaBindingNavigator.Location = New System.Drawing.Point(0, 320)
        Me.KontaBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.KontaBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.KontaBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.KontaBindingNavigator.Name = "KontaBindingNavigator"
        Me.KontaBindingNavigator.OdblokowaneDEL = False
        Me.KontaBindingNavigator.OdblokowaneENT = False
        Me.KontaBindingNavigator.OdblokowaneESC = False
        Me.KontaBindingNavigator.OdblokowaneF1 = False
        Me.KontaBindingNavigator.OdblokowaneF10 = False
        Me.KontaBindingNavigator.OdblokowaneF11 = False
        Me.KontaBindingNavigator.OdblokowaneF12 = False
        Me.KontaBindingNavigator.OdblokowaneF2 = False
        Me.KontaBindingNavigator.OdblokowaneF3 = False
        Me.KontaBindingNavigator.OdblokowaneF4 = False
        Me.KontaBindingNavigator.OdblokowaneF5 = False
        Me.KontaBindingNavigator.OdblokowaneF6 = False
        Me.KontaBindingNavigator.OdblokowaneF7 = False
        Me.KontaBindingNavigator.OdblokowaneF8 = False
        Me.KontaBindingNavigator.OdblokowaneF9 = False
        Me.KontaBindingNavigator.OdblokowaneINS = False
        Me.KontaBindingNavigator.OdblokowaneMOVE = True
        Me.KontaBindingNavigator.OdblokowaneSpace = False
        Me.KontaBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.KontaBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.KontaBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.KontaBindingNavigator.OpisF1 = "F1"
        Me.KontaBindingNavigator.OpisF10 = "F10"
        Me.KontaBindingNavigator.OpisF11 = "F11"
        Me.KontaBindingNavigator.OpisF12 = "F12"
        Me.KontaBindingNavigator.OpisF2 = "F2"
        Me.KontaBindingNavigator.OpisF3 = "F3"
        Me.KontaBindingNavigator.OpisF4 = "F4"
        Me.KontaBindingNavigator.OpisF5 = "F5"
        Me.KontaBindingNavigator.OpisF6 = "F6"
        Me.KontaBindingNavigator.OpisF7 = "F7"
        Me.KontaBindingNavigator.OpisF8 = "F8"
        Me.KontaBindingNavigator.OpisF9 = "F9"
        Me.KontaBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.KontaBindingNavigator.OpisSpace = "Space"
        Me.KontaBindingNavigator.Size = New System.Drawing.Size(760, 25)
        Me.KontaBindingNavigator.TabIndex = 3
        Me.KontaBindingNavigator.WidoczneDEL = False
        Me.KontaBindingNavigator.WidoczneENT = False
        Me.KontaBindingNavigator.WidoczneESC = False
        Me.KontaBindingNavigator.WidoczneF1 = False
        Me.KontaBindingNavigator.WidoczneF10 = False
        Me.KontaBindingNavigator.WidoczneF11 = False
        Me.KontaBindingNavigator.WidoczneF12 = False
        Me.KontaBindingNavigator.WidoczneF2 = False
        Me.KontaBindingNavigator.WidoczneF3 = False
        Me.KontaBindingNavigator.WidoczneF4 = False
        Me.KontaBindingNavigator.WidoczneF5 = False
        Me.KontaBindingNavigator.WidoczneF6 = False
        Me.KontaBindingNavigator.WidoczneF7 = False
        Me.KontaBindingNavigator.WidoczneF8 = False
        Me.KontaBindingNavigator.WidoczneF9 = False
        Me.KontaBindingNavigator.WidoczneINS = False
        Me.KontaBindingNavigator.WidoczneSpace = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(760, 25)
        Me.Naglowek.TabIndex = 2
        '
        'DataSetKonta
        '
        Me.DataSetKonta.DataSetName = "DataSetKonta"
        Me.DataSetKonta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontasyntetyczneBindingSource
        '
        Me.KontasyntetyczneBindingSource.DataMember = "konta_syntetyczne"
        Me.KontasyntetyczneBindingSource.DataSource = Me.DataSetKonta
        '
        'Konta_syntetyczneTableAdapter
        '
        Me.Konta_syntetyczneTableAdapter.ClearBeforeFill = True
        '
        'KontoSyntetyczneDataGridViewTextBoxColumn
        '
        Me.KontoSyntetyczneDataGridViewTextBoxColumn.DataPropertyName = "konto_syntetyczne"
        Me.KontoSyntetyczneDataGridViewTextBoxColumn.HeaderText = "Konto"
        Me.KontoSyntetyczneDataGridViewTextBoxColumn.MaxInputLength = 3
        Me.KontoSyntetyczneDataGridViewTextBoxColumn.Name = "KontoSyntetyczneDataGridViewTextBoxColumn"
        Me.KontoSyntetyczneDataGridViewTextBoxColumn.Width = 70
        '
        'NazwaKontaSyntetycznegoDataGridViewTextBoxColumn
        '
        Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn.DataPropertyName = "nazwa_konta_syntetycznego"
        Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn.HeaderText = "Nazwa konta syntetycznego"
        Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn.MaxInputLength = 32
        Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn.Name = "NazwaKontaSyntetycznegoDataGridViewTextBoxColumn"
        Me.NazwaKontaSyntetycznegoDataGridViewTextBoxColumn.Width = 280
        '
        'BilansoweDataGridViewCheckBoxColumn
        '
        Me.BilansoweDataGridViewCheckBoxColumn.DataPropertyName = "bilansowe"
        Me.BilansoweDataGridViewCheckBoxColumn.HeaderText = "Bilansowe"
        Me.BilansoweDataGridViewCheckBoxColumn.Name = "BilansoweDataGridViewCheckBoxColumn"
        Me.BilansoweDataGridViewCheckBoxColumn.Width = 85
        '
        'WynikoweDataGridViewCheckBoxColumn
        '
        Me.WynikoweDataGridViewCheckBoxColumn.DataPropertyName = "wynikowe"
        Me.WynikoweDataGridViewCheckBoxColumn.HeaderText = "Wynikowe"
        Me.WynikoweDataGridViewCheckBoxColumn.Name = "WynikoweDataGridViewCheckBoxColumn"
        Me.WynikoweDataGridViewCheckBoxColumn.Width = 85
        '
        'PozabilansoweDataGridViewCheckBoxColumn
        '
        Me.PozabilansoweDataGridViewCheckBoxColumn.DataPropertyName = "pozabilansowe"
        Me.PozabilansoweDataGridViewCheckBoxColumn.HeaderText = "Pozabilansowe"
        Me.PozabilansoweDataGridViewCheckBoxColumn.Name = "PozabilansoweDataGridViewCheckBoxColumn"
        Me.PozabilansoweDataGridViewCheckBoxColumn.Width = 100
        '
        'RozrachunkoweDataGridViewCheckBoxColumn
        '
        Me.RozrachunkoweDataGridViewCheckBoxColumn.DataPropertyName = "rozrachunkowe"
        Me.RozrachunkoweDataGridViewCheckBoxColumn.HeaderText = "Rozrachunkowe"
        Me.RozrachunkoweDataGridViewCheckBoxColumn.Name = "RozrachunkoweDataGridViewCheckBoxColumn"
        Me.RozrachunkoweDataGridViewCheckBoxColumn.Width = 100
        '
        'IdokresbilansowyDataGridViewTextBoxColumn
        '
        Me.IdokresbilansowyDataGridViewTextBoxColumn.DataPropertyName = "id_okres_bilansowy"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.HeaderText = "id_okres_bilansowy"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.Name = "IdokresbilansowyDataGridViewTextBoxColumn"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.Visible = False
        '
        'IdkontosyntetyczneDataGridViewTextBoxColumn
        '
        Me.IdkontosyntetyczneDataGridViewTextBoxColumn.DataPropertyName = "id_konto_syntetyczne"
        Me.IdkontosyntetyczneDataGridViewTextBoxColumn.HeaderText = "id_konto_syntetyczne"
        Me.IdkontosyntetyczneDataGridViewTextBoxColumn.Name = "IdkontosyntetyczneDataGridViewTextBoxColumn"
        Me.IdkontosyntetyczneDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdkontosyntetyczneDataGridViewTextBoxColumn.Visible = False
        '
        'FormKontaSyntetyczneWykaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 345)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.KontaBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormKontaSyntetyczneWykaz"
        Me.Text = "Konta księgowe syntetyczne"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontasyntetyczneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents KontaBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetKonta As VelveZo.DataSetKonta
    Friend WithEvents KontasyntetyczneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Konta_syntetyczneTableAdapter As VelveZo.DataSetKontaTableAdapters.konta_syntetyczneTableAdapter
    Friend WithEvents KontoSyntetyczneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazwaKontaSyntetycznegoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BilansoweDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents WynikoweDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PozabilansoweDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RozrachunkoweDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IdokresbilansowyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdkontosyntetyczneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
