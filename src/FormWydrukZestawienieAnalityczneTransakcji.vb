''' <summary>
''' Builds a report of transactions laid out by analytic accounts for one balance period and month,
''' shown in a ReportViewer. The constructor stores the period ids and points every table adapter at
''' the shared database connection. Load then fills the lookup tables, which supply the combo box
''' lists, and sets their default selections. The prepare button checks the permissions decoded
''' during loading, fills the report table and passes eleven parameters to the local report.
''' Pressing Enter in either account box checks the typed account and opens an account picker when
''' the account is not found.
''' </summary>
Public Class FormWydrukZestawienieAnalityczneTransakcji
    ''' <summary>
    ''' Key passed with the user id to fetch this form's permissions in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "ZESTAWIENIE_ANALITYCZNE_TRANSAKCJI"
    ''' <summary>
    ''' Filled in Laduj_dane and read by ButtonPrzygotuj_Click, so loading must run before a report
    ''' is prepared.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    ''' <summary>
    ''' Created once in the constructor and reused on every Enter press, so its mode and filter are
    ''' set again before each ShowDialog.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer)


        ' Ta wywołanie jest wymagane przez projektanta.
        InitializeComponent()
        ' Dodaj wszelkie inicjowanie po wywołaniu InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' The adapters must have their connection before Load calls their Fill methods.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_transakcji_w_ukladzie_kont_analitycznychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' The report query gets its own command timeout, taken from Stan.
        Fk_wydruk_transakcji_w_ukladzie_kont_analitycznychTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)


    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Laduj_dane()
        ' Set after Laduj_dane, because the combo box lists only exist once their tables are
        ' filled.
        myComboBoxMiesiac.SelectedValue = id_okres
        MyComboBoxWaluta.SelectedValue = "-1"
    End Sub

    Private Sub Laduj_dane()

        Try
            Funkcje.Message_Connecting()
            ' The permission string returned for the current user and this signature is decoded
            ' into flags.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_okresy_bilansoweTableAdapter.Fill(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only months of the balance period passed to the constructor are loaded, newest
            ' number first.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(DataSetWspolne.fk_wspolne_waluty)

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' If any lookup fails, the button is disabled so no report is built from incomplete
            ' data.
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(sender As System.Object, e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try

            ' Only the viewing flag is checked before any data is fetched.
            If uprawnienia.przegladanie = True Then

                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ' The checkbox is sent as 1 or 0, and the currency value goes through Val, so "-1"
                ' becomes -1. Unlike the report parameters below, the account texts are passed
                ' untrimmed.
                Fk_wydruk_transakcji_w_ukladzie_kont_analitycznychTableAdapter.Fill(DataSetDzienniki.fk_wydruk_transakcji_w_ukladzie_kont_analitycznych, _
                                                                               id_okres_bilansowy, _
                                                                               CInt(myComboBoxMiesiac.SelectedValue), _
                                                                               myMaskedTextBoxKontoOd.Text, _
                                                                               myMaskedTextBoxKontoDo.Text, CInt(IIf(myCheckBoxTylkoNiezerowe.Checked = True, 1, 0)), CInt(Val(MyComboBoxWaluta.SelectedValue)), Stan.oBazaDanych.UserID)



                ' Declared with upper bound 10, giving eleven slots, indices 0 through 10, and
                ' each is assigned below.
                Dim par(10) As Microsoft.Reporting.WinForms.ReportParameter

                par(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                par(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                par(2) = New Microsoft.Reporting.WinForms.ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                par(3) = New Microsoft.Reporting.WinForms.ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                par(4) = New Microsoft.Reporting.WinForms.ReportParameter("tylko_niezerowe", IIf(myCheckBoxTylkoNiezerowe.Checked = True, "1", "0").ToString, False)
                par(5) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)

                ' Rows(0) needs at least one header row. An empty table throws, and the Catch then
                ' shows the error message.
                par(6) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                par(7) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)

                ' The shown texts of the month and currency lists are passed for display, next to
                ' their ids above.
                par(8) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                par(9) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                par(10) = New Microsoft.Reporting.WinForms.ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                ReportViewer1.LocalReport.SetParameters(par)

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

    ''' <summary>
    ''' One handler serves both range boxes, and sender tells which box to update.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        If e.KeyCode = Keys.Enter Then

            Dim myMaskedTextBox As MaskedTextBox = CType(sender, MaskedTextBox)
            Dim nr_konta As String = myMaskedTextBox.Text.Trim

            If nr_konta <> "" Then
                ' DBNull means no account with this number exists in the balance period.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, nr_konta) Is DBNull.Value Then
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    ' The picker is filtered by the text the user typed.
                    oFormKontaWykaz.Definuj_Filtr(nr_konta)
                    If oFormKontaWykaz.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        myMaskedTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                    ' The handler returns after the dialog in both outcomes, so no account name is
                    ' shown for the picked account.
                    Exit Sub
                End If

                Dim nazwa As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, nr_konta)
                ' No name shown when the lookup yields DBNull.
                If nazwa Is DBNull.Value Then
                    Exit Sub
                End If
                Stan.oMdiForm.WyswietlKomunikat(nazwa)
            End If
        End If
    End Sub
End Class
