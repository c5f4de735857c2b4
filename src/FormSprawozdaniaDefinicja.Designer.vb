<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSprawozdaniaDefinicja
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
        components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSprawozdaniaDefinicja))
        Me.FksprawozdaniasymboleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetSprawozdania = New VelveZo.DataSetSprawozdania()
        Me.FkznakBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SprawozdaniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SprawozdaniaTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter()
        Me.Fk_sprawozdania_symboleTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_symboleTableAdapter()
        Me.Fk_znakTableAdapter = New VelveZo.DataSetSprawozdaniaTableAdapters.fk_znakTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.funkcja_column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.parametr_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.opis_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.znak_column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.id_sprawozdanie_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.symbol_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pole_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        CType(Me.FksprawozdaniasymboleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkznakBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprawozdaniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FksprawozdaniasymboleBindingSource
        '
        Me.FksprawozdaniasymboleBindingSource.DataMember = "fk_sprawozdania_symbole"
        Me.FksprawozdaniasymboleBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'DataSetSprawozdania
        '
        Me.DataSetSprawozdania.DataSetName = "DataSetSprawozdania"
        Me.DataSetSprawozdania.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkznakBindingSource
        '
        Me.FkznakBindingSource.DataMember = "fk_znak"
        Me.FkznakBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'SprawozdaniaBindingSource
        '
        Me.SprawozdaniaBindingSource.DataMember = "sprawozdania"
        Me.SprawozdaniaBindingSource.DataSource = Me.DataSetSprawozdania
        '
        'SprawozdaniaTableAdapter
        '
        Me.SprawozdaniaTableAdapter.ClearBeforeFill = True
        '
        'Fk_sprawozdania_symboleTableAdapter
        '
        Me.Fk_sprawozdania_symboleTableAdapter.ClearBeforeFill = True
        '
        'Fk_znakTableAdapter
        '
        Me.Fk_znakTableAdapter.ClearBeforeFill = True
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.funkcja_column, Me.parametr_column, Me.opis_column, Me.znak_column, Me.id_sprawozdanie_column, Me.symbol_column, Me.pole_column})
        Me.GridMyDataGridView.DataSource = Me.SprawozdaniaBindingSource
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(672, 167)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'funkcja_column
        '
        Me.funkcja_column.DataPropertyName = "funkcja"
        Me.funkcja_column.DataSource = Me.FksprawozdaniasymboleBindingSource
        Me.funkcja_column.DisplayMember = "nazwa"
        Me.funkcja_column.HeaderText = "Funkcja"
        Me.funkcja_column.MaxDropDownItems = 20
        Me.funkcja_column.Name = "funkcja_column"
        Me.funkcja_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.funkcja_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.funkcja_column.ValueMember = "symbol"
        Me.funkcja_column.Width = 250
        '
        'parametr_column
        '
        Me.parametr_column.DataPropertyName = "parametr"
        Me.parametr_column.HeaderText = "Parametr (konto, kwota)"
        Me.parametr_column.Name = "parametr_column"
        Me.parametr_column.Width = 250
        '
        'opis_column
        '
        Me.opis_column.DataPropertyName = "opis"
        Me.opis_column.HeaderText = "Nazwa działalności"
        Me.opis_column.Name = "opis_column"
        Me.opis_column.Visible = False
        Me.opis_column.Width = 300
        '
        'znak_column
        '
        Me.znak_column.DataPropertyName = "znak"
        Me.znak_column.DataSource = Me.FkznakBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.znak_column.DefaultCellStyle = DataGridViewCellStyle4
        Me.znak_column.DisplayMember = "nazwa"
        Me.znak_column.HeaderText = "Znak"
        Me.znak_column.Name = "znak_column"
        Me.znak_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.znak_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.znak_column.ValueMember = "znak"
        Me.znak_column.Width = 60
        '
        'id_sprawozdanie_column
        '
        Me.id_sprawozdanie_column.DataPropertyName = "id_sprawozdanie"
        Me.id_sprawozdanie_column.HeaderText = "id_sprawozdanie"
        Me.id_sprawozdanie_column.Name = "id_sprawozdanie_column"
        Me.id_sprawozdanie_column.ReadOnly = True
        Me.id_sprawozdanie_column.Visible = False
        '
        'symbol_column
        '
        Me.symbol_column.DataPropertyName = "symbol"
        Me.symbol_column.HeaderText = "symbol"
        Me.symbol_column.Name = "symbol_column"
        Me.symbol_column.Visible = False
        '
        'pole_column
        '
        Me.pole_column.DataPropertyName = "pole"
        Me.pole_column.HeaderText = "pole"
        Me.pole_column.Name = "pole_column"
        Me.pole_column.Visible = False
        '
        'DziennikiBindingNavigator
        '
        Me.DziennikiBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DziennikiBindingNavigator.ImageDEL = CType(resources.GetObject("DziennikiBindingNavigator.ImageDEL"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageENT = CType(resources.GetObject("DziennikiBindingNavigator.ImageENT"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageESC = CType(resources.GetObject("DziennikiBindingNavigator.ImageESC"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF1 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF1"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF10 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF10"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF11 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF11"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF12 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF2 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF3 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF4 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF5 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF5"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF6 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF7 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF8 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageF9 = CType(resources.GetObject("DziennikiBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageINS = CType(resources.GetObject("DziennikiBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.ImageSpace = CType(resources.GetObject("DziennikiBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.DziennikiBindingNavigator.Location = New System.Drawing.Point(0, 192)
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
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(672, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(672, 25)
        Me.Naglowek.TabIndex = 2
        '
        'FormSprawozdaniaDefinicja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 217)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormSprawozdaniaDefinicja"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Definicja"
        CType(Me.FksprawozdaniasymboleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSprawozdania, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkznakBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprawozdaniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetSprawozdania As VelveZo.DataSetSprawozdania
    Friend WithEvents SprawozdaniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SprawozdaniaTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter
    Friend WithEvents FksprawozdaniasymboleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_sprawozdania_symboleTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_sprawozdania_symboleTableAdapter
    Friend WithEvents FkznakBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_znakTableAdapter As VelveZo.DataSetSprawozdaniaTableAdapters.fk_znakTableAdapter
    Friend WithEvents funkcja_column As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents parametr_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents opis_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents znak_column As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents id_sprawozdanie_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents symbol_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pole_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
