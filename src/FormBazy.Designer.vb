<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBazy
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelBazy = New System.Windows.Forms.Label()
        Me.MyListBoxBazy = New VelveZo.myListBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelBazy
        '
        Me.LabelBazy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelBazy.Location = New System.Drawing.Point(12, 9)
        Me.LabelBazy.Name = "LabelBazy"
        Me.LabelBazy.Size = New System.Drawing.Size(376, 23)
        Me.LabelBazy.TabIndex = 0
        Me.LabelBazy.Text = "&Wybierz bazę danych:"
        Me.LabelBazy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MyListBoxBazy
        '
        Me.MyListBoxBazy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyListBoxBazy.Location = New System.Drawing.Point(12, 35)
        Me.MyListBoxBazy.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyListBoxBazy.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyListBoxBazy.Name = "MyListBoxBazy"
        Me.MyListBoxBazy.Size = New System.Drawing.Size(376, 139)
        Me.MyListBoxBazy.TabIndex = 1
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(204, 185)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(88, 23)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "&OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(300, 185)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 23)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "&Anuluj"
        '
        'FormBazy
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(401, 220)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.MyListBoxBazy)
        Me.Controls.Add(Me.LabelBazy)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBazy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bazy danych"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelBazy As System.Windows.Forms.Label
    Friend WithEvents MyListBoxBazy As VelveZo.myListBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
