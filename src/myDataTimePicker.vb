''' <summary>
''' Extends DateTimePicker with arrow and Enter key focus movement and with focus-dependent back
''' colours. It declares its own KeyDown, KeyPress, Enter and Leave events. The handlers wired to
''' the base events raise these events first, so a subscriber that sets e.Handled stops the built-in
''' behaviour. When a key is not handled, Up moves focus to the previous control, and Down or Enter
''' move it to the next one.
''' </summary>
Public Class myDataTimePicker
    Inherits DateTimePicker

    Public Event KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Both colours start as the BackColor read in the constructor, so focus changes show no
    ''' visible difference until a colour is assigned.
    ''' </summary>
    Private ColorEnter As Color
    Private ColorLeave As Color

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

    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        RaiseEvent KeyDown(sender, e)
        If e.Handled = False Then
            If e.KeyCode = Keys.Up Then
                e.Handled = True
                ' The arguments mean backward, tab stops only, nested containers included, and no
                ' wrap, so Up on the first control in the tab order leaves focus where it is.
                Parent.SelectNextControl(Me, False, True, True, False)
            ElseIf e.KeyCode = Keys.Down Then
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)
            ElseIf e.KeyCode = Keys.Enter Then
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)
            End If
        End If
    End Sub

    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        RaiseEvent KeyPress(sender, e)
        If e.Handled = False Then
            ' Marking the Enter and Escape characters as handled keeps them from reaching the base
            ' control after KeyDown has already acted on Enter.
            If e.KeyChar = Chr(13) Then
                e.Handled = True
            ElseIf e.KeyChar = Chr(27) Then
                e.Handled = True
            End If
        End If
    End Sub


    Private Sub EnterHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Enter(sender, e)
        BackColor = ColorEnter
    End Sub

    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Leave(sender, e)
        BackColor = ColorLeave
    End Sub

    Sub New(ByVal container As System.ComponentModel.IContainer)
        Me.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        ColorEnter = BackColor
        ColorLeave = BackColor

        ' The events declared here hide the base events of the same name, so the handlers must
        ' attach to MyBase explicitly.
        AddHandler MyBase.KeyDown, AddressOf KeyDownHandler
        AddHandler MyBase.KeyPress, AddressOf KeyPressHandler
        AddHandler MyBase.Enter, AddressOf EnterHandler
        AddHandler MyBase.Leave, AddressOf LeaveHandler

        InitializeComponent()
    End Sub
End Class
