<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOkresBilansowyNowy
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
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOkresBilansowyNowy))
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
    Me.OK_Button = New System.Windows.Forms.Button
    Me.Cancel_Button = New System.Windows.Forms.Button
    Me.Label2 = New System.Windows.Forms.Label
    Me.myMaskedTextBoxRok = New myMaskedTextBox(Me.components)
    Me.LogoPictureBox = New System.Windows.Forms.PictureBox
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.DataSetOkresy = New VelveZo.DataSetOkresy
    Me.OkresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Okresy_bilansoweTableAdapter = New VelveZo.DataSetOkresyTableAdapters.okresy_bilansoweTableAdapter
    Me.TableLayoutPanel1.SuspendLayout()
    CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.OkresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TableLayoutPanel1.ColumnCount = 2
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
    Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(176, 151)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 1
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(213, 29)
    Me.TableLayoutPanel1.TabIndex = 0
    '
    'OK_Button
    '
    Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.OK_Button.Location = New System.Drawing.Point(3, 3)
    Me.OK_Button.Name = "OK_Button"
    Me.OK_Button.Size = New System.Drawing.Size(100, 23)
    Me.OK_Button.TabIndex = 0
    Me.OK_Button.Text = "Utwórz okres"
    '
    'Cancel_Button
    '
    Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Cancel_Button.Location = New System.Drawing.Point(109, 3)
    Me.Cancel_Button.Name = "Cancel_Button"
    Me.Cancel_Button.Size = New System.Drawing.Size(101, 23)
    Me.Cancel_Button.TabIndex = 1
    Me.Cancel_Button.Text = "Zrezygnuj"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label2.Location = New System.Drawing.Point(176, 21)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(67, 15)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "Podaj rok :"
    '
    'myMaskedTextBoxRok
    '
    Me.myMaskedTextBoxRok.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.myMaskedTextBoxRok.Location = New System.Drawing.Point(249, 18)
    Me.myMaskedTextBoxRok.myColorEnter = System.Drawing.Color.LemonChiffon
    Me.myMaskedTextBoxRok.myColorLeave = System.Drawing.SystemColors.Window
    Me.myMaskedTextBoxRok.Name = "myMaskedTextBoxRok"
    Me.myMaskedTextBoxRok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.myMaskedTextBoxRok.Size = New System.Drawing.Size(61, 21)
    Me.myMaskedTextBoxRok.TabIndex = 0
    '
    'LogoPictureBox
    '
    Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Left
    Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
    Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
    Me.LogoPictureBox.Name = "LogoPictureBox"
    Me.LogoPictureBox.Size = New System.Drawing.Size(165, 192)
    Me.LogoPictureBox.TabIndex = 5
    Me.LogoPictureBox.TabStop = False
    '
    'TextBox1
    '
    Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
    Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.TextBox1.Location = New System.Drawing.Point(176, 60)
    Me.TextBox1.Multiline = True
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(213, 85)
    Me.TextBox1.TabIndex = 9
    Me.TextBox1.TabStop = False
    Me.TextBox1.Text = "Dla w/w roku utworzony zostanie okres bilansowy. Plan kont zostanie przeniesiony " & _
        "z roku poprzedniego."
    '
    'DataSetOkresy
    '
    Me.DataSetOkresy.DataSetName = "DataSetOkresy"
    Me.DataSetOkresy.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'OkresybilansoweBindingSource
    '
    Me.OkresybilansoweBindingSource.DataMember = "okresy_bilansowe"
    Me.OkresybilansoweBindingSource.DataSource = Me.DataSetOkresy
    '
    'Okresy_bilansoweTableAdapter
    '
    Me.Okresy_bilansoweTableAdapter.ClearBeforeFill = True
    '
    'FormOkresBilansowyNowy
    '
    Me.AcceptButton = Me.OK_Button
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.Cancel_Button
    Me.ClientSize = New System.Drawing.Size(401, 192)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.LogoPictureBox)
    Me.Controls.Add(Me.myMaskedTextBoxRok)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "FormOkresBilansowyNowy"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Nowy rok bilansowy"
    Me.TableLayoutPanel1.ResumeLayout(False)
    CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.OkresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents OK_Button As System.Windows.Forms.Button
  Friend WithEvents Cancel_Button As System.Windows.Forms.Button
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents myMaskedTextBoxRok As VelveZo.myMaskedTextBox
  Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents DataSetOkresy As VelveZo.DataSetOkresy
  Friend WithEvents OkresybilansoweBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Okresy_bilansoweTableAdapter As VelveZo.DataSetOkresyTableAdapters.okresy_bilansoweTableAdapter

End Class
