''' <summary>
''' Lets the user tick unsettled entries of one account in one balance period and settle them
''' against each other pair by pair. Each tick (checkbox value 1, unticked is DBNull) reruns Oblicz,
''' which totals the ticked rows, picks a settlement mode and prepares a RozliczenieTransakcji for
''' the next pair; its outcome in status enables F5 and the Rozlicz button. Rozlicz repeats Oblicz
''' and one database settlement call per pair, removing or rewriting grid rows after each success,
''' until no valid pair remains. Load runs loading, preselection and Oblicz before Ustaw_formularz,
''' whose column visibility depends on a flag Oblicz sets.
''' </summary>
Public Class FormRozrachunkiTransakcjeNierozliczone

#Region "POLA I STAŁE"

    ''' <summary>
    ''' Form signature sent together with the user ID to fetch this user's permissions for this
    ''' form.
    ''' </summary>
    Private sygnatura As String = "TRANSAKCJE_NIEROZLICZONE"
    ''' <summary>
    ''' Decoded permissions: przegladanie decides whether the list is filled, edycja whether the
    ''' grid, F5, F12, Space and the Rozlicz button can be used.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Keys passed in by the caller; the balance period and account filter the loaded rows and the
    ''' account header. id_okres is only stored here, since the settlement call takes its period
    ''' from MyComboBoxOkres.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_okres As Integer = 0
    Private id_konto As Integer = 0
    'Parametr pozwala na oznaczenie (zaznaczenie) wybranych dokumentów
    Private id_dekret_oznaczony = 0

    ''' <summary>
    ''' Totals of all grid rows, ticked or not, recomputed by every Oblicz and handed to the owner
    ''' in both events.
    ''' </summary>
    Private ogolem_wn As Decimal = 0
    Private ogolem_ma As Decimal = 0
    ''' <summary>
    ''' Totals of the ticked rows only, in base and in currency amounts, shown by Wyswietl_Sumy.
    ''' </summary>
    Private suma_wn As Decimal = 0
    Private suma_ma As Decimal = 0
    Private suma_wn_waluta As Decimal = 0
    Private suma_ma_waluta As Decimal = 0
    ''' <summary>
    ''' Exchange difference of the prepared pair; copied only in the Pojedyncze mode when the pair
    ''' passes its checks.
    ''' </summary>
    Private roznice_kursowe As Decimal = 0
    ''' <summary>
    ''' Set by Oblicz once any row, ticked or not, has a currency; Oblicz never sets it back to
    ''' False. Ustaw_formularz uses it to show the currency columns and boxes.
    ''' </summary>
    Private rozliczenia_walutowe As Boolean = False

    ''' <summary>
    ''' Counts of ticked rows: a row counts on the wn side when wn is positive or ma negative, on
    ''' the ma side when ma is positive or wn negative, so one row can count on both sides or on
    ''' neither.
    ''' </summary>
    Private liczba_zaznaczonych_transakcji As Integer = 0
    Private liczba_zaznaczonych_transakcji_wn As Integer = 0
    Private liczba_zaznaczonych_transakcji_ma As Integer = 0

    ''' <summary>
    ''' True only when the last Oblicz prepared a pair that passed RozliczenieTransakcji.Oblicz;
    ''' Rozlicz keeps looping while it stays True.
    ''' </summary>
    Private status As Boolean = False
    ''' <summary>
    ''' Mode and pair chosen by the last Oblicz; both are reset at its start.
    ''' </summary>
    Private tryb_rozliczania As TrybyRozliczania = TrybyRozliczania.Nieokreslony
    Private oRozliczenie As RozliczenieTransakcji = Nothing

    ''' <summary>
    ''' Starts True so the form behaves as read-only until Laduj_dane reads the real state of the
    ''' balance period.
    ''' </summary>
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' Only ever set to True, on a loading or setup failure; it then locks the grid and the editing
    ''' keys for the rest of the form's life.
    ''' </summary>
    Private problemy As Boolean = False

    ''' <summary>
    ''' Bold blue style put on every cell of a ticked row.
    ''' </summary>
    Private oOznaczonyStyl As DataGridViewCellStyle

    ''' <summary>
    ''' Rozliczono is raised after a settlement run, Zakonczono on closing; both carry the totals of
    ''' all rows.
    ''' </summary>
    Public Event Rozliczono(ByVal sender As Object, ByVal e As Zmieniono_EventArgs)
    Public Event Zakonczono(ByVal sender As Object, ByVal e As Zmieniono_EventArgs)

    'Do rozliczania transakcji
    Public Enum TrybyRozliczania
        Nieokreslony
        Pojedyncze
        Wielokrotne
        WielokrotneDwustronne
    End Enum

    ''' <summary>
    ''' Argument of Ustaw_klawisze: Odblokowane applies the normal rules, any other value disables
    ''' every action key.
    ''' </summary>
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane
    End Enum

    ''' <summary>
    ''' Works out how two grid rows offset each other: which row disappears, what the other row's
    ''' amounts become, and the exchange difference, doing the same calculation separately for base
    ''' and currency amounts. The form fills row1 and row2, calls Oblicz and, only when it returns
    ''' True, sends the fields to the database and applies them to the grid.
    ''' </summary>
    Public Class RozliczenieTransakcji

        ''' <summary>
        ''' The two rows being settled; row1 is the anchor row in the multi-row modes.
        ''' </summary>
        Public row1 As DataGridViewRow
        Public row2 As DataGridViewRow
        'Dekret 1
        Public row1_do_skasowania As DataGridViewRow
        Public row2_do_skasowania As DataGridViewRow
        Public id_dekret1 As Integer = 0
        Public id_dekret2 As Integer = 0
        Public wn1 As Decimal = 0
        Public wn2 As Decimal = 0
        Public ma1 As Decimal = 0
        Public ma2 As Decimal = 0
        ''' <summary>
        ''' New amounts for a row that stays; only its nonzero side is reduced, the other side stays
        ''' 0. They reach the grid only when the row is not removed.
        ''' </summary>
        Public wn1_nowa_wartosc As Decimal = 0
        Public ma1_nowa_wartosc As Decimal = 0
        Public wn2_nowa_wartosc As Decimal = 0
        Public ma2_nowa_wartosc As Decimal = 0
        Public kwota_dekretu1 As Decimal = 0
        Public kwota_dekretu2 As Decimal = 0
        ''' <summary>
        ''' Absolute balances of each row, of both rows together, and the smaller and larger of the
        ''' two single ones; the smaller one is the amount that gets settled.
        ''' </summary>
        Public modul_saldo1 As Decimal = 0
        Public modul_saldo2 As Decimal = 0
        Public modul_saldo As Decimal = 0
        Public modul_saldo_mniejsze As Decimal = 0
        Public modul_saldo_wieksze As Decimal = 0
        ''' <summary>
        ''' Amount taken off each row: the smaller balance carrying the sign of that row's wn+ma.
        ''' </summary>
        Public kwota_wyksiegowania1 As Decimal = 0
        Public kwota_wyksiegowania2 As Decimal = 0
        'Waluty
        Public row1_do_skasowania_waluta As DataGridViewRow
        Public row2_do_skasowania_waluta As DataGridViewRow
        Public id_dekret1_waluta As Integer = 0
        Public id_dekret2_waluta As Integer = 0
        Public wn1_waluta As Decimal = 0
        Public wn2_waluta As Decimal = 0
        Public ma1_waluta As Decimal = 0
        Public ma2_waluta As Decimal = 0
        Public wn1_nowa_wartosc_waluta As Decimal = 0
        Public ma1_nowa_wartosc_waluta As Decimal = 0
        Public wn2_nowa_wartosc_waluta As Decimal = 0
        Public ma2_nowa_wartosc_waluta As Decimal = 0
        ''' <summary>
        ''' -1 means the row has no currency; Oblicz resets these before reading the rows.
        ''' </summary>
        Public id_waluta1 As Integer = 0
        Public id_waluta2 As Integer = 0
        Public kwota_dekretu1_waluta As Decimal = 0
        Public kwota_dekretu2_waluta As Decimal = 0
        Public modul_saldo1_waluta As Decimal = 0
        Public modul_saldo2_waluta As Decimal = 0
        Public modul_saldo_waluta As Decimal = 0
        Public modul_saldo_mniejsze_waluta As Decimal = 0
        Public modul_saldo_wieksze_waluta As Decimal = 0
        Public kwota_wyksiegowania1_waluta As Decimal = 0
        Public kwota_wyksiegowania2_waluta As Decimal = 0
        ''' <summary>
        ''' Exchange rates of the two rows; they stay 0 for a row without a currency.
        ''' </summary>
        Public kurs1 As Decimal = 0
        Public kurs2 As Decimal = 0
        ''' <summary>
        ''' Base-amount difference from settling the same currency at two rates, rounded to 2
        ''' decimals.
        ''' </summary>
        Public roznice_kursowe As Decimal = 0

        'FLAGA TESTÓW
        Dim status As Boolean = False


        ''' <summary>
        ''' Rows are set through row1 and row2 after construction, as the form does.
        ''' </summary>
        Public Sub New()

        End Sub

        Public Sub New(ByVal par_row1 As DataGridViewRow, ByVal par_row2 As DataGridViewRow)
            row1 = par_row1
            row2 = par_row2
        End Sub

        ''' <summary>
        ''' Returns True only when every check passes: the pair offsets in both base and currency
        ''' amounts, the currencies agree, and something is actually settled. Example: row1 wn 100,
        ''' row2 ma 40 give balances 100 and 40 and a joint balance 60 ≤ 100, so 40 is settled on
        ''' both; row2 is marked for removal and row1 keeps wn 100 − 40 = 60, ma 0. Two wn rows of
        ''' 100 and 40 give a joint balance 140 &gt; 100 and fail.
        ''' </summary>
        Public Function Oblicz()

            'OBLICZENIA DLA DEKRETU

            'FLAGA TESTÓW
            status = True

            ' Every result field is reset so nothing from an earlier pair leaks into this one.
            row1_do_skasowania = Nothing
            row2_do_skasowania = Nothing

            wn1 = 0
            ma1 = 0
            wn2 = 0
            ma2 = 0

            wn1_nowa_wartosc = 0
            ma1_nowa_wartosc = 0
            wn2_nowa_wartosc = 0
            ma2_nowa_wartosc = 0

            ' wn and ma must hold numbers here; a DBNull in these cells throws on conversion to
            ' Decimal.
            id_dekret1 = row1.Cells("id_dekret_column").Value
            wn1 = row1.Cells("wn_column").Value
            ma1 = row1.Cells("ma_column").Value

            id_dekret2 = row2.Cells("id_dekret_column").Value
            wn2 = row2.Cells("wn_column").Value
            ma2 = row2.Cells("ma_column").Value

            ' For a row with an amount on one side only, wn+ma is that amount, so its sign
            ' separates a normal entry from a negative one.
            kwota_dekretu1 = wn1 + ma1
            kwota_dekretu2 = wn2 + ma2
            modul_saldo1 = Math.Abs(wn1 - ma1)
            modul_saldo2 = Math.Abs(wn2 - ma2)
            ' Rows on opposite sides partly cancel, so this joint balance cannot exceed the larger
            ' single one; rows on the same side add up and exceed it, which the status check below
            ' rejects.
            modul_saldo = Math.Abs(((wn1 - ma1) + wn2 - ma2))
            modul_saldo_mniejsze = Math.Min(modul_saldo1, modul_saldo2)
            modul_saldo_wieksze = Math.Max(modul_saldo1, modul_saldo2)
            kwota_wyksiegowania1 = modul_saldo_mniejsze * Math.Sign(kwota_dekretu1)
            kwota_wyksiegowania2 = modul_saldo_mniejsze * Math.Sign(kwota_dekretu2)

            'FLAGA TESTÓW
            'Moduł sumy salda wybranych dokumentów nie może być większy niż największy moduł salda wybranych dokumentów.
            status = status And (modul_saldo <= modul_saldo_wieksze)

            ' The row with the smaller or equal balance is used up and marked for removal, the
            ' other one is reduced. With equal balances, e.g. wn 50 against ma 50, both rows are
            ' marked.
            If modul_saldo1 <= modul_saldo2 Then
                row1_do_skasowania = row1
            Else
                ' Only the nonzero side is reduced, so wn 100, ma 0 becomes wn 60, ma 0 when 40 is
                ' settled.
                If wn1 <> 0 Then
                    wn1_nowa_wartosc = wn1 - kwota_wyksiegowania1
                End If
                If ma1 <> 0 Then
                    ma1_nowa_wartosc = ma1 - kwota_wyksiegowania1
                End If
            End If

            ' Mirror of the rule above for row2; because of < against <=, exactly one row survives
            ' unless the balances are equal.
            If modul_saldo2 <= modul_saldo1 Then
                row2_do_skasowania = row2
            Else
                If wn2 <> 0 Then
                    wn2_nowa_wartosc = wn2 - kwota_wyksiegowania2
                End If
                If ma2 <> 0 Then
                    ma2_nowa_wartosc = ma2 - kwota_wyksiegowania2
                End If
            End If

            'OBLICZENIA DLA WALUT


            row1_do_skasowania_waluta = Nothing
            ' The currency pass repeats the same rules on the currency columns with its own
            ' removal flags; both passes are reconciled at the end.
            row2_do_skasowania_waluta = Nothing

            wn1_waluta = 0
            ma1_waluta = 0
            wn2_waluta = 0
            ma2_waluta = 0

            wn1_nowa_wartosc_waluta = 0
            ma1_nowa_wartosc_waluta = 0
            wn2_nowa_wartosc_waluta = 0
            ma2_nowa_wartosc_waluta = 0

            ' -1 stays when the currency cell is DBNull, and kurs is read only when a currency is
            ' present.
            id_waluta1 = -1
            id_waluta2 = -1

            kurs1 = 0
            kurs2 = 0

            roznice_kursowe = 0

            id_dekret1_waluta = row1.Cells("id_dekret_column").Value
            wn1_waluta = row1.Cells("wn_waluta_column").Value
            ma1_waluta = row1.Cells("ma_waluta_column").Value

            id_dekret2_waluta = row2.Cells("id_dekret_column").Value
            wn2_waluta = row2.Cells("wn_waluta_column").Value
            ma2_waluta = row2.Cells("ma_waluta_column").Value

            If row1.Cells("id_waluta_column").Value IsNot DBNull.Value Then
                id_waluta1 = row1.Cells("id_waluta_column").Value
                kurs1 = row1.Cells("kurs_column").Value
            End If

            If row2.Cells("id_waluta_column").Value IsNot DBNull.Value Then
                id_waluta2 = row2.Cells("id_waluta_column").Value
                kurs2 = row2.Cells("kurs_column").Value
            End If

            ' Same formulas and checks as the base pass, applied to the currency columns.
            kwota_dekretu1_waluta = wn1_waluta + ma1_waluta
            kwota_dekretu2_waluta = wn2_waluta + ma2_waluta
            modul_saldo1_waluta = Math.Abs(wn1_waluta - ma1_waluta)
            modul_saldo2_waluta = Math.Abs(wn2_waluta - ma2_waluta)
            modul_saldo_waluta = Math.Abs(((wn1_waluta - ma1_waluta) + wn2_waluta - ma2_waluta))
            modul_saldo_mniejsze_waluta = Math.Min(modul_saldo1_waluta, modul_saldo2_waluta)
            modul_saldo_wieksze_waluta = Math.Max(modul_saldo1_waluta, modul_saldo2_waluta)
            kwota_wyksiegowania1_waluta = modul_saldo_mniejsze_waluta * Math.Sign(kwota_dekretu1_waluta)
            kwota_wyksiegowania2_waluta = modul_saldo_mniejsze_waluta * Math.Sign(kwota_dekretu2_waluta)

            'FLAGA TESTÓW
            'Moduł sumy salda wybranych dokumentów nie może być większy niż największy moduł salda wybranych dokumentów.
            status = status And (modul_saldo_waluta <= modul_saldo_wieksze_waluta)

            'Dekret 1 i 2 muszą być w walutach lub jeden z dekretów nie może być w walucie
            status = status And (id_waluta1 = -1 Or id_waluta2 = -1 Or id_waluta1 = id_waluta2)

            ' Marking follows the same smaller-balance rule; when both currency balances are 0,
            ' both rows are marked here, so for such pairs the base pass alone decides what is
            ' removed.
            If modul_saldo1_waluta <= modul_saldo2_waluta Then
                row1_do_skasowania_waluta = row1
            Else
                If wn1_waluta <> 0 Then
                    wn1_nowa_wartosc_waluta = wn1_waluta - kwota_wyksiegowania1_waluta
                End If
                If ma1_waluta <> 0 Then
                    ma1_nowa_wartosc_waluta = ma1_waluta - kwota_wyksiegowania1_waluta
                End If
            End If

            If modul_saldo2_waluta <= modul_saldo1_waluta Then
                row2_do_skasowania_waluta = row2
            Else
                If wn2_waluta <> 0 Then
                    wn2_nowa_wartosc_waluta = wn2_waluta - kwota_wyksiegowania2_waluta
                End If
                If ma2_waluta <> 0 Then
                    ma2_nowa_wartosc_waluta = ma2_waluta - kwota_wyksiegowania2_waluta
                End If
            End If


            'FLAGA TESTÓW
            If id_waluta1 = id_waluta2 And id_waluta1 <> -1 And kurs1 > 0 And kurs2 > 0 Then
                ' Example: 40 units settled at rates 4.50 and 4.30 give Round(40 × 0.20, 2) =
                ' 8.00. Computed only when both rows share one currency with positive rates;
                ' otherwise it stays 0.
                roznice_kursowe = Math.Round(Math.Abs(kwota_wyksiegowania1_waluta) * Math.Abs(kurs1 - kurs2), 2)
            End If


            'FLAGA TESTÓW
            'Rozliczenie nie może wyksięgować tego samego dekretu wynikowo
            status = status And (kwota_wyksiegowania1 <> 0 Or kwota_wyksiegowania2 <> 0 Or kwota_wyksiegowania1_waluta <> 0 Or kwota_wyksiegowania2_waluta <> 0)

            ' A row is removed only when both passes mark it; otherwise both flags are cleared and
            ' the row is rewritten instead. A row marked only in the base pass keeps base new
            ' values of 0 from the reset above, so its base amounts become 0.
            If row1_do_skasowania Is Nothing Or row1_do_skasowania_waluta Is Nothing Then
                row1_do_skasowania = Nothing
                row1_do_skasowania_waluta = Nothing
            End If

            If row2_do_skasowania Is Nothing Or row2_do_skasowania_waluta Is Nothing Then
                row2_do_skasowania = Nothing
                row2_do_skasowania_waluta = Nothing
            End If

            ' The fields stay filled even when False is returned; the form checks the result
            ' before using them.
            Return status

        End Function

    End Class

    ''' <summary>
    ''' Event data holding the wn and ma totals of all grid rows at the moment of raising.
    ''' </summary>
    Public Class Zmieniono_EventArgs
        Inherits EventArgs

        Public kwota_wn As Decimal = 0
        Public kwota_ma As Decimal = 0

        Public Sub New(ByVal par_kwota_wn As Decimal, ByVal par_kwota_ma As Decimal)
            kwota_wn = par_kwota_wn
            kwota_ma = par_kwota_ma
        End Sub

    End Class


#End Region

#Region "KONSTRUKTORY"

    ''' <summary>
    ''' Binds all table adapters and the shared SQL helper to the application's open connection
    ''' before any loading; the Load handler does the loading itself.
    ''' </summary>
    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_id_konto As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        id_konto = par_id_konto

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        ' The list query gets the command timeout held in Stan.nCommandTimeout.
        Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' Restores the window state that FormClosing saved under this form's Name.
        Dim oUstawienie As Ustawienia.Ustawienie
        oUstawienie = Stan.oUstawienia.Odczytaj(Me.Name)
        If oUstawienie IsNot Nothing Then
            WindowState = oUstawienie.pFormWindowState
        End If

        ' Style for ticked rows: bold Arial 9 in blue, which stays blue when the row is selected.
        oOznaczonyStyl = New DataGridViewCellStyle()
        oOznaczonyStyl.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        oOznaczonyStyl.ForeColor = Color.Blue
        oOznaczonyStyl.SelectionForeColor = Color.Blue

    End Sub

    ''' <summary>
    ''' Opens with one entry preselected: Oznacz_Pozycje ticks the row whose id_dekret equals
    ''' par_id_dekret.
    ''' </summary>
    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_id_konto As Integer, ByVal par_id_dekret As Integer)
        Me.New(par_id_okres_bilansowy, par_id_okres, par_id_konto)
        id_dekret_oznaczony = par_id_dekret
    End Sub

#End Region

#Region "LOAD"
    ''' <summary>
    ''' Two separate Try blocks, so the form is still set up, and locked through problemy, when
    ''' loading fails. Order matters: ticking the preselected row before Oblicz lets it count, and
    ''' Oblicz sets rozliczenia_walutowe before Ustaw_formularz reads it.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            Funkcje.Message_Connecting()
            Laduj_dane()
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try

        Try
            Oznacz_Pozycje()
            Oblicz()
            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            Wyswietl_Sumy()
            Me.RozliczeniaMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Also called by F11 to reload. Without przegladanie the list stays unfilled, but the account
    ''' header, the period list and the period state are still read.
    ''' </summary>
    Private Sub Laduj_dane()

        Try
            'Sprawdzamy uprawnienia
            Funkcje.Message_Connecting()
            ' Permissions are read first because they decide whether the list is filled.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__id_konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, id_konto)
            ' Fills the period list with open periods plus an undefined entry; the chosen value is
            ' passed to the settlement call.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete_plus_nieokreslony(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)

            'Laduj dane
            If uprawnienia.przegladanie = True Then
                Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter.Fill__id_okres_bilansowy__id_konto(Me.DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_do_rozliczenia, id_okres_bilansowy, id_konto)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            ' True when the balance period is closed; the form then acts as an archive view.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try

    End Sub

#End Region

#Region "USTAWIENIA WYGLĄDU STARTOWEGO FORMULARZA"

    ''' <summary>
    ''' Applies the loaded state to the header, grid and panels; the account panel is filled from
    ''' the first loaded account row when there is one.
    ''' </summary>
    Private Sub Ustaw_formularz()

        If zamkniety = True Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        'Nie ma żadnej zaznaczonej sesji
        MyComboBoxOkres.SelectedValue = -1

        'Panel dolny
        RozliczeniaMyDataGridView.ReadOnly = problemy Or zamkniety Or (Not uprawnienia.edycja)
        ' Currency columns and boxes are shown only when Oblicz has found a row with a currency.
        Waluta_column.Visible = rozliczenia_walutowe
        wn_waluta_column.Visible = rozliczenia_walutowe
        ma_waluta_column.Visible = rozliczenia_walutowe
        kurs_column.Visible = rozliczenia_walutowe
        ' In a closed period nothing can be ticked, so the checkbox column is hidden.
        checkbox_column.Visible = Not zamkniety
        MyMaskedTextBoxWnWaluta.Visible = rozliczenia_walutowe
        MyMaskedTextBoxMaWaluta.Visible = rozliczenia_walutowe
        MyMaskedTextBoxSaldoMAWaluta.Visible = rozliczenia_walutowe
        MyMaskedTextBoxSaldoWnWaluta.Visible = rozliczenia_walutowe
        MyMaskedTextBoxRozniceKursowe.Visible = rozliczenia_walutowe

        'Panel z kontrahentem
        If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count > 0 Then
            With CType(Me.DataSetWspolne.fk_wspolne_konta.Rows(0), DataSetWspolne.fk_wspolne_kontaRow)
                MyMaskedTextBoxKonto.Text = .konto
                MyMaskedTextBoxNazwa_konta.Text = .nazwa_konta
                MyMaskedTextBoxKodPocztowy.Text = .kod_pocztowy
                MyMaskedTextBoxMiejscowosc.Text = .miejscowosc
                MyMaskedTextBoxAdres.Text = .adres
                MyMaskedTextBoxNip.Text = .nip
                MyMaskedTextBoxKontoBankowe.Text = .konto_bankowe

            End With
        End If

    End Sub

    ''' <summary>
    ''' Sets which navigator keys and the Rozlicz button work; settling additionally needs status,
    ''' so it is available only while a valid pair is prepared. Called after every recompute to keep
    ''' this in step.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        If nStan = KlawiszeBlokada.Odblokowane Then
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = True
            KontaMyBindingNavigator.OdblokowaneENT = False
            KontaMyBindingNavigator.OdblokowaneF5 = (Not problemy And Not zamkniety And status And uprawnienia.edycja)
            KontaMyBindingNavigator.OdblokowaneF11 = (Not problemy)
            KontaMyBindingNavigator.OdblokowaneF12 = (Not problemy And Not zamkniety And uprawnienia.edycja)
            KontaMyBindingNavigator.OdblokowaneSpace = (Not problemy And Not zamkniety And uprawnienia.edycja)
            MyButtonRozlicz.Enabled = (Not problemy And Not zamkniety And status And uprawnienia.edycja)
        Else
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = False
            KontaMyBindingNavigator.OdblokowaneENT = False
            KontaMyBindingNavigator.OdblokowaneF5 = False
            KontaMyBindingNavigator.OdblokowaneF11 = False
            KontaMyBindingNavigator.OdblokowaneF12 = False
            KontaMyBindingNavigator.OdblokowaneSpace = False
            MyButtonRozlicz.Enabled = False
        End If
        ' Moving between rows stays enabled in both states.
        KontaMyBindingNavigator.OdblokowaneMOVE = True

        'Widoczne Dolny Bindingsource z kontami
        KontaMyBindingNavigator.WidoczneDEL = False
        KontaMyBindingNavigator.WidoczneINS = False
        KontaMyBindingNavigator.WidoczneESC = True
        KontaMyBindingNavigator.WidoczneENT = False
        KontaMyBindingNavigator.WidoczneF5 = True
        KontaMyBindingNavigator.WidoczneF11 = True
        KontaMyBindingNavigator.WidoczneF12 = True
        KontaMyBindingNavigator.WidoczneSpace = True

        ' Labels shown on the navigator buttons for Space, F5, F11 and F12.
        KontaMyBindingNavigator.BindingNavigatorSpace.Text = "Zaznacz (Spacja)"
        KontaMyBindingNavigator.BindingNavigatorF5.Text = "Rozlicz (F5)"
        KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"
        KontaMyBindingNavigator.BindingNavigatorF12.Text = "Zaznacz wszystko (F12)"

    End Sub

    ''' <summary>
    ''' The saldo appears in exactly one box, the wn box when positive and the ma box when negative,
    ''' with the other left empty; at zero both are empty. Example: ticked wn 100 and ma 40 show
    ''' 60.00 in the wn saldo box.
    ''' </summary>
    Private Sub Wyswietl_Sumy()

        MyMaskedTextBoxWn.Text = String.Format("{0:### ### ##0.00}", suma_wn)
        MyMaskedTextBoxMa.Text = String.Format("{0:### ### ##0.00}", suma_ma)
        MyMaskedTextBoxWnWaluta.Text = String.Format("{0:### ### ##0.00}", suma_wn_waluta)
        MyMaskedTextBoxMaWaluta.Text = String.Format("{0:### ### ##0.00}", suma_ma_waluta)

        If suma_wn - suma_ma > 0 Then
            MyMaskedTextBoxSaldoWn.Text = String.Format("{0:### ### ##0.00}", suma_wn - suma_ma)
        Else
            MyMaskedTextBoxSaldoWn.Text = ""
        End If

        If suma_wn - suma_ma < 0 Then
            MyMaskedTextBoxSaldoMa.Text = String.Format("{0:### ### ##0.00}", -(suma_wn - suma_ma))
        Else
            MyMaskedTextBoxSaldoMa.Text = ""
        End If

        If suma_wn_waluta - suma_ma_waluta > 0 Then
            MyMaskedTextBoxSaldoWnWaluta.Text = String.Format("{0:### ### ##0.00}", suma_wn_waluta - suma_ma_waluta)
        Else
            MyMaskedTextBoxSaldoWnWaluta.Text = ""
        End If

        If suma_wn_waluta - suma_ma_waluta < 0 Then
            MyMaskedTextBoxSaldoMAWaluta.Text = String.Format("{0:### ### ##0.00}", -(suma_wn_waluta - suma_ma_waluta))
        Else
            MyMaskedTextBoxSaldoMAWaluta.Text = ""
        End If

        ' The exchange difference is shown only when nonzero.
        If roznice_kursowe <> 0 Then
            MyMaskedTextBoxRozniceKursowe.Text = String.Format("{0:### ### ##0.00}", roznice_kursowe)
        Else
            MyMaskedTextBoxRozniceKursowe.Text = ""
        End If

    End Sub

#End Region

#Region "OBLICZENIA"

    ''' <summary>
    ''' Settles pair after pair until Oblicz finds no valid pair or a call fails; each success
    ''' changes the grid, so the next Oblicz sees reduced rows. Example: wn 100 ticked with ma 30
    ''' and ma 50 first removes the 30 row, leaving wn 70; with two rows left it settles 70 against
    ''' 50, leaving wn 20 alone, which ends the loop.
    ''' </summary>
    Private Sub Rozlicz()

        Do
            Oblicz()

            If status = True Then
                Try
                    ' The database returns 1 on success; both rows' current amounts and currencies
                    ' are sent, with the period taken from the combo box.
                    If CInt(Fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter.fk_rozrachunki_rozlicz_dwie_transakcje(id_okres_bilansowy, MyComboBoxOkres.SelectedValue, id_konto, _
                                                                                                                         oRozliczenie.id_dekret1, oRozliczenie.wn1, oRozliczenie.ma1, oRozliczenie.wn1_waluta, oRozliczenie.ma1_waluta, oRozliczenie.id_waluta1, _
                                                                                                                         oRozliczenie.id_dekret2, oRozliczenie.wn2, oRozliczenie.ma2, oRozliczenie.wn2_waluta, oRozliczenie.ma2_waluta, oRozliczenie.id_waluta2)) = 1 Then
                        Funkcje.Message_Clear()
                        'Dekret 1 wyksięgowany
                        If oRozliczenie.row1_do_skasowania IsNot Nothing Then
                            ' A row marked in both passes is dropped from the grid; otherwise the
                            ' else branch writes its reduced amounts.
                            RozliczeniaMyDataGridView.Rows.Remove(oRozliczenie.row1_do_skasowania)
                        Else
                            oRozliczenie.row1.Cells("wn_column").Value = oRozliczenie.wn1_nowa_wartosc
                            oRozliczenie.row1.Cells("ma_column").Value = oRozliczenie.ma1_nowa_wartosc
                            oRozliczenie.row1.Cells("wn_waluta_column").Value = oRozliczenie.wn1_nowa_wartosc_waluta
                            oRozliczenie.row1.Cells("ma_waluta_column").Value = oRozliczenie.ma1_nowa_wartosc_waluta
                            ' The new amounts are in the database already: Esc must not put the old ones back.
                            CType(oRozliczenie.row1.DataBoundItem, DataRowView).Row.AcceptChanges()
                        End If

                        'Dekret 2  wyksięgowany 
                        If oRozliczenie.row2_do_skasowania IsNot Nothing Then
                            RozliczeniaMyDataGridView.Rows.Remove(oRozliczenie.row2_do_skasowania)
                        Else
                            oRozliczenie.row2.Cells("wn_column").Value = oRozliczenie.wn2_nowa_wartosc
                            oRozliczenie.row2.Cells("ma_column").Value = oRozliczenie.ma2_nowa_wartosc
                            oRozliczenie.row2.Cells("wn_waluta_column").Value = oRozliczenie.wn2_nowa_wartosc_waluta
                            oRozliczenie.row2.Cells("ma_waluta_column").Value = oRozliczenie.ma2_nowa_wartosc_waluta
                            CType(oRozliczenie.row2.DataBoundItem, DataRowView).Row.AcceptChanges()
                        End If

                    Else
                        ' Any failure ends the loop; F11 reloads the current state from the
                        ' database.
                        status = False
                        Funkcje.Message_Clear()
                        Funkcje.MessageBox_Ostrzezenie("Wystąpił problem z rozliczeniem transakcji !" & vbNewLine & _
                                     "Prawdopodobnie transakcje zostały rozliczone lub zmienione na innym terminalu." & vbNewLine & _
                                     "Naciśnij przycisk Odśwież (F11) i spróbuj ponownie. ")

                    End If
                Catch ex As Exception
                    status = False
                    Funkcje.Message_Clear()
                    Funkcje.MessageBox_Ostrzezenie("Wystąpił problem z rozliczeniem transakcji !" & vbNewLine & _
                                     "Prawdopodobnie transakcje zostały rozliczone lub zmienione na innym terminalu." & vbNewLine & _
                                     "Naciśnij przycisk Odśwież (F11) i spróbuj ponownie. ")
                End Try

            End If
        Loop While status = True

        ' Recomputes totals and status for the grid as it stands after the last settlement.
        Oblicz()

        ' The totals of all rows let the owner refresh its own view.
        RaiseEvent Rozliczono(Me, New Zmieniono_EventArgs(ogolem_wn, ogolem_ma))

    End Sub

    ''' <summary>
    ''' Recomputes all totals from the grid, then picks the mode from the tick counts: 0 or 1 ticked
    ''' is Nieokreslony, 2 is Pojedyncze, more with a single wn-side or ma-side row is Wielokrotne,
    ''' anything else WielokrotneDwustronne. status ends True, with oRozliczenie filled, only when a
    ''' valid pair was found.
    ''' </summary>
    Private Sub Oblicz()

        Dim row As DataGridViewRow
        ' True when a ticked row has a currency; both multi-row modes are skipped then.
        Dim walutowe_rozliczenia As Boolean = False

        suma_wn = 0
        suma_ma = 0
        suma_wn_waluta = 0
        suma_ma_waluta = 0
        ogolem_wn = 0
        ogolem_ma = 0
        liczba_zaznaczonych_transakcji = 0
        liczba_zaznaczonych_transakcji_wn = 0
        liczba_zaznaczonych_transakcji_ma = 0
        roznice_kursowe = 0

        ' Cleared first so an unsupported mode or a failed pair leaves settling disabled.
        status = False
        tryb_rozliczania = TrybyRozliczania.Nieokreslony
        oRozliczenie = Nothing

        For Each row In RozliczeniaMyDataGridView.Rows
            ' Checkbox cells hold 1 when ticked and DBNull otherwise.
            If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                liczba_zaznaczonych_transakcji += 1
                If (row.Cells("wn_column").Value > 0 Or row.Cells("ma_column").Value < 0) Then
                    liczba_zaznaczonych_transakcji_wn += 1
                End If
                If (row.Cells("ma_column").Value > 0 Or row.Cells("wn_column").Value < 0) Then
                    liczba_zaznaczonych_transakcji_ma += 1
                End If
                suma_wn += row.Cells("wn_column").Value
                suma_ma += row.Cells("ma_column").Value
                suma_wn_waluta += row.Cells("wn_waluta_column").Value
                suma_ma_waluta += row.Cells("ma_waluta_column").Value
                If row.Cells("id_waluta_column").Value IsNot DBNull.Value Then
                    walutowe_rozliczenia = True
                End If
            End If
            ' The overall totals include every row, ticked or not.
            ogolem_wn += row.Cells("wn_column").Value
            ogolem_ma += row.Cells("ma_column").Value
            If row.Cells("id_waluta_column").Value IsNot DBNull.Value Then
                rozliczenia_walutowe = True
            End If
        Next

        'Sprawdzamy tryb rozliczania
        If liczba_zaznaczonych_transakcji <= 1 Then
            tryb_rozliczania = TrybyRozliczania.Nieokreslony
        ElseIf liczba_zaznaczonych_transakcji = 2 Then
            tryb_rozliczania = TrybyRozliczania.Pojedyncze
        ElseIf liczba_zaznaczonych_transakcji > 2 And (liczba_zaznaczonych_transakcji_wn = 1 Or liczba_zaznaczonych_transakcji_ma = 1) Then
            tryb_rozliczania = TrybyRozliczania.Wielokrotne
        Else
            tryb_rozliczania = TrybyRozliczania.WielokrotneDwustronne
        End If

        'Rozliczanie pojedyncze 
        If tryb_rozliczania = TrybyRozliczania.Pojedyncze Then
            ' The two ticked rows are paired in grid order; the exchange difference is kept only
            ' when the pair is valid.
            Dim licznik As Integer = 0
            oRozliczenie = New RozliczenieTransakcji
            For Each row In RozliczeniaMyDataGridView.Rows
                If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                    licznik += 1
                    If licznik = 1 Then
                        oRozliczenie.row1 = row
                    End If
                    If licznik = 2 Then
                        oRozliczenie.row2 = row
                    End If
                End If
            Next
            status = oRozliczenie.Oblicz()
            If status Then
                roznice_kursowe = oRozliczenie.roznice_kursowe
            End If
        End If

        'Wielokrotne lub WielokrotneDwustronne rozliczenie
        If tryb_rozliczania = TrybyRozliczania.Wielokrotne And walutowe_rozliczenia = False Then
            ' row_wn and row_ma end up as the last ticked row with a nonzero wn or ma amount.
            Dim row_wn As DataGridViewRow = Nothing
            Dim row_ma As DataGridViewRow = Nothing
            Dim row_sprawdzaj_pierwsza_od_gory As DataGridViewRow = Nothing

            For Each row In RozliczeniaMyDataGridView.Rows
                If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                    If row.Cells("wn_column").Value <> 0 Then
                        row_wn = row
                    End If
                    If row.Cells("ma_column").Value <> 0 Then
                        row_ma = row
                    End If
                End If
            Next

            ' The lone row becomes the anchor only when it outweighs the rest: one wn row with net
            ' wn − ma ≥ 0, or one ma row with net ≤ 0. Otherwise no pair is prepared and settling
            ' stays disabled.
            If liczba_zaznaczonych_transakcji_wn = 1 And liczba_zaznaczonych_transakcji_ma > 1 And (suma_wn - suma_ma) >= 0 Then
                row_sprawdzaj_pierwsza_od_gory = row_wn
            ElseIf liczba_zaznaczonych_transakcji_ma = 1 And liczba_zaznaczonych_transakcji_wn > 1 And (suma_wn - suma_ma) <= 0 Then
                row_sprawdzaj_pierwsza_od_gory = row_ma
            End If

            If row_sprawdzaj_pierwsza_od_gory IsNot Nothing Then
                ' The anchor is paired with the first other ticked row from the top; Rozlicz
                ' repeats this until the anchor or the other rows are used up.
                For Each row In RozliczeniaMyDataGridView.Rows
                    If Not row_sprawdzaj_pierwsza_od_gory.Equals(row) Then
                        If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                            oRozliczenie = New RozliczenieTransakcji
                            oRozliczenie.row1 = row_sprawdzaj_pierwsza_od_gory
                            oRozliczenie.row2 = row
                            Exit For
                        End If
                    End If
                Next

                If oRozliczenie IsNot Nothing Then
                    status = oRozliczenie.Oblicz()
                End If

            End If

        End If

        'Rozliczenie wielokrotne dwustronne 
        If tryb_rozliczania = TrybyRozliczania.WielokrotneDwustronne And walutowe_rozliczenia = False And suma_wn - suma_ma = 0 Then
            ' Runs only when ticked wn and ma totals are equal. The first ticked row is tried
            ' against each other ticked row from the top, and the first pair that passes is kept.
            Dim row1 As DataGridViewRow = Nothing
            For Each row In RozliczeniaMyDataGridView.Rows
                If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                    row1 = row
                    Exit For
                End If
            Next
            If row1 IsNot Nothing Then
                For Each row In RozliczeniaMyDataGridView.Rows
                    If Not row1.Equals(row) Then
                        If row.Cells("checkbox_column").Value IsNot DBNull.Value Then
                            oRozliczenie = New RozliczenieTransakcji
                            oRozliczenie.row1 = row1
                            oRozliczenie.row2 = row
                            status = oRozliczenie.Oblicz()
                            If status Then
                                ' Leaving here keeps this pair with status True; when no pair
                                ' passes, status stays False from the last attempt.
                                Exit Sub
                            End If
                        End If
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ticks and highlights rows whose id_dekret equals id_dekret_oznaczony; exceptions are
    ''' swallowed so a failed comparison does not stop the form from opening.
    ''' </summary>
    Private Sub Oznacz_Pozycje()

        Try
            For Each row As DataGridViewRow In RozliczeniaMyDataGridView.Rows
                If row.Cells("id_dekret_column").Value = id_dekret_oznaczony Then
                    row.Cells("checkbox_column").Value = 1
                    UstawStyl(oOznaczonyStyl, row)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Used by F12 to tick every row; Oblicz then decides whether a pair can be settled.
    ''' </summary>
    Private Sub Oznacz_Wszystkie_Pozycje()

        Try
            For Each row As DataGridViewRow In RozliczeniaMyDataGridView.Rows
                row.Cells("checkbox_column").Value = 1
                UstawStyl(oOznaczonyStyl, row)
            Next
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "KLAWISZE"

    ''' <summary>
    ''' Central key handler; the Rozlicz button also lands here with a synthetic F5. Each branch
    ''' commits pending edits, recomputes and resets the keys so totals and F5 match the ticks.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles RozliczeniaMyDataGridView.KeyDown
        If e.Handled = False Then

            If e.KeyCode = Keys.F5 Then
                ' The same conditions that disable F5 in Ustaw_klawisze are checked again, since
                ' the button click calls this method directly.
                If problemy OrElse zamkniety OrElse Not uprawnienia.edycja Then
                    Exit Sub
                End If
                RozliczeniaMyDataGridView.EndEdit()
                Rozlicz()
                Wyswietl_Sumy()
                Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                ' When every row has been settled nothing is left, so the form closes.
                If RozliczeniaMyDataGridView.Rows.Count = 0 Then
                    Me.Close()
                End If
                Exit Sub
            End If

            If e.KeyCode = Keys.F11 Then
                RozliczeniaMyDataGridView.EndEdit()
                ' Reloads from the database, then recomputes totals and keys for the refreshed
                ' rows.
                Laduj_dane()
                Oblicz()
                Wyswietl_Sumy()
                Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                Exit Sub
            End If

            If e.KeyCode = Keys.F12 Then
                RozliczeniaMyDataGridView.EndEdit()
                Oznacz_Wszystkie_Pozycje()
                Oblicz()
                Wyswietl_Sumy()
                Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                Exit Sub
            End If

            If e.KeyCode = Keys.Space Then
                If RozliczeniaMyDataGridView.CurrentRow IsNot Nothing Then
                    With RozliczeniaMyDataGridView.CurrentRow.Cells("checkbox_column")
                        ' Space toggles the current row's tick between 1 and DBNull, with its
                        ' highlight following.
                        If .Value Is DBNull.Value Then
                            .Value = 1
                            UstawStyl(oOznaczonyStyl)
                        Else
                            .Value = DBNull.Value
                            UstawStyl(Nothing)
                        End If
                    End With
                End If
                Oblicz()
                Wyswietl_Sumy()
                Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                Exit Sub
            End If

            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Enter and Escape characters are marked handled at form level so they go no further as typed
    ''' characters; closing on Escape is done by the grid's KeyDown.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Commits a checkbox click at once; otherwise the cell keeps its old value until the edit ends
    ''' and Oblicz would count the old tick. The current row's style then follows the tick.
    ''' </summary>
    Private Sub RozliczeniaMyDataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RozliczeniaMyDataGridView.CurrentCellDirtyStateChanged

        Dim dgv As DataGridView = CType(sender, DataGridView)
        If dgv.IsCurrentCellDirty Then
            dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Oblicz()
            Wyswietl_Sumy()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            If RozliczeniaMyDataGridView.CurrentRow.Cells("checkbox_column").Value Is DBNull.Value Then
                UstawStyl(Nothing)
            Else
                UstawStyl(oOznaczonyStyl)
            End If
        End If
    End Sub

#End Region

#Region "PRZYCISKI"

    ''' <summary>
    ''' Focuses the grid and reuses the F5 path so the same guards and refresh steps apply.
    ''' </summary>
    Private Sub MyButtonRozlicz_Click(sender As System.Object, e As System.EventArgs) Handles MyButtonRozlicz.Click
        RozliczeniaMyDataGridView.Select()
        GridView_KeyDownHandler(RozliczeniaMyDataGridView, New KeyEventArgs(Keys.F5))
    End Sub

#End Region

#Region "READ/ WRITE STYLE"

    ''' <summary>
    ''' Styles every cell of the current row; Nothing removes the highlight. Errors, such as having
    ''' no current row, are ignored.
    ''' </summary>
    Private Sub UstawStyl(ByVal oDataGridViewCellStyle As DataGridViewCellStyle)
        Try
            Dim cell As DataGridViewCell
            For Each cell In RozliczeniaMyDataGridView.CurrentRow.Cells
                cell.Style = oDataGridViewCellStyle
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as above for a given row, used when rows are ticked from code.
    ''' </summary>
    Private Sub UstawStyl(ByVal oDataGridViewCellStyle As DataGridViewCellStyle, ByVal oRow As DataGridViewRow)
        Try
            Dim cell As DataGridViewCell
            For Each cell In oRow.Cells
                cell.Style = oDataGridViewCellStyle
            Next
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "ZAMKNICIE FORMULARZA"

    ''' <summary>
    ''' Saves the window state for the constructor to restore, then tells the owner the form is
    ''' closing, passing the totals of all rows.
    ''' </summary>
    Private Sub FormRozrachunkiTransakcjeNierozliczone_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dim oUstawienie As New Ustawienia.Ustawienie
        oUstawienie.pFormWindowState = Me.WindowState
        Stan.oUstawienia.Zapisz(Me.Name, oUstawienie)

        RaiseEvent Zakonczono(Me, New Zmieniono_EventArgs(ogolem_wn, ogolem_ma))

    End Sub

#End Region

End Class
