' Posts an accounting document from a posting template. MyButtonDalej_Click applies the template's
' journal and VAT register and shows only the fields its lines need. The grid handlers keep each
' VAT row's amounts consistent and keep the column totals current. The Validating handlers turn
' typed account text into id_konto_kontrahent, id_konto_kosztow and id_konto_pracownika. Ksieguj
' checks the combos, those ids and which controls are visible, then saves everything in one call.
' The id_dokument it returns, together with the problemy flag set when an account lookup fails,
' decides what FormClosing does.
Imports VelveZo.Funkcje
Partial Public Class FormDekretowanieSzablon_01
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' The document date is copied into the due date only while UstawTermin is True, and the flag is
   ''' then cleared, so later entries keep whatever date the user chose.
   ''' </summary>
   Private Sub MyDataTimePickerTermin_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyDataTimePickerTermin.Enter
      ' ustawienie daty transakcji
      If UstawTermin Then
         MyDataTimePickerTermin.Value = DataDokumentuPicker.Value
         UstawTermin = False
      End If
   End Sub

   Private Sub MyDataGridViewVat_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyDataGridViewVat.KeyDown
      ' Keys already marked handled are ignored. F12 posts the document, F9 brings oForm_kontrola
      ' to the front, and any other key passes through untouched.
      If Not e.Handled Then
         ' F12 księguj
         If e.KeyCode = Keys.F12 Then
            Ksieguj()
         ElseIf e.KeyCode = Keys.F9 Then
            oForm_kontrola.Show()
            oForm_kontrola.Focus()
         End If
      End If
   End Sub

   ''' <summary>
   ''' The pending cell edit is committed before AcceptChanges, so the accepted row holds the typed
   ''' value. Any exception ends the handler silently and leaves the row as it was.
   ''' </summary>
   Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles MyDataGridViewVat.mySaveRow
      'Zapis danych z komórki do datarow
      Dim oDataRow As DataRow
      Dim Blad As Exception

      oDataRow = e.oDataRow
      Try
         MyDataGridViewVat.EndEdit()
         oDataRow.AcceptChanges()
      Catch Blad
         Exit Sub
      End Try
   End Sub

   ''' <summary>
   ''' The place, operation and Dalej controls are disabled first, so the template cannot be
   ''' switched after its defaults have been applied to the form.
   ''' </summary>
   Private Sub MyButtonDalej_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyButtonDalej.Click
      'Wczytaj defaulty wzorca do formularzy dokumentu 

      Dim oRow_dekrety As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyRow
      Dim oRow_dzienniki As DataSetWspolne.fk_wspolne_dziennikiRow
      Dim oRow_rejestry As DataSetWspolne.fk_wspolne_rejestryRow

      Dim bJestRejestr As Boolean = False
      MyComboBoxMiejsce.Enabled = False
      MyComboBoxOperacja.Enabled = False
      MyButtonDalej.Enabled = False
      ' With an empty template table, no journal, register or visibility defaults are set, but the
      ' form is still prepared below.
      If Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows.Count <> 0 Then
         oRow_dekrety = Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows.Item(0)
         'Dziennik
         MyComboBoxDziennik.SelectedValue = 0
         For Each oRow_dzienniki In Me.DataSetWspolne.fk_wspolne_dzienniki
            ' Names are trimmed and compared without regard to case. When several rows match, the
            ' last one wins, and no match leaves SelectedValue 0, which Ksieguj rejects.
            If UCase(oRow_dzienniki.dziennik.Trim) = UCase(oRow_dekrety.dziennik.Trim) Then
               MyComboBoxDziennik.SelectedValue = oRow_dzienniki.id_dziennik
            End If
         Next

         'Rejestr VAT
         MyComboBoxRejestr.SelectedValue = 0
         ' The typed rejestr property throws on DBNull, so the null test must come first. A null
         ' or blank register means the document has no VAT register part.
         If Not oRow_dekrety.IsNull("rejestr") Then
            bJestRejestr = oRow_dekrety.rejestr.Trim <> ""
         End If

         If bJestRejestr Then
            For Each oRow_rejestry In Me.DataSetWspolne.fk_wspolne_rejestry
               If UCase(oRow_rejestry.rejestr.Trim) = UCase(oRow_dekrety.rejestr.Trim) Then
                  MyComboBoxRejestr.SelectedValue = oRow_rejestry.id_rejestr
               End If
            Next
         Else
            ' Hiding the register combo also switches off the register check in Ksieguj, which
            ' tests only a visible combo.
            MyComboBoxRejestr.Visible = False
            MyComboBoxOkresRejestru.Visible = False
            MyStringBoxDotyczy_faktury.Visible = False
            DataDostWykPicker.Visible = False
            DataWplywuTb.Visible = False
            DataWystawieniaDokZakupowegoTb.Visible = False
         End If

         MyStringBoxKonto_kosztow.Visible = False
         MyStringBoxKonto_pracownika.Visible = False
         MyComboBoxSposob_platnosci.Visible = False
         ' Every template line is scanned, so a single line whose konto contains "KOSZTY" or
         ' "PRACOWNIK" is enough to show the matching account box and make it required in Ksieguj.
         For Each oRow_dekrety In Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows
            If InStr(oRow_dekrety.konto, "KOSZTY") <> 0 Then
               MyStringBoxKonto_kosztow.Visible = True
            End If
            If InStr(oRow_dekrety.konto, "PRACOWNIK") <> 0 Then
               MyStringBoxKonto_pracownika.Visible = True
            End If
            ' This sits inside the loop, so the payment method is shown whenever the template has
            ' at least one line.
            MyComboBoxSposob_platnosci.Visible = True
         Next
      End If

      Ustaw_formularz(True)
      MyComboBoxOkres.Select()
   End Sub

   Private Sub GridView_ValidatingRowsCellHandler(ByVal sender As System.Object, ByVal e As ValidatingRowsCellEventArgs) Handles MyDataGridViewVat.myValidatingRowsCell
      Dim oDataGridViewCell As DataGridViewCell
      Dim oSender As DataGridView

      oDataGridViewCell = e.oDataGridViewCell

      oSender = CType(sender, DataGridView)
      ' The listed columns pass without checks. Only the VAT rate column must hold a value, and
      ' e.Cancel keeps the user on the row until one is chosen. Any other column only produces a
      ' message and is not blocked.
      Select Case LCase(oSender.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
         Case "id_vat", "id_faktura", "netto", "vat", "brutto", "detaliczna"
         Case "id_stawka_vat"
            If oDataGridViewCell.Value Is DBNull.Value Then
               oDataGridViewCell.ErrorText = "Nieprawidłowa stawka VAT !"
               e.Cancel = True
               Exit Sub
            End If
         Case Else
            ' nie obsługuje kolumn
            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oSender.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
      End Select
   End Sub

   ''' <summary>
   ''' Cancelling the event stops the grid from raising its own exception for a value that cannot be
   ''' converted; only the message is shown.
   ''' </summary>
   Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MyDataGridViewVat.DataError
      MessageBox_Error("Wiersz zawiera nieprawidłowe dane !")
      e.Cancel = True
   End Sub

   ''' <summary>
   ''' The calculation runs when a cell is entered, not when it is left. Entering the VAT or gross
   ''' cell fills in VAT from the rate, then gross is always recomputed and the totals are
   ''' refreshed.
   ''' </summary>
   Private Sub GridMyDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MyDataGridViewVat.CellEnter
      Dim oRow As DataGridViewRow
      Dim oCell As DataGridViewCell

      Dim oRowStawki As DataSetWspolne.fk_wspolne_stawki_vatRow
      Dim decStawka As Decimal

      oRow = MyDataGridViewVat.Rows(e.RowIndex)
      oCell = oRow.Cells.Item(e.ColumnIndex)
      'Wyliczenie wartości vat po wyjściu z pola brutto

      If oCell.OwningColumn.Name = "vat_column" Or oCell.OwningColumn.Name = "brutto_column" Then
         If oRow.Cells("id_stawka_vat_column").Value IsNot DBNull.Value Then
            ' The rate's percentage is looked up by id. When no row matches, decStawka stays 0, so
            ' the computed VAT is 0.
            For Each oRowStawki In Me.DataSetWspolne.fk_wspolne_stawki_vat
               If oRowStawki.id_stawka_vat = oRow.Cells("id_stawka_vat_column").Value Then
                  decStawka = oRowStawki.stawka_vat
               End If
            Next

            ' VAT is calculated only while the cell is 0, so an amount typed by hand is kept. For
            ' example, net 200.00 at a rate of 8 gives 16.00.
            If oRow.Cells("vat_column").Value = 0 Then
               ' Math.Round here rounds half away from zero. Netto 0.50 at 5% gives 0.025, which becomes
               ' 0.03, while netto 100.00 at 23% gives exactly 23.00.
               oRow.Cells("vat_column").Value = Math.Round(CDec((oRow.Cells("netto_column").Value * decStawka) / 100), 2, MidpointRounding.AwayFromZero)
            End If

         End If
      End If

      'Uzupełnienie pola brutto
      If Not oRow.Cells("brutto_column").Value = (oRow.Cells("netto_column").Value + oRow.Cells("vat_column").Value) Then
         ' Gross is always forced to net plus VAT. Net 100, VAT 23 and a hand-typed gross of 120
         ' ends up as 123.
         oRow.Cells("brutto_column").Value = oRow.Cells("netto_column").Value + oRow.Cells("vat_column").Value
      End If


      Wyswietl_sumy()
   End Sub

   ''' <summary>
   ''' All four totals are rebuilt from zero over every grid row. Each one is written into its
   ''' column header under two line breaks, formatted with N2 in the current culture, so 1234.5
   ''' shows with two decimals and group separators.
   ''' </summary>
   Private Sub Wyswietl_sumy()
      Dim oGridRow As DataGridViewRow

      'Wyliczenie sumy dla poszczególnych kolumn
      Suma_netto = 0
      Suma_vat = 0
      Suma_brutto = 0
      Suma_detaliczna = 0
      For Each oGridRow In MyDataGridViewVat.Rows
         Suma_netto += oGridRow.Cells("netto_column").Value
         Suma_vat += oGridRow.Cells("vat_column").Value
         Suma_brutto += oGridRow.Cells("brutto_column").Value
         Suma_detaliczna += oGridRow.Cells("detaliczna_column").Value
      Next

      'Wyświetlenie sumy dla poszczególnych kolumn
      MyDataGridViewVat.Columns("netto_column").HeaderText = "Netto" & vbNewLine & vbNewLine & Format(Suma_netto, "N2")
      MyDataGridViewVat.Columns("vat_column").HeaderText = "VAT" & vbNewLine & vbNewLine & Format(Suma_vat, "N2")
      MyDataGridViewVat.Columns("brutto_column").HeaderText = "Brutto" & vbNewLine & vbNewLine & Format(Suma_brutto, "N2")
      MyDataGridViewVat.Columns("detaliczna_column").HeaderText = "Detaliczna" & vbNewLine & vbNewLine & Format(Suma_detaliczna, "N2")
   End Sub

   ''' <summary>
   ''' When the text is not blank and the check function returns 0, the account list opens in
   ''' selection mode, filtered by the typed text. OK replaces the text with sWynik, and cancelling
   ''' keeps focus in the box.
   ''' </summary>
   Private Sub MyStringBoxKontrahent_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyStringBoxKontrahent.Validating
      Try
         If Not MyStringBoxKontrahent.Text.Trim = "" Then
            Message_Connecting()
            If SQL.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy, MyStringBoxKontrahent.Text) = 0 Then
               Message_Clear()

               oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
               oFormKontaWykaz.Definuj_Filtr(MyStringBoxKontrahent.Text.Trim)


               If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then

                  MyStringBoxKontrahent.Text = oFormKontaWykaz.sWynik
               Else
                  e.Cancel = True
               End If

            End If
         End If
         ' The lookup runs even for blank text or after a cancelled choice. Exactly one matching
         ' row sets the counterparty id and fills the address fields; anything else clears them
         ' and sets the id to 0, which Ksieguj rejects.
         Message_Connecting()
         Me.Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, MyStringBoxKontrahent.Text)

         If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count = 1 Then
            Dim oRow As DataSetWspolne.fk_wspolne_kontaRow
            oRow = Me.DataSetWspolne.fk_wspolne_konta.Rows(0)

            If id_konto_kontrahent <> oRow.id_konto Then
               id_konto_kontrahent = oRow.id_konto
            End If
            MyMaskedTextBoxNazwaKonta.Text = oRow.nazwa_konta
            MyMaskedTextBoxKodPocztowy.Text = oRow.kod_pocztowy
            MyMaskedTextBoxAdres.Text = oRow.adres
            MyMaskedTextBoxMiejscowosc.Text = oRow.miejscowosc
            MyMaskedTextBoxNip.Text = oRow.nip
            MyMaskedTextBoxKonto.Text = oRow.konto_bankowe
         Else
            id_konto_kontrahent = 0
            MyMaskedTextBoxNazwaKonta.Text = ""
            MyMaskedTextBoxKodPocztowy.Text = ""
            MyMaskedTextBoxAdres.Text = ""
            MyMaskedTextBoxMiejscowosc.Text = ""
            MyMaskedTextBoxNip.Text = ""
            MyMaskedTextBoxKonto.Text = ""
         End If
         Message_Clear()
      Catch ex As Exception
         problemy = True
         Message_NotConnected()
         Exit Sub
      End Try
   End Sub

   ''' <summary>
   ''' Follows the same steps as the counterparty box, but only the cost account id is stored. It is
   ''' 0 unless exactly one account matches.
   ''' </summary>
   Private Sub MyStringBoxKoszty_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyStringBoxKonto_kosztow.Validating
      Try
         If Not MyStringBoxKonto_kosztow.Text.Trim = "" Then
            Message_Connecting()
            If SQL.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy, MyStringBoxKonto_kosztow.Text) = 0 Then
               Message_Clear()

               oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
               oFormKontaWykaz.Definuj_Filtr(MyStringBoxKonto_kosztow.Text.Trim)


               If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then

                  MyStringBoxKonto_kosztow.Text = oFormKontaWykaz.sWynik
               Else
                  e.Cancel = True
               End If

            End If
         End If
         Message_Connecting()
         Me.Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, MyStringBoxKonto_kosztow.Text)

         If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count = 1 Then
            Dim oRow As DataSetWspolne.fk_wspolne_kontaRow
            oRow = Me.DataSetWspolne.fk_wspolne_konta.Rows(0)

            If id_konto_kosztow <> oRow.id_konto Then
               id_konto_kosztow = oRow.id_konto
            End If
         Else
            id_konto_kosztow = 0
         End If
         Message_Clear()
      Catch ex As Exception
         problemy = True
         Message_NotConnected()
         Exit Sub
      End Try
   End Sub


   ''' <summary>
   ''' Follows the same steps for the employee account, whose id is required by Ksieguj only while
   ''' this box is visible.
   ''' </summary>
   Private Sub MyStringBoxPracownik_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyStringBoxKonto_pracownika.Validating
      Try
         If Not MyStringBoxKonto_pracownika.Text.Trim = "" Then
            Message_Connecting()
            If SQL.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy, MyStringBoxKonto_pracownika.Text) = 0 Then
               Message_Clear()

               oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
               oFormKontaWykaz.Definuj_Filtr(MyStringBoxKonto_pracownika.Text.Trim)


               If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then

                  MyStringBoxKonto_pracownika.Text = oFormKontaWykaz.sWynik
               Else
                  e.Cancel = True
               End If

            End If
         End If
         Message_Connecting()
         Me.Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, MyStringBoxKonto_pracownika.Text)

         If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count = 1 Then
            Dim oRow As DataSetWspolne.fk_wspolne_kontaRow
            oRow = Me.DataSetWspolne.fk_wspolne_konta.Rows(0)

            If id_konto_pracownika <> oRow.id_konto Then
               id_konto_pracownika = oRow.id_konto
            End If
         Else
            id_konto_pracownika = 0
         End If
         Message_Clear()
      Catch ex As Exception
         problemy = True
         Message_NotConnected()
         Exit Sub
      End Try
   End Sub

   ''' <summary>
   ''' Does the same as F12 in the VAT grid.
   ''' </summary>
   Private Sub MyButtonKsieguj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyButtonKsieguj.Click
      Ksieguj()
   End Sub

   ''' <summary>
   ''' When problemy is set, nothing is saved and nothing is asked. While id_dokument is still 0 the
   ''' document is unsaved, so closing is confirmed only when the post button is visible. Once
   ''' Ksieguj has saved, the window state, dates, place and operation are stored under the form's
   ''' Name.
   ''' </summary>
   Private Sub FormDekretowanieSzablon_01_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
      Dim oParametry As Ustawienie_formularza

      'Zapisywanie parametrów formularza
      If Not problemy Then
         If id_dokument = 0 Then
            If MyButtonKsieguj.Visible Then
               ' edytujemy - zapytaj
               If MessageBox_Pytanie("Zamknąć formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                  e.Cancel = True
               End If
            End If
         Else
            oParametry = New Ustawienie_formularza
            oParametry.pFormWindowState = Me.WindowState
            oParametry.data1 = DataDokumentuPicker.Value
            oParametry.data2 = DataDostWykPicker.Value
            oParametry.data3 = DataWplywuTb.Value
            oParametry.data4 = DataWystawieniaDokZakupowegoTb.Value
            oParametry.termin = MyDataTimePickerTermin.Value
            oParametry.id_miejsce = id_miejsce
            oParametry.id_operacja = id_operacja
            Stan.oUstawienia.Zapisz(Me.Name, oParametry)
         End If
      End If
      ' The companion oForm_kontrola is closed only when the close goes ahead, so a cancelled
      ' close keeps it open.
      If Not e.Cancel Then
         oForm_kontrola.myClose()
      End If
   End Sub

   ''' <summary>
   ''' Non-deleted VAT rows are packed, in table order, into six fixed slots. The checks then run in
   ''' order, and the first failure shows a message and stops. Only after all checks pass, and any
   ''' period question is answered Yes, is the document saved in one call.
   ''' </summary>
   Private Sub Ksieguj()
      Dim oRow_vat As DataSetDekretowanie.vatRow

      Dim bCzy_zapisac As Boolean = False
      Dim iLiczbaStawekVat As Integer = 0
      Dim id_stawka_vat_1, id_stawka_vat_2, id_stawka_vat_3, id_stawka_vat_4, id_stawka_vat_5, id_stawka_vat_6 As Integer
      Dim netto_1, netto_2, netto_3, netto_4, netto_5, netto_6 As Decimal
      Dim vat_1, vat_2, vat_3, vat_4, vat_5, vat_6 As Decimal
      Dim detaliczna_1, detaliczna_2, detaliczna_3, detaliczna_4, detaliczna_5, detaliczna_6 As Decimal
      Dim decWartosc As Decimal
      id_stawka_vat_1 = 0
      id_stawka_vat_2 = 0
      id_stawka_vat_3 = 0
      id_stawka_vat_4 = 0
      id_stawka_vat_5 = 0
      id_stawka_vat_6 = 0
      netto_1 = 0
      netto_2 = 0
      netto_3 = 0
      netto_4 = 0
      netto_5 = 0
      netto_6 = 0
      vat_1 = 0
      vat_2 = 0
      vat_3 = 0
      vat_4 = 0
      vat_5 = 0
      vat_6 = 0
      detaliczna_1 = 0
      detaliczna_2 = 0
      detaliczna_3 = 0
      detaliczna_4 = 0
      detaliczna_5 = 0
      detaliczna_6 = 0

      'Okreslenie liczby stawek vat
      For Each oRow_vat In Me.DataSetDekretowanie.vat
         ' Reading the fields of a deleted row throws, so deleted rows are skipped. A seventh or
         ' later row is counted but not stored, and the count check below rejects it.
         If oRow_vat.RowState <> DataRowState.Deleted Then
            iLiczbaStawekVat += 1
            If iLiczbaStawekVat = 1 Then
               id_stawka_vat_1 = oRow_vat.id_stawka_vat
               netto_1 = oRow_vat.netto
               vat_1 = oRow_vat.vat
               detaliczna_1 = oRow_vat.detaliczna

            ElseIf iLiczbaStawekVat = 2 Then
               id_stawka_vat_2 = oRow_vat.id_stawka_vat
               netto_2 = oRow_vat.netto
               vat_2 = oRow_vat.vat
               detaliczna_2 = oRow_vat.detaliczna

            ElseIf iLiczbaStawekVat = 3 Then
               id_stawka_vat_3 = oRow_vat.id_stawka_vat
               netto_3 = oRow_vat.netto
               vat_3 = oRow_vat.vat
               detaliczna_3 = oRow_vat.detaliczna

            ElseIf iLiczbaStawekVat = 4 Then
               id_stawka_vat_4 = oRow_vat.id_stawka_vat
               netto_4 = oRow_vat.netto
               vat_4 = oRow_vat.vat
               detaliczna_4 = oRow_vat.detaliczna

            ElseIf iLiczbaStawekVat = 5 Then
               id_stawka_vat_5 = oRow_vat.id_stawka_vat
               netto_5 = oRow_vat.netto
               vat_5 = oRow_vat.vat
               detaliczna_5 = oRow_vat.detaliczna

            ElseIf iLiczbaStawekVat = 6 Then
               id_stawka_vat_6 = oRow_vat.id_stawka_vat
               netto_6 = oRow_vat.netto
               vat_6 = oRow_vat.vat
               detaliczna_6 = oRow_vat.detaliczna

            End If
         End If
      Next

      'Kontrola czy dziennik okresu/miesiąca jest ustawiony
      If MyComboBoxDziennik.SelectedValue = 0 Then
         ' SelectedValue 0 is what MyButtonDalej_Click leaves when no journal name matched the
         ' template.
         Funkcje.MessageBox_Komunikat("Brak symbolu dziennika!")
         Exit Sub
      End If

      'Kontrola czy rejestr jest ustawiony
      If MyComboBoxRejestr.SelectedValue = 0 And MyComboBoxRejestr.Visible = True Then
         Funkcje.MessageBox_Komunikat("Brak symbolu rejestru !")
         Exit Sub
      End If

      'Kontrola czy okres dziennika jest ustawiony
      If MyComboBoxOkres.SelectedValue = 0 Then
         Funkcje.MessageBox_Komunikat("Brak miesiąca dziennika !")
         Exit Sub
      End If

      'Kontrola czy okres rejestru jest ustawiony
      If MyComboBoxOkresRejestru.SelectedValue = 0 Then
         Funkcje.MessageBox_Komunikat("Brak miesiąca rejestru!")
         Exit Sub
      End If


      'Kontrola czy konto kontrahenta jest ustawione
      If id_konto_kontrahent = 0 Then
         Funkcje.MessageBox_Komunikat("Brak konta kontrahenta !")
         Exit Sub
      End If

      'Kontrola czy jest ustawiona forma platnosci
      If MyComboBoxSposob_platnosci.Text = "" And MyComboBoxSposob_platnosci.Visible Then
         Funkcje.MessageBox_Komunikat("Brak sposobu płatności !")
         Exit Sub
      End If

      'Kontrola czy konto kosztow jest ustawione
      If id_konto_kosztow = 0 And MyStringBoxKonto_kosztow.Visible Then
         ' The cost and employee accounts are required only when the template made their boxes
         ' visible.
         Funkcje.MessageBox_Komunikat("Brak konta kosztów !")
         Exit Sub
      End If

      'Kontrola czy konto pracownika jest ustawiony
      If id_konto_pracownika = 0 And MyStringBoxKonto_pracownika.Visible Then
         Funkcje.MessageBox_Komunikat("Brak konta pracownika !")
         Exit Sub
      End If

      'Kontrola czy jest przynajmniej jedna stawka vat
      If iLiczbaStawekVat < 1 Then
         Funkcje.MessageBox_Komunikat("Brak kwot wg stawek VAT !")
         Exit Sub
      End If

      'Kontrola czy nie jest ukasychowana nadmierna liczba stawek vat
      If iLiczbaStawekVat > 6 Then
         Funkcje.MessageBox_Komunikat("Wprowadzono zbyt dużą liczbę stawek VAT !")
         Exit Sub
      End If

      'Kontrola czy jest ustawiona kwota
      If netto_1 = 0 And netto_2 = 0 And netto_3 = 0 And netto_4 = 0 And netto_5 = 0 And netto_6 = 0 Then
         ' Unused slots stay 0, so the document passes as long as any one row has a net amount.
         ' For example, rows with net 0 and net 50 are accepted.
         Funkcje.MessageBox_Komunikat("Brak kwoty netto !")
         Exit Sub
      End If

      'Kontrola czy okresy sa zgodne
      If Not id_okres = id_okres_rejestru And MyComboBoxOkresRejestru.Visible Then
         ' The question about a different period is asked only when the register month combo is
         ' visible. Otherwise saving goes ahead at once.
         bCzy_zapisac = (Funkcje.MessageBox_Pytanie("Zapis w rejestrze VAT zapisany zostanie w innym miesiącu niż dokument księgowy. Kontynuować?") = Windows.Forms.DialogResult.Yes)
      Else
         bCzy_zapisac = True

      End If

      'Jesli mamy komplet danych to zapisz
      If bCzy_zapisac Then
         decWartosc = 0
         ' An empty field sends 0. Text that cannot be parsed in the current culture stops the
         ' save with a message.
         If Not Decimal.TryParse(WartoscDokTb.Text, decWartosc) AndAlso WartoscDokTb.Text.Trim <> "" Then
            Funkcje.MessageBox_Komunikat("Nieprawidłowa wartość dokumentu !")
            Exit Sub
         End If
         ' Every header field and all 24 VAT arguments go to a single save. Unused slots are sent
         ' as rate id 0 with zero amounts, and the returned value becomes id_dokument.
         id_dokument = Me.Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.fk_dekretowanie_zapisz_szablon_01(id_miejsce, id_operacja, id_okres_bilansowy, id_okres, id_okres_rejestru, MyComboBoxDziennik.SelectedValue, MyComboBoxRejestr.SelectedValue, MyStringBoxKontrahent.Text, MyStringBoxNumer_faktury.Text, MyStringBoxDotyczy_faktury.Text, MyStringBoxUwagi.Text, DokumentTB.Text, DataDokumentuPicker.Value, DataDostWykPicker.Value, DataWplywuTb.Value, MyDataKsiegPicker.Value, MyDataTimePickerTermin.Value, MyComboBoxSposob_platnosci.Text, MyStringBoxKonto_kosztow.Text, MyStringBoxKonto_pracownika.Text, decWartosc, id_stawka_vat_1, netto_1, vat_1, detaliczna_1, id_stawka_vat_2, netto_2, vat_2, detaliczna_2, id_stawka_vat_3, netto_3, vat_3, detaliczna_3, id_stawka_vat_4, netto_4, vat_4, detaliczna_4, id_stawka_vat_5, netto_5, vat_5, detaliczna_5, id_stawka_vat_6, netto_6, vat_6, detaliczna_6)
         If id_dokument = 0 Then
            ' A return of 0 keeps the form open with id_dokument still 0, so closing it will still
            ' ask about unsaved data.
            Funkcje.MessageBox_Komunikat("Wystapił problem z zapisaniem dokumentu")
         Else
            ' Stores the text of NumerKsefTb against the newly saved document id.
            Stan.oBazaDanych.UpdateKsefNumber(id_dokument, NumerKsefTb.Text)

            'Wyszukanie duplikatów i wyświetlenie wyników
            Dim oRowWiersz As DataSetWspolne.fk_wspolne_kontrola_duplikatowRow
            Dim sKomunikat As String = ""
            ' Possible duplicates are loaded for the period and the new document. Each returned
            ' row adds one line to the message, and the date is cut to the first ten characters of
            ' its current-culture text.
            Fk_wspolne_kontrola_duplikatowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_kontrola_duplikatow, id_okres_bilansowy, id_okres, id_dokument)
            For Each oRowWiersz In Me.DataSetWspolne.fk_wspolne_kontrola_duplikatow
               sKomunikat = sKomunikat & "dla " & oRowWiersz.konto & " dokument " & oRowWiersz.dokument & " z dnia " & oRowWiersz.data_dokumentu.ToString.Substring(0, 10) & " na kwotę " & oRowWiersz.kwota.ToString & vbNewLine
            Next

            If sKomunikat <> "" Then
               sKomunikat = "W dziennikach są już zaksięgowane podobne faktury o numerach:" & vbNewLine & sKomunikat
               Funkcje.MessageBox_Komunikat(sKomunikat)
            End If

            ' Closing now goes through FormClosing with a nonzero id_dokument, so the form
            ' settings are saved without a question.
            Me.Close()
         End If
      End If
   End Sub
End Class
