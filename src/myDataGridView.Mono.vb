Partial Class myDataGridView
    ' Number cells are parsed in any style, as on .NET (see myDecimalBox.Mono.vb).
    Private Shared ReadOnly oKonwerterKwot As Object = myDecimalBox.oKonwerterKwot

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
        ' Cancelling an untouched new row while the current cell moves to another row, Mono puts
        ' the cell on its new-row line for a moment; no row is added for that.
        If nPoziom > 1 Then Return
        ' A reload of the data source (Fill) moves its position before the grid has its rows again:
        ' the current cell then lands on a new-row line the source already has an item for. No row
        ' is added for that (the next position change committed it empty).
        If zrodlo IsNot Nothing AndAlso zrodlo.Count > NewRowIndex Then Return
        If bPrzedPierwszymRysowaniem Then bWierszDodanyPrzedRysowaniem = True
        Dim nKolumna As Integer = If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
        MyBase.OnUserAddedRow(e)
        ' Taking its new-row line away for the added row, Mono loses the current cell and then puts
        ' it in the first column, so what the user types lands there; .NET keeps the cell chosen.
        If nKolumna >= 0 AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.ColumnIndex <> nKolumna Then
            CurrentCell = Rows(CurrentCell.RowIndex).Cells(nKolumna)
        End If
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

    ' Mono raises CellEnter for the new-row line before it gives the line an item of the data
    ' source (.NET adds the item first), so a handler setting a cell's value there fails. Such a
    ' line is still empty; its entry is not passed on.
    Protected Overrides Sub OnCellEnter(ByVal e As DataGridViewCellEventArgs)
        If DataSource IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso Rows(e.RowIndex).DataBoundItem Is Nothing Then Return
        MyBase.OnCellEnter(e)
    End Sub

    ' A press whose button was let go while the grid's Enter showed a window (the VAT invoice's
    ' "Brak konta kontrahenta!"): Mono still takes the mouse for the grid after it, so every later
    ' click lands in the grid again; .NET then neither takes the mouse nor passes the press on.
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        If (Control.MouseButtons And e.Button) = 0 Then
            Capture = False
            Return
        End If
        MyBase.OnMouseDown(e)
    End Sub

    ' Showing a window inside the main window, Mono fires Leave for the grid its Load selected,
    ' which stays its active control and gets no Enter after it; .NET fires no Leave there. The
    ' document window's postings grid locked its keys on it (F4 greyed until the header and then the
    ' grid were clicked).
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        Dim okno = FindForm()
        If okno IsNot Nothing AndAlso okno.IsMdiChild AndAlso okno.ActiveControl Is Me AndAlso okno.MdiParent.ActiveControl Is okno Then Return
        bFokusWSiatce = False
        MyBase.OnLeave(e)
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
        If dirty Then bWierszZmieniony = True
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
        ' Mono's combo box raises no TextChanged when an item is chosen.
        Dim lista = TryCast(e.Control, ComboBox)
        If lista IsNot Nothing Then
            RemoveHandler lista.SelectedIndexChanged, AddressOf EdycjaTekstZmieniony
            AddHandler lista.SelectedIndexChanged, AddressOf EdycjaTekstZmieniony
        End If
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

    ' Mono's CommitEdit raises CellValidated before it writes the edited value into the cell (.NET
    ' after), and then writes it over what the form's handler put there: an account chosen from the
    ' chart in CellValidated was lost to the typed text. As on .NET, the edited value is written
    ' before the handler, and what the handler writes is put back after Mono's own write.
    Private oWartoscZWalidacji As Object
    Private bWalidacjaKomorki As Boolean
    Private oKomorkaBezZapisu As DataGridViewCell

    Protected Overrides Sub OnCellValidated(ByVal e As DataGridViewCellEventArgs)
        bWalidacjaKomorki = False
        If Not (IsCurrentCellInEditMode AndAlso CzyBiezacaKomorka(e.ColumnIndex, e.RowIndex)) Then
            MyBase.OnCellValidated(e)
            Return
        End If
        Dim komorka As DataGridViewCell = CurrentCell
        ' Mono then writes also a cell the user did not change into its row (.NET writes only a
        ' changed one): merely going through the built-in admin's name gave "Nie można edytować
        ' wbudowanego konta…" and the users' window could not be left. That write is left out.
        If Not IsCurrentCellDirty Then
            MyBase.OnCellValidated(e)
            oKomorkaBezZapisu = komorka
            Return
        End If
        komorka.Value = komorka.ParseFormattedValue(komorka.EditedFormattedValue, komorka.InheritedStyle, Nothing, Nothing)
        Dim oWpisana As Object = WartoscWPozycji(komorka)
        MyBase.OnCellValidated(e)
        oWartoscZWalidacji = WartoscWPozycji(komorka)
        bWalidacjaKomorki = Not Object.Equals(oWartoscZWalidacji, oWpisana)
    End Sub

    ' The cell's value in its row's item: on the row being added Mono's Value gives none.
    Private Shared Function WartoscWPozycji(ByVal komorka As DataGridViewCell) As Object
        Dim wlasnosc = WlasnoscPozycji(komorka)
        Return If(wlasnosc Is Nothing, komorka.Value, wlasnosc.GetValue(komorka.OwningRow.DataBoundItem))
    End Function

    ' The property of the row's item that the cell's column is bound to, or Nothing.
    Private Shared Function WlasnoscPozycji(ByVal komorka As DataGridViewCell) As System.ComponentModel.PropertyDescriptor
        Dim pozycja As Object = komorka.OwningRow.DataBoundItem
        Return If(pozycja Is Nothing, Nothing, System.ComponentModel.TypeDescriptor.GetProperties(pozycja).Find(komorka.OwningColumn.DataPropertyName, True))
    End Function

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        If bWalidacjaKomorki AndAlso CzyBiezacaKomorka(e.ColumnIndex, e.RowIndex) Then
            bWalidacjaKomorki = False
            CurrentCell.Value = oWartoscZWalidacji
            Return
        End If
        MyBase.OnCellValueChanged(e)
        If IsCurrentCellDirty AndAlso Not bWalidacjaWiersza AndAlso CzyBiezacaKomorka(e.ColumnIndex, e.RowIndex) Then NotifyCurrentCellDirty(False)
    End Sub

    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        bWalidacjaKomorki = False
        If IsCurrentCellDirty Then NotifyCurrentCellDirty(False)
        MyBase.OnCellEndEdit(e)
        bSkokPoEdycji = DataSource IsNot Nothing AndAlso e.RowIndex = NewRowIndex
    End Sub

    ' Mono's CancelEdit (Esc in a cell's edit) ends the edit without CellEndEdit and leaves the cell
    ' dirty: each later Esc "reverted" the row again, and neither Esc nor "Anuluj (Esc)" closed the
    ' window. The cell is clean once its editing control is taken away, as after .NET's CancelEdit.
    Protected Overrides Sub OnControlRemoved(ByVal e As ControlEventArgs)
        MyBase.OnControlRemoved(e)
        If IsCurrentCellDirty AndAlso Not IsCurrentCellInEditMode Then NotifyCurrentCellDirty(False)
    End Sub

    Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
        If IsCurrentCellDirty Then NotifyCurrentCellDirty(False)
        MyBase.OnCurrentCellChanged(e)
    End Sub

    ' Mono's check box cell takes only a Boolean value as ticked (it draws and toggles from the raw
    ' value); .NET's formats any value to the box's state and parses an unticked box of another type
    ' back to the empty value. The settlements' mark is a byte, 1 or empty: under Mono a marked row
    ' showed an empty box and a click could not clear it. The grid's check box columns get cells
    ' that do as .NET's for such values.
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        If bMono AndAlso Not TypeOf RowTemplate.HeaderCell Is NaglowekWiersza Then RowTemplate.HeaderCell = New NaglowekWiersza()
        If bMono AndAlso TypeOf e.Column Is DataGridViewCheckBoxColumn AndAlso e.Column.CellTemplate.GetType() Is GetType(DataGridViewCheckBoxCell) Then
            e.Column.CellTemplate = New KomorkaWyboru()
        ElseIf bMono AndAlso TypeOf e.Column Is DataGridViewTextBoxColumn AndAlso e.Column.CellTemplate.GetType() Is GetType(DataGridViewTextBoxCell) Then
            e.Column.CellTemplate = New KomorkaTekstu()
        End If
        MyBase.OnColumnAdded(e)
    End Sub

    ' Mono's row header shows only the row's own ErrorText; .NET's, where that is empty, shows the
    ' error of the row's item (a DataRow's RowError, through IDataErrorInfo) as the icon and its text
    ' as the tooltip. The window's reason why a row's save failed ("... - powtórzony symbol
    ' dziennika, ...") was never shown, only "Tabela zawiera niezapisane pozycje !" on closing. The
    ' grid's rows get header cells that show it, as .NET's, until the RowError is cleared.
    Private Class NaglowekWiersza
        Inherits DataGridViewRowHeaderCell

        Protected Overrides Function GetErrorText(ByVal rowIndex As Integer) As String
            Dim sTekst As String = MyBase.GetErrorText(rowIndex)
            Dim pozycja = TryCast(If(sTekst = "" AndAlso DataGridView IsNot Nothing AndAlso rowIndex >= 0, OwningRow.DataBoundItem, Nothing), System.ComponentModel.IDataErrorInfo)
            Return If(pozycja Is Nothing, sTekst, pozycja.Error)
        End Function

        ' (Mono places the icon only for the row's own ErrorText.)
        Protected Overrides Function GetErrorIconBounds(ByVal graphics As Graphics, ByVal cellStyle As DataGridViewCellStyle, ByVal rowIndex As Integer) As Rectangle
            If DataGridView Is Nothing OrElse ErrorText = "" Then Return Rectangle.Empty
            Return New Rectangle(Size.Width - 17, (Size.Height - 11) \ 2, 12, 11)
        End Function
    End Class

    Private Class KomorkaWyboru
        Inherits DataGridViewCheckBoxCell

        Private Function Obca(ByVal wartosc As Object) As Boolean
            Return Not ThreeState AndAlso Not EditingCellValueChanged AndAlso Not TypeOf wartosc Is Boolean
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As System.ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            If ThreeState OrElse TypeOf value Is Boolean Then Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
            Return value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Convert.ToBoolean(value)
        End Function

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal elementState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            If Not Obca(value) Then
                MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
                Return
            End If
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts And Not DataGridViewPaintParts.ContentForeground)
            If (paintParts And DataGridViewPaintParts.ContentForeground) <> 0 Then
                CheckBoxRenderer.DrawCheckBox(graphics, New Point(cellBounds.X + (cellBounds.Width - 13) \ 2, cellBounds.Y + (cellBounds.Height - 13) \ 2),
                    If(CBool(formattedValue), VisualStyles.CheckBoxState.CheckedNormal, VisualStyles.CheckBoxState.UncheckedNormal))
            End If
        End Sub

        ' Mono toggles a clicked box from its changed editing value, otherwise from the raw value.
        Protected Overrides Sub OnContentClick(ByVal e As DataGridViewCellEventArgs)
            If Not [ReadOnly] AndAlso Obca(Value) Then
                If Not IsInEditMode Then DataGridView.BeginEdit(False)
                EditingCellFormattedValue = FormattedValue
                EditingCellValueChanged = True
            End If
            MyBase.OnContentClick(e)
        End Sub

        ' (Mono gives a cell of the row being added no value: its item's value tells the type.)
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            If Object.Equals(formattedValue, False) AndAlso Not ThreeState AndAlso Not TypeOf If(Value, WartoscWPozycji(Me)) Is Boolean Then Return cellStyle.DataSourceNullValue
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    ' Mono's text cell parses an emptied number with its type's converter, which throws: the card
    ' number emptied in Wypłaty gave "Wprowadzono nieprawidłowy numer magazynu !". .NET's gives
    ' the style's DataSourceNullValue (DBNull) for an empty text; so here for a bound cell of a
    ' type other than String (Mono's text there stays as it was).
    Private Class KomorkaTekstu
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Dim wlasnosc = WlasnoscPozycji(Me)
            If Object.Equals(formattedValue, "") AndAlso wlasnosc IsNot Nothing AndAlso wlasnosc.PropertyType IsNot GetType(String) Then Return cellStyle.DataSourceNullValue
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function

        ' Mono's row being added stays the new-row line until an edit ends, and its cells give no
        ' value; .NET's is a row of its item (F12 in a new posting line copied nothing from above).
        Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
            Dim wartosc As Object = MyBase.GetValue(rowIndex)
            If wartosc IsNot Nothing OrElse OwningRow Is Nothing OrElse Not OwningRow.IsNewRow Then Return wartosc
            Dim wlasnosc = WlasnoscPozycji(Me)
            Return If(wlasnosc Is Nothing, wartosc, wlasnosc.GetValue(OwningRow.DataBoundItem))
        End Function

        ' (Mono's write of a cell the user did not change, see OnCellValidated)
        Protected Overrides Function SetValue(ByVal rowIndex As Integer, ByVal value As Object) As Boolean
            Dim siatka = TryCast(DataGridView, myDataGridView)
            If siatka Is Nothing OrElse siatka.oKomorkaBezZapisu IsNot Me Then Return MyBase.SetValue(rowIndex, value)
            siatka.oKomorkaBezZapisu = Nothing
            Return False
        End Function
    End Class

    ' Mono's grid never raises RowValidating and RowValidated, and leaves the edit of the row the
    ' current cell leaves open in its data source, so a row typed into the new-row line stays a
    ' pending new item: no row reaches the table, and BindingSource.CurrentChanged, on which
    ' myDataGridView saves, comes only when another existing row is chosen (never in an empty
    ' table). As on .NET, when the current cell moves to another row, the cell's edit is committed,
    ' RowValidating is raised for the row left (a cancel keeps the current cell there), the row's
    ' edit in the data source is ended (a failure is reported by DataError) and RowValidated is
    ' raised. IsCurrentRowDirty, on Mono only the cell's flag, tells RowValidating's handlers as on
    ' .NET whether the row was edited since it became current.
    Private nPoziom As Integer
    Private bWierszZmieniony As Boolean
    Private bWalidacjaWiersza As Boolean
    ' Mono's EndEdit of a cell of the row being added moves the current cell on to a fresh new-row
    ' line; .NET's keeps it in place. That move is left out.
    Private bSkokPoEdycji As Boolean

    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If bAnulowanieWiersza AndAlso columnIndex < 0 Then Return True
        If bSkokPoEdycji Then
            bSkokPoEdycji = False
            If rowIndex = NewRowIndex AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = rowIndex - 1 Then Return True
        End If
        nPoziom += 1
        Try
            Dim bInnyWiersz As Boolean = nPoziom = 1 AndAlso (CurrentCell Is Nothing OrElse CurrentCell.RowIndex <> rowIndex)
            If bInnyWiersz AndAlso rowIndex >= 0 AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex >= 0 _
                AndAlso DataSource IsNot Nothing AndAlso Not myDeleteRowsFlag Then
                If Not OpuscWiersz() Then Return False
            End If
            Dim bWynik As Boolean = MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            If bInnyWiersz AndAlso bWynik Then bWierszZmieniony = False
            Return bWynik
        Finally
            nPoziom -= 1
            bSkokPoEdycji = False
        End Try
    End Function

    Private Function OpuscWiersz() As Boolean
        Dim nWiersz As Integer = CurrentCell.RowIndex
        If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
        bSkokPoEdycji = False
        If CurrentCell Is Nothing OrElse CurrentCell.RowIndex <> nWiersz Then Return True
        ' An untouched row of the new-row line: its item is dropped, as on .NET (Mono may else
        ' commit it empty when the position moves).
        If nWiersz = NewRowIndex AndAlso Not bWierszZmieniony Then
            Dim nowa = TryCast(Rows(nWiersz).DataBoundItem, DataRowView)
            If nowa IsNot Nothing AndAlso nowa.IsNew Then CancelEdit()
            Return True
        End If
        Dim e As New DataGridViewCellCancelEventArgs(CurrentCell.ColumnIndex, nWiersz)
        Dim bBrudny As Boolean = bWierszZmieniony AndAlso Not IsCurrentCellDirty AndAlso poleKomorkaZmieniona IsNot Nothing
        If bBrudny Then poleKomorkaZmieniona.SetValue(Me, True)
        bWalidacjaWiersza = True
        Try
            OnRowValidating(e)
        Finally
            bWalidacjaWiersza = False
            If bBrudny Then poleKomorkaZmieniona.SetValue(Me, False)
        End Try
        If e.Cancel Then Return False
        Dim pozycja = TryCast(Rows(nWiersz).DataBoundItem, DataRowView)
        If Not (pozycja IsNot Nothing AndAlso pozycja.IsNew AndAlso Not bWierszZmieniony) Then
            ' Mono's currency manager raises CurrentChanged already while the table adds the row;
            ' myDataGridView's save pass then changes the row inside that and breaks the table's
            ' index. As on .NET, the save comes with the next current item (the move itself).
            Dim bZapis As Boolean = mySaveRowsFlag
            mySaveRowsFlag = True
            Try
                If Not ZakonczEdycjeWiersza() Then Return False
            Finally
                mySaveRowsFlag = bZapis
            End Try
        End If
        bWierszZmieniony = False
        OnRowValidated(New DataGridViewCellEventArgs(CurrentCell.ColumnIndex, nWiersz))
        Return True
    End Function

    Private Function ZakonczEdycjeWiersza() As Boolean
        Try
            BindingContext(DataSource, DataMember).EndCurrentEdit()
        Catch ex As Exception
            Dim blad As New DataGridViewDataErrorEventArgs(ex, CurrentCell.ColumnIndex, CurrentCell.RowIndex, DataGridViewDataErrorContexts.Commit)
            OnDataError(True, blad)
            If blad.ThrowException Then Throw blad.Exception
            Return Not blad.Cancel
        End Try
        Return True
    End Function

    ' Mono does not hand on the key that ProcessCmdKey puts into the message (Enter as Tab in an
    ' editable grid, as Ctrl+Enter in a read-only one): the grid gets the Enter pressed and moves
    ' down. Here the editable grid's Enter goes to ProcessDialogKey, which moves on as Tab (a Tab
    ' message would also reach the editing control, whose combo box moves once more), and the
    ' read-only grid's message gets Ctrl+Enter.
    Protected Overrides Function ProcessKeyEventArgs(ByRef m As Message) As Boolean
        If m.Msg = &H100 AndAlso m.WParam.ToInt32() = Keys.Enter AndAlso ModifierKeys = Keys.None Then
            If Not [ReadOnly] Then
                If HorizontalEnter Then Return ProcessDialogKey(Keys.Enter)
            Else
                m.WParam = New IntPtr(Keys.Enter Or Keys.Control)
            End If
        End If
        Return MyBase.ProcessKeyEventArgs(m)
    End Function

    ' Mono's Tab from a row's last visible column goes on to a hidden column after it (e.g. the id)
    ' and then clears the current cell; .NET's goes to the next row's first visible cell. Enter
    ' does the same, as myDataGridView sends it as Tab.
    ' Mono's Esc in a cell's edit takes the editing control away while it has the focus, which goes
    ' on to the window's next control (the document's journal box, the postings' keys greyed);
    ' .NET's grid keeps the focus, as Mono's does when an edit ends.
    ' Mono's Space toggles a check box cell after the grid's KeyDown, also one that a KeyDown handler
    ' has just toggled itself (the settlement windows mark the row on Space): the two cancelled out.
    ' .NET's cell toggles its own edit state, which that change leaves as it was, so the box changes
    ' once. A Space whose KeyDown changed the cell's value is not toggled again; the cell's edit
    ' state (from which Mono toggles on the next click) follows the value, as .NET's toggle keeps it.
    Private oWartoscPrzedKlawiszem As Object
    Private bAnulowanieWiersza As Boolean
    Private Shared ReadOnly poleBiezacaKomorka As Reflection.FieldInfo =
        GetType(DataGridView).GetField("currentCell", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        oWartoscPrzedKlawiszem = If(TypeOf CurrentCell Is DataGridViewCheckBoxCell, CurrentCell.Value, Nothing)
        Dim bFokus As Boolean = Focused
        MyBase.OnKeyDown(e)
        ' A key of the grid opened a modal window (Ctrl+Enter on a list's account): as it closed, Mono
        ' gave the focus back to no control (only a window manager activates its owner, and a click
        ' then gives no focus either), so the list took no key until it was closed and opened again.
        ' On .NET the owner is activated and the grid has the focus again.
        If bFokus AndAlso Not Focused AndAlso CanFocus AndAlso Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.ContainsFocus) Then Focus()
    End Sub

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        ' Mono's Ctrl+Enter goes on to the last row; .NET's ends the cell's edit and stays. A list
        ' opens its row on it (also on Enter): closed, the list stood on its last row (F2 then printed
        ' the last document, not the one opened).
        If e.KeyData = (Keys.Enter Or Keys.Control) Then
            EndEdit()
            Return True
        End If
        If e.KeyData = Keys.Escape AndAlso EditingControl IsNot Nothing AndAlso EditingControl.ContainsFocus Then Focus()
        ' Mono's Esc in a cell's edit of the row being added drops the row's item; when it was the
        ' grid's only row, Mono clears the current cell with it and then reads the cell (a
        ' NullReferenceException ended the program); .NET's cell stays on the new-row line. The cell
        ' is kept while Mono cancels and then put on the line.
        If e.KeyData = Keys.Escape AndAlso IsCurrentCellInEditMode AndAlso DataSource IsNot Nothing AndAlso CurrentCell.RowIndex = NewRowIndex Then
            Dim nKolumna As Integer = CurrentCell.ColumnIndex
            Dim bWynik As Boolean
            bAnulowanieWiersza = True
            Try
                bWynik = MyBase.ProcessDataGridViewKey(e)
            Finally
                bAnulowanieWiersza = False
            End Try
            If CurrentCell IsNot Nothing AndAlso Not Rows.Contains(CurrentCell.OwningRow) Then
                poleBiezacaKomorka.SetValue(Me, Nothing)
                CurrentCell = Rows(NewRowIndex).Cells(nKolumna)
            End If
            Return bWynik
        End If
        If e.KeyData = Keys.Space AndAlso TypeOf CurrentCell Is DataGridViewCheckBoxCell AndAlso Not Object.Equals(CurrentCell.Value, oWartoscPrzedKlawiszem) Then
            CType(CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = CurrentCell.FormattedValue
            Return True
        End If
        ' Mono shows no new-row line below the row being added until its cell's edit ends, so Down
        ' typed there went nowhere and the row was not saved; .NET's goes to that line (a combo box
        ' in edit takes Down for its next item).
        If e.KeyData = Keys.Down AndAlso IsCurrentCellInEditMode AndAlso DataSource IsNot Nothing AndAlso CurrentCell.RowIndex = NewRowIndex _
            AndAlso (bWierszZmieniony OrElse IsCurrentCellDirty) AndAlso Not TypeOf EditingControl Is ComboBox AndAlso Not EndEdit() Then Return True
        ' Mono's OnKeyDown also processes a key its KeyDown handlers have handled (.NET's does not):
        ' after the Delete that myDataGridView asks about, Mono removed the selected rows of a list
        ' itself, also when "Skasować …?" was answered No (the document left the list, not the base).
        If e.Handled AndAlso e.KeyCode = Keys.Delete Then Return True
        If e.KeyData = Keys.Tab AndAlso Not StandardTab AndAlso CurrentCell IsNot Nothing Then
            Dim widoczne = WidoczneKolumny()
            If widoczne.Count > 0 AndAlso CurrentCell.ColumnIndex = widoczne.Last().Index Then
                ' (the row being added gets its new-row line below when its cell's edit ends)
                If IsCurrentCellInEditMode AndAlso CurrentCell.RowIndex = NewRowIndex AndAlso Not EndEdit() Then Return True
                If CurrentCell.RowIndex < Rows.Count - 1 Then
                    CurrentCell = Rows(CurrentCell.RowIndex + 1).Cells(widoczne(0).Index)
                    Return True
                End If
            End If
        End If
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    ' Ending the edit of a new item, the data view reports it added once more, and Mono's grid then
    ' shows one more (empty) row; .NET's grid knows the item. Such a report is not passed on.
    Private oListaSiatki As CurrencyManager
    Private oZmianaListyMono As System.ComponentModel.ListChangedEventHandler

    Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
        If oListaSiatki IsNot Nothing Then RemoveHandler oListaSiatki.ListChanged, AddressOf ZmianaListy
        If oListaSiatki IsNot Nothing Then RemoveHandler oListaSiatki.PositionChanged, AddressOf ZmianaPozycji
        oListaSiatki = Nothing
        If DataSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then
            If oZmianaListyMono Is Nothing Then
                Dim metoda = GetType(DataGridView).GetMethod("OnListChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If metoda IsNot Nothing Then oZmianaListyMono = CType([Delegate].CreateDelegate(GetType(System.ComponentModel.ListChangedEventHandler), Me, metoda), System.ComponentModel.ListChangedEventHandler)
            End If
            oListaSiatki = TryCast(BindingContext(DataSource, If(DataMember, "")), CurrencyManager)
            If oListaSiatki IsNot Nothing AndAlso oZmianaListyMono IsNot Nothing AndAlso poleWierszEdycji IsNot Nothing Then
                RemoveHandler oListaSiatki.ListChanged, oZmianaListyMono
                AddHandler oListaSiatki.ListChanged, AddressOf ZmianaListy
                If oZmianaPozycjiMono Is Nothing Then oZmianaPozycjiMono = CType([Delegate].CreateDelegate(GetType(EventHandler), Me,
                    GetType(DataGridView).GetMethod("OnListPositionChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)), EventHandler)
                RemoveHandler oListaSiatki.PositionChanged, oZmianaPozycjiMono
                AddHandler oListaSiatki.PositionChanged, AddressOf ZmianaPozycji
            Else
                oListaSiatki = Nothing
            End If
        End If
        MyBase.OnDataBindingComplete(e)
    End Sub

    Private Sub ZmianaListy(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If DataSource Is Nothing OrElse BindingContext Is Nothing OrElse oListaSiatki IsNot BindingContext(DataSource, If(DataMember, "")) Then Return
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded _
            AndAlso Rows.Count - If(poleWierszEdycji.GetValue(Me) Is Nothing, 0, 1) >= oListaSiatki.Count Then Return
        oZmianaListyMono(sender, e)
        If bPozycjaOdlozona Then ZmianaPozycji(sender, EventArgs.Empty)
    End Sub

    ' Mono's currency manager moves its position onto an item added to an empty list before it
    ' reports the item, and Mono's grid then puts its current cell on that row, still its new-row
    ' line, and starts a new row there: rows imported into an empty sheet were left out of the grid
    ' or failed in it. As on .NET, the grid follows such a position once it shows the item's row.
    Private oZmianaPozycjiMono As EventHandler
    Private bPozycjaOdlozona As Boolean

    Private Sub ZmianaPozycji(ByVal sender As Object, ByVal e As EventArgs)
        If DataSource Is Nothing OrElse BindingContext Is Nothing OrElse oListaSiatki IsNot BindingContext(DataSource, If(DataMember, "")) Then Return
        bPozycjaOdlozona = poleWierszEdycji.GetValue(Me) IsNot Nothing AndAlso Rows.Count - 1 < oListaSiatki.Count
        If Not bPozycjaOdlozona Then oZmianaPozycjiMono(sender, e)
    End Sub

    Private Shared ReadOnly poleWierszEdycji As Reflection.FieldInfo =
        GetType(DataGridView).GetField("editing_row", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ' Mono raises Enter on the grid again each time the focus moves to the grid's own editing control
    ' or back, as a cell's edit begins or ends; .NET raises it only when the focus comes from another
    ' control. The document window saves its header on the grid's Enter and validates the grid, which
    ' ended the edit just begun and committed the row being typed. A move inside the grid is no Enter.
    Private bFokusWSiatce As Boolean

    ' A grid without a current cell (only its new-row line: a new document's postings, a new
    ' invoice's VAT lines) entered by the keyboard kept none under Mono, and took no key until a
    ' cell was clicked; .NET's makes its first shown cell current.
    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If bFokusWSiatce Then Return
        bFokusWSiatce = True
        MyBase.OnEnter(e)
        If CurrentCell Is Nothing AndAlso Not bPrzedPierwszymRysowaniem AndAlso FindForm() IsNot Nothing AndAlso FindForm().ActiveControl Is Me _
            AndAlso Control.MouseButtons = MouseButtons.None AndAlso Rows.GetFirstRow(DataGridViewElementStates.Visible) >= 0 Then
            Dim widoczne = WidoczneKolumny()
            If widoczne.Count > 0 Then CurrentCell = Rows(Rows.GetFirstRow(DataGridViewElementStates.Visible)).Cells(widoczne(0).Index)
        End If
    End Sub

    ' The visible columns in the order shown (Mono's Columns.GetFirstColumn and the like give none).
    Private Function WidoczneKolumny() As List(Of DataGridViewColumn)
        Return Columns.Cast(Of DataGridViewColumn).Where(Function(k) k.Visible).OrderBy(Function(k) k.DisplayIndex).ToList()
    End Function

    ' Mono's grid also keeps the current row's edit in its data source open when the focus leaves
    ' the grid, e.g. for a button of the form or the closing of its window; .NET's grid then
    ' validates the row (RowValidating, where a form fills in its defaults, e.g. rate 0) and ends
    ' its edit, so the button reads what was ticked or typed from the table. A failure is reported
    ' as .NET reports it, by DataError.
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)
        If e.Cancel OrElse DataSource Is Nothing OrElse CurrentRow Is Nothing OrElse CurrentRow.IsNewRow Then Return
        ' An untouched item Mono added for the new-row line is not committed empty.
        Dim pozycja = TryCast(CurrentRow.DataBoundItem, DataRowView)
        If pozycja IsNot Nothing AndAlso pozycja.IsNew AndAlso Not bWierszZmieniony AndAlso Not IsCurrentCellDirty Then Return
        e.Cancel = Not OpuscWiersz()
    End Sub

    ' Mono's EndEdit, when the edited value is refused (its CommitEdit reports DataError, e.g. "abc"
    ' for a rate), still ends the row's edit in the data source: a new row is added without the
    ' value and throws (NoNullAllowedException). .NET keeps the cell in edit and the row as it is.
    ' Right after such a DataError the grid finds no data source for that ending. So also after a
    ' CellValidating the form cancelled ("Dozwolone W,Z !" for a posting's X): Mono ended the new
    ' row's edit without the value, the row was saved in it and the table's index broke.
    Private bWartoscOdrzucona As Boolean

    Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        MyBase.OnCellValidating(e)
        bWartoscOdrzucona = e.Cancel AndAlso IsCurrentCellInEditMode AndAlso DataSource IsNot Nothing
    End Sub

    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
        MyBase.OnDataError(displayErrorDialogIfNoHandler, e)
        bWartoscOdrzucona = Not displayErrorDialogIfNoHandler AndAlso e.Context = DataGridViewDataErrorContexts.Commit _
            AndAlso IsCurrentCellInEditMode AndAlso DataSource IsNot Nothing AndAlso Not e.ThrowException
    End Sub

    Public Overrides Property BindingContext As BindingContext
        Get
            If Not bWartoscOdrzucona Then Return MyBase.BindingContext
            bWartoscOdrzucona = False
            Return Nothing
        End Get
        Set(ByVal value As BindingContext)
            MyBase.BindingContext = value
        End Set
    End Property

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
