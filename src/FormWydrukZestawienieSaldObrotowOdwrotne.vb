' A form that prepares a balance and turnover report for a chosen month and account range and
' shows it in a ReportViewer. The constructor stores the period ids, points the shared SQL helper
' and every table adapter at one shared database connection, and creates the account list dialog
' without loading its data. Load runs Laduj_dane to read this form's permissions and fill the
' lookup tables, then sets the default filters. The prepare button checks the permission, fills
' the report table with the filter values and passes the same values to the report as parameters.
' The account boxes look up a typed code on Enter and open the list dialog when the code is
' unknown, while the NIP box filters keystrokes as they are typed.
Imports Microsoft.Reporting.WinForms

Public Class FormWydrukZestawienieSaldObrotowOdwrotne

    'Zmienne
    Private sygnatura As String = "ZESTAWIENIE_SALD_OBROTOW_ODWROTNE"
    ''' <summary>
    ''' Assigned in Laduj_dane. ButtonPrzygotuj_Click reads its przegladanie flag before running any
    ''' query.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia

    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Used only to choose the default month on Load. The report query takes whatever month the
    ''' combo box holds at click time.
    ''' </summary>
    Private id_okres As Integer = 0

    ''' <summary>
    ''' Created once and reused for every Enter lookup, so its mode and filter are set again before
    ''' each ShowDialog.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz

    'KONTRUKTOR
    Public Sub New(ByVal par_id_okres_bilansowy As Integer,
                   ByVal par_id_okres As Integer)

        MyBase.New()

        'To wywołanie jest wymagane przez projektanta.
        InitializeComponent()

        'Dodaj wszelkie inicjację po wywołaniu InitializeComponent().
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        ' Every adapter below uses the same connection object, so all queries go through one
        ' session.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wydruk_sald_obrotow_odwrotneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Only the report adapter gets the configurable command timeout. The lookup adapters keep
        ' their default.
        Fk_wydruk_sald_obrotow_odwrotneTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

        ' Built with LadowanieDanych.Nie, so no account data is loaded until Definuj_Filtr runs
        ' before it is shown.
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    ''' <summary>
    ''' Defaults are set after Laduj_dane so the lookup tables are already filled when the combo
    ''' values are assigned.
    ''' </summary>
    Private Sub FormWydrukZestawienieSaldObrotow_Load(ByVal sender As System.Object,
                                                      ByVal e As System.EventArgs) _
                                                      Handles Me.Load

        'Załadowanie danych
        Laduj_dane()

        'Ustaw wartości domyślne
        myComboBoxMiesiac.SelectedValue = id_okres
        myComboBoxPodsumowanie.Text = "5"
        myComboBoxTyp.Text = "Analityczny"
        MyComboBoxWaluta.SelectedValue = "-1"

    End Sub

    Private Sub Laduj_dane()

        ' On any failure the prepare button is disabled, so no report can be requested without the
        ' permissions and lookup tables.
        Try

            'Komunikat
            Funkcje.Message_Connecting()

            'Uprawnienia
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            'Załadowanie tabel
            Fk_wspolne_okresy_bilansoweTableAdapter.Fill(DataSetWspolne.fk_wspolne_okresy_bilansowe)
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(DataSetWspolne.fk_wspolne_waluty)

            'Komunikat
            Funkcje.Message_Clear()

        Catch ex As Exception

            'Buton
            ButtonPrzygotuj.Enabled = False

            'Komunikat
            Funkcje.Message_NotConnected(ex)

        End Try

    End Sub

    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object,
                                      ByVal e As System.EventArgs) _
                                      Handles ButtonPrzygotuj.Click

        Try

            ' Without the view permission, no query runs and only a message is shown.
            If uprawnienia.przegladanie Then

                'Czyszczenie raportu
                ReportViewer1.Clear()

                'Komunikat
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")

                'Załadowanie raportu
                Fk_wydruk_sald_obrotow_odwrotneTableAdapter.Fill(DataSetKonta.fk_wydruk_sald_obrotow_odwrotne,
                                                                 Me.id_okres_bilansowy,
                                                                 Val(Me.myComboBoxMiesiac.SelectedValue),
                                                                 myMaskedTextBoxKontoOd.Text,
                                                                 myMaskedTextBoxKontoDo.Text,
                                                                 Val(myComboBoxPodsumowanie.Text),
                                                                 IIf(myCheckBoxTylkoNiezerowe.Checked = True, 1, 0),
                                                                 IIf(myCheckBoxTylkoNiezeroweSalda.Checked = True, 1, 0),
                                                                 Val(MyComboBoxWaluta.SelectedValue),
                                                                 Stan.oBazaDanych.UserID,
                                                                 MyMaskedTextBoxNip.Text)

                'Parameters
                Dim parameters(14) As ReportParameter
                ' The array is declared with upper bound 14, so it holds 15 slots (0 to 14), and
                ' each one is filled below. SetParameters fails if a name here is missing from the
                ' report definition.
                parameters(0) = New ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                parameters(1) = New ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                parameters(2) = New ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                parameters(3) = New ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                parameters(4) = New ReportParameter("poziom", myComboBoxPodsumowanie.Text, False)
                parameters(5) = New ReportParameter("tylko_niezerowe", IIf(myCheckBoxTylkoNiezerowe.Checked = True, "1", "0").ToString, False)
                parameters(6) = New ReportParameter("tylko_niezerowe_salda", IIf(myCheckBoxTylkoNiezeroweSalda.Checked = True, "1", "0").ToString, False)
                parameters(7) = New ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                ' "0" is sent only when the type combo reads exactly "Analityczny". Any other text
                ' gives "1".
                parameters(8) = New ReportParameter("typ_wydruku", IIf(myComboBoxTyp.Text = "Analityczny", "0", "1").ToString, False)
                ' Both headers come from the first row. If the header table is empty, Rows(0)
                ' throws, and the Catch below reports it.
                parameters(9) = New ReportParameter("naglowek1", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
                parameters(10) = New ReportParameter("naglowek2", DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
                parameters(11) = New ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                parameters(12) = New ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                parameters(13) = New ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                parameters(14) = New ReportParameter("nip", Trim(MyMaskedTextBoxNip.Text), False)

                'Raport
                ReportViewer1.LocalReport.SetParameters(parameters)
                ' Renders using the rows just filled into DataSetKonta.
                Me.ReportViewer1.RefreshReport()

                'Komunikat
                Funkcje.Message_Clear()

            Else

                'Komunikat
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")

            End If


        Catch ex As Exception

            'Komunikat
            Funkcje.Message_Clear()

            'Error
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Shared by both account range boxes. Any key other than Enter is ignored.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object,
                                        ByVal e As System.Windows.Forms.KeyEventArgs) _
                                        Handles myMaskedTextBoxKontoDo.KeyDown,
                                        myMaskedTextBoxKontoOd.KeyDown

        'Zmienne
        Dim obiekt_TextBox As MaskedTextBox
        Dim sKonto As String
        Dim vData As Object

        'Pobranie typu kontrolki
        obiekt_TextBox = DirectCast(sender, MaskedTextBox)

        '[ENTER]
        If e.KeyCode = Keys.Enter Then

            'Przygotowanie kodu konta
            sKonto = obiekt_TextBox.Text.Trim

            ' A blank code skips the lookup entirely.
            If sKonto <> "" Then

                ' A DBNull id means the code is not an account in this balance period, so the list
                ' opens filtered by the typed text.
                If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, sKonto) Is DBNull.Value Then

                    'Wykaz kont
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    oFormKontaWykaz.Definuj_Filtr(sKonto)
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then

                        ' The chosen account replaces the typed code. If the dialog is cancelled,
                        ' the text stays unchanged and a warning is shown.
                        obiekt_TextBox.Text = oFormKontaWykaz.sWynik

                    Else

                        'Message
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")

                    End If

                Else

                    'Podanie nazwy
                    vData = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, sKonto)
                    ' For a known code, the account name is shown in the main window's message
                    ' area.
                    If Not vData Is DBNull.Value Then
                        Stan.oMdiForm.WyswietlKomunikat(vData)
                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Leaving the box normalises its contents with WyczyscNip.
    ''' </summary>
    Private Sub MyTextBoxNip_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyMaskedTextBoxNip.Leave

        Dim maskedTextBox As MaskedTextBox = DirectCast(sender, MaskedTextBox)

        Funkcje.WyczyscNip(maskedTextBox)

    End Sub

    ''' <summary>
    ''' The checks run one after another and only ever set Handled to True, so a key is blocked if
    ''' any single rule rejects it.
    ''' </summary>
    Private Sub MyMaskedTextBoxNip_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress

        Dim maskedTextBox As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        Dim nip As String

        nip = maskedTextBox.Text.Trim

        ' Backspace (8) skips every rule below, so it is never blocked by this
        ' handler.
        If Asc(e.KeyChar) <> 8 Then

            ' The length is that of the text before this key is added, so a key is refused once
            ' more than 11 characters are already typed, and a digit once ten digits are.
            If nip.Length > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso nip.Count(Function(c) Char.IsDigit(c)) >= 10) Then
                e.Handled = True 'Dziesieciocyfrowy NIP
            End If

            If nip.Length > 0 Then
                ' And binds tighter than Or, and neither operator short-circuits. A letter is
                ' refused after a leading digit, and a digit is refused after a single leading
                ' letter. For example, after "1" the key "A" is blocked, after "A" the key "5" is
                ' blocked, but after "AB" the key "5" passes.
                If Char.IsDigit(nip(0)) And Char.IsLetter(e.KeyChar) Or nip.Length = 1 And Char.IsLetter(nip(0)) And Char.IsDigit(e.KeyChar) Then
                    e.Handled = True
                End If
            End If

            ' Code 42 is '*'. It is accepted only as the third character and only after two
            ' letters, so "PL" followed by '*' passes, while "P1" followed by '*' is blocked.
            If Asc(e.KeyChar) = 42 Then
                If nip.Length <> 2 Then
                    e.Handled = True
                Else
                    If Not Char.IsLetter(nip(0)) Or Not Char.IsLetter(nip(1)) Then e.Handled = True
                End If
            Else
                ' With exactly two characters typed, a third character may not be a letter.
                If nip.Length = 2 Then
                    If Char.IsLetter(e.KeyChar) Then e.Handled = True
                End If
            End If

            ' Once a '*' is present, every further key except code 8 is blocked.
            If nip.Contains("*") Then e.Handled = True 'Nowy NIP nie moze zawierac gwiazdki

        End If

        ' Enter also goes through the rules above, but normalisation runs whatever Handled was set
        ' to.
        If Asc(e.KeyChar) = 13 Then ' Enter
            Funkcje.WyczyscNip(maskedTextBox)
        End If

    End Sub

End Class
