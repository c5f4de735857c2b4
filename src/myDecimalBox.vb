''' <summary>
''' Numeric entry box built on MaskedTextBox that holds a Decimal limited to myMaxLength digits, of
''' which myMaxLengthDecimal may follow the separator. It declares its own KeyDown, KeyPress, Enter,
''' Leave and TypeValidationCompleted events and raises each one to subscribers before doing its own
''' handling. Arrow keys and Enter move focus, and Escape resets a value that is bad or out of range
''' to 0. On validation, the text is parsed as Decimal and checked by SprawdzZakres. A number that
''' passes is rewritten through myValue. Otherwise a tooltip is shown and validation is cancelled.
''' myValue converts between Text and Decimal in both directions, using the current culture.
''' </summary>
Public Class myDecimalBox
    Inherits MaskedTextBox

    Public Event KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Event KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event TypeValidationCompleted(ByVal sender As Object, ByVal e As TypeValidationEventArgs)

    Private ColorEnter As Color
    Private ColorLeave As Color
    ''' <summary>
    ''' The validation handler shows error hints in this tooltip, and every key press hides it
    ''' again.
    ''' </summary>
    Private oToolTip As ToolTip

    Private _myAutoSelect As Boolean = False
    ''' <summary>
    ''' With the defaults, 16 integer digits and 2 decimals are allowed, because SprawdzZakres
    ''' reserves myMaxLengthDecimal of the myMaxLength total for the fraction.
    ''' </summary>
    Private _myMaxLength As Integer = 18
    Private _myMaxLengthDecimal As Integer = 2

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
            Return _myAutoSelect
        End Get
        Set(ByVal Value As Boolean)
            _myAutoSelect = Value
        End Set
    End Property

    Public Property myMaxLength() As Integer
        Get
            Return _myMaxLength
        End Get
        Set(ByVal Value As Integer)
            _myMaxLength = Value
        End Set
    End Property

    Public Property myMaxLengthDecimal() As Integer
        Get
            Return _myMaxLengthDecimal
        End Get
        Set(ByVal Value As Integer)
            _myMaxLengthDecimal = Value
        End Set
    End Property

    Public Property myValue() As Decimal
        Get
            Dim ret As Decimal
            Try
                ' Group separators are removed before CDec. For example, with "," as the
                ' separator, "1,234.50" becomes 1234.5. Empty or unparsable text throws, and the
                ' result is 0.
                ret = CDec(Trim$(Replace(Text, System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, "")))
            Catch ex As Exception
                ret = 0
            End Try
            Return ret
        End Get
        Set(ByVal Value As Decimal)
            ' Str puts a leading space before positive numbers, hence Trim$. With
            ' myMaxLengthDecimal 2 this gives "N2", so 1234.5 is shown as 1,234.50 under en-US
            ' separators.
            Dim sFormat As String = "N" & Trim$(Str(myMaxLengthDecimal))
            ' Text is rewritten only when the formatted value differs from it.
            If Text <> Format(Value, sFormat) Then
                Text = Format(Value, sFormat)
            End If
        End Set
    End Property

    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' Any key dismisses an error tooltip left behind by validation.
        oToolTip.Hide(Parent)
        RaiseEvent KeyDown(sender, e)
        If e.Handled = False Then
            If e.KeyCode = Keys.Up Then
                e.Handled = True
                Parent.SelectNextControl(Me, False, True, True, False)
            ElseIf e.KeyCode = Keys.Down Then
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)
            ElseIf e.KeyCode = Keys.Enter Then
                e.Handled = True
                Parent.SelectNextControl(Me, True, True, True, False)
            ElseIf e.KeyCode = Keys.Escape Then
                ' ValidateText returns Nothing when the text does not parse as the Decimal
                ' ValidatingType. Escape then resets the value to 0, just as it does for an
                ' out-of-range number. A valid value within range is left as it is, and the key
                ' stays unhandled.
                Dim ret As Object = ValidateText()
                If ret Is Nothing Then
                    e.Handled = True
                    oToolTip.Hide(Parent)
                    myValue = 0
                Else
                    If SprawdzZakres(ret) = False Then
                        e.Handled = True
                        oToolTip.Hide(Parent)
                        myValue = 0
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        RaiseEvent KeyPress(sender, e)
        If e.Handled = False Then
            If e.KeyChar = Chr(13) Then
                e.Handled = True
            ElseIf e.KeyChar = Chr(27) Then
                e.Handled = True
            ElseIf e.KeyChar = "." Then
                ' Typing "." inserts the current culture's decimal separator, so a culture that
                ' uses a comma for decimals still accepts a full stop.
                e.KeyChar = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            ElseIf e.KeyChar = " " Then
                ' A typed space is replaced by Chr(0) instead of being inserted as itself. The
                ' PromptChar is also a space.
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    Private Sub EnterHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Enter(sender, e)
        BackColor = ColorEnter
        ' When myAutoSelect is on, every focus entry selects the whole text, so typing replaces
        ' the old value.
        If myAutoSelect = True Then
            SelectAll()
        End If
    End Sub

    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Leave(sender, e)
        BackColor = ColorLeave
    End Sub

    Private Sub TypeValidationCompletedHandler(ByVal sender As Object, ByVal e As TypeValidationEventArgs)
        ' Subscribers run first and can set e.Cancel. For invalid input, a Cancel set by a
        ' subscriber skips the handling below. The valid branch does not check it.
        RaiseEvent TypeValidationCompleted(sender, e)
        Dim sText As String = Trim$(Replace(Text, System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, ""))
        If e.IsValidInput = False Then
            If e.Cancel = False Then
                ' An emptied box is accepted and becomes 0 instead of showing an error.
                If Len(sText) = 0 Then
                    myValue = 0
                Else
                    ' The tooltip stays for 5000 ms just below the control, in Parent coordinates.
                    ' For example, Location (10,20) with Height 20 gives (18,44). Setting Cancel
                    ' then stops the validation from completing.
                    oToolTip.Show("Nieprawidłowa liczba !", Parent, New Point(CInt(Me.Location.X + Me.Height * 0.4), CInt(Me.Location.Y + Me.Height * 1.2)), 5000)
                    e.Cancel = True
                End If
            End If
        Else
            If SprawdzZakres(sText) = True Then
                ' Writing through myValue reformats the text. For example, with N2, "1234.5"
                ' becomes 1,234.50.
                myValue = CDec(sText)
            Else
                oToolTip.Show("Zbyt duża liczba lub zbyt dużo cyfr po przecinku !", Parent, New Point(CInt(Me.Location.X + Me.Height * 0.4), CInt(Me.Location.Y + Me.Height * 1.2)), 5000)
                e.Cancel = True
            End If
        End If
    End Sub

    Private Function SprawdzZakres(ByVal value As Decimal) As Boolean
        ' The sign is dropped, so a negative number is measured by its digits only.
        value = Math.Abs(value)

        ' Counts the integer digits. With the defaults, 12345.678 has 5, which is within the 16
        ' allowed.
        If Len(Trim(CStr(Int(value)))) > myMaxLength - myMaxLengthDecimal Then
            Return False
        End If

        ' The fraction length comes from the string of value Mod 1, which includes a leading "0"
        ' and the separator, hence the +2. For example, 0.678 is 5 characters, which is more than
        ' 4, so 12345.678 fails when 2 decimals are allowed.
        If Len(Trim(value)) > Len(Trim(CStr(Int(value)))) AndAlso Len(Trim(value Mod 1)) > myMaxLengthDecimal + 2 Then
            Return False
        End If

        Return True
    End Function

    Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs the full default setup first, then joins the supplied container when one is given.
        Me.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        PromptChar = " "
        TextAlign = HorizontalAlignment.Right
        oToolTip = New ToolTip
        ColorEnter = BackColor
        ColorLeave = BackColor

        ' Makes the base class parse the text as Decimal, which ValidateText and
        ' TypeValidationCompleted both rely on.
        ValidatingType = GetType(System.Decimal)

        ' The events declared here hide the base events, so the handlers attach to MyBase
        ' explicitly.
        AddHandler MyBase.KeyDown, AddressOf KeyDownHandler
        AddHandler MyBase.KeyPress, AddressOf KeyPressHandler
        AddHandler MyBase.Enter, AddressOf EnterHandler
        AddHandler MyBase.Leave, AddressOf LeaveHandler
        AddHandler MyBase.TypeValidationCompleted, AddressOf TypeValidationCompletedHandler

        InitializeComponent()
        components.Add(oToolTip)
    End Sub
End Class
