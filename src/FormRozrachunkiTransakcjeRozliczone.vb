' Shows the settled transactions of one account within one balance period and lets the user undo a
' settlement. On load, every table adapter shares the connection from Stan.oBazaDanych, and
' Laduj_dane reads the permissions, the account row, the transaction list and whether the balance
' period is closed. Ustaw_formularz and Ustaw_klawisze then turn that state into header text,
' account fields and navigator buttons. F5 deletes the current settlement, removes all of its grid
' rows and raises UsunietoRozliczenie with their summed amounts. F11 reloads and Escape closes the
' form.
Partial Public Class FormRozrachunkiTransakcjeRozliczone

    ''' <summary>
    ''' Carries the summed wn and ma amounts of the grid rows removed by one deletion.
    ''' </summary>
    Public Class Zmieniono_EventArgs
        Inherits System.EventArgs

        Public kwota_wn As Decimal = 0
        Public kwota_ma As Decimal = 0

        Public Sub New(ByVal par_kwota_wn As Decimal,
                       ByVal par_kwota_ma As Decimal)
            MyBase.New()
            kwota_wn = par_kwota_wn
            kwota_ma = par_kwota_ma
        End Sub
    End Class

    ''' <summary>
    ''' Raised once per successful deletion, after the rows are gone from the grid, so subscribers
    ''' can adjust their own figures by the removed amounts.
    ''' </summary>
    Public Event UsunietoRozliczenie(sender As Object, e As Zmieniono_EventArgs)

#Region " ----------------------------------------  Zmienne lokalne formularza - parametry"
    ''' <summary>
    ''' Key passed to the permission lookup in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "TRANSAKCJE_ROZLICZONE"
    Private uprawnienia As Funkcje.Uprawnienia

    ''' <summary>
    ''' Both ids come only from the constructor and feed every fill and state query.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private id_konto As Integer = 0

#End Region

#Region " ----------------------------------------  Zmienne lokalne formularza - stany"
    ''' <summary>
    ''' Starts as True so that F5 stays disabled if loading fails before the real period state is
    ''' read.
    ''' </summary>
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' Set by any failed step and never cleared here; while True, F5 and F11 are disabled.
    ''' </summary>
    Private problemy As Boolean = False
#End Region

    Public Sub New(ByVal par_id_okres_bilansowy As Integer,
                   ByVal par_id_konto As Integer)
        MyBase.New()

        Me.InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_konto = par_id_konto
    End Sub

    ''' <summary>
    ''' Uses two separate Try blocks, so the header and buttons are still set up, with problemy
    ''' raised, even when the connection or data load fails.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        'otwarcie połączenia z bazą danych 
        Try
            Call Funkcje.Message_Connecting()

            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
            Fk_wspolne_kontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

            Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

            Call Laduj_dane()

            Call Funkcje.Message_Clear()

        Catch ex As Exception
            problemy = True
            Call Funkcje.Message_NotConnected(ex)
        End Try

        Try
            Call Ustaw_formularz()
            Call Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            RozliczeniaMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Call Funkcje.MessageBox_Error(ex)
        End Try
    End Sub
    Private Sub Laduj_dane()
        Try
            Call Funkcje.Message_Connecting()

            ' Permissions are read on every load, so an F11 reload also picks up changed rights.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__id_konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, id_konto)

            ' Without browsing rights the transaction table is not filled, but the account row
            ' above is still loaded.
            If uprawnienia.przegladanie = True Then
                Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter.Fill(Me.DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_rozliczonych, id_okres_bilansowy, id_konto)
            Else
                Call Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

            ' Any non-zero result from the SQL function counts as closed.
            zamkniety = CBool(Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy))

            Call Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Call Funkcje.Message_NotConnected(ex)
        End Try
    End Sub
    Private Sub Ustaw_formularz()
        ' The header marks a closed balance period as ARCHIWUM.
        If zamkniety = True Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Only the first account row is shown; if none came back, the text boxes keep whatever
        ' they held before.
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

#Region " ----------------------------------------  Ustawienie przycisków"
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    ''' <summary>
    ''' Rebuilds the navigator's enabled and visible flags from the current zamkniety, problemy and
    ''' uprawnienia, so it must run after Laduj_dane.
    ''' </summary>
    Private Sub Ustaw_klawisze(nStan As KlawiszeBlokada)

        If nStan = KlawiszeBlokada.Odblokowane Then
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = True
            KontaMyBindingNavigator.OdblokowaneENT = False

            ' F5 needs all three conditions: for example, with edit rights but zamkniety = True,
            ' the result is False and deletion is unavailable.
            KontaMyBindingNavigator.OdblokowaneF5 = (Not problemy And Not zamkniety And uprawnienia.edycja)
            KontaMyBindingNavigator.OdblokowaneF11 = (Not problemy)
        Else
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = False
            KontaMyBindingNavigator.OdblokowaneENT = False

            KontaMyBindingNavigator.OdblokowaneF5 = False
            KontaMyBindingNavigator.OdblokowaneF11 = False
        End If

        KontaMyBindingNavigator.OdblokowaneMOVE = True

        KontaMyBindingNavigator.WidoczneDEL = False
        KontaMyBindingNavigator.WidoczneINS = False
        KontaMyBindingNavigator.WidoczneESC = True
        KontaMyBindingNavigator.WidoczneENT = False

        KontaMyBindingNavigator.WidoczneF5 = True
        KontaMyBindingNavigator.WidoczneF11 = True

        KontaMyBindingNavigator.BindingNavigatorF5.Text = "Usuń rozliczenie (F5)"
        KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"

    End Sub
#End Region

#Region " ----------------------------------------  Obsługa klawisza F5"
    ''' <summary>
    ''' Deletes the settlement of the current grid row after confirmation. It first checks that the
    ''' month of that settlement is open, then lets the stored procedure decide.
    ''' </summary>
    Private Sub UsunRozliczenie()

        Dim row As DataGridViewRow
        Dim kwota_wn As Decimal = 0
        Dim kwota_ma As Decimal = 0
        Dim nResult As Integer

        row = RozliczeniaMyDataGridView.CurrentRow
        ' With no current row, nothing happens and no message is shown.
        If row Is Nothing Then Exit Sub

        Dim id_rozliczenie As Integer = CInt(row.Cells("id_rozliczenie_column").Value)
        Dim id_okres_rozliczenia As Integer = CInt(row.Cells("id_okres_rozliczenia_column").Value)

        If Funkcje.MessageBox_Pytanie("Usunąć wskazane rozliczenie transakcji ?") = DialogResult.Yes Then
            Try
                Call Funkcje.Message_Connecting()
                ' This checks the month of the settlement itself, not the balance period; only a
                ' state of 0 lets deletion go ahead.
                If Funkcje.SQL.fk_wspolne_stan_okresu(id_okres_rozliczenia) = 0 Then
                    ' Only a return value of 1 counts as success; any other value shows the
                    ' closed-month warning and leaves the grid untouched.
                    nResult = Fk_rozrachunki_wykaz_transakcji_rozliczonychTableAdapter.fk_rozrachunki_usun_rozliczenie(id_okres_rozliczenia, id_rozliczenie).Value
                    Call Funkcje.Message_Clear()

                    If nResult = 1 Then
                        'skasować wszystkie rekordy z tym samym id_rozliczenie
                        Dim grupaRekordow As New Collection()
                        For Each row1 As DataGridViewRow In Me.RozliczeniaMyDataGridView.Rows
                            If row1.Cells("id_rozliczenie_column").Value = id_rozliczenie Then
                                grupaRekordow.Add(row1)
                            End If
                        Next

                        For Each row1 As DataGridViewRow In grupaRekordow
                            ' Amounts are summed before each row is removed. For example, rows
                            ' with wn 100/ma 0 and wn 0/ma 100 give an event with 100 and 100.
                            kwota_wn = kwota_wn + row1.Cells("wn_column").Value
                            kwota_ma = kwota_ma + row1.Cells("ma_column").Value
                            Me.RozliczeniaMyDataGridView.Rows.Remove(row1)
                        Next

                        RaiseEvent UsunietoRozliczenie(Me, New Zmieniono_EventArgs(kwota_wn, kwota_ma))
                    Else
                        Call Funkcje.MessageBox_Ostrzezenie("Nie można usunąć roliczenia transakcji !" + vbNewLine + "Rozliczenie wykonano w miesiącu który teraz jest zamknięty.")
                    End If
                Else
                    Call Funkcje.Message_Clear()
                    Call Funkcje.MessageBox_Komunikat("Nie można usunąć roliczenia transakcji !" + vbNewLine + "Rozliczenie wykonano w miesiącu który teraz jest zamknięty.")
                End If

            Catch ex As Exception
                ' Any exception from the state check, the stored procedure or the row removal is
                ' reported as a connection problem.
                Call Funkcje.Message_NotConnected(ex)
            End Try

        End If
    End Sub
#End Region

#Region " ----------------------------------------  Obsługa klawiszy w gridzie"

    Private Sub GridView_KeyDownHandler(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles RozliczeniaMyDataGridView.KeyDown

        ' Keys already handled elsewhere are ignored.
        If e.Handled = False Then

            If e.KeyCode = Keys.F5 Then
                Call UsunRozliczenie()
            ElseIf e.KeyCode = Keys.F11 Then
                ' Any pending cell edit is committed before the data is reloaded.
                RozliczeniaMyDataGridView.EndEdit()
                Call Laduj_dane()
                ' Buttons are re-evaluated because the reload may have changed permissions or the
                ' period state.
                Call Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Enter and Escape characters are marked handled at form level, so they do no further work as
    ''' KeyPress characters; closing on Escape happens in the grid's KeyDown handler.
    ''' </summary>
    Private Sub KeyPressHandler(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        ElseIf e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
        End If
    End Sub

#End Region

End Class
