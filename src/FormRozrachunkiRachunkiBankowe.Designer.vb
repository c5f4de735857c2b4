<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRozrachunkiRachunkiBankowe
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRozrachunkiRachunkiBankowe))
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.FkwspolnewalutyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.FkrozrachunkiwykazprocedurprzelewowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRozrachunki = New VelveZo.DataSetRozrachunki()
        Me.FkrozrachunkiwykazprocedurwyciagowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FkwspolnestronykodoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RachunkibankoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_wspolne_walutyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter()
        Me.Rachunki_bankoweTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.rachunki_bankoweTableAdapter()
        Me.Fk_rozrachunki_wykaz_procedur_przelewowTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_procedur_przelewowTableAdapter()
        Me.Fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter = New VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter()
        Me.Fk_wspolne_strony_kodoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_strony_kodoweTableAdapter()
        Me.symbol_rachunku_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_banku_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numer_rachunku_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_waluta_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.procedura_eksportu_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.grupowanie_przelewow_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.dolaczanie_uwag_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.procedura_importu_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.strona_kodowa_importu_column = New VelveZo.myDataGridViewComboBoxColumn()
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dziennik_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.identyfikator_klienta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_rachunek_bankowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykazprocedurprzelewowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkrozrachunkiwykazprocedurwyciagowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolnestronykodoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridMyDataGridView.ColumnHeadersHeight = 46
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.symbol_rachunku_column, Me.nazwa_banku_column, Me.numer_rachunku_column, Me.id_waluta_column, Me.procedura_eksportu_column, Me.grupowanie_przelewow_column, Me.dolaczanie_uwag_column, Me.procedura_importu_column, Me.strona_kodowa_importu_column, Me.konto_column, Me.dziennik_column, Me.identyfikator_klienta_column, Me.id_rachunek_bankowy_column, Me.id_okres_bilansowy_column})
        Me.GridMyDataGridView.DataSource = Me.RachunkibankoweBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.DziennikiBindingNavigator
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
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(909, 295)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'FkwspolnewalutyBindingSource
        '
        Me.FkwspolnewalutyBindingSource.DataMember = "fk_wspolne_waluty"
        Me.FkwspolnewalutyBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkrozrachunkiwykazprocedurprzelewowBindingSource
        '
        Me.FkrozrachunkiwykazprocedurprzelewowBindingSource.DataMember = "fk_rozrachunki_wykaz_procedur_przelewow"
        Me.FkrozrachunkiwykazprocedurprzelewowBindingSource.DataSource = Me.DataSetRozrachunki
        '
        'DataSetRozrachunki
        '
        Me.DataSetRozrachunki.DataSetName = "DataSetRozrachunki"
        Me.DataSetRozrachunki.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkrozrachunkiwykazprocedurwyciagowBindingSource
        '
        Me.FkrozrachunkiwykazprocedurwyciagowBindingSource.DataMember = "fk_rozrachunki_wykaz_procedur_wyciagow"
        Me.FkrozrachunkiwykazprocedurwyciagowBindingSource.DataSource = Me.DataSetRozrachunki
        '
        'FkwspolnestronykodoweBindingSource
        '
        Me.FkwspolnestronykodoweBindingSource.DataMember = "fk_wspolne_strony_kodowe"
        Me.FkwspolnestronykodoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'RachunkibankoweBindingSource
        '
        Me.RachunkibankoweBindingSource.DataMember = "rachunki_bankowe"
        Me.RachunkibankoweBindingSource.DataSource = Me.DataSetRozrachunki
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
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(909, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(909, 25)
        Me.Naglowek.TabIndex = 2
        '
        'FkwspolneokresybilansoweBindingSource
        '
        Me.FkwspolneokresybilansoweBindingSource.DataMember = "fk_wspolne_okresy_bilansowe"
        Me.FkwspolneokresybilansoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_walutyTableAdapter
        '
        Me.Fk_wspolne_walutyTableAdapter.ClearBeforeFill = True
        '
        'Rachunki_bankoweTableAdapter
        '
        Me.Rachunki_bankoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_rozrachunki_wykaz_procedur_przelewowTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_procedur_przelewowTableAdapter.ClearBeforeFill = True
        '
        'Fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter
        '
        Me.Fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_strony_kodoweTableAdapter
        '
        Me.Fk_wspolne_strony_kodoweTableAdapter.ClearBeforeFill = True
        '
        'symbol_rachunku_column
        '
        Me.symbol_rachunku_column.DataPropertyName = "symbol_rachunku"
        Me.symbol_rachunku_column.Frozen = True
        Me.symbol_rachunku_column.HeaderText = "Symbol"
        Me.symbol_rachunku_column.Name = "symbol_rachunku_column"
        '
        'nazwa_banku_column
        '
        Me.nazwa_banku_column.DataPropertyName = "nazwa_banku"
        Me.nazwa_banku_column.HeaderText = "Nazwa banku"
        Me.nazwa_banku_column.Name = "nazwa_banku_column"
        Me.nazwa_banku_column.Width = 150
        '
        'numer_rachunku_column
        '
        Me.numer_rachunku_column.DataPropertyName = "numer_rachunku"
        Me.numer_rachunku_column.HeaderText = "Numer rachunku bankowego"
        Me.numer_rachunku_column.Name = "numer_rachunku_column"
        Me.numer_rachunku_column.Width = 230
        '
        'id_waluta_column
        '
        Me.id_waluta_column.DataPropertyName = "id_waluta"
        Me.id_waluta_column.DataSource = Me.FkwspolnewalutyBindingSource
        Me.id_waluta_column.DisplayMember = "v_nazwa"
        Me.id_waluta_column.HeaderText = "Waluta"
        Me.id_waluta_column.Name = "id_waluta_column"
        Me.id_waluta_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.id_waluta_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.id_waluta_column.ValueMember = "id_waluta"
        Me.id_waluta_column.Width = 60
        '
        'procedura_eksportu_column
        '
        Me.procedura_eksportu_column.DataPropertyName = "procedura_eksportu"
        Me.procedura_eksportu_column.DataSource = Me.FkrozrachunkiwykazprocedurprzelewowBindingSource
        Me.procedura_eksportu_column.DisplayMember = "nazwa"
        Me.procedura_eksportu_column.HeaderText = "Procedura eksportu przelewów"
        Me.procedura_eksportu_column.Name = "procedura_eksportu_column"
        Me.procedura_eksportu_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.procedura_eksportu_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.procedura_eksportu_column.ValueMember = "nazwa"
        Me.procedura_eksportu_column.Width = 150
        '
        'grupowanie_przelewow_column
        '
        Me.grupowanie_przelewow_column.DataPropertyName = "grupowanie_przelewow"
        Me.grupowanie_przelewow_column.HeaderText = "Grupować przelewy"
        Me.grupowanie_przelewow_column.Items.AddRange(New Object() {"Tak", "Nie"})
        Me.grupowanie_przelewow_column.Name = "grupowanie_przelewow_column"
        '
        'dolaczanie_uwag_column
        '
        Me.dolaczanie_uwag_column.DataPropertyName = "dolaczanie_uwag"
        Me.dolaczanie_uwag_column.HeaderText = "Dołączać uwagi"
        Me.dolaczanie_uwag_column.Items.AddRange(New Object() {"Tak", "Nie"})
        Me.dolaczanie_uwag_column.Name = "dolaczanie_uwag_column"
        Me.dolaczanie_uwag_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dolaczanie_uwag_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'procedura_importu_column
        '
        Me.procedura_importu_column.DataPropertyName = "procedura_importu"
        Me.procedura_importu_column.DataSource = Me.FkrozrachunkiwykazprocedurwyciagowBindingSource
        Me.procedura_importu_column.DisplayMember = "nazwa"
        Me.procedura_importu_column.HeaderText = "Procedura importu wyciagów"
        Me.procedura_importu_column.Name = "procedura_importu_column"
        Me.procedura_importu_column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.procedura_importu_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.procedura_importu_column.ValueMember = "nazwa"
        Me.procedura_importu_column.Width = 150
        '
        'strona_kodowa_importu_column
        '
        Me.strona_kodowa_importu_column.DataPropertyName = "strona_kodowa_importu"
        Me.strona_kodowa_importu_column.DataSource = Me.FkwspolnestronykodoweBindingSource
        Me.strona_kodowa_importu_column.DisplayMember = "strona_kodowa"
        Me.strona_kodowa_importu_column.HeaderText = "Strona kodowa wyciągów"
        Me.strona_kodowa_importu_column.Name = "strona_kodowa_importu_column"
        Me.strona_kodowa_importu_column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.strona_kodowa_importu_column.ValueMember = "strona_kodowa"
        Me.strona_kodowa_importu_column.Width = 150
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "Konto księgowe"
        Me.konto_column.Name = "konto_column"
        '
        'dziennik_column
        '
        Me.dziennik_column.DataPropertyName = "dziennik"
        Me.dziennik_column.HeaderText = "Dziennik wyciągu"
        Me.dziennik_column.Name = "dziennik_column"
        '
        'identyfikator_klienta_column
        '
        Me.identyfikator_klienta_column.DataPropertyName = "identyfikator_klienta"
        Me.identyfikator_klienta_column.HeaderText = "Identyfikator"
        Me.identyfikator_klienta_column.Name = "identyfikator_klienta_column"
        '
        'id_rachunek_bankowy_column
        '
        Me.id_rachunek_bankowy_column.DataPropertyName = "id_rachunek_bankowy"
        Me.id_rachunek_bankowy_column.HeaderText = "id_rachunek_bankowy"
        Me.id_rachunek_bankowy_column.Name = "id_rachunek_bankowy_column"
        Me.id_rachunek_bankowy_column.ReadOnly = True
        Me.id_rachunek_bankowy_column.Visible = False
        '
        'id_okres_bilansowy_column
        '
        Me.id_okres_bilansowy_column.DataPropertyName = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.HeaderText = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.Name = "id_okres_bilansowy_column"
        Me.id_okres_bilansowy_column.Visible = False
        '
        'FormRozrachunkiRachunkiBankowe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 345)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormRozrachunkiRachunkiBankowe"
        Me.Text = "Rachunki bankowe"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnewalutyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykazprocedurprzelewowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRozrachunki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkrozrachunkiwykazprocedurwyciagowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolnestronykodoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RachunkibankoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents DataSetRozrachunki As VelveZo.DataSetRozrachunki
    Friend WithEvents RachunkibankoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Rachunki_bankoweTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.rachunki_bankoweTableAdapter
    Friend WithEvents FkwspolnewalutyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_walutyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_walutyTableAdapter
    Friend WithEvents FkrozrachunkiwykazprocedurprzelewowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_rozrachunki_wykaz_procedur_przelewowTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_procedur_przelewowTableAdapter
    Friend WithEvents FkrozrachunkiwykazprocedurwyciagowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter As VelveZo.DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter
    Friend WithEvents FkwspolnestronykodoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_strony_kodoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_strony_kodoweTableAdapter
    Friend WithEvents symbol_rachunku_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_banku_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numer_rachunku_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_waluta_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents procedura_eksportu_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents grupowanie_przelewow_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents dolaczanie_uwag_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents procedura_importu_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents strona_kodowa_importu_column As VelveZo.myDataGridViewComboBoxColumn
    Friend WithEvents konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dziennik_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents identyfikator_klienta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_rachunek_bankowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
