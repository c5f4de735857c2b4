Partial Class myDataGridView
    ' Under Mono the grid steps onto its new-row line before it is first painted, adds a row to its
    ' data source for it, and misses the rows its form loads meanwhile. At the first painting that
    ' added row is cancelled and the grid bound again, so it shows the rows as on .NET.
    Private bPrzedPierwszymRysowaniem As Boolean = True
    Private bWierszDodanyPrzedRysowaniem As Boolean

    ' Mono also adds a row each time the current cell steps onto the new-row line again; a row it
    ' added and that is not yet committed stays the one being entered.
    Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
        Dim zrodlo = TryCast(DataSource, BindingSource)
        If zrodlo IsNot Nothing AndAlso TypeOf zrodlo.Current Is DataRowView AndAlso CType(zrodlo.Current, DataRowView).IsNew Then Return
        If bPrzedPierwszymRysowaniem Then bWierszDodanyPrzedRysowaniem = True
        MyBase.OnUserAddedRow(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If bPrzedPierwszymRysowaniem AndAlso TypeOf DataSource Is BindingSource Then
            bPrzedPierwszymRysowaniem = False
            If bWierszDodanyPrzedRysowaniem Then CType(DataSource, BindingSource).CancelEdit()
            Dim zrodlo As Object = DataSource
            DataSource = Nothing
            DataSource = zrodlo
        End If
        MyBase.OnPaint(e)
    End Sub
End Class
