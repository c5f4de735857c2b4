<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOkresWybor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.OkresybilansoweBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetOkresy = New VelveZo.DataSetOkresy
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.OkresyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Okresy_bilansoweTableAdapter = New VelveZo.DataSetOkresyTableAdapters.okresy_bilansoweTableAdapter
        Me.OkresyTableAdapter = New VelveZo.DataSetOkresyTableAdapters.okresyTableAdapter
        Me.MyComboBoxWyborOkresu = New VelveZo.myComboBox(Me.components)
        Me.MyComboBoxWyborOkresuBilansowego = New VelveZo.myComboBox(Me.components)
        CType(Me.OkresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OkresyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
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
        Me.ButtonCancel.Location = New System.Drawing.Point(290, 157)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 23)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "&Anuluj"
        '
        'OkresybilansoweBindingSource
        '
        Me.OkresybilansoweBindingSource.DataMember = "okresy_bilansowe"
        Me.OkresybilansoweBindingSource.DataSource = Me.DataSetOkresy
        '
        'DataSetOkresy
        '
        Me.DataSetOkresy.DataSetName = "DataSetOkresy"
        Me.DataSetOkresy.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LogoPictureBox.Image = My.Resources.Resources.Fraktal3
        Me.LogoPictureBox.Location = New System.Drawing.Point(1, 1)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(150, 190)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 3
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UsernameLabel.Location = New System.Drawing.Point(167, 9)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(220, 23)
        Me.UsernameLabel.TabIndex = 4
        Me.UsernameLabel.Text = "&Rok bilansowy:"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(167, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "&Miesiąc:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OkresyBindingSource
        '
        Me.OkresyBindingSource.DataMember = "okresy"
        Me.OkresyBindingSource.DataSource = Me.DataSetOkresy
        '
        'Okresy_bilansoweTableAdapter
        '
        Me.Okresy_bilansoweTableAdapter.ClearBeforeFill = True
        '
        'OkresyTableAdapter
        '
        Me.OkresyTableAdapter.ClearBeforeFill = True
        '
        'MyComboBoxWyborOkresu
        '
        Me.MyComboBoxWyborOkresu.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWyborOkresu.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWyborOkresu.DataSource = Me.OkresyBindingSource
        Me.MyComboBoxWyborOkresu.DisplayMember = "nazwa_okresu"
        Me.MyComboBoxWyborOkresu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWyborOkresu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWyborOkresu.FormattingEnabled = True
        Me.MyComboBoxWyborOkresu.Location = New System.Drawing.Point(170, 89)
        Me.MyComboBoxWyborOkresu.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxWyborOkresu.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWyborOkresu.Name = "MyComboBoxWyborOkresu"
        Me.MyComboBoxWyborOkresu.Size = New System.Drawing.Size(218, 23)
        Me.MyComboBoxWyborOkresu.TabIndex = 1
        Me.MyComboBoxWyborOkresu.ValueMember = "id_okres"
        '
        'MyComboBoxWyborOkresuBilansowego
        '
        Me.MyComboBoxWyborOkresuBilansowego.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.MyComboBoxWyborOkresuBilansowego.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MyComboBoxWyborOkresuBilansowego.DataSource = Me.OkresybilansoweBindingSource
        Me.MyComboBoxWyborOkresuBilansowego.DisplayMember = "nazwa_okresu_bilansowego"
        Me.MyComboBoxWyborOkresuBilansowego.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MyComboBoxWyborOkresuBilansowego.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyComboBoxWyborOkresuBilansowego.FormattingEnabled = True
        Me.MyComboBoxWyborOkresuBilansowego.Location = New System.Drawing.Point(170, 35)
        Me.MyComboBoxWyborOkresuBilansowego.myColorEnter = System.Drawing.SystemColors.Window
        Me.MyComboBoxWyborOkresuBilansowego.myColorLeave = System.Drawing.SystemColors.Window
        Me.MyComboBoxWyborOkresuBilansowego.Name = "MyComboBoxWyborOkresuBilansowego"
        Me.MyComboBoxWyborOkresuBilansowego.Size = New System.Drawing.Size(217, 23)
        Me.MyComboBoxWyborOkresuBilansowego.TabIndex = 0
        Me.MyComboBoxWyborOkresuBilansowego.ValueMember = "id_okres_bilansowy"
        '
        'FormOkresWybor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(401, 192)
        Me.Controls.Add(Me.MyComboBoxWyborOkresuBilansowego)
        Me.Controls.Add(Me.MyComboBoxWyborOkresu)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.UsernameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(250, 140)
        Me.Name = "FormOkresWybor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wybór okresu"
        CType(Me.OkresybilansoweBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OkresyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataSetOkresy As VelveZo.DataSetOkresy
    Friend WithEvents OkresybilansoweBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Okresy_bilansoweTableAdapter As VelveZo.DataSetOkresyTableAdapters.okresy_bilansoweTableAdapter
    Friend WithEvents OkresyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OkresyTableAdapter As VelveZo.DataSetOkresyTableAdapters.okresyTableAdapter
    Friend WithEvents MyComboBoxWyborOkresu As VelveZo.myComboBox
    Friend WithEvents MyComboBoxWyborOkresuBilansowego As VelveZo.myComboBox

End Class
