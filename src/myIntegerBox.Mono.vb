Partial Class myIntegerBox
    ' As in the amount box (myDecimalBox.Mono.vb), Mono's MaskedTextBox leaves the type validation
    ' out: Esc in a number box (ValidateText threw NotImplementedException: the ageing print's
    ' thresholds ended in the quit question) and a box left with "3a" (taken as 0 without
    ' "Nieprawidłowa liczba !", and printed as typed). Under Mono the text is parsed here.
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Shadows Function ValidateText() As Object
        If Not bMono Then Return MyBase.ValidateText()
        Return myDecimalBox.TekstJakoTyp(Me)
    End Function

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        If bMono Then e.Cancel = myDecimalBox.WalidacjaTypu(Me, AddressOf TypeValidationCompletedHandler)
        MyBase.OnValidating(e)
    End Sub
End Class
