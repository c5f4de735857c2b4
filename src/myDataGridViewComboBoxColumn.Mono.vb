Partial Class myDataGridViewComboBoxColumn
    ' Mono's combo box cell neither shows its value's DisplayMember text nor turns the text chosen
    ' in its combo box back into the ValueMember value: the text itself is converted to the value's
    ' type, so the VAT rate "8" is stored as the id 8. Under Mono the column's cells look the item
    ' up in their data source both ways, as on .NET.
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private ReadOnly bKomorkiMono As Boolean = UstawKomorkiMono()

    Private Function UstawKomorkiMono() As Boolean
        If bMono Then CellTemplate = New KomorkaMono()
        Return bMono
    End Function

    Private Class KomorkaMono
        Inherits DataGridViewComboBoxCell

        ' The data source's item whose member (DisplayMember or ValueMember) holds the value.
        Private Function Pozycja(ByVal czlon As String, ByVal wartosc As Object) As Object
            If DataSource Is Nothing OrElse wartosc Is Nothing OrElse IsDBNull(wartosc) Then Return Nothing
            For Each p As Object In ListBindingHelper.GetList(DataSource)
                If Object.Equals(Pole(p, czlon), wartosc) OrElse CStr(Pole(p, czlon)) = CStr(wartosc) Then Return p
            Next
            Return Nothing
        End Function

        Private Shared Function Pole(ByVal pozycja As Object, ByVal czlon As String) As Object
            If czlon = "" Then Return pozycja
            Return System.ComponentModel.TypeDescriptor.GetProperties(pozycja).Find(czlon, True).GetValue(pozycja)
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As System.ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Dim p As Object = Pozycja(ValueMember, value)
            If p IsNot Nothing Then Return CStr(Pole(p, DisplayMember))
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        ' Mono's cell gives its editing combo box the data source but not the cell's item, so the
        ' box showed the list's first item ("0" for a line at 23 %), which the line then saved.
        ' No item (a new row's) is set twice: Mono's box hands -1 on to the list's currency manager,
        ' which moves to its first item and has the box select it (a group nobody chose was saved).
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim lista = TryCast(DataGridView.EditingControl, ComboBox)
            If lista Is Nothing OrElse DataSource Is Nothing Then Return
            Dim n As Integer = lista.FindStringExact(CStr(initialFormattedValue))
            lista.SelectedIndex = n
            If n = -1 Then lista.SelectedIndex = -1
        End Sub

        ' A press on the current cell begins its edit, and Mono's cell passes it on to the editing
        ' combo box, whose list then drops wherever the cell was pressed (a line's rate clicked and
        ' then its button closed the list again). As on .NET, only a press on the cell's button
        ' drops the list.
        Protected Overrides Sub OnMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
            If IsInEditMode AndAlso e.X >= Size.Width - SystemInformation.HorizontalScrollBarThumbWidth - 2 Then CType(DataGridView.EditingControl, ComboBox).DroppedDown = True
        End Sub

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Dim p As Object = Pozycja(DisplayMember, formattedValue)
            If p IsNot Nothing Then Return Pole(p, ValueMember)
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class
End Class
