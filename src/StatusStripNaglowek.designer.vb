<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatusStripNaglowek
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.Napis1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Napis2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Napis3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Napis1, Me.Napis2, Me.Napis3})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.Size = New System.Drawing.Size(612, 25)
        Me.StatusStrip.TabIndex = 0
        '
        'Napis1
        '
        Me.Napis1.Name = "Napis1"
        Me.Napis1.Spring = True
        Me.Napis1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Napis2
        '
        Me.Napis2.Name = "Napis2"
        Me.Napis2.Spring = True
        Me.Napis2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Napis3
        '
        Me.Napis3.Name = "Napis3"
        Me.Napis3.Spring = True
        Me.Napis3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusStripNaglowek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StatusStrip)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "StatusStripNaglowek"
        Me.Size = New System.Drawing.Size(612, 25)
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents Napis1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Napis2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Napis3 As System.Windows.Forms.ToolStripStatusLabel

End Class
