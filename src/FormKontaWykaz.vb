''' <summary>
''' Wykaz kont księgowych (analitycznych) okresu bilansowego: przeglądanie, dodawanie, poprawianie
''' i kasowanie kont, a także okno wyboru konta dla innych formularzy (oTryb, Definuj_Filtr,
''' sWynik).
''' </summary>
Public Class FormKontaWykaz

    ''' <summary>
    ''' Tak - dane są ładowane od razu w konstruktorze (okno MDI z menu);
    ''' Nie - dane są ładowane dopiero przy pierwszym pokazaniu okna (okno wyboru konta, tworzone
    ''' raz w konstruktorze formularza wywołującego i pokazywane wielokrotnie).
    ''' </summary>
    Public Enum LadowanieDanych
        Tak = 1
        Nie = 2
    End Enum

    ''' <summary>
    ''' ZWyboremKonta - wybór konta (Enter), z możliwością dodania i poprawienia konta;
    ''' ZWyboremKontaTyloDoOdczytu - tylko wybór konta, bez zmian w planie kont;
    ''' BezWyboruKonta - przeglądanie i utrzymanie planu kont.
    ''' </summary>
    Public Enum Tryb
        ZWyboremKonta = 1
        ZWyboremKontaTyloDoOdczytu = 2
        BezWyboruKonta = 3
    End Enum

    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Tryb pracy okna; ustawiany przez wywołującego przed każdym ShowDialog.
    ''' </summary>
    Public oTryb As Tryb = Tryb.BezWyboruKonta
    ''' <summary>
    ''' Symbol konta wybranego w oknie (ważny, gdy ShowDialog zwróci DialogResult.OK).
    ''' </summary>
    Public sWynik As String = ""

    ''' <summary>
    ''' The rights for this list and for choosing accounts are read under this fixed symbol.
    ''' </summary>
    Private sygnatura As String = "KONTA_ANALITYCZNE"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Decides whether the constructor loads the data or the first VisibleChanged does.
    ''' </summary>
    Private oLadowanie As LadowanieDanych
    ''' <summary>
    ''' True only after a successful Laduj_dane. While False, Definuj_Filtr and CheckedChanged leave
    ''' the filter and the data untouched, and the next show loads again.
    ''' </summary>
    Private bZaladowane As Boolean = False
    Private problemy As Boolean = False
    ''' <summary>
    ''' True dopóki nie odczytano stanu okresu bilansowego, więc bez odczytu nic nie da się zmienić.
    ''' </summary>
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' The trimmed filter text. Ustaw_Filtr builds the binding source's filter from it.
    ''' </summary>
    Private filtr As String = ""

    ''' <summary>
    ''' The connections are set before the optional load below, which uses them.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_ladowanie As LadowanieDanych)
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        oLadowanie = par_ladowanie

        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        KontaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Znaczniki_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Znaczniki_podatkoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' Nowe konto należy do okresu bilansowego okna, a puste pola tekstowe to "".
        DataSetKontaWykaz.konta.id_okres_bilansowyColumn.DefaultValue = id_okres_bilansowy

        ' Loading here means the first show finds bZaladowane already True.
        If oLadowanie = LadowanieDanych.Tak Then
            Laduj_dane()
        End If
    End Sub

    ''' <summary>
    ''' Ustawia tekst filtra (początek symbolu konta albo fragment nazwy) przed pokazaniem okna.
    ''' </summary>
    Public Sub Definuj_Filtr(ByVal par_filtr As String)
        ' A Nothing filter is treated as empty.
        If par_filtr Is Nothing Then par_filtr = ""
        filtr = par_filtr.Trim
        ' Setting the text does not raise KeyUp, so filtr is assigned directly above.
        MyMaskedTextBoxFiltr.Text = filtr
        ' Before the first load the filter is applied later, on show.
        If bZaladowane Then Ustaw_Filtr()
    End Sub

#Region "Obsluga Formularza"

    ''' <summary>
    ''' Okno wyboru jest pokazywane wiele razy (ShowDialog na tej samej instancji), a Load
    ''' zachodzi tylko raz, dlatego tryb, klawisze i filtr są ustawiane przy każdym pokazaniu.
    ''' </summary>
    Private Sub FormKontaWykaz_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the dialog hides, so only the visible branch does any
        ' work.
        If Me.Visible Then
            ' Clears the previous choice, so a dialog closed by Esc returns "".
            sWynik = ""
            ' Mono keeps the last DialogResult over the next ShowDialog, so a later Esc would
            ' return the earlier OK.
            Me.DialogResult = DialogResult.None
            ' Also retries loading on each show after a failed load, because bZaladowane stays
            ' False.
            If Not bZaladowane Then
                Laduj_dane()
            End If
            ' oTryb may change between shows, so the title, grid flags and keys are recomputed
            ' each time.
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            Ustaw_Filtr()
            KontaMyDataGridView.Select()
        End If
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' If this throws, zamkniety keeps True, and so does every Mozna* result that depends
            ' on it.
            zamkniety = CBool(Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy))
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))

            ' Konta odwołują się do znaczników, więc konta są czyszczone przed znacznikami, a
            ' znaczniki ładowane przed kontami.
            DataSetKontaWykaz.konta.Clear()
            ' These two fills must precede the accounts fill; see the existing comment above.
            Znaczniki_bilansoweTableAdapter.Fill(DataSetKontaWykaz.znaczniki_bilansowe)
            Znaczniki_podatkoweTableAdapter.Fill(DataSetKontaWykaz.znaczniki_podatkowe)

            If uprawnienia.przegladanie Then
                ' The third argument is "1" when MyCheckBoxZapisy is checked and "0" otherwise. F8
                ' toggles the box, and the toggle reloads through CheckedChanged.
                KontaTableAdapter.FillBy_id_okres_bilansowy(DataSetKontaWykaz.konta, id_okres_bilansowy, IIf(MyCheckBoxZapisy.Checked, "1", "0"))
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            ' Resetting problemy lets a successful F11 reload unlock the form after an earlier
            ' failure.
            problemy = False
            bZaladowane = True
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Editing needs a writable mode, an open year, a successful load and the edit right.
    ''' </summary>
    Private Function MoznaPoprawiac() As Boolean
        Return oTryb <> Tryb.ZWyboremKontaTyloDoOdczytu And Not zamkniety And Not problemy And uprawnienia.edycja
    End Function

    ''' <summary>
    ''' Adding needs the same conditions, but with the add right instead of the edit right.
    ''' </summary>
    Private Function MoznaDodawac() As Boolean
        Return oTryb <> Tryb.ZWyboremKontaTyloDoOdczytu And Not zamkniety And Not problemy And uprawnienia.dodawanie
    End Function

    ''' <summary>
    ''' Deleting needs the same conditions, but with the delete right instead of the edit right.
    ''' </summary>
    Private Function MoznaKasowac() As Boolean
        Return oTryb <> Tryb.ZWyboremKontaTyloDoOdczytu And Not zamkniety And Not problemy And uprawnienia.usuwanie
    End Function

    Private Sub Ustaw_formularz()
        If oTryb = Tryb.BezWyboruKonta Then
            Me.Text = "Konta księgowe"
        Else
            Me.Text = "Wybór konta księgowego"
        End If

        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Przy wyborze konta tabela jest tylko do odczytu, więc Enter wybiera konto. W wykazie
        ' można w tabeli zmieniać znaczniki konta, pozostałe dane w oknie edycji konta.
        KontaMyDataGridView.ReadOnly = (oTryb <> Tryb.BezWyboruKonta) Or Not MoznaPoprawiac()
        ' Rows are never added in the grid itself; Insert opens the edit window instead.
        KontaMyDataGridView.AllowUserToAddRows = False
        ' Deletion in the grid follows MoznaKasowac, so it is blocked in the read-only choice
        ' mode.
        KontaMyDataGridView.AllowUserToDeleteRows = MoznaKasowac()
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        ' True in both choice modes.
        Dim bWybor As Boolean = (oTryb <> Tryb.BezWyboruKonta)
        If nStan = Blokada.Odblokowane Then
            ' In the choice modes Enter picks an account and needs only a successful load, so
            ' picking works even in a closed year. In list mode Enter edits and follows
            ' MoznaPoprawiac.
            KontaMyBindingNavigator.OdblokowaneENT = If(bWybor, Not problemy, MoznaPoprawiac())
            KontaMyBindingNavigator.OdblokowaneINS = MoznaDodawac()
            KontaMyBindingNavigator.OdblokowaneDEL = MoznaKasowac()
            KontaMyBindingNavigator.OdblokowaneF2 = MoznaPoprawiac()
            ' F5 and F6 open read dialogs for the current account, so they need only a successful
            ' load.
            KontaMyBindingNavigator.OdblokowaneF5 = Not problemy
            KontaMyBindingNavigator.OdblokowaneF6 = Not problemy
            ' Filter, with-entries toggle, refresh and close are always enabled while unlocked.
            KontaMyBindingNavigator.OdblokowaneF7 = True
            KontaMyBindingNavigator.OdblokowaneF8 = True
            KontaMyBindingNavigator.OdblokowaneF11 = True
            KontaMyBindingNavigator.OdblokowaneESC = True
        Else
            KontaMyBindingNavigator.OdblokowaneENT = False
            KontaMyBindingNavigator.OdblokowaneINS = False
            KontaMyBindingNavigator.OdblokowaneDEL = False
            KontaMyBindingNavigator.OdblokowaneF2 = False
            KontaMyBindingNavigator.OdblokowaneF5 = False
            KontaMyBindingNavigator.OdblokowaneF6 = False
            KontaMyBindingNavigator.OdblokowaneF7 = False
            KontaMyBindingNavigator.OdblokowaneF8 = False
            KontaMyBindingNavigator.OdblokowaneF11 = False
            KontaMyBindingNavigator.OdblokowaneESC = False
        End If
        ' Moving between rows stays enabled in both states.
        KontaMyBindingNavigator.OdblokowaneMOVE = True

        KontaMyBindingNavigator.WidoczneENT = True
        ' In the read-only choice mode the INS, DEL and F2 buttons are hidden, not just disabled.
        KontaMyBindingNavigator.WidoczneINS = (oTryb <> Tryb.ZWyboremKontaTyloDoOdczytu)
        KontaMyBindingNavigator.WidoczneDEL = (oTryb <> Tryb.ZWyboremKontaTyloDoOdczytu)
        KontaMyBindingNavigator.WidoczneF2 = (oTryb <> Tryb.ZWyboremKontaTyloDoOdczytu)
        KontaMyBindingNavigator.WidoczneF5 = True
        KontaMyBindingNavigator.WidoczneF6 = True
        KontaMyBindingNavigator.WidoczneF7 = True
        KontaMyBindingNavigator.WidoczneF8 = True
        KontaMyBindingNavigator.WidoczneF11 = True
        KontaMyBindingNavigator.WidoczneESC = True

        ' The Enter and Esc captions change between picking and editing.
        KontaMyBindingNavigator.BindingNavigatorEnt.Text = If(bWybor, "Wybierz (Enter)", "Popraw (Enter)")
        KontaMyBindingNavigator.BindingNavigatorEsc.Text = If(bWybor, "Anuluj (Esc)", "Zamknij (Esc)")
        KontaMyBindingNavigator.BindingNavigatorF2.Text = "Popraw (F2)"
        KontaMyBindingNavigator.BindingNavigatorF5.Text = "Obroty (F5)"
        KontaMyBindingNavigator.BindingNavigatorF6.Text = "Atrybuty (F6)"
        KontaMyBindingNavigator.BindingNavigatorF7.Text = "Filtr (F7)"
        KontaMyBindingNavigator.BindingNavigatorF8.Text = "Z zapisami (F8)"
        KontaMyBindingNavigator.BindingNavigatorF11.Text = "Odśwież (F11)"
    End Sub

    ''' <summary>
    ''' Filtr obejmuje konta, których symbol zaczyna się od podanego tekstu, albo których nazwa
    ''' go zawiera, np. "201" daje 201-01 i 201-02.
    ''' </summary>
    Private Sub Ustaw_Filtr()
        Dim filtr_tekst As String = ""
        If filtr <> "" Then
            ' The text is escaped first so that its characters match literally.
            Dim wzorzec As String = Wzorzec_Filtru(filtr)
            ' The filter matches symbols that start with the pattern or names that contain it. For
            ' example, filtr "a*b" gives "konto LIKE 'a[*]b*' OR nazwa_konta LIKE '*a[*]b*'".
            filtr_tekst = "konto LIKE '" & wzorzec & "*' OR nazwa_konta LIKE '*" & wzorzec & "*'"
        End If
        Try
            If filtr_tekst <> "" Then
                ' The header marks the list as filtered.
                KontaBindingSource.Filter = filtr_tekst
                Naglowek.Napis1.Text = "FILTR"
            Else
                ' An empty filter shows all loaded accounts and clears the header marker.
                KontaBindingSource.RemoveFilter()
                Naglowek.Napis1.Text = ""
            End If
        Catch ex As Exception
            ' An exception raised while setting the filter is reported here instead of escaping to
            ' the key handler.
            Funkcje.MessageBox_Error("Wystąpił problem z utworzeniem filtru!", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Znaki specjalne wyrażenia LIKE w RowFilter (*, %, [, ]) trafiają do nawiasów, a apostrof
    ''' jest podwajany, więc tekst jest porównywany dosłownie.
    ''' </summary>
    Private Shared Function Wzorzec_Filtru(ByVal tekst As String) As String
        ' Characters are copied one by one. For example, "50%'" becomes "50[%]''".
        Dim wynik As New System.Text.StringBuilder
        For Each znak As Char In tekst
            Select Case znak
                Case "*"c, "%"c, "["c, "]"c
                    wynik.Append("[").Append(znak).Append("]")
                Case "'"c
                    wynik.Append("''")
                Case Else
                    wynik.Append(znak)
            End Select
        Next
        Return wynik.ToString
    End Function

    Private Function BiezacyWiersz() As DataRow
        ' Returns Nothing when no item is current, for example when the filter hides every row.
        Dim drv As DataRowView = TryCast(KontaBindingSource.Current, DataRowView)
        If drv Is Nothing Then Return Nothing
        Return drv.Row
    End Function

    Private Sub Wybierz()
        Dim row As DataRow = BiezacyWiersz()
        If row Is Nothing Then Exit Sub
        ' Added and Detached rows are not stored yet, so they cannot be picked.
        If row.RowState = DataRowState.Detached Or row.RowState = DataRowState.Added Then Exit Sub
        ' The caller receives the symbol from the konto column.
        sWynik = CStr(row("konto"))
        ' Okno wyboru jest zawsze pokazywane przez ShowDialog; ustawienie wyniku je ukrywa.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Okno edycji dostaje własne źródło danych na tabeli kont (bez filtra i bez tabeli na
    ''' ekranie), ustawione na bieżącym koncie; po dodaniu konta filtr pokazuje nowe konto.
    ''' </summary>
    Private Sub Edytuj(ByVal par_tryb As FormKontaEdycja.Tryb)
        ' Adding may start without a current row; modifying needs one.
        Dim row As DataRow = BiezacyWiersz()
        If par_tryb = FormKontaEdycja.Tryb.Modyfikacja And row Is Nothing Then Exit Sub
        Dim nMaxId As Integer = 0
        ' Records the highest stored id before the dialog opens. Any Unchanged row with a larger
        ' id afterwards is taken to be the newly added account.
        For Each r As DataRow In DataSetKontaWykaz.konta.Rows
            ' Deleted rows and rows without an id are skipped so that their values are not read.
            If r.RowState <> DataRowState.Deleted AndAlso Not r.IsNull("id_konto") AndAlso CInt(r("id_konto")) > nMaxId Then
                nMaxId = CInt(r("id_konto"))
            End If
        Next

        Dim oBindingSourceEdycji As New BindingSource(DataSetKontaWykaz, "konta")
        ' Wiersz dodany przez okno edycji (AddNew) staje się bieżący także tam, gdzie samo AddNew
        ' nie przesuwa pozycji (Mono).
        AddHandler oBindingSourceEdycji.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                                         ' Only added items move the position; other list
                                                         ' changes leave it alone.
                                                         If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
                                                             oBindingSourceEdycji.Position = e.NewIndex
                                                         End If
                                                     End Sub
        If par_tryb = FormKontaEdycja.Tryb.Modyfikacja Then
            ' Find runs on the unfiltered edit source, so the current account is found even if it
            ' is outside the screen filter.
            oBindingSourceEdycji.Position = oBindingSourceEdycji.Find("id_konto", row("id_konto"))
        End If
        ' The edit window shares this form's dataset and adapter, so its changes appear in this
        ' list without a reload.
        Dim oFormKontaEdycja As New FormKontaEdycja(id_okres_bilansowy, oBindingSourceEdycji, DataSetKontaWykaz, KontaTableAdapter, par_tryb)
        oFormKontaEdycja.ShowDialog(Me)
        ' Both objects are disposed right after the modal dialog returns, because only this method
        ' uses them.
        oFormKontaEdycja.Dispose()
        oBindingSourceEdycji.Dispose()

        Dim id_wybrane As Object = Nothing
        ' If the edit window deleted or detached the row, there is nothing to reselect.
        If par_tryb = FormKontaEdycja.Tryb.Modyfikacja AndAlso row.RowState <> DataRowState.Detached AndAlso row.RowState <> DataRowState.Deleted Then
            id_wybrane = row("id_konto")
        End If
        If par_tryb = FormKontaEdycja.Tryb.Wprowadzanie Then
            For Each r As DataRow In DataSetKontaWykaz.konta.Rows
                ' Only Unchanged rows count, so an added row that was not saved is ignored. For
                ' example, with nMaxId 140 and a new account saved as id 141, account 141 is
                ' chosen.
                If r.RowState = DataRowState.Unchanged AndAlso CInt(r("id_konto")) > nMaxId Then
                    id_wybrane = r("id_konto")
                    ' The filter is replaced by the new symbol, so the new account is visible even
                    ' if the old filter hid it.
                    filtr = CStr(r("konto"))
                    MyMaskedTextBoxFiltr.Text = filtr
                    Ustaw_Filtr()
                End If
            Next
        End If
        If id_wybrane IsNot Nothing Then
            ' Find on the filtered source returns -1 for a hidden row, and then the position stays
            ' as it was.
            Dim nPozycja As Integer = KontaBindingSource.Find("id_konto", id_wybrane)
            If nPozycja >= 0 Then KontaBindingSource.Position = nPozycja
        End If
        ' Returns focus to the grid once the dialog has closed.
        KontaMyDataGridView.Select()
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles KontaMyDataGridView.KeyDown
        ' Keys that are already handled are ignored.
        If e.Handled Then Exit Sub
        ' Ctrl+Enter edits the account in list mode and picks it in both choice modes.
        If e.KeyCode = Keys.Enter And e.Control Then
            e.Handled = True
            If oTryb = Tryb.BezWyboruKonta Then
                Edytuj(FormKontaEdycja.Tryb.Modyfikacja)
            Else
                Wybierz()
            End If
        ElseIf e.KeyCode = Keys.Insert Then
            e.Handled = True
            Edytuj(FormKontaEdycja.Tryb.Wprowadzanie)
        ElseIf e.KeyCode = Keys.F2 Then
            e.Handled = True
            Edytuj(FormKontaEdycja.Tryb.Modyfikacja)
        ElseIf e.KeyCode = Keys.F5 Then
            e.Handled = True
            Dim row As DataRow = BiezacyWiersz()
            ' F5 and F6 need a current row that has a stored id.
            If row IsNot Nothing AndAlso Not row.IsNull("id_konto") Then
                Dim oFormKontaObroty As New FormKontaObroty(id_okres_bilansowy, CInt(row("id_konto")))
                oFormKontaObroty.ShowDialog(Me)
                oFormKontaObroty.Dispose()
            End If
        ElseIf e.KeyCode = Keys.F6 Then
            e.Handled = True
            Dim row As DataRow = BiezacyWiersz()
            If row IsNot Nothing AndAlso Not row.IsNull("id_konto") Then
                Dim oFormKontaAtrybutyKont As New FormKontaAtrybutyKont(id_okres_bilansowy, CInt(row("id_konto")))
                oFormKontaAtrybutyKont.ShowDialog(Me)
                oFormKontaAtrybutyKont.Dispose()
            End If
        ElseIf e.KeyCode = Keys.F7 Then
            e.Handled = True
            MyMaskedTextBoxFiltr.Select()
        ElseIf e.KeyCode = Keys.F8 Then
            ' Toggling the box reloads the data through MyCheckBoxZapisy_CheckedChanged.
            e.Handled = True
            MyCheckBoxZapisy.Checked = Not MyCheckBoxZapisy.Checked
        ElseIf e.KeyCode = Keys.F11 Then
            ' F11 repeats the full sequence of a first show, so the state, rights and data are
            ' read again and the current filter is reapplied.
            e.Handled = True
            Laduj_dane()
            Ustaw_formularz()
            Ustaw_klawisze(Blokada.Odblokowane)
            Ustaw_Filtr()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            ' sWynik keeps the "" set on show unless Wybierz ran first.
            Me.Close()
        End If
    End Sub

    Private Sub MyMaskedTextBoxFiltr_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyMaskedTextBoxFiltr.KeyUp
        ' The filter is reapplied on every key release, so the list narrows while the user types.
        filtr = MyMaskedTextBoxFiltr.Text.Trim
        Ustaw_Filtr()
        ' Enter or Esc in the filter box return focus to the grid; Esc here does not close the
        ' form.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
            e.Handled = True
            KontaMyDataGridView.Select()
        ElseIf e.KeyCode = Keys.F8 Then
            ' F8 works from the filter box as well.
            MyCheckBoxZapisy.Checked = Not MyCheckBoxZapisy.Checked
        End If
    End Sub

    ''' <summary>
    ''' Enter i Escape w polu filtra nie dają sygnału dźwiękowego; ich działanie jest w KeyUp.
    ''' </summary>
    Private Sub MyMaskedTextBoxFiltr_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyMaskedTextBoxFiltr.KeyPress
        ' Marking the key press as handled silences these two keys; their action happens in KeyUp.
        If e.KeyChar = ChrW(Keys.Enter) Or e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
        End If
    End Sub

    Private Sub MyCheckBoxZapisy_CheckedChanged(sender As Object, e As EventArgs) Handles MyCheckBoxZapisy.CheckedChanged
        ' Changes made before the first load are ignored; the later load reads the box's state
        ' itself.
        If bZaladowane Then
            Laduj_dane()
            Ustaw_Filtr()
            KontaMyDataGridView.Select()
        End If
    End Sub

    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' After a failed load the form closes without asking.
        If Not problemy Then
            ' Any answer other than Yes keeps the form open.
            If KontaMyDataGridView.myHasError() Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf &
                                              "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles KontaMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion.
        If Funkcje.MessageBox_Pytanie("Skasować bieżące konto?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Sends only this deleted account to the database. On failure the deletion is cancelled and
    ''' RowError lists causes such as existing entries or attributes.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles KontaMyDataGridView.myDeleteRow
        Dim oRow As DataRow = e.oDataRow
        Try
            KontaTableAdapter.Update(oRow)
        Catch ex As Exception
            e.Cancel = True
            oRow.RowError = "Nie można skasować konta z bazy danych! " & vbCrLf &
                            "Prawdopodobne przyczyny:" & vbCrLf &
                            "- konto posiada zapisy, atrybuty lub jest używane w innych tabelach," & vbCrLf &
                            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                            "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' W tabeli zmieniane są tylko znaczniki konta; wiersz jest zapisywany po opuszczeniu.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles KontaMyDataGridView.mySaveRow
        ' Stores only this row. On failure the save is cancelled and RowError lists the likely
        ' causes.
        Dim oRow As DataRow = e.oDataRow
        Try
            KontaTableAdapter.Update(oRow)
        Catch ex As Exception
            e.Cancel = True
            oRow.RowError = "Nie można zapisać konta do bazy danych! " & vbCrLf &
                            "Prawdopodobne przyczyny:" & vbCrLf &
                            "- powtórzony symbol konta," & vbCrLf &
                            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                            "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' A bad value in a marker column gives a warning and keeps the cell in edit. Any other column
    ''' goes to Funkcje.MessageBox_Error without rethrowing.
    ''' </summary>
    Private Sub KontaDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles KontaMyDataGridView.DataError
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Select Case LCase(dgv.Columns(e.ColumnIndex).DataPropertyName)
            ' The two balance marker columns share one warning.
            Case "znacznik_bilansowy", "znacznik_rzis"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy znacznik bilansowy !")
                e.Cancel = True
            Case "znacznik_podatkowy"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy znacznik podatkowy !")
                e.Cancel = True
            Case Else
                Funkcje.MessageBox_Error(e)
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub
#End Region

End Class
