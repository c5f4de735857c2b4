<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogin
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
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.DataSetOkresy = New VelveZo.DataSetOkresy()
        Me.KonfiguracjaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KonfiguracjaTableAdapter = New VelveZo.DataSetOkresyTableAdapters.konfiguracjaTableAdapter()
        Me.MyMaskedTextBoxHaslo = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyMaskedTextBoxUzytkownik = New VelveZo.myMaskedTextBox(Me.components)
        Me.MyCheckBoxTypAutoryzacji = New VelveZo.myCheckBox(Me.components)
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonfiguracjaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LogoPictureBox.Image = My.Resources.Resources.Fraktal2
        Me.LogoPictureBox.Location = New System.Drawing.Point(1, 1)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(150, 190)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UsernameLabel.Location = New System.Drawing.Point(167, 9)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(221, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&Nazwa użytkownika:"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(170, 62)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(220, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Hasło:"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(184, 157)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(88, 23)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "&OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(288, 157)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 23)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "&Anuluj"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(6, 38)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(88, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(119, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(89, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'DataSetOkresy
        '
        Me.DataSetOkresy.DataSetName = "DataSetOkresy"
        Me.DataSetOkresy.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KonfiguracjaBindingSource
        '
        Me.KonfiguracjaBindingSource.DataMember = "konfiguracja"
        Me.KonfiguracjaBindingSource.DataSource = Me.DataSetOkresy
        '
        'KonfiguracjaTableAdapter
        '
        Me.KonfiguracjaTableAdapter.ClearBeforeFill = True
        '
        'MyMaskedTextBoxHaslo
        '
        Me.MyMaskedTextBoxHaslo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxHaslo.Location = New System.Drawing.Point(170, 88)
        Me.MyMaskedTextBoxHaslo.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxHaslo.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxHaslo.Name = "MyMaskedTextBoxHaslo"
        Me.MyMaskedTextBoxHaslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MyMaskedTextBoxHaslo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxHaslo.Size = New System.Drawing.Size(218, 21)
        Me.MyMaskedTextBoxHaslo.TabIndex = 1
        '
        'MyMaskedTextBoxUzytkownik
        '
        Me.MyMaskedTextBoxUzytkownik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyMaskedTextBoxUzytkownik.Location = New System.Drawing.Point(170, 38)
        Me.MyMaskedTextBoxUzytkownik.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxUzytkownik.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyMaskedTextBoxUzytkownik.Name = "MyMaskedTextBoxUzytkownik"
        Me.MyMaskedTextBoxUzytkownik.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MyMaskedTextBoxUzytkownik.Size = New System.Drawing.Size(219, 21)
        Me.MyMaskedTextBoxUzytkownik.TabIndex = 0
        '
        'MyCheckBoxTypAutoryzacji
        '
        Me.MyCheckBoxTypAutoryzacji.AutoSize = True
        Me.MyCheckBoxTypAutoryzacji.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyCheckBoxTypAutoryzacji.Location = New System.Drawing.Point(173, 125)
        Me.MyCheckBoxTypAutoryzacji.Name = "MyCheckBoxTypAutoryzacji"
        Me.MyCheckBoxTypAutoryzacji.Size = New System.Drawing.Size(173, 19)
        Me.MyCheckBoxTypAutoryzacji.TabIndex = 4
        Me.MyCheckBoxTypAutoryzacji.Text = "Autoryzacja zintegrowana"
        Me.MyCheckBoxTypAutoryzacji.UseVisualStyleBackColor = True
        '
        'FormLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(401, 192)
        Me.Controls.Add(Me.MyCheckBoxTypAutoryzacji)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.MyMaskedTextBoxHaslo)
        Me.Controls.Add(Me.MyMaskedTextBoxUzytkownik)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Autoryzacja"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonfiguracjaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents MyMaskedTextBoxUzytkownik As VelveZo.myMaskedTextBox
    Friend WithEvents MyMaskedTextBoxHaslo As VelveZo.myMaskedTextBox
    Friend WithEvents DataSetOkresy As VelveZo.DataSetOkresy
    Friend WithEvents KonfiguracjaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KonfiguracjaTableAdapter As VelveZo.DataSetOkresyTableAdapters.konfiguracjaTableAdapter
    Friend WithEvents MyCheckBoxTypAutoryzacji As VelveZo.myCheckBox

End Class
