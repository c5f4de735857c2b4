<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDokumentyWykaz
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
        Me.DokumentyMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.DokumentyMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.PanelWybor = New System.Windows.Forms.Panel()
        Me.LabelOkres = New System.Windows.Forms.Label()
        Me.MyComboBoxOkres = New VelveZo.myComboBox(Me.components)
        Me.LabelDziennik = New System.Windows.Forms.Label()
        Me.MyComboBoxDziennik = New VelveZo.myComboBox(Me.components)
        Me.DataSetDokumentyWykaz = New VelveZo.DataSetDokumentyWykaz()
        Me.DokumentyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DziennikiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OkresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DokumentyTableAdapter = New VelveZo.DataSetDokumentyWykazTableAdapters.dokumentyTableAdapter()
        Me.DziennikiTableAdapter = New VelveZo.DataSetDokumentyWykazTableAdapters.dziennikiTableAdapter()
        Me.OkresyTableAdapter = New VelveZo.DataSetDokumentyWykazTableAdapters.okresyTableAdapter()
        Me.DataGridViewTextBoxColumn_numer_dokumentu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_data_dokumentu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_data_ksiegowania = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_termin_platnosci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_dokument = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_numer_wewnetrzny = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_dokument = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_okres = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn_id_dziennik = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DokumentyMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWybor.SuspendLayout()
        CType(Me.DataSetDokumentyWykaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokumentyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DziennikiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OkresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DokumentyMyDataGridView
        '
        Me.DokumentyMyDataGridView.AllowUserToAddRows = False
        Me.DokumentyMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DokumentyMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DokumentyMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn_numer_dokumentu, Me.DataGridViewTextBoxColumn_data_dokumentu, Me.DataGridViewTextBoxColumn_data_ksiegowania, Me.DataGridViewTextBoxColumn_termin_platnosci, Me.DataGridViewTextBoxColumn_dokument, Me.DataGridViewTextBoxColumn_numer_wewnetrzny, Me.DataGridViewTextBoxColumn_id_dokument, Me.DataGridViewTextBoxColumn_id_okres, Me.DataGridViewTextBoxColumn_id_dziennik})
        Me.DokumentyMyDataGridView.DataSource = Me.DokumentyBindingSource
        Me.DokumentyMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DokumentyMyDataGridView.Location = New System.Drawing.Point(0, 60)
        Me.DokumentyMyDataGridView.MultiSelect = False
        Me.DokumentyMyDataGridView.myBindingNavigator = Me.DokumentyMyBindingNavigator
        Me.DokumentyMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DokumentyMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.DokumentyMyDataGridView.myHorizontalEnter = False
        Me.DokumentyMyDataGridView.Name = "DokumentyMyDataGridView"
        Me.DokumentyMyDataGridView.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DokumentyMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DokumentyMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DokumentyMyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DokumentyMyDataGridView.ShowCellToolTips = False
        Me.DokumentyMyDataGridView.Size = New System.Drawing.Size(760, 355)
        Me.DokumentyMyDataGridView.TabIndex = 1
        '
        'DokumentyMyBindingNavigator
        '
        Me.DokumentyMyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DokumentyMyBindingNavigator.Location = New System.Drawing.Point(0, 415)
        Me.DokumentyMyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.DokumentyMyBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.DokumentyMyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.DokumentyMyBindingNavigator.Name = "DokumentyMyBindingNavigator"
        Me.DokumentyMyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.DokumentyMyBindingNavigator.OpisENT = "Popraw (Enter)"
        Me.DokumentyMyBindingNavigator.OpisESC = "Zamknij (Esc)"
        Me.DokumentyMyBindingNavigator.OpisF2 = "Drukuj PK (F2)"
        Me.DokumentyMyBindingNavigator.OpisF3 = "Drukuj KP/KW (F3)"
        Me.DokumentyMyBindingNavigator.OpisF5 = "Faktura (F5)"
        Me.DokumentyMyBindingNavigator.OpisF6 = "Kasa (F6)"
        Me.DokumentyMyBindingNavigator.OpisF7 = "Miesiąc (F7)"
        Me.DokumentyMyBindingNavigator.OpisF8 = "Dziennik (F8)"
        Me.DokumentyMyBindingNavigator.OpisF11 = "Odśwież (F11)"
        Me.DokumentyMyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.DokumentyMyBindingNavigator.Size = New System.Drawing.Size(760, 25)
        Me.DokumentyMyBindingNavigator.TabIndex = 3
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(760, 25)
        Me.Naglowek.TabIndex = 2
        '
        'PanelWybor
        '
        Me.PanelWybor.Controls.Add(Me.LabelOkres)
        Me.PanelWybor.Controls.Add(Me.MyComboBoxOkres)
        Me.PanelWybor.Controls.Add(Me.LabelDziennik)
        Me.PanelWybor.Controls.Add(Me.MyComboBoxDziennik)
        Me.PanelWybor.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelWybor.Location = New System.Drawing.Point(0, 25)
        Me.PanelWybor.Name = "PanelWybor"
        Me.PanelWybor.Size = New System.Drawing.Size(760, 35)
        Me.PanelWybor.TabIndex = 0
        '
        'LabelOkres
        '
        Me.LabelOkres.AutoSize = True
        Me.LabelOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelOkres.Location = New System.Drawing.Point(6, 10)
        Me.LabelOkres.Name = "LabelOkres"
        Me.LabelOkres.Size = New System.Drawing.Size(60, 15)
        Me.LabelOkres.TabIndex = 0
        Me.LabelOkres.Text = "Miesiąc:"
        '
        'MyComboBoxOkres
        '
        Me.MyComboBoxOkres.DataSource = Me.OkresyBindingSource
        Me.MyComboBoxOkres.DisplayMember = "nazwa_okresu"
        Me.MyComboBoxOkres.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxOkres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxOkres.FormattingEnabled = True
        Me.MyComboBoxOkres.Location = New System.Drawing.Point(72, 6)
        Me.MyComboBoxOkres.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxOkres.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxOkres.Name = "MyComboBoxOkres"
        Me.MyComboBoxOkres.Size = New System.Drawing.Size(200, 23)
        Me.MyComboBoxOkres.TabIndex = 1
        Me.MyComboBoxOkres.ValueMember = "id_okres"
        '
        'LabelDziennik
        '
        Me.LabelDziennik.AutoSize = True
        Me.LabelDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelDziennik.Location = New System.Drawing.Point(290, 10)
        Me.LabelDziennik.Name = "LabelDziennik"
        Me.LabelDziennik.Size = New System.Drawing.Size(64, 15)
        Me.LabelDziennik.TabIndex = 2
        Me.LabelDziennik.Text = "Dziennik:"
        '
        'MyComboBoxDziennik
        '
        Me.MyComboBoxDziennik.DataSource = Me.DziennikiBindingSource
        Me.MyComboBoxDziennik.DisplayMember = "v_opis"
        Me.MyComboBoxDziennik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxDziennik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxDziennik.FormattingEnabled = True
        Me.MyComboBoxDziennik.Location = New System.Drawing.Point(360, 6)
        Me.MyComboBoxDziennik.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyComboBoxDziennik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxDziennik.Name = "MyComboBoxDziennik"
        Me.MyComboBoxDziennik.Size = New System.Drawing.Size(300, 23)
        Me.MyComboBoxDziennik.TabIndex = 3
        Me.MyComboBoxDziennik.ValueMember = "id_dziennik"
        '
        'DataSetDokumentyWykaz
        '
        Me.DataSetDokumentyWykaz.DataSetName = "DataSetDokumentyWykaz"
        Me.DataSetDokumentyWykaz.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DokumentyBindingSource
        '
        Me.DokumentyBindingSource.DataMember = "dokumenty"
        Me.DokumentyBindingSource.DataSource = Me.DataSetDokumentyWykaz
        '
        'DziennikiBindingSource
        '
        Me.DziennikiBindingSource.DataMember = "dzienniki"
        Me.DziennikiBindingSource.DataSource = Me.DataSetDokumentyWykaz
        '
        'OkresyBindingSource
        '
        Me.OkresyBindingSource.DataMember = "okresy"
        Me.OkresyBindingSource.DataSource = Me.DataSetDokumentyWykaz
        '
        'DokumentyTableAdapter
        '
        Me.DokumentyTableAdapter.ClearBeforeFill = True
        '
        'DziennikiTableAdapter
        '
        Me.DziennikiTableAdapter.ClearBeforeFill = True
        '
        'OkresyTableAdapter
        '
        Me.OkresyTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn_numer_dokumentu
        '
        Me.DataGridViewTextBoxColumn_numer_dokumentu.DataPropertyName = "numer_dokumentu"
        Me.DataGridViewTextBoxColumn_numer_dokumentu.HeaderText = "Numer"
        Me.DataGridViewTextBoxColumn_numer_dokumentu.Name = "DataGridViewTextBoxColumn_numer_dokumentu"
        Me.DataGridViewTextBoxColumn_numer_dokumentu.ReadOnly = True
        Me.DataGridViewTextBoxColumn_numer_dokumentu.Width = 70
        '
        'DataGridViewTextBoxColumn_data_dokumentu
        '
        Me.DataGridViewTextBoxColumn_data_dokumentu.DataPropertyName = "data_dokumentu"
        Me.DataGridViewTextBoxColumn_data_dokumentu.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.DataGridViewTextBoxColumn_data_dokumentu.HeaderText = "Data dokumentu"
        Me.DataGridViewTextBoxColumn_data_dokumentu.Name = "DataGridViewTextBoxColumn_data_dokumentu"
        Me.DataGridViewTextBoxColumn_data_dokumentu.ReadOnly = True
        Me.DataGridViewTextBoxColumn_data_dokumentu.Width = 100
        '
        'DataGridViewTextBoxColumn_data_ksiegowania
        '
        Me.DataGridViewTextBoxColumn_data_ksiegowania.DataPropertyName = "data_ksiegowania"
        Me.DataGridViewTextBoxColumn_data_ksiegowania.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.DataGridViewTextBoxColumn_data_ksiegowania.HeaderText = "Data księgowania"
        Me.DataGridViewTextBoxColumn_data_ksiegowania.Name = "DataGridViewTextBoxColumn_data_ksiegowania"
        Me.DataGridViewTextBoxColumn_data_ksiegowania.ReadOnly = True
        Me.DataGridViewTextBoxColumn_data_ksiegowania.Width = 100
        '
        'DataGridViewTextBoxColumn_termin_platnosci
        '
        Me.DataGridViewTextBoxColumn_termin_platnosci.DataPropertyName = "termin_platnosci"
        Me.DataGridViewTextBoxColumn_termin_platnosci.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.DataGridViewTextBoxColumn_termin_platnosci.HeaderText = "Termin płatności"
        Me.DataGridViewTextBoxColumn_termin_platnosci.Name = "DataGridViewTextBoxColumn_termin_platnosci"
        Me.DataGridViewTextBoxColumn_termin_platnosci.ReadOnly = True
        Me.DataGridViewTextBoxColumn_termin_platnosci.Width = 100
        '
        'DataGridViewTextBoxColumn_dokument
        '
        Me.DataGridViewTextBoxColumn_dokument.DataPropertyName = "dokument"
        Me.DataGridViewTextBoxColumn_dokument.HeaderText = "Dokument"
        Me.DataGridViewTextBoxColumn_dokument.Name = "DataGridViewTextBoxColumn_dokument"
        Me.DataGridViewTextBoxColumn_dokument.ReadOnly = True
        Me.DataGridViewTextBoxColumn_dokument.Width = 250
        '
        'DataGridViewTextBoxColumn_numer_wewnetrzny
        '
        Me.DataGridViewTextBoxColumn_numer_wewnetrzny.DataPropertyName = "numer_wewnetrzny"
        Me.DataGridViewTextBoxColumn_numer_wewnetrzny.HeaderText = "Numer wewnętrzny"
        Me.DataGridViewTextBoxColumn_numer_wewnetrzny.Name = "DataGridViewTextBoxColumn_numer_wewnetrzny"
        Me.DataGridViewTextBoxColumn_numer_wewnetrzny.ReadOnly = True
        Me.DataGridViewTextBoxColumn_numer_wewnetrzny.Visible = False
        '
        'DataGridViewTextBoxColumn_id_dokument
        '
        Me.DataGridViewTextBoxColumn_id_dokument.DataPropertyName = "id_dokument"
        Me.DataGridViewTextBoxColumn_id_dokument.HeaderText = "id_dokument"
        Me.DataGridViewTextBoxColumn_id_dokument.Name = "DataGridViewTextBoxColumn_id_dokument"
        Me.DataGridViewTextBoxColumn_id_dokument.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_dokument.Visible = False
        '
        'DataGridViewTextBoxColumn_id_okres
        '
        Me.DataGridViewTextBoxColumn_id_okres.DataPropertyName = "id_okres"
        Me.DataGridViewTextBoxColumn_id_okres.HeaderText = "id_okres"
        Me.DataGridViewTextBoxColumn_id_okres.Name = "DataGridViewTextBoxColumn_id_okres"
        Me.DataGridViewTextBoxColumn_id_okres.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_okres.Visible = False
        '
        'DataGridViewTextBoxColumn_id_dziennik
        '
        Me.DataGridViewTextBoxColumn_id_dziennik.DataPropertyName = "id_dziennik"
        Me.DataGridViewTextBoxColumn_id_dziennik.HeaderText = "id_dziennik"
        Me.DataGridViewTextBoxColumn_id_dziennik.Name = "DataGridViewTextBoxColumn_id_dziennik"
        Me.DataGridViewTextBoxColumn_id_dziennik.ReadOnly = True
        Me.DataGridViewTextBoxColumn_id_dziennik.Visible = False
        '
        'FormDokumentyWykaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 440)
        Me.Controls.Add(Me.DokumentyMyDataGridView)
        Me.Controls.Add(Me.PanelWybor)
        Me.Controls.Add(Me.DokumentyMyBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormDokumentyWykaz"
        Me.Text = "Dokumenty księgowe"
        CType(Me.DokumentyMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWybor.ResumeLayout(False)
        Me.PanelWybor.PerformLayout()
        CType(Me.DataSetDokumentyWykaz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokumentyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DziennikiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OkresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DokumentyMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents DokumentyMyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents PanelWybor As System.Windows.Forms.Panel
    Friend WithEvents LabelOkres As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxOkres As VelveZo.myComboBox
    Friend WithEvents LabelDziennik As System.Windows.Forms.Label
    Friend WithEvents MyComboBoxDziennik As VelveZo.myComboBox
    Friend WithEvents DataSetDokumentyWykaz As VelveZo.DataSetDokumentyWykaz
    Friend WithEvents DokumentyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DziennikiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OkresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DokumentyTableAdapter As VelveZo.DataSetDokumentyWykazTableAdapters.dokumentyTableAdapter
    Friend WithEvents DziennikiTableAdapter As VelveZo.DataSetDokumentyWykazTableAdapters.dziennikiTableAdapter
    Friend WithEvents OkresyTableAdapter As VelveZo.DataSetDokumentyWykazTableAdapters.okresyTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn_numer_dokumentu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_data_dokumentu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_data_ksiegowania As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_termin_platnosci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_dokument As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_numer_wewnetrzny As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_dokument As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_okres As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn_id_dziennik As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
