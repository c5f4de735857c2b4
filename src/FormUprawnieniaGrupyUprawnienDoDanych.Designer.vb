<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUprawnieniaGrupyUprawnienDoDanych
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
    Me.DataSetUprawnienia = New VelveZo.DataSetUprawnienia()
    Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
    Me.UprawnieniadodanychBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.GridBindingNavigator = New VelveZo.myBindingNavigator()
    Me.Naglowek = New VelveZo.StatusStripNaglowek()
    Me.Uprawnienia_do_danychTableAdapter = New VelveZo.DataSetUprawnieniaTableAdapters.uprawnienia_do_danychTableAdapter()
    Me.dana_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.przegladanie_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.typ_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.id_grupa_uprawnien_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.id_uprawnienie_do_danych_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
    CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UprawnieniadodanychBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DataSetUprawnienia
    '
    Me.DataSetUprawnienia.DataSetName = "DataSetUprawnienia"
    Me.DataSetUprawnienia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
    Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dana_column, Me.przegladanie_column, Me.typ_column, Me.id_grupa_uprawnien_column, Me.id_uprawnienie_do_danych_column})
    Me.GridMyDataGridView.DataSource = Me.UprawnieniadodanychBindingSource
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
    Me.GridMyDataGridView.Size = New System.Drawing.Size(636, 416)
    Me.GridMyDataGridView.TabIndex = 1
    '
    'UprawnieniadodanychBindingSource
    '
    Me.UprawnieniadodanychBindingSource.DataMember = "uprawnienia_do_danych"
    Me.UprawnieniadodanychBindingSource.DataSource = Me.DataSetUprawnienia
    '
    'GridBindingNavigator
    '
    Me.GridBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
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
    Me.GridBindingNavigator.Size = New System.Drawing.Size(636, 25)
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
    Me.Naglowek.Size = New System.Drawing.Size(636, 25)
    Me.Naglowek.TabIndex = 2
    '
    'Uprawnienia_do_danychTableAdapter
    '
    Me.Uprawnienia_do_danychTableAdapter.ClearBeforeFill = True
    '
    'dana_column
    '
    Me.dana_column.DataPropertyName = "dana"
    Me.dana_column.HeaderText = "Dane"
    Me.dana_column.Name = "dana_column"
    Me.dana_column.Width = 450
    '
    'przegladanie_column
    '
    Me.przegladanie_column.DataPropertyName = "przegladanie"
    Me.przegladanie_column.HeaderText = "Przeglądanie"
    Me.przegladanie_column.Name = "przegladanie_column"
    '
    'typ_column
    '
    Me.typ_column.DataPropertyName = "typ"
    Me.typ_column.HeaderText = "typ"
    Me.typ_column.Name = "typ_column"
    Me.typ_column.Visible = False
    '
    'id_grupa_uprawnien_column
    '
    Me.id_grupa_uprawnien_column.DataPropertyName = "id_grupa_uprawnien"
    Me.id_grupa_uprawnien_column.HeaderText = "id_grupa_uprawnien"
    Me.id_grupa_uprawnien_column.Name = "id_grupa_uprawnien_column"
    Me.id_grupa_uprawnien_column.Visible = False
    '
    'id_uprawnienie_do_danych_column
    '
    Me.id_uprawnienie_do_danych_column.DataPropertyName = "id_uprawnienie_do_danych"
    Me.id_uprawnienie_do_danych_column.HeaderText = "id_uprawnienie_do_danych"
    Me.id_uprawnienie_do_danych_column.Name = "id_uprawnienie_do_danych_column"
    Me.id_uprawnienie_do_danych_column.ReadOnly = True
    Me.id_uprawnienie_do_danych_column.Visible = False
    '
    'FormUprawnieniaGrupyUprawnienDoDanych
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(636, 466)
    Me.Controls.Add(Me.GridMyDataGridView)
    Me.Controls.Add(Me.GridBindingNavigator)
    Me.Controls.Add(Me.Naglowek)
    Me.Name = "FormUprawnieniaGrupyUprawnienDoDanych"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Uprawnienia"
    CType(Me.DataSetUprawnienia, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UprawnieniadodanychBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
  Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
  Friend WithEvents GridBindingNavigator As VelveZo.myBindingNavigator
  Friend WithEvents DataSetUprawnienia As VelveZo.DataSetUprawnienia
  Friend WithEvents UprawnieniadodanychBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Uprawnienia_do_danychTableAdapter As VelveZo.DataSetUprawnieniaTableAdapters.uprawnienia_do_danychTableAdapter
    Friend WithEvents dana_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents przegladanie_column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents typ_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_grupa_uprawnien_column As DataGridViewTextBoxColumn
    Friend WithEvents id_uprawnienie_do_danych_column As DataGridViewTextBoxColumn
End Class
