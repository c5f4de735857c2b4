<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myBindingNavigator
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(myBindingNavigator))
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorIns = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDel = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorEnt = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorEsc = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF4 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF5 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF6 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF8 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF9 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF10 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF11 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorF12 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSpace = New System.Windows.Forms.ToolStripButton()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.CountItemFormat = "z {0}"
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorIns, Me.BindingNavigatorDel, Me.BindingNavigatorEnt, Me.BindingNavigatorEsc, Me.BindingNavigatorF1, Me.BindingNavigatorF2, Me.BindingNavigatorF3, Me.BindingNavigatorF4, Me.BindingNavigatorF5, Me.BindingNavigatorF6, Me.BindingNavigatorF7, Me.BindingNavigatorF8, Me.BindingNavigatorF9, Me.BindingNavigatorF10, Me.BindingNavigatorF11, Me.BindingNavigatorF12, Me.BindingNavigatorSpace})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(611, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(33, 22)
        Me.BindingNavigatorCountItem.Text = "z {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Liczba pozycji"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Pierwsza pozycja (klawisz Ctrl+PgUp)"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Poprzednia pozycja"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Bieżąca pozycja"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Następna pozycja"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Ostatnia pozycja (klawisz Ctrl+PgDn)"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorIns
        '
        Me.BindingNavigatorIns.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorIns.Image = CType(resources.GetObject("BindingNavigatorIns.Image"), System.Drawing.Image)
        Me.BindingNavigatorIns.Name = "BindingNavigatorIns"
        Me.BindingNavigatorIns.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorIns.Size = New System.Drawing.Size(85, 22)
        Me.BindingNavigatorIns.Text = "Dodaj (Ins)"
        Me.BindingNavigatorIns.ToolTipText = "Wprowadzanie nowej pozycjia (klawisz Insert)"
        '
        'BindingNavigatorDel
        '
        Me.BindingNavigatorDel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorDel.Image = CType(resources.GetObject("BindingNavigatorDel.Image"), System.Drawing.Image)
        Me.BindingNavigatorDel.Name = "BindingNavigatorDel"
        Me.BindingNavigatorDel.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDel.Size = New System.Drawing.Size(92, 22)
        Me.BindingNavigatorDel.Text = "Skasuj (Del)"
        Me.BindingNavigatorDel.ToolTipText = "Kasowanie bieżącej pozycji (klawisz Delete)"
        '
        'BindingNavigatorEnt
        '
        Me.BindingNavigatorEnt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorEnt.Image = CType(resources.GetObject("BindingNavigatorEnt.Image"), System.Drawing.Image)
        Me.BindingNavigatorEnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorEnt.Name = "BindingNavigatorEnt"
        Me.BindingNavigatorEnt.Size = New System.Drawing.Size(111, 22)
        Me.BindingNavigatorEnt.Text = "Wybierz (Ctrl+Enter)"
        Me.BindingNavigatorEnt.ToolTipText = "Wybór bieżącej pozycji (klawisz CTRL+Enter)"
        '
        'BindingNavigatorEsc
        '
        Me.BindingNavigatorEsc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorEsc.Image = CType(resources.GetObject("BindingNavigatorEsc.Image"), System.Drawing.Image)
        Me.BindingNavigatorEsc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorEsc.Name = "BindingNavigatorEsc"
        Me.BindingNavigatorEsc.Size = New System.Drawing.Size(92, 22)
        Me.BindingNavigatorEsc.Text = "Anuluj (Esc)"
        Me.BindingNavigatorEsc.ToolTipText = "Anulowanie zmian (klawisz Escape)"
        '
        'BindingNavigatorF1
        '
        Me.BindingNavigatorF1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF1.Image = CType(resources.GetObject("BindingNavigatorF1.Image"), System.Drawing.Image)
        Me.BindingNavigatorF1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF1.Name = "BindingNavigatorF1"
        Me.BindingNavigatorF1.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF1.Text = "F1"
        '
        'BindingNavigatorF2
        '
        Me.BindingNavigatorF2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF2.Image = CType(resources.GetObject("BindingNavigatorF2.Image"), System.Drawing.Image)
        Me.BindingNavigatorF2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF2.Name = "BindingNavigatorF2"
        Me.BindingNavigatorF2.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF2.Text = "F2"
        '
        'BindingNavigatorF3
        '
        Me.BindingNavigatorF3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF3.Image = CType(resources.GetObject("BindingNavigatorF3.Image"), System.Drawing.Image)
        Me.BindingNavigatorF3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF3.Name = "BindingNavigatorF3"
        Me.BindingNavigatorF3.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF3.Text = "F3"
        '
        'BindingNavigatorF4
        '
        Me.BindingNavigatorF4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF4.Image = CType(resources.GetObject("BindingNavigatorF4.Image"), System.Drawing.Image)
        Me.BindingNavigatorF4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF4.Name = "BindingNavigatorF4"
        Me.BindingNavigatorF4.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF4.Text = "F4"
        '
        'BindingNavigatorF5
        '
        Me.BindingNavigatorF5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF5.Image = CType(resources.GetObject("BindingNavigatorF5.Image"), System.Drawing.Image)
        Me.BindingNavigatorF5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF5.Name = "BindingNavigatorF5"
        Me.BindingNavigatorF5.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF5.Text = "F5"
        '
        'BindingNavigatorF6
        '
        Me.BindingNavigatorF6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF6.Image = CType(resources.GetObject("BindingNavigatorF6.Image"), System.Drawing.Image)
        Me.BindingNavigatorF6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF6.Name = "BindingNavigatorF6"
        Me.BindingNavigatorF6.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF6.Text = "F6"
        '
        'BindingNavigatorF7
        '
        Me.BindingNavigatorF7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF7.Image = CType(resources.GetObject("BindingNavigatorF7.Image"), System.Drawing.Image)
        Me.BindingNavigatorF7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF7.Name = "BindingNavigatorF7"
        Me.BindingNavigatorF7.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF7.Text = "F7"
        '
        'BindingNavigatorF8
        '
        Me.BindingNavigatorF8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF8.Image = CType(resources.GetObject("BindingNavigatorF8.Image"), System.Drawing.Image)
        Me.BindingNavigatorF8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF8.Name = "BindingNavigatorF8"
        Me.BindingNavigatorF8.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF8.Text = "F8"
        '
        'BindingNavigatorF9
        '
        Me.BindingNavigatorF9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF9.Image = CType(resources.GetObject("BindingNavigatorF9.Image"), System.Drawing.Image)
        Me.BindingNavigatorF9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF9.Name = "BindingNavigatorF9"
        Me.BindingNavigatorF9.Size = New System.Drawing.Size(39, 20)
        Me.BindingNavigatorF9.Text = "F9"
        '
        'BindingNavigatorF10
        '
        Me.BindingNavigatorF10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorF10.Image = CType(resources.GetObject("BindingNavigatorF10.Image"), System.Drawing.Image)
        Me.BindingNavigatorF10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF10.Name = "BindingNavigatorF10"
        Me.BindingNavigatorF10.Size = New System.Drawing.Size(45, 20)
        Me.BindingNavigatorF10.Text = "F10"
        '
        'BindingNavigatorF11
        '
        Me.BindingNavigatorF11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BindingNavigatorF11.Image = CType(resources.GetObject("BindingNavigatorF11.Image"), System.Drawing.Image)
        Me.BindingNavigatorF11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF11.Name = "BindingNavigatorF11"
        Me.BindingNavigatorF11.Size = New System.Drawing.Size(44, 20)
        Me.BindingNavigatorF11.Text = "F11"
        '
        'BindingNavigatorF12
        '
        Me.BindingNavigatorF12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BindingNavigatorF12.Image = CType(resources.GetObject("BindingNavigatorF12.Image"), System.Drawing.Image)
        Me.BindingNavigatorF12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorF12.Name = "BindingNavigatorF12"
        Me.BindingNavigatorF12.Size = New System.Drawing.Size(45, 20)
        Me.BindingNavigatorF12.Text = "F12"
        '
        'BindingNavigatorSpace
        '
        Me.BindingNavigatorSpace.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BindingNavigatorSpace.Image = CType(resources.GetObject("BindingNavigatorSpace.Image"), System.Drawing.Image)
        Me.BindingNavigatorSpace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorSpace.Name = "BindingNavigatorSpace"
        Me.BindingNavigatorSpace.Size = New System.Drawing.Size(60, 20)
        Me.BindingNavigatorSpace.Text = "Space"
        Me.BindingNavigatorSpace.ToolTipText = "Spacja"
        '
        'myBindingNavigator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "myBindingNavigator"
        Me.Size = New System.Drawing.Size(611, 25)
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorIns As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorEnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorEsc As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorF12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSpace As System.Windows.Forms.ToolStripButton

End Class
