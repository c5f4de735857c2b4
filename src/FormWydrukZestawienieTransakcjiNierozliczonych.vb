''' <summary>
''' Windows Forms window that builds a local report listing unsettled transactions for one balance
''' period. The constructor points every table adapter at the shared database connection and creates
''' the account-search dialog once. On load, Laduj_dane reads the user's permissions and fills the
''' lookup tables behind the month, settlement-account, currency and header controls, after which
''' defaults are selected. The prepare button fills the report dataset from the current filter
''' controls and passes those filters, the header lines and the display texts to the report as
''' parameters. Pressing Enter in either account-range box checks the typed account and either shows
''' its name or opens the search dialog.
''' </summary>
Public Class FormWydrukZestawienieTransakcjiNierozliczonych

    ''' <summary>
    ''' Sent with the user ID to the permission query in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_TRANSAKCJI_NIEROZLICZONYCH" 'Do sekcji uprawnienia
    ''' <summary>
    ''' Filled in Laduj_dane; ButtonPrzygotuj_Click checks its przegladanie flag before building the
    ''' report.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia

    ''' <summary>
    ''' Scopes the period, account and report queries and the account lookups.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Used only as the initial month selection in FormWydruk_Load; the report itself reads the
    ''' month combo.
    ''' </summary>
    Private id_okres As Integer = 0

    ''' <summary>
    ''' Created once and reused for every lookup, so its mode and filter are set again before each
    ''' ShowDialog.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz 'Okno wyszukiwania konta

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        'Ustawienie polaczenia i CommandTimeout
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        ' Every adapter must share the connection before Load fills them.
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_transakcji_nierozliczonychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the configured timeout, since its Fill runs the report
        ' query.
        Fk_wydruk_transakcji_nierozliczonychTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        'Tworze okno wykazu kont - jeden raz.
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub


    ''' <summary>
    ''' Laduj_dane runs first because SelectedValue on the month and account combos only takes
    ''' effect once their tables are filled.
    ''' </summary>
    Private Sub FormWydruk_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Laduje dane
        Laduj_dane()

        ' Errors while setting defaults are swallowed so the form still opens.
        Try
            'Ustawienie miesiaca i kursora na polu
            myComboBoxMiesiac.SelectedValue = id_okres

            'Czyszczenie dziennika
            MyStringBoxDziennik.Text = ""

            'Ustawienia domyslnego konta rozrachunkowego
            If (Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0) Then
                ' Defaults to the first settlement account the query returns; with an empty table
                ' nothing is selected.
                myComboBoxKontoSyntetyczne.SelectedValue = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0).Item("id_konto_syntetyczne").ToString
            End If

        Catch ex As Exception

        End Try

        'Ustawienie domyslnej waluty
        MyComboBoxWaluta.SelectedValue = "-1"

    End Sub


    ''' <summary>
    ''' Any failure disables the prepare button, so a report cannot be requested with unfilled
    ''' lookups or unset permissions.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Call Funkcje.Message_Connecting()

            'Ustawienie uprawnienie 
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, Me.sygnatura)))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Me.Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, Me.id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            ' FormWydruk_Load selects "-1" in the currency combo, which only holds if this table
            ' contains that value.
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            Call Funkcje.Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Call Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click

        Try
            ' The Fill call converts the combo values with Val, so an empty or non-numeric
            ' selection reaches the query as 0 instead of throwing.
            If (uprawnienia.przegladanie) Then

                'Czyszcze raport
                ReportViewer1.Clear()

                'Komunikat 
                Call Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                'Wsadzam dane do raportu
                Fk_wydruk_transakcji_nierozliczonychTableAdapter.Fill(DataSetRozrachunki.fk_wydruk_transakcji_nierozliczonych, id_okres_bilansowy, CInt(Val(myComboBoxMiesiac.SelectedValue)), CInt(Val(myComboBoxKontoSyntetyczne.SelectedValue)), myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text, MyStringBoxDziennik.Text, CInt(Val(MyComboBoxWaluta.SelectedValue)))

                'Parametry raportu
                Dim ListaParametrow(10) As Microsoft.Reporting.WinForms.ReportParameter
                ' ListaParametrow holds 11 slots (0 to 10), so adding a report parameter means
                ' raising the array bound. Slots 7 and 8 are empty when no header row exists.
                ListaParametrow(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' If no month is selected, ToString throws and the Catch below reports the error.
                ListaParametrow(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                ListaParametrow(2) = New Microsoft.Reporting.WinForms.ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                ListaParametrow(3) = New Microsoft.Reporting.WinForms.ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                ' CStr of an empty selection gives Nothing, and Trim turns it into an empty
                ' string, so this parameter never throws.
                ListaParametrow(4) = New Microsoft.Reporting.WinForms.ReportParameter("id_konto_syntetyczne", Trim(CStr(myComboBoxKontoSyntetyczne.SelectedValue)), False)
                ListaParametrow(5) = New Microsoft.Reporting.WinForms.ReportParameter("dziennik", MyStringBoxDziennik.Text, False)
                ListaParametrow(6) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)

                ' Header lines come from the first row of the header table loaded in Laduj_dane.
                If (DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Count > 0) Then
                    ListaParametrow(7) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                    ListaParametrow(8) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                Else
                    ListaParametrow(7) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", "", False)
                    ListaParametrow(8) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", "", False)
                End If
                ' The month and currency parameters carry the visible combo text for display,
                ' while slots 1 and 6 carry the ids.
                ListaParametrow(9) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                ListaParametrow(10) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)

                'Przekazuje parametry
                ReportViewer1.LocalReport.SetParameters(ListaParametrow)

                'Odswiezam raport
                Me.ReportViewer1.RefreshReport()

                Call Funkcje.Message_Clear()

            Else
                ' Without viewing rights the viewer is left as it was and no query runs.
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            ' The status message is cleared before the error box so it does not stay on screen.
            Call Funkcje.Message_Clear()
            Call Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves both range boxes; sender tells which box to read and overwrite.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        'Sprawdzam czy konto istnieje
        If (e.KeyCode = Keys.Enter) Then
            Dim myMaskedTextBox As MaskedTextBox = CType(sender, MaskedTextBox)
            Dim konto As String
            konto = myMaskedTextBox.Text.Trim

            ' An empty box skips the check, leaving that end of the range open.
            If konto <> "" Then
                ' A DBNull id means the typed text is not an account in this balance period.
                If (Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, konto) Is System.DBNull.Value) Then
                    'Wybor konta z wykazu
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    ' The typed text seeds the dialog's filter so the list starts near the
                    ' intended account.
                    oFormKontaWykaz.Definuj_Filtr(konto)

                    If (oFormKontaWykaz.ShowDialog() = DialogResult.OK) Then
                        ' The chosen account replaces the typed text; on cancel the invalid text
                        ' stays and only a message is shown.
                        myMaskedTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    Dim objNazwaKonta As Object
                    'Sprawdzanie czy jest odpowiednia nazwa
                    objNazwaKonta = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, konto)
                    ' The name is shown only when the lookup finds one.
                    If Not (objNazwaKonta Is System.DBNull.Value) Then
                        Stan.oMdiForm.WyswietlKomunikat(objNazwaKonta)
                    End If
                End If
            End If
        End If
    End Sub

End Class
