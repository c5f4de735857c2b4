' Extends ListBox with the same keyboard and colour handling as the integer box. Each handler
' re-raises its shadowed public event first and stops when a subscriber sets e.Handled. Enter
' moves focus to the next tab stop in the parent, the Enter and Escape characters are swallowed,
' and the back colour switches between myColorEnter and myColorLeave as focus arrives and leaves.
Option Strict Off
Option Explicit On

Public Class myListBox
    Inherits ListBox

#Region "Standard declaration"
    ''' <summary>
    ''' Shadowed events reach subscribers before the built-in handling below, which a subscriber can
    ''' suppress by setting e.Handled.
    ''' </summary>
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region "Variables"
    Private ColorEnter As Color
    Private ColorLeave As Color
#End Region

#Region "myListBox Properties"
    Public Property myColorEnter() As Color
        Get
            Return ColorEnter
        End Get
        Set(ByVal Value As Color)
            ColorEnter = Value
        End Set
    End Property

    Public Property myColorLeave() As Color
        Get
            Return ColorLeave
        End Get
        Set(ByVal Value As Color)
            ColorLeave = Value
        End Set
    End Property
#End Region

#Region "KeyDown Event"
    'Obsługa klawiszy do przesuwania po formatce
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        RaiseEvent KeyDown(sender, e)

        If e.Handled Then Exit Sub

        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ' Focus moves forward through tab stops, nested containers included, without wrapping.
            ' Parent must be set, because the call goes through Me.Parent.
            Me.Parent.SelectNextControl(Me, True, True, True, False)
        End If

    End Sub
#End Region

#Region "KeyPress Event"
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        RaiseEvent KeyPress(sender, e)
        If e.Handled Then Exit Sub

        ' Enter and Escape characters are marked handled so the list box does no further
        ' processing of them, since KeyDown already moved focus on Enter.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        ElseIf e.KeyChar = Chr(27) Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Enter Event"
    Private Sub EnterHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        RaiseEvent Enter(sender, e)
        Me.BackColor = ColorEnter
    End Sub
#End Region

#Region "Leave event"
    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        RaiseEvent Leave(sender, e)
        Me.BackColor = ColorLeave
    End Sub
#End Region

    ' ------------------- Windows UI ---------------------
#Region "Windows Base UI"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        If (container IsNot Nothing) Then
            ' The designer container takes ownership of the control and disposes it along with its
            ' other components.
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))

        ' FormattingEnabled lets displayed items be formatted through the Format event or
        ' FormatString.
        Me.FormattingEnabled = True

        ' Both colours start as the current back colour, so entering and leaving change nothing
        ' until the properties are set.
        ColorEnter = Me.BackColor
        ColorLeave = Me.BackColor

    End Sub
#End Region

End Class
