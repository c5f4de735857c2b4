Partial Class myDecimalBox
    ' Mono's MaskedTextBox leaves its type validation out: ValidateText throws
    ' NotImplementedException and leaving the box never parses its text as ValidatingType nor
    ' raises TypeValidationCompleted, so an empty box is not turned into 0 and its binding refuses
    ' it. Under Mono the text is parsed here and the box's handler runs before the validation goes
    ' on, as on .NET.
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Shadows Function ValidateText() As Object
        If Not bMono Then Return MyBase.ValidateText()
        Try
            Return Convert.ChangeType(Text, ValidatingType, Globalization.CultureInfo.CurrentCulture)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        If bMono Then
            Dim wartosc As Object = ValidateText()
            Dim zdarzenie As New TypeValidationEventArgs(ValidatingType, wartosc IsNot Nothing, wartosc, If(wartosc Is Nothing, "Nieprawidłowa liczba", Nothing))
            TypeValidationCompletedHandler(Me, zdarzenie)
            e.Cancel = zdarzenie.Cancel
        End If
        MyBase.OnValidating(e)
    End Sub
End Class
