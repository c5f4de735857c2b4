' Builds a turnover history report in a ReportViewer for a range of periods, a range of accounts
' and a currency. The constructor stores the balance period, starting period and journal type, and
' points every table adapter at the shared database connection. Load fills the lookup tables and
' preselects the combo boxes. The prepare button checks permissions and the account range, fills
' the report table, then passes 13 parameters to the local report. Pressing Enter in either
' account box checks the typed account and opens a filtered account list when it is not found.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieHistoriiObrotow

    ''' <summary>
    ''' Sent with the user id to fk_uprawnienia_do_formularza in Laduj_dane; the decoded result
    ''' decides whether ButtonPrzygotuj_Click builds the report.
    ''' </summary>
    Dim sygnatura As String = "ZESTAWIENIE_HISTORII_OBROTOW"
    Dim uprawnienia As Funkcje.Uprawnienia

    ''' <summary>
    ''' These start at 0 or a default journal type and are replaced in the constructor before
    ''' anything reads them.
    ''' </summary>
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim typ_dziennika As Integer = Stale.TypDziennika.Dokumenty

    ''' <summary>
    ''' Created once and reused as a modal dialog for each account lookup; its mode and filter are
    ''' set again before each ShowDialog.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz


    Public Sub New(ByVal par_id_okres_bilansowy As Integer, par_id_okres As Integer, par_typ_dziennika As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        typ_dziennika = par_typ_dziennika

        ' The connection must be assigned here, before Load runs Laduj_dane, or the Fill calls
        ' would have no connection to use.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_historia_obrotowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the longer timeout, because it runs the report query.
        Fk_wydruk_historia_obrotowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    ''' <summary>
    ''' Laduj_dane runs first so the combo boxes have rows before their SelectedValue is set; both
    ''' month boxes start at the period passed to the constructor.
    ''' </summary>
    Private Sub FormWydrukZestawienieSaldObrotow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Laduj_dane()

        myComboBoxMiesiacOd.SelectedValue = id_okres
        MyComboBoxMiesiacDo.SelectedValue = id_okres
        MyComboBoxWaluta.SelectedValue = "-1"

    End Sub

    Private Sub Laduj_dane()

        ' If any load or the permission query throws, the prepare button is disabled, so no report
        ' can be requested without loaded permissions and lookups.
        Try
            Funkcje.Message_Connecting()

            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            Funkcje.Message_Clear()

        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try

    End Sub


    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles myButtonPrzygotuj.Click

        Try


            If uprawnienia.przegladanie = True Then

                ' A blank start or end account stops the report; text made only of spaces counts
                ' as blank after Trim.
                If Trim(myMaskedTextBoxKontoOd.Text) <> "" And Trim(myMaskedTextBoxKontoDo.Text) <> "" Then


                    Me.ReportViewer1.Clear()

                    Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

                    ' Val turns each selected value into a number, so a value that is not numeric
                    ' becomes 0 in the query.
                    Me.Fk_wydruk_historia_obrotowTableAdapter.Fill(Me.DataSetDzienniki.fk_wydruk_historia_obrotow, id_okres_bilansowy, Val(myComboBoxMiesiacOd.SelectedValue), Val(MyComboBoxMiesiacDo.SelectedValue), myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text, Val(MyComboBoxWaluta.SelectedValue), typ_dziennika, Stan.oBazaDanych.UserID)

                    ' parameters(12) gives 13 slots, indexes 0 to 12, and each one is filled
                    ' below.
                    Dim parameters(12) As ReportParameter
                    parameters(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                    parameters(1) = New ReportParameter("id_okres_od", myComboBoxMiesiacOd.SelectedValue.ToString, False)
                    parameters(2) = New ReportParameter("id_okres_do", MyComboBoxMiesiacDo.SelectedValue.ToString, False)
                    parameters(3) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                    parameters(4) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                    parameters(5) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                    parameters(6) = New ReportParameter("typ_dziennika", Trim(typ_dziennika.ToString), False)

                    ' The heading texts come from the first row of the header table; if that table
                    ' is empty, Rows(0) throws and the Catch shows the generic error.
                    parameters(7) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                    parameters(8) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                    ' These three parameters pass the shown combo box texts rather than their ids,
                    ' for display in the report.
                    parameters(9) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                    parameters(10) = New ReportParameter("okres_od", Trim(myComboBoxMiesiacOd.Text), False)
                    parameters(11) = New ReportParameter("okres_do", Trim(MyComboBoxMiesiacDo.Text), False)
                    parameters(12) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)

                    ' Each parameter name must match a parameter defined in the local report, or
                    ' SetParameters throws and the Catch runs.
                    Me.ReportViewer1.LocalReport.SetParameters(parameters)
                    Me.ReportViewer1.RefreshReport()

                    Stan.oMdiForm.WyswietlKomunikat("", 0)

                Else
                    Funkcje.MessageBox_Error("Proszę wprowadzić zakres kont księgowych!")
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If


        Catch ex As Exception

            ' Clears the "please wait" status so it does not stay on screen after a failure.
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            MessageBox.Show("Wystapił problem z przygotowaniem raportu !")

        End Try

    End Sub

    ''' <summary>
    ''' One handler serves both account boxes; it acts only on Enter.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoDo.KeyDown, myMaskedTextBoxKontoOd.KeyDown

        If e.KeyCode = Keys.Enter Then

            Dim oMaskedTextBox As MaskedTextBox = sender
            Dim sZawartosc As String
            sZawartosc = oMaskedTextBox.Text.Trim

            If sZawartosc <> "" Then

                ' DBNull means the typed text matched no account in this balance period, so the
                ' account list opens, filtered by that text.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sZawartosc) Is DBNull.Value Then

                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sZawartosc)

                    If oFormKontaWykaz.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The account picked in the dialog replaces the typed text; on cancel the
                        ' text stays and a status message appears.
                        oMaskedTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If

                Else
                    ' For a known account, its name is shown in the status line as confirmation.
                    Dim nazwa_konta = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sZawartosc)
                    If nazwa_konta IsNot DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(nazwa_konta)
                    End If
                End If

            End If

        End If


    End Sub

End Class
