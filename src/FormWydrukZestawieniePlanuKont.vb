' Lets the user print a chart-of-accounts listing for one balance period through a local
' ReportViewer report, filtered by account range, name and tax number (NIP). The constructor
' points each table adapter at the shared database connection and prepares a reusable
' account-lookup form. Load then reads the user's permissions for this form's signature, together
' with the period and print-header dictionaries. The prepare button relies on that load: it checks
' the viewing permission, fills the report table and builds eight report parameters from the
' filters, the first header row and the period name. Enter in the account boxes checks the typed
' account, and the NIP box filters keystrokes.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawieniePlanuKont

    ''' <summary>
    ''' Key under which the permissions for this form are looked up in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "ZESTAWIENIE_PLANU_KONT"
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim oFormKontaWykaz As FormKontaWykaz

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, _
                   ByVal par_id_okres As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' definiowanie dodatkowych właściwości
        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' definiowanie dodatkowych właściwości
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' definiowanie dodatkowych właściwości
        Fk_wydruk_planu_kontTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report query adapter gets the configured command timeout; the dictionary
        ' adapters keep their default.
        Fk_wydruk_planu_kontTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        ' Created once without loading data and reused by every Enter press in the account boxes,
        ' so its state carries over between lookups.
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydrukZestawienieSaldObrotow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Laduj_dane()

    End Sub

    Private Sub Laduj_dane()

        Try

            ' ustawienie wskaźnika zajętości
            Funkcje.Message_Connecting()

            ' pobranie informacji o uprawnieniach do formularz
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' Pobranie danych słownikowych
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)

            ' usuniecie wskaźnika zajętości
            Funkcje.Message_Clear()

        Catch ex As Exception

            ' If permissions or dictionaries could not be read, the report cannot be prepared,
            ' because the click handler depends on both.
            myButtonPrzygotuj.Enabled = False

            Funkcje.Message_NotConnected(ex)

        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click

        Try

            ' The permission comes from Laduj_dane, so Load must have run successfully first.
            If uprawnienia.przegladanie Then

                ' wyczyszczeni informacji i poprzednich danych
                Me.ReportViewer1.Clear()

                ' ustawienie wskaźnika zajętości
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                ' pobranie danych
                Me.Fk_wydruk_planu_kontTableAdapter.Fill(Me.DataSetKonta.fk_wydruk_planu_kont, id_okres_bilansowy, Me.myMaskedTextBoxKontoOd.Text, Me.myMaskedTextBoxKontoDo.Text, Me.myMaskedTextBoxNazwa.Text, Me.MyMaskedTextBoxNip.Text)

                ' przekazanie parametrów
                Dim par(7) As ReportParameter
                ' VB's par(7) allocates eight slots, indexes 0 to 7, and every one is filled below
                ' before SetParameters.
                par(0) = New ReportParameter("par_id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                par(1) = New ReportParameter("par_konto_od", Trim(Me.myMaskedTextBoxKontoOd.Text), False)
                par(2) = New ReportParameter("par_konto_do", Trim(Me.myMaskedTextBoxKontoDo.Text), False)
                par(3) = New ReportParameter("par_nazwa", Trim(Me.myMaskedTextBoxNazwa.Text), False)

                ' Needs at least one header row; if the table is empty, Rows(0) throws and the
                ' Catch below reports the failure.
                par(4) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                par(5) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)

                Dim rok As String = ""
                ' Scans every period for the current id; if several match, the last one wins, and
                ' with no match the year parameter is an empty string.
                For Each row As DataSetWspolne.fk_wspolne_okresy_bilansoweRow In Me.DataSetWspolne.fk_wspolne_okresy_bilansowe.Rows
                    If row.id_okres_bilansowy = Me.id_okres_bilansowy Then
                        rok = row.nazwa_okresu_bilansowego
                    End If
                Next

                par(6) = New ReportParameter("rok", rok, False)
                par(7) = New ReportParameter("nip", Trim(Me.MyMaskedTextBoxNip.Text), False)

                ' Data is fetched and parameters are set before RefreshReport, so the render uses
                ' the filters entered for this click.
                Me.ReportViewer1.LocalReport.SetParameters(par)

                ' generowanie raportu
                Me.ReportViewer1.RefreshReport()

                ' usuniecie wskaźnika zajętości
                Funkcje.Message_Clear()

            Else

                ' raportowanie braku uprawnień
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")

            End If

        Catch ex As Exception

            ' Removes the busy indicator set above, so it does not stay on screen after a failure.
            Funkcje.Message_Clear()
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)

        End Try

    End Sub

    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown

        If e.KeyCode = Keys.Enter Then

            Dim textBox As MaskedTextBox = sender
            ' Enter on an empty box does nothing; otherwise the account is looked up in the
            ' current balance period.
            Dim konto As String = textBox.Text.Trim()

            If konto <> "" Then

                ' A DBNull id means the account does not exist, so the lookup form opens
                ' pre-filtered with the typed text.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, konto) Is DBNull.Value Then

                    ' The mode is set again on each use, so the shared form always opens for
                    ' read-only selection.
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(konto)

                    If oFormKontaWykaz.ShowDialog() = DialogResult.OK Then

                        ' Only a confirmed choice replaces the typed text; a cancelled dialog
                        ' leaves it as it was and shows a warning.
                        textBox.Text = oFormKontaWykaz.sWynik

                    Else

                        ' wyswietlenie komunikatu o nieprawidlowej zawartosci pola
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")

                    End If

                Else

                    ' For an existing account, its name is shown as a status message and the box
                    ' text is left unchanged.
                    Dim nazwa As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, konto)

                    If nazwa IsNot DBNull.Value Then

                        ' wyswietlenie komunikatu 
                        Stan.oMdiForm.WyswietlKomunikat(nazwa)

                    End If

                End If

            End If

        End If

    End Sub

    Private Sub MyTextBoxNip_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyMaskedTextBoxNip.Leave
        '   Jednorazowa likwidacja nadmiarowych spacji

        Dim txt As MaskedTextBox = sender
        Funkcje.WyczyscNip(txt)

    End Sub

    Private Sub MyMaskedTextBoxNip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress

        Dim txt As MaskedTextBox = sender
        Dim TextLen As Integer = txt.Text.Trim.Length
        Dim TextValue As String = txt.Text.Trim

        ' Backspace (8) skips every check below, so it is always accepted.
        If Not Microsoft.VisualBasic.Asc(e.KeyChar) = 8 Then

            ' TextLen is the length before this key is added. At 11 characters a 12th is still
            ' accepted, and from 12 on all further input is blocked; after ten digits no digit.
            If TextLen > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso TextValue.Count(Function(c) Char.IsDigit(c)) >= 10) Then e.Handled = True
            ' A digit first blocks all letters, and a single leading letter blocks a digit, so a
            ' letter prefix needs two letters. For example, after "P" a "7" is rejected but an "L"
            ' is accepted.
            If TextLen > 0 AndAlso (Char.IsDigit(TextValue.Chars(0)) And Char.IsLetter(e.KeyChar) _
                Or
                TextLen = 1 And Char.IsLetter(TextValue.Chars(0)) And Char.IsDigit(e.KeyChar)) Then _
                e.Handled = True

            ' The star is accepted only as the third character after two letters, for example
            ' "PL*".
            If Microsoft.VisualBasic.Asc(e.KeyChar) = 42 Then        'jeżeli znakiem wejściowym jest *
                If TextLen <> 2 Then
                    e.Handled = True
                ElseIf Not (Char.IsLetter(TextValue.Chars(0)) And Char.IsLetter(TextValue.Chars(1))) Then
                    e.Handled = True
                End If
            ElseIf TextLen = 2 AndAlso Char.IsLetter(e.KeyChar) Then
                ' After two characters, a third letter is refused, so the prefix is at most two
                ' letters.
                e.Handled = True
            End If

            ' Once a star is present, every key except backspace is rejected, so for example "PL*"
            ' cannot grow.
            If TextValue.Contains("*") Then e.Handled = True

        End If

        '   Likwidacja nadmiarowych spacji czy innych znaków
        If Microsoft.VisualBasic.Asc(e.KeyChar) = 13 Then Funkcje.WyczyscNip(txt)

    End Sub

End Class
