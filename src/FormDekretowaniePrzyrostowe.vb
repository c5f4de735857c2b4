' Builds, previews and writes an incremental accounting decree for a chosen decree definition,
' month and journal. Load reads the user's permissions, the decree definitions and the open
' periods, then selects the month passed to the constructor and sets the date pickers to that
' month. The prepare button fills a buffer for the chosen dates, shows the posting report and
' validates references, the journal and missing account symbols. If validation passes, it fills
' the add, modify and delete lists. The save button, enabled only after a successful preparation
' with new or changed documents, calls the save routine with the stored decree date, month and
' journal.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient

Public Class FormDekretowaniePrzyrostowe
    ''' <summary>
    ''' Form key passed with the user ID to read this form's permissions in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "DEKRETOWANIE_PRZYROSTOWE"
    Private uprawnienia As Funkcje.Uprawnienia   'uprawnienia użytkownika dla formularza

    ''' <summary>
    ''' Balance period received from the caller; it limits the months, journals and missing-account
    ''' queries.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Taken from the first buffer row during preparation and reused by the later queries and by
    ''' the save call, so saving only makes sense after a preparation.
    ''' </summary>
    Private data_wykonania_dekretu As Date
    ''' <summary>
    ''' Both flags are reset at the start of each preparation; UstawButtonZapisz needs both true
    ''' before saving is allowed.
    ''' </summary>
    Private referencje_ok As Boolean = False
    Private nowe_dokumenty As Boolean = False
    ''' <summary>
    ''' Public so the filter dialog opened from the report drillthrough can work with the owner
    ''' form; when both hold the sentinel value, the posting report shows the whole selected range
    ''' with no warning text.
    ''' </summary>
    Public filtr_od As Date = New Date(1900, 1, 1)
    Public filtr_do As Date = New Date(1900, 1, 1)

    ''' <summary>
    ''' Only stores the period IDs and wires the data access; all data is read later in Load.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()
        'poniższe ustawienia włączają zdarzenia Click oraz DoubleClick i umożliwiają użycie ich w PropertyGrid
        Me.SetStyle(System.Windows.Forms.ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.StandardClick, True)
        'przesłanie parametrów
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        'ustawienie połączenia do bazy danych lub pliku
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_dekretowanie_wykaz_dekretowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_dziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_dekretowanie_buforTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        'ustawienie timeout's
        Fk_dekretowanie_buforTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
    End Sub

    Private Sub FormDekretowanie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Periods must be loaded before the month combo is set below; otherwise UstawDate finds no
        ' row and falls back to the sentinel dates.
        Laduj_dane()
        Zeruj_formularz()

        ' With no decree definitions loaded, preparing is impossible, so the button stays
        ' disabled.
        If DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_wykaz_dekretow.Rows.Count = 0 Then
            myButtonPrzygotuj_dekret.Enabled = False
        End If

        'skopiowanie parametrów do formularza
        myComboBoxMiesiac.SelectedValue = id_okres
        ' Sets the date range explicitly from the selected period, because the month combo's
        ' change handler may not fire for this first assignment.
        UstawDate(CInt(myComboBoxMiesiac.SelectedValue))
    End Sub

    Private Sub Laduj_dane()
        ' Any read failure is reported through Message_NotConnected and not rethrown, so the form
        ' still opens with empty lists and default permissions.
        Try
            Funkcje.Message_Connecting()
            'odczyt uprawnień użytkownika do formularza
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))
            'odczyt danych
            Fk_dekretowanie_wykaz_dekretowTableAdapter.FillBy__dekrety_przyrostowe(DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_wykaz_dekretow)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Funkcje.Message_Clear()
        Catch ex As Exception
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears every result so nothing from an earlier preparation can be saved after the user
    ''' changes the decree or month. Tab titles also act as markers: the save handler treats a
    ''' non-empty modified-documents title as a sign that such documents exist.
    ''' </summary>
    Private Sub Zeruj_formularz()
        'czyszczenie raportu
        ReportViewerPolecenieKsiegowania.Clear()
        ReportViewerBrakujaceKonta.Clear()

        ReportViewerDekretyDoDodania.Clear()
        ReportViewerDekretyDoZmodyfikowania.Clear()
        ReportViewerDekretyDoSkasowania.Clear()

        'zerowanie tytułów zakładek
        TabPageBrakujaceKonta.Text = ""
        TabPageDekretyDoDodania.Text = ""
        TabPageDekretyDoZmodyfikowania.Text = ""
        TabPageDekretyDoSkasowania.Text = ""


        'odznaczenie dziennika
        myComboBoxDziennik.SelectedValue = 0

        'zablokowanie przycisku zapisu dekretu do dziennika
        myButtonZapisz_dekret.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs the whole preparation. It loads the buffer, resets and shows the main report, and then,
    ''' only if the buffer has rows, checks references, account symbols and the journal before
    ''' listing the documents to add, modify and delete. Any exception ends the run with an error
    ''' box, leaving whatever was already filled in place.
    ''' </summary>
    Private Sub ButtonPrzygotuj_dekret_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj_dekret.Click
        Dim pom_dziennik As String = 0
        Dim pom_dziennik_id As Integer
        Dim brakujace_konta_numery_ok As Boolean = False
        Dim brakujace_konto As String = ""
        referencje_ok = False
        nowe_dokumenty = False
        Try
            If uprawnienia.przegladanie Then
                Zeruj_formularz()
                'załadowanie danych do dekretu
                Funkcje.Message_Connecting("Przygotowanie dekretu. Proszę czekać ...")
                Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, Stale.TypDziennika.Dokumenty)
                ' Reset after refilling the journal list, so a journal from an earlier run never
                ' stays selected if the lookup below finds nothing.
                myComboBoxDziennik.SelectedValue = 0
                Fk_dekretowanie_buforTableAdapter.FillBy_nazwa__data_od__data_do(DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_bufor, CStr(myComboBoxDekret.SelectedValue), myDateTimePickerData_od.Value, myDateTimePickerData_do.Value)

                'utworzenie raportu
                ReportViewerPolecenieKsiegowania.Clear()
                ' Clears any date filter set through the drillthrough dialog, so the fresh report
                ' covers the full picker range.
                filtr_od = New Date(1900, 1, 1)
                filtr_do = New Date(1900, 1, 1)
                Dim tabelaparametrow() As ReportParameter = PodajTabeleParametrow()
                ReportViewerPolecenieKsiegowania.LocalReport.SetParameters(tabelaparametrow)
                ReportViewerPolecenieKsiegowania.RefreshReport()
                'sprawdzenie referencji oraz kont brakujących
                If DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_bufor.Rows.Count > 0 Then
                    'wczytanie daty dekretu
                    data_wykonania_dekretu = DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_bufor.Rows(0).Item("data_wykonania_dekretu")
                    ' wczytanie brakujących kont
                    Fk_dekretowanie_wykaz_brakujacych_kontTableAdapter.FillBy_data_wykonania_dekretu__id_okres_bilansowy(DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_wykaz_brakujacych_kont, data_wykonania_dekretu, id_okres_bilansowy)
                    If DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_wykaz_brakujacych_kont.Rows.Count > 0 Then
                        TabPageBrakujaceKonta.Text = "Brakujące konta"
                        ReportViewerBrakujaceKonta.RefreshReport()
                    End If
                    'test poprawności referencji w buforze - powinny być wypełnione



                    referencje_ok = True
                    ' Starts true and is ANDed per row, so a single blank or space-only reference
                    ' in any buffer row makes the whole decree fail the incremental check.
                    For Each itemrow As DataSetDekretowanie.fk_dekretowanie_buforRow In DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_bufor.Rows
                        referencje_ok = referencje_ok And Trim(itemrow.referencje) <> ""
                    Next

                    'test poprawności numerów kont brakujących
                    brakujace_konta_numery_ok = True
                    For Each itemrow As DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kontRow In DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_wykaz_brakujacych_kont.Rows
                        brakujace_konto = Trim(itemrow.konto)
                        ' A symbol passes when its first character is a digit and its second and
                        ' third are digits or blank. Mid returns an empty string past the end, so
                        ' "4" and "40" pass, "401" passes, and "4A1" or "A01" fail; characters
                        ' after the third are not checked.
                        brakujace_konta_numery_ok = brakujace_konta_numery_ok And (Mid(brakujace_konto, 1, 1) >= "0" And Mid(brakujace_konto, 1, 1) <= "9")
                        brakujace_konta_numery_ok = brakujace_konta_numery_ok And ((Mid(brakujace_konto, 2, 1) >= "0" And Mid(brakujace_konto, 2, 1) <= "9") Or Trim(Mid(brakujace_konto, 2, 1)) = "")
                        brakujace_konta_numery_ok = brakujace_konta_numery_ok And ((Mid(brakujace_konto, 3, 1) >= "0" And Mid(brakujace_konto, 3, 1) <= "9") Or Trim(Mid(brakujace_konto, 3, 1)) = "")
                    Next

                    'ustawienie dziennika
                    pom_dziennik = DataSetDekretowaniePolecenieKsiegowania.fk_dekretowanie_bufor.Rows(0).Item("dziennik")
                    ' Matches the buffer's journal name against the loaded journals after trimming
                    ' both; if several match, the last one wins, and if none match the ID stays 0.
                    For Each itemrow As DataSetWspolne.fk_wspolne_dziennikiRow In DataSetWspolne.fk_wspolne_dzienniki.Rows
                        If Trim(itemrow.dziennik) = Trim(pom_dziennik) Then
                            pom_dziennik_id = itemrow.id_dziennik
                        End If
                    Next
                    myComboBoxDziennik.SelectedValue = pom_dziennik_id


                    'jeżeli dziennik jest znaleziony i referencje oraz numery kont syntetycznych są uzupełnione to ...
                    If pom_dziennik_id <> 0 And referencje_ok And brakujace_konta_numery_ok Then

                        'pobranie dokumentów do dodania
                        Fk_dekretowanie_buforTableAdapter.FillBy_wykaz_dekretow_do_dodania(DataSetDekretowanieDekretyDoDodania.fk_dekretowanie_bufor, data_wykonania_dekretu, CInt(myComboBoxMiesiac.SelectedValue), CInt(myComboBoxDziennik.SelectedValue))
                        ' Each list is shown, with its own explanatory report text, only when it
                        ' has rows; its tab title stays empty otherwise.
                        If DataSetDekretowanieDekretyDoDodania.fk_dekretowanie_bufor.Rows.Count > 0 Then
                            TabPageDekretyDoDodania.Text = "Nowe dokumenty"
                            Dim tabelaparametrow1(0) As ReportParameter
                            tabelaparametrow1(0) = New ReportParameter("tekst", "Zestawienie zawiera dekrety dokumentów które zostaną zapisane do dziennika księgowego.")
                            ReportViewerDekretyDoDodania.LocalReport.SetParameters(tabelaparametrow1)
                            ReportViewerDekretyDoDodania.RefreshReport()
                            ' Only additions and modifications mark that there is something to
                            ' write; documents found only in the delete list do not enable saving,
                            ' since they are not removed automatically.
                            nowe_dokumenty = True
                        End If

                        'pobranie dokumentów do zmodyfikowania
                        Fk_dekretowanie_buforTableAdapter.FillBy_wykaz_dekretow_do_zmodyfikowania(DataSetDekretowanieDekretyDoZmodyfikowania.fk_dekretowanie_bufor, data_wykonania_dekretu, CInt(myComboBoxMiesiac.SelectedValue), CInt(myComboBoxDziennik.SelectedValue))
                        If DataSetDekretowanieDekretyDoZmodyfikowania.fk_dekretowanie_bufor.Rows.Count > 0 Then
                            TabPageDekretyDoZmodyfikowania.Text = "Niezgodne dokumenty"
                            Dim tabelaparametrow2(0) As ReportParameter
                            tabelaparametrow2(0) = New ReportParameter("tekst", "Zestawienie zawiera dekrety dokumentów które zostały zmienione od czasu ostatniego dekretowania." & Chr(13) & Chr(10) & "Poprzednie dekrety zostaną usunięte. Usunięte zostaną również rozliczenia faktur i zapłat oraz przelewy związane z tymi dekretami.")
                            ReportViewerDekretyDoZmodyfikowania.LocalReport.SetParameters(tabelaparametrow2)
                            ReportViewerDekretyDoZmodyfikowania.RefreshReport()
                            nowe_dokumenty = True
                        End If

                        'pobranie wykazu dekretów do skasowania
                        Fk_dekretowanie_buforTableAdapter.FillBy_wykaz_dekretow_do_skasowania(DataSetDekretowanieDekretyDoSkasowania.fk_dekretowanie_bufor, data_wykonania_dekretu, CInt(myComboBoxMiesiac.SelectedValue), CInt(myComboBoxDziennik.SelectedValue))
                        If DataSetDekretowanieDekretyDoSkasowania.fk_dekretowanie_bufor.Rows.Count > 0 Then
                            TabPageDekretyDoSkasowania.Text = "Nadmiarowe dokumenty"
                            Dim tabelaparametrow3(0) As ReportParameter
                            tabelaparametrow3(0) = New ReportParameter("tekst", "Zestawienie zawiera dekrety dokumentów które zostały skasowane od czasu ostatniego dekretowania lub zostały wprowadzone ręcznie do dziennika księgowego VelveZo." & Chr(13) & Chr(10) & "Dokumenty NIE zostaną usunięte automatycznie z dziennika księgowego. Należy usunąć je ręcznie .")
                            ReportViewerDekretyDoSkasowania.LocalReport.SetParameters(tabelaparametrow3)
                            ReportViewerDekretyDoSkasowania.RefreshReport()
                        End If


                        'ustawienie przycisku zapisu
                        UstawButtonZapisz()

                    Else
                        'błędy w dekretowaniu - brak referencji
                        If Not referencje_ok Then
                            Funkcje.Message_Clear()
                            Funkcje.MessageBox_Ostrzezenie("Algorytm dekretowania nie spełnia kryterium dekretowania przyrostowego." & Chr(13) & Chr(10) & "Brak referencji transacji w dekrecie!")
                        ElseIf pom_dziennik_id = 0 Then
                            'błędy w dekretowaniu - brak dziennika
                            Funkcje.Message_Clear()
                            Funkcje.MessageBox_Komunikat("Brak w wykazie dzienników dziennika " + pom_dziennik + "  !")

                        ElseIf Not brakujace_konta_numery_ok Then
                            'błędy w dekretowaniu - brak konto syntetyczne
                            Funkcje.Message_Clear()
                            Funkcje.MessageBox_Komunikat("W wykazie brakujących kont występuje konto z nieprawidłowym symbolem." & Chr(13) & Chr(10) & "Symbol konta syntetycznego może zawierać tylko cyfry !")
                        End If

                    End If
                End If
                ' Also clears the progress message when the buffer came back empty, a case in
                ' which no report other than the main one is shown.
                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania dekretu.")
            End If

        Catch Ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem dekretu !", Ex)

        End Try
    End Sub

    ''' <summary>
    ''' Changing the decree definition invalidates any prepared results.
    ''' </summary>
    Private Sub ComboBoxDekret_SelectedIndexChanged(sender As Object, e As EventArgs) Handles myComboBoxDekret.SelectedIndexChanged
        Zeruj_formularz()
    End Sub


    ''' <summary>
    ''' Requires the run permission, unlike preparation, which needs only the view permission. The
    ''' confirmation defaults to No and adds an extra warning when the modified-documents tab has a
    ''' title, because those documents lose their earlier decrees and settlements.
    ''' </summary>
    Private Sub ButtonZapisz_dekret_Click(sender As Object, e As EventArgs) Handles myButtonZapisz_dekret.Click
        Dim pomoc_komunikatu As String
        If uprawnienia.uruchamianie Then
            pomoc_komunikatu = ""
            If Not TabPageDekretyDoZmodyfikowania.Text = "" Then
                pomoc_komunikatu = "Zakładka ""Niezgodne dokumenty"" zawiera zestawienie dokumentów które zostały zmienione od czasu ostatniego dekretowania." & Chr(13) & Chr(10)
                pomoc_komunikatu = pomoc_komunikatu & "Poprzednie dekrety tych dokumentów zostaną usunięte. Usunięte zostaną również ewentualne rozliczenia faktur i zapłat oraz przelewy związane z tymi dokumentami." & Chr(13) & Chr(10) & Chr(13) & Chr(10)
                pomoc_komunikatu = pomoc_komunikatu & "Po zapisaniu dekretów do dziennika należy wykonać ponowne rozliczanie tych dokumentów w rozrachunkach." & Chr(13) & Chr(10) & Chr(13) & Chr(10)
            End If
            pomoc_komunikatu = pomoc_komunikatu & "Zapisać dekret do dziennika """ & Trim(myComboBoxDziennik.Text) & """ w miesiącu """ & Trim(myComboBoxMiesiac.Text) & """ ?"
            If MessageBox.Show(pomoc_komunikatu, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Funkcje.Message_Connecting("Zapis dekretu do dziennika. Proszę czekać ...")
                Try
                    ' Uses the decree date stored during preparation together with the month and
                    ' journal currently selected in the combos.
                    Fk_dekretowanie_buforTableAdapter.fk_dekretowanie_zapisz_dekret_przyrostowy(data_wykonania_dekretu, myComboBoxMiesiac.SelectedValue, myComboBoxDziennik.SelectedValue)
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Komunikat("Dekret został zapisany.")
                    ' Disabled after a successful write so the same preparation cannot be saved
                    ' twice; after a failure it stays enabled for a retry.
                    myButtonZapisz_dekret.Enabled = False
                Catch SQLexc As SqlException
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z zapisem dekretu !", SQLexc)
                Catch ex As Exception
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Error("Wystąpił problem z zapisem dekretu !", ex)
                End Try
            End If
        Else
            Funkcje.MessageBox_Komunikat("Brak uprawnień (uruchamianie) do zapisu dekretu.")
        End If
    End Sub


    ''' <summary>
    ''' A new month means new picker dates and discards the prepared results.
    ''' </summary>
    Private Sub myComboBoxMiesiac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles myComboBoxMiesiac.SelectedIndexChanged
        UstawDate(CInt(myComboBoxMiesiac.SelectedValue))
        Zeruj_formularz()
    End Sub

    Private Sub UstawDate(pom_id_okres As Integer)
        Try
            ' FindByid_okres returns no row for a period that was not loaded, such as a closed
            ' one; reading its fields then throws, and the catch sets both pickers to the
            ' sentinel.
            Dim okres As DataSetWspolne.fk_wspolne_okresyRow = DataSetWspolne.fk_wspolne_okresy.FindByid_okres(pom_id_okres)
            Dim pom_data_od As Date = New Date(okres.rok, okres.miesiac, 1)
            ' Last day of the month: adding one month to the 1st and subtracting a day gives the
            ' 29th for February of a leap year, and for month 12 it rolls into the next year's
            ' January before stepping back to the 31st.
            Dim pom_data_do As Date = pom_data_od.AddMonths(1).AddDays(-1)
            myDateTimePickerData_od.Value = pom_data_od
            myDateTimePickerData_do.Value = pom_data_do
            filtr_od = New Date(1900, 1, 1)
            filtr_do = New Date(1900, 1, 1)
        Catch ex As Exception
            myDateTimePickerData_od.Value = New Date(1900, 1, 1)
            myDateTimePickerData_do.Value = New Date(1900, 1, 1)
        End Try
    End Sub

    Private Sub UstawButtonZapisz()
        ' Only ever enables the button; disabling is left to Zeruj_formularz and to a successful
        ' save. SelectedValue is compared late-bound, so a 0 or missing selection keeps it off.
        If myComboBoxDziennik.SelectedValue > 0 And myComboBoxMiesiac.SelectedValue > 0 And referencje_ok And nowe_dokumenty Then
            myButtonZapisz_dekret.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A drillthrough click in the posting report opens the filter dialog instead of a subreport.
    ''' After the dialog closes, the report is rebuilt from the current filter fields.
    ''' </summary>
    Private Sub ReportViewerPolecenieKsiegowania_Drillthrough(sender As Object, e As DrillthroughEventArgs) Handles ReportViewerPolecenieKsiegowania.Drillthrough
        Dim FormFiltr As New FormDekretowaniePrzyrostoweFiltr(Me, myDateTimePickerData_od.Value, myDateTimePickerData_do.Value)
        FormFiltr.ShowDialog()

        ReportViewerPolecenieKsiegowania.Clear()
        Dim tabelaparametrow() As ReportParameter = PodajTabeleParametrow()
        ReportViewerPolecenieKsiegowania.LocalReport.SetParameters(tabelaparametrow)
        ReportViewerPolecenieKsiegowania.RefreshReport()
        ' Cancelling stops the viewer from navigating to the drillthrough target, so the main
        ' report stays in place with its new parameters.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Builds the four parameters of the posting report. The explanatory text is empty only when
    ''' both filter dates hold the sentinel; any other filter shows a warning that saving still
    ''' covers the whole month.
    ''' </summary>
    Private Function PodajTabeleParametrow() As ReportParameter()
        Dim tabelaparametrow(3) As ReportParameter
        If filtr_od = New Date(1900, 1, 1) And filtr_do = New Date(1900, 1, 1) Then
            tabelaparametrow(0) = New ReportParameter("tekst", "")
        Else
            tabelaparametrow(0) = New ReportParameter("tekst", "Zestawienie zawiera dekrety dokumentów z wyżej wybranego okresu. Uwaga, do dziennika księgowego zapisane zostaną dekrety za okres całego miesiąc.")
        End If
        tabelaparametrow(1) = New ReportParameter("link", "Pokaż polecenie ksiegowania za okres")
        ' Dates are passed with ToString, so the report receives them as text in the current
        ' culture's format.
        tabelaparametrow(2) = New ReportParameter("filtruj_od", filtr_od.ToString)
        tabelaparametrow(3) = New ReportParameter("filtruj_do", filtr_do.ToString)

        Return tabelaparametrow
    End Function


End Class
