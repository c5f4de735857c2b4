Partial Class myMaskedTextBox
    ' Mono's CurrencyManager.EndCurrentEdit does not pull the bound controls' values into the
    ' current item as .NET's does, and Mono's binding writes a box only when the box is validated:
    ' a value a form puts into a box the user never enters (e.g. the account id that the account
    ' box's validation finds) never reaches the row. Under Mono a text set in an unfocused box is
    ' written at once; the text the binding itself shows (the item's own value) is not.
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not bMono OrElse Focused Then Return
        For Each b As Binding In DataBindings
            Dim lista As BindingManagerBase = b.BindingManagerBase
            If b.PropertyName <> "Text" OrElse lista Is Nothing OrElse lista.Position < 0 Then Continue For
            Dim pole = lista.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
            If pole Is Nothing Then Continue For
            Dim wartosc As Object
            Try
                wartosc = Convert.ChangeType(Text, pole.PropertyType, Globalization.CultureInfo.CurrentCulture)
            Catch ex As Exception
                Continue For
            End Try
            If Not Object.Equals(wartosc, pole.GetValue(lista.Current)) Then b.WriteValue()
        Next
    End Sub

    ' A check of the box that refuses its text keeps the focus in it under Mono too (see
    ' myComboBox.ZachowajAnulowanie: a VAT invoice's position 0 passed).
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        myComboBox.ZachowajAnulowanie(Me)
    End Sub
End Class
