''' <summary>
''' Builds the report of interest notes on settled receivables for one balance period. The
''' constructor points every table adapter and the shared SQL helper at the application's open
''' database connection. Load then reads the user's permissions for this form, fills the lookup
''' tables and preselects the filters. The prepare button checks the view permission, fills the
''' report dataset from the chosen filters and hands thirteen parameters to the local report viewer.
''' A drillthrough click opens a text editing dialog instead of navigating, and Enter in either
''' account range box checks the typed account number against the period.
''' </summary>
Public Class FormWydrukNotyOdsetkoweRozliczone

    ''' <summary>
    ''' Passed with the user ID to fetch this form's permission set in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "NOTY_ODSETKOWE"
    ''' <summary>
    ''' Filled only in Laduj_dane. If loading fails it keeps its default value, and the prepare
    ''' button is disabled anyway.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia

    ''' <summary>
    ''' Both ids are fixed by the constructor for the form's lifetime. id_okres only preselects the
    ''' starting month and can be changed in the combo box.
    ''' </summary>
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0

    ''' <summary>
    ''' Created once with data loading switched off and reused for every account lookup in the
    ''' KeyDown handler.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz

    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' The connections must be assigned here, before Load runs any adapter or permission query.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ObiektyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_dane_firmyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' Only the report query gets the configured command timeout. Every other adapter keeps its
        ' default.
        Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydruk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Lists are filled first because SelectedValue can only match items that are already
        ' bound.
        Laduj_dane()

        Try

            myComboBoxMiesiacOd.SelectedValue = id_okres
            ' Selects the currency entry whose value is "-1" in the list filled by
            ' FillBy__plus_wszystkie.
            MyComboBoxWaluta.SelectedValue = "-1"
            ' Only the first synthetic account is preselected, and only when the list is not
            ' empty. Any exception while setting selections is swallowed, so the form still opens
            ' with whatever is selected.
            If DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows.Count > 0 Then
                myComboBoxKontoSyntetyczne.SelectedValue = DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0).Item("id_konto_syntetyczne").ToString
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Laduj_dane()

        Try
            Funkcje.Message_Connecting()

            ' przegladanie gates report preparation, and edycja decides whether the drillthrough
            ' text dialog allows editing.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(DataSetWspolne.fk_wspolne_konta_syntetyczne, id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_dane_firmyTableAdapter.Fill(DataSetWspolne.fk_wspolne_dane_firmy)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(DataSetWspolne.fk_wspolne_waluty)

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' After any load failure the report cannot be prepared, because its parameters need
            ' the header row and the permissions.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click

        Try

            If uprawnienia.przegladanie Then

                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ObiektyTableAdapter.FillBy__nota_odsetkowa_rozliczone(DataSetWspolne.obiekty)

                ' Val turns the selected values into numbers before CInt. For example, the
                ' currency value "-1" is passed as -1, and text with no leading digits becomes 0.
                ' The account range texts are passed untrimmed, while the matching report
                ' parameters below are trimmed.
                Fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonychTableAdapter.Fill(DataSetRozrachunki.fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych,
                                                                                     id_okres_bilansowy,
                                                                                     CInt(Val(myComboBoxMiesiacOd.SelectedValue)),
                                                                                     CInt(Val(myComboBoxMiesiacDo.SelectedValue)),
                                                                                     CInt(Val(myComboBoxKontoSyntetyczne.SelectedValue)),
                                                                                     myMaskedTextBoxKontoOd.Text,
                                                                                     myMaskedTextBoxKontoDo.Text,
                                                                                     CInt(Val(MyComboBoxWaluta.SelectedValue)))

                ' Declares thirteen elements, indices 0 to 12, and every one is filled below.
                Dim params(12) As Microsoft.Reporting.WinForms.ReportParameter

                params(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                params(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_konto_syntetyczne", Trim(CStr(myComboBoxKontoSyntetyczne.SelectedValue)), False)
                ' If no month is selected, SelectedValue is Nothing and ToString throws. The Catch
                ' below then clears the status and shows the error box.
                params(2) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_od", myComboBoxMiesiacOd.SelectedValue.ToString, False)
                params(3) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_do", myComboBoxMiesiacDo.SelectedValue.ToString, False)
                params(4) = New Microsoft.Reporting.WinForms.ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                params(5) = New Microsoft.Reporting.WinForms.ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                params(6) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                ' Header text always comes from the first row of the print header table. An empty
                ' table throws here and is reported by the Catch.
                params(7) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                params(8) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                ' The displayed month names go to the report for printing, while the ids above are
                ' the actual filter values.
                params(9) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac_od", Trim(myComboBoxMiesiacOd.Text), False)
                params(10) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac_do", Trim(myComboBoxMiesiacDo.Text), False)
                params(11) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
                params(12) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)

                ' Parameters must be set before RefreshReport renders, or the report shows stale
                ' or missing values.
                ReportViewer1.LocalReport.SetParameters(params)
                ReportViewer1.RefreshReport()

                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As Exception
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

    Private Sub ReportViewer1_Drillthrough(sender As Object, e As Microsoft.Reporting.WinForms.DrillthroughEventArgs) Handles ReportViewer1.Drillthrough

        ' Every drillthrough opens the same text dialog, keyed by "nota_odsetkowa_rozliczone".
        ' Editing is enabled only when the user's permissions include edycja.
        Using oFormTeksty As New FormTeksty("nota_odsetkowa_rozliczone", "Nota odsetkowa", uprawnienia.edycja)
            oFormTeksty.ShowDialog()
        End Using

        ' Cancelling stops the viewer from navigating to the drillthrough target after the dialog
        ' closes.
        e.Cancel = True

    End Sub

    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown


        ' Both range boxes share this handler, so sender decides which box is checked and
        ' rewritten.
        If e.KeyCode = Keys.Enter Then

            Dim msk As MaskedTextBox = CType(sender, MaskedTextBox)
            Dim numerkonta As String = msk.Text.Trim

            ' An empty box is not checked and reaches the report as an empty bound.
            If numerkonta <> "" Then

                ' DBNull means the period has no account with this number. The account list then
                ' opens filtered by the typed text, and choosing an entry replaces the box text
                ' with the chosen result.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, numerkonta) Is DBNull.Value Then

                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(numerkonta)
                    If oFormKontaWykaz.ShowDialog = DialogResult.OK Then
                        msk.Text = oFormKontaWykaz.sWynik
                        Return
                    Else
                        ' After a cancelled choice the invalid text stays in the box and is still
                        ' used by the next report.
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If

                Else

                    ' A known account shows its name in the main window's message area. If the
                    ' name lookup returns DBNull, nothing is shown.
                    Dim nazwakonta As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, numerkonta)

                    If nazwakonta IsNot DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(nazwakonta)
                    End If

                End If

            End If

        End If

    End Sub

End Class
