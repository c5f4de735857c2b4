''' <summary>
''' The code category opens this class in the code view rather than the designer.
''' </summary>
<System.ComponentModel.DesignerCategory("code")> _
Public Class myMaskedTextBox
    Inherits System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' zdefiniowanie eventow, do wykorzystania przez metody
    ''' </summary>
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    Private ColorEnter As Color
    Private ColorLeave As Color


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

    ''' <summary>
    ''' Only Up, Down and Enter are acted on, and only when no subscriber set Handled first.
    ''' </summary>
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'to sluzy do przechwytywania naciskania klawiszy ktore zostawia metoda dla siebie (Handled = True) 
        'oraz wywolywania przez nia metod tutaj zadeklarowanych, przed ich wywolaniem inne klawisze
        RaiseEvent KeyDown(sender, e)

        'jezeli metoda jeszcze nie obsluzyla tego klawisza (Handled) to obsluzy go ta procedura
        If e.Handled = False Then

            'globalna obslga strzalek w gore/dol oraz Enter
            If e.KeyCode = Keys.Up Then
                e.Handled = True
                ' Wrap is False, so on the first control in tab order the focus does not move. Tab
                ' stops and nested controls are included.
                Parent.SelectNextControl(Me, False, True, True, False)

            ElseIf e.KeyCode = Keys.Down Then
                e.Handled = True
                ' Wrap is False, so on the last control in tab order the focus stays here.
                Parent.SelectNextControl(Me, True, True, True, False)

            ElseIf e.KeyCode = Keys.Enter Then
                ' to wylacza odglos klikania przycikiem
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Subscribers go first. Enter and Esc characters not handled by them are swallowed, so the box
    ''' itself never acts on them.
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

    End Sub

    ''' <summary>
    ''' Subscribers see Enter and Leave before the colour changes.
    ''' </summary>
    Private Sub EnterHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Enter(sender, e)

        Me.BackColor = ColorEnter
    End Sub
    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Leave(sender, e)
        Me.BackColor = ColorLeave
    End Sub


    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so font, colours and handlers are set before
        ' the box joins the container.
        MyClass.New()

        If Not (container Is Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()

        Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        ' A space as prompt shows unfilled mask positions as blanks.
        PromptChar = " "

        ' Both colours start as the default BackColor, so focus shows no change until myColorEnter
        ' and myColorLeave are set.
        ColorEnter = BackColor
        ColorLeave = BackColor

        AddHandler MyBase.KeyDown, AddressOf KeyDownHandler
        AddHandler MyBase.KeyPress, AddressOf KeyPressHandler
        AddHandler MyBase.Enter, AddressOf EnterHandler
        AddHandler MyBase.Leave, AddressOf LeaveHandler

        Me.InitializeComponent()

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
