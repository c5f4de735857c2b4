''' <summary>
''' Displays and edits the posting orders (polecenia_ksiegowania) for one place type, which the
''' caller passes to the constructor. On load, the form connects its table adapters, reads the
''' user's permissions, and fills the place, operation and posting-template lookup tables. It loads
''' the orders only if viewing is allowed. It then adapts the grid columns to the place type and
''' enables editing according to the permissions. Each saved or deleted grid row is written to the
''' database immediately through the orders adapter. The shared flag problemy records any load
''' failure, and from then on editing stays blocked and the unsaved-rows check on close is skipped.
''' </summary>
Public Class FormDekretowaniePoleceniaKsiegowania

    ''' <summary>
    ''' Key that identifies this form when the user's rights to it are looked up.
    ''' </summary>
    Private sygnatura As String = "SZABLONY"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set to True by any failure while connecting, loading or configuring the form; it is never
    ''' reset.
    ''' </summary>
    Private problemy As Boolean = False

    ''' <summary>
    ''' Place type that filters every fill and becomes the default typ_miejsca for new rows.
    ''' </summary>
    Private typ_miejsca As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first because the designer creates the grid and adapters used
    ''' later.
    ''' </summary>
    Sub New(ByVal par_typ_miejsca As Integer)
        InitializeComponent()
        ' doubleclick na komórce w wierszu naglowka ustawiony na true
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        typ_miejsca = par_typ_miejsca
    End Sub

    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum


    ''' <summary>
    ''' The two Try blocks are separate so that a connection or load failure still lets the form
    ''' configure itself, with problemy set, as a read-only view.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Funkcje.Message_Connecting()
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()

            OperacjeTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            MiejscaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            Wzorce_ksiegowanTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
            Polecenia_ksiegowaniaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

            Call Laduj_dane()
            Funkcje.Message_Clear()

        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try
            Call Ustaw_formularz()
            Call Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            Call GridMyDataGridView.Select()

        Catch ex As Exception
            problemy = True
            Call Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    Private Sub Laduj_dane()

        Try
            ' Permissions come from the value that the SQL function returns for the current user
            ' and this form's key.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' The lookup tables are filled whatever the permissions, using the same place-type
            ' filter as the orders.
            OperacjeTableAdapter.FillBy_symbol__nazwa(DataSetDekretowanie.operacje, typ_miejsca)
            MiejscaTableAdapter.FillBy_symbol__nazwa(DataSetDekretowanie.miejsca, typ_miejsca)
            Wzorce_ksiegowanTableAdapter.FillBy_symbol__nazwa(DataSetDekretowanie.wzorce_ksiegowan, typ_miejsca)

            ' Without viewing rights the orders table stays empty; editing rights are checked
            ' separately in Ustaw_formularz.
            If uprawnienia.przegladanie Then
                Polecenia_ksiegowaniaTableAdapter.Fill(DataSetDekretowanie.polecenia_ksiegowania, typ_miejsca)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

    End Sub

    ''' <summary>
    ''' Reads uprawnienia, so it has to run after Laduj_dane.
    ''' </summary>
    Private Sub Ustaw_formularz()

        ' Each place type gets its own place-column header, and rejestr is shown only for
        ' invoices; a type matching none of these keeps the designer's settings.
        If typ_miejsca = Stale.TypMiejsca.Faktury Then ' Księgowania
            id_miejsce_column.HeaderText = "Miejsca"
            rejestr_column.Visible = True
        ElseIf typ_miejsca = Stale.TypMiejsca.Place Then ' Wypłaty
            id_miejsce_column.HeaderText = "Wypłaty"
            rejestr_column.Visible = False
        ElseIf typ_miejsca = Stale.TypMiejsca.Kasowe Then ' Kasa
            id_miejsce_column.HeaderText = "Kasy"
            rejestr_column.Visible = False
            ' Cash places also hide the yy infix column.
            infiks_yy_column.Visible = False
        ElseIf typ_miejsca = Stale.TypMiejsca.Srt Then
            id_miejsce_column.HeaderText = "Księgi inwentarzowe"
            rejestr_column.Visible = False
        End If

        ' New rows added in the grid take the form's place type automatically, so the user never
        ' types it.
        DataSetDekretowanie.polecenia_ksiegowania.typ_miejscaColumn.DefaultValue = typ_miejsca

        ' With problemy False and edycja True the grid becomes editable and allows adding and
        ' deleting; if either changes, all three switches close together.
        GridMyDataGridView.ReadOnly = problemy Or Not uprawnienia.edycja
        GridMyDataGridView.AllowUserToAddRows = Not problemy And uprawnienia.edycja
        GridMyDataGridView.AllowUserToDeleteRows = Not problemy And uprawnienia.edycja

    End Sub

    ''' <summary>
    ''' Zablokowane disables all three navigator buttons, while Odblokowane ties DEL and INS to the
    ''' same rule as the grid. The buttons are shown in both states.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        If nStan = KlawiszeBlokada.Odblokowane Then
            DziennikiBindingNavigator.OdblokowaneDEL = Not problemy And uprawnienia.edycja
            DziennikiBindingNavigator.OdblokowaneINS = Not problemy And uprawnienia.edycja
            ' ESC stays enabled even in read-only mode so the user can always leave.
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
        ' Escape closes the form only when the grid has not already consumed the key, for example
        ' while cancelling a cell edit; closing still passes through Form_Closing.
        If Not e.Handled Then
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow

        ' Any answer other than Yes, including closing the question box, keeps the row.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If

    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow

        Dim rowDataRow As DataRow = e.oDataRow
        Dim rowDataRowCopy As DataRow = e.oDataRowCopy

        Try
            ' Passing a single DataRow makes the adapter send only that row's pending delete. If
            ' it fails, the cancel and RowError let the grid report the failure on the row.
            Me.Polecenia_ksiegowaniaTableAdapter.Update(rowDataRow)

        Catch ex As Exception

            e.Cancel = True
            rowDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
            "Prawdopodobne przyczyny:" & vbCrLf & _
            "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
            "- wystąpił problem z dostępem do bazy danych."

        End Try

    End Sub

    ''' <summary>
    ''' Inserts and updates are written one row at a time, as soon as the grid raises its save
    ''' event.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow

        Dim rowDataRow As DataRow = e.oDataRow

        Try
            Me.Polecenia_ksiegowaniaTableAdapter.Update(rowDataRow)

        Catch ex As Exception

            e.Cancel = True
            ' The message names a repeated place and operation pair as one likely cause of a
            ' failed save.
            rowDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & _
            "Prawdopodobne przyczyny:" & vbCrLf & _
            "- powtórzony jest symbol miejsca i symbol operacji," & vbCrLf & _
            "- pozycję poprawiono lub usunięto na innym terminalu." & vbCrLf & _
            "- wystąpił problem z dostępem do bazy danych."

        End Try

    End Sub

    ''' <summary>
    ''' The unsaved-data prompt appears only when loading succeeded and the grid reports rows with
    ''' errors. Any exception in this check is swallowed, so closing goes ahead.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try
            If Not problemy Then
                If GridMyDataGridView.myHasError Then
                    If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                        e.Cancel = True
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs only for the dirty current row. Every cell's error text is cleared first, so errors
    ''' left from an earlier attempt disappear once they are corrected.
    ''' </summary>
    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating

        Dim oDataGridView As DataGridView = CType(sender, DataGridView)
        Dim oDataGridViewRow As DataGridViewRow
        Dim oDataGridViewCell As DataGridViewCell

        If oDataGridView.IsCurrentRowDirty Then
            oDataGridViewRow = oDataGridView.CurrentRow
            For Each oDataGridViewCell In oDataGridViewRow.Cells
                oDataGridViewCell.ErrorText = ""
                ' Cells whose Value is Nothing are skipped entirely, so none of the checks below
                ' applies to them.
                If Not oDataGridViewCell.Value Is Nothing Then

                    Select Case LCase(oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                        Case "id_polecenie_ksiegowania"

                        ' Place, operation and template ids are required, and DBNull cancels
                        ' leaving the row with a cell message.
                        Case "id_miejsce"

                            If oDataGridViewCell.Value Is DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak symbolu miejsca !"
                            End If


                        Case "id_operacja"

                            If oDataGridViewCell.Value Is DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak symbolu operacji !"
                            End If

                        Case "id_wzorzec_ksiegowania"

                            If oDataGridViewCell.Value Is DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak symbolu wzorca księgowania !"
                            End If

                        Case "dziennik"

                            ' A DBNull journal symbol is first turned into an empty string so the
                            ' next test can compare text. Example: DBNull becomes "", the test
                            ' matches, and the row is rejected with "Brak symbolu dziennika !".
                            If oDataGridViewCell.Value Is DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If
                            If oDataGridViewCell.Value = "" Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak symbolu dziennika !"
                            End If

                        Case "rejestr"

                            ' Optional text columns get "" in place of DBNull, and these columns
                            ' are never rejected.
                            If oDataGridViewCell.Value Is DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        Case "infiks_yy"

                            If oDataGridViewCell.Value Is DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        Case "typ_miejsca"

                            If oDataGridViewCell.Value Is DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        ' An unexpected column is only reported in the main window; it does not
                        ' cancel validation.
                        Case Else
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next oDataGridViewCell

            ' The row-level marker mirrors the outcome of the cell checks, so the row shows an
            ' error whenever any cell cancelled.
            If e.Cancel Then
                oDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oDataGridView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Raised when the grid cannot convert or commit a cell value. Known columns show a specific
    ''' message and set Cancel; the identity column falls through with no action.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError

        Dim oDataGridView As DataGridView = sender
        Dim oDataGridViewCell As DataGridViewCell = oDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)

        Select Case LCase(oDataGridView.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_polecenie_ksiegowania"

            Case "id_miejsce"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol miejsca !")
                e.Cancel = True

            Case "id_operacja"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol operacji !")
                e.Cancel = True

            Case "id_wzorzec_ksiegowania"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy wzorca księgowania !")
                e.Cancel = True

            Case "dziennik"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol dziennika !")
                e.Cancel = True

            Case "rejestr"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol rejestru !")
                e.Cancel = True

            Case "infiks_yy"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową wartość pola yy !")
                e.Cancel = True

            ' Other columns hand the raw event to the error box and stop the exception from being
            ' rethrown.
            Case Else
                Funkcje.MessageBox_Error(e)
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

End Class
