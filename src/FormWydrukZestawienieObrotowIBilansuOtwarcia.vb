' Shows a report form for turnover and opening balance figures, built from filter values chosen on
' the form. The constructor points the shared SQL helper and every table adapter at one common
' connection and prepares an account picker dialog. On load the form reads the user's permissions
' and fills the lookup tables, then sets default selections. The prepare button fills the report
' table from the filters and passes fifteen matching parameters to the local report viewer. The
' account and NIP boxes check or limit what the user types.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieObrotowIBilansuOtwarcia

    ''' <summary>
    ''' Sent with the current user id to fk_uprawnienia_do_formularza in Laduj_dane to get this
    ''' form's permissions.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_OBROTOW_BO" 'zestawienie obrotow i bilansu otwarcia
    ''' <summary>
    ''' Assigned only in Laduj_dane and read only by ButtonPrzygotuj_Click before any report is
    ''' built.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Only used as the first selection of the month combo; the report itself takes whatever month
    ''' is selected when the button is clicked.
    ''' </summary>
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Created once here with LadowanieDanych.Nie and reused by every Enter lookup in both account
    ''' boxes.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, _
                   ByVal par_id_okres As Integer)

        ' Ta wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        ' Dodaj wszelkie dodatkowe inicjowanie po wywołaniu metody InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        Me.id_okres_bilansowy = par_id_okres_bilansowy
        Me.id_okres = par_id_okres

        ' Set before Load runs Laduj_dane, which calls Funkcje.SQL for the permission lookup.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wydruk_obrotow_i_bilansu_otwarciaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets Stan.nCommandTimeout; the lookup adapters keep their own
        ' timeout.
        Fk_wydruk_obrotow_i_bilansu_otwarciaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

#Region "FormWydrukZestawienieSaldObrotow_Load"
    Private Sub FormWydrukZestawienieSaldObrotow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The combo defaults below are applied only after the lookup lists have been filled.
        Laduj_dane()
        myComboBoxMiesiac.SelectedValue = id_okres
        myComboBoxPodsumowanie.Text = "3"
        myComboBoxTyp.Text = "Analityczny"
        MyComboBoxWaluta.SelectedValue = "-1"
    End Sub
#End Region

#Region "Laduj_dane"
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' If this or any fill below throws, the catch disables the prepare button, and
            ' uprawnienia may stay unset.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Loads only the periods of the given balance period, ordered by numer_okresu
            ' descending.
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            Funkcje.Message_Clear()

        Catch oEx As Exception
            ' Keeps the user from preparing a report after a failed load.
            ButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(oEx)
        End Try
    End Sub
#End Region

#Region "ButtonPrzygotuj_Click"
    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrzygotuj.Click

        Try

            ' Only the przegladanie right is checked; without it a message is shown and nothing is
            ' filled.
            If uprawnienia.przegladanie = True Then

                ReportViewer1.Clear()
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ' Val turns the combo values into numbers and gives 0 for text that is not
                ' numeric, so "3" becomes 3 and an empty value becomes 0 instead of throwing. The
                ' checkboxes go in as 1 or 0.
                Me.Fk_wydruk_obrotow_i_bilansu_otwarciaTableAdapter.Fill(Me.DataSetKonta.fk_wydruk_obrotow_i_bilansu_otwarcia, _
                                                             Me.id_okres_bilansowy, _
                                                             Val(myComboBoxMiesiac.SelectedValue), _
                                                             myMaskedTextBoxKontoOd.Text, _
                                                             myMaskedTextBoxKontoDo.Text, _
                                                             Val(myComboBoxPodsumowanie.Text), _
                                                             IIf(myCheckBoxTylkoNiezerowe.Checked, 1, 0), _
                                                             IIf(myCheckBoxTylkoNiezeroweSalda.Checked, 1, 0), _
                                                             Val(MyComboBoxWaluta.SelectedValue), _
                                                             Stan.oBazaDanych.UserID, _
                                                             MyMaskedTextBoxNip.Text)

                ' Bounds 0 to 14 give fifteen slots, and each one is filled below. The names must
                ' match the report's own parameter names.
                Dim rpParam(14) As Microsoft.Reporting.WinForms.ReportParameter
                rpParam(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' If no month is selected, SelectedValue is Nothing and ToString throws; the catch
                ' below reports it.
                rpParam(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                rpParam(2) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                rpParam(3) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                rpParam(4) = New ReportParameter("poziom", myComboBoxPodsumowanie.Text, False)
                rpParam(5) = New ReportParameter("tylko_niezerowe", IIf(myCheckBoxTylkoNiezerowe.Checked, "1", "0").ToString, False)
                rpParam(6) = New ReportParameter("tylko_niezerowe_salda", IIf(myCheckBoxTylkoNiezeroweSalda.Checked, "1", "0").ToString, False)
                rpParam(7) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                ' "Analityczny" maps to "0" and any other text maps to "1".
                rpParam(8) = New ReportParameter("typ_wydruku", IIf(myComboBoxTyp.Text = "Analityczny", "0", "1").ToString, False)
                ' Needs at least one header row; an empty header table throws here and ends in the
                ' error message.
                rpParam(9) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                rpParam(10) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                rpParam(11) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                rpParam(12) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                rpParam(13) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                rpParam(14) = New ReportParameter("nip", Trim(MyMaskedTextBoxNip.Text), False)

                ' Parameters are set after the data table is filled, so the refresh renders the
                ' new rows with matching captions.
                ReportViewer1.LocalReport.SetParameters(rpParam)

                ' This will call the report to re-render
                ReportViewer1.RefreshReport()
                Funkcje.Message_Clear()

            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If

        Catch oEx As Exception
            ' Removes the waiting message so it does not stay visible after an error.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", oEx)
        End Try

    End Sub
#End Region

#Region "myMaskedTextBox_KeyDown"
    ''' <summary>
    ''' One handler serves both account boxes; sender tells which box gets the picked account.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown

        If e.KeyCode = Keys.Enter Then
            Dim oControl As MaskedTextBox = CType(sender, MaskedTextBox)
            Dim sKonto As String

            sKonto = oControl.Text.Trim
            ' Enter on an empty or blank box does nothing.
            If sKonto <> "" Then

                Dim id_konta = Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sKonto)

                ' A DBNull id means the typed account was not found. The picker opens filtered by
                ' that text, and OK writes sWynik back into the box that raised the event.
                If id_konta Is DBNull.Value Then
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sKonto)
                    If oFormKontaWykaz.ShowDialog = DialogResult.OK Then
                        oControl.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' For a known account, its name is shown in the MDI form's message area; a
                    ' DBNull name shows nothing.
                    Dim nazwa_konta As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sKonto)
                    If nazwa_konta IsNot DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(nazwa_konta)
                    End If
                End If

            End If
        End If

    End Sub

#End Region

    Private Sub MyTextBoxNip_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyMaskedTextBoxNip.Leave
        Dim oControl As MaskedTextBox = CType(sender, MaskedTextBox)
        ' Leaving the box runs WyczyscNip, as Enter does in the KeyPress handler.
        Funkcje.WyczyscNip(oControl)
    End Sub

    Private Sub MyMaskedTextBoxNip_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress
        Dim oControl As MaskedTextBox = CType(sender, MaskedTextBox)
        Dim sTekst As String = oControl.Text.Trim
        ' Character code 8 always passes; every other key is checked against the rules below.
        If Not Asc(e.KeyChar) = 8 Then
            ' Once the trimmed text holds more than 11 characters, no further key is accepted. At
            ' exactly 11, one more is still allowed. No digit is accepted after ten digits.
            If sTekst.Length > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso sTekst.Count(Function(c) Char.IsDigit(c)) >= 10) Then e.Handled = True
            ' And and Or here do not short-circuit, and And binds tighter than Or. A letter is
            ' rejected after a leading digit, and a digit is rejected when the text is a single
            ' letter. For example, "1" then 'A' is blocked, "P" then '5' is blocked, and "PL" then
            ' '5' passes.
            If sTekst.Length > 0 AndAlso (Char.IsDigit(sTekst(0)) And Char.IsLetter(e.KeyChar) Or sTekst.Length = 1 And Char.IsLetter(sTekst(0)) And Char.IsDigit(e.KeyChar)) Then
                e.Handled = True
            End If
            ' Code 42 is '*'. It is accepted only when the text is exactly two letters, such as
            ' "PL".
            If Asc(e.KeyChar) = 42 Then
                If Not sTekst.Length = 2 Then
                    e.Handled = True
                Else
                    If Not Char.IsLetter(sTekst(0)) Or Not Char.IsLetter(sTekst(1)) Then
                        e.Handled = True
                    End If
                End If
            Else
                ' With two characters already typed, a further letter is rejected.
                If sTekst.Length = 2 AndAlso Char.IsLetter(e.KeyChar) Then
                    e.Handled = True
                End If
            End If
            ' Once the text holds '*', every key except backspace is rejected.
            If sTekst.Contains("*") Then e.Handled = True
        End If
        ' Code 13 is Enter. WyczyscNip runs whether or not the checks above set Handled.
        If Asc(e.KeyChar) = 13 Then
            Funkcje.WyczyscNip(oControl)
        End If
    End Sub

End Class
