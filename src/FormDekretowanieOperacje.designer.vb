<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieOperacje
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
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.symbol_operacji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_operacji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_operacja_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.typ_miejsca_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperacjeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.OperacjeTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.operacjeTableAdapter()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.symbol_operacji_column, Me.nazwa_operacji_column, Me.id_operacja_column, Me.typ_miejsca_column})
        Me.GridMyDataGridView.DataSource = Me.OperacjeBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.DziennikiBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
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
        Me.GridMyDataGridView.Size = New System.Drawing.Size(592, 316)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'symbol_operacji_column
        '
        Me.symbol_operacji_column.DataPropertyName = "symbol_operacji"
        Me.symbol_operacji_column.HeaderText = "Symbol operacji"
        Me.symbol_operacji_column.MaxInputLength = 20
        Me.symbol_operacji_column.Name = "symbol_operacji_column"
        Me.symbol_operacji_column.Width = 150
        '
        'nazwa_operacji_column
        '
        Me.nazwa_operacji_column.DataPropertyName = "nazwa_operacji"
        Me.nazwa_operacji_column.HeaderText = "Nazwa operacji"
        Me.nazwa_operacji_column.MaxInputLength = 50
        Me.nazwa_operacji_column.Name = "nazwa_operacji_column"
        Me.nazwa_operacji_column.Width = 350
        '
        'id_operacja_column
        '
        Me.id_operacja_column.DataPropertyName = "id_operacja"
        Me.id_operacja_column.HeaderText = "id_operacja"
        Me.id_operacja_column.Name = "id_operacja_column"
        Me.id_operacja_column.ReadOnly = True
        Me.id_operacja_column.Visible = False
        '
        'typ_miejsca_column
        '
        Me.typ_miejsca_column.DataPropertyName = "typ_miejsca"
        Me.typ_miejsca_column.HeaderText = "typ_miejsca"
        Me.typ_miejsca_column.Name = "typ_miejsca_column"
        Me.typ_miejsca_column.Visible = False
        '
        'OperacjeBindingSource
        '
        Me.OperacjeBindingSource.DataMember = "operacje"
        Me.OperacjeBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DziennikiBindingNavigator
        '
        Me.DziennikiBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DziennikiBindingNavigator.Location = New System.Drawing.Point(0, 341)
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
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(592, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(592, 25)
        Me.Naglowek.TabIndex = 2
        '
        'OperacjeTableAdapter
        '
        Me.OperacjeTableAdapter.ClearBeforeFill = True
        '
        'FormDekretowanieOperacje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowanieOperacje"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operacje"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperacjeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetDekretowanie As VelveZo.DataSetDekretowanie
    Friend WithEvents OperacjeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OperacjeTableAdapter As VelveZo.DataSetDekretowanieTableAdapters.operacjeTableAdapter
    Friend WithEvents symbol_operacji_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_operacji_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_operacja_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents typ_miejsca_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
