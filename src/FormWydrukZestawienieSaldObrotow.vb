''' <summary>
''' A form that builds a balances and turnovers report. It loads the user's permissions, periods,
''' print headers and currencies into its datasets. It fills the report table from the chosen
''' period, account range, summary level, filter flags, currency and NIP, then passes fifteen
''' matching parameters to the local report. All table adapters and Funkcje.SQL share the database
''' connection set in the constructor, which must be in place before Load calls Laduj_dane. Enter in
''' an account box looks the account up, and NIP input is filtered key by key.
''' </summary>
Public Class FormWydrukZestawienieSaldObrotow
    Dim sygnatura As String = "ZESTAWIENIE_SALD_OBROTOW"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private oFormKontaWykaz As FormKontaWykaz
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        'Uszlachetnienia
        Me.SetStyle(ControlStyles.StandardDoubleClick Or ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        'Ustawianie właściwości
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_sald_obrotowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the longer command timeout; the lookup adapters keep their
        ' default.
        Fk_wydruk_sald_obrotowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        ' One account list dialog, created without loading data, is kept for the form's lifetime
        ' and reused by both account boxes in the KeyDown handler.
        Me.oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The defaults below are set only after Laduj_dane, because the combo boxes can match
        ' SelectedValue only against rows that have already been filled.
        Laduj_dane()
        'Uzupełanienie domyślnymi danymi
        Me.myComboBoxMiesiac.SelectedValue = id_okres
        Me.myComboBoxPodsumowanie.Text = "3"
        Me.myComboBoxTyp.Text = "Analityczny"
        Me.MyComboBoxWaluta.SelectedValue = "-1"
    End Sub

    Private Sub Laduj_dane()
        'Pobranie uprawnień dla użytkownika
        Try
            Funkcje.Message_Connecting()
            ' The permissions read here are what ButtonPrzygotuj_Click checks, so they must be
            ' loaded before the button can be used.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' A failure at any step, including a fill after the permissions were read, disables
            ' the report button, so no report can be built from partly loaded data.
            Me.myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try
            ' Without browsing permission, only a message is shown and the viewer is left
            ' untouched.
            If uprawnienia.przegladanie = True Then
                ' The old output is cleared first, so if the fill below throws, the viewer stays
                ' empty and does not show an earlier report.
                Me.ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ' Arguments are positional and must follow the adapter's Fill signature. Val turns
                ' text into a number, so summary level "3" becomes 3. The checkboxes become 1 or
                ' 0.
                Me.Fk_wydruk_sald_obrotowTableAdapter.Fill(Me.DataSetKonta.fk_wydruk_sald_obrotow, Me.id_okres_bilansowy, Val(Me.myComboBoxMiesiac.SelectedValue), Me.myMaskedTextBoxKontoOd.Text, Me.myMaskedTextBoxKontoDo.Text, Val(Me.myComboBoxPodsumowanie.Text), IIf(Me.myCheckBoxTylkoNiezerowe.Checked = True, 1, 0), IIf(Me.myCheckBoxTylkoNiezeroweSalda.Checked = True, 1, 0), Val(MyComboBoxWaluta.SelectedValue), Stan.oBazaDanych.UserID, Me.MyMaskedTextBoxNip.Text)

                'Przekazanie parametrów
                Dim reportparameter As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter(14) {}
                ' The array has fifteen slots (upper bound 14), and every slot is filled. Each
                ' name must match a parameter declared in the report definition, or SetParameters
                ' throws and the catch below reports it.
                reportparameter(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(Me.id_okres_bilansowy.ToString), False)
                reportparameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", Me.myComboBoxMiesiac.SelectedValue.ToString(), False)
                reportparameter(2) = New Microsoft.Reporting.WinForms.ReportParameter("konto_od", Trim(Me.myMaskedTextBoxKontoOd.Text), False)
                reportparameter(3) = New Microsoft.Reporting.WinForms.ReportParameter("konto_do", Trim(Me.myMaskedTextBoxKontoDo.Text), False)
                reportparameter(4) = New Microsoft.Reporting.WinForms.ReportParameter("poziom", Me.myComboBoxPodsumowanie.Text, False)
                reportparameter(5) = New Microsoft.Reporting.WinForms.ReportParameter("tylko_niezerowe", IIf(Me.myCheckBoxTylkoNiezerowe.Checked = True, "1", "0").ToString, False)
                reportparameter(6) = New Microsoft.Reporting.WinForms.ReportParameter("tylko_niezerowe_salda", IIf(Me.myCheckBoxTylkoNiezeroweSalda.Checked = True, "1", "0").ToString, False)
                reportparameter(7) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(Me.MyComboBoxWaluta.SelectedValue.ToString), False)
                ' "0" is sent only when the type text is exactly "Analityczny"; any other text
                ' sends "1".
                reportparameter(8) = New Microsoft.Reporting.WinForms.ReportParameter("typ_wydruku", IIf(Me.myComboBoxTyp.Text = "Analityczny", "0", "1").ToString, False)
                ' Both header values come from the first header row. If that table is empty,
                ' Rows(0) throws and the error path below handles it.
                reportparameter(9) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                reportparameter(10) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                reportparameter(11) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac", Trim(Me.myComboBoxMiesiac.Text), False)
                reportparameter(12) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(Me.MyComboBoxWaluta.Text), False)
                reportparameter(13) = New Microsoft.Reporting.WinForms.ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                reportparameter(14) = New Microsoft.Reporting.WinForms.ReportParameter("nip", Trim(Me.MyMaskedTextBoxNip.Text), False)

                Me.ReportViewer1.LocalReport.SetParameters(reportparameter)

                Me.ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            ' The status message is cleared before the error box, so the "please wait" text is not
            ' left showing.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    Private Sub myMaskedTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        ' Only Enter triggers a lookup, and blank or whitespace-only text is ignored.
        If e.KeyCode = Keys.Enter Then
            Dim MyMaskedTextBox As MaskedTextBox
            MyMaskedTextBox = CType(sender, MaskedTextBox)
            Dim wartosc As String = MyMaskedTextBox.Text.Trim
            If wartosc <> "" Then
                Dim retID As Object = Stan.oBazaDanych.Podaj_id_konta(Me.id_okres_bilansowy, wartosc)
                ' DBNull means the text did not resolve to one account. The shared dialog then
                ' opens read-only, filtered by the typed text, and on OK its result replaces the
                ' text.
                If retID Is DBNull.Value Then
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(wartosc)
                    If oFormKontaWykaz.ShowDialog = DialogResult.OK Then
                        MyMaskedTextBox.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    'Jednozancznie określono wartość
                    Dim retNazwa As Object = Stan.oBazaDanych.Podaj_nazwe_konta(Me.id_okres_bilansowy, wartosc)
                    ' For a resolved account, its name is shown in the MDI status area when one
                    ' exists.
                    If retNazwa Is DBNull.Value = False Then
                        Stan.oMdiForm.WyswietlKomunikat(retNazwa)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub MyTextBoxNip_Leave(sender As Object, e As System.EventArgs) Handles MyMaskedTextBoxNip.Leave
        Dim MyMaskedTextBox As MaskedTextBox
        MyMaskedTextBox = CType(sender, MaskedTextBox)
        ' The same NIP cleanup runs when focus leaves the box and when Enter is pressed in it.
        Funkcje.WyczyscNip(MyMaskedTextBox)
    End Sub

    Private Sub MyMaskedTextBoxNip_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress
        Dim MyMaskedTextBox As MaskedTextBox
        MyMaskedTextBox = CType(sender, MaskedTextBox)
        Dim wartosc As String = MyMaskedTextBox.Text.Trim
        ' All checks use the trimmed text before the keypress and ignore the caret position; code
        ' 8 always passes.
        If Asc(e.KeyChar) <> 8 Then
            ' The length test counts the text before the key, so an 11-character text still
            ' accepts a 12th. The digit rule allows at most ten digits: with "1234567890", another
            ' digit is rejected but a letter is not.
            If wartosc.Length > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso wartosc.Count(Function(c) Char.IsDigit(c)) >= 10) Then
                e.Handled = True
            End If
            ' And binds tighter than Or here. A letter is rejected after text that starts with a
            ' digit ("1" then "A"), and a digit is rejected after a single letter ("A" then "1").
            ' "AB" then "1" passes.
            If wartosc.Length > 0 AndAlso (Char.IsDigit(wartosc(0)) And Char.IsLetter(e.KeyChar) Or wartosc.Length = 1 And Char.IsLetter(wartosc(0)) And Char.IsDigit(e.KeyChar)) Then
                e.Handled = True
            End If
            ' Code 42 ('*') is accepted only right after exactly two letters, e.g. "AB" followed
            ' by '*'.
            If Asc(e.KeyChar) = 42 Then
                If wartosc.Length <> 2 Then
                    e.Handled = True
                ElseIf Char.IsLetter(wartosc(0)) = False Or Char.IsLetter(wartosc(1)) = False Then
                    e.Handled = True
                End If
            ElseIf wartosc.Length = 2 AndAlso Char.IsLetter(e.KeyChar) Then
                e.Handled = True
            End If
            ' Once '*' is in the text, every further character except code 8 is rejected.
            If wartosc.Contains("*") Then
                e.Handled = True
            End If
        End If

        ' Enter is not code 8, so the checks above also run for it. The cleanup still runs even
        ' when those checks have already marked the key as handled.
        If Asc(e.KeyChar) = 13 Then
            Funkcje.WyczyscNip(MyMaskedTextBox)
        End If
    End Sub

End Class
