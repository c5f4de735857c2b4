<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieWzorceKsiegowan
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDekretowanieWzorceKsiegowan))
        Me.WzorceksiegowanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.Wzorce_ksiegowanTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.symbol_wzorca_ksiegowania_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_wzorca_ksiegowania_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kierunek_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_wzorzec_ksiegowania_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typ_miejsca_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        CType(Me.WzorceksiegowanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WzorceksiegowanBindingSource
        '
        Me.WzorceksiegowanBindingSource.DataMember = "wzorce_ksiegowan"
        Me.WzorceksiegowanBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Wzorce_ksiegowanTableAdapter
        '
        Me.Wzorce_ksiegowanTableAdapter.ClearBeforeFill = True
        '
        'GridMyDataGridView
        '
        Me.GridMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.symbol_wzorca_ksiegowania_column, Me.nazwa_wzorca_ksiegowania_column, Me.kierunek_column, Me.id_wzorzec_ksiegowania_column, Me.typ_miejsca_column})
        Me.GridMyDataGridView.DataSource = Me.WzorceksiegowanBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.GridBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = True
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.GridMyDataGridView.ShowCellToolTips = False
        Me.GridMyDataGridView.Size = New System.Drawing.Size(886, 316)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'symbol_wzorca_ksiegowania_column
        '
        Me.symbol_wzorca_ksiegowania_column.DataPropertyName = "symbol_wzorca_ksiegowania"
        Me.symbol_wzorca_ksiegowania_column.HeaderText = "Symbol wzorca"
        Me.symbol_wzorca_ksiegowania_column.MaxInputLength = 20
        Me.symbol_wzorca_ksiegowania_column.Name = "symbol_wzorca_ksiegowania_column"
        Me.symbol_wzorca_ksiegowania_column.Width = 200
        '
        'nazwa_wzorca_ksiegowania_column
        '
        Me.nazwa_wzorca_ksiegowania_column.DataPropertyName = "nazwa_wzorca_ksiegowania"
        Me.nazwa_wzorca_ksiegowania_column.HeaderText = "Nazwa wzorca księgowania"
        Me.nazwa_wzorca_ksiegowania_column.MaxInputLength = 50
        Me.nazwa_wzorca_ksiegowania_column.Name = "nazwa_wzorca_ksiegowania_column"
        Me.nazwa_wzorca_ksiegowania_column.Width = 350
        '
        'kierunek_column
        '
        Me.kierunek_column.DataPropertyName = "kierunek"
        Me.kierunek_column.HeaderText = "W/Z"
        Me.kierunek_column.Name = "kierunek_column"
        Me.kierunek_column.Width = 50
        '
        'id_wzorzec_ksiegowania_column
        '
        Me.id_wzorzec_ksiegowania_column.DataPropertyName = "id_wzorzec_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.HeaderText = "id_wzorzec_ksiegowania"
        Me.id_wzorzec_ksiegowania_column.Name = "id_wzorzec_ksiegowania_column"
        Me.id_wzorzec_ksiegowania_column.ReadOnly = True
        Me.id_wzorzec_ksiegowania_column.Visible = False
        '
        'typ_miejsca_column
        '
        Me.typ_miejsca_column.DataPropertyName = "typ_miejsca"
        Me.typ_miejsca_column.HeaderText = "typ_miejsca"
        Me.typ_miejsca_column.Name = "typ_miejsca_column"
        Me.typ_miejsca_column.Visible = False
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
        Me.GridBindingNavigator.ImageF12 = My.Resources.Resources.CopyHS
        Me.GridBindingNavigator.ImageF2 = CType(resources.GetObject("GridBindingNavigator.ImageF2"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF3 = My.Resources.Resources.FillUpHS
        Me.GridBindingNavigator.ImageF4 = My.Resources.Resources.FillDownHS
        Me.GridBindingNavigator.ImageF5 = My.Resources.Resources.Book_openHS
        Me.GridBindingNavigator.ImageF6 = CType(resources.GetObject("GridBindingNavigator.ImageF6"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF7 = CType(resources.GetObject("GridBindingNavigator.ImageF7"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF8 = CType(resources.GetObject("GridBindingNavigator.ImageF8"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF9 = CType(resources.GetObject("GridBindingNavigator.ImageF9"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageINS = CType(resources.GetObject("GridBindingNavigator.ImageINS"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageSpace = CType(resources.GetObject("GridBindingNavigator.ImageSpace"), System.Drawing.Image)
        Me.GridBindingNavigator.Location = New System.Drawing.Point(0, 341)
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
        Me.GridBindingNavigator.Size = New System.Drawing.Size(886, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(886, 25)
        Me.Naglowek.TabIndex = 2
        '
        'FormDekretowanieWzorceKsiegowan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 366)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.GridBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowanieWzorceKsiegowan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wzorce księgowań"
        CType(Me.WzorceksiegowanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents GridBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents WzorceksiegowanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Wzorce_ksiegowanTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter
    Friend WithEvents symbol_wzorca_ksiegowania_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_wzorca_ksiegowania_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kierunek_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_wzorzec_ksiegowania_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents typ_miejsca_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
