<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDziennikiWykaz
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
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.PanelOkres = New System.Windows.Forms.Panel()
        Me.LabelOkres = New System.Windows.Forms.Label()
        Me.MyComboBoxOkres = New VelveZo.myComboBox(Me.components)
        Me.DataSetDzienniki = New VelveZo.DataSetDzienniki()
        Me.DziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DziennikiTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.dziennikiTableAdapter()
        Me.DokumentyTableAdapter = New VelveZo.DataSetDziennikiTableAdapters.dokumentyTableAdapter()
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.DziennikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NazwadziennikaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IddziennikDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdokresbilansowyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypdziennikaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelOkres.SuspendLayout()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DziennikDataGridViewTextBoxColumn, Me.NazwadziennikaDataGridViewTextBoxColumn, Me.IddziennikDataGridViewTextBoxColumn, Me.IdokresbilansowyDataGridViewTextBoxColumn, Me.TypdziennikaDataGridViewTextBoxColumn})
        Me.GridMyDataGridView.DataSource = Me.DziennikiBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 57)
        Me.GridMyDataGridView.MultiSelect = False
        Me.GridMyDataGridView.myBindingNavigator = Me.DziennikiBindingNavigator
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(658, 263)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'DziennikiBindingNavigator
        '
        Me.DziennikiBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DziennikiBindingNavigator.Location = New System.Drawing.Point(0, 320)
        Me.DziennikiBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.DziennikiBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DziennikiBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.DziennikiBindingNavigator.Name = "DziennikiBindingNavigator"
        Me.DziennikiBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.DziennikiBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.DziennikiBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.DziennikiBindingNavigator.OpisF5 = "Renumeruj (F5)"
        Me.DziennikiBindingNavigator.OpisF7 = "Miesiąc (F7)"
        Me.DziennikiBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(658, 25)
        Me.DziennikiBindingNavigator.TabIndex = 3
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(658, 25)
        Me.Naglowek.TabIndex = 2
        '
        'PanelOkres
        '
        Me.PanelOkres.Controls.Add(Me.LabelOkres)
        Me.PanelOkres.Controls.Add(Me.MyComboBoxOkres)
        Me.PanelOkres.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelOkres.Location = New System.Drawing.Point(0, 25)
        Me.PanelOkres.Name = "PanelOkres"
        Me.PanelOkres.Size = New System.Drawing.Size(658, 32)
        Me.PanelOkres.TabIndex = 0
        '
        'LabelOkres
        '
        Me.LabelOkres.AutoSize = True
        Me.LabelOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelOkres.Location = New System.Drawing.Point(6, 9)
        Me.LabelOkres.Name = "LabelOkres"
        Me.LabelOkres.Size = New System.Drawing.Size(180, 15)
        Me.LabelOkres.TabIndex = 0
        Me.LabelOkres.Text = "Miesiąc do renumeracji:"
        '
        'MyComboBoxOkres
        '
        Me.MyComboBoxOkres.DataSource = Me.FkwspolneokresyBindingSource
        Me.MyComboBoxOkres.DisplayMember = "v_nazwa_okresu"
        Me.MyComboBoxOkres.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOkres.FormattingEnabled = True
        Me.MyComboBoxOkres.Location = New System.Drawing.Point(190, 5)
        Me.MyComboBoxOkres.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxOkres.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOkres.Name = "MyComboBoxOkres"
        Me.MyComboBoxOkres.Size = New System.Drawing.Size(220, 23)
        Me.MyComboBoxOkres.TabIndex = 1
        Me.MyComboBoxOkres.ValueMember = "id_okres"
        '
        'DataSetDzienniki
        '
        Me.DataSetDzienniki.DataSetName = "DataSetDzienniki"
        Me.DataSetDzienniki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DziennikiBindingSource
        '
        Me.DziennikiBindingSource.DataMember = "dzienniki"
        Me.DziennikiBindingSource.DataSource = Me.DataSetDzienniki
        '
        'DziennikiTableAdapter
        '
        Me.DziennikiTableAdapter.ClearBeforeFill = True
        '
        'DokumentyTableAdapter
        '
        Me.DokumentyTableAdapter.ClearBeforeFill = True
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
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'DziennikDataGridViewTextBoxColumn
        '
        Me.DziennikDataGridViewTextBoxColumn.DataPropertyName = "dziennik"
        Me.DziennikDataGridViewTextBoxColumn.HeaderText = "Symbol dziennika"
        Me.DziennikDataGridViewTextBoxColumn.MaxInputLength = 5
        Me.DziennikDataGridViewTextBoxColumn.Name = "DziennikDataGridViewTextBoxColumn"
        Me.DziennikDataGridViewTextBoxColumn.Width = 120
        '
        'NazwadziennikaDataGridViewTextBoxColumn
        '
        Me.NazwadziennikaDataGridViewTextBoxColumn.DataPropertyName = "nazwa_dziennika"
        Me.NazwadziennikaDataGridViewTextBoxColumn.HeaderText = "Nazwa dziennika"
        Me.NazwadziennikaDataGridViewTextBoxColumn.MaxInputLength = 32
        Me.NazwadziennikaDataGridViewTextBoxColumn.Name = "NazwadziennikaDataGridViewTextBoxColumn"
        Me.NazwadziennikaDataGridViewTextBoxColumn.Width = 400
        '
        'IddziennikDataGridViewTextBoxColumn
        '
        Me.IddziennikDataGridViewTextBoxColumn.DataPropertyName = "id_dziennik"
        Me.IddziennikDataGridViewTextBoxColumn.HeaderText = "id_dziennik"
        Me.IddziennikDataGridViewTextBoxColumn.Name = "IddziennikDataGridViewTextBoxColumn"
        Me.IddziennikDataGridViewTextBoxColumn.ReadOnly = True
        Me.IddziennikDataGridViewTextBoxColumn.Visible = False
        '
        'IdokresbilansowyDataGridViewTextBoxColumn
        '
        Me.IdokresbilansowyDataGridViewTextBoxColumn.DataPropertyName = "id_okres_bilansowy"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.HeaderText = "id_okres_bilansowy"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.Name = "IdokresbilansowyDataGridViewTextBoxColumn"
        Me.IdokresbilansowyDataGridViewTextBoxColumn.Visible = False
        '
        'TypdziennikaDataGridViewTextBoxColumn
        '
        Me.TypdziennikaDataGridViewTextBoxColumn.DataPropertyName = "typ_dziennika"
        Me.TypdziennikaDataGridViewTextBoxColumn.HeaderText = "typ_dziennika"
        Me.TypdziennikaDataGridViewTextBoxColumn.Name = "TypdziennikaDataGridViewTextBoxColumn"
        Me.TypdziennikaDataGridViewTextBoxColumn.Visible = False
        '
        'FormDziennikiWykaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 345)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.PanelOkres)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDziennikiWykaz"
        Me.Text = "Dzienniki"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelOkres.ResumeLayout(False)
        Me.PanelOkres.PerformLayout()
        CType(Me.DataSetDzienniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents PanelOkres As System.Windows.Forms.Panel
    Friend WithEvents LabelOkres As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxOkres As VelveZo.myComboBox
    Friend WithEvents DataSetDzienniki As VelveZo.DataSetDzienniki
    Friend WithEvents DziennikiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DziennikiTableAdapter As VelveZo.DataSetDziennikiTableAdapters.dziennikiTableAdapter
    Friend WithEvents DokumentyTableAdapter As VelveZo.DataSetDziennikiTableAdapters.dokumentyTableAdapter
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents DziennikDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NazwadziennikaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IddziennikDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdokresbilansowyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypdziennikaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
