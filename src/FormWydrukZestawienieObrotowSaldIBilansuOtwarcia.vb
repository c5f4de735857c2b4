' Builds and shows a report of turnovers, balances and opening balances for one balance period,
' with filters chosen on the form. The constructor stores the balance period and default month,
' points every table adapter at the shared database connection, and creates one account-list
' dialog for the whole form. On Load, Laduj_dane reads the user's permissions and fills the lookup
' tables, and then the combos get their defaults. The prepare button fills the report dataset and
' passes 15 named parameters to the local report. Key handlers look up accounts and restrict what
' can be typed as a NIP.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieObrotowSaldIBilansuOtwarcia
    ''' <summary>
    ''' Form key passed with the user ID to fk_uprawnienia_do_formularza in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "ZESTAWIENIE_OBROTOW_SALD_BO"
    Dim uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Passed to the month lookup, the report query, the report parameters, account lookups and the
    ''' account dialog.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0 'niezbędne do filtrowania okresów

    Dim id_okres As Integer = 0 'przechowuje id_okres wskazane przez użytkownika do domyślnego wyboru miesiąca
    ''' <summary>
    ''' Created once in the constructor and reused by each account lookup, so its mode and filter
    ''' are set again before every ShowDialog.
    ''' </summary>
    Dim oFormKontaWykaz As FormKontaWykaz 'potrzebny do formatki dialogowej wyboru warunków wydruku

    Public Sub New(par_id_okres_bilansowy As Integer, par_id_okres As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy 'filtrowanie po okresach bilansowych
        id_okres = par_id_okres

        ' Every adapter must share this connection before Load runs its Fill calls.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        '--------------------------------------------------------------------------
        Me.Fk_wydruk_obrotow_sald_i_bilansu_otwarciaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the configurable command timeout. The lookup adapters keep
        ' their default.
        Me.Fk_wydruk_obrotow_sald_i_bilansu_otwarciaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
        '--------------------------------------------------------------------------
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Laduj_dane()

        ' Must follow Laduj_dane so the month list is already filled. It holds only months of
        ' id_okres_bilansowy, so id_okres is selected only if it belongs to that period.
        myComboBoxMiesiac.SelectedValue = id_okres
        myComboBoxPodsumowanie.Text = "3"
        myComboBoxTyp.Text = "Analityczny"
        ' Selects the entry with value "-1" from the list filled by FillBy__plus_wszystkie.
        MyComboBoxWaluta.SelectedValue = "-1"

    End Sub

    Private Sub Laduj_dane()
        Try

            Funkcje.Message_Connecting()
            ' The decoded flags are read later by ButtonPrzygotuj_Click. Only przegladanie is
            ' checked there.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Months of the current balance period only, in descending order of month number.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Any failure here leaves permissions or header rows unloaded, so the report button is
            ' disabled and cannot be used.
            ButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub


    Private Sub ButtonPrzygotuj_Click(sender As Object, e As EventArgs) Handles ButtonPrzygotuj.Click

        Try

            If uprawnienia.przegladanie Then

                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ' Val turns the combo values into numbers, for example summary level "3" gives 3.
                ' The checkboxes become 1 or 0 in the same order the adapter's Fill expects.
                Fk_wydruk_obrotow_sald_i_bilansu_otwarciaTableAdapter.Fill(DataSetKonta.fk_wydruk_obrotow_sald_i_bilansu_otwarcia, id_okres_bilansowy, Val(myComboBoxMiesiac.SelectedValue), myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text, Val(myComboBoxPodsumowanie.Text), IIf(myCheckBoxTylkoNiezerowe.Checked, 1, 0), IIf(myCheckBoxTylkoNiezeroweSalda.Checked, 1, 0), Val(MyComboBoxWaluta.SelectedValue), Stan.oBazaDanych.UserID, MyMaskedTextBoxNip.Text)

                ' Fifteen slots, indices 0 to 14. Each name must match a parameter defined in the
                ' local report, or SetParameters throws and the catch shows the error box.
                Dim reportParameters(14) As ReportParameter


                reportParameters(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False) 'mozliwe ze nie trzeba filtrowac tylko po okresie
                reportParameters(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False) 'mozliwe ze nie trzeba filtrowac tylko po okresie
                reportParameters(2) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                reportParameters(3) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                reportParameters(4) = New ReportParameter("poziom", myComboBoxPodsumowanie.Text, False)
                reportParameters(5) = New ReportParameter("tylko_niezerowe", IIf(myCheckBoxTylkoNiezerowe.Checked, "1", "0").ToString, False)
                reportParameters(6) = New ReportParameter("tylko_niezerowe_salda", IIf(myCheckBoxTylkoNiezeroweSalda.Checked, "1", "0").ToString, False)
                reportParameters(7) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                ' "0" only for the exact text "Analityczny". Any other text gives "1".
                reportParameters(8) = New ReportParameter("typ_wydruku", IIf(myComboBoxTyp.Text = "Analityczny", "0", "1").ToString, False)

                ' Reads the first header row. If the header table is empty this throws, and the
                ' catch below reports it.
                reportParameters(9) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                reportParameters(10) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                reportParameters(11) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                reportParameters(12) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                reportParameters(13) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                reportParameters(14) = New ReportParameter("nip", Trim(MyMaskedTextBoxNip.Text), False)

                Me.ReportViewer1.LocalReport.SetParameters(reportParameters)
                Me.ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()
            Else

                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")

            End If
        Catch ex As Exception
            ' Clears the waiting message before showing the error, so the status line is not left
            ' saying the report is being prepared.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub


    ''' <summary>
    ''' Handles Enter in either account range box. Empty text is ignored.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim oMyMaskedTextBox As MaskedTextBox = sender
            Dim sValue As String = oMyMaskedTextBox.Text.Trim

            If sValue <> "" Then

                ' DBNull means the typed text is not an account of this balance period.
                Dim oResult = Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sValue)

                If oResult Is DBNull.Value Then
                    ' Opens the list in read-only selection mode, filtered by the typed text. OK
                    ' replaces the box text with the chosen account.
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sValue)

                    If (oFormKontaWykaz.ShowDialog() = DialogResult.OK) Then
                        oMyMaskedTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' A known account only has its name shown in the main window's message area.
                    Dim oResult2 = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sValue)
                    If oResult2 IsNot DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(oResult2)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub MyTextBoxNip_Leave(sender As Object, e As EventArgs) Handles MyMaskedTextBoxNip.Leave
        Dim oMyMaskedTextBoxNip As MaskedTextBox = sender
        ' Normalises the NIP when focus leaves the box. The same call runs on Enter in the
        ' KeyPress handler below.
        Funkcje.WyczyscNip(oMyMaskedTextBoxNip)
    End Sub

    Private Sub MyMaskedTextBoxNip_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress
        Dim oMyMaskedTextBox As MaskedTextBox = sender
        Dim sValue As String = oMyMaskedTextBox.Text.Trim

        ' Code 8 is backspace. It skips every rule below, so deleting is always possible.
        If Asc(e.KeyChar) = 8 Then
            'backspace
        Else
            'Zasady wpisywania nipu: 
            'jeśli wpisywane cyfry to 10 maksymalnie, jesli litery to 2 maksymalnie
            'nie zezwala na wpisanie cyfry przed litera
            'zezwala na wpisanie litery na pierwszym miejscu tylko w przypadku pierwszego wcisniecia klawisza

            If sValue.Length > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso sValue.Count(Function(c) Char.IsDigit(c)) >= 10) Then
                ' Example: "1234567890" plus '5' is rejected because ten digits are already
                ' present. Text longer than 11 characters rejects every key except backspace.
                e.Handled = True
            End If

            ' Rejects a letter after a leading digit, and a digit when exactly one letter has been
            ' typed. For example, "P" plus '1' is rejected, so a letter prefix must be two letters
            ' long.
            If sValue.Length > 0 AndAlso ((Char.IsDigit(sValue(0)) And Char.IsLetter(e.KeyChar)) Or (sValue.Length = 1 And Char.IsLetter(sValue(0)) And Char.IsDigit(e.KeyChar))) Then
                e.Handled = True
            End If

            ' Code 42 is '*'. It is accepted only right after exactly two letters: "PL" plus '*'
            ' passes, while "P" or "12" plus '*' is rejected.
            If Asc(e.KeyChar) = 42 Then
                'wymuszenie wpisywania dwu liter tylko na pierwszych dwu pozycjach
                ' *B   *P
                If sValue.Length <> 2 Then
                    e.Handled = True
                Else
                    If Not (Char.IsLetter(sValue(0)) And Char.IsLetter(sValue(1))) Then
                        e.Handled = True
                    End If
                End If
            Else
                'wymuszenie powstrzymania przed zapisywaniem po sobie trzech liter
                If sValue.Length = 2 AndAlso Char.IsLetter(e.KeyChar) Then
                    ' At length 2, any letter is rejected, whether the text is "PL" or "12".
                    e.Handled = True
                End If
            End If

            ' After '*', every key except code 8 is rejected.
            If sValue.Contains("*") Then
                e.Handled = True
            End If

        End If

        ' Code 13 is Enter. It also passes through the checks above, then WyczyscNip normalises
        ' the box text.
        If Asc(e.KeyChar) = 13 Then
            'czyszczenie pola nipu
            Funkcje.WyczyscNip(oMyMaskedTextBox)
        End If
    End Sub
End Class
