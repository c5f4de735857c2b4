''' <summary>
''' VAT registers of one balance year, of one type: 1 purchase registers, 2 sales registers
''' (Stale.TypRejestru). Rows are added, changed and deleted in the grid and saved one by one.
''' </summary>
Public Class FormRejestryVatWykaz

    ''' <summary>
    ''' Same signature as the invoice list, so both forms read the same rights.
    ''' </summary>
    Private sygnatura As String = "REJESTRY_VAT_ZAKUPU_SPRZEDAZY"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private typ_rejestru As Integer = 0
    ''' <summary>
    ''' Set when a load fails and never reset. It makes the grid read-only and skips the
    ''' unsaved-rows question on close.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Starts True, so the year counts as closed until fk_wspolne_stan_okresu_bilansowego answers,
    ''' or if reading the rights fails first.
    ''' </summary>
    Private zamkniety As Boolean = True

    ''' <summary>
    ''' Ustaw_klawisze tests only for Odblokowane; any other value disables every navigator key.
    ''' </summary>
    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

#Region "Procedury zdarzeń i obsługa myszy, klawiatury, ikon"

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_typ_rejestru As Integer)
        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        typ_rejestru = par_typ_rejestru

        ' Adaptery zalezne od polaczenia
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        ' The adapter and Funkcje.SQL must use the application's connection before Load calls
        ' Laduj_dane.
        RejestryTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    Private Sub FormRejestryVatWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Laduj_dane must run first: Ustaw_formularz and Ustaw_klawisze read the rights and the
        ' closed state it sets.
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
        Me.GridMyDataGridView.Select()
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            '-- odczyt uprawnień użytkownika
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            ' Closing is judged for the whole balance year here, while the invoice list checks a
            ' single month.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)

            '-- rejestry danego typu
            If uprawnienia.przegladanie = True Then
                ' typ_rejestru is narrowed with CByte. A value outside 0 to 255 would throw
                ' OverflowException, which the Catch below records as a load problem.
                RejestryTableAdapter.FillBy__id_okres_bilansowy__typ_rejestru(Me.DataSetRejestryVAT.rejestry, id_okres_bilansowy, CByte(typ_rejestru))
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
        '-- nowe rejestry należą do roku i typu, dla których otwarto formularz
        Me.DataSetRejestryVAT.rejestry.id_okres_bilansowyColumn.DefaultValue = id_okres_bilansowy
        Me.DataSetRejestryVAT.rejestry.typ_rejestruColumn.DefaultValue = CByte(typ_rejestru)
        Me.DataSetRejestryVAT.rejestry.nazwa_rejestruColumn.DefaultValue = ""

        If typ_rejestru = Stale.TypRejestru.Dokumenty_zakupu Then
            Me.Text = "Rejestry VAT zakupu"
        ElseIf typ_rejestru = Stale.TypRejestru.Dokumenty_sprzedazy Then
            Me.Text = "Rejestry VAT sprzedaży"
        End If

        If zamkniety = True Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Each grid action has its own right: editing needs edit, adding needs add, deleting needs
        ' delete. All three also need an open year and a clean load. Example: a user with the edit
        ' right but not the add right can change existing rows but gets no new-row line.
        Me.GridMyDataGridView.ReadOnly = zamkniety Or problemy Or (uprawnienia.edycja = False)
        Me.GridMyDataGridView.AllowUserToAddRows = (zamkniety = False) And (problemy = False) And (uprawnienia.dodawanie = True)
        Me.GridMyDataGridView.AllowUserToDeleteRows = (zamkniety = False) And (problemy = False) And (uprawnienia.usuwanie = True)
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            ' These keys mirror AllowUserToDeleteRows and AllowUserToAddRows set in
            ' Ustaw_formularz. There are no Enter or F11 keys, since rows are edited directly in
            ' the grid.
            RejestryBindingNavigator.OdblokowaneDEL = (zamkniety = False) And (problemy = False) And (uprawnienia.usuwanie = True)
            RejestryBindingNavigator.OdblokowaneINS = (zamkniety = False) And (problemy = False) And (uprawnienia.dodawanie = True)
            RejestryBindingNavigator.OdblokowaneESC = True
        Else
            RejestryBindingNavigator.OdblokowaneDEL = False
            RejestryBindingNavigator.OdblokowaneINS = False
            RejestryBindingNavigator.OdblokowaneESC = False
        End If

        RejestryBindingNavigator.WidoczneDEL = True
        RejestryBindingNavigator.WidoczneINS = True
        RejestryBindingNavigator.WidoczneESC = True
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Only Escape is taken here. All other keys keep the grid's own behaviour, and rows are
        ' saved through the grid's save and delete events.
        If e.Handled = False AndAlso e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' After a failed load the question is skipped and the form closes at once.
        If problemy = False Then
            If GridMyDataGridView.myHasError() = True Then
                ' When the grid reports rows with errors, any answer other than Yes cancels the
                ' closing and keeps the rows for correction.
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf &
                                              "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes sets e.Cancel, which refuses the deletion.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oRow As DataRow = e.oDataRow
        Try
            ' The single row is sent to the database at once; each deletion is its own round trip.
            RejestryTableAdapter.Update(oRow)
        Catch exc As Exception
            ' e.Cancel and RowError tell the grid that the deletion did not happen. The message
            ' gives registers that already hold invoices as one likely cause.
            e.Cancel = True
            oRow.RowError = "Nie można skasować pozycji z bazy danych!" &
                            " " & vbCrLf &
                            "Prawdopodobne przyczyny:" & vbCrLf &
                            "- w rejestrze zapisano faktury," & vbCrLf &
                            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                            "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oRow As DataRow = e.oDataRow
        Try
            ' Each added or changed row is written on its own as soon as the grid asks. A failure
            ' leaves the row marked with RowError instead of losing it.
            RejestryTableAdapter.Update(oRow)
        Catch exc As Exception
            e.Cancel = True
            oRow.RowError = "Nie można zapisać pozycji do bazy danych!" &
                            " " & vbCrLf &
                            "Prawdopodobne przyczyny:" & vbCrLf &
                            "- powtórzony symbol rejestru," & vbCrLf &
                            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                            "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub RejestryRowValidatingHandler(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim wdg As DataGridView = sender
        ' Only a row the user has changed is checked; leaving an unchanged row always passes.
        If wdg.IsCurrentRowDirty Then
            Dim wrow As DataGridViewRow = wdg.CurrentRow
            Dim wcell As DataGridViewCell

            For Each wcell In wrow.Cells
                ' Old error text is cleared first, so a corrected cell loses its mark.
                wcell.ErrorText = ""
                ' A cell whose Value is Nothing is skipped. DBNull is handled per column below.
                If Not (wcell.Value Is Nothing) Then
                    Select Case LCase(wdg.Columns(wcell.ColumnIndex).DataPropertyName)
                        ' Key and default-filled columns need no check. Listing them keeps them
                        ' out of Case Else.
                        Case "id_rejestr", "id_okres_bilansowy", "typ_rejestru"
                        Case "rejestr"
                            '--- symbol rejestru jest wymagany
                            If wcell.Value Is DBNull.Value Then
                                ' DBNull becomes an empty string, so Trim below always has text to
                                ' work on, and an empty symbol then fails the check.
                                wcell.Value = ""
                            End If
                            ' Example: a symbol of three spaces trims to an empty string, so
                            ' e.Cancel keeps the user on the row and the cell shows the error.
                            If wcell.Value.Trim = "" Then
                                e.Cancel = True
                                wcell.ErrorText = "Nieprawidłowy symbol rejestru !"
                            End If
                        Case "nazwa_rejestru"
                            '--- pustą nazwę zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                ' A cleared name is stored as an empty string, matching the column
                                ' default set in Ustaw_formularz.
                                wcell.Value = ""
                            End If
                        Case Else
                            ' Any other bound column only has its name reported in the main
                            ' window; it does not block the row.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & wdg.Columns(wcell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row-level error appears only when some cell failed and is cleared otherwise.
            If e.Cancel = True Then
                wdg.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                wdg.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    Private Sub RejestryDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim wdg As DataGridView = CType(sender, DataGridView)
        ' Conversion or constraint errors raised by the grid become a warning in the main window,
        ' worded per column.
        Select Case LCase(wdg.Columns(e.ColumnIndex).DataPropertyName)
            Case "rejestr"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol rejestru !")
            Case "nazwa_rejestru"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową nazwę rejestru !")
            Case Else
                Stan.oMdiForm.WyswietlOstrzezenie(e.Exception.Message)
        End Select
        ' ThrowException False suppresses the grid's default error dialog. Cancel keeps the user
        ' in the cell to correct the value.
        e.ThrowException = False
        e.Cancel = True
    End Sub
#End Region

End Class
