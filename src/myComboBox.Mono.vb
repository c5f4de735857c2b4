Partial Class myComboBox
    ' Mono compares a value given to SelectedValue with the items' values as it is, so the text "-1"
    ' finds no item whose value is the number -1, where .NET finds it. A text is first converted to
    ' the type of the items' values.
    Public Shadows Property SelectedValue() As Object
        Get
            Return MyBase.SelectedValue
        End Get
        Set(ByVal value As Object)
            If TypeOf value Is String AndAlso Items.Count > 0 AndAlso ValueMember <> "" Then
                Dim wzor As Object = FilterItemOnProperty(Items(0), ValueMember)
                If wzor IsNot Nothing AndAlso Not TypeOf wzor Is String AndAlso Not TypeOf wzor Is DBNull Then
                    Try
                        value = Convert.ChangeType(value, wzor.GetType())
                    Catch ex As Exception
                    End Try
                End If
            End If
            MyBase.SelectedValue = value
        End Set
    End Property

    ' Mono selects no item when the bound list is filled with more rows than one, where .NET
    ' selects the item at the list's position: the "Odcinek" box of the balance confirmations
    ' stayed empty and its print failed. The box selects it as .NET's does.
    Protected Overrides Sub SetItemsCore(ByVal value As IList)
        MyBase.SetItemsCore(value)
        If DataManager IsNot Nothing AndAlso DataManager.Count > 0 AndAlso SelectedIndex < 0 Then SelectedIndex = DataManager.Position
    End Sub
End Class
