<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormKontaAtrybutyKont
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.DataSetKonta = New VelveZo.DataSetKonta()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.AtrybutykontBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Atrybuty_kontTableAdapter = New VelveZo.DataSetKontaTableAdapters.atrybuty_kontTableAdapter()
        Me.RodzajeatrybutowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rodzaje_atrybutowTableAdapter = New VelveZo.DataSetKontaTableAdapters.rodzaje_atrybutowTableAdapter()
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn = New VelveZo.myDataGridViewComboBoxColumn()
        Me.AtrybutkontaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdkontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdatrybutkontaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtrybutykontBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RodzajeatrybutowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdrodzajatrybutuDataGridViewTextBoxColumn, Me.AtrybutkontaDataGridViewTextBoxColumn, Me.IdkontoDataGridViewTextBoxColumn, Me.IdatrybutkontaDataGridViewTextBoxColumn})
        Me.GridMyDataGridView.DataSource = Me.AtrybutykontBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(677, 295)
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
        Me.DziennikiBindingNavigator.OdblokowaneDEL = False
        Me.DziennikiBindingNavigator.OdblokowaneENT = False
        Me.DziennikiBindingNavigator.OdblokowaneESC = False
        Me.DziennikiBindingNavigator.OdblokowaneF1 = False
        Me.DziennikiBindingNavigator.OdblokowaneF10 = False
        Me.DziennikiBindingNavigator.OdblokowaneF11 = False
        Me.DziennikiBindingNavigator.OdblokowaneF12 = False
        Me.DziennikiBindingNavigator.OdblokowaneF2 = False
        Me.DziennikiBindingNavigator.OdblokowaneF3 = False
        Me.DziennikiBindingNavigator.OdblokowaneF4 = False
        Me.DziennikiBindingNavigator.OdblokowaneF5 = False
        Me.DziennikiBindingNavigator.OdblokowaneF6 = False
        Me.DziennikiBindingNavigator.OdblokowaneF7 = False
        Me.DziennikiBindingNavigator.OdblokowaneF8 = False
        Me.DziennikiBindingNavigator.OdblokowaneF9 = False
        Me.DziennikiBindingNavigator.OdblokowaneINS = False
        Me.DziennikiBindingNavigator.OdblokowaneMOVE = True
        Me.DziennikiBindingNavigator.OdblokowaneSpace = False
        Me.DziennikiBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.DziennikiBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.DziennikiBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.DziennikiBindingNavigator.OpisF1 = "F1"
        Me.DziennikiBindingNavigator.OpisF10 = "F10"
        Me.DziennikiBindingNavigator.OpisF11 = "F11"
        Me.DziennikiBindingNavigator.OpisF12 = "F12"
        Me.DziennikiBindingNavigator.OpisF2 = "F2"
        Me.DziennikiBindingNavigator.OpisF3 = "F3"
        Me.DziennikiBindingNavigator.OpisF4 = "F4"
        Me.DziennikiBindingNavigator.OpisF5 = "F5"
        Me.DziennikiBindingNavigator.OpisF6 = "F6"
        Me.DziennikiBindingNavigator.OpisF7 = "F7"
        Me.DziennikiBindingNavigator.OpisF8 = "F8"
        Me.DziennikiBindingNavigator.OpisF9 = "F9"
        Me.DziennikiBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.DziennikiBindingNavigator.OpisSpace = "Space"
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(677, 25)
        Me.DziennikiBindingNavigator.TabIndex = 3
        Me.DziennikiBindingNavigator.WidoczneDEL = False
        Me.DziennikiBindingNavigator.WidoczneENT = False
        Me.DziennikiBindingNavigator.WidoczneESC = False
        Me.DziennikiBindingNavigator.WidoczneF1 = False
        Me.DziennikiBindingNavigator.WidoczneF10 = False
        Me.DziennikiBindingNavigator.WidoczneF11 = False
        Me.DziennikiBindingNavigator.WidoczneF12 = False
        Me.DziennikiBindingNavigator.WidoczneF2 = False
        Me.DziennikiBindingNavigator.WidoczneF3 = False
        Me.DziennikiBindingNavigator.WidoczneF4 = False
        Me.DziennikiBindingNavigator.WidoczneF5 = False
        Me.DziennikiBindingNavigator.WidoczneF6 = False
        Me.DziennikiBindingNavigator.WidoczneF7 = False
        Me.DziennikiBindingNavigator.WidoczneF8 = False
        Me.DziennikiBindingNavigator.WidoczneF9 = False
        Me.DziennikiBindingNavigator.WidoczneINS = False
        Me.DziennikiBindingNavigator.WidoczneSpace = False
        '
        'DataSetKonta
        '
        Me.DataSetKonta.DataSetName = "DataSetKonta"
        Me.DataSetKonta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(677, 25)
        Me.Naglowek.TabIndex = 2
        '
        'AtrybutykontBindingSource
        '
        Me.AtrybutykontBindingSource.DataMember = "atrybuty_kont"
        Me.AtrybutykontBindingSource.DataSource = Me.DataSetKonta
        '
        'Atrybuty_kontTableAdapter
        '
        Me.Atrybuty_kontTableAdapter.ClearBeforeFill = True
        '
        'RodzajeatrybutowBindingSource
        '
        Me.RodzajeatrybutowBindingSource.DataMember = "rodzaje_atrybutow"
        Me.RodzajeatrybutowBindingSource.DataSource = Me.DataSetKonta
        '
        'Rodzaje_atrybutowTableAdapter
        '
        Me.Rodzaje_atrybutowTableAdapter.ClearBeforeFill = True
        '
        'IdrodzajatrybutuDataGridViewTextBoxColumn
        '
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.DataPropertyName = "id_rodzaj_atrybutu"
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.DataSource = Me.RodzajeatrybutowBindingSource
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.DisplayMember = "rodzaj_atrybutu"
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.HeaderText = "Artybut"
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.Name = "IdrodzajatrybutuDataGridViewTextBoxColumn"
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.ValueMember = "id_rodzaj_atrybutu"
        Me.IdrodzajatrybutuDataGridViewTextBoxColumn.Width = 200
        '
        'AtrybutkontaDataGridViewTextBoxColumn
        '
        Me.AtrybutkontaDataGridViewTextBoxColumn.DataPropertyName = "atrybut_konta"
        Me.AtrybutkontaDataGridViewTextBoxColumn.HeaderText = "Wartość"
        Me.AtrybutkontaDataGridViewTextBoxColumn.Name = "AtrybutkontaDataGridViewTextBoxColumn"
        Me.AtrybutkontaDataGridViewTextBoxColumn.Width = 400
        '
        'IdkontoDataGridViewTextBoxColumn
        '
        Me.IdkontoDataGridViewTextBoxColumn.DataPropertyName = "id_konto"
        Me.IdkontoDataGridViewTextBoxColumn.HeaderText = "id_konto"
        Me.IdkontoDataGridViewTextBoxColumn.Name = "IdkontoDataGridViewTextBoxColumn"
        Me.IdkontoDataGridViewTextBoxColumn.Visible = False
        '
        'IdatrybutkontaDataGridViewTextBoxColumn
        '
        Me.IdatrybutkontaDataGridViewTextBoxColumn.DataPropertyName = "id_atrybut_konta"
        Me.IdatrybutkontaDataGridViewTextBoxColumn.HeaderText = "id_atrybut_konta"
        Me.IdatrybutkontaDataGridViewTextBoxColumn.Name = "IdatrybutkontaDataGridViewTextBoxColumn"
        Me.IdatrybutkontaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdatrybutkontaDataGridViewTextBoxColumn.Visible = False
        '
        'FormKontaAtrybutyKont
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 345)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormKontaAtrybutyKont"
        Me.Text = "Atrybuty konta księgowego"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtrybutykontBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RodzajeatrybutowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetKonta As VelveZo.DataSetKonta
    Friend WithEvents AtrybutykontBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Atrybuty_kontTableAdapter As VelveZo.DataSetKontaTableAdapters.atrybuty_kontTableAdapter
    Friend WithEvents RodzajeatrybutowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Rodzaje_atrybutowTableAdapter As VelveZo.DataSetKontaTableAdapters.rodzaje_atrybutowTableAdapter
    Friend WithEvents IdrodzajatrybutuDataGridViewTextBoxColumn As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents AtrybutkontaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdkontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdatrybutkontaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
