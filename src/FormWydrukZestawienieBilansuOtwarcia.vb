''' <summary>
''' Prints the opening balance statement for one balance period. The period is fixed by the
''' constructor; the month, currency and filters come from the controls.
''' </summary>
Public Class FormWydrukZestawienieBilansuOtwarcia
    ''' <summary>
    ''' Indeks formularza.
    ''' </summary>
    Private sygnatura As String = "ZESTAWIENIE_BO"
    ''' <summary>
    ''' Uprawnienia dostępu.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Id okresu bilansowego
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Id okresu.
    ''' </summary>
    Private id_okres As Integer = 0
    '
    ' deklaracja formularzy: wykaz kont
    '
    Private oFormKontaWykaz As FormKontaWykaz
    ''' <summary>
    ''' Konstruktor klasy - pobranie i wypełnienie formularza oraz kontrolek domyślnymi wartościami.
    ''' </summary>
    ''' <param name="par_id_okres_bilansowy">id okresu bilansowego</param>
    ''' <param name="par_id_okres">id okresu</param>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

        ' This call is required by the designer.
        '
        InitializeComponent()
        ' These styles let the form raise Click and DoubleClick itself.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        '
        ' wypełnienie danych przekazywanych parametrem
        '
        id_okres_bilansowy = par_id_okres_bilansowy
        ' Load uses this to preselect the month. id_okres_bilansowy drives every query and account
        ' lookup.
        id_okres = par_id_okres
        '
        ' inicjalizacja funkcji dostępu
        '
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        '
        ' inicjalizacja połączenia dla table adapter
        '
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' Every adapter and Funkcje.SQL use the one connection object from Stan.oBazaDanych.
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        '
        Fk_wydruk_bilansu_otwarciaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        '        
        Fk_wydruk_bilansu_otwarciaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
        '
        'definicja formularzy: wykaz kont
        '
        oFormKontaWykaz = New FormKontaWykaz(id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)

    End Sub

    Private Sub FormWydrukZestawienieBilansuOtwarcia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must run before the selections below, because the month and currency lists stay
        ' empty until filled there.
        Laduj_dane()
        '
        myComboBoxMiesiac.SelectedValue = id_okres
        ' Setting Text on a DropDownList only selects an existing item. "3" and "Analityczny" are
        ' among the designer items.
        myComboBoxPodsumowanie.Text = "3"
        myComboBoxTyp.Text = "Analityczny"
        ' Preselects the entry with id_waluta "-1" from the list that FillBy__plus_wszystkie
        ' loads.
        MyComboBoxWaluta.SelectedValue = "-1"
    End Sub

    Private Sub Laduj_dane()
        '
        Try
            Funkcje.Message_Connecting()
            '
            ' pobranie definicji uprawnień na podstawie nazwy formularza i uzytkownika (nazwy logowania)
            '
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            '
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
            ' Only periods of the balance period passed to the constructor are offered as months.
            Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, Me.id_okres_bilansowy)
            Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
            Me.Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)
            '
            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Nothing in this form enables the button again, so after a failed load no report can
            ' be prepared from this instance.
            Me.myButtonPrzygotuj.Enabled = False
            '
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Viewing rights are checked on every click. Fill's arguments must stay in the order of the
    ''' adapter's query. The balance period comes from the constructor; everything else comes from
    ''' the controls.
    ''' </summary>
    Private Sub ButtonPrzygotuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myButtonPrzygotuj.Click
        '
        ' kliknięcie przycisku
        '
        Try
            '
            ' czy sa uprawnienia do przeglądania
            '
            If uprawnienia.przegladanie Then
                '
                ' czyszczenie raportu
                '
                Me.ReportViewer1.Clear()
                '
                ' komunikat
                '
                Funkcje.Message_Connecting("Przygotowanie raportu. Proszę czekać ...")
                '
                ' pobranie danych raportu
                '
                Me.Fk_wydruk_bilansu_otwarciaTableAdapter.Fill(Me.DataSetKonta.fk_wydruk_bilansu_otwarcia, id_okres_bilansowy, CInt(Val(myComboBoxMiesiac.SelectedValue)), myMaskedTextBoxKontoOd.Text, myMaskedTextBoxKontoDo.Text, CInt(Val(myComboBoxPodsumowanie.Text)), IIf(myCheckBoxTylkoNiezerowe.Checked, 1, 0), IIf(myCheckBoxTylkoNiezeroweSalda.Checked, 1, 0), CInt(Val(MyComboBoxWaluta.SelectedValue)), Stan.oBazaDanych.UserID, MyMaskedTextBoxNip.Text)
                '
                ' refresh report
                '
                Dim ListParameters(14) As Microsoft.Reporting.WinForms.ReportParameter
                '
                ListParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
                ' This needs a selected month. With no selection, SelectedValue is Nothing,
                ' ToString throws, and the Catch below handles it.
                ListParameters(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)
                ListParameters(2) = New Microsoft.Reporting.WinForms.ReportParameter("konto_od", Trim(myMaskedTextBoxKontoOd.Text), False)
                ListParameters(3) = New Microsoft.Reporting.WinForms.ReportParameter("konto_do", Trim(myMaskedTextBoxKontoDo.Text), False)
                ' The raw text goes to the report, while Fill converts it with CInt(Val(...)).
                ' With the items "0" to "9", both carry the same level.
                ListParameters(4) = New Microsoft.Reporting.WinForms.ReportParameter("poziom", myComboBoxPodsumowanie.Text, False)
                ' The report gets these flags as the strings "1"/"0", while Fill got the integers
                ' 1/0. Both must follow the same checkbox.
                ListParameters(5) = New Microsoft.Reporting.WinForms.ReportParameter("tylko_niezerowe", IIf(myCheckBoxTylkoNiezerowe.Checked, "1", "0").ToString, False)
                ListParameters(6) = New Microsoft.Reporting.WinForms.ReportParameter("tylko_niezerowe_salda", IIf(myCheckBoxTylkoNiezeroweSalda.Checked, "1", "0").ToString, False)
                ListParameters(7) = New Microsoft.Reporting.WinForms.ReportParameter("id_waluta", Trim(MyComboBoxWaluta.SelectedValue.ToString), False)
                ' Any text other than "Analityczny", "Syntetyczny" included, sends "1".
                ListParameters(8) = New Microsoft.Reporting.WinForms.ReportParameter("typ_wydruku", IIf(myComboBoxTyp.Text = "Analityczny", "0", "1").ToString, False)
                ' The header comes only from the first row. An empty header table throws here,
                ' after Fill has already run, and the Catch reports it as a failed report.
                ListParameters(9) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek1").ToString, False)
                ListParameters(10) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0)("naglowek2").ToString, False)
                ListParameters(11) = New Microsoft.Reporting.WinForms.ReportParameter("miesiac", Trim(myComboBoxMiesiac.Text), False)
                ListParameters(12) = New Microsoft.Reporting.WinForms.ReportParameter("waluta", Trim(MyComboBoxWaluta.Text), False)
                ListParameters(13) = New Microsoft.Reporting.WinForms.ReportParameter("uzytkownik", Trim(Stan.oBazaDanych.UserID), False)
                ' This is the last slot of ListParameters(14), which holds 15 elements (0 to 14).
                ' Adding a parameter needs the bound raised.
                ListParameters(14) = New Microsoft.Reporting.WinForms.ReportParameter("nip", Trim(MyMaskedTextBoxNip.Text), False)
                '
                ' odswierzenie raportu
                '
                ReportViewer1.LocalReport.SetParameters(ListParameters)
                ' This runs after SetParameters, so the report renders the rows Fill just loaded
                ' through the binding sources wired up in the designer.
                Me.ReportViewer1.RefreshReport()
                '
                ' czyszczenie komunikatu
                '
                Funkcje.Message_Clear()
            Else
                ' brak uprawnień
                '
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
            End If
        Catch ex As System.Exception
            '
            ' czyszczenie komunikatu
            '
            Funkcje.Message_Clear()
            '
            Funkcje.MessageBox_Error("Wystąpił problem z przygotowaniem raportu !", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles Enter in either account field. An empty field is ignored and a known account shows
    ''' its name. An unknown account opens the account list filtered by the typed text and writes
    ''' the chosen account into the field that raised the event.
    ''' </summary>
    Private Sub myMaskedTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myMaskedTextBoxKontoOd.KeyDown, myMaskedTextBoxKontoDo.KeyDown
        Dim oPoleMaskowane As MaskedTextBox
        Dim Pattern As String
        Dim Value As Object
        If e.KeyCode = Keys.Enter Then
            '
            ' maskedTextbox whos has focus
            '
            oPoleMaskowane = CType(sender, MaskedTextBox)
            '
            ' actual text in KeyDown referer object
            '
            Pattern = oPoleMaskowane.Text.Trim
            '
            ' patern whould no be empty
            '
            If Pattern <> "" Then
                '
                ' proba pobrania id_konta dla podanego konta bez zakresu
                '
                Value = Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, Pattern)
                '
                ' czy bylo przypisane id_konta
                '
                If Value Is System.DBNull.Value Then
                    '
                    ' nie przypisano id_konta
                    '
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKontaTyloDoOdczytu
                    ' The single FormKontaWykaz built in the constructor serves both account
                    ' fields. Its mode and filter are set again before each ShowDialog.
                    oFormKontaWykaz.Definuj_Filtr(Pattern)
                    '
                    ' pokazanie formularza
                    '
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        '
                        ' formularz zwrocil poprawny wybor konta - same synt
                        '
                        oPoleMaskowane.Text = oFormKontaWykaz.sWynik
                        '
                    Else
                        '
                        ' brak wyboru
                        '
                        Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                        '
                    End If
                Else
                    '
                    ' przypisano id_konta - wyswietlenie nazwy konta
                    '
                    Dim Nazwa_konta As Object
                    '
                    Nazwa_konta = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, Pattern)
                    '
                    If Nazwa_konta IsNot System.DBNull.Value Then
                        '
                        Stan.oMdiForm.WyswietlKomunikat(Nazwa_konta)
                        '
                    End If
                End If
            End If
            '
        End If
        '
    End Sub

    Private Sub MyTextBoxNip_Leave(sender As Object, e As EventArgs) Handles MyMaskedTextBoxNip.Leave
        Dim oPoleMaskowane As MaskedTextBox
        oPoleMaskowane = CType(sender, MaskedTextBox)
        '
        ' jezeli nic nie wpisano w polu, to znaczy ze jest doniego mask dodatkowalitera na oznaczenie producenta programu
        ' dlatego nalezy pole zresetowac
        '
        Funkcje.WyczyscNip(oPoleMaskowane)
    End Sub

    ''' <summary>
    ''' Checks each key typed into the NIP field against the trimmed text as it was before the key.
    ''' Backspace (8) skips every check. Any other key, Enter included, is refused when the text is
    ''' longer than 11 characters or already holds a '*', and a digit after ten digits. Enter
    ''' always runs Funkcje.WyczyscNip at the end, even when the checks refused it.
    ''' </summary>
    Private Sub MyMaskedTextBoxNip_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyMaskedTextBoxNip.KeyPress
        Dim oPoleMaskowane As MaskedTextBox
        '
        ' odwolanie
        '
        oPoleMaskowane = CType(sender, MaskedTextBox)
        '
        ' pattern
        '
        Dim Pattern As String = oPoleMaskowane.Text.Trim
        '
        ' weryfikacja wprowadzanych danych - warunkui sprawdzenia
        '
        ' 1. nalezy sprawdzic przypadek gdy pierwszy znak jest LITERA a przyciskany jest KLAWISZ CYFRA
        ' 2. przypadek gdy pierwszy znak jest LITERA, drugi tez literaa przyciskany jest KLAWISZ CYFRA
        ' 3. sprawdzenie aby przypadkowo wpisac liczba wieksz√≥ od 11
        ' 4. sprawdzenie gdy dwa pierwsze znaki to LITERY a przycisniety klawisz nie jest gwiazdka
        ' 5. gdy pierwszy znak jest gwiazdk√≥ a drugi nie jest literƒÖ
        ' 6. gdy przycisniento gwiazdke i juz jest jedna w tekscie
        ' 7. weryfikacja poprawnego formatu kodu TYLKO gdy 11 znaków i przyciśnięto ENTER
        '
        ' wartosci klawiszy pomocniczych
        '
        ' kod ascii klawisza BACKSPACE ma wartosc 8. jezeli w tekstnie pola
        ' edycyjny przycisnieto ten klawisz to zdarzenie to jest oanlizowane
        '
        ' w warunku 6. gwiazdka moze wystapic tylko jeden raz
        '
        ' SPRAWDZENIE WPROWADZANYCH DANYCH
        '
        ' sprawdzane tylko gdy pole edycyjne nie jest puste
        ' 
        ' jezel przycisnieto klawisz BACKSPACE to nie nalezy weryfikowac wprowadzanych danych
        '
        ' RESZTA PRZYPADKÓW OBSLUGIWANA JEST PRZEZ MASKE
        '
        If Asc(e.KeyChar) <> 8 Then
            '
            ' CHECK 3 5 7
            '
            If Pattern.Length > 11 OrElse (Char.IsDigit(e.KeyChar) AndAlso Pattern.Count(Function(c) Char.IsDigit(c)) >= 10) Then e.Handled = True

            '
            ' WARUNKI SPRAWDZENIA 4,1,6
            ' pattern.Length >= 1 to 6 i na odwrac
            '
            If Pattern.Length > 0 Then
                '
                ' CHECK 4
                '
                If Char.IsDigit(Pattern(0)) And Char.IsLetter(e.KeyChar) Then
                    ' A text that starts with a digit takes no letters, so "12" refuses 'A'.
                    e.Handled = True
                Else
                    '
                    ' CHECK 6
                    '
                    If Pattern.Length = 1 And Char.IsLetter(Pattern(0)) And Char.IsDigit(e.KeyChar) Then
                        ' A single leading letter refuses a digit, so "P" refuses '1'. Two typed
                        ' characters are therefore two letters or two digits.
                        e.Handled = True
                    End If
                End If
            End If
            '
            ' sprawdzane tylko gdy 1 ZNAK to LITERA a ten znak jest LITERA
            ' CHECK 2
            '
            If Asc(e.KeyChar) = 42 Then
                '
                ' sprawdzenie tylko gdy przyciskany jest klawisz gwiazki
                ' CHECK 5
                If Pattern.Length <> 2 Then
                    ' '*' is never the first, second or fourth character; an empty field or "P"
                    ' refuses it.
                    e.Handled = True
                Else
                    ' '*' is taken only after two letters, so "PL" accepts it but "12" does not.
                    ' After that, the Contains check below refuses every key except Backspace.
                    If Not Char.IsLetter(Pattern(0)) Or Not Char.IsLetter(Pattern(1)) Then
                        e.Handled = True
                    End If
                End If
            Else
                '
                ' CHECK 1
                '
                If Pattern.Length = 2 AndAlso Char.IsLetter(e.KeyChar) = True Then
                    ' A third letter is refused, so "PLA" cannot be typed.
                    e.Handled = True
                End If
            End If
            '
            If Pattern.Contains("*") Then e.Handled = True
            '
        End If
        '
        ' jezeli wcisnieto ENTER
        ' to jest czyszczenie gwiazdki
        '
        If Asc(e.KeyChar) = 13 Then Funkcje.WyczyscNip(oPoleMaskowane)
    End Sub
    '
End Class
