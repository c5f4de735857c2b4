<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEDeklaracje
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEDeklaracje))
        Me.FkwspolneokresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWspolne = New DataSetWspolne()
        Me.FkwspolneokresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.myComboBoxTyp = New VelveZo.myComboBox(Me.components)
        Me.FkedeklaracjewykazBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEDeklaracje = New DataSetEDeklaracje()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.myComboBoxMiesiac = New VelveZo.myComboBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.myButtonPrzygotuj = New VelveZo.myButton(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonStronaGowna = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDrukuj = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEksportuj = New System.Windows.Forms.ToolStripButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.StatusStripNaglowek1 = New VelveZo.StatusStripNaglowek()
        Me.Fk_wspolne_okresyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter()
        Me.Fk_wspolne_okresy_bilansoweTableAdapter = New VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter()
        Me.Fk_e_deklaracje_wykazTableAdapter = New VelveZo.DataSetEDeklaracjeTableAdapters.fk_e_deklaracje_wykazTableAdapter()
        Me.FkedeklaracjewykonajBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_e_deklaracje_wykonajTableAdapter = New VelveZo.DataSetEDeklaracjeTableAdapters.fk_e_deklaracje_wykonajTableAdapter()
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FkedeklaracjewykazBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEDeklaracje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FkedeklaracjewykonajBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FkwspolneokresybilansoweBindingSource
        '
        Me.FkwspolneokresybilansoweBindingSource.DataMember = "fk_wspolne_okresy_bilansowe"
        Me.FkwspolneokresybilansoweBindingSource.DataSource = Me.DataSetWspolne
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkwspolneokresyBindingSource
        '
        Me.FkwspolneokresyBindingSource.DataMember = "fk_wspolne_okresy"
        Me.FkwspolneokresyBindingSource.DataSource = Me.DataSetWspolne
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.WebBrowser1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(892, 441)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 75)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.myComboBoxTyp)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(622, 72)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Deklaracja:"
        '
        'myComboBoxTyp
        '
        Me.myComboBoxTyp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxTyp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxTyp.DataSource = Me.FkedeklaracjewykazBindingSource
        Me.myComboBoxTyp.DisplayMember = "tytul"
        Me.myComboBoxTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxTyp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxTyp.FormattingEnabled = True
        Me.myComboBoxTyp.Location = New System.Drawing.Point(96, 11)
        Me.myComboBoxTyp.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxTyp.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxTyp.Name = "myComboBoxTyp"
        Me.myComboBoxTyp.Size = New System.Drawing.Size(362, 23)
        Me.myComboBoxTyp.TabIndex = 2
        Me.myComboBoxTyp.ValueMember = "nazwa"
        '
        'FkedeklaracjewykazBindingSource
        '
        Me.FkedeklaracjewykazBindingSource.DataMember = "fk_e_deklaracje_wykaz"
        Me.FkedeklaracjewykazBindingSource.DataSource = Me.DataSetEDeklaracje
        '
        'DataSetEDeklaracje
        '
        Me.DataSetEDeklaracje.DataSetName = "DataSetEDeklaracje"
        Me.DataSetEDeklaracje.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.myComboBoxMiesiac)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.myButtonPrzygotuj)
        Me.GroupBox1.Location = New System.Drawing.Point(648, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 72)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'myComboBoxMiesiac
        '
        Me.myComboBoxMiesiac.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.myComboBoxMiesiac.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.myComboBoxMiesiac.DataSource = Me.FkwspolneokresyBindingSource
        Me.myComboBoxMiesiac.DisplayMember = "v_nazwa_okresu"
        Me.myComboBoxMiesiac.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.myComboBoxMiesiac.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myComboBoxMiesiac.FormattingEnabled = True
        Me.myComboBoxMiesiac.Location = New System.Drawing.Point(73, 11)
        Me.myComboBoxMiesiac.myColorEnter = System.Drawing.Color.LemonChiffon
        Me.myComboBoxMiesiac.myColorLeave = System.Drawing.SystemColors.Window
        Me.myComboBoxMiesiac.Name = "myComboBoxMiesiac"
        Me.myComboBoxMiesiac.Size = New System.Drawing.Size(150, 23)
        Me.myComboBoxMiesiac.TabIndex = 0
        Me.myComboBoxMiesiac.ValueMember = "id_okres"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Miesiąc:"
        '
        'myButtonPrzygotuj
        '
        Me.myButtonPrzygotuj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.myButtonPrzygotuj.Location = New System.Drawing.Point(73, 40)
        Me.myButtonPrzygotuj.Name = "myButtonPrzygotuj"
        Me.myButtonPrzygotuj.Size = New System.Drawing.Size(151, 23)
        Me.myButtonPrzygotuj.TabIndex = 2
        Me.myButtonPrzygotuj.Text = "Przygotuj deklaracje"
        Me.myButtonPrzygotuj.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonStronaGowna, Me.ToolStripButtonDrukuj, Me.ToolStripButtonEksportuj})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 81)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(892, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonStronaGowna
        '
        Me.ToolStripButtonStronaGowna.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonStronaGowna.Image = CType(resources.GetObject("ToolStripButtonStronaGowna.Image"), System.Drawing.Image)
        Me.ToolStripButtonStronaGowna.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButtonStronaGowna.Name = "ToolStripButtonStronaGowna"
        Me.ToolStripButtonStronaGowna.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonStronaGowna.Text = "Strona główna"
        Me.ToolStripButtonStronaGowna.Visible = False
        '
        'ToolStripButtonDrukuj
        '
        Me.ToolStripButtonDrukuj.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButtonDrukuj.Image = CType(resources.GetObject("ToolStripButtonDrukuj.Image"), System.Drawing.Image)
        Me.ToolStripButtonDrukuj.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButtonDrukuj.Name = "ToolStripButtonDrukuj"
        Me.ToolStripButtonDrukuj.Size = New System.Drawing.Size(155, 22)
        Me.ToolStripButtonDrukuj.Text = "Szybki wydruk roboczy"
        '
        'ToolStripButtonEksportuj
        '
        Me.ToolStripButtonEksportuj.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButtonEksportuj.Image = Global.VelveZo.My.Resources.Resources.Pdf
        Me.ToolStripButtonEksportuj.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEksportuj.Name = "ToolStripButtonEksportuj"
        Me.ToolStripButtonEksportuj.Size = New System.Drawing.Size(255, 22)
        Me.ToolStripButtonEksportuj.Text = "Eksport pliku XML do wydruku  deklaracji"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 109)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(886, 329)
        Me.WebBrowser1.TabIndex = 4
        '
        'StatusStripNaglowek1
        '
        Me.StatusStripNaglowek1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStripNaglowek1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStripNaglowek1.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusStripNaglowek1.Name = "StatusStripNaglowek1"
        Me.StatusStripNaglowek1.Size = New System.Drawing.Size(892, 25)
        Me.StatusStripNaglowek1.TabIndex = 2
        '
        'Fk_wspolne_okresyTableAdapter
        '
        Me.Fk_wspolne_okresyTableAdapter.ClearBeforeFill = True
        '
        'Fk_wspolne_okresy_bilansoweTableAdapter
        '
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'Fk_e_deklaracje_wykazTableAdapter
        '
        Me.Fk_e_deklaracje_wykazTableAdapter.ClearBeforeFill = True
        '
        'FkedeklaracjewykonajBindingSource
        '
        Me.FkedeklaracjewykonajBindingSource.DataMember = "fk_e_deklaracje_wykonaj"
        Me.FkedeklaracjewykonajBindingSource.DataSource = Me.DataSetEDeklaracje
        '
        'Fk_e_deklaracje_wykonajTableAdapter
        '
        Me.Fk_e_deklaracje_wykonajTableAdapter.ClearBeforeFill = True
        '
        'FormEDeklaracje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStripNaglowek1)
        Me.Name = "FormEDeklaracje"
        Me.ShowInTaskbar = False
        Me.Text = "E-Deklaracje"
        CType(Me.FkwspolneokresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkwspolneokresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FkedeklaracjewykazBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEDeklaracje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FkedeklaracjewykonajBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myComboBoxMiesiac As VelveZo.myComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents myButtonPrzygotuj As VelveZo.myButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents myComboBoxTyp As VelveZo.myComboBox
    Friend WithEvents StatusStripNaglowek1 As VelveZo.StatusStripNaglowek
    Friend WithEvents FkwspolneokresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents Fk_wspolne_okresyTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresyTableAdapter
    Friend WithEvents FkwspolneokresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_wspolne_okresy_bilansoweTableAdapter As VelveZo.DataSetWspolneTableAdapters.fk_wspolne_okresy_bilansoweTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataSetEDeklaracje As VelveZo.DataSetEDeklaracje
    Friend WithEvents FkedeklaracjewykazBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_e_deklaracje_wykazTableAdapter As VelveZo.DataSetEDeklaracjeTableAdapters.fk_e_deklaracje_wykazTableAdapter
    Friend WithEvents FkedeklaracjewykonajBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fk_e_deklaracje_wykonajTableAdapter As VelveZo.DataSetEDeklaracjeTableAdapters.fk_e_deklaracje_wykonajTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonStronaGowna As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDrukuj As System.Windows.Forms.ToolStripButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripButtonEksportuj As System.Windows.Forms.ToolStripButton
End Class
