' Validates the journal-document editing form: the document number box, each edited cell of the
' entries grid, each finished grid row, and the closing of the form. Cell checks run on the text
' being typed and may open an account picker, while row checks run on leaving a changed row and
' mark cells and the row with error texts. On close the form asks before dropping faulty rows or
' leaving an unbalanced document, lists similar documents already posted, then saves window state
' and default field values. The shared par_problemy flag, set by each outer exception handler,
' makes closing skip all of that.
Imports System.ComponentModel
Imports SigmaReports.Scripts
Imports VelveZo.Funkcje

Partial Public Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refuses an empty number and any number whose Val is zero or less; cancelling keeps focus in
    ''' the box until a valid number is typed.
    ''' </summary>
    Private Sub Numer_dokumentuMaskedTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Numer_dokumentuMaskedTextBox.Validating
        Try

            If String.IsNullOrEmpty(Numer_dokumentuMaskedTextBox.Text.Trim) Then
                e.Cancel = True
                oMdiForm.WyswietlOstrzezenie("Wprowadź prawidłowy numer dziennika !")
                Exit Sub
            End If

            ' Val reads only leading digits after trimming, so "12A" gives 12 and passes, while
            ' "A12" gives 0 and is refused.
            If Val(Numer_dokumentuMaskedTextBox.Text.Trim) <= 0 Then
                e.Cancel = True
                oMdiForm.WyswietlOstrzezenie("Wprowadź prawidłowy numer dziennika !")
                Exit Sub
            End If
        Catch ex As Exception
            ' Setting par_problemy before Close makes FormClosingHandler skip its questions and
            ' settings save, so the form can close after an error.
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    Private Sub FormClosingHandler(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Not par_problemy Then
                ' Grid errors take precedence: the balance is checked only when the grid reports
                ' no errors, so at most one question is asked.
                If CBool(DekretyMyDataGridView.myHasError) Then
                    If MessageBox.Show("Dokument zawiera błędy !" & vbNewLine & _
                                       "Zamknąc dokument bez zapisu błędnych pozycji?", _
                                        Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                        ' The default button is No, so pressing Enter keeps the form open instead
                        ' of discarding the faulty rows.
                        e.Cancel = True
                    End If
                Else
                    ' Any ObliczSumy result other than zero counts as unbalanced; the user may
                    ' still close.
                    If ObliczSumy() <> 0 Then
                        If MessageBox.Show("Dokument jest niezbilansowany !" & vbNewLine & _
                                           "Zamknąc dokument ?", _
                                           Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                            e.Cancel = True
                        End If
                    End If
                End If

                If Not e.Cancel Then

                    Dim s As String = ""
                    ' Loads posted entries similar to this document, selected by balance period,
                    ' period and document id; each returned row becomes one line of the message.
                    Me.Fk_wspolne_kontrola_duplikatowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_kontrola_duplikatow, id_okres_bilansowy, id_okres, id_dokument)

                    For Each row As DataSetWspolne.fk_wspolne_kontrola_duplikatowRow In Me.DataSetWspolne.fk_wspolne_kontrola_duplikatow
                        ' Substring(0, 10) keeps the first ten characters of the date text, which
                        ' depend on the current culture's date format.
                        s = s & "dla " & row.konto & " dokument " & row.dokument & " z dnia " & row.data_dokumentu.ToString.Substring(0, 10) & " na kwotę " & row.kwota.ToString & vbNewLine
                    Next

                    ' The list is informational only and never stops the form from closing.
                    If s <> "" Then
                        s = "W dziennikach są już zaksięgowane podobne faktury o numerach:" & vbNewLine & s
                        MessageBox_Komunikat(s)
                    End If

                    'Zapamiętywanie ustawień formularza
                    Dim oUstawienia As New Ustawienie_formularza()
                    oUstawienia.pFormWindowState = Me.WindowState

                    oUstawienia.data_dokumentu = Me.Data_dokumentuDateTimePicker.Value
                    oUstawienia.termin_platnosci = Me.Termin_platnosciDateTimePicker.Value
                    oUstawienia.dataDokWyst = Me.dataDostTb.Value
                    ' CInt of an empty selection (Nothing) gives 0, so a missing document type is
                    ' stored as 0.
                    oUstawienia.idRodzajDokumentu = CInt(Me.RodzajDokumentuCombo.SelectedValue)

                    ' Settings are stored under the form's Name, so every instance of this form
                    ' shares one saved set.
                    Stan.oUstawienia.Zapisz(Me.Name, oUstawienia)
                End If
            End If
        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for a changed current row; every cell with a value is cleared of old error text
    ''' and rechecked by its lower-cased DataPropertyName.
    ''' </summary>
    Private Sub DekretyRowValidatingHandler(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DekretyMyDataGridView.RowValidating

        Try


            Dim dataGridView As DataGridView = sender

            If dataGridView.IsCurrentRowDirty Then
                Dim row As DataGridViewRow = dataGridView.CurrentRow

                For Each cell As DataGridViewCell In row.Cells
                    cell.ErrorText = ""

                    If Not cell.Value Is Nothing Then

                        Select Case LCase(dataGridView.Columns(cell.ColumnIndex).DataPropertyName)
                            Case "numer_pozycji"

                            Case "konto_wn", "konto_ma"
                                ' DBNull becomes an empty string so the Trim below can run; a
                                ' blank account is allowed here and checked for the whole row
                                ' later.
                                If cell.Value Is DBNull.Value Then cell.Value = ""

                                ' sprawdzenie konta 
                                If Not cell.Value.Trim = "" AndAlso _
                                   Not oBazaDanych.CzyKontoIstnieje(id_okres_bilansowy, cell.EditedFormattedValue.Trim) Then
                                    e.Cancel = True
                                    cell.ErrorText = "Nieprawidłowe konto !"
                                End If

                            Case "kierunek"
                                If cell.Value Is DBNull.Value Then cell.Value = ""
                                ' Direction is stored trimmed and upper-cased, so "w " is saved as
                                ' "W".
                                cell.Value = UCase(cell.Value).Trim

                            Case "tresc", "uwagi"
                                If cell.Value Is DBNull.Value Then cell.Value = ""


                            Case "kwota"
                                'pusta 

                            Case "kwota_waluty"
                                'pusta 

                            Case "id_waluta"

                            Case "kurs"
                                ' Only a negative rate is refused; zero and blank text give Val 0
                                ' and pass.
                                If Val(cell.Value) < 0 Then
                                    e.Cancel = True
                                    cell.ErrorText = "Wprowadzono nieprawidłowy kurs waluty !"
                                End If

                            Case "id_dokument", "id_dekret", "id_dekret_wn", "id_dekret_ma" ' puste

                            Case Else
                                ' An unlisted column raises only a message, not an error, so a new
                                ' grid column needs a case here and in
                                ' DekretyCellValidatingHandler.
                                oMdiForm.WyswietlKomunikat("Nie obsłużone: " & dataGridView.Columns(cell.ColumnIndex).DataPropertyName)
                        End Select

                    End If
                Next

                ' dodatkowe sprawdzenia
                Try

                    ' Cells are found here by column Name, not by DataPropertyName; a row needs at
                    ' least one of the Wn and Ma accounts, and when both are blank both cells are
                    ' marked.
                    If CStr(row.Cells("DataGridViewTextBoxColumn_konto_wn").Value).Trim = "" And _
                        CStr(row.Cells("DataGridViewTextBoxColumn_konto_ma").Value).Trim = "" Then
                        row.Cells("DataGridViewTextBoxColumn_konto_wn").ErrorText = "Nie określono konta Wn lub konta Ma !"
                        row.Cells("DataGridViewTextBoxColumn_konto_ma").ErrorText = "Nie określono konta Wn lub konta Ma !"
                        e.Cancel = True
                    End If

                    ' A non-zero currency amount needs a currency; And evaluates both sides, and
                    ' if the amount is DBNull the comparison throws, so the inner Catch skips this
                    ' check without cancelling.
                    If (row.Cells("DataGridViewTextBoxColumn_kwota_waluty").Value <> 0 And row.Cells("DataGridViewComboBoxColumn_id_waluta").Value Is DBNull.Value) Then
                        row.Cells("DataGridViewComboBoxColumn_id_waluta").ErrorText = "Nie określono symbolu waluty!"
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    ' zdarza się czasem, nie wiem dlaczego
                End Try

                ' The row's error text follows the final Cancel of both passes, so a corrected row
                ' loses its mark.
                If e.Cancel Then
                    dataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
                Else
                    dataGridView.CurrentRow.ErrorText = ""
                End If
            End If

        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs only while the current cell is changed and checks EditedFormattedValue, the text typed
    ''' before it is committed to the cell.
    ''' </summary>
    Private Sub DekretyCellValidatingHandler(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DekretyMyDataGridView.CellValidating
        Try
            Dim dataGridView As DataGridView = sender

            If dataGridView.IsCurrentCellDirty Then
                Dim cell As DataGridViewCell = dataGridView.CurrentCell
                cell.ErrorText = ""

                Select Case LCase(dataGridView.Columns(cell.ColumnIndex).DataPropertyName)
                    Case "numer_pozycji"
                        ' puste

                    Case "konto_wn", "konto_ma"
                        If cell.EditedFormattedValue.Trim <> "" Then
                            ' An unknown account opens the accounts list filtered by the typed
                            ' text; OK only records the choice in sOstatnioWybraneKonto and does
                            ' not write it into the cell here, while any other result keeps the
                            ' cell in edit.
                            If oBazaDanych.Podaj_id_konta(id_okres_bilansowy, cell.EditedFormattedValue.Trim) Is DBNull.Value Then
                                oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
                                oFormKontaWykaz.Definuj_Filtr(cell.EditedFormattedValue.Trim)
                                If oFormKontaWykaz.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    sOstatnioWybraneKonto = oFormKontaWykaz.sWynik
                                Else
                                    oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                                    e.Cancel = True
                                End If

                            Else
                                ' A known account only shows its name as a message when the name
                                ' is found.
                                Dim nazwa_konta = oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, cell.EditedFormattedValue.Trim)
                                If Not nazwa_konta Is DBNull.Value Then oMdiForm.WyswietlKomunikat(nazwa_konta)
                            End If
                        End If

                    Case "kierunek"
                        ' Accepts W, Z or blank in any case; upper-casing is done later in
                        ' DekretyRowValidatingHandler.
                        If UCase(cell.EditedFormattedValue.Trim) = "W" Or _
                            UCase(cell.EditedFormattedValue.Trim) = "Z" Or _
                            UCase(cell.EditedFormattedValue.Trim) = "" _
                            Then
                            ' już sie dzieje 
                        Else
                            oMdiForm.WyswietlOstrzezenie("Dozwolone W,Z !")
                            e.Cancel = True
                        End If

                    Case "tresc"
                        ' puste 

                    Case "kwota"
                        ' puste

                    Case "kwota_waluty"
                        ' puste

                    Case "id_waluta"
                        ' puste  

                    Case "uwagi"
                        ' puste

                    Case "kurs"
                        ' Same rule as the row check: negative rates are refused, other text
                        ' passes.
                        If Val(cell.EditedFormattedValue) < 0 Then
                            oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy kurs waluty !")
                            e.Cancel = True
                        End If

                    Case "id_dokument", "id_dekret", "id_dekret_wn", "id_dekret_ma" ' puste

                    Case Else
                        oMdiForm.WyswietlKomunikat("Nie obsłużone: " & dataGridView.Columns(cell.ColumnIndex).DataPropertyName)
                End Select
            End If

        Catch ex As Exception
            par_problemy = True
            oMdiForm.WyswietlKomunikatBledu(ex)
            ' Closing after setting par_problemy lets FormClosingHandler skip its prompts.
            Me.Close()
        End Try
    End Sub


End Class
