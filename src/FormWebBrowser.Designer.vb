<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWebBrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWebBrowser))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonStronaGowna = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonWstecz = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDalej = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonDrukuj = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(892, 441)
        Me.WebBrowser1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonStronaGowna, Me.ToolStripButtonWstecz, Me.ToolStripButtonDalej, Me.ToolStripSeparator1, Me.ToolStripButtonDrukuj})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(892, 25)
        Me.ToolStrip1.TabIndex = 2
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
        '
        'ToolStripButtonWstecz
        '
        Me.ToolStripButtonWstecz.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonWstecz.Image = CType(resources.GetObject("ToolStripButtonWstecz.Image"), System.Drawing.Image)
        Me.ToolStripButtonWstecz.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButtonWstecz.Name = "ToolStripButtonWstecz"
        Me.ToolStripButtonWstecz.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonWstecz.Text = "Wstecz"
        '
        'ToolStripButtonDalej
        '
        Me.ToolStripButtonDalej.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDalej.Image = CType(resources.GetObject("ToolStripButtonDalej.Image"), System.Drawing.Image)
        Me.ToolStripButtonDalej.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButtonDalej.Name = "ToolStripButtonDalej"
        Me.ToolStripButtonDalej.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonDalej.Text = "Dalej"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonDrukuj
        '
        Me.ToolStripButtonDrukuj.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDrukuj.Image = CType(resources.GetObject("ToolStripButtonDrukuj.Image"), System.Drawing.Image)
        Me.ToolStripButtonDrukuj.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButtonDrukuj.Name = "ToolStripButtonDrukuj"
        Me.ToolStripButtonDrukuj.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonDrukuj.Text = "Drukuj"
        '
        'FormWebBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 466)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormWebBrowser"
        Me.ShowInTaskbar = False
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonStronaGowna As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonWstecz As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDalej As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonDrukuj As System.Windows.Forms.ToolStripButton
End Class
