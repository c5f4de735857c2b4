<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUprawnieniaGrupyUprawnien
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormUprawnieniaGrupyUprawnien))
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.grupa_uprawnienColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_grupa_uprawnienColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.administratorColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GrupyuprawnienBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetUprawnienia = New VelveZo.DataSetUprawnienia()
        Me.GridBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.Grupy_uprawnienTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.grupy_uprawnienTableAdapter()
        Me.UprawnieniaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UprawnieniaTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.uprawnieniaTableAdapter()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupyuprawnienBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UprawnieniaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grupa_uprawnienColumn, Me.id_grupa_uprawnienColumn, Me.administratorColumn})
        Me.GridMyDataGridView.DataSource = Me.GrupyuprawnienBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.GridBindingNavigator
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(881, 316)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'grupa_uprawnienColumn
        '
        Me.grupa_uprawnienColumn.DataPropertyName = "grupa_uprawnien"
        Me.grupa_uprawnienColumn.HeaderText = "Nazwa grupy uprawnień"
        Me.grupa_uprawnienColumn.MaxInputLength = 50
        Me.grupa_uprawnienColumn.Name = "grupa_uprawnienColumn"
        Me.grupa_uprawnienColumn.Width = 500
        '
        'id_grupa_uprawnienColumn
        '
        Me.id_grupa_uprawnienColumn.DataPropertyName = "id_grupa_uprawnien"
        Me.id_grupa_uprawnienColumn.HeaderText = "id_grupa_uprawnien"
        Me.id_grupa_uprawnienColumn.Name = "id_grupa_uprawnienColumn"
        Me.id_grupa_uprawnienColumn.ReadOnly = True
        Me.id_grupa_uprawnienColumn.Visible = False
        '
        'administratorColumn
        '
        Me.administratorColumn.DataPropertyName = "administrator"
        Me.administratorColumn.HeaderText = "administrator"
        Me.administratorColumn.Name = "administratorColumn"
        Me.administratorColumn.Visible = False
        '
        'GrupyuprawnienBindingSource
        '
        Me.GrupyuprawnienBindingSource.DataMember = "grupy_uprawnien"
        Me.GrupyuprawnienBindingSource.DataSource = Me.DataSetUprawnienia
        '
        'DataSetUprawnienia
        '
        Me.DataSetUprawnienia.DataSetName = "DataSetUprawnienia"
        Me.DataSetUprawnienia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridBindingNavigator.ImageF3 = CType(resources.GetObject("GridBindingNavigator.ImageF3"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF4 = CType(resources.GetObject("GridBindingNavigator.ImageF4"), System.Drawing.Image)
        Me.GridBindingNavigator.ImageF5 = My.Resources.Resources.EditCodeHS
        Me.GridBindingNavigator.ImageF6 = My.Resources.Resources.TableHS
        Me.GridBindingNavigator.ImageF7 = My.Resources.Resources.Book_openHS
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
        Me.GridBindingNavigator.Size = New System.Drawing.Size(881, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(881, 25)
        Me.Naglowek.TabIndex = 2
        '
        'Grupy_uprawnienTableAdapter
        '
        Me.Grupy_uprawnienTableAdapter.ClearBeforeFill = True
        '
        'UprawnieniaBindingSource
        '
        Me.UprawnieniaBindingSource.DataMember = "uprawnienia"
        Me.UprawnieniaBindingSource.DataSource = Me.DataSetUprawnienia
        '
        'UprawnieniaTableAdapter
        '
        Me.UprawnieniaTableAdapter.ClearBeforeFill = True
        '
        'FormUprawnieniaGrupyUprawnien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(881, 366)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.GridBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormUprawnieniaGrupyUprawnien"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grupy uprawnień"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupyuprawnienBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UprawnieniaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents GridBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetUprawnienia As VelveZo.DataSetUprawnienia
    Friend WithEvents GrupyuprawnienBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grupy_uprawnienTableAdapter As VelveZo.DataSetUprawnieniaTableAdapters.grupy_uprawnienTableAdapter
    Friend WithEvents grupa_uprawnienColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_grupa_uprawnienColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents administratorColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UprawnieniaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UprawnieniaTableAdapter As VelveZo.DataSetUprawnieniaTableAdapters.uprawnieniaTableAdapter
End Class
