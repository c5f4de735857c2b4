<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDekretowanieBazy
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
        Me.BazyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.BazyTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.bazyTableAdapter()
        Me.serwer_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.baza_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdbazaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BazyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.serwer_column, Me.baza_column, Me.IdbazaDataGridViewTextBoxColumn})
        Me.GridMyDataGridView.DataSource = Me.BazyBindingSource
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
        'BazyBindingSource
        '
        Me.BazyBindingSource.DataMember = "bazy"
        Me.BazyBindingSource.DataSource = Me.DataSetDekretowanie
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
        'BazyTableAdapter
        '
        Me.BazyTableAdapter.ClearBeforeFill = True
        '
        'serwer_column
        '
        Me.serwer_column.DataPropertyName = "serwer"
        Me.serwer_column.HeaderText = "Serwer SQL / Typ pliku"
        Me.serwer_column.MaxInputLength = 50
        Me.serwer_column.Name = "serwer_column"
        Me.serwer_column.Width = 250
        '
        'baza_column
        '
        Me.baza_column.DataPropertyName = "baza"
        Me.baza_column.HeaderText = "Baza danych / Folder"
        Me.baza_column.MaxInputLength = 50
        Me.baza_column.Name = "baza_column"
        Me.baza_column.Width = 250
        '
        'IdbazaDataGridViewTextBoxColumn
        '
        Me.IdbazaDataGridViewTextBoxColumn.DataPropertyName = "id_baza"
        Me.IdbazaDataGridViewTextBoxColumn.HeaderText = "id_baza"
        Me.IdbazaDataGridViewTextBoxColumn.Name = "IdbazaDataGridViewTextBoxColumn"
        Me.IdbazaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdbazaDataGridViewTextBoxColumn.Visible = False
        '
        'FormDekretowanieBazy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowanieBazy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lokalizacje baz danych"
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BazyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridMyDataGridView As myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As myBindingNavigator
    Friend WithEvents DataSetDekretowanie As DataSetDekretowanie
    Friend WithEvents BazyBindingSource As BindingSource
    Friend WithEvents BazyTableAdapter As DataSetDekretowanieTableAdapters.bazyTableAdapter
    Friend WithEvents serwer_column As DataGridViewTextBoxColumn
    Friend WithEvents baza_column As DataGridViewTextBoxColumn
    Friend WithEvents IdbazaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
