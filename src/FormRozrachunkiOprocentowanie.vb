''' <summary>
''' Loads the oprocentowanie table, sorted by date, into a grid where the user can view, add, edit
''' and delete rows. OprocentowanieTableAdapter writes each row to the database one at a time, as
''' the grid raises its save or delete events. On load, Laduj_dane decodes the user's permissions
''' for the form signature and fills the table. Ustaw_formularz and Ustaw_klawisze then read that
''' permission state and the problemy flag to lock or unlock the grid and navigator buttons, so
''' Laduj_dane must run first. Row validation fills empty date and rate cells with defaults, and
''' closing asks before discarding rows the grid reports as errors.
''' </summary>
Public Class FormRozrachunkiOprocentowanie
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        ' The SQL helper and the table adapter get the same connection object, so the permission
        ' query and the data fill run over one connection.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        OprocentowanieTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
    End Sub

    ''' <summary>
    ''' Ustaw_klawisze uses this to choose between permission-based buttons and all buttons
    ''' disabled.
    ''' </summary>
    Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Passed to the permission lookup so the rights are read for this form.
    ''' </summary>
    Private sygnatura As String = "OPROCENTOWANIE_ODSETEK"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Only set when loading throws and never reset, so it keeps the form locked for its whole
    ''' lifetime.
    ''' </summary>
    Private problemy As Boolean = False

    Private Sub FormDziennikiWykaz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Laduj_dane()
        Ustaw_formularz()
        ' Depends on uprawnienia and problemy, which Laduj_dane has just set.
        Ustaw_klawisze(Blokada.Odblokowane)
        GridMyDataGridView.Select()
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()
            ' If anything in this block throws, problemy becomes true and the later setup steps
            ' disable editing, adding and deleting.
            Me.uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            If uprawnienia.przegladanie = True Then
                OprocentowanieTableAdapter.FillBy_order_by_data_oprocentowania(Me.DataSetRozrachunki.oprocentowanie)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            Me.problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' Example: problemy False, edycja True and dodawanie False give an editable grid without
        ' the new-row line.
        GridMyDataGridView.ReadOnly = problemy Or (uprawnienia.edycja = False)
        GridMyDataGridView.AllowUserToAddRows = (problemy = False) And uprawnienia.dodawanie
        GridMyDataGridView.AllowUserToDeleteRows = (problemy = False) And uprawnienia.usuwanie
    End Sub

    Private Sub Ustaw_klawisze(nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            ' Delete and insert follow the same rules as the grid, while Escape stays enabled
            ' whenever the form is unlocked.
            DziennikiBindingNavigator.OdblokowaneDEL = (problemy = False) And uprawnienia.usuwanie
            DziennikiBindingNavigator.OdblokowaneINS = (problemy = False) And uprawnienia.dodawanie
            DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
        End If
        ' Visibility is set in both states, so locked buttons stay shown but disabled.
        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
    End Sub

    Private Sub GridView_KeyDownHandler(sender As Object, e As KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Escape closes the form only if no earlier handler has already marked the key as handled.
        If e.Handled = False Then
            Select Case e.KeyCode
                Case Keys.Escape
                    Me.Close()
            End Select
        End If
    End Sub

    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' After a failed load this check is skipped and the form closes without asking.
        If Me.problemy = False Then
            If CBool(GridMyDataGridView.myHasError()) Then
                ' Any answer other than Yes keeps the form open.
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" + vbNewLine + "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Declining the question cancels the delete and keeps the row.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' Updating a single row sends its pending deletion; if that fails, the delete is
            ' cancelled and the row carries an error text for the grid to show.
            OprocentowanieTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " + vbNewLine +
                                "Prawdopodobne przyczyny:" + vbNewLine +
                                "- pozycję poprawiono lub usunięto na innym terminalu," + vbNewLine +
                                "- wystąpił problem z dostępem do bazy danych."
        End Try

    End Sub

    Private Sub GridView_SaveRowHandler(sender As Object, e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' The same single-row update stores inserts and edits, and a failure cancels the save
            ' and marks the row.
            OprocentowanieTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " + vbNewLine +
                                "Prawdopodobne przyczyny:" + vbNewLine +
                                "- powtórzona data," + vbNewLine +
                                "- pozycję poprawiono lub usunięto na innym terminalu," + vbNewLine +
                                "- wystąpił problem z dostępem do bazy danych."
        End Try

    End Sub

    Private Sub DekretyRowValidatingHandler(sender As Object, e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim oDataGridView = CType(sender, DataGridView)
        ' Only a changed current row is checked, and each cell's old error text is cleared first.
        If oDataGridView.IsCurrentRowDirty Then
            Dim oDataGridViewRow = oDataGridView.CurrentRow
            For Each oDataGridViewCell As DataGridViewCell In oDataGridViewRow.Cells
                oDataGridViewCell.ErrorText = ""
                ' Cells whose Value is Nothing are skipped, while DBNull values are replaced
                ' below.
                If Not oDataGridViewCell.Value Is Nothing Then
                    Select Case LCase(oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                        Case "id_oprocentowanie"
                        Case "data_oprocentowania"
                            If oDataGridViewCell.Value Is DBNull.Value Then
                                ' An empty date becomes today's date and an empty rate becomes 0,
                                ' so these columns are filled before the row is saved.
                                oDataGridViewCell.Value = Today
                            End If
                        Case "oprocentowanie"
                            If oDataGridViewCell.Value Is DBNull.Value Then
                                oDataGridViewCell.Value = 0
                            End If
                        ' Any other bound column only shows a notice and does not stop validation.
                        Case Else
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " + oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next
            ' e.Cancel is not set in this handler, so the row error text appears only if
            ' validation was already cancelled when the handler ran.
            If e.Cancel Then
                oDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oDataGridView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim oDataGridView = CType(sender, DataGridView)
        Dim oDataGridviewCell = oDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)

        ' For bad date or rate input, a warning is shown and the edit is cancelled, so the user
        ' stays in the cell until the value is valid; the id column is ignored.
        Select Case LCase(oDataGridView.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_oprocentowanie"
            Case "data_oprocentowania"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowa datę !")
                e.Cancel = True
            Case "oprocentowanie"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowe oprocentowanie !")
                e.Cancel = True
            Case Else
                Dim opis As String
                opis = ""
                'context
                opis = opis & e.Context.ToString & vbCr & vbLf & vbCr & vbLf
                'Exception
                opis = opis & e.Exception.GetType.ToString & vbCr & vbLf & vbCr & vbLf
                opis = opis & e.Exception.ToString & vbCr & vbLf & vbCr & vbLf
                MessageBox.Show(opis)
                ' Suppressing the throw stops the grid from raising the error again after the
                ' message box.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub
End Class
