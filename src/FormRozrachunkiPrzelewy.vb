''' <summary>
''' Shows the transfers of one balance period for the bank account chosen in a combo box, and lets
''' the user filter them by text, delete one, refresh, or close the form from the keyboard. The
''' constructor stores the period. Load wires the table adapters to the shared connection, fills the
''' account list and calls Laduj_dane. Laduj_dane reads the period's closed state and the user's
''' permissions and fills the transfer table. Ustaw_Filtr, Ustaw_formularz and Ustaw_klawisze then
''' apply the filter, the header text and the key states. Ustaw_formularz and Ustaw_klawisze read
''' zamkniety, problemy and uprawnienia, so they must run after Laduj_dane; account changes and F11
''' follow the same order.
''' </summary>
Public Class FormRozrachunkiPrzelewy

    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Form signature passed to the permission query together with the user id.
    ''' </summary>
    Private sygnatura As String = "PRZELEWY"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Balance period id, passed to every Fill and to the period-state query.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    Private symbol_rachunku As String = ""
    ''' <summary>
    ''' Starts as True, so until a load succeeds the period counts as closed and deletion stays
    ''' disabled.
    ''' </summary>
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' Set by any failed load or setup step and cleared at the start of each Laduj_dane; while
    ''' True, Delete, F7, F8 and F11 stay disabled.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Current search text; empty means no filter.
    ''' </summary>
    Private filtr As String = ""
    
    Public Sub New(ByVal par_id_okres_bilansowy As Integer)
        InitializeComponent()
        ' Dodaj klasy dodatkowe konstruktora
        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        Me.id_okres_bilansowy = par_id_okres_bilansowy

    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' +++++ Ustawienie połączenia dla obiektów bazodanowych

            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
            Me.Fk_wspolne_rachunki_bankoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Me.Fk_wykaz_przelewowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            Me.Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

            Funkcje.Message_Connecting()

            ' ++++++++ dane niezalezne od okresu ++++++++

            Fk_wspolne_rachunki_bankoweTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_rachunki_bankowe, id_okres_bilansowy)
            Try
                ' Rows(0) throws when the period has no bank accounts; the inner Catch then clears
                ' the symbol and loading still goes on.
                Dim rekord As DataSetWspolne.fk_wspolne_rachunki_bankoweRow = Me.DataSetWspolne.fk_wspolne_rachunki_bankowe.Rows(0)
                symbol_rachunku = rekord.symbol_rachunku
            Catch ex As Exception
                symbol_rachunku = ""
            End Try
            
            Laduj_dane()

            Funkcje.Message_Clear()

        Catch ex As Exception

            ' After a failure Delete, F7, F8 and F11 stay disabled until a later load (a change of
            ' bank account) succeeds, while Escape still closes the form.
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try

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
            problemy = False
            ' +++++ Ladowanie danych

            Funkcje.Message_Connecting()

            ' A closed period is shown as "ARCHIWUM" and blocks deletion in both Ustaw_formularz
            ' and Ustaw_klawisze.
            zamkniety = CBool(Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy))
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            ' Without browse permission the transfer table is not filled, and only a message is
            ' shown.
            If uprawnienia.przegladanie = True Then
                ' The transfers are filtered by the account currently selected in the combo box,
                ' not by symbol_rachunku.
                Fk_wykaz_przelewowTableAdapter.Fill(Me.DataSetRozrachunki.fk_wykaz_przelewow, id_okres_bilansowy, CInt(MyComboBoxWyborRachunku.SelectedValue))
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

        KontaMyDataGridView.ReadOnly = True
        ' The grid stays read-only, but a row may be deleted only when the period is open, the
        ' last load succeeded and the user has delete permission.
        KontaMyDataGridView.AllowUserToDeleteRows = Not zamkniety AndAlso Not problemy AndAlso uprawnienia.usuwanie
    End Sub
    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        ' +++++ klawisze

        If nStan = Blokada.Odblokowane Then
            ' Same three-part condition as AllowUserToDeleteRows, so the Delete key and grid
            ' deletion agree.
            Me.KontaMyBindingNavigator.OdblokowaneDEL = Not zamkniety AndAlso Not problemy AndAlso uprawnienia.usuwanie
            ' Inserting is never offered on this form: the key is both disabled and hidden.
            Me.KontaMyBindingNavigator.OdblokowaneINS = False
            Me.KontaMyBindingNavigator.OdblokowaneESC = True
            Me.KontaMyBindingNavigator.OdblokowaneF7 = Not problemy
            Me.KontaMyBindingNavigator.OdblokowaneF8 = Not problemy
            Me.KontaMyBindingNavigator.OdblokowaneF11 = Not problemy
        Else
            Me.KontaMyBindingNavigator.OdblokowaneDEL = False
            Me.KontaMyBindingNavigator.OdblokowaneINS = False
            Me.KontaMyBindingNavigator.OdblokowaneESC = False
            Me.KontaMyBindingNavigator.OdblokowaneF7 = False
            Me.KontaMyBindingNavigator.OdblokowaneF8 = False
            Me.KontaMyBindingNavigator.OdblokowaneF11 = False
        End If

        ' Row navigation stays enabled in both states.
        Me.KontaMyBindingNavigator.OdblokowaneMOVE = True

        Me.KontaMyBindingNavigator.WidoczneDEL = True
        Me.KontaMyBindingNavigator.WidoczneINS = False
        Me.KontaMyBindingNavigator.WidoczneESC = True
        Me.KontaMyBindingNavigator.WidoczneF7 = True
        Me.KontaMyBindingNavigator.WidoczneF8 = True
        Me.KontaMyBindingNavigator.WidoczneF11 = True

        ' F7 and F8 move focus to the account combo box and the search box; F11 reloads.
        Me.KontaMyBindingNavigator.BindingNavigatorF7.Text = "Rachunek (F7)"
        Me.KontaMyBindingNavigator.BindingNavigatorF8.Text = "Nazwa (F8)"
        Me.KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"

    End Sub

    Private Sub Usun_Filtr()


        filtr = ""
        ' Clearing the text box as well keeps the visible text in step with the empty filter
        ' before Ustaw_Filtr removes it.
        Me.MyMaskedTextBoxNazwaKonta.Text = filtr

        Ustaw_Filtr()


    End Sub
    Private Sub Ustaw_Filtr()
        ' +++++ Ustawianie filtra

        Dim filtr_nazwy_kont As String = ""

        If filtr <> "" Then
            ' With filtr = "abc" the expression becomes " nazwa_konta like '%abc%'  OR konto like
            ' '%abc%' ", matching the text anywhere in either column.
            filtr_nazwy_kont = " nazwa_konta like '%" & Escape_Like(filtr.Trim) & "%' "
            filtr_nazwy_kont = filtr_nazwy_kont & " OR konto like '%" & Escape_Like(filtr.Trim) & "%' "
        End If

        Try
            If Not String.IsNullOrEmpty(filtr_nazwy_kont) Then
                ' An invalid expression makes the Filter setter throw, which is reported by the
                ' Catch below instead of ending the handler.
                Me.FkwykazprzelewowBindingSource.Filter = filtr_nazwy_kont
                ' The header shows "FILTR" while a filter is active and is blank otherwise.
                Naglowek.Napis1.Text = "FILTR"
            Else
                Me.FkwykazprzelewowBindingSource.RemoveFilter()
                Naglowek.Napis1.Text = ""
            End If
        Catch ex As Exception
            Funkcje.MessageBox_Error("Wystapił problem z utworzeniem filtru!", ex)
        End Try

    End Sub

    Private Function Escape_Like(ByVal tekst As String) As String
        ' +++++ Znaki specjalne wzorca LIKE traktowane dosłownie
        Dim wynik As New System.Text.StringBuilder()
        For Each znak As Char In tekst
            ' Wrapping a wildcard or bracket in brackets makes LIKE match it literally, so "50%"
            ' becomes "50[%]".
            If znak = "["c OrElse znak = "]"c OrElse znak = "*"c OrElse znak = "%"c Then
                wynik.Append("[").Append(znak).Append("]")
            ElseIf znak = "'"c Then
                ' Doubling the quote keeps it from ending the string literal in the expression:
                ' "O'Neil" becomes "O''Neil".
                wynik.Append("''")
            Else
                wynik.Append(znak)
            End If
        Next
        Return wynik.ToString()
    End Function

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KontaMyDataGridView.KeyDown
        
        ' +++++ Obsługa klawiatury
        If e.Handled = True Then Return
        ' zabezpieczenie, gdy gdy z edytora tekstów przekazywany jest ENTER
        If e.KeyCode = System.Windows.Forms.Keys.Enter And e.Control = True Then Return

        If e.KeyCode = Keys.F7 Then
            Me.MyComboBoxWyborRachunku.Select()
        ElseIf e.KeyCode = Keys.F8 Then
            Me.MyMaskedTextBoxNazwaKonta.Select()
        ElseIf e.KeyCode = Keys.F11 Then
            ' A refresh reloads data and permissions, then restores the form and key states.
            Laduj_dane()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles KontaMyDataGridView.myAcceptDeleteRow
        ' Yes leaves the deletion to go ahead; any other answer sets Cancel.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") = System.Windows.Forms.DialogResult.Yes Then

        Else
            e.Cancel = True
        End If
    End Sub
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles KontaMyDataGridView.myDeleteRow

        ' +++++ Kasownaie danego wiersza

        Dim wiersz As System.Data.DataRow = e.oDataRow
        Dim kopia_wiersza As System.Data.DataRow = e.oDataRowCopy


        Try
            ' The id is read from the row copy supplied by the event and passed to the adapter's
            ' delete method.
            Fk_wykaz_przelewowTableAdapter.fk_skasuj_przelew(CType(kopia_wiersza.Item("id_przelew"), Integer?))

        Catch ex As Exception
            ' On a database error the deletion is cancelled and the error is set on the original
            ' row, so the grid can flag it.
            e.Cancel = True
            wiersz.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf
        End Try

    End Sub

    Private Sub MyComboBoxWyborKonta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyComboBoxWyborRachunku.SelectedIndexChanged
        
        ' +++++ Wybór konta

        With CType(sender, myComboBox)
            If .SelectedItem IsNot Nothing Then
                ' The stored symbol is not used by the reload, which reads SelectedValue directly.
                symbol_rachunku = CType(.SelectedValue, String)

                ' Each new account selection reloads the data and permissions, then resets the
                ' form and keys the same way as F11.
                Laduj_dane()
                Ustaw_formularz()
                Ustaw_klawisze(Blokada.Odblokowane)
                KontaMyDataGridView.Select()
            End If
        End With

        
    End Sub

   
    Private Sub MyComboBoxWyborKonta_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyComboBoxWyborRachunku.KeyUp
        If e.KeyCode = Keys.Enter Then
            KontaMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            KontaMyDataGridView.Select()
            ' Marks Escape as handled so the key does not also act on the form, such as closing
            ' it.
            e.Handled = True
        ElseIf e.KeyCode = Keys.F7 Then
            MyComboBoxWyborRachunku.Select()
        ElseIf e.KeyCode = Keys.F8 Then
            MyMaskedTextBoxNazwaKonta.Select()
        End If
    End Sub

    Private Sub MyMaskedTextBoxNazwaKonta_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyMaskedTextBoxNazwaKonta.KeyUp

        ' The filter is rebuilt on every key release, so the list narrows as the user types.
        filtr = MyMaskedTextBoxNazwaKonta.Text.Trim()

        Ustaw_Filtr()

        If e.KeyCode = Keys.Enter Then
            KontaMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape only leaves the search box and returns focus to the grid; the typed filter
            ' stays in place.
            e.Handled = True
            KontaMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.F7 Then
            MyComboBoxWyborRachunku.Select()
        ElseIf e.KeyCode = Keys.F8 Then
            MyMaskedTextBoxNazwaKonta.Select()
        End If
    End Sub
    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress

        ' Enter and Escape characters are marked handled at form level, so they get no further
        ' key-press handling.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        ElseIf e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
        End If
    End Sub

  
End Class
