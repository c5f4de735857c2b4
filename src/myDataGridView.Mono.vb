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

    ' Mono never marks the current cell dirty: IsCurrentCellDirty stays False and
    ' CurrentCellDirtyStateChanged is never raised, so a form that commits a ticked check box from
    ' that event never hears of the tick. As on .NET, the cell turns dirty when its check box is
    ' toggled (click or space) or its editing control's text changes, and clean again when its
    ' value is committed, its edit ends or another cell becomes current.
    Private Shared ReadOnly poleKomorkaZmieniona As Reflection.FieldInfo =
        GetType(DataGridView).GetField("isCurrentCellDirty", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Public Overrides Sub NotifyCurrentCellDirty(ByVal dirty As Boolean)
        MyBase.NotifyCurrentCellDirty(dirty)
        If poleKomorkaZmieniona Is Nothing OrElse IsCurrentCellDirty = dirty Then Return
        poleKomorkaZmieniona.SetValue(Me, dirty)
        OnCurrentCellDirtyStateChanged(EventArgs.Empty)
    End Sub

    Private Function CzyBiezacaKomorka(ByVal nKolumna As Integer, ByVal nWiersz As Integer) As Boolean
        Return CurrentCell IsNot Nothing AndAlso CurrentCell.ColumnIndex = nKolumna AndAlso CurrentCell.RowIndex = nWiersz
    End Function

    Protected Overrides Sub OnCellContentClick(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellContentClick(e)
        Dim komorka = TryCast(CurrentCell, DataGridViewCheckBoxCell)
        If komorka IsNot Nothing AndAlso CzyBiezacaKomorka(e.ColumnIndex, e.RowIndex) AndAlso komorka.EditingCellValueChanged Then
            NotifyCurrentCellDirty(True)
        End If
    End Sub

    Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
        RemoveHandler e.Control.TextChanged, AddressOf EdycjaTekstZmieniony
        AddHandler e.Control.TextChanged, AddressOf EdycjaTekstZmieniony
        MyBase.OnEditingControlShowing(e)
    End Sub

    ' Mono also sets the text while it prepares the control; only a text other than the cell's
    ' own makes it dirty.
    Private Sub EdycjaTekstZmieniony(ByVal sender As Object, ByVal e As EventArgs)
        If IsCurrentCellInEditMode AndAlso sender Is EditingControl AndAlso Not IsCurrentCellDirty _
            AndAlso CStr(EditingControl.Text) <> CStr(If(CurrentCell.FormattedValue, "")) Then
            NotifyCurrentCellDirty(True)
        End If
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellValueChanged(e)
        If IsCurrentCellDirty AndAlso CzyBiezacaKomorka(e.ColumnIndex, e.RowIndex) Then NotifyCurrentCellDirty(False)
    End Sub

    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        If IsCurrentCellDirty Then NotifyCurrentCellDirty(False)
        MyBase.OnCellEndEdit(e)
    End Sub

    Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
        If IsCurrentCellDirty Then NotifyCurrentCellDirty(False)
        MyBase.OnCurrentCellChanged(e)
    End Sub

    ' Mono's grid also keeps the current row's edit in its data source open when the focus leaves
    ' the grid, e.g. for a button of the form; .NET's grid ends it then, so the button reads what
    ' was ticked or typed from the table. A failure is reported as .NET reports it, by DataError.
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)
        If e.Cancel OrElse DataSource Is Nothing OrElse CurrentRow Is Nothing OrElse CurrentRow.IsNewRow Then Return
        If Not EndEdit() Then
            e.Cancel = True
            Return
        End If
        Try
            BindingContext(DataSource, DataMember).EndCurrentEdit()
        Catch ex As Exception
            Dim blad As New DataGridViewDataErrorEventArgs(ex, CurrentCell.ColumnIndex, CurrentCell.RowIndex, DataGridViewDataErrorContexts.Commit)
            OnDataError(True, blad)
            If blad.ThrowException Then Throw blad.Exception
            e.Cancel = blad.Cancel
        End Try
    End Sub

    ' Mono's Rows.Remove takes a row off the grid only, also on a bound grid, where .NET removes
    ' the row's item from the data source (the DataRowView is deleted) and the grid drops the row
    ' as the list tells it. Bound rows are removed here as Mono's own Delete key removes them.
    Protected Overrides Function CreateRowsInstance() As DataGridViewRowCollection
        Return New WierszeSiatki(Me)
    End Function

    Private Class WierszeSiatki
        Inherits DataGridViewRowCollection

        Public Sub New(ByVal siatka As DataGridView)
            MyBase.New(siatka)
        End Sub

        Public Overrides Sub Remove(ByVal dataGridViewRow As DataGridViewRow)
            Dim siatka As DataGridView = DataGridView
            If siatka.DataSource IsNot Nothing AndAlso dataGridViewRow IsNot Nothing AndAlso Not dataGridViewRow.IsNewRow _
                AndAlso dataGridViewRow.DataGridView Is siatka AndAlso dataGridViewRow.DataBoundItem IsNot Nothing Then
                CType(siatka.BindingContext(siatka.DataSource, siatka.DataMember), CurrencyManager).RemoveAt(dataGridViewRow.Index)
            Else
                MyBase.Remove(dataGridViewRow)
            End If
        End Sub
    End Class
End Class
