' A balance listing report form: the user picks a month of the balance period, an account range, a
' summary level, a currency, a NIP filter and a layout, and a table adapter fills fk_wydruk_sald
' for a local ReportViewer. The constructor points every table adapter at a connection from
' Stan.oBazaDanych. Load then fills the lookup tables, reads the user's permissions and sets
' default choices. The prepare button runs the query only when viewing is permitted. The account
' and NIP boxes check keystrokes and Enter before the report is built.
Imports Microsoft.Reporting.WinForms
Imports VelveZo.Funkcje
Public Class FormWydrukZestawienieSald

    Private sygnatura As String = "ZESTAWIENIE_SALD"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Scopes the account lookups and the balance query, and selects which months are loaded into
    ''' the month list.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Created once without loading data (LadowanieDanych.Nie) and reused each time an unknown
    ''' account is typed.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        ' Each adapter needs this connection before its first Fill in Laduj_dane.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wydruk_saldTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        ' Only the balance query gets the configured timeout, since it runs against whole account
        ' ranges.
        Fk_wydruk_saldTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)
    End Sub


    Private Sub FormWydrukZestawienieSaldObrotow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before the defaults below, so the combo boxes have rows for SelectedValue to
        ' match.
        Laduj_dane()
        myComboBoxMiesiac.SelectedValue = id_okres
        myComboBoxPodsumowanie.Text = "3"
        myComboBoxTyp.Text = "Analityczny"
        MyComboBoxWaluta.SelectedValue = "-1"
    End Sub

    Private Sub Laduj_dane()
        ' Any failure here disables the prepare button, so no report can be built without lookup
        ' data and permissions.
        Try
            Message_Connecting()
            'ladowanie i przeliczanie danych
            uprawnienia = DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Months come newest first, by period number descending.
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            Message_Clear()
        Catch ex As Exception
            myButtonPrzygotuj.Enabled = False
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    ''przygotowanie raportu
    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        Try
            ' Without the viewing flag only a message is shown and the viewer is left as it was.
            If uprawnienia.przegladanie Then
                ReportViewer1.Clear()
                'ladowanie i przeliczanie danych
                Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                ' Val turns the combo values into numbers, and the checkbox goes as 1 or 0. The
                ' same choices are passed again as report parameters below, so the printed header
                ' matches the query.
                Me.Fk_wydruk_saldTableAdapter.Fill(Me.DataSetKonta.fk_wydruk_sald,
                                                   id_okres_bilansowy,
                                                   Val(myComboBoxMiesiac.SelectedValue),
                                                   myMaskedTextBoxKontoOd.Text,
                                                   myMaskedTextBoxKontoDo.Text,
                                                   Val(myComboBoxPodsumowanie.Text),
                                                   IIf(myCheckBoxTylkoNiezeroweSalda.Checked = True, 1, 0),
                                                   Val(MyComboBoxWaluta.SelectedValue),
                                                   Stan.oBazaDanych.UserID,
                                                   MyMaskedTextBoxNip.Text)

                ' The upper bound 13 gives 14 slots, indices 0 to 13, and every slot is filled
                ' before SetParameters.
                Dim parameters(13) As ReportParameter
                parameters(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                parameters(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameters(2) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                parameters(3) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                parameters(4) = New ReportParameter("poziom", myComboBoxPodsumowanie.Text, False)
                parameters(5) = New ReportParameter("tylko_niezerowe_salda", IIf(myCheckBoxTylkoNiezeroweSalda.Checked = True, "1", "0").ToString, False)
                parameters(6) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                ' The Analityczny layout maps to "0", and any other text to "1".
                parameters(7) = New ReportParameter("typ_wydruku", IIf(myComboBoxTyp.Text = "Analityczny", "0", "1").ToString, False)
                ' Both headers come from the first header row. An empty header table throws here,
                ' and the Catch shows the error.
                parameters(8) = New ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                parameters(9) = New ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                parameters(10) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                parameters(11) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                parameters(12) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                parameters(13) = New ReportParameter("nip", Trim(MyMaskedTextBoxNip.Text), False)
                ReportViewer1.LocalReport.SetParameters(parameters)
                ReportViewer1.RefreshReport()
                Message_Clear()
            Else
                MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As Exception
            Message_Clear()
            MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by both ends of the account range. It acts only on Enter with non-empty text.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim oPoleKonta As MaskedTextBox = sender
            Dim sKonto As String = oPoleKonta.Text.Trim
            If sKonto <> "" Then
                ' A DBNull id means the account is not in this balance period. The read-only
                ' picker then opens, filtered by the typed text, and OK replaces the box text with
                ' the chosen sWynik.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sKonto) Is DBNull.Value Then
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sKonto)
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        oPoleKonta.Text = oFormKontaWykaz.sWynik
                    Else
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                    End If
                Else
                    ' For a known account, its name is shown in the main window's message area as
                    ' confirmation.
                    Dim oNazwaKonta = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sKonto)
                    If oNazwaKonta IsNot DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(oNazwaKonta)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub MyTextBoxNip_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyMaskedTextBoxNip.Leave
        'czyszczenie nieprawidlowych danych
        Dim tbNip As MaskedTextBox = sender
        ' Invalid content is cleared when focus leaves the box.
        Funkcje.WyczyscNip(tbNip)
    End Sub

    Private Sub MyMaskedTextBoxNip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress
        'obsluga cykliczna
        Dim tbNip As MaskedTextBox = sender
        Dim sText As String = tbNip.Text.Trim()

        'reguly wprowadzania nieprawidlowych/nielegalnych danych
        If Asc(e.KeyChar) <> 8 Then
            ' obsługa pojedynekza
            If sText.Length() > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso sText.Count(Function(c) Char.IsDigit(c)) >= 10) Then
                e.Handled = True
            End If
            'obsługa złożoneg
            If sText.Length() > 0 AndAlso
               ((Char.IsDigit(sText(0)) = True And Char.IsLetter(e.KeyChar)) Or
                (sText.Length() = 1 And Char.IsLetter(sText(0)) And Char.IsDigit(e.KeyChar))) Then
                e.Handled = True
            End If
            If Asc(e.KeyChar) = 42 Then
                If sText.Length() <> 2 Then
                    e.Handled = True
                Else
                    If Char.IsLetter(sText(0)) = False Or Char.IsLetter(sText(1)) = False Then
                        e.Handled = True
                    End If
                End If
            Else
                If sText.Length() = 2 AndAlso Char.IsLetter(e.KeyChar) = True Then
                    e.Handled = True
                End If
            End If
            ''z gwiazdką nie może być innych liczb
            If sText.Contains("*") Then
                e.Handled = True
            End If
        End If

        'czyszczenie nieprawidlowych danych dla Enter
        If Asc(e.KeyChar) = 13 Then
            Funkcje.WyczyscNip(tbNip)
        End If

    End Sub

End Class
