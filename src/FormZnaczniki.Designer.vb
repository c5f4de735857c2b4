<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZnaczniki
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormZnaczniki))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PodatkoweTabControl = New System.Windows.Forms.TabControl()
        Me.BilansoweTabPage = New System.Windows.Forms.TabPage()
        Me.ZnacznikibilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetKontaWykaz = New VelveZo.DataSetKontaWykaz()
        Me.PodatkoweTabPage = New System.Windows.Forms.TabPage()
        Me.ZnacznikipodatkoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Znaczniki_bilansoweTableAdapter1 = New VelveZo.DataSetKontaWykazTableAdapters.znaczniki_bilansoweTableAdapter()
        Me.Znaczniki_podatkoweTableAdapter1 = New VelveZo.DataSetKontaWykazTableAdapters.znaczniki_podatkoweTableAdapter()
        Me.BilansoweNawigator = New VelveZo.myBindingNavigator()
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BilansoweDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.SymbolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PodatkoweDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.SymbolDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpisDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PodatkoweNavigator = New VelveZo.myBindingNavigator()
        Me.PodatkoweTabControl.SuspendLayout()
        Me.BilansoweTabPage.SuspendLayout()
        CType(Me.ZnacznikibilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKontaWykaz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PodatkoweTabPage.SuspendLayout()
        CType(Me.ZnacznikipodatkoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BilansoweNawigator.SuspendLayout()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilansoweDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PodatkoweDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PodatkoweTabControl
        '
        Me.PodatkoweTabControl.Controls.Add(Me.BilansoweTabPage)
        Me.PodatkoweTabControl.Controls.Add(Me.PodatkoweTabPage)
        Me.PodatkoweTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PodatkoweTabControl.Location = New System.Drawing.Point(0, 0)
        Me.PodatkoweTabControl.Name = "PodatkoweTabControl"
        Me.PodatkoweTabControl.SelectedIndex = 0
        Me.PodatkoweTabControl.Size = New System.Drawing.Size(800, 450)
        Me.PodatkoweTabControl.TabIndex = 0
        '
        'BilansoweTabPage
        '
        Me.BilansoweTabPage.Controls.Add(Me.BilansoweNawigator)
        Me.BilansoweTabPage.Controls.Add(Me.BilansoweDataGridView)
        Me.BilansoweTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BilansoweTabPage.Name = "BilansoweTabPage"
        Me.BilansoweTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BilansoweTabPage.Size = New System.Drawing.Size(792, 424)
        Me.BilansoweTabPage.TabIndex = 0
        Me.BilansoweTabPage.Text = "Bilansowe"
        Me.BilansoweTabPage.UseVisualStyleBackColor = True
        '
        'ZnacznikibilansoweBindingSource
        '
        Me.ZnacznikibilansoweBindingSource.DataMember = "znaczniki_bilansowe"
        Me.ZnacznikibilansoweBindingSource.DataSource = Me.DataSetKontaWykaz
        '
        'DataSetKontaWykaz
        '
        Me.DataSetKontaWykaz.DataSetName = "DataSetKontaWykaz"
        Me.DataSetKontaWykaz.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PodatkoweTabPage
        '
        Me.PodatkoweTabPage.Controls.Add(Me.PodatkoweDataGridView)
        Me.PodatkoweTabPage.Controls.Add(Me.PodatkoweNavigator)
        Me.PodatkoweTabPage.Location = New System.Drawing.Point(4, 22)
        Me.PodatkoweTabPage.Name = "PodatkoweTabPage"
        Me.PodatkoweTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.PodatkoweTabPage.Size = New System.Drawing.Size(792, 424)
        Me.PodatkoweTabPage.TabIndex = 1
        Me.PodatkoweTabPage.Text = "Podatkowe"
        Me.PodatkoweTabPage.UseVisualStyleBackColor = True
        '
        'ZnacznikipodatkoweBindingSource
        '
        Me.ZnacznikipodatkoweBindingSource.DataMember = "znaczniki_podatkowe"
        Me.ZnacznikipodatkoweBindingSource.DataSource = Me.DataSetKontaWykaz
        '
        'Znaczniki_bilansoweTableAdapter1
        '
        Me.Znaczniki_bilansoweTableAdapter1.ClearBeforeFill = True
        '
        'Znaczniki_podatkoweTableAdapter1
        '
        Me.Znaczniki_podatkoweTableAdapter1.ClearBeforeFill = True
        '
        'BilansoweNawigator
        '
        Me.BilansoweNawigator.Controls.Add(Me.BindingNavigator)
        Me.BilansoweNawigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BilansoweNawigator.ImageDEL = CType(resources.GetObject("BilansoweNawigator.ImageDEL"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageENT = CType(resources.GetObject("BilansoweNawigator.ImageENT"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageESC = CType(resources.GetObject("BilansoweNawigator.ImageESC"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF1 = CType(resources.GetObject("BilansoweNawigator.ImageF1"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF10 = CType(resources.GetObject("BilansoweNawigator.ImageF10"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF11 = CType(resources.GetObject("BilansoweNawigator.ImageF11"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF12 = CType(resources.GetObject("BilansoweNawigator.ImageF12"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF2 = CType(resources.GetObject("BilansoweNawigator.ImageF2"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF3 = CType(resources.GetObject("BilansoweNawigator.ImageF3"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF4 = CType(resources.GetObject("BilansoweNawigator.ImageF4"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF5 = CType(resources.GetObject("BilansoweNawigator.ImageF5"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF6 = CType(resources.GetObject("BilansoweNawigator.ImageF6"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF7 = CType(resources.GetObject("BilansoweNawigator.ImageF7"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF8 = CType(resources.GetObject("BilansoweNawigator.ImageF8"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageF9 = CType(resources.GetObject("BilansoweNawigator.ImageF9"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageINS = CType(resources.GetObject("BilansoweNawigator.ImageINS"), System.Drawing.Image)
        Me.BilansoweNawigator.ImageSpace = CType(resources.GetObject("BilansoweNawigator.ImageSpace"), System.Drawing.Image)
        Me.BilansoweNawigator.Location = New System.Drawing.Point(3, 396)
        Me.BilansoweNawigator.Margin = New System.Windows.Forms.Padding(0)
        Me.BilansoweNawigator.myColorEnter = System.Drawing.Color.Empty
        Me.BilansoweNawigator.myColorLeave = System.Drawing.Color.Empty
        Me.BilansoweNawigator.Name = "BilansoweNawigator"
        Me.BilansoweNawigator.OdblokowaneDEL = False
        Me.BilansoweNawigator.OdblokowaneENT = False
        Me.BilansoweNawigator.OdblokowaneESC = False
        Me.BilansoweNawigator.OdblokowaneF1 = False
        Me.BilansoweNawigator.OdblokowaneF10 = False
        Me.BilansoweNawigator.OdblokowaneF11 = False
        Me.BilansoweNawigator.OdblokowaneF12 = False
        Me.BilansoweNawigator.OdblokowaneF2 = False
        Me.BilansoweNawigator.OdblokowaneF3 = False
        Me.BilansoweNawigator.OdblokowaneF4 = False
        Me.BilansoweNawigator.OdblokowaneF5 = False
        Me.BilansoweNawigator.OdblokowaneF6 = False
        Me.BilansoweNawigator.OdblokowaneF7 = False
        Me.BilansoweNawigator.OdblokowaneF8 = False
        Me.BilansoweNawigator.OdblokowaneF9 = True
        Me.BilansoweNawigator.OdblokowaneINS = False
        Me.BilansoweNawigator.OdblokowaneMOVE = True
        Me.BilansoweNawigator.OdblokowaneSpace = False
        Me.BilansoweNawigator.OpisDEL = "Skasuj (Del)"
        Me.BilansoweNawigator.OpisENT = "Wybierz (Enter)"
        Me.BilansoweNawigator.OpisESC = "Anuluj (Esc)"
        Me.BilansoweNawigator.OpisF1 = "F1"
        Me.BilansoweNawigator.OpisF10 = "F10"
        Me.BilansoweNawigator.OpisF11 = "F11"
        Me.BilansoweNawigator.OpisF12 = "F12"
        Me.BilansoweNawigator.OpisF2 = "F2"
        Me.BilansoweNawigator.OpisF3 = "F3"
        Me.BilansoweNawigator.OpisF4 = "F4"
        Me.BilansoweNawigator.OpisF5 = "F5"
        Me.BilansoweNawigator.OpisF6 = "F6"
        Me.BilansoweNawigator.OpisF7 = "F7"
        Me.BilansoweNawigator.OpisF8 = "F8"
        Me.BilansoweNawigator.OpisF9 = "F9"
        Me.BilansoweNawigator.OpisINS = "Dodaj (Ins)"
        Me.BilansoweNawigator.OpisSpace = "Space"
        Me.BilansoweNawigator.Size = New System.Drawing.Size(786, 25)
        Me.BilansoweNawigator.TabIndex = 2
        Me.BilansoweNawigator.WidoczneDEL = False
        Me.BilansoweNawigator.WidoczneENT = False
        Me.BilansoweNawigator.WidoczneESC = False
        Me.BilansoweNawigator.WidoczneF1 = False
        Me.BilansoweNawigator.WidoczneF10 = False
        Me.BilansoweNawigator.WidoczneF11 = False
        Me.BilansoweNawigator.WidoczneF12 = False
        Me.BilansoweNawigator.WidoczneF2 = False
        Me.BilansoweNawigator.WidoczneF3 = False
        Me.BilansoweNawigator.WidoczneF4 = False
        Me.BilansoweNawigator.WidoczneF5 = False
        Me.BilansoweNawigator.WidoczneF6 = False
        Me.BilansoweNawigator.WidoczneF7 = False
        Me.BilansoweNawigator.WidoczneF8 = False
        Me.BilansoweNawigator.WidoczneF9 = False
        Me.BilansoweNawigator.WidoczneINS = False
        Me.BilansoweNawigator.WidoczneSpace = False
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.CountItem = Nothing
        Me.BindingNavigator.CountItemFormat = "z {0}"
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Nothing
        Me.BindingNavigator.MoveLastItem = Nothing
        Me.BindingNavigator.MoveNextItem = Nothing
        Me.BindingNavigator.MovePreviousItem = Nothing
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Nothing
        Me.BindingNavigator.Size = New System.Drawing.Size(786, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'BilansoweDataGridView
        '
        Me.BilansoweDataGridView.AllowUserToAddRows = False
        Me.BilansoweDataGridView.AllowUserToDeleteRows = False
        Me.BilansoweDataGridView.AutoGenerateColumns = False
        Me.BilansoweDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.BilansoweDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilansoweDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SymbolDataGridViewTextBoxColumn, Me.OpisDataGridViewTextBoxColumn})
        Me.BilansoweDataGridView.DataSource = Me.ZnacznikibilansoweBindingSource
        Me.BilansoweDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BilansoweDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.BilansoweDataGridView.myBindingNavigator = Me.BilansoweNawigator
        Me.BilansoweDataGridView.myColorEnter = System.Drawing.Color.Empty
        Me.BilansoweDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.BilansoweDataGridView.myHorizontalEnter = True
        Me.BilansoweDataGridView.Name = "BilansoweDataGridView"
        Me.BilansoweDataGridView.ShowCellToolTips = False
        Me.BilansoweDataGridView.Size = New System.Drawing.Size(786, 418)
        Me.BilansoweDataGridView.TabIndex = 0
        '
        'SymbolDataGridViewTextBoxColumn
        '
        Me.SymbolDataGridViewTextBoxColumn.DataPropertyName = "symbol"
        Me.SymbolDataGridViewTextBoxColumn.HeaderText = "symbol"
        Me.SymbolDataGridViewTextBoxColumn.Name = "SymbolDataGridViewTextBoxColumn"
        '
        'OpisDataGridViewTextBoxColumn
        '
        Me.OpisDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OpisDataGridViewTextBoxColumn.DataPropertyName = "opis"
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OpisDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.OpisDataGridViewTextBoxColumn.HeaderText = "opis"
        Me.OpisDataGridViewTextBoxColumn.Name = "OpisDataGridViewTextBoxColumn"
        '
        'PodatkoweDataGridView
        '
        Me.PodatkoweDataGridView.AllowUserToAddRows = False
        Me.PodatkoweDataGridView.AllowUserToDeleteRows = False
        Me.PodatkoweDataGridView.AutoGenerateColumns = False
        Me.PodatkoweDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.PodatkoweDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PodatkoweDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SymbolDataGridViewTextBoxColumn1, Me.OpisDataGridViewTextBoxColumn1})
        Me.PodatkoweDataGridView.DataSource = Me.ZnacznikipodatkoweBindingSource
        Me.PodatkoweDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PodatkoweDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.PodatkoweDataGridView.myBindingNavigator = Me.PodatkoweNavigator
        Me.PodatkoweDataGridView.myColorEnter = System.Drawing.Color.Empty
        Me.PodatkoweDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.PodatkoweDataGridView.myHorizontalEnter = True
        Me.PodatkoweDataGridView.Name = "PodatkoweDataGridView"
        Me.PodatkoweDataGridView.ShowCellToolTips = False
        Me.PodatkoweDataGridView.Size = New System.Drawing.Size(786, 393)
        Me.PodatkoweDataGridView.TabIndex = 0
        '
        'SymbolDataGridViewTextBoxColumn1
        '
        Me.SymbolDataGridViewTextBoxColumn1.DataPropertyName = "symbol"
        Me.SymbolDataGridViewTextBoxColumn1.HeaderText = "symbol"
        Me.SymbolDataGridViewTextBoxColumn1.Name = "SymbolDataGridViewTextBoxColumn1"
        '
        'OpisDataGridViewTextBoxColumn1
        '
        Me.OpisDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OpisDataGridViewTextBoxColumn1.DataPropertyName = "opis"
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OpisDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.OpisDataGridViewTextBoxColumn1.HeaderText = "opis"
        Me.OpisDataGridViewTextBoxColumn1.Name = "OpisDataGridViewTextBoxColumn1"
        '
        'PodatkoweNavigator
        '
        Me.PodatkoweNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PodatkoweNavigator.ImageDEL = CType(resources.GetObject("PodatkoweNavigator.ImageDEL"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageENT = CType(resources.GetObject("PodatkoweNavigator.ImageENT"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageESC = CType(resources.GetObject("PodatkoweNavigator.ImageESC"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF1 = CType(resources.GetObject("PodatkoweNavigator.ImageF1"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF10 = CType(resources.GetObject("PodatkoweNavigator.ImageF10"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF11 = CType(resources.GetObject("PodatkoweNavigator.ImageF11"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF12 = CType(resources.GetObject("PodatkoweNavigator.ImageF12"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF2 = CType(resources.GetObject("PodatkoweNavigator.ImageF2"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF3 = CType(resources.GetObject("PodatkoweNavigator.ImageF3"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF4 = CType(resources.GetObject("PodatkoweNavigator.ImageF4"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF5 = CType(resources.GetObject("PodatkoweNavigator.ImageF5"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF6 = CType(resources.GetObject("PodatkoweNavigator.ImageF6"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF7 = CType(resources.GetObject("PodatkoweNavigator.ImageF7"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF8 = CType(resources.GetObject("PodatkoweNavigator.ImageF8"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageF9 = CType(resources.GetObject("PodatkoweNavigator.ImageF9"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageINS = CType(resources.GetObject("PodatkoweNavigator.ImageINS"), System.Drawing.Image)
        Me.PodatkoweNavigator.ImageSpace = CType(resources.GetObject("PodatkoweNavigator.ImageSpace"), System.Drawing.Image)
        Me.PodatkoweNavigator.Location = New System.Drawing.Point(3, 396)
        Me.PodatkoweNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.PodatkoweNavigator.myColorEnter = System.Drawing.Color.Empty
        Me.PodatkoweNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.PodatkoweNavigator.Name = "PodatkoweNavigator"
        Me.PodatkoweNavigator.OdblokowaneDEL = True
        Me.PodatkoweNavigator.OdblokowaneENT = False
        Me.PodatkoweNavigator.OdblokowaneESC = False
        Me.PodatkoweNavigator.OdblokowaneF1 = False
        Me.PodatkoweNavigator.OdblokowaneF10 = False
        Me.PodatkoweNavigator.OdblokowaneF11 = False
        Me.PodatkoweNavigator.OdblokowaneF12 = False
        Me.PodatkoweNavigator.OdblokowaneF2 = False
        Me.PodatkoweNavigator.OdblokowaneF3 = False
        Me.PodatkoweNavigator.OdblokowaneF4 = False
        Me.PodatkoweNavigator.OdblokowaneF5 = False
        Me.PodatkoweNavigator.OdblokowaneF6 = False
        Me.PodatkoweNavigator.OdblokowaneF7 = False
        Me.PodatkoweNavigator.OdblokowaneF8 = False
        Me.PodatkoweNavigator.OdblokowaneF9 = False
        Me.PodatkoweNavigator.OdblokowaneINS = False
        Me.PodatkoweNavigator.OdblokowaneMOVE = True
        Me.PodatkoweNavigator.OdblokowaneSpace = False
        Me.PodatkoweNavigator.OpisDEL = "Skasuj (Del)"
        Me.PodatkoweNavigator.OpisENT = "Wybierz (Enter)"
        Me.PodatkoweNavigator.OpisESC = "Anuluj (Esc)"
        Me.PodatkoweNavigator.OpisF1 = "F1"
        Me.PodatkoweNavigator.OpisF10 = "F10"
        Me.PodatkoweNavigator.OpisF11 = "F11"
        Me.PodatkoweNavigator.OpisF12 = "F12"
        Me.PodatkoweNavigator.OpisF2 = "F2"
        Me.PodatkoweNavigator.OpisF3 = "F3"
        Me.PodatkoweNavigator.OpisF4 = "F4"
        Me.PodatkoweNavigator.OpisF5 = "F5"
        Me.PodatkoweNavigator.OpisF6 = "F6"
        Me.PodatkoweNavigator.OpisF7 = "F7"
        Me.PodatkoweNavigator.OpisF8 = "F8"
        Me.PodatkoweNavigator.OpisF9 = "F9"
        Me.PodatkoweNavigator.OpisINS = "Dodaj (Ins)"
        Me.PodatkoweNavigator.OpisSpace = "Space"
        Me.PodatkoweNavigator.Size = New System.Drawing.Size(786, 25)
        Me.PodatkoweNavigator.TabIndex = 1
        Me.PodatkoweNavigator.WidoczneDEL = False
        Me.PodatkoweNavigator.WidoczneENT = False
        Me.PodatkoweNavigator.WidoczneESC = False
        Me.PodatkoweNavigator.WidoczneF1 = False
        Me.PodatkoweNavigator.WidoczneF10 = False
        Me.PodatkoweNavigator.WidoczneF11 = False
        Me.PodatkoweNavigator.WidoczneF12 = False
        Me.PodatkoweNavigator.WidoczneF2 = False
        Me.PodatkoweNavigator.WidoczneF3 = False
        Me.PodatkoweNavigator.WidoczneF4 = False
        Me.PodatkoweNavigator.WidoczneF5 = False
        Me.PodatkoweNavigator.WidoczneF6 = False
        Me.PodatkoweNavigator.WidoczneF7 = False
        Me.PodatkoweNavigator.WidoczneF8 = False
        Me.PodatkoweNavigator.WidoczneF9 = False
        Me.PodatkoweNavigator.WidoczneINS = False
        Me.PodatkoweNavigator.WidoczneSpace = False
        '
        'FormZnaczniki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.PodatkoweTabControl)
        Me.Name = "FormZnaczniki"
        Me.Text = "Znaczniki"
        Me.PodatkoweTabControl.ResumeLayout(False)
        Me.BilansoweTabPage.ResumeLayout(False)
        CType(Me.ZnacznikibilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKontaWykaz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PodatkoweTabPage.ResumeLayout(False)
        CType(Me.ZnacznikipodatkoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BilansoweNawigator.ResumeLayout(False)
        Me.BilansoweNawigator.PerformLayout()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilansoweDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PodatkoweDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PodatkoweTabControl As TabControl
    Friend WithEvents BilansoweTabPage As TabPage
    Friend WithEvents PodatkoweTabPage As TabPage
    Friend WithEvents Znaczniki_bilansoweTableAdapter1 As VelveZo.DataSetKontaWykazTableAdapters.znaczniki_bilansoweTableAdapter
    Friend WithEvents Znaczniki_podatkoweTableAdapter1 As VelveZo.DataSetKontaWykazTableAdapters.znaczniki_podatkoweTableAdapter
    Friend WithEvents BilansoweDataGridView As myDataGridView
    Friend WithEvents PodatkoweDataGridView As myDataGridView
    Friend WithEvents ZnacznikibilansoweBindingSource As BindingSource
    Friend WithEvents DataSetKontaWykaz As DataSetKontaWykaz
    Friend WithEvents ZnacznikipodatkoweBindingSource As BindingSource
    Friend WithEvents PodatkoweNavigator As myBindingNavigator
    Friend WithEvents BilansoweNawigator As myBindingNavigator
    Friend WithEvents BindingNavigator As BindingNavigator
    Friend WithEvents SymbolDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents OpisDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SymbolDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OpisDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
