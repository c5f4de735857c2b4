''' <summary>
''' Shows the user accounts table in a grid where a permitted user can add, edit and delete
''' accounts, change a login's password and open the per-user permissions dialog. On load, the
''' current user's rights for this form are read, and the table is filled only if editing is
''' allowed. The grid and the navigator keys are then enabled or disabled from those rights and from
''' the problemy flag. The grid's events send saves and deletes through UzytkownicyTableAdapter one
''' row at a time, after the handlers have refused changes to administrator rows and to the '*'
''' account. Any failure while loading sets problemy, which keeps the grid read-only and skips the
''' unsaved-data question on close.
''' </summary>
Public Class FormUprawnieniaUzytkownicy
    ''' <summary>
    ''' Key of this form in the permission lookup made in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "UPRAWNIENIA"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set by any exception during loading or setup; from then on it disables editing and the
    ''' navigator keys, and it suppresses the closing question.
    ''' </summary>
    Private problemy As Boolean = False

    Public Sub New()
        ' Wywołanie wymagane przez konstruktor Windows Form
        InitializeComponent()
        ' Dodaj wszelkie inicjowanie po wywołaniu funkcji InitializeComponent().

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' The SQL helper and the table adapter are both pointed at the connection supplied by
        ' Stan.oBazaDanych, so the permission query and the table I/O go to the same database.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.UzytkownicyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub

    ''' <summary>
    ''' Odblokowane enables keys according to the user's rights; Zablokowane turns every key off.
    ''' </summary>
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()

            ' Laduj_dane catches its own errors and sets problemy itself, so loading trouble does
            ' not stop the setup steps below.
            Me.Laduj_dane()

            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try
            ' Setup runs after loading because it reads uprawnienia and problemy.
            Me.Ustaw_formularz()
            Me.Ustaw_klawisze(KlawiszeBlokada.Odblokowane)

            Me.GridMyDataGridView.Select()

        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub

    Private Sub Laduj_dane()
        Try
            ' The permission code for the current user ID and this form's key is decoded, and only
            ' its edycja flag is used here.
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            If uprawnienia.edycja Then
                ' Without the edit right, the table is never filled and the grid stays empty.
                Me.UzytkownicyTableAdapter.Fill(DataSetUprawnienia.uzytkownicy)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do edycji tabeli.")
            End If

        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' New rows start as non-administrator with an empty password; SaveRow refuses
        ' administrator rows, so this default is what lets a new account be saved.
        DataSetUprawnienia.uzytkownicy.administratorColumn.DefaultValue = 0
        DataSetUprawnienia.uzytkownicy.hasloColumn.DefaultValue = ""

        ' For example, problemy = False and edycja = True gives ReadOnly False with adding and
        ' deleting allowed; either a load problem or a missing right locks all three.
        Me.GridMyDataGridView.ReadOnly = problemy Or Not uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToAddRows = Not problemy And uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToDeleteRows = Not problemy And uprawnienia.edycja

    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            Me.GridBindingNavigator.OdblokowaneDEL = Not problemy And uprawnienia.edycja ' DEL
            Me.GridBindingNavigator.OdblokowaneINS = Not problemy And uprawnienia.edycja ' INS
            ' Esc stays enabled even after a failed load, so the form can always be closed from
            ' the keyboard.
            Me.GridBindingNavigator.OdblokowaneESC = True ' Esc
            Me.GridBindingNavigator.OdblokowaneF3 = Not problemy And uprawnienia.edycja ' Zmiana hasła
            Me.GridBindingNavigator.OdblokowaneF5 = Not problemy And uprawnienia.edycja ' uprawnienia
        Else
            Me.GridBindingNavigator.OdblokowaneDEL = False
            Me.GridBindingNavigator.OdblokowaneINS = False
            Me.GridBindingNavigator.OdblokowaneESC = False
            Me.GridBindingNavigator.OdblokowaneF3 = False
            Me.GridBindingNavigator.OdblokowaneF5 = False
        End If

        ' Widoczne
        Me.GridBindingNavigator.WidoczneDEL = True
        Me.GridBindingNavigator.WidoczneINS = True
        Me.GridBindingNavigator.WidoczneESC = True
        Me.GridBindingNavigator.WidoczneF3 = True
        Me.GridBindingNavigator.WidoczneF5 = True

        Me.GridBindingNavigator.BindingNavigatorF3.Text = "Zmiana hasła (F3)"
        Me.GridBindingNavigator.BindingNavigatorF5.Text = "Uprawnienia (F5)"

    End Sub

#Region "DataGridView"

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Another handler may already have consumed the key.
        If e.Handled Then
            Exit Sub
        End If

        Select Case e.KeyCode
            Case Keys.F3
                ' Only a row that already exists in the table is used; the blank new row is
                ' skipped.
                If GridMyDataGridView.CurrentRow IsNot Nothing AndAlso Not GridMyDataGridView.CurrentRow.IsNewRow Then
                    ' The password dialog opens only when myZapisz() returns False.
                    If Not GridMyDataGridView.myZapisz() Then

                        If InStr(GridMyDataGridView.CurrentRow.Cells("uzytkownikColumn").Value, "\") <> 0 Then
                            Funkcje.MessageBox_Komunikat("Nie można zmienić hasła, ponieważ wybrane konto jest zintegrowane z systemem Windows." & vbCrLf & "Hasło należy zmienić w systemie Windows.")
                        Else
                            ' The new password is asked for with a masked box; sp_password sets it as
                            ' the login's password on the server.
                            Dim oHaslo As New myMaskedTextBox With {.PasswordChar = "*"c, .Bounds = New Rectangle(10, 10, 260, 20)}
                            Dim oOK As New Button With {.Text = "&OK", .DialogResult = Windows.Forms.DialogResult.OK, .Bounds = New Rectangle(110, 40, 75, 23)}
                            Dim oAnuluj As New Button With {.Text = "&Anuluj", .DialogResult = Windows.Forms.DialogResult.Cancel, .Bounds = New Rectangle(195, 40, 75, 23)}
                            ' The dialog is built in code; AcceptButton and CancelButton map Enter
                            ' and Esc to OK and Anuluj.
                            Dim oOkno As New Form With {.Text = "Nowe hasło: " & GridMyDataGridView.CurrentRow.Cells("uzytkownikColumn").Value, .ClientSize = New Size(280, 73), .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent, .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False, .AcceptButton = oOK, .CancelButton = oAnuluj}
                            oOkno.Controls.AddRange(New Control() {oHaslo, oOK, oAnuluj})
                            If oOkno.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                                Dim sqlCmd As New SqlClient.SqlCommand("exec sp_password NULL, @par_haslo, @par_uzytkownik", Stan.oBazaDanych.ConnectionObject())
                                ' Surrounding spaces are trimmed from the password; both values
                                ' are passed as parameters, not joined into the SQL text.
                                sqlCmd.Parameters.Add("@par_haslo", SqlDbType.NVarChar, 128).Value = Trim(oHaslo.Text)
                                sqlCmd.Parameters.Add("@par_uzytkownik", SqlDbType.NVarChar, 128).Value = GridMyDataGridView.CurrentRow.Cells("uzytkownikColumn").Value
                                Try
                                    sqlCmd.Connection.Open()
                                    sqlCmd.ExecuteNonQuery()
                                Catch ex As Exception
                                    Funkcje.MessageBox_Error("Wystąpił problem ze zmianą hasła!")
                                End Try
                                ' Close is outside the Try, so the connection is closed whether or
                                ' not the call succeeded.
                                sqlCmd.Connection.Close()
                            End If
                            oOkno.Dispose()
                        End If

                        Exit Sub
                    End If
                End If

            Case Keys.F5 ' zmiana uprawnień
                If GridMyDataGridView.CurrentRow IsNot Nothing AndAlso Not GridMyDataGridView.CurrentRow.IsNewRow Then
                    If Not GridMyDataGridView.myZapisz() Then
                        ' The permissions dialog gets the selected account's ID and its
                        ' administrator flag, taken from the grid cells.
                        Dim oPanelUprawnienia As New FormUprawnieniaUzytkownicyPozycje(CType(GridMyDataGridView.CurrentRow.Cells("id_uzytkownikColumn").Value, Integer), CType(GridMyDataGridView.CurrentRow.Cells("administratorColumn").Value, Boolean))
                        oPanelUprawnienia.ShowDialog()
                        Exit Sub
                    End If
                End If

            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Three cases apply: an ordinary account is deleted after a Yes; the administrator row named
    ''' '*', which grants admin rights to everyone, needs a Yes to a warning; any other
    ''' administrator row can never be deleted.
    ''' </summary>
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        Dim oDataRow = e.oDataRow

        If Not oDataRow("administrator") Then
            If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            End If
        ElseIf oDataRow("administrator") And oDataRow("uzytkownik") = "*" Then
            If Funkcje.MessageBox_Pytanie("Konto przydziela uprawnienia administracyjne wszystkim użytkownikom." & vbCrLf & "Przed skasowanie tego konta należy przydzielić uprawnienia poszczególnym użytkownikom." & vbCrLf & "Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            End If
        Else
            Funkcje.MessageBox_Komunikat("Nie można skasować wbudowanej grupy uprawnień!")
            e.Cancel = True
        End If


    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow = e.oDataRow

        Try
            ' Update with the deleted row sends the DELETE to the database at once, row by row
            ' rather than in a batch.
            Me.UzytkownicyTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            ' The RowError text is shown on the row in the grid, and Cancel keeps the row from
            ' being removed.
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & "Prawdopodobne przyczyny:" & vbCrLf & "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow = e.oDataRow

        Try
            ' Only non-administrator rows whose name is not '*' are written, so the '*' row can be
            ' deleted here but never created or edited.
            If Not oDataRow("administrator") Then
                If Not oDataRow("uzytkownik") = "*" Then
                    Me.UzytkownicyTableAdapter.Update(oDataRow)
                Else
                    Funkcje.MessageBox_Komunikat("Nie można wprowadzić konta użytkownika '*' !")
                    e.Cancel = True
                End If
            Else
                Funkcje.MessageBox_Komunikat("Nie można edytować wbudowanego konta uzytkownika!")
                e.Cancel = True
            End If

        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & "Prawdopodobne przyczyny:" & vbCrLf & "- powtórzona jest nazwa użytkownika," & vbCrLf & "- pozycję poprawiono lub usunięto na innym terminalu." & vbCrLf & "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not problemy Then
            ' The question is asked only when loading succeeded and the grid reports rows with
            ' errors.
            If GridMyDataGridView.myHasError() Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim oGrid As DataGridView = sender

        ' Only a current row that has been edited is checked; leaving an unchanged row is never
        ' blocked.
        If oGrid.IsCurrentRowDirty Then
            Dim oRow As DataGridViewRow = oGrid.CurrentRow
            Dim oCell As DataGridViewCell

            For Each oCell In oRow.Cells
                ' Old error text is cleared first, so only problems found in this pass stay shown.
                oCell.ErrorText = ""

                If Not oCell.Value Is Nothing Then

                    Select Case LCase(oGrid.Columns(oCell.ColumnIndex).DataPropertyName)
                        Case "id_uzytkownik"
                            ' nic

                        Case "administrator"
                            ' A NULL administrator flag becomes False before saving.
                            If oCell.Value Is DBNull.Value Then oCell.Value = False

                        Case "uzytkownik"
                            ' A NULL name becomes an empty string, so the check below treats it as
                            ' empty. A name of spaces only, such as "  ", fails the check, and the
                            ' user cannot leave the row.
                            If oCell.Value Is DBNull.Value Then oCell.Value = ""

                            If oCell.Value.Trim = "" Then
                                e.Cancel = True
                                oCell.ErrorText = "Brak nazwy użytkownika !"
                            End If

                        Case "haslo"
                            ' nic

                        Case Else
                            ' Columns not listed above are only reported in the main window and do
                            ' not block the row.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oGrid.Columns(oCell.ColumnIndex).DataPropertyName)

                    End Select
                End If
            Next

            ' The row-level error is set after all cells have been checked, so one bad cell marks
            ' the whole row.
            If e.Cancel Then
                oGrid.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oGrid.CurrentRow.ErrorText = ""
            End If

        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim oGrid As DataGridView = sender
        Dim oGridRow As DataGridViewRow = oGrid.Rows(e.RowIndex)
        Dim oGridCell As DataGridViewCell = oGridRow.Cells(e.ColumnIndex)

        Select Case LCase(oGrid.Columns(e.ColumnIndex).DataPropertyName)
            ' Conversion errors in these columns are left to the grid's default handling.
            Case "id_uzytkownik", "administrator", "haslo"

            Case "uzytkownik"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową nazwę użytkownika !")
                ' Cancel keeps the user in the cell being edited until a valid name is entered.
                e.Cancel = True

            Case Else
                ' Nie powinno się zdarzyć

                Funkcje.MessageBox_Error(e)
                ' The error is shown here and the exception is not rethrown, so the form stays
                ' open.
                e.ThrowException = False
                e.Cancel = True
        End Select

    End Sub

#End Region


End Class
