Partial Class myDecimalBox
    ' Mono's MaskedTextBox leaves its type validation out: ValidateText throws
    ' NotImplementedException and leaving the box never parses its text as ValidatingType nor
    ' raises TypeValidationCompleted, so an empty box is not turned into 0 and its binding refuses
    ' it. Under Mono the text is parsed here and the box's handler runs before the validation goes
    ' on, as on .NET.
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    ' Mono also turns a number's text back into the number with the type's converter, which takes
    ' no group separator (.NET's bindings and grid cells parse it in any number style): 1230, shown
    ' as "1 230,00" (N2; in pl-PL the separator is a no-break space), was refused and the amount
    ' box kept the focus. Under Mono the Decimal converter reads any style; the grids use it too.
    Friend Shared ReadOnly oKonwerterKwot As Object = If(bMono, System.ComponentModel.TypeDescriptor.AddAttributes(GetType(Decimal),
        New System.ComponentModel.TypeConverterAttribute(GetType(KonwerterKwot))), Nothing)

    Private Class KonwerterKwot
        Inherits System.ComponentModel.DecimalConverter

        Public Overrides Function ConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object) As Object
            Dim wynik As Decimal
            If TypeOf value Is String AndAlso Decimal.TryParse(CStr(value), Globalization.NumberStyles.Any, If(culture, Globalization.CultureInfo.CurrentCulture), wynik) Then Return wynik
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    Public Shadows Function ValidateText() As Object
        If Not bMono Then Return MyBase.ValidateText()
        Return TekstJakoTyp(Me)
    End Function

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        If bMono Then e.Cancel = WalidacjaTypu(Me, AddressOf TypeValidationCompletedHandler)
        MyBase.OnValidating(e)
    End Sub

    ' (also for the number box, myIntegerBox.Mono.vb) The box's text as its ValidatingType, or Nothing.
    Friend Shared Function TekstJakoTyp(ByVal pole As MaskedTextBox) As Object
        Try
            Return Convert.ChangeType(pole.Text, pole.ValidatingType, Globalization.CultureInfo.CurrentCulture)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ' The box's handler of the type validation is run on its text; returns whether it cancels.
    Friend Shared Function WalidacjaTypu(ByVal pole As MaskedTextBox, ByVal obsluga As TypeValidationEventHandler) As Boolean
        Dim wartosc As Object = TekstJakoTyp(pole)
        Dim zdarzenie As New TypeValidationEventArgs(pole.ValidatingType, wartosc IsNot Nothing, wartosc, If(wartosc Is Nothing, "Nieprawidłowa liczba", Nothing))
        obsluga(pole, zdarzenie)
        Return zdarzenie.Cancel
    End Function
End Class
