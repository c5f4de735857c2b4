<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieWzorceKsiegowanPozycje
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDekretowanieWzorceKsiegowanPozycje))
        Me.ElementyBindingSource_kwota = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.ElementyBindingSource_tresc = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElementyBindingSource_uwagi = New System.Windows.Forms.BindingSource(Me.components)
        Me.WzorceksiegowanpozycjeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Wzorce_ksiegowan_pozycjeTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowan_pozycjeTableAdapter()
        Me.ElementyTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.elementyTableAdapter()
        Me.ElementyBindingSource_warunek = New System.Windows.Forms.BindingSource(Me.components)
        Me.WzorceksiegowanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Wzorce_ksiegowanTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.GridBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.skladnik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.zaklad_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wydzial_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dzial_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_element_warunek_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.strona_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_element_kwota_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.id_element_tresc_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.id_element_uwagi_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.id_wzorzec_ksiegowania_pozycja_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_wzorzec_ksiegowania_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ElementyBindingSource_kwota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElementyBindingSource_tresc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElementyBindingSource_uwagi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WzorceksiegowanpozycjeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElementyBindingSource_warunek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WzorceksiegowanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElementyBindingSource_kwota
        '
        Me.ElementyBindingSource_kwota.DataMember = "elementy"
        Me.ElementyBindingSource_kwota.DataSource = Me.DataSetDekretowanie
        Me.ElementyBindingSource_kwota.Filter = " "
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ElementyBindingSource_tresc
        '
        Me.ElementyBindingSource_tresc.DataMember = "elementy"
        Me.ElementyBindingSource_tresc.DataSource = Me.DataSetDekretowanie
        '
        'ElementyBindingSource_uwagi
        '
        Me.ElementyBindingSource_uwagi.DataMember = "elementy"
        Me.ElementyBindingSource_uwagi.DataSource = Me.DataSetDekretowanie
        '
        'WzorceksiegowanpozycjeBindingSource
        '
        Me.WzorceksiegowanpozycjeBindingSource.DataMember = "wzorce_ksiegowan_pozycje"
        Me.WzorceksiegowanpozycjeBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Wzorce_ksiegowan_pozycjeTableAdapter
        '
        Me.Wzorce_ksiegowan_pozycjeTableAdapter.ClearBeforeFill = True
        '
        'ElementyTableAdapter
        '
        Me.ElementyTableAdapter.ClearBeforeFill = True
        '
        'ElementyBindingSource_warunek
        '
        Me.ElementyBindingSource_warunek.DataMember = "elementy"
        Me.ElementyBindingSource_warunek.DataSource = Me.DataSetDekretowanie
        '
        'WzorceksiegowanBindingSource
        '
        Me.WzorceksiegowanBindingSource.DataMember = "wzorce_ksiegowan"
        Me.WzorceksiegowanBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Wzorce_ksiegowanTableAdapter
        '
        Me.Wzorce_ksiegowanTableAdapter.ClearBeforeFill = True
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.skladnik_column, Me.zaklad_column, Me.wydzial_column, Me.dzial_column, Me.id_element_warunek_column, Me.strona_column, Me.konto_column, Me.id_element_kwota_column, Me.id_element_tresc_column, Me.id_element_uwagi_column, Me.id_wzorzec_ksiegowania_pozycja_column, Me.id_wzorzec_ksiegowania_column})
        Me.GridMyDataGridView.DataSource = Me.WzorceksiegowanpozycjeBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.GridBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(951, 416)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'GridBindingNavigator
        '
        Me.GridBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridBindingNavigator.ImageDEL = CType(resources.GetObject("GridBindingNavigator.ImageDEL"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageENT = CType(resources.GetObject("GridBindingNavigator.ImageENT"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageESC = CType(resources.GetObject("GridBindingNavigator.ImageESC"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF1 = CType(resources.GetObject("GridBindingNavigator.ImageF1"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF10 = CType(resources.GetObject("GridBindingNavigator.ImageF10"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF11 = CType(resources.GetObject("GridBindingNavigator.ImageF11"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF12 = CType(resources.GetObject("GridBindingNavigator.ImageF12"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF2 = CType(resources.GetObject("GridBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF3 = CType(resources.GetObject("GridBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF4 = CType(resources.GetObject("GridBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF5 = CType(resources.GetObject("GridBindingNavigator.ImageF5"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF6 = CType(resources.GetObject("GridBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF7 = CType(resources.GetObject("GridBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF8 = CType(resources.GetObject("GridBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF9 = CType(resources.GetObject("GridBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageINS = CType(resources.GetObject("GridBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageSpace = CType(resources.GetObject("GridBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.GridBindingNavigator.Location = New System.Drawing.Point(0, 441)
        Me.GridBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.GridBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.GridBindingNavigator.Name = "GridBindingNavigator"
        Me.GridBindingNavigator.OdblokowaneDEL = False
        Me.GridBindingNavigator.OdblokowaneENT = False
        Me.GridBindingNavigator.OdblokowaneESC = False
        Me.GridBindingNavigator.OdblokowaneF1 = False
        Me.GridBindingNavigator.OdblokowaneF10 = False
        Me.GridBindingNavigator.OdblokowaneF11 = False
        Me.GridBindingNavigator.OdblokowaneF12 = False
        Me.GridBindingNavigator.OdblokowaneF2 = False
        Me.GridBindingNavigator.OdblokowaneF3 = False
        Me.GridBindingNavigator.OdblokowaneF4 = False
        Me.GridBindingNavigator.OdblokowaneF5 = False
        Me.GridBindingNavigator.OdblokowaneF6 = False
        Me.GridBindingNavigator.OdblokowaneF7 = False
        Me.GridBindingNavigator.OdblokowaneF8 = False
        Me.GridBindingNavigator.OdblokowaneF9 = False
        Me.GridBindingNavigator.OdblokowaneINS = False
        Me.GridBindingNavigator.OdblokowaneMOVE = True
        Me.GridBindingNavigator.OdblokowaneSpace = False
        Me.GridBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.GridBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.GridBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.GridBindingNavigator.OpisF1 = "F1"
        Me.GridBindingNavigator.OpisF10 = "F10"
        Me.GridBindingNavigator.OpisF11 = "F11"
        Me.GridBindingNavigator.OpisF12 = "F12"
        Me.GridBindingNavigator.OpisF2 = "F2"
        Me.GridBindingNavigator.OpisF3 = "F3"
        Me.GridBindingNavigator.OpisF4 = "F4"
        Me.GridBindingNavigator.OpisF5 = "F5"
        Me.GridBindingNavigator.OpisF6 = "F6"
        Me.GridBindingNavigator.OpisF7 = "F7"
        Me.GridBindingNavigator.OpisF8 = "F8"
        Me.GridBindingNavigator.OpisF9 = "F9"
        Me.GridBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.GridBindingNavigator.OpisSpace = "Space"
        Me.GridBindingNavigator.Size = New System.Drawing.Size(951, 25)
        Me.GridBindingNavigator.TabIndex = 3
        Me.GridBindingNavigator.WidoczneDEL = False
        Me.GridBindingNavigator.WidoczneENT = False
        Me.GridBindingNavigator.WidoczneESC = False
        Me.GridBindingNavigator.WidoczneF1 = False
        Me.GridBindingNavigator.WidoczneF10 = False
        Me.GridBindingNavigator.WidoczneF11 = False
        Me.GridBindingNavigator.WidoczneF12 = False
        Me.GridBindingNavigator.WidoczneF2 = False
        Me.GridBindingNavigator.WidoczneF3 = False
        Me.GridBindingNavigator.WidoczneF4 = False
        Me.GridBindingNavigator.WidoczneF5 = False
        Me.GridBindingNavigator.WidoczneF6 = False
        Me.GridBindingNavigator.WidoczneF7 = False
        Me.GridBindingNavigator.WidoczneF8 = False
        Me.GridBindingNavigator.WidoczneF9 = False
        Me.GridBindingNavigator.WidoczneINS = False
        Me.GridBindingNavigator.WidoczneSpace = False
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(951, 25)
        Me.Naglowek.TabIndex = 2
        '
        'skladnik_column
        '
        Me.skladnik_column.DataPropertyName = "skladnik"
        Me.skladnik_column.HeaderText = "Składnik"
        Me.skladnik_column.MaxInputLength = 50
        Me.skladnik_column.Name = "skladnik_column"
        Me.skladnik_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.skladnik_column.Width = 110
        '
        'zaklad_column
        '
        Me.zaklad_column.DataPropertyName = "zaklad"
        Me.zaklad_column.HeaderText = "Zakład"
        Me.zaklad_column.MaxInputLength = 5
        Me.zaklad_column.Name = "zaklad_column"
        Me.zaklad_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.zaklad_column.Width = 60
        '
        'wydzial_column
        '
        Me.wydzial_column.DataPropertyName = "wydzial"
        Me.wydzial_column.HeaderText = "Wydział"
        Me.wydzial_column.MaxInputLength = 5
        Me.wydzial_column.Name = "wydzial_column"
        Me.wydzial_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.wydzial_column.Width = 60
        '
        'dzial_column
        '
        Me.dzial_column.DataPropertyName = "dzial"
        Me.dzial_column.HeaderText = "Dział"
        Me.dzial_column.MaxInputLength = 5
        Me.dzial_column.Name = "dzial_column"
        Me.dzial_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dzial_column.Width = 50
        '
        'id_element_warunek_column
        '
        Me.id_element_warunek_column.DataPropertyName = "id_element_warunek"
        Me.id_element_warunek_column.DataSource = Me.ElementyBindingSource_warunek
        Me.id_element_warunek_column.DisplayMember = "nazwa_elementu"
        Me.id_element_warunek_column.HeaderText = "Warunek"
        Me.id_element_warunek_column.Name = "id_element_warunek_column"
        Me.id_element_warunek_column.ValueMember = "id_element"
        Me.id_element_warunek_column.Width = 150
        '
        'strona_column
        '
        Me.strona_column.DataPropertyName = "strona"
        Me.strona_column.HeaderText = "Strona"
        Me.strona_column.MaxInputLength = 1
        Me.strona_column.Name = "strona_column"
        Me.strona_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.strona_column.Width = 50
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "Konto"
        Me.konto_column.MaxInputLength = 25
        Me.konto_column.Name = "konto_column"
        Me.konto_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.konto_column.Width = 120
        '
        'id_element_kwota_column
        '
        Me.id_element_kwota_column.DataPropertyName = "id_element_kwota"
        Me.id_element_kwota_column.DataSource = Me.ElementyBindingSource_kwota
        Me.id_element_kwota_column.DisplayMember = "nazwa_elementu"
        Me.id_element_kwota_column.HeaderText = "Kwota"
        Me.id_element_kwota_column.Name = "id_element_kwota_column"
        Me.id_element_kwota_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_element_kwota_column.ValueMember = "id_element"
        Me.id_element_kwota_column.Width = 150
        '
        'id_element_tresc_column
        '
        Me.id_element_tresc_column.DataPropertyName = "id_element_tresc"
        Me.id_element_tresc_column.DataSource = Me.ElementyBindingSource_tresc
        Me.id_element_tresc_column.DisplayMember = "nazwa_elementu"
        Me.id_element_tresc_column.HeaderText = "Numer"
        Me.id_element_tresc_column.Name = "id_element_tresc_column"
        Me.id_element_tresc_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_element_tresc_column.ValueMember = "id_element"
        Me.id_element_tresc_column.Width = 200
        '
        'id_element_uwagi_column
        '
        Me.id_element_uwagi_column.DataPropertyName = "id_element_uwagi"
        Me.id_element_uwagi_column.DataSource = Me.ElementyBindingSource_uwagi
        Me.id_element_uwagi_column.DisplayMember = "nazwa_elementu"
        Me.id_element_uwagi_column.HeaderText = "Uwagi"
        Me.id_element_uwagi_column.Name = "id_element_uwagi_column"
        Me.id_element_uwagi_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_element_uwagi_column.ValueMember = "id_element"
        Me.id_element_uwagi_column.Width = 200
        '
        'id_wzorzec_ksiegowania_pozycja_column
        '
        Me.id_wzorzec_ksiegowania_pozycja_column.DataPropertyName = "id_wzorzec_ksiegowania_pozycja"
        Me.id_wzorzec_ksiegowania_pozycja_column.HeaderText = "id_wzorzec_ksiegowania_pozycja"
        Me.id_wzorzec_ksiegowania_pozycja_column.Name = "id_wzorzec_ksiegowania_pozycja_column"
        Me.id_wzorzec_ksiegowania_pozycja_column.ReadOnly = True
        Me.id_wzorzec_ksiegowania_pozycja_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.id_wzorzec_ksiegowania_pozycja_column.Visible = False
        '
        'id_wzorzec_ksiegowania_column
        '
        Me.id_wzorzec_ksiegowania_column.DataPropertyName = "id_wzorzec_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.HeaderText = "id_wzorzec_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.Name = "id_wzorzec_ksiegowania_column"
        Me.id_wzorzec_ksiegowania_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.id_wzorzec_ksiegowania_column.Visible = False
        '
        'FormDekretowanieWzorceKsiegowanPozycje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(951, 466)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.GridBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowanieWzorceKsiegowanPozycje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dekrety"
        CType(Me.ElementyBindingSource_kwota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElementyBindingSource_tresc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElementyBindingSource_uwagi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WzorceksiegowanpozycjeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElementyBindingSource_warunek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WzorceksiegowanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents GridBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents WzorceksiegowanpozycjeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Wzorce_ksiegowan_pozycjeTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowan_pozycjeTableAdapter
    Friend WithEvents ElementyBindingSource_kwota As System.Windows.Forms.BindingSource
    Friend WithEvents ElementyBindingSource_tresc As System.Windows.Forms.BindingSource
    Friend WithEvents ElementyBindingSource_uwagi As System.Windows.Forms.BindingSource
    Friend WithEvents ElementyTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.elementyTableAdapter
    Friend WithEvents WzorceksiegowanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Wzorce_ksiegowanTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter
    Friend WithEvents ElementyBindingSource_warunek As System.Windows.Forms.BindingSource
    Friend WithEvents skladnik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents zaklad_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wydzial_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dzial_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_element_warunek_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents strona_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_element_kwota_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents id_element_tresc_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents id_element_uwagi_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents id_wzorzec_ksiegowania_pozycja_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_wzorzec_ksiegowania_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
