' Builds a ReportViewer printout of booking entries that match the filters chosen on the form. The
' constructor stores the balance period and month ids and points every table adapter at the shared
' database connection. Load fills the lookup tables and sets the default selections. The prepare
' button checks the viewing right read during loading, fills the result table using the filters,
' and passes the same filters to the report as parameters. Pressing Enter in the account box
' checks the typed account and either shows its name or opens the account list so the user can
' pick one.
Imports Microsoft.Reporting.WinForms
Imports SigmaReports

Public Class FormWydrukWyszukiwaniePozycjiKsiegowych

    ''' <summary>
    ''' Key used in Laduj_dane to look up the current user's rights for this form.
    ''' </summary>
    Private sygnatura As String = "WYSZUKIWANIE_POZYCJI_KSIEGOWYCH"
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0

    Private oFormKontaWykaz As FormKontaWykaz

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Every adapter shares the one connection from Stan.oBazaDanych, and it must be assigned
        ' here because Load runs the fills straight after construction.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_dziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Me.Fk_wydruk_wyszukiwanie_pozycjiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the search adapter gets the configured command timeout; the lookup fills keep their
        ' default.
        Me.Fk_wydruk_wyszukiwanie_pozycjiTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        ' Created once, without loading data, and reused as a dialog on every Enter in the account
        ' box.
        Me.oFormKontaWykaz = New FormKontaWykaz(Me.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
    End Sub

    Private Sub FormWydruk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call Me.Laduj_dane()
        ' This must run after Laduj_dane, because a selected value only matches once the combo
        ' lists hold their rows.
        Me.myComboBoxMiesiac.SelectedValue = Me.id_okres
        Me.myComboBoxDziennik.SelectedValue = -1

        Me.MyComboBoxWaluty.SelectedValue = -1
    End Sub

    Private Sub Laduj_dane()

        Try

            Call Funkcje.Message_Connecting()

            ' The rights are read before the fills, so any failure here or in a fill lands in the
            ' Catch, which disables the prepare button.
            Me.uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, Me.sygnatura))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Me.Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_dzienniki, Me.id_okres_bilansowy, -1)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            Call Funkcje.Message_Clear()

        Catch ex As System.Exception

            Me.myButtonPrzygotuj.Enabled = False

            Call Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click

        Try

            ' The rights were decoded in Laduj_dane during Load.
            If Me.uprawnienia.przegladanie Then

                ' An unchecked picker leaves its wide default bound. For example, if only "od" is
                ' checked with 15 March, the range becomes 15 March up to 1 January 2099.
                Dim data_dokumentu_od As Date = New Date(2000, 1, 1)
                Dim data_dokumentu_do As Date = New Date(2099, 1, 1)

                ' Clears the previous report so stale output is not shown while the new fill runs.
                Me.ReportViewer1.Clear()

                Call Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                If Me.MyDataTimePickerData_od.Checked Then
                    data_dokumentu_od = Funkcje.DataBezCzasu(Me.MyDataTimePickerData_od.Value)
                End If
                If Me.MyDataTimePickerData_do.Checked Then
                    data_dokumentu_do = Funkcje.DataBezCzasu(Me.MyDataTimePickerData_do.Value)
                End If

                ' The argument order must match the adapter's query parameters; the current user
                ' id is passed last.
                Me.Fk_wydruk_wyszukiwanie_pozycjiTableAdapter.Fill(Me.DataSetDzienniki.fk_wydruk_wyszukiwanie_pozycji, _
                                                                    Me.id_okres_bilansowy, _
                                                                    Me.myComboBoxMiesiac.SelectedValue, _
                                                                    Me.myComboBoxDziennik.SelectedValue, _
                                                                    Me.MyIntegerBoxNumer_dokumentu_od.myValue, _
                                                                    Me.MyIntegerBoxNumer_dokumentu_do.myValue, _
                                                                    data_dokumentu_od, _
                                                                    data_dokumentu_do, _
                                                                    Me.MyStringBoxKonto.Text, _
                                                                    Me.MyDecimalBoxKwota_od.myValue, _
                                                                    Me.MyDecimalBoxKwota_do.myValue, _
                                                                    Me.MyComboBoxWaluty.SelectedValue, _
                                                                    Me.MyDecimalBoxKwota_waluty_od.myValue, _
                                                                    Me.MyDecimalBoxKwota_waluty_do.myValue, _
                                                                    Me.MyStringBoxTresc.Text, _
                                                                    Stan.oBazaDanych.UserID)

                ' The upper bound 17 gives 18 slots, indices 0 to 17, and each one is filled
                ' below, so adding a parameter means raising this bound.
                Dim oRaportParametry(17) As ReportParameter

                oRaportParametry(0) = New ReportParameter("id_okres_bilansowy", Trim(Me.id_okres_bilansowy.ToString), False)
                ' Calling ToString on a null SelectedValue throws; the Catch below turns that into
                ' the error message box.
                oRaportParametry(1) = New ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString, False)
                oRaportParametry(2) = New ReportParameter("id_dziennik", Trim(Me.myComboBoxDziennik.SelectedValue.ToString), False)
                oRaportParametry(3) = New ReportParameter("konto", Trim(Me.MyStringBoxKonto.Text), False)
                ' Str puts a leading space before non-negative numbers, which Trim removes; for
                ' example, 42 becomes " 42" and then "42".
                oRaportParametry(4) = New ReportParameter("numer_dokumentu_od", Trim(Str(Me.MyIntegerBoxNumer_dokumentu_od.myValue)), False)
                oRaportParametry(5) = New ReportParameter("numer_dokumentu_do", Trim(Str(Me.MyIntegerBoxNumer_dokumentu_do.myValue)), False)
                ' The dates are sent in their effective form, so unchecked pickers show up in the
                ' report as the default bounds.
                oRaportParametry(6) = New ReportParameter("data_dokumentu_od", data_dokumentu_od.ToString, False)
                oRaportParametry(7) = New ReportParameter("data_dokumentu_do", data_dokumentu_do.ToString, False)
                oRaportParametry(8) = New ReportParameter("kwota_od", Trim(Format(Me.MyDecimalBoxKwota_od.myValue, "")), False)
                oRaportParametry(9) = New ReportParameter("kwota_do", Trim(Format(Me.MyDecimalBoxKwota_do.myValue, "")), False)
                oRaportParametry(10) = New ReportParameter("kwota_waluty_od", Trim(Format(Me.MyDecimalBoxKwota_waluty_od.myValue, "")), False)
                oRaportParametry(11) = New ReportParameter("kwota_waluty_do", Trim(Format(Me.MyDecimalBoxKwota_waluty_do.myValue, "")), False)
                oRaportParametry(12) = New ReportParameter("tresc", Trim(Me.MyStringBoxTresc.Text), False)
                oRaportParametry(13) = New ReportParameter("id_waluta", Trim(Me.MyComboBoxWaluty.SelectedValue.ToString), False)

                ' Reads the first row of the header table, so an empty table makes Rows(0) throw
                ' and ends in the error message.
                oRaportParametry(14) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                oRaportParametry(15) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)

                ' Passes the month's display text, while index 1 carries its id.
                oRaportParametry(16) = New ReportParameter("miesiac", Trim(Me.myComboBoxMiesiac.Text), False)
                oRaportParametry(17) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)

                Me.ReportViewer1.LocalReport.SetParameters(oRaportParametry)
                Me.ReportViewer1.RefreshReport()

                Call Funkcje.Message_Clear()

            Else

                Call Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch ex As System.Exception

            ' Removes the status message set before the fill, so it does not stay up behind the
            ' error box.
            Call Funkcje.Message_Clear()

            Call Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub


    Private Sub MyStringBoxKonto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyStringBoxKonto.KeyDown

        ' Only Enter triggers the check; an empty or whitespace entry is ignored.
        If e.KeyCode = Keys.Enter Then

            Dim oTextBox As TextBox = CType(sender, TextBox)
            Dim konto As String = oTextBox.Text.Trim

            If konto <> "" Then

                ' A DBNull id sends the user to the account list, filtered by the typed text and
                ' opened in read-only picking mode.
                If Stan.oBazaDanych.Podaj_id_konta(Me.id_okres_bilansowy, konto) Is System.DBNull.Value Then

                    Me.oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu

                    Me.oFormKontaWykaz.Definuj_Filtr(konto)

                    If Me.oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then

                        ' Writes the picked account back into the box; Cancel leaves the typed
                        ' text and shows a warning.
                        oTextBox.Text = Me.oFormKontaWykaz.sWynik
                    Else

                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else

                    Dim nazwa_konta As Object

                    ' For an account that is found, its name is shown in the main window, unless
                    ' the name lookup returns DBNull.
                    nazwa_konta = Stan.oBazaDanych.Podaj_nazwe_konta(Me.id_okres_bilansowy, konto)

                    If nazwa_konta Is System.DBNull.Value Then Exit Sub

                    Stan.oMdiForm.WyswietlKomunikat(nazwa_konta)
                End If
            End If
        End If
    End Sub
End Class
