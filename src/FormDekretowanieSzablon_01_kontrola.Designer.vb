<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieSzablon_01_kontrola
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle130 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle131 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle145 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle146 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle147 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle148 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDekretowanieSzablon_01_kontrola))
        Me.DataSetWspolne = New VelveZo.DataSetWspolne
        Me.FkwspolnestawkivatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_stawki_vatTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_stawki_vatTableAdapter
        Me.ArkuszkontrolnyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.id_stawka_vat_column = New VelveZo.myDataGridViewComboBoxColumn
        Me.ilosc_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ilosc_w_opakowaniu_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cena_zakupu_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cena_detaliczna_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.x = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.netto_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vat_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.brutto_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.detaliczna_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vat_detaliczny_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.marza_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.procent_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.id_arkusz_kontrolny_column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator
        Me.Naglowek = New VelveZo.StatusStripNaglowek
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnestawkivatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArkuszkontrolnyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolnestawkivatBindingSource
        '
        Me.FkwspolnestawkivatBindingSource.DataMember = "fk_wspolne_stawki_vat"
        Me.FkwspolnestawkivatBindingSource.DataSource = Me.DataSetWspolne
        '
        'Fk_wspolne_stawki_vatTableAdapter
        '
        Me.Fk_wspolne_stawki_vatTableAdapter.ClearBeforeFill = True
        '
        'ArkuszkontrolnyBindingSource
        '
        Me.ArkuszkontrolnyBindingSource.DataMember = "arkusz_kontrolny"
        Me.ArkuszkontrolnyBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle126.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle126.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle126.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle126.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle126.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle126
        Me.GridMyDataGridView.ColumnHeadersHeight = 60
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_stawka_vat_column, Me.ilosc_column, Me.ilosc_w_opakowaniu_column, Me.cena_zakupu_column, Me.cena_detaliczna_column, Me.x, Me.netto_column, Me.vat_column, Me.brutto_column, Me.detaliczna_column, Me.vat_detaliczny_column, Me.marza_column, Me.procent_column, Me.id_arkusz_kontrolny_column})
        Me.GridMyDataGridView.DataSource = Me.ArkuszkontrolnyBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.DziennikiBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle130.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle130.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle130.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle130.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle130.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle130.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle130
        DataGridViewCellStyle131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle131
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(1143, 399)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'id_stawka_vat_column
        '
        Me.id_stawka_vat_column.DataPropertyName = "id_stawka_vat"
        Me.id_stawka_vat_column.DataSource = Me.FkwspolnestawkivatBindingSource
        DataGridViewCellStyle145.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.id_stawka_vat_column.DefaultCellStyle = DataGridViewCellStyle145
        Me.id_stawka_vat_column.DisplayMember = "v_opis"
        Me.id_stawka_vat_column.HeaderText = "Stawka VAT"
        Me.id_stawka_vat_column.Name = "id_stawka_vat_column"
        Me.id_stawka_vat_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_stawka_vat_column.ValueMember = "id_stawka_vat"
        Me.id_stawka_vat_column.Width = 60
        '
        'ilosc_column
        '
        Me.ilosc_column.DataPropertyName = "ilosc"
        DataGridViewCellStyle146.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle146.BackColor = System.Drawing.Color.LemonChiffon
        Me.ilosc_column.DefaultCellStyle = DataGridViewCellStyle146
        Me.ilosc_column.HeaderText = "Ilość"
        Me.ilosc_column.Name = "ilosc_column"
        Me.ilosc_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ilosc_column.Width = 80
        '
        'ilosc_w_opakowaniu_column
        '
        Me.ilosc_w_opakowaniu_column.DataPropertyName = "ilosc_w_opakowaniu"
        DataGridViewCellStyle147.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle147.BackColor = System.Drawing.Color.LemonChiffon
        Me.ilosc_w_opakowaniu_column.DefaultCellStyle = DataGridViewCellStyle147
        Me.ilosc_w_opakowaniu_column.HeaderText = "Ilość w opakowaniu"
        Me.ilosc_w_opakowaniu_column.Name = "ilosc_w_opakowaniu_column"
        Me.ilosc_w_opakowaniu_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ilosc_w_opakowaniu_column.Width = 80
        '
        'cena_zakupu_column
        '
        Me.cena_zakupu_column.DataPropertyName = "cena_zakupu"
        DataGridViewCellStyle148.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle148.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle148.Format = "N2"
        Me.cena_zakupu_column.DefaultCellStyle = DataGridViewCellStyle148
        Me.cena_zakupu_column.HeaderText = "Cena zakupu"
        Me.cena_zakupu_column.Name = "cena_zakupu_column"
        Me.cena_zakupu_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cena_zakupu_column.Width = 80
        '
        'cena_detaliczna_column
        '
        Me.cena_detaliczna_column.DataPropertyName = "cena_detaliczna"
        DataGridViewCellStyle149.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle149.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle149.Format = "N2"
        Me.cena_detaliczna_column.DefaultCellStyle = DataGridViewCellStyle149
        Me.cena_detaliczna_column.HeaderText = "Cena detaliczna"
        Me.cena_detaliczna_column.Name = "cena_detaliczna_column"
        Me.cena_detaliczna_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cena_detaliczna_column.Width = 80
        '
        'x
        '
        DataGridViewCellStyle150.BackColor = System.Drawing.Color.Gray
        Me.x.DefaultCellStyle = DataGridViewCellStyle150
        Me.x.HeaderText = ""
        Me.x.Name = "x"
        Me.x.Width = 10
        '
        'netto_column
        '
        Me.netto_column.DataPropertyName = "netto"
        DataGridViewCellStyle151.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle151.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle151.Format = "N2"
        Me.netto_column.DefaultCellStyle = DataGridViewCellStyle151
        Me.netto_column.HeaderText = "Netto"
        Me.netto_column.Name = "netto_column"
        Me.netto_column.ReadOnly = True
        Me.netto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.netto_column.Width = 90
        '
        'vat_column
        '
        Me.vat_column.DataPropertyName = "vat"
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle152.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle152.Format = "N2"
        Me.vat_column.DefaultCellStyle = DataGridViewCellStyle152
        Me.vat_column.HeaderText = "Vat"
        Me.vat_column.Name = "vat_column"
        Me.vat_column.ReadOnly = True
        Me.vat_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vat_column.Width = 90
        '
        'brutto_column
        '
        Me.brutto_column.DataPropertyName = "brutto"
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle153.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle153.Format = "N2"
        Me.brutto_column.DefaultCellStyle = DataGridViewCellStyle153
        Me.brutto_column.HeaderText = "Brutto"
        Me.brutto_column.Name = "brutto_column"
        Me.brutto_column.ReadOnly = True
        Me.brutto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.brutto_column.Width = 90
        '
        'detaliczna_column
        '
        Me.detaliczna_column.DataPropertyName = "detaliczna"
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle154.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle154.Format = "N2"
        Me.detaliczna_column.DefaultCellStyle = DataGridViewCellStyle154
        Me.detaliczna_column.HeaderText = "Detaliczna"
        Me.detaliczna_column.Name = "detaliczna_column"
        Me.detaliczna_column.ReadOnly = True
        Me.detaliczna_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vat_detaliczny_column
        '
        Me.vat_detaliczny_column.DataPropertyName = "vat_detaliczny"
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle155.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle155.Format = "N2"
        Me.vat_detaliczny_column.DefaultCellStyle = DataGridViewCellStyle155
        Me.vat_detaliczny_column.HeaderText = "Vat detaliczny"
        Me.vat_detaliczny_column.Name = "vat_detaliczny_column"
        Me.vat_detaliczny_column.ReadOnly = True
        Me.vat_detaliczny_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'marza_column
        '
        Me.marza_column.DataPropertyName = "marza"
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle156.Format = "N2"
        Me.marza_column.DefaultCellStyle = DataGridViewCellStyle156
        Me.marza_column.HeaderText = "Marża"
        Me.marza_column.Name = "marza_column"
        Me.marza_column.ReadOnly = True
        Me.marza_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'procent_column
        '
        Me.procent_column.DataPropertyName = "procent"
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle157.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle157.Format = "P1"
        Me.procent_column.DefaultCellStyle = DataGridViewCellStyle157
        Me.procent_column.HeaderText = "Marża %"
        Me.procent_column.Name = "procent_column"
        Me.procent_column.ReadOnly = True
        Me.procent_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'id_arkusz_kontrolny_column
        '
        Me.id_arkusz_kontrolny_column.DataPropertyName = "id_arkusz_kontrolny"
        Me.id_arkusz_kontrolny_column.HeaderText = "id_arkusz_kontrolny"
        Me.id_arkusz_kontrolny_column.Name = "id_arkusz_kontrolny_column"
        Me.id_arkusz_kontrolny_column.Visible = False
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
        Me.DziennikiBindingNavigator.ImageF12 = My.Resources.Resources.ImportXMLHS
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
        Me.DziennikiBindingNavigator.Location = New System.Drawing.Point(0, 424)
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
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(1143, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(1143, 25)
        Me.Naglowek.TabIndex = 2
        '
        'FormDekretowanieSzablon_01_kontrola
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1143, 449)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowanieSzablon_01_kontrola"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arkusz kontrolny"
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnestawkivatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArkuszkontrolnyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolnestawkivatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_stawki_vatTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_stawki_vatTableAdapter
    Friend WithEvents ArkuszkontrolnyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents id_stawka_vat_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents ilosc_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ilosc_w_opakowaniu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cena_zakupu_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cena_detaliczna_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents netto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vat_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents brutto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents detaliczna_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vat_detaliczny_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marza_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents procent_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_arkusz_kontrolny_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
