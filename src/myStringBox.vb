<System.ComponentModel.DesignerCategory("code")> _
Public Class myStringBox

    Inherits TextBox

    ''' <summary>
    ''' zdefiniowanie eventow, do wykorzystania przez metody
    ''' </summary>
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    Private ColorEnter As Color
    Private ColorLeave As Color
    Private oToolTip As ToolTip

    ''' <summary>
    ''' When True, all text is selected each time the box gets focus.
    ''' </summary>
    Private _myAutoSelect As Boolean = False

    Property myColorEnter() As Color
        Get
            Return ColorEnter
        End Get
        Set(ByVal Value As Color)
            ColorEnter = Value
        End Set
    End Property

    Property myColorLeave() As Color
        Get
            Return ColorLeave
        End Get
        Set(ByVal Value As Color)
            ColorLeave = Value
        End Set
    End Property

    Public Property myAutoSelect() As Boolean
        Get
            Return _myAutoSelect
        End Get
        Set(ByVal Value As Boolean)
            _myAutoSelect = Value
        End Set
    End Property

    ''' <summary>
    ''' Any key hides the length warning, so it stays only until the next keystroke.
    ''' </summary>
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        oToolTip.Hide(Parent)

        'to sluzy do przechwytywania naciskania klawiszy ktore zostawia metoda dla siebie (Handled = True) 
        'oraz wywolywania przez nia metod tutaj zadeklarowanych, przed ich wywolaniem inne klawisze
        RaiseEvent KeyDown(sender, e)

        'jezeli metoda jeszcze nie obsluzyla tego klawisza (Handled) to obsluzy go ta procedura
        If e.Handled = False Then

            'globalna obslga strzalek w gore/dol oraz Enter
            If e.KeyCode = Keys.Up Then
                e.Handled = True
                ' Wrap is False, so on the first control in tab order the focus does not move.
                Parent.SelectNextControl(Me, False, True, True, False)

            ElseIf e.KeyCode = Keys.Down Then
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)

            ElseIf e.KeyCode = Keys.Enter Then
                ' to wylacza odglos klikania przycikiem
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Subscribers go first. Enter and Esc characters not handled by them are swallowed.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        RaiseEvent KeyPress(sender, e)

        If e.Handled = False Then

            If e.KeyChar = Chr(13) Then
                e.Handled = True
            ElseIf Asc(e.KeyChar) = 27 Then
                'esc
                e.Handled = True
            End If

        End If

        ' This runs even when the key was handled, before the character is inserted, so Text still
        ' has its old length. With MaxLength 100, a letter or digit typed into 100 characters
        ' shows the warning for 2000 ms. Backspace or punctuation hides it.
        If Len(Text) >= MaxLength Then
            If Char.IsLetterOrDigit(e.KeyChar) = True Then
                ' The point is in Parent coordinates: 0.4 heights right of the box's left edge and
                ' 1.2 heights below its top. Height 20 gives an offset of (8, 24), just under the
                ' box.
                oToolTip.Show("Koniec pola !", Parent, New Point(CInt(Location.X + Height * 0.4), CInt(Location.Y + Height * 1.2)), 2000)
            Else
                oToolTip.Hide(Parent)
            End If
        End If
    End Sub

    Private Sub EnterHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Enter(sender, e)
        ' Colour is set before the selection, after subscribers have run.
        Me.BackColor = ColorEnter
        If myAutoSelect = True Then Me.SelectAll()
    End Sub
    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Leave(sender, e)
        Me.BackColor = ColorLeave
    End Sub


    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        If Not (container Is Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()

        Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))

        ' The tooltip must exist before the handlers are attached, as both key handlers use it.
        oToolTip = New ToolTip
        ColorEnter = BackColor
        ColorLeave = BackColor

        ' A value set in the designer is applied after this and replaces it.
        MaxLength = 100

        AddHandler MyBase.KeyDown, AddressOf KeyDownHandler
        AddHandler MyBase.KeyPress, AddressOf KeyPressHandler
        AddHandler MyBase.Enter, AddressOf Me.EnterHandler
        AddHandler MyBase.Leave, AddressOf Me.LeaveHandler

        Me.InitializeComponent()
        components.Add(oToolTip)

    End Sub

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New ComponentModel.Container()
    End Sub

End Class
