' Event handlers for a document-editing form with a postings grid (DekretyMyDataGridView) and a
' document header. The grid handlers intercept bad cell values, number the rows users add, and
' apply an account chosen elsewhere once a cell is validated. CellMouseMove and
' NazwaKontaTimer_Tick share the fields cell, cellColumnIndex, cellRowIndex and licznik. The mouse
' handler records the hovered account cell and starts the timer, and a later tick looks up the
' account name for a tooltip. PobierzNaglowekHandler copies data from the current document row and
' posting row into a header request.
Partial Public Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Signature for handlers that receive a ZmienionoNaglowekEventArgs describing a changed
    ''' document header.
    ''' </summary>
    Public Delegate Sub ZmienionoNaglowekEventHandler(ByVal sender As Object, ByVal e As ZmienionoNaglowekEventArgs)

    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    Public Enum Tryb
        Modyfikacja = 1
        Wprowadzanie = 2
    End Enum

    ''' <summary>
    ''' Stored form settings: the three dates start as today's date and idRodzajDokumentu starts at
    ''' 0.
    ''' </summary>
    Public Class Ustawienie_formularza
        Inherits Ustawienia.Ustawienie
        Public data_dokumentu As DateTime = Today
        Public termin_platnosci As DateTime = Today
        Public dataDokWyst As DateTime = Today
        Public idRodzajDokumentu As Integer = 0
    End Class

    ''' <summary>
    ''' For the listed bound columns, only kwota, kwota_waluty and kurs show a warning and cancel
    ''' the edit; the other listed columns set nothing here. Any unlisted column shows the error
    ''' context, exception type and full exception text, and the grid does not rethrow. If this
    ''' handler itself throws, par_problemy is set and the form closes.
    ''' </summary>
    Private Sub DekretyMyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DekretyMyDataGridView.DataError

        Try
            Dim dgv As DataGridView
            dgv = CType(sender, DataGridView)
            Dim comboBoxCell As DataGridViewCell
            comboBoxCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ' LCase makes the column match independent of the DataPropertyName casing.
            Select Case LCase(dgv.Columns(e.ColumnIndex).DataPropertyName)
                Case "numer_pozycji", "konto_wn", "konto_ma", "kwota", "kierunek", "tresc", "uwagi", "kwota_waluty", "kurs", "id_dokument", "id_dekret", "id_dekret_wn", "id_dekret_ma", "id_waluta"
                    If LCase(dgv.Columns(e.ColumnIndex).DataPropertyName) = "kwota" Then
                        Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową kwotę !")
                        e.Cancel = True
                    ElseIf LCase(dgv.Columns(e.ColumnIndex).DataPropertyName) = "kwota_waluty" Then
                        Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową kwotę waluty !")
                        e.Cancel = True
                    ElseIf LCase(dgv.Columns(e.ColumnIndex).DataPropertyName) = "kurs" Then
                        Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy kurs !")
                        e.Cancel = True
                    End If
                Case Else
                    Dim komunikat As String
                    komunikat = ""
                    ' Each vbCr & vbLf pair is doubled, so a blank line separates the sections of
                    ' the message.
                    komunikat = komunikat & e.Context.ToString & vbCr & vbLf & vbCr & vbLf
                    komunikat = komunikat & e.Exception.GetType.ToString() & vbCr & vbLf & vbCr & vbLf
                    komunikat = komunikat & e.Exception.ToString() & vbCr & vbLf & vbCr & vbLf
                    MessageBox.Show(komunikat)
                    e.ThrowException = False
                    e.Cancel = True
            End Select
        Catch ex As Exception
            ' The flag is set before Close so code that runs on closing can see that the form
            ' ended on an error.
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Close()
        End Try

    End Sub


    ''' <summary>
    ''' Enter and Escape are marked handled so the masked box never receives them; all other keys
    ''' pass through unchanged.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Numer_dokumentuMaskedTextBox.KeyPress

        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            Exit Sub
        End If

        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' sOstatnioWybraneKonto is written into the current cell once and then cleared, so the next
    ''' validated cell is not overwritten with the same account.
    ''' </summary>
    Private Sub DekretyMyDataGridView_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DekretyMyDataGridView.CellValidated
        Dim dgv As DataGridView
        dgv = CType(sender, DataGridView)
        If Not sOstatnioWybraneKonto Is Nothing Then
            dgv.CurrentCell.Value = sOstatnioWybraneKonto
            sOstatnioWybraneKonto = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A row a user adds gets one more than the value in column 0 of the row above; for example, 4
    ''' above gives 5. At index 0 the row gets 1. The row is taken from CurrentCell, not from e.Row.
    ''' </summary>
    Private Sub DekretyMyDataGridView_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DekretyMyDataGridView.UserAddedRow

        Dim nRowIndex As Int32 = DekretyMyDataGridView.CurrentCell.RowIndex
        If nRowIndex = 0 Then
            DekretyMyDataGridView.Rows(nRowIndex).Cells(0).Value = 1
        Else
            DekretyMyDataGridView.Rows(nRowIndex).Cells(0).Value = DekretyMyDataGridView.Rows(nRowIndex - 1).Cells(0).Value + 1
        End If

    End Sub

    ''' <summary>
    ''' The account comes from the Wn side when id_dekret_wn is set, otherwise from the Ma side; if
    ''' both are DBNull, id_konto and konto stay unchanged. Exceptions are swallowed, so e may be
    ''' only partly filled.
    ''' </summary>
    Private Sub PobierzNaglowekHandler(ByVal sender As Object, ByVal e As FormRejestryVatFakturyEdycja.NaglowekEventArgs)
        Try

            Dim dokumentyRow As DataSetDokumentyEdycja.dokumentyRow
            dokumentyRow = CType(CType(DokumentyBindingSource.Current, DataRowView).Row, DataSetDokumentyEdycja.dokumentyRow)
            Dim dekretyRowView As DataRowView
            dekretyRowView = CType(DekretyBindingSource.Current, DataRowView)
            Dim dekretyRow As DataSetDokumentyEdycja.dekretyRow
            dekretyRow = CType(dekretyRowView.Row, DataSetDokumentyEdycja.dekretyRow)

            ' The ids are read through the row view and compared to DBNull, because a typed
            ' accessor on a null column throws StrongTypingException.
            If Not dekretyRowView("id_dekret_wn") Is DBNull.Value Then
                e.id_konto = Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, dekretyRow.konto_wn)
                e.konto = dekretyRow.konto_wn
            ElseIf Not dekretyRowView("id_dekret_ma") Is DBNull.Value Then
                e.id_konto = Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, dekretyRow.konto_ma)
                e.konto = dekretyRow.konto_ma
            End If
            e.numer_faktury = dekretyRow.tresc
            e.data1 = dokumentyRow.data_dokumentu
            e.data2 = dokumentyRow.data_ksiegowania
            e.data3 = dokumentyRow.data_operacji

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DokumentyBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Moving inside the same cell returns early, so the timer is not restarted on every mouse
    ''' move. Entering a new cell resets the count and stops the timer.
    ''' </summary>
    Private Sub DekretyMyDataGridView_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DekretyMyDataGridView.CellMouseMove

        If e.ColumnIndex = cellColumnIndex AndAlso e.RowIndex = cellRowIndex Then Exit Sub
        licznik = 0
        NazwaKontaTimer.Stop()
        cellColumnIndex = e.ColumnIndex
        cellRowIndex = e.RowIndex

        'Nie ma sensu wywoływać tooltipa 
        'gdy mysz poruszana jest po polach,
        'które nie zawierają numer konta
        If cellColumnIndex < 0 OrElse cellRowIndex < 0 Then Exit Sub

        With DekretyMyDataGridView
            Select Case LCase(.Columns(e.ColumnIndex).DataPropertyName)
                ' Only account-number columns start the timer; on any other cell it stays stopped.
                Case "konto_wn", "konto_ma"
                    cell = .Rows(e.RowIndex).Cells(e.ColumnIndex)
                    NazwaKontaTimer.Start()
            End Select
        End With
    End Sub

    'funkcja wyświetla ToolTip z nazwą konta księgowego
    Private Sub NazwaKontaTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NazwaKontaTimer.Tick

        ' Each tick adds 1000 until licznik equals 1000. Tick 1 raises it from 0 to 1000, and tick
        ' 2 does the lookup, so the tooltip appears on the second tick.
        If licznik = 1 * 1000 Then
            If Not cell Is Nothing Then
                If Not cell.Value Is vbNullString And Not cell.Value Is DBNull.Value Then
                    Dim nazwa_konta As String
                    ' A DBNull id means the account is not found in id_okres_bilansowy, and then
                    ' the tooltip is cleared.
                    If Not Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, cell.Value.ToString.Trim) Is DBNull.Value Then
                        nazwa_konta = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, cell.Value.ToString.Trim)
                        NazwaKontaToolTip.SetToolTip(DekretyMyDataGridView, nazwa_konta)
                    Else
                        NazwaKontaToolTip.SetToolTip(DekretyMyDataGridView, Nothing)
                    End If
                Else
                    NazwaKontaToolTip.SetToolTip(DekretyMyDataGridView, Nothing)
                End If
            End If
            ' The timer stops after one lookup, so the tooltip stays as set until the mouse enters
            ' another account cell.
            NazwaKontaTimer.Stop()
            licznik = 0
        Else
            licznik += 1000
        End If

    End Sub

End Class

''' <summary>
''' Carries the ids, number, dates, document text and edit mode (Tryb) of a document whose header
''' changed.
''' </summary>
Public Class ZmienionoNaglowekEventArgs
    Inherits EventArgs

    Sub New()
    End Sub

    Public id_dokument As Int32
    Public id_dziennik As Int32
    Public id_okres As Int32
    Public numer_dokumentu As Int32
    Public data_dokumentu As DateTime
    Public termin_platnosci As DateTime
    Public dokument As String
    Public tryb As FormDokumentyEdycja.Tryb

End Class
