' Builds a report of receivables and payables for one balance period and month, with aging
' thresholds, and shows it in a ReportViewer local report. The constructor points every table
' adapter at the shared connection and restores the window state. Load fills the lookup tables
' through Laduj_dane, then selects the month, narrows the date picker and restores the saved
' thresholds and transaction type. The prepare button checks the permission flags loaded in
' Laduj_dane, fills the report table from the current filters and passes fifteen report
' parameters. Settings are saved on closing, and the two account boxes look up or pick an account
' when Enter is pressed.
Imports Microsoft.Reporting.WinForms
Imports VelveZo.Funkcje

Public Class FormWydrukStrukturaNaleznosciZobowiazan

    ''' <summary>
    ''' Sent with the user ID to SQL.fk_uprawnienia_do_formularza in Laduj_dane, and the decoded
    ''' result decides whether the report may be prepared.
    ''' </summary>
    Private sygnatura As String = "STRUKTURA_NALEZNOSCI_ZOBOWIAZAN"
    ''' <summary>
    ''' Assigned in Laduj_dane and read by the prepare button, which is disabled if loading fails.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Created once in the constructor and reused for every account lookup, so mode and filter are
    ''' set again before each ShowDialog.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz

    'konstruktor 
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()
        'Wymagane dla Designera.

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        Me.id_okres_bilansowy = par_id_okres_bilansowy
        Me.id_okres = par_id_okres


        ' All adapters share the application connection; the report adapter also gets
        ' Stan.nCommandTimeout for its query.
        SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Me.Fk_wydruk_struktury_naleznosci_i_zobowiazanTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wydruk_struktury_naleznosci_i_zobowiazanTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        'Ustawienia ostatnio używane
        Dim objWys As New Ustawienie_formularza
        ' Only the window state is applied here; thresholds and transaction type are restored in
        ' Load, after the lookup tables and combos are filled.
        objWys = Stan.oUstawienia.Odczytaj(Me.Name, objWys)
        Me.WindowState = objWys.pFormWindowState

        Me.oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
    End Sub

    ''' <summary>
    ''' Ustawienie formularza
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Ustawienie_formularza
        Inherits Ustawienia.Ustawienie
        ''' <summary>
        ''' Defaults 30, 60 and 90 apply when nothing was saved for this form name.
        ''' </summary>
        Public prog1 As Integer = 30
        Public prog2 As Integer = 60
        Public prog3 As Integer = 90
        ''' <summary>
        ''' Any text other than the three named items, this default included, is sent to the report
        ''' query as -1.
        ''' </summary>
        Public typ_transakcji As String = "-- Wszystkie --"
    End Class

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Must run before the block below, because the month combo and UstawDate both depend on
        ' the fk_wspolne_okresy rows it loads.
        Laduj_dane()

        ' Any exception here is swallowed, so the later restores in this block are skipped after a
        ' failure, while the currency selection below still runs.
        Try

            myComboBoxMiesiac.SelectedValue = Me.id_okres
            ' Called explicitly because setting SelectedValue raises SelectedIndexChanged only
            ' when the index actually changes.
            UstawDate(myComboBoxMiesiac.SelectedValue)

            Dim objWys As New Ustawienie_formularza
            objWys = Stan.oUstawienia.Odczytaj(Me.Name, objWys)

            Me.MyIntegerBoxProg1.myValue = objWys.prog1
            Me.MyIntegerBoxProg2.myValue = objWys.prog2
            Me.MyIntegerBoxProg3.myValue = objWys.prog3
            Me.MyComboBoxTypTransakcji.SelectedItem = objWys.typ_transakcji

            ' Preselects the first synthetic account when the period has any.
            If Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                Me.myComboBoxKontoSyntetyczne.SelectedValue = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0).Item("id_konto_syntetyczne").ToString
            End If
        Catch ex As Exception

        End Try

        ' Selects the currency entry whose value is "-1", which Val turns into -1 for the report
        ' fill.
        Me.MyComboBoxWaluta.SelectedValue = "-1"

    End Sub

    ''' <summary>
    ''' Loads the permissions and every lookup table; on any failure the prepare button is disabled
    ''' so no report is built from partly loaded data.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Message_Connecting()
            uprawnienia = DekodujUprawnienia(SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            'Wypełnianie książki
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Months are limited to the current balance period, so UstawDate can find only months
            ' of that period.
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Me.Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, id_okres_bilansowy)

            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)


            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            Message_Clear()
        Catch ex As Exception
            Me.myButtonPrzygotuj.Enabled = False
            Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click

        Try
            ' Only the przegladanie flag is checked; without it a message is shown instead of a
            ' report.
            If uprawnienia.przegladanie = True Then
                ' Clears the previous report so it is not shown while the new data is loading.
                Me.ReportViewer1.Clear()
                Message_Connecting("Przygotowanie raportu. Proszę czekać ...")


                'Typ transakcji
                Dim pom_typ_transakcji As Integer = -1
                ' Maps the combo text to a code, for example "Zobowiązania" gives 2.
                If Me.MyComboBoxTypTransakcji.SelectedItem = "Należności" Then
                    pom_typ_transakcji = 1
                ElseIf Me.MyComboBoxTypTransakcji.SelectedItem = "Zobowiązania" Then
                    pom_typ_transakcji = 2
                ElseIf Me.MyComboBoxTypTransakcji.SelectedItem = "Pozostałe" Then
                    pom_typ_transakcji = 3
                End If

                ' Combo values pass through Val, so numeric text such as "12" becomes 12; the
                ' thresholds go as the boxes' myValue.
                Me.Fk_wydruk_struktury_naleznosci_i_zobowiazanTableAdapter.Fill(Me.DataSetRozrachunki.fk_wydruk_struktury_naleznosci_i_zobowiazan _
                                                                                 , Me.id_okres_bilansowy _
                                                                                 , Val(Me.myComboBoxMiesiac.SelectedValue) _
                                                                                 , Val(Me.myComboBoxKontoSyntetyczne.SelectedValue) _
                                                                                 , Me.myMaskedTextBoxKontoOd.Text _
                                                                                 , Me.myMaskedTextBoxKontoDo.Text _
                                                                                 , Val(Me.MyComboBoxWaluta.SelectedValue) _
                                                                                 , Me.MyDataTimePickerNaDzien.Value _
                                                                                 , pom_typ_transakcji _
                                                                                 , Me.MyIntegerBoxProg1.myValue _
                                                                                 , Me.MyIntegerBoxProg2.myValue _
                                                                                 , Me.MyIntegerBoxProg3.myValue)

                ' Fifteen slots, indices 0 to 14. Slots 11 and 12 get empty text when the header
                ' table has no rows.
                Dim param(14) As ReportParameter
                'Naglowek strony
                param(0) = New ReportParameter("id_okres_bilansowy", Trim(Me.id_okres_bilansowy.ToString), False)
                ' ToString on the selected month throws when nothing is selected, and the handler
                ' below reports it as an error.
                param(1) = New ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString, False)
                param(2) = New ReportParameter("id_waluta", Trim(Me.MyComboBoxWaluta.SelectedValue.ToString), False)
                param(3) = New ReportParameter("id_konto_syntetyczne", Trim(Me.myComboBoxKontoSyntetyczne.SelectedValue), False)
                param(4) = New ReportParameter("konto_od", Trim(Me.myMaskedTextBoxKontoOd.Text), False)
                param(5) = New ReportParameter("konto_do", Trim(Me.myMaskedTextBoxKontoDo.Text), False)
                param(6) = New ReportParameter("typ_transakcji", Trim(pom_typ_transakcji.ToString), False)
                param(7) = New ReportParameter("na_dzien", Me.MyDataTimePickerNaDzien.Value.ToString, False)
                ' The threshold parameters take the boxes' Text, while the fill above used
                ' myValue.
                param(8) = New ReportParameter("dni_przeterminowania1", Trim(Me.MyIntegerBoxProg1.Text), False)
                param(9) = New ReportParameter("dni_przeterminowania2", Trim(Me.MyIntegerBoxProg2.Text), False)
                param(10) = New ReportParameter("dni_przeterminowania3", Trim(Me.MyIntegerBoxProg3.Text), False)


                ' Only the first header row is used.
                If Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows.Count > 0 Then
                    param(11) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                    param(12) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                Else
                    param(11) = New ReportParameter("naglowek1", "", False)
                    param(12) = New ReportParameter("naglowek2", "", False)
                End If

                ' The display texts of the month and currency combos, not their values, are shown
                ' in the report.
                param(13) = New ReportParameter("miesiac", Trim(Me.myComboBoxMiesiac.Text), False)
                param(14) = New ReportParameter("waluta", Trim(Me.MyComboBoxWaluta.Text), False)

                ' Parameters are set after the fill, so RefreshReport renders the freshly loaded
                ' table.
                Me.ReportViewer1.LocalReport.SetParameters(param)
                Me.ReportViewer1.RefreshReport()

                Message_Clear()
            Else
                MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' Clears the status text before the error box so it does not stay on screen.
            Message_Clear()
            MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    Private Sub myComboBoxMiesiac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles myComboBoxMiesiac.SelectedIndexChanged
        ' Each month change moves the date picker to that month.
        UstawDate(myComboBoxMiesiac.SelectedValue)
    End Sub

    ''' <summary>
    ''' Finds the month row and limits the picker to that month; for miesiac 2 in a leap year,
    ''' pom_data_od is the 1st and pom_data_do is the 1st of the next month minus one day, the 29th.
    ''' </summary>
    Private Sub UstawDate(pom_id_okres As Integer)

        Try
            ' With no matching row, pom_row is Nothing and the next line throws, so the empty
            ' handler leaves the picker unchanged.
            Dim pom_row As VelveZo.DataSetWspolne.fk_wspolne_okresyRow = Me.DataSetWspolne.fk_wspolne_okresy.FindByid_okres(pom_id_okres)
            Dim pom_data_od As New Date(pom_row.rok, pom_row.miesiac, 1)
            Dim pom_data_do As Date = pom_data_od.AddMonths(1).AddDays(-1)

            ' The bounds are widened first because setting MinDate above the current MaxDate, or
            ' the reverse, throws when moving to another month.
            Me.MyDataTimePickerNaDzien.MinDate = New Date(1900, 1, 1)
            Me.MyDataTimePickerNaDzien.MaxDate = New Date(2050, 12, 31)

            Me.MyDataTimePickerNaDzien.MinDate = pom_data_od
            Me.MyDataTimePickerNaDzien.MaxDate = pom_data_do
            ' The default "as of" date is the last day of the month.
            Me.MyDataTimePickerNaDzien.Value = pom_data_do
        Catch ex As Exception
            'nie wybrano miesiąca, brak okresu
        End Try

    End Sub

    Private Sub FormWydrukStrukturaNaleznosciZobowiazan_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Zapis ustawień ostatnio używanych
        Dim objWys As New Ustawienie_formularza
        objWys.pFormWindowState = Me.WindowState

        ' Saved threshold values are read back into the same boxes in Load.
        objWys.prog1 = Me.MyIntegerBoxProg1.myValue
        objWys.prog2 = Me.MyIntegerBoxProg2.myValue
        objWys.prog3 = Me.MyIntegerBoxProg3.myValue
        ' Saved as the item itself and restored through SelectedItem, so it must match a combo
        ' item exactly.
        objWys.typ_transakcji = Me.MyComboBoxTypTransakcji.SelectedItem

        Stan.oUstawienia.Zapisz(Me.Name, objWys)
    End Sub


    ''' <summary>
    ''' Shared by both account range boxes; only Enter triggers the check.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown

        If e.KeyCode = Keys.Enter Then
            Dim ctrl As MaskedTextBox = DirectCast(sender, MaskedTextBox)
            Dim TextKonto As String = ctrl.Text.Trim

            ' Empty text is skipped, leaving that end of the range blank.
            If TextKonto <> "" Then
                'Sprawdzanie poprawności wyrażenia
                Dim id_konta As Object = Stan.oBazaDanych.Podaj_id_konta(Me.id_okres_bilansowy, TextKonto)
                ' A DBNull ID means the text matched no account in this period.
                If id_konta Is System.DBNull.Value Then
                    'Nie znaleziono konta - przekierowanie
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    ' The typed text becomes the dialog filter, and its mode allows only picking
                    ' an account.
                    oFormKontaWykaz.Definuj_Filtr(TextKonto)

                    If oFormKontaWykaz.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The chosen account replaces the typed text only when the dialog returns
                        ' OK.
                        ctrl.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    'Znaleziono konto - wyświetlenie
                    Dim nazwa_konta As Object = Stan.oBazaDanych.Podaj_nazwe_konta(Me.id_okres_bilansowy, TextKonto)
                    If Not nazwa_konta Is System.DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(nazwa_konta)
                    End If
                End If
            End If
        End If

    End Sub
End Class
