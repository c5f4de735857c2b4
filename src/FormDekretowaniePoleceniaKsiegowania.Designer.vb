<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowaniePoleceniaKsiegowania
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
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.MiejscaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MiejscaTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.miejscaTableAdapter()
        Me.OperacjeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WzorceksiegowanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoleceniaksiegowaniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Polecenia_ksiegowaniaTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.polecenia_ksiegowaniaTableAdapter()
        Me.OperacjeTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.operacjeTableAdapter()
        Me.Wzorce_ksiegowanTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.id_miejsce_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.id_operacja_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.id_wzorzec_ksiegowania_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rejestr_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.infiks_yy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_polecenie_ksiegowania_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typ_miejsca_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiejscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WzorceksiegowanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoleceniaksiegowaniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MiejscaBindingSource
        '
        Me.MiejscaBindingSource.DataMember = "miejsca"
        Me.MiejscaBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'MiejscaTableAdapter
        '
        Me.MiejscaTableAdapter.ClearBeforeFill = True
        '
        'OperacjeBindingSource
        '
        Me.OperacjeBindingSource.DataMember = "operacje"
        Me.OperacjeBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'WzorceksiegowanBindingSource
        '
        Me.WzorceksiegowanBindingSource.DataMember = "wzorce_ksiegowan"
        Me.WzorceksiegowanBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'PoleceniaksiegowaniaBindingSource
        '
        Me.PoleceniaksiegowaniaBindingSource.DataMember = "polecenia_ksiegowania"
        Me.PoleceniaksiegowaniaBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Polecenia_ksiegowaniaTableAdapter
        '
        Me.Polecenia_ksiegowaniaTableAdapter.ClearBeforeFill = True
        '
        'OperacjeTableAdapter
        '
        Me.OperacjeTableAdapter.ClearBeforeFill = True
        '
        'Wzorce_ksiegowanTableAdapter
        '
        Me.Wzorce_ksiegowanTableAdapter.ClearBeforeFill = True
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_miejsce_column, Me.id_operacja_column, Me.id_wzorzec_ksiegowania_column, Me.dziennik_column, Me.rejestr_column, Me.infiks_yy_column, Me.id_polecenie_ksiegowania_column, Me.typ_miejsca_column})
        Me.GridMyDataGridView.DataSource = Me.PoleceniaksiegowaniaBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(930, 416)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'DziennikiBindingNavigator
        '
        Me.DziennikiBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DziennikiBindingNavigator.Location = New System.Drawing.Point(0, 441)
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
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(930, 25)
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
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(930, 25)
        Me.Naglowek.TabIndex = 2
        '
        'id_miejsce_column
        '
        Me.id_miejsce_column.DataPropertyName = "id_miejsce"
        Me.id_miejsce_column.DataSource = Me.MiejscaBindingSource
        Me.id_miejsce_column.DisplayMember = "nazwa_miejsca"
        Me.id_miejsce_column.HeaderText = "Miejsce"
        Me.id_miejsce_column.Name = "id_miejsce_column"
        Me.id_miejsce_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_miejsce_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.id_miejsce_column.ValueMember = "id_miejsce"
        Me.id_miejsce_column.Width = 180
        '
        'id_operacja_column
        '
        Me.id_operacja_column.DataPropertyName = "id_operacja"
        Me.id_operacja_column.DataSource = Me.OperacjeBindingSource
        Me.id_operacja_column.DisplayMember = "nazwa_operacji"
        Me.id_operacja_column.HeaderText = "Operacja"
        Me.id_operacja_column.Name = "id_operacja_column"
        Me.id_operacja_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_operacja_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.id_operacja_column.ValueMember = "id_operacja"
        Me.id_operacja_column.Width = 180
        '
        'id_wzorzec_ksiegowania_column
        '
        Me.id_wzorzec_ksiegowania_column.DataPropertyName = "id_wzorzec_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.DataSource = Me.WzorceksiegowanBindingSource
        Me.id_wzorzec_ksiegowania_column.DisplayMember = "nazwa_wzorca_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.HeaderText = "Wzorzec księgowania"
        Me.id_wzorzec_ksiegowania_column.Name = "id_wzorzec_ksiegowania_column"
        Me.id_wzorzec_ksiegowania_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_wzorzec_ksiegowania_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.id_wzorzec_ksiegowania_column.ValueMember = "id_wzorzec_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.Width = 240
        '
        'dziennik_column
        '
        Me.dziennik_column.DataPropertyName = "dziennik"
        Me.dziennik_column.HeaderText = "Dziennik"
        Me.dziennik_column.MaxInputLength = 5
        Me.dziennik_column.Name = "dziennik_column"
        Me.dziennik_column.Width = 75
        '
        'rejestr_column
        '
        Me.rejestr_column.DataPropertyName = "rejestr"
        Me.rejestr_column.HeaderText = "Rejestr"
        Me.rejestr_column.MaxInputLength = 5
        Me.rejestr_column.Name = "rejestr_column"
        Me.rejestr_column.Width = 75
        '
        'infiks_yy_column
        '
        Me.infiks_yy_column.DataPropertyName = "infiks_yy"
        Me.infiks_yy_column.HeaderText = "Parametr yy"
        Me.infiks_yy_column.MaxInputLength = 10
        Me.infiks_yy_column.Name = "infiks_yy_column"
        '
        'id_polecenie_ksiegowania_column
        '
        Me.id_polecenie_ksiegowania_column.DataPropertyName = "id_polecenie_ksiegowania"
        Me.id_polecenie_ksiegowania_column.HeaderText = "id_polecenie_ksiegowania"
        Me.id_polecenie_ksiegowania_column.Name = "id_polecenie_ksiegowania_column"
        Me.id_polecenie_ksiegowania_column.ReadOnly = True
        Me.id_polecenie_ksiegowania_column.Visible = False
        '
        'typ_miejsca_column
        '
        Me.typ_miejsca_column.DataPropertyName = "typ_miejsca"
        Me.typ_miejsca_column.HeaderText = "typ_miejsca"
        Me.typ_miejsca_column.Name = "typ_miejsca_column"
        Me.typ_miejsca_column.Visible = False
        '
        'FormDekretowaniePoleceniaKsiegowania
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 466)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowaniePoleceniaKsiegowania"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Polecenia księgowania"
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiejscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WzorceksiegowanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoleceniaksiegowaniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As myBindingNavigator
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents MiejscaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MiejscaTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.miejscaTableAdapter
    Friend WithEvents PoleceniaksiegowaniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Polecenia_ksiegowaniaTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.polecenia_ksiegowaniaTableAdapter
    Friend WithEvents OperacjeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WzorceksiegowanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OperacjeTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.operacjeTableAdapter
    Friend WithEvents Wzorce_ksiegowanTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter
    Friend WithEvents id_miejsce_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents id_operacja_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents id_wzorzec_ksiegowania_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rejestr_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents infiks_yy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_polecenie_ksiegowania_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents typ_miejsca_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
