<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormDekretowanieWyciagowKonta
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataSetDekretowanie = New VelveZo.DataSetDekretowanie()
        Me.KontabankoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Konta_bankoweTableAdapter = New VelveZo.DataSetDekretowanieTableAdapters.konta_bankoweTableAdapter()
        Me.GridMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.DziennikiBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_kontrahenta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_bankowe_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.operacja_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_operacji_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_bankowe_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontabankoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSetDekretowanie
        '
        Me.DataSetDekretowanie.DataSetName = "DataSetDekretowanie"
        Me.DataSetDekretowanie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontabankoweBindingSource
        '
        Me.KontabankoweBindingSource.DataMember = "konta_bankowe"
        Me.KontabankoweBindingSource.DataSource = Me.DataSetDekretowanie
        '
        'Konta_bankoweTableAdapter
        '
        Me.Konta_bankoweTableAdapter.ClearBeforeFill = True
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
        Me.GridMyDataGridView.ColumnHeadersHeight = 46
        Me.GridMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.konto_column, Me.nazwa_kontrahenta_column, Me.konto_bankowe_column, Me.operacja_column, Me.nazwa_operacji_column, Me.id_konto_bankowe_column})
        Me.GridMyDataGridView.DataSource = Me.KontabankoweBindingSource
        Me.GridMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridMyDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.GridMyDataGridView.myBindingNavigator = Me.DziennikiBindingNavigator
        Me.GridMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.GridMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.GridMyDataGridView.myHorizontalEnter = False
        Me.GridMyDataGridView.Name = "GridMyDataGridView"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GridMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GridMyDataGridView.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridMyDataGridView.RowTemplate.Height = 30
        Me.GridMyDataGridView.Size = New System.Drawing.Size(922, 397)
        Me.GridMyDataGridView.TabIndex = 1
        '
        'DziennikiBindingNavigator
        '
        Me.DziennikiBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DziennikiBindingNavigator.Location = New System.Drawing.Point(0, 422)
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
        Me.DziennikiBindingNavigator.Size = New System.Drawing.Size(922, 25)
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
        Me.Naglowek.Size = New System.Drawing.Size(922, 25)
        Me.Naglowek.TabIndex = 2
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "Konto księgowe"
        Me.konto_column.Name = "konto_column"
        '
        'nazwa_kontrahenta_column
        '
        Me.nazwa_kontrahenta_column.DataPropertyName = "nazwa_kontrahenta"
        Me.nazwa_kontrahenta_column.HeaderText = "Nazwa kontrahenta z wyciągu"
        Me.nazwa_kontrahenta_column.Name = "nazwa_kontrahenta_column"
        Me.nazwa_kontrahenta_column.ReadOnly = True
        Me.nazwa_kontrahenta_column.Width = 300
        '
        'konto_bankowe_column
        '
        Me.konto_bankowe_column.DataPropertyName = "konto_bankowe"
        Me.konto_bankowe_column.HeaderText = "Konto bankowe, nazwa kontrahenta lub referencje"
        Me.konto_bankowe_column.Name = "konto_bankowe_column"
        Me.konto_bankowe_column.ReadOnly = True
        Me.konto_bankowe_column.Width = 220
        '
        'operacja_column
        '
        Me.operacja_column.DataPropertyName = "operacja"
        Me.operacja_column.HeaderText = "Kod operacji"
        Me.operacja_column.Name = "operacja_column"
        Me.operacja_column.ReadOnly = True
        Me.operacja_column.Width = 80
        '
        'nazwa_operacji_column
        '
        Me.nazwa_operacji_column.DataPropertyName = "nazwa_operacji"
        Me.nazwa_operacji_column.HeaderText = "Nazwa operacji"
        Me.nazwa_operacji_column.Name = "nazwa_operacji_column"
        Me.nazwa_operacji_column.ReadOnly = True
        Me.nazwa_operacji_column.Width = 150
        '
        'id_konto_bankowe_column
        '
        Me.id_konto_bankowe_column.DataPropertyName = "id_konto_bankowe"
        Me.id_konto_bankowe_column.HeaderText = "id_konto_bankowe"
        Me.id_konto_bankowe_column.Name = "id_konto_bankowe_column"
        Me.id_konto_bankowe_column.ReadOnly = True
        Me.id_konto_bankowe_column.Visible = False
        '
        'FormDekretowanieWyciagowKonta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 447)
        Me.Controls.Add(Me.GridMyDataGridView)
        Me.Controls.Add(Me.DziennikiBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDekretowanieWyciagowKonta"
        Me.Text = "Konta księgowe i rachunki bankowe"
        CType(Me.DataSetDekretowanie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontabankoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridMyDataGridView As myDataGridView
    Friend WithEvents Naglowek As StatusStripNaglowek
    Friend WithEvents DziennikiBindingNavigator As myBindingNavigator
    Friend WithEvents DataSetDekretowanie As DataSetDekretowanie
    Friend WithEvents KontabankoweBindingSource As BindingSource
    Friend WithEvents Konta_bankoweTableAdapter As DataSetDekretowanieTableAdapters.konta_bankoweTableAdapter
    Friend WithEvents konto_column As DataGridViewTextBoxColumn
    Friend WithEvents nazwa_kontrahenta_column As DataGridViewTextBoxColumn
    Friend WithEvents konto_bankowe_column As DataGridViewTextBoxColumn
    Friend WithEvents operacja_column As DataGridViewTextBoxColumn
    Friend WithEvents nazwa_operacji_column As DataGridViewTextBoxColumn
    Friend WithEvents id_konto_bankowe_column As DataGridViewTextBoxColumn
End Class
