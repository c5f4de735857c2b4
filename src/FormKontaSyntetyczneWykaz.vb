''' <summary>
''' Wykaz kont syntetycznych okresu bilansowego (symbol, nazwa i rodzaj konta), edytowany
''' bezpośrednio w tabeli.
''' </summary>
Public Class FormKontaSyntetyczneWykaz
    ''' <summary>
    ''' The rights for this list are read under this fixed symbol.
    ''' </summary>
    Dim sygnatura As String = "KONTA_SYNTETYCZNE"
    Dim uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set once by the constructor. Used to read the year's state, to fetch its accounts and as the
    ''' default year of a new row.
    ''' </summary>
    Dim id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Becomes True only when Laduj_dane throws. It then locks the grid and keys and skips the
    ''' unsaved-rows prompt on closing.
    ''' </summary>
    Dim problemy As Boolean = False
    ''' <summary>
    ''' True dopóki nie odczytano stanu okresu bilansowego, więc bez odczytu tabela jest zablokowana.
    ''' </summary>
    Dim zamkniety As Boolean = True

    ''' <summary>
    ''' Passed to Ustaw_klawisze. Odblokowane enables the keys according to state and rights; any
    ''' other value disables them.
    ''' </summary>
    Enum Blokada As Integer
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' InitializeComponent runs before the adapter's connection is set, because the adapter is
    ''' created there.
    ''' </summary>
    Sub New(ByVal par_id_okres_bilansowy As Integer)

        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        ' Funkcje.SQL and the table adapter both take their connection from Stan.oBazaDanych
        ' before Load makes any query.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.Konta_syntetyczneTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub

    ''' <summary>
    ''' Loading comes first because Ustaw_formularz and Ustaw_klawisze read the state, rights and
    ''' problemy that it sets.
    ''' </summary>
    Private Sub FormKontaSyntetyczneWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
        GridMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Any exception, wherever it happens, sets problemy and shows the connection message.
    ''' zamkniety stays True if it was not read.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' If this throws, zamkniety keeps its initial True.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' Without the view right the table stays empty, but problemy stays False.
            If uprawnienia.przegladanie Then
                Konta_syntetyczneTableAdapter.FillBy_id_okres_bilansowy(Me.DataSetKonta.konta_syntetyczne, id_okres_bilansowy)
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
        ' Nowy wiersz należy do okresu bilansowego okna; rodzaje konta są domyślnie odznaczone.
        With Me.DataSetKonta.konta_syntetyczne
            ' Defaulting the four flags to False means a new account is stored with explicit False
            ' values instead of DBNull.
            .id_okres_bilansowyColumn.DefaultValue = id_okres_bilansowy
            .bilansoweColumn.DefaultValue = False
            .wynikoweColumn.DefaultValue = False
            .pozabilansoweColumn.DefaultValue = False
            .rozrachunkoweColumn.DefaultValue = False
        End With

        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' The grid is read-only when the year is closed, loading failed or the edit right is
        ' missing.
        GridMyDataGridView.ReadOnly = zamkniety Or problemy Or (Not uprawnienia.edycja)
        ' Adding and deleting each need an open year, a successful load and their own right.
        GridMyDataGridView.AllowUserToAddRows = Not zamkniety And Not problemy And uprawnienia.dodawanie
        GridMyDataGridView.AllowUserToDeleteRows = Not zamkniety And Not problemy And uprawnienia.usuwanie
    End Sub

    ''' <summary>
    ''' This list has no function keys, so only DEL, INS and ESC are set here.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            KontaBindingNavigator.OdblokowaneDEL = Not zamkniety And Not problemy And uprawnienia.usuwanie
            KontaBindingNavigator.OdblokowaneINS = Not zamkniety And Not problemy And uprawnienia.dodawanie
            ' ESC stays enabled even when every change is blocked.
            KontaBindingNavigator.OdblokowaneESC = True
        Else
            KontaBindingNavigator.OdblokowaneDEL = False
            KontaBindingNavigator.OdblokowaneINS = False
            KontaBindingNavigator.OdblokowaneESC = False
        End If

        KontaBindingNavigator.WidoczneDEL = True
        KontaBindingNavigator.WidoczneINS = True
        KontaBindingNavigator.WidoczneESC = True
    End Sub

    ''' <summary>
    ''' Only Escape is handled here; it closes the form, and Form_Closing may cancel that.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If Not e.Handled Then
            Select Case e.KeyCode
                Case Windows.Forms.Keys.Escape
                    Me.Close()
            End Select
        End If
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' After a failed load the form closes without asking.
        If Not problemy Then
            ' Any answer other than Yes keeps the form open.
            If CBool(GridMyDataGridView.myHasError()) Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & _
                                              "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Sends only this deleted row to the database. On failure the deletion is cancelled and the
    ''' likely causes are shown on the row.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim drv As DataRow = e.oDataRow
        Try
            Me.Konta_syntetyczneTableAdapter.Update(drv)
        Catch ex As Exception
            e.Cancel = True
            drv.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Inserts or updates only this row. On failure the save is cancelled and RowError lists causes
    ''' such as a repeated symbol.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim drv As DataRow = e.oDataRow
        Try
            Me.Konta_syntetyczneTableAdapter.Update(drv)
        Catch ex As Exception
            e.Cancel = True
            drv.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- powtórzony symbol konta syntetycznego," & vbCrLf & _
                           "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Only a row with unsaved edits is checked. e.Cancel keeps focus on it until its symbol is
    ''' valid.
    ''' </summary>
    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        If dgv.IsCurrentRowDirty Then
            For Each dgv_cell As DataGridViewCell In dgv.CurrentRow.Cells
                ' Clears the cell's earlier error before it is checked again.
                dgv_cell.ErrorText = ""
                If dgv_cell.Value IsNot Nothing Then
                    Select Case LCase(dgv.Columns(dgv_cell.ColumnIndex).DataPropertyName)
                        ' Id, year and the four flag columns get no check.
                        Case "id_konto_syntetyczne", "id_okres_bilansowy", _
                             "bilansowe", "wynikowe", "pozabilansowe", "rozrachunkowe"
                        Case "konto_syntetyczne"
                            If dgv_cell.Value Is System.DBNull.Value Then dgv_cell.Value = ""
                            ' DBNull is replaced first. Both ends are trimmed but case is kept, so
                            ' " 201 " becomes "201", and an empty symbol cancels the row.
                            dgv_cell.Value = LTrim(RTrim(dgv_cell.Value))
                            If dgv_cell.Value = "" Then
                                e.Cancel = True
                                dgv_cell.ErrorText = "Nieprawidłowy symbol konta syntetycznego !"
                            End If
                        Case "nazwa_konta_syntetycznego"
                            If dgv_cell.Value Is System.DBNull.Value Then dgv_cell.Value = ""
                            ' The name is trimmed only and may stay empty.
                            dgv_cell.Value = LTrim(RTrim(dgv_cell.Value))
                        Case Else
                            ' A column not listed here only produces a message and does not block
                            ' saving.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & dgv.Columns(dgv_cell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row's error text shows whether any cell failed in this pass.
            If e.Cancel Then
                dgv.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                dgv.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' For the symbol and name, a failed conversion gives a warning and keeps the cell in edit. All
    ''' other columns go to Funkcje.MessageBox_Error with the full event arguments.
    ''' </summary>
    Private Sub GridMyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Select Case LCase(dgv.Columns(e.ColumnIndex).DataPropertyName)
            Case "konto_syntetyczne"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol konta syntetycznego !")
                e.Cancel = True
            Case "nazwa_konta_syntetycznego"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową nazwę konta syntetycznego !")
                e.Cancel = True
            Case Else
                Funkcje.MessageBox_Error(e)
                ' Stops the grid from rethrowing after the message has been shown.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

End Class
