' Provides an integer-only text box built on MaskedTextBox: ValidatingType is Integer, and
' TypeValidationCompleted rejects non-numbers and numbers with more characters than myMaxLength.
' In both cases it shows a tooltip and cancels, while empty text becomes "0". Each handler first
' re-raises its shadowed public event, and KeyDown and KeyPress stop there when a subscriber sets
' e.Handled. Up, Down and Enter move focus through the parent's controls, and Escape resets an
' unconvertible or over-long entry to 0. Entering and leaving swap the back colour between
' myColorEnter and myColorLeave.
Option Strict On
Option Explicit On

Public Class myIntegerBox
    Inherits MaskedTextBox

#Region "Standard declaration"
    ''' <summary>
    ''' Shadowing lets subscribers receive these events from the handlers below before any built-in
    ''' navigation or validation runs, and setting e.Handled in a KeyDown or KeyPress subscriber
    ''' skips that processing.
    ''' </summary>
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Shadows Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shadows Event TypeValidationCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs)
#End Region

#Region "Variables"
    Private ColorEnter As Color
    Private ColorLeave As Color
    ''' <summary>
    ''' One tooltip is shared by both validation messages, and every KeyDown hides it.
    ''' </summary>
    Private oToolTip As New ToolTip
    Private _myAutoSelect As Boolean = False
    ''' <summary>
    ''' The limit counts the characters of the trimmed number text, minus sign included, so the
    ''' default 9 allows up to 999999999 and down to -99999999.
    ''' </summary>
    Private _myMaxLength As Integer = 9
#End Region

#Region "myIntegerBox Properties"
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

    Public Property myAutoSelect() As Boolean
        Get
            myAutoSelect = _myAutoSelect
        End Get
        Set(ByVal value As Boolean)
            _myAutoSelect = value
        End Set
    End Property

    'maksymalna ilość miejsc
    Public Property myMaxLength() As Integer
        Get
            myMaxLength = _myMaxLength
        End Get
        Set(ByVal Value As Integer)
            _myMaxLength = Value
        End Set
    End Property

    'odczyt wartości - oddzielony od tekstu
    Public Property myValue() As Integer
        Get
            Try
                ' Any text that CInt cannot convert, such as empty text, makes the getter return 0
                ' instead of throwing.
                myValue = CInt(Me.Text)
            Catch ex As Exception
                myValue = 0
            End Try
        End Get
        Set(ByVal Value As Integer)
            ' Str puts a leading space before non-negative numbers, hence the Trim, so 42 becomes
            ' "42". Text is written only when it differs from that string.
            If Me.Text <> Trim(Str(Value)) Then Me.Text = Trim(Str(Value))
        End Set
    End Property
#End Region

#Region "KeyDown Event"
    'Obsługa klawiszy do przesuwania po formatce
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        oToolTip.Hide(Me.Parent)
        RaiseEvent KeyDown(sender, e)

        If e.Handled Then Exit Sub

        If e.KeyCode = Keys.Up Then
            e.Handled = True
            ' The arguments mean backwards, tab stops only, nested containers included and no
            ' wrap, so at the first control focus stays where it is.
            Me.Parent.SelectNextControl(Me, False, True, True, False)
        ElseIf e.KeyCode = Keys.Down Then
            e.Handled = True
            Me.Parent.SelectNextControl(Me, True, True, True, False)
        ElseIf e.KeyCode = Keys.Enter Then
            e.Handled = True
            Me.Parent.SelectNextControl(Me, True, True, True, False)
        ElseIf e.KeyCode = Keys.Escape Then
            'sprawdzanie czy jest to poprawny ciąg liczb
            Dim iValue As Object = ValidateText()
            'sprawdzic czy nie jest to pusty text
            If iValue Is Nothing Then
                ' ValidateText returned Nothing, meaning the text could not be converted to
                ' Integer (empty text, for example), so the value is reset to 0 and Escape is
                ' consumed.
                e.Handled = True
                oToolTip.Hide(Me.Parent)
                myValue = 0
                Exit Sub
            End If

            ' A convertible but over-long number is also reset to 0, while a valid in-range value
            ' leaves Escape unhandled.
            If Not SprawdzZakres(CInt(iValue)) Then
                e.Handled = True
                oToolTip.Hide(Me.Parent)
                myValue = 0
            End If
        End If

    End Sub
#End Region

#Region "KeyPress Event"
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        RaiseEvent KeyPress(sender, e)
        If e.Handled Then Exit Sub

        ' Enter and Escape characters are swallowed so they are never typed into the text, because
        ' KeyDown already does the navigation and reset for those keys.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        ElseIf e.KeyChar = Chr(27) Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            ' CChar keeps only the first character of the current culture's decimal separator.
            e.KeyChar = CChar(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        ElseIf e.KeyChar = " " Then
            e.KeyChar = Chr(0)
        End If
    End Sub
#End Region

#Region "Enter Event"
    Private Sub EnterHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        RaiseEvent Enter(sender, e)
        Me.BackColor = ColorEnter
        ' With myAutoSelect on, the whole entry is selected so that typing replaces it.
        If myAutoSelect Then Me.SelectAll()
    End Sub
#End Region

#Region "Leave event"
    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        RaiseEvent Leave(sender, e)
        Me.BackColor = ColorLeave
    End Sub
#End Region

#Region "TypeValidationCompleted event"
    Private Sub TypeValidationCompletedHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles MyBase.TypeValidationCompleted
        RaiseEvent TypeValidationCompleted(sender, e)
        If Not (e.IsValidInput) Then
            If Not (e.Cancel) Then
                ' Blank text is accepted as "0" without cancelling, so the user can still leave
                ' the field.
                If Len(Trim(Me.Text)) = 0 Then Me.Text = "0" : Exit Sub
                ' The point is relative to Parent and lies just below the box. For Location
                ' (100,50) and Height 20 it is (108,74), and the tip stays for 5000 ms.
                oToolTip.Show("Nieprawidłowa liczba !", Me.Parent, New System.Drawing.Point(CInt(Me.Location.X + (Me.Height * 0.4)), CInt(Me.Location.Y + (Me.Height * 1.2))), 5000)
                ' Cancelling keeps focus in the box until the entry is corrected.
                e.Cancel = True
            End If
        Else
            If SprawdzZakres(CInt(Me.Text)) Then
                ' Writing through myValue normalises the text, so "007" becomes "7".
                myValue = CInt(Me.Text)
            Else
                oToolTip.Show("Zbyt duża liczba !", Me.Parent, New System.Drawing.Point(CInt(Me.Location.X + (Me.Height * 0.4)), CInt(Me.Location.Y + (Me.Height * 1.2))), 5000)
                e.Cancel = True
            End If
        End If
    End Sub
#End Region

#Region "Sprawdzanie wprowadzonej liczby"
    Private Function SprawdzZakres(ByVal value As Integer) As Boolean
        'jeżeli długość ciągu jest >> niż mMaxLength - ciąg nie może być wykorzystany
        SprawdzZakres = True 'jest ok.
        ' With myMaxLength 9, 1234567890 gives length 10 and fails, and -12345678 gives length 9
        ' and passes.
        If Len(Trim(Str(value))) > myMaxLength Then SprawdzZakres = False

    End Function
#End Region

    ' ------------------- Windows UI ---------------------
#Region "Windows Base UI"
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        If (container IsNot Nothing) Then
            ' The designer container takes ownership of the control and disposes it along with its
            ' other components.
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' This must follow InitializeComponent, which prepares components.
        components.Add(oToolTip)

        'Add any initialization after the InitializeComponent() call.
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))


        ' A space prompt makes unfilled positions look blank, and ValidatingType Integer is what
        ' produces the TypeValidationCompleted checks above.
        Me.PromptChar = " "c
        Me.ValidatingType = GetType(Integer)
        Me.TextAlign = HorizontalAlignment.Right

        ' Both colours start as the current back colour, so focus changes show no colour change
        ' until myColorEnter or myColorLeave is set.
        ColorEnter = Me.BackColor
        ColorLeave = Me.BackColor

    End Sub
#End Region

End Class
