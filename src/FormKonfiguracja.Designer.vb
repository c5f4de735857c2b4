<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKonfiguracja
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.KonfiguracjaDataGridView = New System.Windows.Forms.DataGridView()
        Me.OpisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WartoscDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KluczDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UkrytyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonfiguracjaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetNarzedzia = New VelveZo.DataSetNarzedzia()
        Me.KonfiguracjaTableAdapter = New VelveZo.DataSetNarzedziaTableAdapters.konfiguracjaTableAdapter()
        CType(Me.KonfiguracjaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonfiguracjaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetNarzedzia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KonfiguracjaDataGridView
        '
        Me.KonfiguracjaDataGridView.AllowUserToAddRows = False
        Me.KonfiguracjaDataGridView.AllowUserToDeleteRows = False
        Me.KonfiguracjaDataGridView.AllowUserToResizeColumns = False
        Me.KonfiguracjaDataGridView.AllowUserToResizeRows = False
        Me.KonfiguracjaDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KonfiguracjaDataGridView.AutoGenerateColumns = False
        Me.KonfiguracjaDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.KonfiguracjaDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KonfiguracjaDataGridView.ColumnHeadersVisible = False
        Me.KonfiguracjaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OpisDataGridViewTextBoxColumn, Me.WartoscDataGridViewTextBoxColumn, Me.KluczDataGridViewTextBoxColumn, Me.UkrytyDataGridViewTextBoxColumn})
        Me.KonfiguracjaDataGridView.DataSource = Me.KonfiguracjaBindingSource
        Me.KonfiguracjaDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.KonfiguracjaDataGridView.MultiSelect = False
        Me.KonfiguracjaDataGridView.Name = "KonfiguracjaDataGridView"
        Me.KonfiguracjaDataGridView.RowHeadersVisible = False
        Me.KonfiguracjaDataGridView.Size = New System.Drawing.Size(580, 350)
        Me.KonfiguracjaDataGridView.TabIndex = 1
        '
        'OpisDataGridViewTextBoxColumn
        '
        Me.OpisDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.OpisDataGridViewTextBoxColumn.DataPropertyName = "opis"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OpisDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.OpisDataGridViewTextBoxColumn.HeaderText = "opis"
        Me.OpisDataGridViewTextBoxColumn.Name = "OpisDataGridViewTextBoxColumn"
        Me.OpisDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpisDataGridViewTextBoxColumn.Width = 5
        '
        'WartoscDataGridViewTextBoxColumn
        '
        Me.WartoscDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WartoscDataGridViewTextBoxColumn.DataPropertyName = "wartosc"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WartoscDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.WartoscDataGridViewTextBoxColumn.HeaderText = "wartosc"
        Me.WartoscDataGridViewTextBoxColumn.Name = "WartoscDataGridViewTextBoxColumn"
        '
        'KluczDataGridViewTextBoxColumn
        '
        Me.KluczDataGridViewTextBoxColumn.DataPropertyName = "klucz"
        Me.KluczDataGridViewTextBoxColumn.HeaderText = "klucz"
        Me.KluczDataGridViewTextBoxColumn.Name = "KluczDataGridViewTextBoxColumn"
        Me.KluczDataGridViewTextBoxColumn.Visible = False
        '
        'UkrytyDataGridViewTextBoxColumn
        '
        Me.UkrytyDataGridViewTextBoxColumn.DataPropertyName = "ukryty"
        Me.UkrytyDataGridViewTextBoxColumn.HeaderText = "ukryty"
        Me.UkrytyDataGridViewTextBoxColumn.Name = "UkrytyDataGridViewTextBoxColumn"
        Me.UkrytyDataGridViewTextBoxColumn.Visible = False
        '
        'KonfiguracjaBindingSource
        '
        Me.KonfiguracjaBindingSource.DataMember = "konfiguracja"
        Me.KonfiguracjaBindingSource.DataSource = Me.DataSetNarzedzia
        '
        'DataSetNarzedzia
        '
        Me.DataSetNarzedzia.DataSetName = "DataSetNarzedzia"
        Me.DataSetNarzedzia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KonfiguracjaTableAdapter
        '
        Me.KonfiguracjaTableAdapter.ClearBeforeFill = True
        '
        'FormKonfiguracja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(604, 374)
        Me.Controls.Add(Me.KonfiguracjaDataGridView)
        Me.Name = "FormKonfiguracja"
        Me.Text = "Konfiguracja"
        CType(Me.KonfiguracjaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonfiguracjaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetNarzedzia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KonfiguracjaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataSetNarzedzia As VelveZo.DataSetNarzedzia
    Friend WithEvents KonfiguracjaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KonfiguracjaTableAdapter As VelveZo.DataSetNarzedziaTableAdapters.konfiguracjaTableAdapter
    Friend WithEvents OpisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WartoscDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KluczDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UkrytyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
