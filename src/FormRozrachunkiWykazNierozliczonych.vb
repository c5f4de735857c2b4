''' <summary>
''' Lists accounts with their turnover for one balance period and one synthetic account, and lets
''' the user open the outstanding transactions of a selected account or run automatic settlement.
''' Form_Load points every adapter at the shared connection and takes the first account returned as
''' the starting choice. Laduj_dane then fills the grid and reads the period state, and
''' Ustaw_formularz and Ustaw_klawisze turn the shared fields zamkniety, problemy and uprawnienia
''' into the header text and the navigator buttons. Laduj_dane must therefore run before
''' Ustaw_klawisze. The text filter is applied locally on the binding source and never re-queries
''' the database.
''' </summary>
Public Class FormRozrachunkiWykazNierozliczonych

  ''' <summary>
  ''' Key passed to the permission lookup in Laduj_dane; it decides what this form may show and run.
  ''' </summary>
  Private sygnatura As String = "TRANSAKCJE_NIEROZLICZONE"

  ''' <summary>
  ''' The value is passed as the last fill parameter; only Nierozliczone is ever assigned here.
  ''' </summary>
  Public Enum Opcje As Integer
    Wszystkie = -1
    Nierozliczone = 1
  End Enum
  Public Enum Blokada As Integer
    Odblokowane = 1
    Zablokowane = 2
  End Enum 'Blokada

  ''' <summary>
  ''' Filled only by Laduj_dane; Ustaw_klawisze reads uruchamianie from it, so it must be loaded
  ''' first.
  ''' </summary>
  Private uprawnienia As Funkcje.Uprawnienia
  Private id_okres_bilansowy As Integer = 0
  Private id_okres As Integer = 0
  Private konto_syntetyczne As String = ""
  Private opcja As Integer = Opcje.Nierozliczone
  ''' <summary>
  ''' Starts True so that F5 stays disabled until the period state has actually been read.
  ''' </summary>
  Private zamkniety As Boolean = True
  ''' <summary>
  ''' Reset at the start of each Laduj_dane and set by any failure; while True, Enter, F5, F7, F8
  ''' and F11 are disabled.
  ''' </summary>
  Private problemy As Boolean = False
  Private filtr As String = ""

  Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.SetStyle(ControlStyles.StandardDoubleClick, True)
    Me.SetStyle(ControlStyles.StandardClick, True)

    ' Not used by this form itself; it is only passed on to the transactions dialog.
    id_okres_bilansowy = par_id_okres_bilansowy
    id_okres = par_id_okres
  End Sub 'New

  Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' Connections are assigned before any fill or SQL call, because those calls all use them.
      Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
      Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
      Fk_wspolne_konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
      Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

      ' Only this adapter gets the longer timeout; it also runs the settlement procedure behind
      ' F5.
      Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

      Funkcje.Message_Connecting()

      Me.Fk_wspolne_konta_syntetyczneTableAdapter.FillBy__id_okres_bilansowy__with_rozrachunkowe( _
                Me.DataSetWspolne.fk_wspolne_konta_syntetyczne, _
                id_okres_bilansowy)
      Try
        ' An empty account list makes Rows(0) throw, and the catch then stores "0" as the account,
        ' so the grid is filled for that value.
        Dim fk_wspolne_konta_syntetyczneRow = CType(Me.DataSetWspolne.fk_wspolne_konta_syntetyczne.Rows(0), DataSetWspolne.fk_wspolne_konta_syntetyczneRow)
        konto_syntetyczne = fk_wspolne_konta_syntetyczneRow.konto_syntetyczne
      Catch ex As Exception
        konto_syntetyczne = CStr(0)
      End Try

      ' Laduj_dane catches its own errors; this outer catch covers the connection and the account
      ' list.
      Laduj_dane()

      Funkcje.Message_Clear()
    Catch ex As Exception
      problemy = True
      Funkcje.Message_NotConnected(ex)
    End Try

    ' Runs even if loading failed, so the header and buttons are still set, with problemy True.
    Try
      Ustaw_Filtr()
      Ustaw_formularz()
      Ustaw_klawisze(Blokada.Odblokowane)

      Me.KontaMyDataGridView.Select()
    Catch ex As Exception
      problemy = True
      Funkcje.MessageBox_Error(ex)
    End Try
  End Sub 'Form_Load

  Private Sub Laduj_dane()
    Try
      problemy = False
      Funkcje.Message_Connecting()

      ' The permission string returned for the user and signature is decoded into flags.
      uprawnienia = Funkcje.DekodujUprawnienia( _
            CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

      ' Without browse permission the table is not refilled and keeps whatever rows it already
      ' held.
      If uprawnienia.przegladanie Then
        Me.Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter.Fill__id_okres_bilansowy__konto_syntetyczne( _
              Me.DataSetRozrachunki.fk_rozrachunki_wykaz_kont_z_obrotami, _
              CType(id_okres_bilansowy, System.Nullable(Of Integer)), _
              konto_syntetyczne, _
              CType(opcja, System.Nullable(Of Integer)))
      Else
        Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
      End If

      ' True marks a closed period: the header shows ARCHIWUM and F5 stays disabled.
      zamkniety = CType( _
            Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy), _
            Boolean)

      Funkcje.Message_Clear()

    Catch ex As Exception
      problemy = True
      Funkcje.Message_NotConnected(ex)
    End Try


  End Sub

  Private Sub Ustaw_formularz()
    If zamkniety Then
      Naglowek.Napis3.Text = "ARCHIWUM"
    Else
      Naglowek.Napis3.Text = ""
    End If

    ' If this changes the selected index, the SelectedIndexChanged handler reloads the data.
    Me.MyComboBoxWyborKonta.SelectedValue = konto_syntetyczne

    Me.KontaMyDataGridView.ReadOnly = True
  End Sub

  Private Sub Ustaw_klawisze(ByVal nStan As Blokada)

    If nStan = Blokada.Odblokowane Then
      KontaMyBindingNavigator.OdblokowaneDEL = False
      KontaMyBindingNavigator.OdblokowaneINS = False
      KontaMyBindingNavigator.OdblokowaneESC = True

      KontaMyBindingNavigator.OdblokowaneENT = Not (problemy)
      ' F5 needs a clean load, an open period and run permission; for example problemy False,
      ' zamkniety True gives a disabled F5.
      KontaMyBindingNavigator.OdblokowaneF5 = Not (problemy) And Not (zamkniety) And uprawnienia.uruchamianie
      KontaMyBindingNavigator.OdblokowaneF7 = Not (problemy)
      KontaMyBindingNavigator.OdblokowaneF8 = Not (problemy)
      KontaMyBindingNavigator.OdblokowaneF11 = Not (problemy)
    Else
      KontaMyBindingNavigator.OdblokowaneDEL = False
      KontaMyBindingNavigator.OdblokowaneINS = False
      KontaMyBindingNavigator.OdblokowaneESC = False

      KontaMyBindingNavigator.OdblokowaneENT = False
      KontaMyBindingNavigator.OdblokowaneF5 = False
      KontaMyBindingNavigator.OdblokowaneF7 = False
      KontaMyBindingNavigator.OdblokowaneF8 = False
      KontaMyBindingNavigator.OdblokowaneF11 = False
    End If
    ' Row navigation stays enabled in both states.
    KontaMyBindingNavigator.OdblokowaneMOVE = True

    KontaMyBindingNavigator.WidoczneDEL = False
    KontaMyBindingNavigator.WidoczneINS = False

    KontaMyBindingNavigator.WidoczneESC = True
    KontaMyBindingNavigator.WidoczneENT = True
    KontaMyBindingNavigator.WidoczneF5 = True
    KontaMyBindingNavigator.WidoczneF7 = True
    KontaMyBindingNavigator.WidoczneF8 = True
    KontaMyBindingNavigator.WidoczneF11 = True


    KontaMyBindingNavigator.BindingNavigatorEnt.Text = "Transakcje (Enter)"
    KontaMyBindingNavigator.BindingNavigatorF5.Text = "Rozlicz (F5)"
    KontaMyBindingNavigator.BindingNavigatorF7.Text = "Symbol (F7)"
    KontaMyBindingNavigator.BindingNavigatorF8.Text = "Nazwa (F8)"
    KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"

  End Sub 'Ustaw_klawisze

  Private Sub Usun_Filtr()
    filtr = ""
    Me.MyMaskedTextBoxNazwaKOnta.Text = filtr
    Ustaw_Filtr()
  End Sub
  ''' <summary>
  ''' Builds a DataView filter that matches the trimmed text anywhere in any of six columns.
  ''' </summary>
  Private Sub Ustaw_Filtr()
    Dim filtr_tekst = ""

    If filtr <> "" Then
      ' Single quotes are doubled so the text stays inside the literal; ab'c becomes '%ab''c%'.
      filtr_tekst = " nazwa_konta like '%" & filtr.Trim.Replace("'", "''") & "%' "
      filtr_tekst = filtr_tekst & " OR konto like '%" & filtr.Trim.Replace("'", "''") & "%' "
      filtr_tekst = filtr_tekst & " OR miejscowosc like '%" & filtr.Trim.Replace("'", "''") & "%' "
      filtr_tekst = filtr_tekst & " OR adres like '%" & filtr.Trim.Replace("'", "''") & "%' "
      filtr_tekst = filtr_tekst & " OR nip like '%" & filtr.Trim.Replace("'", "''") & "%' "
      filtr_tekst = filtr_tekst & " OR kod_pocztowy like '%" & filtr.Trim.Replace("'", "''") & "%' "
    End If

    ' A malformed expression throws when assigned to Filter, and the error is reported instead.
    Try

      If Not String.IsNullOrEmpty(filtr_tekst) Then
        Me.FkrozrachunkiwykazkontzobrotamiBindingSource.Filter = filtr_tekst
        ' Napis1 shows FILTR only while a filter is active.
        Naglowek.Napis1.Text = "FILTR"
      Else
        Me.FkrozrachunkiwykazkontzobrotamiBindingSource.RemoveFilter()
        Naglowek.Napis1.Text = ""
      End If
    Catch ex As Exception
      Funkcje.MessageBox_Error("Wystąpił problem z utworzeniem filtru!", ex)
    End Try
  End Sub

  Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles KontaMyDataGridView.KeyDown
    If Not e.Handled Then

      ' Only Ctrl+Enter opens the dialog; the navigator labels that action Transakcje.
      If e.KeyCode = Keys.Enter And e.Control Then
        If Not (KontaMyDataGridView.CurrentRow Is Nothing) Then

          If Not KontaMyDataGridView.CurrentRow.IsNewRow Then
            ' The account id comes from the current row; both events of the dialog lead back to
            ' RozliczonoHandler, which updates that row.
            Dim frm = New FormRozrachunkiTransakcjeNierozliczone( _
                  id_okres_bilansowy, _
                  id_okres, _
                  CInt(Me.KontaMyDataGridView.CurrentRow.Cells("id_konto_column").Value))
            AddHandler frm.Rozliczono, AddressOf Me.RozliczonoHandler
            AddHandler frm.Zakonczono, AddressOf Me.RozliczonoHandler

            frm.ShowDialog()
            ' ShowDialog does not dispose the form, so it is disposed here after it closes.
            frm.Dispose()

          End If
        End If
      ElseIf e.KeyCode = Keys.F7 Then
        MyComboBoxWyborKonta.Select()
      ElseIf e.KeyCode = Keys.F8 Then
        MyMaskedTextBoxNazwaKOnta.Select()
      ElseIf e.KeyCode = Keys.F5 Then
        Try
          If Funkcje.MessageBox_Pytanie("Wykonać rozliczenie transakcji ?") = Windows.Forms.DialogResult.Yes Then
            Stan.oMdiForm.WyswietlKomunikat("Trwa rozliczanie transakcji. Proszę czekać...", 0)
            ' Repaints so the waiting message is visible before the blocking database call.
            Me.Refresh()
            Dim ilosc = CInt( _
                Fk_rozrachunki_wykaz_kont_z_obrotamiTableAdapter.fk_rozrachunki_rozlicz_automatycznie_transakcje_wg_numerow_faktur( _
                  CType(id_okres_bilansowy, System.Nullable(Of Integer))))
            Stan.oMdiForm.WyswietlKomunikat("", 0)
            ' The count is derived from the returned value; a result of 5 is shown as (5 - 1) * 2
            ' = 8.
            Funkcje.MessageBox_Komunikat( _
                  String.Format("Rozliczone zostało {0} transakcji.", (ilosc - 1) * 2))
          End If
        Catch ex As Exception
          ' Clears the waiting message on failure as well, so it does not stay on screen.
          Stan.oMdiForm.WyswietlKomunikat("", 0)
          Funkcje.MessageBox_Error(ex)
        End Try
      ElseIf e.KeyCode = Keys.F11 Then
        ' Reloads the data and then re-evaluates the buttons from the new problemy and zamkniety
        ' values.
        Laduj_dane()
        Ustaw_klawisze(Blokada.Odblokowane)
      ElseIf e.KeyCode = Keys.Escape Then
        Me.Close()
      End If
    End If
  End Sub

  Private Sub MyComboBoxWyborKonta_SelectedIndexChanged( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles MyComboBoxWyborKonta.SelectedIndexChanged
    Dim combobox As ComboBox = CType(sender, myComboBox)
    ' Skips the event while no item is selected; otherwise a new account reloads the grid and
    ' refocuses it.
    If Not (combobox.SelectedItem Is Nothing) Then
      konto_syntetyczne = CStr(combobox.SelectedValue)
      Laduj_dane()
      Ustaw_formularz()
      Ustaw_klawisze(Blokada.Odblokowane)

      Me.KontaMyDataGridView.Select()
    End If
  End Sub
  Private Sub MyComboBoxWyborKonta_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyComboBoxWyborKonta.KeyUp
    If e.KeyCode = Keys.Enter Then
      KontaMyDataGridView.Select()
    ElseIf e.KeyCode = Keys.Escape Then
      KontaMyDataGridView.Select()
      e.Handled = True
    ElseIf e.KeyCode = Keys.F7 Then
      MyComboBoxWyborKonta.Select()
    ElseIf e.KeyCode = Keys.F8 Then
      MyMaskedTextBoxNazwaKOnta.Select()
    End If
  End Sub

  Private Sub MyMaskedTextBoxNazwaKonta_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyMaskedTextBoxNazwaKOnta.KeyUp
    ' Reapplied on every key release, so the grid narrows as the user types.
    filtr = MyMaskedTextBoxNazwaKOnta.Text.Trim
    Ustaw_Filtr()

    If e.KeyCode = Keys.Enter Then
      KontaMyDataGridView.Select()
    ElseIf e.KeyCode = Keys.Escape Then
      e.Handled = True
      KontaMyDataGridView.Select()
    ElseIf e.KeyCode = Keys.F7 Then
      MyComboBoxWyborKonta.Select()
    ElseIf e.KeyCode = Keys.F8 Then
      MyMaskedTextBoxNazwaKOnta.Select()
    End If

  End Sub

  Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    ' Enter and Escape key characters are marked handled at form level.
    If e.KeyChar = ChrW(Keys.Enter) Then
      e.Handled = True
    ElseIf e.KeyChar = ChrW(Keys.Escape) Then
      e.Handled = True
    End If
  End Sub

  Private Sub RozliczonoHandler(ByVal sender As Object, ByVal e As FormRozrachunkiTransakcjeNierozliczone.Zmieniono_EventArgs)
    ' The current row is still the one that opened the dialog, because the dialog is modal.
    Dim row As Windows.Forms.DataGridViewRow = Me.KontaMyDataGridView.CurrentRow
    If Not (row Is Nothing) Then
      row.Cells("wn_column").Value = e.kwota_wn
      row.Cells("ma_column").Value = e.kwota_ma
      ' The balance is debit minus credit; 150 and 40 give 110.
      row.Cells("saldo_column").Value = e.kwota_wn - e.kwota_ma
    End If
  End Sub

End Class
