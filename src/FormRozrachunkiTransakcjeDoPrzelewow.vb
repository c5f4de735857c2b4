' Lists the transactions due for payment in one balance period, lets the user tick the ones to
' pay, and exports the ticked ones as bank transfers to a file. Loading fills the data set and
' reads the permissions and the period state. After that, every filter change, tick or reload runs
' the same chain: Ustaw_Filtr rebuilds the BindingSource filter, Oblicz recounts the sums and the
' readiness flag, Wyswietl_Sumy shows them, and Ustaw_klawisze re-enables the keys. Export saves
' each ticked row under one timestamp, fetches the export lines for that timestamp and writes them
' in the configured encoding; if no file is written, it deletes the saved transfers by the same
' timestamp. Filter fields, payment method and window state carry over between sessions through
' Stan.oUstawienia.
Imports System.IO
Imports System.Text

Public Class FormRozrachunkiTransakcjeDoPrzelewow

    ''' <summary>
    ''' Key used together with the user ID to look up this form's permissions in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "FAKTURY_DO_ZAPLATY"

    'zmienne pobrane z bazy danych dla bież. użytkownika
    Private uprawnienia As Funkcje.Uprawnienia

    'ustawienia
    Private ustawienie As Ustawienie_formularza
    ''' <summary>
    ''' Saved under the form name: the window state from the base class plus the account, journal
    ''' and payment method filters. Ustaw_formularz restores them and FormClosing writes them back.
    ''' sposob_zaplaty -1 means no payment method filter.
    ''' </summary>
    Public Class Ustawienie_formularza
        Inherits Ustawienia.Ustawienie
        Public konto_ksiegowe As String = ""
        Public dziennik As String = ""
        Public sposob_zaplaty As Integer = -1
    End Class

    'zmienne globalne
    Private id_okres_bilansowy As Integer = 0

    'zmienne widoków
    Private suma_przelewow_ogolem As Decimal = 0
    ''' <summary>
    ''' Four totals rebuilt by Oblicz: 'ogolem' sums the whole data table, 'widocznych' only the
    ''' rows the grid filter leaves visible, and the 'zaznaczonych' pair counts ticked rows only.
    ''' </summary>
    Private suma_przelewow_widocznych As Decimal = 0
    Private suma_przelewow_zaznaczonych_ogolem As Decimal = 0
    Private suma_przelewow_zaznaczonych_widocznych As Decimal = 0
    ''' <summary>
    ''' True only when at least one row is ticked and no ticked row lacks a bank account or already
    ''' has transfers; set by Oblicz, it gates F5 and the settle button.
    ''' </summary>
    Private status As Boolean = False

    'zmienne stanu i błędów
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' zamkniety starts True, so the form behaves as an archived period until Laduj_dane reads the
    ''' real state. Any load failure sets problemy, and nothing here clears it again, so editing and
    ''' export stay locked.
    ''' </summary>
    Private problemy As Boolean = False

    Sub New(ByVal par_id_okres_bilansowy As Integer)
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy

        ' The shared SQL helper and every table adapter use the one connection held by
        ' Stan.oBazaDanych.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_rachunki_bankoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_rozrachunki_eksportuj_przelewyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_sposoby_zaplatyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        PrzelewyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' Only the transaction list query gets the configured command timeout.
        Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)


        'odczytanie ustawień
        ustawienie = Stan.oUstawienia.Odczytaj(Me.Name, New Ustawienie_formularza)
        ' Restores the window state saved at the last close.
        WindowState = ustawienie.pFormWindowState

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()

            ' Payment methods are loaded through FillBy__plus_wszystkie; Ustaw_Filtr treats any
            ' combo text containing 'Wszystkie' as no payment method filter.
            Me.Fk_wspolne_rachunki_bankoweTableAdapter.FillBy__procedury_eksportu(DataSetWspolne.fk_wspolne_rachunki_bankowe, id_okres_bilansowy)
            Me.Fk_wspolne_sposoby_zaplatyTableAdapter.FillBy__plus_wszystkie(DataSetWspolne.fk_wspolne_sposoby_zaplaty)

            Laduj_dane()

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        ' Runs even when loading failed. With problemy set, Ustaw_formularz makes the grid
        ' read-only and Ustaw_klawisze disables F5, F11 and the settle button.
        Try

            ' Oblicz must run before Ustaw_klawisze because it sets status, which the F5 and
            ' settle-button states read.
            Oblicz()

            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            Ustaw_Filtr()
            Wyswietl_Sumy()


            RozliczeniaMyDataGridView.Select()

        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    '-------- procedury wspólne ------------------------------------------------

    Private Sub Laduj_dane()
        ' Permissions and the period state are read again on every call, so F5 and F11 pick up
        ' database changes made since the form opened. Rows are filled only with view permission;
        ' otherwise the table keeps whatever it held.
        Try
            Funkcje.Message_Connecting()

            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)

            If uprawnienia.przegladanie = True Then
                Fk_rozrachunki_wykaz_transakcji_do_przelewowTableAdapter.Fill(DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_do_przelewow, id_okres_bilansowy)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()

        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Ticking rows is an edit, so it needs a clean load, an open period and edit permission.
        RozliczeniaMyDataGridView.ReadOnly = problemy Or zamkniety Or (uprawnienia.edycja = False)

        ' A closed period hides the tick column entirely, so nothing can be marked for transfer.
        checkbox_column.Visible = Not zamkniety

        ' Restores the persisted account, payment method and journal filters; the other filter
        ' fields start empty.
        MyStringBoxKontoKsiegowe.Text = ustawienie.konto_ksiegowe
        MyComboBoxSposobZaplaty.SelectedValue = ustawienie.sposob_zaplaty
        MyStringBoxDziennik.Text = ustawienie.dziennik

    End Sub

    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Odblokowane applies the state rules; Zablokowane disables every action except moving between
    ''' rows. F5 and the settle button also need status from the last Oblicz and edit permission,
    ''' while F11 needs only a clean load and an open period.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        If nStan = KlawiszeBlokada.Odblokowane Then
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = True
            KontaMyBindingNavigator.OdblokowaneENT = False
            KontaMyBindingNavigator.OdblokowaneF5 = Not problemy And Not zamkniety And status And uprawnienia.edycja
            KontaMyBindingNavigator.OdblokowaneF11 = Not problemy And Not zamkniety
            MyButtonRozlicz.Enabled = Not problemy And Not zamkniety And status And uprawnienia.edycja
        Else
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = False
            KontaMyBindingNavigator.OdblokowaneENT = False
            KontaMyBindingNavigator.OdblokowaneF5 = False
            KontaMyBindingNavigator.OdblokowaneF11 = False
            MyButtonRozlicz.Enabled = False
        End If

        KontaMyBindingNavigator.OdblokowaneMOVE = True

        KontaMyBindingNavigator.WidoczneDEL = False
        KontaMyBindingNavigator.WidoczneINS = False
        KontaMyBindingNavigator.WidoczneESC = True
        KontaMyBindingNavigator.WidoczneENT = False
        KontaMyBindingNavigator.WidoczneF5 = True
        KontaMyBindingNavigator.WidoczneF11 = True

        ' F5 is labelled as the transfer export and F11 as refresh; GridView_KeyDownHandler
        ' handles both.
        KontaMyBindingNavigator.BindingNavigatorF5.Text = "Przelewy (F5)"
        KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"

    End Sub

    ''' <summary>
    ''' Clears the BindingSource filter and resets every filter control to its empty value,
    ''' including the account and journal fields restored from settings. -1 in the payment combo and
    ''' an unchecked date picker mean no filter.
    ''' </summary>
    Private Sub Usun_Filtr()
        FkrozrachunkiwykaztransakcjidoprzelewowBindingSource.RemoveFilter()
        Naglowek.Napis1.Text = ""

        MyStringBoxKontrahent.Text = ""
        MyStringBoxFaktura.Text = ""
        MyStringBoxDziennik.Text = ""
        MyStringBoxKontoKsiegowe.Text = ""
        MyDecimalBoxKwota.myValue = 0
        MyCheckBoxTylkoPrzeterminowane.Checked = False
        MyCheckBoxTylkoZaznaczone.Checked = False
        MyComboBoxSposobZaplaty.SelectedValue = -1
        MyDataTimePickerDataFaktury.Checked = False

    End Sub

    Private Sub Ustaw_Filtr()
        Try
            Dim strFilter As String = ""

            ' Each clause reads 'condition OR off-switch', so an empty or unset control makes its
            ' clause true for every row. {3} and {4} bound the amount to one whole unit: typing
            ' 120.75 gives Int 120 and 121, keeping amounts from 120.00 up to but not including
            ' 121.00. Any amount below 1 gives {3}=0 and switches that clause off. {11} is
            ' formatted MM/dd/yyyy in the invariant culture to fit the #...# date literal of
            ' DataView expressions.
            Dim strFilterTemplate As String _
                = " (nazwa_konta like '%{0}%' OR '{0}'='') " _
                & "AND (dziennik like '%{1}%' OR '{1}'='') " _
                & "AND (tresc like '%{2}%' OR '{2}'='') " _
                & "AND ((kwota_do_zaplaty>={3} AND kwota_do_zaplaty<{4}) OR {3}=0) " _
                & "AND (checkbox={5} OR {5}=false ) " _
                & "AND (termin_platnosci<='{7}' OR {6}=false) " _
                & "AND (konto like '{8}%' OR '{8}'='') " _
                & "AND (sposob_zaplaty like '%{9}%' OR '{9}' like '%Wszystkie%') " _
                & "AND ({10}=false OR data_dokumentu=#{11}#)"

            ' The filter is built only if at least one control differs from its reset value;
            ' otherwise strFilter stays empty and the filter is removed.
            If MyStringBoxKontrahent.Text.Trim <> String.Empty _
                Or MyStringBoxKontoKsiegowe.Text.Trim <> String.Empty _
                Or MyStringBoxDziennik.Text.Trim <> String.Empty _
                Or MyStringBoxFaktura.Text.Trim <> String.Empty _
                Or MyDecimalBoxKwota.myValue <> 0 _
                Or MyCheckBoxTylkoZaznaczone.Checked _
                Or MyCheckBoxTylkoPrzeterminowane.Checked _
                Or MyComboBoxSposobZaplaty.SelectedValue <> -1 _
                Or MyDataTimePickerDataFaktury.Checked Then
                ' Single quotes are doubled so typed text cannot close the quoted literals in the
                ' expression. Booleans are formatted as True or False, which the expression parser
                ' reads as boolean values.
                strFilter = String.Format _
                ( _
                     strFilterTemplate _
                    , MyStringBoxKontrahent.Text.Trim.Replace("'", "''") _
                    , MyStringBoxDziennik.Text.Trim.Replace("'", "''") _
                    , MyStringBoxFaktura.Text.Trim.Replace("'", "''") _
                    , Int(MyDecimalBoxKwota.myValue) _
                    , Int(MyDecimalBoxKwota.myValue) + 1 _
                    , MyCheckBoxTylkoZaznaczone.Checked _
                    , MyCheckBoxTylkoPrzeterminowane.Checked _
                    , Today() _
                    , MyStringBoxKontoKsiegowe.Text.Trim.Replace("'", "''") _
                    , MyComboBoxSposobZaplaty.Text.Replace("'", "''") _
                    , MyDataTimePickerDataFaktury.Checked _
                    , MyDataTimePickerDataFaktury.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) _
                )
            End If

            ' An empty filter goes through Usun_Filtr, which also resets the controls and clears
            ' the FILTR label in the header.
            If strFilter = "" Then
                Usun_Filtr()
            Else
                FkrozrachunkiwykaztransakcjidoprzelewowBindingSource.Filter = strFilter
                Naglowek.Napis1.Text = "FILTR"
            End If
        Catch ex As Exception
            Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Shows only ticked rows by clearing every other filter field and setting the ticked-only
    ''' check. The export relies on this, so the grid rows it walks are the ticked ones.
    ''' </summary>
    Private Sub Ustaw_Filtr_Zaznaczone()
        Usun_Filtr()
        MyCheckBoxTylkoZaznaczone.Checked = True
        Ustaw_Filtr()
    End Sub

    ''' <summary>
    ''' Ticked totals go to the transfer boxes and the totals of all rows to the invoice boxes; the
    ''' spaces in the format are literal digit-group separators.
    ''' </summary>
    Private Sub Wyswietl_Sumy()

        MyMaskedTextBoxSumaPrzelewowWidocznych.Text = String.Format("{0:### ### ##0.00}", suma_przelewow_zaznaczonych_widocznych)
        MyMaskedTextBoxSumaPrzelewowOgolem.Text = String.Format("{0:### ### ##0.00}", suma_przelewow_zaznaczonych_ogolem)

        MyMaskedTextBoxSumaFakturWidocznych.Text = String.Format("{0:### ### ##0.00}", suma_przelewow_widocznych)
        MyMaskedTextBoxSumaFakturOgolem.Text = String.Format("{0:### ### ##0.00}", suma_przelewow_ogolem)

    End Sub

    ''' <summary>
    ''' Works in two passes: first over the grid rows, which hold only rows passing the current
    ''' filter, for the visible sums; then over every row of the data table for the overall sums. A
    ''' row counts as ticked when its checkbox value is anything but DBNull. liczba_zaznaczonych
    ''' adds up across both passes, and only its zero check is used.
    ''' </summary>
    Private Sub Oblicz()

        Dim row As DataGridViewRow
        Dim liczba_zaznaczonych As Integer = 0

        suma_przelewow_ogolem = 0
        suma_przelewow_widocznych = 0
        suma_przelewow_zaznaczonych_ogolem = 0
        suma_przelewow_zaznaczonych_widocznych = 0
        ' status starts True and is cleared by any ticked row without a bank account or with
        ' kwota_przelewow above zero, or when nothing is ticked. Example: two ticked rows, one
        ' with kwota_przelewow 50, leave status False and F5 disabled.
        status = True

        'oblicz sumę
        For Each row In RozliczeniaMyDataGridView.Rows
            suma_przelewow_widocznych += row.Cells("kwota_do_zaplaty_column").Value

            If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                suma_przelewow_zaznaczonych_widocznych += row.Cells("kwota_do_zaplaty_column").Value
                liczba_zaznaczonych += 1
                If row.Cells("konto_bankowe_column").Value = "" _
                    Or row.Cells("kwota_przelewow_column").Value > 0 Then
                    status = False
                End If
            End If
        Next

        Dim dtb As DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_do_przelewowDataTable = Me.DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_do_przelewow
        Dim dr As DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_do_przelewowRow

        For Each dr In dtb.Rows
            suma_przelewow_ogolem += dr("kwota_do_zaplaty")
            If dr("checkbox") IsNot DBNull.Value Then
                suma_przelewow_zaznaczonych_ogolem += dr("kwota_do_zaplaty")
                liczba_zaznaczonych += 1
                If dr("konto_bankowe") = "" _
                    Or dr("kwota_przelewow") > 0 Then
                    status = False
                End If
            End If
        Next

        ' With no ticked row in either pass, the export stays disabled.
        If liczba_zaznaczonych = 0 Then
            status = False
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when every ticked row was saved by fk_rozrachunki_zapisz_przelew, the
    ''' export lines were fetched and the file was written. Every saved transfer shares
    ''' data_eksportu, which is passed again to fetch the export lines and, on a later failure, to
    ''' delete the batch through fk_rozrachunki_skasuj_przelewy. A missing bank account or export
    ''' procedure shows a message; an empty bank account table returns False with no message.
    ''' </summary>
    Private Function Zapisz_przelewy() As Boolean

        Dim row As DataGridViewRow
        Dim przelew_eksport As DataSetRozrachunki.fk_rozrachunki_eksportuj_przelewyRow

        Dim data_eksportu As DateTime = Now()
        Dim data_dokumentu As Date = Today
        Dim liczba_przelewow As Integer
        Dim pomyslnie As Boolean = True

        Dim sciezka_i_plik_eksportu As String = ""
        Dim filtr_plikow As String = ""
        Dim kodowanie As String = ""
        Dim eksportowane_przelewy As String = ""

        'przelicz w widoku (moga być filtry i zaznaczone)
        Ustaw_Filtr_Zaznaczone()
        ' After Ustaw_Filtr_Zaznaczone above, the grid holds the ticked rows that the save loop
        ' below walks.
        Oblicz()
        Wyswietl_Sumy()

        ' Drops the milliseconds so the timestamp holds whole seconds; this one value goes to the
        ' save, fetch and delete calls for the batch.
        data_eksportu = data_eksportu.AddMilliseconds(-data_eksportu.Millisecond)

        If Not MyComboBoxRachunkiBankowe.SelectedValue Is Nothing Then
            If DataSetWspolne.fk_wspolne_rachunki_bankowe.Rows.Count > 0 Then
                Dim rachunek_row As DataSetWspolne.fk_wspolne_rachunki_bankoweRow = DataSetWspolne.fk_wspolne_rachunki_bankowe.FindByid_rachunek_bankowy(MyComboBoxRachunkiBankowe.SelectedValue)
                If Not rachunek_row Is Nothing Then
                    ' A bank account without an export procedure cannot produce a file, so nothing
                    ' is saved.
                    If RTrim(rachunek_row.procedura_eksportu) <> "" Then
                        For Each row In RozliczeniaMyDataGridView.Rows
                            If row.Cells("checkbox_column").Value IsNot DBNull.Value Then

                                Try
                                    ' The description is the row's tresc, right-trimmed. When the
                                    ' account's dolaczanie_uwag is 'Tak', a space and the row's
                                    ' uwagi are added first.
                                    liczba_przelewow = PrzelewyTableAdapter.fk_rozrachunki_zapisz_przelew( _
                                     id_okres_bilansowy _
                                    , data_eksportu _
                                    , MyComboBoxRachunkiBankowe.SelectedValue _
                                    , row.Cells("id_dekret_column").Value _
                                    , data_dokumentu _
                                    , row.Cells("kwota_do_zaplaty_column").Value _
                                    , Nothing _
                                    , RTrim(row.Cells("tresc_column").Value + IIf(rachunek_row.dolaczanie_uwag = "Tak", " " + row.Cells("uwagi_column").Value, "")) _
                                )

                                    ' Each call must report exactly one affected row. A failure or
                                    ' exception marks the batch failed, but the loop still saves
                                    ' the remaining rows; the delete by timestamp below then
                                    ' removes them all.
                                    pomyslnie = pomyslnie And (liczba_przelewow = 1)
                                Catch ex As Exception
                                    pomyslnie = False
                                End Try

                            End If
                        Next

                        If pomyslnie = True Then
                            Try
                                Fk_rozrachunki_eksportuj_przelewyTableAdapter.Fill(Me.DataSetRozrachunki.fk_rozrachunki_eksportuj_przelewy, data_eksportu)
                            Catch ex As Exception
                                pomyslnie = False
                            End Try

                            ' An empty result also counts as failure. The first row supplies the
                            ' file name, dialog filter and encoding for the whole batch.
                            pomyslnie = pomyslnie And (Me.DataSetRozrachunki.fk_rozrachunki_eksportuj_przelewy.Count > 0)

                            If pomyslnie = True Then
                                przelew_eksport = Me.DataSetRozrachunki.fk_rozrachunki_eksportuj_przelewy.Rows(0)
                                pomyslnie = pomyslnie And (RTrim(przelew_eksport.plik) <> "")
                                sciezka_i_plik_eksportu = RTrim(przelew_eksport.plik)
                                filtr_plikow = RTrim(przelew_eksport.filtr)
                                kodowanie = RTrim(przelew_eksport.kodowanie)
                            End If
                        End If

                        If pomyslnie = True Then
                            ' Each fetched row becomes one line of the file, ended with CRLF.
                            For Each przelew_eksport In Me.DataSetRozrachunki.fk_rozrachunki_eksportuj_przelewy
                                eksportowane_przelewy += przelew_eksport.przelew + vbCrLf
                            Next

                            Dim dlgSave As SaveFileDialog
                            dlgSave = New SaveFileDialog

                            dlgSave.FileName = sciezka_i_plik_eksportu

                            dlgSave.InitialDirectory = Stan.oBazaDanych.WartoscKluczaTabeliKonfiguracja("katalog_przelewow")
                            ' Takes the last three characters of the suggested path as the
                            ' extension: 'przelewy.txt' gives 'txt'.
                            dlgSave.DefaultExt = StrReverse(Mid(StrReverse(sciezka_i_plik_eksportu), 1, 3))
                            ' Appends an all-files entry: a filter 'Pliki|*.txt' becomes
                            ' 'Pliki|*.txt|Wszystkie pliki|*.*', and an empty filter leaves only
                            ' 'Wszystkie pliki|*.*'.
                            dlgSave.Filter = filtr_plikow + IIf(filtr_plikow = "", "", "|") + "Wszystkie pliki|*.*"
                            dlgSave.FilterIndex = 1

                            ' The text is encoded once as UTF-8 and converted to the encoding
                            ' named by kodowanie, which must be a name that Encoding.GetEncoding
                            ' accepts.
                            Dim utf8 As Encoding = Encoding.GetEncoding("utf-8")
                            Dim nEncoding As Encoding = Encoding.GetEncoding(kodowanie)
                            Dim utfBytes As Byte() = utf8.GetBytes(eksportowane_przelewy)
                            Dim nBytes As Byte() = Encoding.Convert(utf8, nEncoding, utfBytes)

                            ' Shows the save dialog again until a write succeeds, which returns
                            ' True at once, or the user answers No. A cancelled dialog and a
                            ' failed write both lead to the question.
                            Do
                                If dlgSave.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    sciezka_i_plik_eksportu = dlgSave.FileName

                                    Try
                                        File.WriteAllBytes(sciezka_i_plik_eksportu, nBytes)
                                        Return True
                                    Catch ex As Exception
                                    End Try
                                End If
                            Loop While Funkcje.MessageBox_Pytanie("Przelewy nie zostały zapisane do pliku. Spróbować ponownie zapisać plik? ") <> DialogResult.No

                            'tu trzeba dokonac storno przelewow przez usunięcie ich
                            Try
                                ' Once the user gives up, the saved transfers are removed by
                                ' timestamp, so no transfers stay recorded for a batch that has no
                                ' file.
                                PrzelewyTableAdapter.fk_rozrachunki_skasuj_przelewy(data_eksportu)
                            Catch ex As Exception
                            End Try

                            Return False

                        Else

                            Try
                                ' The save or the fetch failed, so the partly saved batch is
                                ' deleted by timestamp before the error message.
                                PrzelewyTableAdapter.fk_rozrachunki_skasuj_przelewy(data_eksportu)
                            Catch ex As Exception
                            End Try

                            Funkcje.MessageBox_Error("Wystąpił problem z eksportem przelewów!")

                        End If
                    Else
                        Funkcje.MessageBox_Error("Nie została zdefiniowana procedura eksportu przelewów!")
                    End If
                Else
                    Funkcje.MessageBox_Error("Nie został wybrany rachunek bankowy!")
                End If
            End If

        Else
            Funkcje.MessageBox_Error("Nie został wybrany rachunek bankowy!")
        End If

        Return False

    End Function

    ''' <summary>
    ''' F5 exports, F11 reloads after confirmation and Escape closes the form; events already marked
    ''' handled are ignored.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RozliczeniaMyDataGridView.KeyDown
        If e.Handled = True Then
            Exit Sub
        End If

        If e.KeyCode = Keys.F5 Then

            ' Commits a pending cell edit, so a tick made just before F5 is in the data when
            ' Zapisz_przelewy reads it.
            RozliczeniaMyDataGridView.EndEdit()
            ' Export needs the uruchamianie permission, which is separate from the edit permission
            ' that enables F5.
            If uprawnienia.uruchamianie = True Then
                If Zapisz_przelewy() Then
                    ' After a successful export the data is reloaded and the filters cleared.
                    ' Oblicz runs before Ustaw_klawisze so the buttons reflect the fresh data.
                    Laduj_dane()
                    Usun_Filtr()
                    Oblicz()
                    Wyswietl_Sumy()
                    Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień (uruchamianie) do eksportu przelewów.")
            End If
        ElseIf e.KeyCode = Keys.F11 Then
            If Funkcje.MessageBox_Pytanie("Usunąć zaznaczenia faktur, usunąć filtry," & vbCrLf & "i ponownie załadować dane z bazy danych ?") = DialogResult.Yes Then
                RozliczeniaMyDataGridView.EndEdit()
                Laduj_dane()
                Usun_Filtr()
                Oblicz()
                Wyswietl_Sumy()
                Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Swallows Enter and Escape key characters at form level; the actions for those keys run from
    ''' the KeyDown handlers.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
        ElseIf e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' A tick in the checkbox column at first only makes the cell dirty. Committing it at once puts
    ''' the new value in the cell, so the sums, the key states and the row error text update on
    ''' every click, not when the cell is left.
    ''' </summary>
    Private Sub RozliczeniaMyDataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles RozliczeniaMyDataGridView.CurrentCellDirtyStateChanged
        Dim dataGridView As DataGridView = CType(sender, DataGridView)
        If dataGridView.IsCurrentCellDirty Then
            dataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Oblicz()
            Wyswietl_Sumy()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            Me.Refresh()

            WyswietlError(RozliczeniaMyDataGridView.CurrentRow)
        End If
    End Sub

    ''' <summary>
    ''' Sends the button through the F5 branch of the key handler, so both share the permission
    ''' check and the post-export refresh.
    ''' </summary>
    Private Sub MyButtonRozlicz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyButtonRozlicz.Click
        RozliczeniaMyDataGridView.Select()
        GridView_KeyDownHandler(RozliczeniaMyDataGridView, New KeyEventArgs(Keys.F5))
    End Sub

    ''' <summary>
    ''' Any ticked amount left means the transfers were not exported, so closing needs confirmation.
    ''' The settings are written whether or not the close is cancelled.
    ''' </summary>
    Private Sub FormRozrachunkiTransakcjeDoPrzelewow_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If suma_przelewow_zaznaczonych_ogolem <> 0 Then
            If Funkcje.MessageBox_Pytanie("Przelewy nie zostały wyeksportowane!" & vbCrLf & "Zamknąć formularz ?") <> DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
        ustawienie = New Ustawienie_formularza
        ustawienie.pFormWindowState = Me.WindowState
        ustawienie.konto_ksiegowe = MyStringBoxKontoKsiegowe.Text
        ustawienie.dziennik = MyStringBoxDziennik.Text
        ustawienie.sposob_zaplaty = MyComboBoxSposobZaplaty.SelectedValue
        Stan.oUstawienia.Zapisz(Me.Name, ustawienie)
    End Sub

    '-------- filtry

    Private Sub MyStringBoxFiltry_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles MyStringBoxKontrahent.KeyUp, MyStringBoxDziennik.KeyUp, MyStringBoxFaktura.KeyUp, MyDecimalBoxKwota.KeyUp, MyStringBoxKontoKsiegowe.KeyUp

        ' Enter is ignored here because the KeyDown handler already moved focus to the grid, and
        ' Escape returns focus to the grid. Any other key reapplies the filter and sums after each
        ' keystroke.
        If e.KeyCode <> Keys.Enter Then
            If e.KeyCode = Keys.Escape Then
                RozliczeniaMyDataGridView.Select()
                e.Handled = True
            Else
                Ustaw_Filtr()
                Oblicz()
                Wyswietl_Sumy()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter leaves the filter field for the grid and is marked handled, so it goes no further.
    ''' </summary>
    Private Sub MyStringBoxFiltry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyStringBoxKontrahent.KeyDown, MyStringBoxDziennik.KeyDown, MyStringBoxFaktura.KeyDown, MyDecimalBoxKwota.KeyDown, MyStringBoxKontoKsiegowe.KeyDown
        If e.KeyCode = Keys.Enter Then
            RozliczeniaMyDataGridView.Select()
            e.Handled = True
        End If
    End Sub

    Private Sub MyDecimalBoxKwota_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode <> Keys.Enter Then
            If e.KeyCode = Keys.Escape Then
                RozliczeniaMyDataGridView.Select()
                e.Handled = True
            Else
                Ustaw_Filtr()
                Oblicz()
                Wyswietl_Sumy()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ustaw_Filtr turns the payment filter on by the combo's value (-1 means off) but matches rows
    ''' by its displayed text.
    ''' </summary>
    Private Sub MyComboBoxSposobZaplaty_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyComboBoxSposobZaplaty.SelectedIndexChanged
        Ustaw_Filtr()
        Oblicz()
        Wyswietl_Sumy()
        RozliczeniaMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Clears all filters, then recalculates the sums for the now unfiltered grid.
    ''' </summary>
    Private Sub MyButtonUsunFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyButtonUsunFiltr.Click
        Usun_Filtr()
        Oblicz()
        Wyswietl_Sumy()
        RozliczeniaMyDataGridView.Select()
    End Sub


    Private Sub MyButtonPokazTylkoZaznaczone_Click(sender As Object, e As EventArgs) Handles MyButtonPokazTylkoZaznaczone.Click
        Ustaw_Filtr_Zaznaczone()
        Oblicz()
        Wyswietl_Sumy()
        RozliczeniaMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Handled on MouseClick, which setting Checked in code does not raise, so Usun_Filtr and
    ''' Ustaw_Filtr_Zaznaczone can change the box without triggering this handler.
    ''' </summary>
    Private Sub MyCheckBoxTylkoPrzeterminowane_MouseClick(sender As Object, e As MouseEventArgs) Handles MyCheckBoxTylkoPrzeterminowane.MouseClick
        Ustaw_Filtr()
        Oblicz()
        Wyswietl_Sumy()
        RozliczeniaMyDataGridView.Select()
    End Sub

    Private Sub MyCheckBoxTylkoZaznaczone_MouseClick(sender As Object, e As MouseEventArgs) Handles MyCheckBoxTylkoZaznaczone.MouseClick
        Ustaw_Filtr()
        Oblicz()
        Wyswietl_Sumy()
        RozliczeniaMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Applies to ticked rows the same rules Oblicz uses for status: a missing or blank bank
    ''' account is checked first, then earlier transfers above zero. Unticked rows have their error
    ''' text cleared.
    ''' </summary>
    Private Sub WyswietlError(ByVal oRow As DataGridViewRow)

        If oRow.Cells("checkbox_column").Value IsNot DBNull.Value Then
            If oRow.Cells("konto_bankowe_column").Value Is DBNull.Value Then
                oRow.ErrorText = "Brak rachunku bankowego kontrahenta!"
            ElseIf LTrim(oRow.Cells("konto_bankowe_column").Value) = "" Then
                oRow.ErrorText = "Brak rachunku bankowego kontrahenta!"
            ElseIf LTrim(oRow.Cells("kwota_przelewow_column").Value) > 0 Then
                oRow.ErrorText = "Wykonano już przelew!"
            Else
                oRow.ErrorText = ""
            End If
        Else
            oRow.ErrorText = ""
        End If

    End Sub

    ''' <summary>
    ''' Colours each cell except those in column 6. Unticked rows are black; ticked rows that would
    ''' block export (no bank account, or transfers above zero) are red; ticked rows ready to send
    ''' are blue. The checks run in the same order as in WyswietlError.
    ''' </summary>
    Private Sub RozliczeniaMyDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles RozliczeniaMyDataGridView.CellFormatting

        If e.ColumnIndex <> 6 Then
            If RozliczeniaMyDataGridView.Rows(e.RowIndex).Cells("checkbox_column").Value Is DBNull.Value Then
                e.CellStyle.ForeColor = System.Drawing.Color.Black
                e.CellStyle.SelectionForeColor = System.Drawing.Color.Black
            ElseIf RozliczeniaMyDataGridView.Rows(e.RowIndex).Cells("konto_bankowe_column").Value Is DBNull.Value Then
                e.CellStyle.ForeColor = System.Drawing.Color.Red
                e.CellStyle.SelectionForeColor = System.Drawing.Color.Red
            ElseIf RozliczeniaMyDataGridView.Rows(e.RowIndex).Cells("konto_bankowe_column").Value = "" Then
                e.CellStyle.ForeColor = System.Drawing.Color.Red
                e.CellStyle.SelectionForeColor = System.Drawing.Color.Red
            ElseIf RozliczeniaMyDataGridView.Rows(e.RowIndex).Cells("kwota_przelewow_column").Value > 0 Then
                e.CellStyle.ForeColor = System.Drawing.Color.Red
                e.CellStyle.SelectionForeColor = System.Drawing.Color.Red
            Else
                e.CellStyle.ForeColor = System.Drawing.Color.Blue
                e.CellStyle.SelectionForeColor = System.Drawing.Color.Blue
            End If
        End If
    End Sub

    Private Sub MyDataTimePickerDataFaktury_KeyDown(sender As Object, e As KeyEventArgs) _
    Handles MyDataTimePickerDataFaktury.KeyDown
        If e.KeyCode = Keys.Enter Then
            RozliczeniaMyDataGridView.Select()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the text filter fields: Escape returns focus to the grid, and other keys reapply the
    ''' filter and sums.
    ''' </summary>
    Private Sub MyDataTimePickerDataFaktury_KeyUp(sender As Object, e As KeyEventArgs) _
    Handles MyDataTimePickerDataFaktury.KeyUp
        If e.KeyCode <> Keys.Enter Then
            If e.KeyCode = Keys.Escape Then
                RozliczeniaMyDataGridView.Select()
                e.Handled = True
            Else
                Ustaw_Filtr()
                Oblicz()
                Wyswietl_Sumy()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Picking a date with the mouse raises only ValueChanged, so the filter is reapplied here as
    ''' well. A date changed by typing therefore runs the chain twice, once here and once on KeyUp.
    ''' </summary>
    Private Sub MyDataTimePickerDataFaktury_ValueChanged(sender As Object, e As EventArgs) _
        Handles MyDataTimePickerDataFaktury.ValueChanged
        Ustaw_Filtr()
        Oblicz()
        Wyswietl_Sumy()
    End Sub

    Private Sub MyDataTimePicker1_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub MyDataTimePicker1_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub
End Class
