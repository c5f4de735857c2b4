' Shows a pickable, filterable list of transactions still to be paid for one balance period, side
' and account, and hands the chosen row back to the caller. The caller passes the context to the
' constructor, shows the form as a dialog and reads the public wynik_ fields after an OK result.
' On load the form fills the payment methods, then Laduj_dane checks permissions, reads whether
' the period is closed and fills the grid, and then the layout and navigator keys are set. The
' filter controls rebuild a BindingSource filter through Ustaw_Filtr. Closing the form saves the
' window state, journal text and payment method.
Imports System.Windows.Forms.DataGridView


Public Class FormRozrachunkiTransakcjeDoZaplaty
    ''' <summary>
    ''' Form signature passed to the permission lookup in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "FAKTURY_DO_ZAPLATY"

    Dim uprawnienia As Funkcje.Uprawnienia

    Dim ustawienie As Ustawienie_formularza

    Dim id_okres_bilansowy As Integer = 0
    Dim strona As Integer = 0
    Dim id_konto As Integer = 0
    ''' <summary>
    ''' Passed unchanged as the last argument of the grid adapter's Fill.
    ''' </summary>
    Dim dekrety_do_ukrycia As String = 0
    Dim dane_kontrahenta As DaneKontrahenta
    ''' <summary>
    ''' The wynik_ fields are the dialog's output. Each selection attempt and Escape resets them to
    ''' empty, zero or Nothing, so every Cancel path leaves them cleared.
    ''' </summary>
    Public wynik_tresc = ""
    Public wynik_kwota = 0
    Public wynik_termin As Object = Nothing
    Public wynik_id_dekret = 0
    Public wynik_odsetki As Object = Nothing
    Public wynik_oprocentowanie As Object = Nothing
    Public wynik_dni As Object = Nothing

    ''' <summary>
    ''' Starts True, so a failed period lookup leaves the form marked ARCHIWUM with F11 disabled.
    ''' </summary>
    Dim zamkniety As Boolean = True
    ''' <summary>
    ''' Set by any load or setup failure. Ustaw_klawisze then keeps the F11 refresh disabled.
    ''' </summary>
    Dim problemy As Boolean = False

    ''' <summary>
    ''' Stores the context used by Laduj_dane, Ustaw_formularz and the selection handler. All three
    ''' data objects get their connection from the same database object. Settings are read under the
    ''' form's Name, the same key FormClosing saves to.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_strona As Integer, ByVal par_id_konto As Integer, ByVal par_dekrety_do_ukrycia As String, ByVal par_dane_kontrahenta As DaneKontrahenta)
        InitializeComponent()
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)
        id_okres_bilansowy = par_id_okres_bilansowy
        strona = par_strona
        id_konto = par_id_konto
        dekrety_do_ukrycia = par_dekrety_do_ukrycia
        dane_kontrahenta = par_dane_kontrahenta

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_wspolne_sposoby_zaplatyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

        ustawienie = Stan.oUstawienia.Odczytaj(Me.Name, New Ustawienie_formularza)

        Me.WindowState = ustawienie.pFormWindowState
    End Sub

    ''' <summary>
    ''' Data loading and layout are in separate Try blocks, so a connection failure still lets the
    ''' grid and header be set up. Both failures set problemy.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()
            ' Filled before the grid. Ustaw_Filtr treats a combo text containing "Wszystkie" as no
            ' payment-method restriction.
            Me.Fk_wspolne_sposoby_zaplatyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_sposoby_zaplaty)
            Laduj_dane()
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try
            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            Me.RozliczeniaMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Re-run on every F11. Permissions and the period state are read again each time, and the grid
    ''' is filled only when przegladanie is granted. Any exception sets problemy and shows the
    ''' not-connected message instead of an error box.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)
            If uprawnienia.przegladanie = True Then
                Fk_rozrachunki_wykaz_transakcji_do_zaplatyTableAdapter.Fill(DataSetRozrachunki.fk_rozrachunki_wykaz_transakcji_do_zaplaty, id_okres_bilansowy, strona, id_konto, dekrety_do_ukrycia)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    ''' <summary>
    ''' Needs zamkniety from Laduj_dane. When strona is 1, the interest, rate and days columns are
    ''' shown and the transfer amount is hidden; any other side gets the reverse.
    ''' </summary>
    Private Sub Ustaw_formularz()
        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If
        Me.RozliczeniaMyDataGridView.ReadOnly = True
        Me.RozliczeniaMyDataGridView.AllowUserToAddRows = False
        Me.RozliczeniaMyDataGridView.AllowUserToDeleteRows = False

        If strona = 1 Then
            Me.kwota_przelewow_column.Visible = False
            Me.odsetki_column.Visible = True
            Me.oprocentowanie_column.Visible = True
            Me.dni_column.Visible = True
        Else
            Me.kwota_przelewow_column.Visible = True
            Me.odsetki_column.Visible = False
            Me.oprocentowanie_column.Visible = False
            Me.dni_column.Visible = False
        End If
        Me.MyMaskedTextBoxNazwaKonta.Text = dane_kontrahenta.nazwa_konta
        Me.MyMaskedTextBoxKodPocztowy.Text = dane_kontrahenta.kod_pocztowy
        Me.MyMaskedTextBoxMiejscowosc.Text = dane_kontrahenta.miejscowosc
        Me.MyMaskedTextBoxAdres.Text = dane_kontrahenta.adres
        Me.MyMaskedTextBoxNip.Text = dane_kontrahenta.nip
        Me.MyStringBoxDziennik.Text = ustawienie.dziennik
        ' Restores the saved payment method. A selection change here may raise
        ' SelectedIndexChanged, which applies the filter during load.
        Me.MyComboBoxSposobZaplaty.SelectedValue = ustawienie.sposob_zaplaty
    End Sub

    Enum KlawiszeBlokada ' 1 - odblokowano przyciski, 2 - zablokowano przyciski
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Only Odblokowane is passed in this form. DEL and INS are always disabled and hidden. F11 is
    ''' enabled only while no load problem occurred and the period is open.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            Me.KontaMyBindingNavigator.OdblokowaneDEL = False
            Me.KontaMyBindingNavigator.OdblokowaneINS = False
            Me.KontaMyBindingNavigator.OdblokowaneESC = True
            Me.KontaMyBindingNavigator.OdblokowaneENT = True
            Me.KontaMyBindingNavigator.OdblokowaneF11 = Not problemy And Not zamkniety
        Else
            Me.KontaMyBindingNavigator.OdblokowaneDEL = False
            Me.KontaMyBindingNavigator.OdblokowaneINS = False
            Me.KontaMyBindingNavigator.OdblokowaneESC = False
            Me.KontaMyBindingNavigator.OdblokowaneENT = False
            Me.KontaMyBindingNavigator.OdblokowaneF11 = False
        End If
        Me.KontaMyBindingNavigator.OdblokowaneMOVE = True
        Me.KontaMyBindingNavigator.WidoczneDEL = False
        Me.KontaMyBindingNavigator.WidoczneINS = False
        Me.KontaMyBindingNavigator.WidoczneESC = True
        Me.KontaMyBindingNavigator.WidoczneENT = True
        Me.KontaMyBindingNavigator.WidoczneF11 = True

        Me.KontaMyBindingNavigator.BindingNavigatorEnt.Text = "Wybierz (Enter)"
        Me.KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"
    End Sub

    ''' <summary>
    ''' Clears the filter and every filter control, including the journal box restored from
    ''' settings. The combo is reset last, so if its change event re-runs Ustaw_Filtr, the other
    ''' controls are already empty.
    ''' </summary>
    Private Sub Usun_Filtr()
        Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.RemoveFilter()
        Me.Naglowek.Napis1.Text = ""
        Me.MyStringBoxFaktura.Text = ""
        Me.MyStringBoxDziennik.Text = ""
        Me.MyDecimalBoxKwota.myValue = 0
        Me.MyCheckBoxTylkoPrzeterminowane.Checked = False
        Me.MyComboBoxSposobZaplaty.SelectedValue = -1
    End Sub

    Private Sub Ustaw_Filtr()
        Try
            Dim filtr As String = ""
            ' Each clause switches itself off when its input is empty: {0} journal, {1} content,
            ' {2}/{3} amount, {4}/{5} overdue, {6} payment method. The amount matches on the whole
            ' part: 123.45 gives {2}=123 and {3}=124, so 123 <= kwota_do_zaplaty < 124. An amount
            ' of 0 disables the clause. With the checkbox unchecked, {4} becomes False and
            ' "False=false" lets every date pass.
            Dim pattern As String = " (dziennik like '%{0}%' OR '{0}'='') AND (tresc like '%{1}%' OR '{1}'='') AND ((kwota_do_zaplaty>={2} AND kwota_do_zaplaty<{3}) OR {2}=0)  AND (termin_platnosci<='{5}' OR {4}=false) AND (sposob_zaplaty like '%{6}%' OR '{6}' like '%Wszystkie%')"

            ' Builds a filter only when at least one control holds a value. A SelectedValue of -1
            ' means no payment method was chosen.
            If Me.MyStringBoxDziennik.Text.Trim <> String.Empty Or Me.MyStringBoxFaktura.Text.Trim <> String.Empty Or Me.MyDecimalBoxKwota.myValue <> 0 Or Me.MyCheckBoxTylkoPrzeterminowane.Checked Or Me.MyComboBoxSposobZaplaty.SelectedValue <> -1 Then
                ' Single quotes are doubled so the user's text stays inside the expression's
                ' string literals. The payment method is matched by the combo's displayed Text,
                ' not its value.
                filtr = String.Format(pattern, Me.MyStringBoxDziennik.Text.Trim.Replace("'", "''"), Me.MyStringBoxFaktura.Text.Trim.Replace("'", "''"), Int(Me.MyDecimalBoxKwota.myValue), Int(Me.MyDecimalBoxKwota.myValue) + 1, Me.MyCheckBoxTylkoPrzeterminowane.Checked, Today(), Me.MyComboBoxSposobZaplaty.Text.Replace("'", "''"))
            End If

            If filtr = "" Then
                Usun_Filtr()
                Exit Sub
            Else
                Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.Filter = filtr
                Me.Naglowek.Napis1.Text = "FILTR"
            End If
        Catch ex As Exception
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub

    Private Sub Ustaw_Filtr_Zaznaczone()
        Usun_Filtr()
        Ustaw_Filtr()
    End Sub

    ''' <summary>
    ''' F11 reloads the data, Escape cancels, and Ctrl+Enter returns the current row. A plain Enter
    ''' does nothing here.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RozliczeniaMyDataGridView.KeyDown
        If Not e.Handled Then
            If e.KeyCode = Keys.F11 Then
                ' Commits any pending cell edit before the table is refilled.
                Me.RozliczeniaMyDataGridView.EndEdit()
                Laduj_dane()
                ' The reload keeps the filter controls unchanged, so they are cleared here to
                ' match the fresh, unfiltered list.
                Usun_Filtr()
                ' Re-evaluates F11 enablement against the newly read period state.
                Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                Exit Sub
            End If
            If e.KeyCode = Keys.Escape Then
                Me.wynik_tresc = ""
                Me.wynik_kwota = 0
                Me.wynik_termin = Nothing
                Me.wynik_odsetki = Nothing
                Me.wynik_oprocentowanie = Nothing
                Me.wynik_dni = Nothing
                Me.wynik_id_dekret = 0
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Exit Sub
            End If
            If e.KeyCode = Keys.Enter And e.Control Then
                Me.wynik_tresc = ""
                Me.wynik_kwota = 0
                Me.wynik_termin = Nothing
                Me.wynik_odsetki = Nothing
                Me.wynik_oprocentowanie = Nothing
                Me.wynik_dni = Nothing
                Me.wynik_id_dekret = 0
                ' Current is Nothing when the grid is empty or the filter hides every row; that
                ' case ends in Cancel.
                Dim drv As DataRowView = Me.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.Current
                If Not drv Is Nothing Then
                    Dim dr As DataRow = drv.Row
                    ' A row detached from its table gives no result and the dialog is cancelled.
                    If dr.RowState <> DataRowState.Detached Then
                        Me.wynik_tresc = dr.Item("tresc")
                        Me.wynik_kwota = dr.Item("kwota_do_zaplaty")
                        Me.wynik_termin = dr.Item("termin_platnosci")
                        ' Interest, rate and days are read only for side 1, where those columns
                        ' are shown. Other sides return 0 for all three.
                        If Me.strona = 1 Then
                            Me.wynik_odsetki = dr.Item("odsetki")
                            Me.wynik_oprocentowanie = dr.Item("oprocentowanie")
                            Me.wynik_dni = dr.Item("dni")
                        Else
                            Me.wynik_odsetki = 0
                            Me.wynik_oprocentowanie = 0
                            Me.wynik_dni = 0
                        End If
                        Me.wynik_id_dekret = dr.Item("id_dekret")
                        ' Setting DialogResult closes a form shown with ShowDialog and returns OK
                        ' to the caller.
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Exit Sub
                    Else
                        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                        Exit Sub
                    End If
                Else
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks Enter and Escape characters as handled. Their actions are taken in the KeyDown
    ''' handlers.
    ''' </summary>
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves a fresh settings object, so only window state, journal text and payment method
    ''' persist, under the same key the constructor reads.
    ''' </summary>
    Private Sub FormRozrachunkiTransakcjeDoZaplaty_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ustawienie = New Ustawienie_formularza
        ustawienie.pFormWindowState = Me.WindowState
        ustawienie.dziennik = Me.MyStringBoxDziennik.Text
        ustawienie.sposob_zaplaty = Me.MyComboBoxSposobZaplaty.SelectedValue
        Stan.oUstawienia.Zapisz(Me.Name, ustawienie)
    End Sub

#Region "Filtry"
    ''' <summary>
    ''' Re-applies the filter on every payment-method change and returns focus to the grid.
    ''' </summary>
    Private Sub MyComboBoxSposobZaplaty_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyComboBoxSposobZaplaty.SelectedIndexChanged
        Ustaw_Filtr()
        Me.RozliczeniaMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Refilters live after each key release except Enter, which the KeyDown handler turns into
    ''' focusing the grid, and Escape.
    ''' </summary>
    Private Sub MyStringBoxFiltry_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyStringBoxDziennik.KeyUp, MyStringBoxFaktura.KeyUp

        If e.KeyCode = Keys.Enter Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            Me.RozliczeniaMyDataGridView.Select()
            e.Handled = True
            Exit Sub
        End If

        Ustaw_Filtr()
    End Sub

    ''' <summary>
    ''' Same live filtering for the amount box. The filter uses only the integer part of its value.
    ''' </summary>
    Private Sub MyDecimalBoxKwota_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyDecimalBoxKwota.KeyUp
        If e.KeyCode = Keys.Enter Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            Me.RozliczeniaMyDataGridView.Select()
            e.Handled = True
            Exit Sub
        End If
        Ustaw_Filtr()
    End Sub

    ''' <summary>
    ''' Enter in any filter box moves focus to the grid and is marked handled.
    ''' </summary>
    Private Sub MyStringBoxFiltry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyStringBoxDziennik.KeyDown, MyStringBoxFaktura.KeyDown, MyDecimalBoxKwota.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.RozliczeniaMyDataGridView.Select()
            e.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Clears all filter criteria and returns focus to the grid.
    ''' </summary>
    Private Sub MyButtonUsunFiltr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyButtonUsunFiltr.Click
        Usun_Filtr()
        Me.RozliczeniaMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Only mouse clicks re-run the filter here. Setting Checked from code, as Usun_Filtr does,
    ''' does not trigger it.
    ''' </summary>
    Private Sub MyCheckBoxTylkoPrzeterminowane_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyCheckBoxTylkoPrzeterminowane.MouseClick
        Ustaw_Filtr()
        Me.RozliczeniaMyDataGridView.Select()
    End Sub
    ''' <summary>
    ''' Counterparty details shown in the header text boxes. The konto field is not displayed by
    ''' this form.
    ''' </summary>
    Public Class DaneKontrahenta
        Public konto As String = ""
        Public nazwa_konta As String = ""
        Public kod_pocztowy As String = ""
        Public miejscowosc As String = ""
        Public adres As String = ""
        Public nip As String = ""
    End Class
#End Region

    ''' <summary>
    ''' Settings persisted per form. A sposob_zaplaty of -1 matches the "no payment method" test in
    ''' Ustaw_Filtr.
    ''' </summary>
    Public Class Ustawienie_formularza
        Inherits Ustawienia.Ustawienie

        Public dziennik As String = ""
        Public sposob_zaplaty As Integer = -1
    End Class


End Class
