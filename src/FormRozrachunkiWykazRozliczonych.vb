''' <summary>
''' Shows the accounts that have settled turnover in one balance period, limited to the synthetic
''' account chosen in the combo box and optionally narrowed by a text filter. On load, every table
''' adapter is given the shared connection and the first synthetic account of the period is chosen.
''' Rows are loaded only if the user has viewing rights, and then the header, the filter and the
''' navigator keys are set up. Ctrl+Enter opens the settled transactions of the current account.
''' When that dialog reports a removed settlement, the turnover columns of the current row are
''' reduced to match. The problemy flag links loading to key locking: a failed load keeps the action
''' keys disabled.
''' </summary>
Public Class FormRozrachunkiWykazRozliczonych
    ''' <summary>
    ''' Form signature sent with the user ID when permissions are read in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "TRANSAKCJE_ROZLICZONE"
    Dim uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set once by the constructor and passed to every fill, to the period status check and to the
    ''' transactions dialog.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Chosen in Form_Load from the first synthetic account row, then replaced whenever the combo
    ''' selection changes.
    ''' </summary>
    Private konto_syntetyczne As String = ""
    ''' <summary>
    ''' Replaced by the period status on each load; when True the header shows ARCHIWUM.
    ''' </summary>
    Private zamkniety As Boolean = True
    Private problemy As Boolean = False
    ''' <summary>
    ''' Trimmed text from the name box; empty means no filter.
    ''' </summary>
    Private filtr As String = ""
    ''' <summary>
    ''' Chooses between normal key locks and locking every action key in Ustaw_klawisze.
    ''' </summary>
    Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    Public Sub New(ByVal par_id_okres_bilansowy As Integer)
        InitializeComponent()
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)
        id_okres_bilansowy = par_id_okres_bilansowy
    End Sub
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            ' The longer timeout is applied only to the listing adapter, which runs the heavier
            ' query.
            Fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)
            Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Funkcje.Message_Connecting()

            ' The synthetic accounts must be filled before a default can be picked from them.
            Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, id_okres_bilansowy)

            Try
                Dim wiersz As DataSetWspolne.fk_wspolne_konta_syntetyczneRow
                ' Rows(0) throws on an empty table, so the catch assigns 0, which becomes the
                ' string "0".
                wiersz = Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0)
                konto_syntetyczne = wiersz.konto_syntetyczne
            Catch ex As Exception
                konto_syntetyczne = 0
            End Try

            ' Must run after konto_syntetyczne is set, because the listing fill filters by it.
            Laduj_dane()
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try
        ' Runs even after a failed load, so the form is still set up with its action keys locked.
        Try
            Ustaw_Filtr()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            KontaMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            ' Cleared first so a later successful load unlocks the keys again.
            problemy = False
            Funkcje.Message_Connecting()
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)
            ' Permissions are read again on every load, so F11 and combo changes use the current
            ' rights.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            If uprawnienia.przegladanie Then
                ' Without viewing rights the table is not refilled and keeps whatever rows it
                ' already had.
                Fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymiTableAdapter.Fill(Me.DataSetRozrachunki.fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi, id_okres_bilansowy, konto_syntetyczne)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        If zamkniety = True Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If
        MyComboBoxWyborKonta.SelectedValue = konto_syntetyczne
        ' The grid is only for navigation; changes reach it only through
        ' UsunietoRozliczenieHandler.
        KontaMyDataGridView.ReadOnly = True
    End Sub

    Private Sub Ustaw_klawisze(nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = True
            ' problemy is cleared at the start of each load and set again when it fails. After a
            ' failed load these keys stay locked until a later load succeeds.
            KontaMyBindingNavigator.OdblokowaneENT = Not problemy
            KontaMyBindingNavigator.OdblokowaneF7 = Not problemy
            KontaMyBindingNavigator.OdblokowaneF8 = Not problemy
            KontaMyBindingNavigator.OdblokowaneF11 = Not problemy
        Else
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneESC = False
            KontaMyBindingNavigator.OdblokowaneENT = False
            KontaMyBindingNavigator.OdblokowaneF7 = False
            KontaMyBindingNavigator.OdblokowaneF8 = False
            KontaMyBindingNavigator.OdblokowaneF11 = False
        End If
        ' Moving between rows stays possible even when every action key is locked.
        KontaMyBindingNavigator.OdblokowaneMOVE = True

        ' Visibility does not depend on the lock state; DEL and INS are always hidden.
        KontaMyBindingNavigator.WidoczneDEL = False
        KontaMyBindingNavigator.WidoczneINS = False
        KontaMyBindingNavigator.WidoczneESC = True
        KontaMyBindingNavigator.WidoczneENT = True
        KontaMyBindingNavigator.WidoczneF7 = True
        KontaMyBindingNavigator.WidoczneF8 = True
        KontaMyBindingNavigator.WidoczneF11 = True

        KontaMyBindingNavigator.BindingNavigatorEnt.Text = "Transakcje (Enter)"
        KontaMyBindingNavigator.BindingNavigatorF7.Text = "Symbol (F7)"
        KontaMyBindingNavigator.BindingNavigatorF8.Text = "Nazwa (F8)"
        KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"
    End Sub

    ''' <summary>
    ''' Clears both the stored text and the text box, then reapplies, which removes the filter.
    ''' </summary>
    Private Sub Usun_Filtr()
        filtr = ""
        MyMaskedTextBoxNazwaKonta.Text = filtr
        Ustaw_Filtr()
    End Sub

    Private Sub Ustaw_Filtr()
        Dim s_filtr As String = ""
        ' Each of the six columns is matched as a substring and the clauses are joined with OR.
        ' For example, filtr "Kowal's" produces nazwa_konta like '%Kowal''s%' and five more
        ' clauses of the same form.
        If filtr <> "" Then
            ' Doubling the apostrophes keeps a quote typed by the user inside the filter literal.
            s_filtr = " nazwa_konta like '%" + filtr.Trim.Replace("'", "''") + "%' "
            s_filtr = s_filtr + " OR konto like '%" + filtr.Trim.Replace("'", "''") + "%' "
            s_filtr = s_filtr + " OR miejscowosc like '%" + filtr.Trim.Replace("'", "''") + "%' "
            s_filtr = s_filtr + " OR adres like '%" + filtr.Trim.Replace("'", "''") + "%' "
            s_filtr = s_filtr + " OR nip like '%" + filtr.Trim.Replace("'", "''") + "%' "
            s_filtr = s_filtr + " OR kod_pocztowy like '%" + filtr.Trim.Replace("'", "''") + "%' "
        End If

        Try
            If Not String.IsNullOrEmpty(s_filtr) Then
                ' Setting the filter on the BindingSource narrows the grid without reloading from
                ' the database.
                FkrozrachunkiwykazkontzobrotamirozliczonymiBindingSource.Filter = s_filtr
                Naglowek.Napis1.Text = "FILTR"
            Else
                FkrozrachunkiwykazkontzobrotamirozliczonymiBindingSource.RemoveFilter()
                Naglowek.Napis1.Text = ""
            End If
        Catch ex As Exception
            ' A filter expression that cannot be parsed is reported, and the previous filter stays
            ' in effect.
            Funkcje.MessageBox_Error("Wystapił problem z utworzeniem filtru!", ex)
        End Try

    End Sub

    Private Sub GridView_KeyDownHandler(sender As Object, e As KeyEventArgs) Handles KontaMyDataGridView.KeyDown
        If Not e.Handled = True Then
            ' Only Ctrl+Enter opens the transactions dialog, even though the navigator label shows
            ' Enter.
            If (e.KeyCode = Keys.Enter) And (e.Control) Then
                If KontaMyDataGridView.CurrentRow IsNot Nothing Then
                    If KontaMyDataGridView.CurrentRow.IsNewRow = False Then
                        ' The account ID comes from the id_konto_column cell of the current row.
                        Dim form = New FormRozrachunkiTransakcjeRozliczone(id_okres_bilansowy, KontaMyDataGridView.CurrentRow.Cells("id_konto_column").Value)
                        ' The handler is attached before ShowDialog so that settlements removed in
                        ' the dialog update this row while it is open.
                        AddHandler form.UsunietoRozliczenie, New FormRozrachunkiTransakcjeRozliczone.UsunietoRozliczenieEventHandler(AddressOf UsunietoRozliczenieHandler)
                        form.ShowDialog()
                        form.Dispose()
                    End If
                End If
            ElseIf (e.KeyCode = Keys.F7) Then
                MyComboBoxWyborKonta.Select()
            ElseIf (e.KeyCode = Keys.F8) Then
                MyMaskedTextBoxNazwaKonta.Select()
            ElseIf (e.KeyCode = Keys.F11) Then
                ' Keys are set again after a reload because problemy may have changed.
                Laduj_dane()
                Ustaw_klawisze(Blokada.Odblokowane)
            ElseIf (e.KeyCode = Keys.Escape) Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub MyComboBoxWyborKonta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyComboBoxWyborKonta.SelectedIndexChanged
        Dim combo As myComboBox = sender
        If combo.SelectedItem IsNot Nothing Then
            ' A new account triggers a full reload, then the header and keys are refreshed.
            konto_syntetyczne = combo.SelectedValue
            Laduj_dane()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            KontaMyDataGridView.Select()
        End If
    End Sub

    Private Sub MyComboBoxWyborKonta_KeyUp(sender As Object, e As KeyEventArgs) Handles MyComboBoxWyborKonta.KeyUp
        If e.KeyCode = Keys.Enter Then
            KontaMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            KontaMyDataGridView.Select()
            ' Marking Escape as handled here keeps it within the combo box instead of passing it
            ' on.
            e.Handled = True
        ElseIf (e.KeyCode = Keys.F7) Then
            MyComboBoxWyborKonta.Select()
        ElseIf (e.KeyCode = Keys.F8) Then
            MyMaskedTextBoxNazwaKonta.Select()
        End If
    End Sub

    Private Sub MyMaskedTextBoxNazwaKonta_KeyUp(sender As Object, e As KeyEventArgs) Handles MyMaskedTextBoxNazwaKonta.KeyUp
        ' The filter is reapplied on every key release, so the list narrows while the user types.
        filtr = MyMaskedTextBoxNazwaKonta.Text.Trim
        Ustaw_Filtr()

        If e.KeyCode = Keys.Enter Then
            KontaMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            KontaMyDataGridView.Select()
        ElseIf (e.KeyCode = Keys.F7) Then
            MyComboBoxWyborKonta.Select()
        ElseIf (e.KeyCode = Keys.F8) Then
            MyMaskedTextBoxNazwaKonta.Select()
        End If
    End Sub

    Private Sub KeyPressHandler(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter and Escape characters are swallowed here; the KeyDown and KeyUp handlers perform
        ' their actions.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
        ElseIf e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Depends on the current row still being the account that was opened, which holds because the
    ''' dialog is modal.
    ''' </summary>
    Private Sub UsunietoRozliczenieHandler(sender As Object, e As FormRozrachunkiTransakcjeRozliczone.Zmieniono_EventArgs)
        Dim row As DataGridViewRow
        row = KontaMyDataGridView.CurrentRow
        If row IsNot Nothing Then
            ' Example: a Wn value of 1000 with kwota_wn 250 becomes 750. Only the grid cell
            ' changes; nothing is written to the database here.
            row.Cells("wn_column").Value = row.Cells("wn_column").Value - e.kwota_wn
            row.Cells("ma_column").Value = row.Cells("ma_column").Value - e.kwota_ma
        End If
    End Sub


End Class
