<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKontaWykaz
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
        Me.Naglowek = New VelveZo.StatusStripNaglowek()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MyMaskedTextBoxFiltr = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyCheckBoxZapisy = New VelveZo.myCheckBox(Me.components)
        Me.KontaMyDataGridView = New VelveZo.myDataGridView(Me.components)
        Me.konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nazwa_konta_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kod_pocztowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.miejscowosc_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adres_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nip_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_bankowe_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.znacznik_bilansowy_column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.znacznik_rzis_column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.znacznik_podatkowy_column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.konto_poprzednie_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_konto_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_okres_bilansowy_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.konto_syntetyczne_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontaMyBindingNavigator = New VelveZo.myBindingNavigator()
        Me.DataSetKontaWykaz = New VelveZo.DataSetKontaWykaz()
        Me.KontaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZnacznikiBilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZnacznikiRzisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZnacznikiPodatkoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KontaTableAdapter = New VelveZo.DataSetKontaWykazTableAdapters.kontaTableAdapter()
        Me.Znaczniki_bilansoweTableAdapter = New VelveZo.DataSetKontaWykazTableAdapters.znaczniki_bilansoweTableAdapter()
        Me.Znaczniki_podatkoweTableAdapter = New VelveZo.DataSetKontaWykazTableAdapters.znaczniki_podatkoweTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KontaMyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKontaWykaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZnacznikiBilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZnacznikiRzisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZnacznikiPodatkoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Naglowek
        '
        Me.Naglowek.Dock = System.Windows.Forms.DockStyle.Top
        Me.Naglowek.Location = New System.Drawing.Point(0, 0)
        Me.Naglowek.Margin = New System.Windows.Forms.Padding(0)
        Me.Naglowek.Name = "Naglowek"
        Me.Naglowek.Size = New System.Drawing.Size(892, 25)
        Me.Naglowek.TabIndex = 2
        Me.Naglowek.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KontaMyDataGridView, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(892, 395)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 52)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MyMaskedTextBoxFiltr)
        Me.GroupBox1.Controls.Add(Me.MyCheckBoxZapisy)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(620, 46)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtr"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Konto lub nazwa (F7)"
        '
        'MyMaskedTextBoxFiltr
        '
        Me.MyMaskedTextBoxFiltr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxFiltr.Location = New System.Drawing.Point(151, 16)
        Me.MyMaskedTextBoxFiltr.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.MyMaskedTextBoxFiltr.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxFiltr.Name = "MyMaskedTextBoxFiltr"
        Me.MyMaskedTextBoxFiltr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxFiltr.Size = New System.Drawing.Size(230, 21)
        Me.MyMaskedTextBoxFiltr.TabIndex = 1
        '
        'MyCheckBoxZapisy
        '
        Me.MyCheckBoxZapisy.AutoSize = True
        Me.MyCheckBoxZapisy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyCheckBoxZapisy.Location = New System.Drawing.Point(397, 18)
        Me.MyCheckBoxZapisy.Name = "MyCheckBoxZapisy"
        Me.MyCheckBoxZapisy.Size = New System.Drawing.Size(210, 19)
        Me.MyCheckBoxZapisy.TabIndex = 2
        Me.MyCheckBoxZapisy.Text = "Tylko konta z zapisami (F8)"
        Me.MyCheckBoxZapisy.UseVisualStyleBackColor = True
        '
        'KontaMyDataGridView
        '
        Me.KontaMyDataGridView.AllowUserToAddRows = False
        Me.KontaMyDataGridView.AllowUserToDeleteRows = False
        Me.KontaMyDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KontaMyDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.KontaMyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.konto_column, Me.nazwa_konta_column, Me.kod_pocztowy_column, Me.miejscowosc_column, Me.adres_column, Me.nip_column, Me.konto_bankowe_column, Me.znacznik_bilansowy_column, Me.znacznik_rzis_column, Me.znacznik_podatkowy_column, Me.konto_poprzednie_column, Me.id_konto_column, Me.id_okres_bilansowy_column, Me.konto_syntetyczne_column})
        Me.KontaMyDataGridView.DataSource = Me.KontaBindingSource
        Me.KontaMyDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KontaMyDataGridView.Location = New System.Drawing.Point(3, 61)
        Me.KontaMyDataGridView.MultiSelect = False
        Me.KontaMyDataGridView.myBindingNavigator = Me.KontaMyBindingNavigator
        Me.KontaMyDataGridView.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.KontaMyDataGridView.myColorLeave = System.Drawing.Color.Empty
        Me.KontaMyDataGridView.myHorizontalEnter = True
        Me.KontaMyDataGridView.Name = "KontaMyDataGridView"
        Me.KontaMyDataGridView.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KontaMyDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KontaMyDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.KontaMyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KontaMyDataGridView.ShowCellToolTips = False
        Me.KontaMyDataGridView.Size = New System.Drawing.Size(886, 331)
        Me.KontaMyDataGridView.TabIndex = 1
        '
        'konto_column
        '
        Me.konto_column.DataPropertyName = "konto"
        Me.konto_column.HeaderText = "Konto"
        Me.konto_column.Name = "konto_column"
        Me.konto_column.ReadOnly = True
        Me.konto_column.Width = 110
        '
        'nazwa_konta_column
        '
        Me.nazwa_konta_column.DataPropertyName = "nazwa_konta"
        Me.nazwa_konta_column.HeaderText = "Nazwa konta"
        Me.nazwa_konta_column.Name = "nazwa_konta_column"
        Me.nazwa_konta_column.ReadOnly = True
        Me.nazwa_konta_column.Width = 300
        '
        'kod_pocztowy_column
        '
        Me.kod_pocztowy_column.DataPropertyName = "kod_pocztowy"
        Me.kod_pocztowy_column.HeaderText = "Kod"
        Me.kod_pocztowy_column.Name = "kod_pocztowy_column"
        Me.kod_pocztowy_column.ReadOnly = True
        Me.kod_pocztowy_column.Width = 60
        '
        'miejscowosc_column
        '
        Me.miejscowosc_column.DataPropertyName = "miejscowosc"
        Me.miejscowosc_column.HeaderText = "Miejscowość"
        Me.miejscowosc_column.Name = "miejscowosc_column"
        Me.miejscowosc_column.ReadOnly = True
        Me.miejscowosc_column.Width = 130
        '
        'adres_column
        '
        Me.adres_column.DataPropertyName = "adres"
        Me.adres_column.HeaderText = "Adres"
        Me.adres_column.Name = "adres_column"
        Me.adres_column.ReadOnly = True
        Me.adres_column.Width = 160
        '
        'nip_column
        '
        Me.nip_column.DataPropertyName = "nip"
        Me.nip_column.HeaderText = "NIP"
        Me.nip_column.Name = "nip_column"
        Me.nip_column.ReadOnly = True
        Me.nip_column.Width = 110
        '
        'konto_bankowe_column
        '
        Me.konto_bankowe_column.DataPropertyName = "konto_bankowe"
        Me.konto_bankowe_column.HeaderText = "Rachunek bankowy"
        Me.konto_bankowe_column.Name = "konto_bankowe_column"
        Me.konto_bankowe_column.ReadOnly = True
        Me.konto_bankowe_column.Width = 220
        '
        'znacznik_bilansowy_column
        '
        Me.znacznik_bilansowy_column.DataPropertyName = "znacznik_bilansowy"
        Me.znacznik_bilansowy_column.DataSource = Me.ZnacznikiBilansoweBindingSource
        Me.znacznik_bilansowy_column.DisplayMember = "symbol"
        Me.znacznik_bilansowy_column.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.znacznik_bilansowy_column.HeaderText = "Znacznik bilansowy"
        Me.znacznik_bilansowy_column.Name = "znacznik_bilansowy_column"
        Me.znacznik_bilansowy_column.ValueMember = "symbol"
        Me.znacznik_bilansowy_column.Width = 120
        '
        'znacznik_rzis_column
        '
        Me.znacznik_rzis_column.DataPropertyName = "znacznik_rzis"
        Me.znacznik_rzis_column.DataSource = Me.ZnacznikiRzisBindingSource
        Me.znacznik_rzis_column.DisplayMember = "symbol"
        Me.znacznik_rzis_column.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.znacznik_rzis_column.HeaderText = "Znacznik RZiS"
        Me.znacznik_rzis_column.Name = "znacznik_rzis_column"
        Me.znacznik_rzis_column.ValueMember = "symbol"
        Me.znacznik_rzis_column.Width = 120
        '
        'znacznik_podatkowy_column
        '
        Me.znacznik_podatkowy_column.DataPropertyName = "znacznik_podatkowy"
        Me.znacznik_podatkowy_column.DataSource = Me.ZnacznikiPodatkoweBindingSource
        Me.znacznik_podatkowy_column.DisplayMember = "symbol"
        Me.znacznik_podatkowy_column.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.znacznik_podatkowy_column.HeaderText = "Znacznik podatkowy"
        Me.znacznik_podatkowy_column.Name = "znacznik_podatkowy_column"
        Me.znacznik_podatkowy_column.ValueMember = "symbol"
        Me.znacznik_podatkowy_column.Width = 120
        '
        'konto_poprzednie_column
        '
        Me.konto_poprzednie_column.DataPropertyName = "konto_poprzednie"
        Me.konto_poprzednie_column.HeaderText = "Konto poprzednie"
        Me.konto_poprzednie_column.Name = "konto_poprzednie_column"
        Me.konto_poprzednie_column.ReadOnly = True
        Me.konto_poprzednie_column.Width = 110
        '
        'id_konto_column
        '
        Me.id_konto_column.DataPropertyName = "id_konto"
        Me.id_konto_column.HeaderText = "id_konto"
        Me.id_konto_column.Name = "id_konto_column"
        Me.id_konto_column.ReadOnly = True
        Me.id_konto_column.Visible = False
        '
        'id_okres_bilansowy_column
        '
        Me.id_okres_bilansowy_column.DataPropertyName = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.HeaderText = "id_okres_bilansowy"
        Me.id_okres_bilansowy_column.Name = "id_okres_bilansowy_column"
        Me.id_okres_bilansowy_column.ReadOnly = True
        Me.id_okres_bilansowy_column.Visible = False
        '
        'konto_syntetyczne_column
        '
        Me.konto_syntetyczne_column.DataPropertyName = "konto_syntetyczne"
        Me.konto_syntetyczne_column.HeaderText = "konto_syntetyczne"
        Me.konto_syntetyczne_column.Name = "konto_syntetyczne_column"
        Me.konto_syntetyczne_column.ReadOnly = True
        Me.konto_syntetyczne_column.Visible = False
        '
        'KontaMyBindingNavigator
        '
        Me.KontaMyBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KontaMyBindingNavigator.Location = New System.Drawing.Point(0, 420)
        Me.KontaMyBindingNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.KontaMyBindingNavigator.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.KontaMyBindingNavigator.myColorLeave = System.Drawing.Color.Empty
        Me.KontaMyBindingNavigator.Name = "KontaMyBindingNavigator"
        Me.KontaMyBindingNavigator.OdblokowaneDEL = False
        Me.KontaMyBindingNavigator.OdblokowaneENT = False
        Me.KontaMyBindingNavigator.OdblokowaneESC = False
        Me.KontaMyBindingNavigator.OdblokowaneF1 = False
        Me.KontaMyBindingNavigator.OdblokowaneF10 = False
        Me.KontaMyBindingNavigator.OdblokowaneF11 = False
        Me.KontaMyBindingNavigator.OdblokowaneF12 = False
        Me.KontaMyBindingNavigator.OdblokowaneF2 = False
        Me.KontaMyBindingNavigator.OdblokowaneF3 = False
        Me.KontaMyBindingNavigator.OdblokowaneF4 = False
        Me.KontaMyBindingNavigator.OdblokowaneF5 = False
        Me.KontaMyBindingNavigator.OdblokowaneF6 = False
        Me.KontaMyBindingNavigator.OdblokowaneF7 = False
        Me.KontaMyBindingNavigator.OdblokowaneF8 = False
        Me.KontaMyBindingNavigator.OdblokowaneF9 = False
        Me.KontaMyBindingNavigator.OdblokowaneINS = False
        Me.KontaMyBindingNavigator.OdblokowaneMOVE = True
        Me.KontaMyBindingNavigator.OdblokowaneSpace = False
        Me.KontaMyBindingNavigator.OpisDEL = "Skasuj (Del)"
        Me.KontaMyBindingNavigator.OpisENT = "Wybierz (Enter)"
        Me.KontaMyBindingNavigator.OpisESC = "Anuluj (Esc)"
        Me.KontaMyBindingNavigator.OpisF1 = "F1"
        Me.KontaMyBindingNavigator.OpisF10 = "F10"
        Me.KontaMyBindingNavigator.OpisF11 = "Odśwież (F11)"
        Me.KontaMyBindingNavigator.OpisF12 = "F12"
        Me.KontaMyBindingNavigator.OpisF2 = "Popraw (F2)"
        Me.KontaMyBindingNavigator.OpisF3 = "F3"
        Me.KontaMyBindingNavigator.OpisF4 = "F4"
        Me.KontaMyBindingNavigator.OpisF5 = "Obroty (F5)"
        Me.KontaMyBindingNavigator.OpisF6 = "Atrybuty (F6)"
        Me.KontaMyBindingNavigator.OpisF7 = "Filtr (F7)"
        Me.KontaMyBindingNavigator.OpisF8 = "Z zapisami (F8)"
        Me.KontaMyBindingNavigator.OpisF9 = "F9"
        Me.KontaMyBindingNavigator.OpisINS = "Dodaj (Ins)"
        Me.KontaMyBindingNavigator.OpisSpace = "Space"
        Me.KontaMyBindingNavigator.Size = New System.Drawing.Size(892, 25)
        Me.KontaMyBindingNavigator.TabIndex = 3
        Me.KontaMyBindingNavigator.WidoczneDEL = False
        Me.KontaMyBindingNavigator.WidoczneENT = False
        Me.KontaMyBindingNavigator.WidoczneESC = False
        Me.KontaMyBindingNavigator.WidoczneF1 = False
        Me.KontaMyBindingNavigator.WidoczneF10 = False
        Me.KontaMyBindingNavigator.WidoczneF11 = False
        Me.KontaMyBindingNavigator.WidoczneF12 = False
        Me.KontaMyBindingNavigator.WidoczneF2 = False
        Me.KontaMyBindingNavigator.WidoczneF3 = False
        Me.KontaMyBindingNavigator.WidoczneF4 = False
        Me.KontaMyBindingNavigator.WidoczneF5 = False
        Me.KontaMyBindingNavigator.WidoczneF6 = False
        Me.KontaMyBindingNavigator.WidoczneF7 = False
        Me.KontaMyBindingNavigator.WidoczneF8 = False
        Me.KontaMyBindingNavigator.WidoczneF9 = False
        Me.KontaMyBindingNavigator.WidoczneINS = False
        Me.KontaMyBindingNavigator.WidoczneSpace = False
        '
        'DataSetKontaWykaz
        '
        Me.DataSetKontaWykaz.DataSetName = "DataSetKontaWykaz"
        Me.DataSetKontaWykaz.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KontaBindingSource
        '
        Me.KontaBindingSource.DataMember = "konta"
        Me.KontaBindingSource.DataSource = Me.DataSetKontaWykaz
        '
        'ZnacznikiBilansoweBindingSource
        '
        Me.ZnacznikiBilansoweBindingSource.DataMember = "znaczniki_bilansowe"
        Me.ZnacznikiBilansoweBindingSource.DataSource = Me.DataSetKontaWykaz
        '
        'ZnacznikiRzisBindingSource
        '
        Me.ZnacznikiRzisBindingSource.DataMember = "znaczniki_bilansowe"
        Me.ZnacznikiRzisBindingSource.DataSource = Me.DataSetKontaWykaz
        '
        'ZnacznikiPodatkoweBindingSource
        '
        Me.ZnacznikiPodatkoweBindingSource.DataMember = "znaczniki_podatkowe"
        Me.ZnacznikiPodatkoweBindingSource.DataSource = Me.DataSetKontaWykaz
        '
        'KontaTableAdapter
        '
        Me.KontaTableAdapter.ClearBeforeFill = True
        '
        'Znaczniki_bilansoweTableAdapter
        '
        Me.Znaczniki_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Znaczniki_podatkoweTableAdapter
        '
        Me.Znaczniki_podatkoweTableAdapter.ClearBeforeFill = True
        '
        'FormKontaWykaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 445)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.KontaMyBindingNavigator)
        Me.Controls.Add(Me.Naglowek)
        Me.Name = "FormKontaWykaz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Konta księgowe"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KontaMyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKontaWykaz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZnacznikiBilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZnacznikiRzisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZnacznikiPodatkoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Naglowek As VelveZo.StatusStripNaglowek
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyMaskedTextBoxFiltr As VelveZo.myMaskedTextBox
    Friend WithEvents MyCheckBoxZapisy As VelveZo.myCheckBox
    Friend WithEvents KontaMyDataGridView As VelveZo.myDataGridView
    Friend WithEvents konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nazwa_konta_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kod_pocztowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents miejscowosc_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents adres_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nip_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_bankowe_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents znacznik_bilansowy_column As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents znacznik_rzis_column As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents znacznik_podatkowy_column As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents konto_poprzednie_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_konto_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_okres_bilansowy_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents konto_syntetyczne_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontaMyBindingNavigator As VelveZo.myBindingNavigator
    Friend WithEvents DataSetKontaWykaz As VelveZo.DataSetKontaWykaz
    Friend WithEvents KontaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZnacznikiBilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZnacznikiRzisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZnacznikiPodatkoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KontaTableAdapter As VelveZo.DataSetKontaWykazTableAdapters.kontaTableAdapter
    Friend WithEvents Znaczniki_bilansoweTableAdapter As VelveZo.DataSetKontaWykazTableAdapters.znaczniki_bilansoweTableAdapter
    Friend WithEvents Znaczniki_podatkoweTableAdapter As VelveZo.DataSetKontaWykazTableAdapters.znaczniki_podatkoweTableAdapter
End Class
