' Fills the open accounting document's header from a KSeF invoice and handles the header fields
' and the posting grid (dekrety) of the edit form. The KSeF path is GetFromKsef, then
' GetKsefXDocument with ImportKsef through a late-bound COM object, then loadKsefFile. GetFromKsef
' keeps the parsed invoice in KsefDoc, and loadKsefFile reads it from there before saving through
' Zapisz_naglowek. The grid handlers write each posting with table-adapter calls, then mark the
' row accepted and call ObliczSumy, which totals only accepted rows. The focus, key and validating
' handlers steer input and block a save while a required combo is empty.
Imports System.Windows.Forms
Imports System.Drawing
Imports VelveZo.CustomValidations
Imports System.Xml.Linq
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Partial Public Class FormDokumentyEdycja
    Inherits System.Windows.Forms.Form

#Region "Kontrolki"

#End Region

#Region "Zmienne modułowe"

#End Region

#Region "Events and delegates"

    'event przekazujący informacje o zmianach nagłówka

#End Region

#Region "Ksef"

    ''' <summary>
    ''' Runs for the grid's current cell. It acts only when that cell is a debit or credit account
    ''' column holding a string, and it looks up the contractor's NIP from that account name. nrKsef
    ''' starts as Nothing and is filled through ByRef only when an invoice is imported; loadKsefFile
    ''' then runs with that number.
    ''' </summary>
    Private Sub GetFromKsef()
        'uzupełnia numer ksef na podstawie nazwy konta

        Dim nKolumna As Integer = DekretyMyDataGridView.CurrentCell.ColumnIndex
        Dim nrKsef As String = Nothing

        If DekretyMyDataGridView.CurrentCell.ColumnIndex < 0 Then Exit Sub


        'sprawdzenie czy aktualna cell to cell z kontem wn lub ma
        Dim oDataGridViewColumn As DataGridViewTextBoxColumn = DekretyMyDataGridView.Columns(nKolumna)
        ' Any other column leaves the header unchanged.
        If oDataGridViewColumn.Name <> "DataGridViewTextBoxColumn_konto_ma" AndAlso oDataGridViewColumn.Name <> "DataGridViewTextBoxColumn_konto_wn" Then Exit Sub

        'sprawdzenie czy value cell jest stringiem
        If Not TypeOf DekretyMyDataGridView.CurrentCell.Value Is String Then Exit Sub

        'pobranie wartości cella
        Dim name As String = CType(DekretyMyDataGridView.CurrentCell.Value, String)
        ' The account name goes to the database lookup exactly as it appears in the cell, and the
        ' result may still contain separators that GetKsefXDocument strips.
        Dim nip As String = Stan.oBazaDanych.GetNipByKontoName(name)

        'pobranie pliku ksef
        KsefDoc = GetKsefXDocument(nip, nrKsef)
        ' KsefDoc is shared state: loadKsefFile reads it rather than taking it as a parameter, so
        ' it must be set before that call.
        If KsefDoc IsNot Nothing Then
            'wypełnienie danych na podstawie nrksef 
            loadKsefFile(nrKsef)
        End If
    End Sub
    ''' <summary>
    ''' Returns Nothing when ImportKsef gives no XML, and otherwise returns the parsed converted
    ''' invoice. Any error is rethrown to the caller after the Finally block shuts the COM object
    ''' down.
    ''' </summary>
    Public Function GetKsefXDocument(ByVal nip As String, ByRef nrKsef As String) As XDocument
        Dim oKsef As Object, ksefBaza, ksefDni As String, xdoc As XDocument

        'NIP nie powinien zawierać separatorów, które mogą być w polu Nazwa Kontrahenta
        Dim rx As Regex = New Regex("[^\d]+")
        ' Removes every run of non-digits, so "PL 123-456-78-90" becomes "1234567890".
        nip = rx.Replace(nip, "")

        'inicjalizacja obiektu ksef
        ksefBaza = Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("KSeF Baza")
        ' The day count arrives as a string; CType to Integer below throws if the configuration
        ' value is not numeric.
        ksefDni = Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("KSeF Dni")
        ' Late binding: the members called on oKsef are resolved at run time, so a wrong member
        ' name fails only when the call runs.
        oKsef = CreateObject("ksef.ksef")

        'odczyt xml o wybranym numerze Ksef
        Try
            Call oKsef.oleInit(ksefBaza)
            Dim xml As String
            xml = ImportKsef(nip, oKsef, CType(ksefDni, Integer), nrKsef)

            ' The COM object is still shut down by the Finally block on this early return.
            If xml Is Nothing Then Return Nothing

            Dim lista_stawek As List(Of StawkaVat) = Stan.oBazaDanych.GetStawkiVat()
            Dim dict As ILookup(Of String, StawkaVat) = lista_stawek.ToLookup(Function(f) f.Opis)

            Using stringReader As New System.IO.StringReader(xml)
                xdoc = XDocument.Load(stringReader)
                Return xdoc
            End Using

        Catch ex As Exception
            ' A bare Throw keeps the original stack trace.
            Throw
        Finally
            ' byebye and the release run on success, on the early return and on error, so the COM
            ' object never outlives this call.
            oKsef.byebye()
            ReleaseObject(oKsef)
            oKsef = Nothing
        End Try

    End Function
    ''' <summary>
    ''' Backed by _KsefDoc. GetFromKsef assigns it, and loadKsefFile reads every header value from
    ''' it.
    ''' </summary>
    Property KsefDoc As XDocument
        Set(value As XDocument)
            _KsefDoc = value
        End Set
        Get
            Return _KsefDoc
        End Get
    End Property
    ''' <summary>
    ''' Takes the header row behind DokumentyBindingSource.Current and fills it from KsefDoc, using
    ''' the first element of each given name anywhere in the document. When an element is missing
    ''' its value is Nothing, so the Parse call that uses it throws.
    ''' </summary>
    Private Sub loadKsefFile(ByVal nrKsef As String)
        Dim dok As DataSetDokumentyEdycja.dokumentyRow = CType(CType(DokumentyBindingSource.Current, DataRowView).Row, DataSetDokumentyEdycja.dokumentyRow)

        Dim dataDok As String = (From ele In KsefDoc.Root.Descendants("DataDokumentu")).FirstOrDefault()?.Value
        ' DateTime.Parse and Decimal.Parse below follow the current culture's formats.
        dok.data_dokumentu = DateTime.Parse(dataDok)

        Dim terminPlatnosci As String = (From ele In KsefDoc.Root.Descendants("TerminPlatnosci")).FirstOrDefault()?.Value
        Dim terminDost As String = (From ele In KsefDoc.Root.Descendants("DataDokumentuDostawy")).FirstOrDefault()?.Value
        Dim terminOper As String = (From ele In KsefDoc.Root.Descendants("DataZakupu")).FirstOrDefault()?.Value
        ' Without TerminPlatnosci the due date falls back to the delivery date,
        ' DataDokumentuDostawy.
        If terminPlatnosci Is Nothing Then
            dok.termin_platnosci = DateTime.Parse(terminDost)
        Else
            dok.termin_platnosci = DateTime.Parse(terminPlatnosci)
        End If

        Dim sposobZaplaty As String = (From ele In KsefDoc.Root.Descendants("Platnosc")).FirstOrDefault()?.Value
        Dim przelew As DataRowView = Nothing
        Dim przelewId As Integer
        ' The loop stops at the first method whose text equals the invoice's Platnosc. Every
        ' non-matching item before that selects the latest "przelew" item seen so far. For
        ' example, with items gotówka, przelew, karta and Platnosc "karta", the third item ends
        ' the loop with karta. With Platnosc "czek" nothing matches, and the last non-matching
        ' item selects przelew.
        For Each dvr As DataRowView In Id_sposob_zaplatyComboBox.Items
            Dim dr As DataSetWspolne.fk_wspolne_sposoby_zaplatyRow = CType(dvr.Row, DataSetWspolne.fk_wspolne_sposoby_zaplatyRow)
            If dr.sposob_zaplaty = "przelew" Then
                przelew = dvr
                przelewId = dr.id_sposob_zaplaty
            End If
            If dr.sposob_zaplaty = sposobZaplaty Then
                Id_sposob_zaplatyComboBox.SelectedItem = dvr
                dok.id_sposob_zaplaty = dr.id_sposob_zaplaty
                Exit For
            Else
                Id_sposob_zaplatyComboBox.SelectedItem = przelew
                dok.id_sposob_zaplaty = przelewId
            End If
        Next

        ' The KSeF number comes from ImportKsef through GetFromKsef, not from the XML.
        dok.numer_ksef = nrKsef
        Dim kwota As String = (From ele In KsefDoc.Root.Descendants("DoZaplaty")).FirstOrDefault()?.Value
        dok.wartosc_dokumentu = Decimal.Parse(kwota)

        dok.data_operacji = DateTime.Parse(terminOper)

        ' Mono's bindings miss the changed row (.NET's show it): the header's boxes are given it,
        ' before Zapisz_naglowek validates them and so writes them back into the row.
        DokumentyBindingSource.ResetBindings(False)
        ' The header row is written to the database here through Zapisz_naglowek, which validates
        ' it, sets the document id and raises ZmienionoNaglowek for these values.
        Zapisz_naglowek()

        ' Runs after the header save, so the document number goes into the current grid row's
        ' description only once the header is stored. This step needs a current row in the grid.
        Dim nrDok As String = (From ele In KsefDoc.Root.Descendants("NumerDokumentu")).FirstOrDefault()?.Value
        Me.DekretyMyDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn_tresc").Value = nrDok
    End Sub
    ''' <summary>
    ''' Returns the converted invoice XML and sets nrKsefStr only when the list call yields a single
    ''' string and odbierzWczytaj answers "1". In every other case it returns Nothing and leaves
    ''' nrKsefStr untouched.
    ''' </summary>
    Private Function ImportKsef(ByVal nip As String, ByVal oKsef As Object, ByVal ksefDni As Integer, ByRef nrKsefStr As String) As String
        Dim numer As String
        Dim wynik As String

        'pobranie listy id_ksef (numerów) faktur dla wskazanej daty odebrania
        numer = TryCast(oKsef.odbierzLista(nip, ksefDni, Nothing), String)

        'jeśli lista to jeden numer
        If numer IsNot Nothing Then

            'wczytanie wskazanej faktury do pamięci
            If oKsef.odbierzWczytaj(numer) = "1" Then

                'oznaczenie pobranych faktur
                Dim dziennik As String = CType(CType(Id_dziennikComboBox.SelectedItem, DataRowView).Row, DataSetWspolne.fk_wspolne_dziennikiRow).dziennik.Trim
                ' The invoice is marked with the trimmed name of the journal selected in
                ' Id_dziennikComboBox, so a journal must be selected before importing.
                oKsef.odbierzOznaczMiejsce(numer, dziennik)

                'odczytanie danych faktury w formacie xml i skonwertowanie
                Dim xml As String = oKsef.OFAKTURA.oXmlFaktura.GetXml
                ' The raw invoice XML is passed with its KSeF number to a database-side
                ' conversion, and the result is what GetKsefXDocument parses.
                wynik = Stan.oBazaDanych.KSeF_konwertuj_fakture(xml, numer)
                nrKsefStr = numer
                Return wynik
            End If

        End If
        Return Nothing

    End Function
    ''' <summary>
    ''' Releases the COM reference and forces a collection. Setting obj to Nothing affects only this
    ''' ByVal parameter, which is why GetKsefXDocument clears its own variable afterwards.
    ''' </summary>
    Private Sub ReleaseObject(obj As Object)
        Try
            Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Runs whether or not the release threw.
            GC.Collect()
        End Try
    End Sub

#End Region

#Region "Event Handlers"

#Region "Grid Events"

    ''' <summary>
    ''' Asks before a grid row is deleted. The default button is No (Button2), and any answer other
    ''' than Yes cancels the delete, so Grid_DeleteRowHandler is not reached.
    ''' </summary>
    Private Sub Grid_AcceptDeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles DekretyMyDataGridView.myAcceptDeleteRow
        Try

            If MessageBox.Show("Skasować bieżącą pozycje?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then e.Cancel = True

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Saves one posting through a procedure that returns the stored row. That row is copied back,
    ''' and the edited row is then accepted so that ObliczSumy counts it.
    ''' </summary>
    Private Sub Grid_SaveRowHandler(sender As Object, e As SaveRowEventArgs) Handles DekretyMyDataGridView.mySaveRow
        Dim oDataRow As DataRow

        Try

            Dim oDataRow_result As DataRow

            'ustawienie wierszy
            oDataRow = e.oDataRow 'bieżący edytowany wiersz

            Try
                ' DBNull values for the entry ids, accounts and currency are turned into Nothing
                ' so that the procedure receives nulls. The first row of the returned table
                ' carries the ids the database assigned.
                oDataRow_result = DekretyTableAdapter.UpdateAndGetDataProcedure_zapisz_dekret(oDataRow.Item("id_dekret"), _
                                                                            IIf(oDataRow.Item("id_dekret_wn") Is DBNull.Value, Nothing, oDataRow.Item("id_dekret_wn")), _
                                                                            IIf(oDataRow.Item("id_dekret_ma") Is DBNull.Value, Nothing, oDataRow.Item("id_dekret_ma")), _
                                                                            oDataRow.Item("id_dokument"), _
                                                                            oDataRow.Item("numer_pozycji"), _
                                                                            IIf(oDataRow.Item("konto_wn").GetType().ToString = "System.DBNull", Nothing, oDataRow.Item("konto_wn")), _
                                                                            IIf(oDataRow.Item("konto_ma").GetType().ToString = "System.DBNull", Nothing, oDataRow.Item("konto_ma")), _
                                                                            oDataRow.Item("kwota"), _
                                                                            Trim(oDataRow.Item("kierunek")), _
                                                                            Trim(oDataRow.Item("tresc")), _
                                                                            Trim(oDataRow.Item("uwagi")), _
                                                                            oDataRow.Item("kwota_waluty"), _
                                                                            IIf(oDataRow.Item("id_waluta") Is DBNull.Value, Nothing, oDataRow.Item("id_waluta")), _
                                                                            oDataRow.Item("kurs")) _
                                                                    .Rows(0)

                'wpisanie id_dekret z bazy danych do DataGridView
                oDataRow("id_dekret_wn") = oDataRow_result("id_dekret_wn")
                ' Writing back both ids lets later saves and deletes of this row address the same
                ' debit and credit records.
                oDataRow("id_dekret_ma") = oDataRow_result("id_dekret_ma")

                ' Sets the row to Unchanged. ObliczSumy ignores rows in any other state, so a
                ' failed save leaves its amount out of the totals.
                oDataRow.AcceptChanges()

            Catch oException As Exception
                ' Cancelling keeps the row in its edited state, and RowError shows the likely
                ' causes on the row itself.
                e.Cancel = True
                e.oDataRow.RowError = "Nie można zapisać dekretu w bazie danych! " & vbCrLf & "Prawdopodobne przyczyny:" & vbCrLf & _
                    "- transakcja została rozliczona w rozrachunkach," & vbCrLf & _
                    "- transakcja została została przekazana do bilansu otwarcia następnego roku," & vbCrLf & _
                    "- do transakcji został utworzony przelew," & vbCrLf & _
                    "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                    "- wystąpił problem z dostępem do bazy danych."
                Stan.oMdiForm.WyswietlKomunikat(oException.Message)
            End Try

            ' Totals are recomputed whether the save succeeded or not.
            ObliczSumy()

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the debit and credit records by the ids in the row's pre-edit copy. Those are the
    ''' ids stored in the database even if the user has since changed the visible row.
    ''' </summary>
    Private Sub Grid_DeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles DekretyMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow
        Dim oDataRow_copy As DataRow

        Try

            oDataRow = e.oDataRow 'bieżący edytowany wiersz
            oDataRow_copy = e.oDataRowCopy 'kopia wiersza przed edycją

            Try
                DekretyTableAdapter.DeleteBy_id_dekrety(IIf(oDataRow_copy("id_dekret_wn") Is DBNull.Value, Nothing, oDataRow_copy("id_dekret_wn")), _
                                                            IIf(oDataRow_copy("id_dekret_ma") Is DBNull.Value, Nothing, oDataRow_copy("id_dekret_ma")))
                ' After the database delete succeeds, this call commits the row's change in the
                ' data table.
                oDataRow.AcceptChanges()

            Catch ex As Exception
                e.Cancel = True
                e.oDataRow.RowError = "Nie można skasować dekretu w bazie danych! " & vbCrLf & "Prawdopodobne przyczyny:" & vbCrLf & _
                    "- transakcja została rozliczona w rozrachunkach," & vbCrLf & _
                    "- transakcja została przekazana do bilansu otwarcia następnego roku," & vbCrLf & _
                    "- do transakcji został utworzony przelew," & vbCrLf & _
                    "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                    "- wystąpił problem z dostępem do bazy danych."
            End Try

            ' Recomputed after success or failure, so the totals reflect the rows that are
            ' accepted.
            ObliczSumy()

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

#End Region

#Region "Focus Events"

    ''' <summary>
    ''' Stores the control's previous colour in pom_kolor for Control_Focus_Leave. In entry mode, an
    ''' empty document number with a journal selected is prefilled with the next number for that
    ''' period and journal.
    ''' </summary>
    Private Sub Control_Focus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Data_dokumentuDateTimePicker.Enter, Id_dziennikComboBox.Enter, Termin_platnosciDateTimePicker.Enter, _
        Id_sposob_zaplatyComboBox.Enter, Numer_dokumentuMaskedTextBox.Enter, WartoscDokumentuTb.Enter

        Try
            pom_kolor = Funkcje.Focus_Enter_Color(sender)

            If oTryb = Tryb.Wprowadzanie Then
                If sender Is Numer_dokumentuMaskedTextBox Then
                    If String.IsNullOrEmpty(Numer_dokumentuMaskedTextBox.Text) AndAlso Id_dziennikComboBox.SelectedItem IsNot Nothing Then
                        Dim ostatni_numer As Object = Stan.oBazaDanych.PodajOstatniNumerDokumentu(id_okres, CInt(Val(Id_dziennikComboBox.SelectedValue)))
                        If ostatni_numer IsNot DBNull.Value Then
                            ' The last number plus one, so 41 gives "42". DBNull, meaning no
                            ' document yet in that period and journal, gives 1.
                            Numer_dokumentuMaskedTextBox.Text = (ostatni_numer + 1).ToString
                        Else
                            Numer_dokumentuMaskedTextBox.Text = 1
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Restores the colour saved in pom_kolor by the most recent Control_Focus_Enter.
    ''' </summary>
    Private Sub Control_Focus_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles DataKsiegowaniaTb.Leave, Data_dokumentuDateTimePicker.Leave, dataDostTb.Leave, Id_dziennikComboBox.Leave, RodzajDokumentuCombo.Leave, Termin_platnosciDateTimePicker.Leave, _
        Id_sposob_zaplatyComboBox.Leave, Numer_dokumentuMaskedTextBox.Leave, WartoscDokumentuTb.Leave
        Try
            Funkcje.Focus_Leave_Color(sender, pom_kolor)

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

#End Region

#Region "KeyDown Events"

    ''' <summary>
    ''' Arrow keys and Enter move between header fields in tab order without wrapping, so Down or
    ''' Enter on the last field stays put. Escape returns to the grid when modifying a document and
    ''' closes the form otherwise.
    ''' </summary>
    Private Sub Control_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
    Numer_dokumentuMaskedTextBox.KeyDown, Id_dziennikComboBox.KeyDown, DokumentMyStringBox.KeyDown, _
    dataDostTb.KeyDown, DataKsiegowaniaTb.KeyDown, Data_dokumentuDateTimePicker.KeyDown, _
    Id_sposob_zaplatyComboBox.KeyDown, RodzajDokumentuCombo.KeyDown, WartoscDokumentuTb.KeyDown, _
    Termin_platnosciDateTimePicker.KeyDown
        Try
            If e.KeyCode = Keys.Up Then 'wciśnięto strzałkę w górę
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, False, True, True, False) 'przejście do poprzedniego kontrolera
            ElseIf e.KeyCode = Keys.Down Then 'wciśnięto strzałkę w dół
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, False) 'przejście do następnego kontrolera
            ElseIf e.KeyCode = Keys.Enter Then 'wciśnięto klawisz Enter
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, False) 'przejście do następnego kontrolera
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True
                If oTryb = Tryb.Modyfikacja Then
                    Me.DekretyMyDataGridView.Select()
                Else
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

#End Region

#Region "Validating Events"

    'dziennik nie może być pusty
    Private Sub Id_dziennikComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Id_dziennikComboBox.Validating
        Try
            If Me.Id_dziennikComboBox.SelectedItem Is Nothing Then
                e.Cancel = True
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadź prawidłowy symbol dziennika !")
            End If

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling keeps focus on the combo, and it also makes ValidateChildren in Zapisz_naglowek
    ''' fail, so the header is not saved.
    ''' </summary>
    Private Sub Id_sposob_zaplatyComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Id_sposob_zaplatyComboBox.Validating
        Try
            If Me.Id_sposob_zaplatyComboBox.SelectedItem Is Nothing Then
                e.Cancel = True
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadź prawidłowy sposób zapłaty lub pozostaw pole puste!")
            End If

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub

#End Region

#End Region

#Region "Methods"

    ''' <summary>
    ''' Validates all child controls, commits the binding edit and writes the header row only when
    ''' it is Added or Modified. After a write it raises ZmienionoNaglowek with the stored values.
    ''' An Unchanged row returns True without a write or the event.
    ''' </summary>
    Private Function Zapisz_naglowek() As Boolean
        Dim oException As Exception
        Dim oZmienionoNaglowekEventArgs As ZmienionoNaglowekEventArgs

        Try

            If Me.ValidateChildren() Then
                ' EndEdit copies the controls' values into the bound row; without it RowState
                ' would not show the latest edits.
                DokumentyBindingSource.EndEdit()

                Dim oDataRow As DataRow = CType(Me.DokumentyBindingSource.Current, DataRowView).Row

                ' The mode reported in the event is read from RowState before Update, because
                ' Update leaves the row Unchanged.
                If oDataRow.RowState = DataRowState.Modified Or oDataRow.RowState = DataRowState.Added Then

                    oZmienionoNaglowekEventArgs = New ZmienionoNaglowekEventArgs
                    If oDataRow.RowState = DataRowState.Modified Then
                        oZmienionoNaglowekEventArgs.tryb = Tryb.Modyfikacja
                    Else
                        oZmienionoNaglowekEventArgs.tryb = Tryb.Wprowadzanie
                    End If

                    'próba zapisania danych w bazie
                    Try
                        DokumentyTableAdapter.Update(oDataRow)
                    Catch oException
                        Stan.oMdiForm.WyswietlKomunikat(oException.Message)
                        Return False
                    End Try

                    'użycie id_dokumentu nowego rekordu
                    Ustaw_id_dokument()

                    ' The event values are read after Ustaw_id_dokument, so a newly added document
                    ' reports its database id rather than a temporary one.
                    With oZmienionoNaglowekEventArgs
                        .id_dokument = CType(oDataRow("id_dokument"), Integer)
                        .id_dziennik = CType(oDataRow("id_dziennik"), Integer)
                        .id_okres = id_okres
                        .numer_dokumentu = CType(oDataRow("numer_dokumentu"), Integer)
                        .data_dokumentu = CType(oDataRow("data_dokumentu"), Date)
                        .termin_platnosci = If(IsDBNull(oDataRow("termin_platnosci")), Nothing, oDataRow("termin_platnosci"))
                        .dokument = CType(oDataRow("dokument"), String)
                    End With

                    RaiseEvent ZmienionoNaglowek(Me, oZmienionoNaglowekEventArgs)

                    Return True
                ElseIf oDataRow.RowState = DataRowState.Unchanged Then
                    Return True
                Else
                    ' Deleted or Detached rows are not saved and are reported as unhandled.
                    Stan.oMdiForm.WyswietlKomunikat("Nie obsłużony stan: " & oDataRow.RowState.ToString)
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            ' The function then ends without a Return, so the caller receives False.
            Me.Close()
        End Try
    End Function

    ''' <summary>
    ''' Sums kwota for each side over rows that are Unchanged with a non-blank account on that side,
    ''' and shows the debit total, credit total and balance. A row with both accounts counts on both
    ''' sides. Example: a row with debit account "201" and 100, and a row with credit account "700"
    ''' and 80, give 100, 80 and a balance of 20.
    ''' </summary>
    Private Function ObliczSumy() As Decimal

        Try
            Dim dt As DataSetDokumentyEdycja.dekretyDataTable
            Dim dr As DataSetDokumentyEdycja.dekretyRow
            Dim wn, ma As Decimal

            wn = 0
            ma = 0

            dt = Me.DataSetDokumentyEdycja.dekrety

            For Each dr In dt.Rows
                If dr.RowState = DataRowState.Unchanged Then

                    If Not dr("konto_wn") Is DBNull.Value Then
                        If Not dr("konto_wn").trim = "" Then wn += dr("kwota")
                    End If

                    If Not dr("konto_ma") Is DBNull.Value Then
                        If Not dr("konto_ma").trim = "" Then ma += dr("kwota")
                    End If

                End If
            Next

            ' A zero total is shown as an empty box instead of "0".
            If Not wn = 0 Then
                SumyGroupBox.Controls("ObrotyWnTextBox").Text = CType(wn, String)
            Else
                SumyGroupBox.Controls("ObrotyWnTextBox").Text = ""
            End If

            If Not ma = 0 Then
                SumyGroupBox.Controls("ObrotyMaTextBox").Text = CType(ma, String)
            Else
                SumyGroupBox.Controls("ObrotyMaTextBox").Text = ""
            End If

            If Not wn - ma = 0 Then
                SumyGroupBox.Controls("SaldoTextBox").Text = CType(wn - ma, String)
            Else
                SumyGroupBox.Controls("SaldoTextBox").Text = ""
            End If

            ' The balance is returned as debit minus credit. After an exception the Decimal
            ' default of 0 is returned.
            Return wn - ma

        Catch ex As Exception
            par_problemy = True
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()

        End Try

    End Function

#End Region

End Class
