' Shows a grid of SQL server and database name pairs and edits it, loading the rows through a
' table adapter on the shared connection only when the user's decoded permissions for this form
' allow browsing. Loading happens in two stages: first the data, then the grid and navigator
' setup. A failure in either stage sets the problemy flag. That flag and the edit permission
' together decide whether the grid is read-only and whether the insert and delete buttons work.
' Saves and deletes reach the database one row at a time from the grid's own events, and failures
' are shown on the row instead of being thrown.
Imports System.Data.SqlClient

Public Class FormDekretowanieBazy

#Region "--- Deklaracje zmiennych ---"
    ''' <summary>
    ''' Passed with the user ID to fk_uprawnienia_do_formularza to look up this form's permissions.
    ''' </summary>
    Private sygnatura As String = "SZABLONY"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Nothing in this form sets it back to False. Once True, it makes the grid read-only, disables
    ''' insert and delete, and skips the unsaved-rows question on close.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Odblokowane enables the buttons according to the permissions, and Zablokowane disables all
    ''' three.
    ''' </summary>
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
#End Region

#Region "--- Obsługa formularza ---"
    Public Sub New()

        ' Ta metoda jest wywoływana przez projektanta formularza.
        InitializeComponent()

        ' Dodaj wszelkie inicjacje po wywołaniu metody InitializeComponent().
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call Funkcje.Message_Connecting()
            ' Both the helper SQL object and the adapter need the connection before Laduj_dane,
            ' because the permission lookup goes through Funkcje.SQL.
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            Me.BazyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

            Call Laduj_dane()

            Call Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Call Funkcje.Message_NotConnected()
        End Try
        ' A separate Try lets grid setup still run after a failed load. With problemy set, the
        ' grid then comes up locked.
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
            ' If browsing is refused, the dataset stays empty but problemy stays False, so the
            ' edit settings still follow edycja.
            Me.uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            If Me.uprawnienia.przegladanie Then
                Call Me.BazyTableAdapter.Fill(Me.DataSetDekretowanie.bazy)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
        Catch ex As Exception
            problemy = True
            Call Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' Example: with problemy False and edycja True, ReadOnly is False and adding and deleting
        ' are allowed. After any load failure, the grid is read-only whatever the rights are.
        Me.GridMyDataGridView.ReadOnly = problemy Or Not Me.uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToAddRows = Not problemy And Me.uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToDeleteRows = Not problemy And Me.uprawnienia.edycja
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            Me.DziennikiBindingNavigator.OdblokowaneDEL = Not problemy And Me.uprawnienia.edycja
            Me.DziennikiBindingNavigator.OdblokowaneINS = Not problemy And Me.uprawnienia.edycja
            ' Escape stays enabled whenever the buttons are unlocked, independent of permissions.
            Me.DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            Me.DziennikiBindingNavigator.OdblokowaneDEL = False
            Me.DziennikiBindingNavigator.OdblokowaneINS = False
            Me.DziennikiBindingNavigator.OdblokowaneESC = False
        End If
        ' All three buttons stay visible in both states, and only their enabled state changes.
        Me.DziennikiBindingNavigator.WidoczneDEL = True
        Me.DziennikiBindingNavigator.WidoczneINS = True
        Me.DziennikiBindingNavigator.WidoczneESC = True
    End Sub
#End Region

#Region "--- Obsługa gridu ---"
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' The form closes on Escape only if no earlier handler has already consumed the key.
        If Not e.Handled Then
            If e.KeyCode = Keys.Escape Then
                Call Me.Close()
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion before the database is touched.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Dim oDataRowCopy As DataRow = e.oDataRowCopy

        Try
            ' Update is given only this row, so it sends just that row's pending delete. On
            ' failure, Cancel tells the grid the delete did not happen, and RowError shows the
            ' reason on the row.
            Call Me.BazyTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " + vbNewLine + _
            "Prawdopodobne przyczyny:" + vbNewLine + _
            "- pozycja wykorzystana została do definicji miejsc," + vbNewLine + _
            "- pozycję poprawiono lub usunięto na innym terminalu," + vbNewLine + _
            "- wystąpił problem z dostępem do bazy danych."
        End Try

    End Sub

    Private Sub GridView_SaveRowHandler(sender As Object, e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow

        Try
            ' Same pattern as delete. A duplicate server and database pair is one of the listed
            ' causes.
            Call Me.BazyTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " + vbNewLine + _
            "Prawdopodobne przyczyny:" + vbNewLine + _
            "- powtórzona jest nazwa serwera SQL i bazy danych," + vbNewLine + _
            "- pozycję poprawiono lub usunięto na innym terminalu." + vbNewLine + _
            "- wystąpił problem z dostępem do bazy danych."
        End Try

    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Asks only when loading succeeded and the grid reports rows with errors. Any answer but
        ' Yes keeps the form open.
        If Not problemy Then
            If Me.GridMyDataGridView.myHasError Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" + vbNewLine + "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub RowValidatingHandler(sender As Object, e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim oDataGridView As DataGridView = sender
        ' Only rows the user changed are validated. Each cell's error text is cleared first so
        ' that corrected cells lose old messages.
        If oDataGridView.IsCurrentRowDirty Then
            Dim oDataGridViewRow As DataGridViewRow = oDataGridView.CurrentRow
            For Each oDataGridViewCell As DataGridViewCell In oDataGridViewRow.Cells
                oDataGridViewCell.ErrorText = ""
                If Not oDataGridViewCell.Value Is Nothing Then
                    Select Case LCase(oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                        ' The key column is accepted without checks.
                        Case "id_baza"

                        Case "serwer"
                            ' DBNull is replaced with an empty string so that Trim can run. A name
                            ' made only of spaces counts as missing and cancels leaving the row.
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                            If oDataGridViewCell.Value.Trim = "" Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak nazwy serwera SQL !"
                            End If
                        Case "baza"
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                            If oDataGridViewCell.Value.Trim = "" Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak nazwy bazy danych !"
                            End If
                        Case Else
                            ' Any other bound column is reported through the main window's message
                            ' area, and the row is not blocked.
                            Call Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " + oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row-level error text follows whether any cell failed in this pass.
            If e.Cancel Then
                oDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oDataGridView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim oDataGridView As DataGridView = sender
        Dim oDataGridViewCell As DataGridViewCell = oDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Select Case LCase(oDataGridView.Columns(e.ColumnIndex).DataPropertyName)
            ' The key column is left alone, so Cancel and ThrowException keep the values the grid
            ' gave them.
            Case "id_baza"

            Case "serwer"
                Call Funkcje.MessageBox_Error("Wprowadzono nieprawidłową nazwę serwera SQL !")
                ' Cancel keeps the wrong server or database name from being committed to the cell.
                e.Cancel = True
            Case "baza"
                Call Funkcje.MessageBox_Error("Wprowadzono nieprawidłową nazwę bazy danych !")
                e.Cancel = True
            Case Else
                Call Funkcje.MessageBox_Error(e)
                ' For other columns, the error is shown, the exception is suppressed and the edit
                ' is cancelled so that the bad value is not committed.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub
#End Region

End Class
