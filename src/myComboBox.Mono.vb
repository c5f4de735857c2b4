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

    ' Mono's Binding sets the Cancel of its control's Validating to its own result, False when it
    ' could write the value, also over a Cancel that the window's own check, run before it, had set;
    ' .NET's binding only sets it when the value is refused. A wrong journal symbol in a document
    ' or an empty register of a VAT invoice passed its check ("Wprowadź prawidłowy symbol dziennika
    ' !"), the empty value was written and the header's save failed (NoNullAllowedException: the
    ' document window closed, the invoice ended in the quit question). The binding's handlers of a
    ' control are wrapped so that they keep a Cancel set before them.
    Friend Shared Sub ZachowajAnulowanie(ByVal c As Control)
        Dim pole = GetType(Control).GetField("ValidatingEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim zdarzenia = CType(GetType(System.ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(c), System.ComponentModel.EventHandlerList)
        Dim obsluga = If(pole Is Nothing, Nothing, zdarzenia(pole.GetValue(Nothing)))
        If obsluga Is Nothing Then Return
        For Each d As System.ComponentModel.CancelEventHandler In obsluga.GetInvocationList()
            If Not TypeOf d.Target Is Binding Then Continue For
            RemoveHandler c.Validating, d
            AddHandler c.Validating, Sub(o, e)
                                         Dim bAnulowane As Boolean = e.Cancel
                                         d(o, e)
                                         e.Cancel = e.Cancel OrElse bAnulowane
                                     End Sub
        Next
    End Sub

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ZachowajAnulowanie(Me)
    End Sub
End Class
