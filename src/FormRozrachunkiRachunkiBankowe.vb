''' <summary>
''' Provides a Windows Forms editor for the bank accounts of one balance period, bound through typed
''' table adapters to a custom grid. The constructor stores the period id and points every adapter
''' at the shared database connection. The Load handler then reads rights and the period state,
''' fills the lookup tables and the accounts, and only afterwards derives the grid and navigator
''' switches from the fields uprawnienia, zamkniety and problemy, so that order must hold. The
''' grid's custom save and delete events write one row at a time through the accounts adapter and
''' attach a RowError on failure. RowValidating and DataError check the required text fields and
''' report bad cell values, and closing asks before dropping rows that still report errors.
''' </summary>
Public Class FormRozrachunkiRachunkiBankowe

    ''' <summary>
    ''' Key sent with the user id to fetch this form's rights.
    ''' </summary>
    Private sygnatura As String = "RACHUNKI_BANKOWE"
    ''' <summary>
    ''' Filled in Laduj_dane; its flags przegladanie, edycja, dodawanie and usuwanie are read by
    ''' Ustaw_formularz and Ustaw_klawisze, so those must run after loading.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0   '--- lista rachunków pochodzi z wybranego roku obrotowego
    ''' <summary>
    ''' Set when loading throws; it then makes the grid read-only, disables adding and deleting, and
    ''' skips the unsaved-rows check on closing.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Starts as True so the form stays locked if loading fails before the period state is read.
    ''' </summary>
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' Chooses between enabling navigator buttons according to rights and disabling all of them.
    ''' </summary>
    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

#Region "Procedury zdarzeń i obsługa myszy, klawiatury, ikon"

    ''' <summary>
    ''' Adapters get their connection here because Load fills them right after construction; the
    ''' click styles turn on the form's click and double-click events.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer)
        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' Dodaj wszelkie inicjacje po wywołaniu InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy

        ' Adaptery zalezne od polaczenia
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_strony_kodoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_rozrachunki_wykaz_procedur_przelewowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Rachunki_bankoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    ''' <summary>
    ''' Loading comes first because Ustaw_formularz and Ustaw_klawisze read the fields it sets;
    ''' selecting the grid at the end gives keyboard focus to the control whose KeyDown handler
    ''' closes on Escape.
    ''' </summary>
    Private Sub FormDziennikiWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
        Me.GridMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Reads rights, period state and every table the grid uses, showing a connecting message
    ''' meanwhile; on any exception the remaining steps are skipped, problemy is set and the
    ''' connection error is shown.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            '-- odczyt uprawnień użytkownika
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            ' True when the chosen period is closed; it drives the ARCHIWUM header and the locking
            ' of the grid.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)

            '--- typy kodów - strony kodowe i waluty
            Fk_wspolne_strony_kodoweTableAdapter.FillBy__plus_brak(Me.DataSetWspolne.fk_wspolne_strony_kodowe)
            Fk_wspolne_walutyTableAdapter.FillBy__plus_pln(Me.DataSetWspolne.fk_wspolne_waluty)


            '-- rachunki bankowe
            If uprawnienia.przegladanie = True Then
                ' The period id parameter limits the list to accounts of that year.
                Rachunki_bankoweTableAdapter.Fill(Me.DataSetRozrachunki.rachunki_bankowe, id_okres_bilansowy)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If


            '--- przygotowujemy listy rozwijane
            Fk_rozrachunki_wykaz_procedur_przelewowTableAdapter.FillBy__plus_brak(Me.DataSetRozrachunki.fk_rozrachunki_wykaz_procedur_przelewow)
            Fk_rozrachunki_wykaz_procedur_wyciagowTableAdapter.FillBy__plus_brak(Me.DataSetRozrachunki.fk_rozrachunki_wykaz_procedur_wyciagow)

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the loaded state into grid settings, with each switch computed on its own from closed,
    ''' problemy and one permission flag.
    ''' </summary>
    Private Sub Ustaw_formularz()

        '-- ustawiamy domyślnie pola widoczne dla okresu bilansowego
        Me.DataSetRozrachunki.rachunki_bankowe.id_okres_bilansowyColumn.DefaultValue = id_okres_bilansowy

        '--- informacje na nagłówku
        If zamkniety = True Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        '--- właściwości tabeli z danymi
        Me.GridMyDataGridView.ReadOnly = zamkniety Or problemy Or
                                         (uprawnienia.edycja = False)

        Me.GridMyDataGridView.AllowUserToAddRows = (zamkniety = False) And (problemy = False) And (uprawnienia.dodawanie = True)
        Me.GridMyDataGridView.AllowUserToDeleteRows = (zamkniety = False) And (problemy = False) And (uprawnienia.usuwanie = True)
    End Sub

    ''' <summary>
    ''' With Odblokowane, DEL and INS follow the same conditions as grid deleting and adding and ESC
    ''' is always enabled; with Zablokowane all three are disabled. The three buttons stay visible
    ''' in both cases.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            DziennikiBindingNavigator.OdblokowaneDEL = (zamkniety = False) And (problemy = False) And (uprawnienia.usuwanie = True)
            DziennikiBindingNavigator.OdblokowaneINS = (zamkniety = False) And (problemy = False) And (uprawnienia.dodawanie = True)
            DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
        End If

        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Escape closes only if no earlier handler marked the key handled; closing then passes
        ' through Form_Closing.
        If e.Handled = False AndAlso e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Asks only when loading succeeded and the grid's myHasError reports True; answering anything
    ''' other than Yes cancels the close, keeping the rows for correction.
    ''' </summary>
    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If problemy = False Then
            If GridMyDataGridView.myHasError() = True Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf &
                                              "Zamknąc formularz bez zapisu danych?") = Windows.Forms.DialogResult.Yes Then
                    ' zezwala na zamknięcie okna bez zapisu
                Else
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Cancelling here keeps the row in the grid and in the table.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") = Windows.Forms.DialogResult.Yes Then
            ' zezwala na skasowanie pozycji
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Update on a single DataRow writes whatever change the row carries, here its deletion,
    ''' straight to the database.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oRow As DataRow = e.oDataRow

        Try
            Rachunki_bankoweTableAdapter.Update(oRow)
        Catch exc As Exception
            ' On failure the deletion is cancelled and the row shows why, for example transfers
            ' still tied to the account.
            e.Cancel = True
            oRow.RowError = "Nie można skasować pozycji z bazy danych!" &
                            " " & vbCrLf &
                            "Prawdopodobne przyczyny:" & vbCrLf &
                            "- utworzono przelewy związane z rachunkiem bankowym," & vbCrLf &
                            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                            "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub


    ''' <summary>
    ''' Each committed row is written at once through the adapter, so the database follows the grid
    ''' row by row instead of in one batch.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oRow As DataRow = e.oDataRow
        Try
            Rachunki_bankoweTableAdapter.Update(oRow)
        Catch exc As Exception
            ' A failed write cancels the save and leaves a RowError, for example after a repeated
            ' account symbol, which myHasError can then report on closing.
            e.Cancel = True
            oRow.RowError = "Nie można zapisać pozycji do bazy danych!" &
                            " " & vbCrLf &
                            "Prawdopodobne przyczyny:" & vbCrLf &
                            "- powtórzony symbol rachunku bankowego," & vbCrLf &
                            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                            "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for a changed current row. Every cell's ErrorText is cleared first so messages
    ''' from an earlier attempt vanish. Symbol, number and bank name are required: DBNull becomes an
    ''' empty string and a value that trims to nothing, such as "   ", cancels leaving the row. The
    ''' other text columns only turn DBNull into an empty string, so they store text rather than
    ''' null.
    ''' </summary>
    Private Sub DekretyRowValidatingHandler(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        ' Sprawdzamy spójność danych 
        ' Zgłaszamy błąd - możliwe przyczyny :
        ' - nieprawidłowy symbol lub nr rachunku
        ' - nieprawidłowa nazwa banku
        Dim wdg As DataGridView = sender
        If wdg.IsCurrentRowDirty Then
            Dim wrow As DataGridViewRow = wdg.CurrentRow
            Dim wcell As DataGridViewCell

            For Each wcell In wrow.Cells
                wcell.ErrorText = ""
                ' Cells whose value is Nothing are not examined at all.
                If Not (wcell.Value Is Nothing) Then
                    Select Case LCase(wdg.Columns(wcell.ColumnIndex).DataPropertyName)
                        ' Key, period and currency columns need no check here.
                        Case "id_rachunek_bankowy"
                        Case "id_okres_bilansowy"
                        Case "symbol_rachunku"
                            '--- sprawdzamy czy uzupelniono symbol rachunku bankowego
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                            ' Trim is called late-bound on the Object value, after DBNull was
                            ' replaced, so it sees a string.
                            If wcell.Value.Trim = "" Then
                                e.Cancel = True
                                wcell.ErrorText = "Nieprawidłowy symbol rachunku bankowego !"
                            End If
                        Case "numer_rachunku"
                            '--- sprawdzamy czy uzupelniono numer rachunku bankowego
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                            If wcell.Value.Trim = "" Then
                                e.Cancel = True
                                wcell.ErrorText = "Nieprawidłowy numer rachunku bankowego !"
                            End If
                        Case "nazwa_banku"
                            '--- sprawdzamy czy uzupelniono nazwę banku
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                            If wcell.Value.Trim = "" Then
                                e.Cancel = True
                                wcell.ErrorText = "Nieprawidłowa nazwa banku !"
                            End If
                        Case "identyfikator_klienta"
                            '--- pusty identyfikator klienta zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                        Case "konto"
                            '--- puste konto księgowe zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                        Case "dziennik"
                            '--- pusty symbol dziennika zamieniamy na pusty tekst

                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                        Case "procedura_eksportu"
                            '--- pustą procedurę eksportu przelewów zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If

                        Case "procedura_importu"
                            '--- pustą procedurę importu wyciagów zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                        Case "strona_kodowa_importu"
                            '--- pustą stronę kodową importu wyciagów zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If

                        Case "grupowanie_przelewow"
                            '--- pusty atrybut grupowania przelewów zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                        Case "dolaczanie_uwag"
                            '--- pusty atrybut dolaczania uwag zamieniamy na pusty tekst
                            If wcell.Value Is DBNull.Value Then
                                wcell.Value = ""
                            End If
                        Case "id_waluta"
                        ' Any column not listed only produces a notice with its name on the main
                        ' window and does not cancel validation.
                        Case Else
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & wdg.Columns(wcell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row-level marker mirrors whether any cell failed, so it clears itself once the
            ' row validates.
            If e.Cancel = True Then
                wdg.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                wdg.CurrentRow.ErrorText = ""
            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles values the grid could not convert or commit: each listed column shows its own
    ''' warning on the main window and cancels the event.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim wdg As DataGridView = CType(sender, DataGridView)
        Dim wcell As System.Windows.Forms.DataGridViewCell = wdg.Rows(e.RowIndex).Cells(e.ColumnIndex)

        Select Case LCase(wdg.Columns(e.ColumnIndex).DataPropertyName)
            ' Key columns produce no message and leave the event arguments unchanged.
            Case "id_rachunek_bankowy"
            Case "id_okres_bilansowy"
            Case "symbol_rachunku"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol rachunku !")
                e.Cancel = True
                Exit Sub
            Case "numer_rachunku"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy numer rachunku !")
                e.Cancel = True
                Exit Sub
            Case "nazwa_banku"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowa nazwę banku !")
                e.Cancel = True
                Exit Sub
            Case "identyfikator_klienta"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy identyfikator klienta !")
                e.Cancel = True
                Exit Sub
            Case "konto"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowe konto księgowe !")
                e.Cancel = True
                Exit Sub
            Case "dziennik"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol dziennika!")
                e.Cancel = True
                Exit Sub
            Case "procedura_importu"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową nazwę procedury importu!")
                e.Cancel = True
                Exit Sub
            Case "procedura_eksportu"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową nazwę procedury eksportu!")
                e.Cancel = True
                Exit Sub
            Case "strona_kodowa_importu"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową nazwę strony kodowej!")
                e.Cancel = True
                Exit Sub
            Case "grupowanie_przelewow"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową wartość grupowania przelewów!")
                e.Cancel = True
                Exit Sub
            Case "dolaczanie_uwag"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową wartość dołączania uwag!")
                e.Cancel = True
                Exit Sub
            Case "id_waluta"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol waluty!")
                e.Cancel = True
                Exit Sub
            ' For any other column the context, exception type and full exception text go into one
            ' message box, and ThrowException False keeps the grid from rethrowing.
            Case Else
                ' wyciągamy informację systemu o błędzie
                Dim komunikat As String = ""
                komunikat = komunikat & e.Context.ToString & vbCr & vbLf & vbCr & vbLf
                komunikat = komunikat & e.Exception.GetType.ToString & vbCr & vbLf & vbCr & vbLf
                komunikat = komunikat & e.Exception.ToString & vbCr & vbLf & vbCr & vbLf

                System.Windows.Forms.MessageBox.Show(komunikat)

                e.ThrowException = False
                e.Cancel = True
                Exit Sub

        End Select
    End Sub
#End Region

End Class
