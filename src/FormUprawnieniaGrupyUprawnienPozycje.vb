''' <summary>
''' A grid form for viewing and editing the permission rows of one permission group. The constructor
''' points both table adapters at the shared connection held in Stan.oBazaDanych. Form_Load then
''' fills the data, sets column defaults and the grid's read-only state, and sets up the navigator
''' keys. The grid's events write each saved or deleted row to the database straight away. They also
''' replace empty permission flags with False before a row is left. The problemy flag is set by any
''' load or setup failure and is read later by Ustaw_formularz and Form_Closing.
''' </summary>
Public Class FormUprawnieniaGrupyUprawnienPozycje
    ''' <summary>
    ''' Set to True when loading or setting up the form fails; it makes the grid read-only and skips
    ''' the unsaved-rows question on close.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' The group whose rows are loaded; it is also the default group of any new row.
    ''' </summary>
    Private id_grupa_uprawnien As Integer
    ''' <summary>
    ''' When True the grid is read-only and the header says the built-in group cannot be edited.
    ''' </summary>
    Private administrator As Boolean

    Public Sub New(ByVal par_id_grupa_uprawnien As Integer, par_administrator As Boolean)

        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        Me.id_grupa_uprawnien = par_id_grupa_uprawnien
        Me.administrator = par_administrator

        ' Both adapters use one connection object, so the fill in Laduj_dane and the per-row
        ' updates go through the same connection.
        UprawnieniaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        FunkcjeTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

    End Sub

    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Loading and setup sit in separate Try blocks, so the grid is still set up after a failed
        ' load; by then problemy is True and the grid becomes read-only.
        Try
            Funkcje.Message_Connecting()
            ' Laduj_dane catches its own errors, setting problemy and showing the not-connected
            ' message, so it returns normally even when the fill fails.
            Laduj_dane()
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try
            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            GridMyDataGridView.Select()

        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)

        End Try

    End Sub

    Private Sub Laduj_dane()

        Try
            ' Only the rows of this group are loaded, while the funkcje table is filled in full.
            UprawnieniaTableAdapter.FillBy__id_grupa_uprawnien(Me.DataSetUprawnienia.uprawnienia, Me.id_grupa_uprawnien)
            FunkcjeTableAdapter.Fill(DataSetUprawnienia.funkcje)
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

    End Sub

    Private Sub Ustaw_formularz()

        ' The default value puts every new row in this group, and ReadOnly stops the group id
        ' being changed in the data table.
        DataSetUprawnienia.uprawnienia.id_grupa_uprawnienColumn.DefaultValue = Me.id_grupa_uprawnien
        DataSetUprawnienia.uprawnienia.id_grupa_uprawnienColumn.ReadOnly = True

        ' A new row starts with all five permission flags set to True.
        DataSetUprawnienia.uprawnienia.przegladanieColumn.DefaultValue = True
        DataSetUprawnienia.uprawnienia.edycjaColumn.DefaultValue = True
        DataSetUprawnienia.uprawnienia.dodawanieColumn.DefaultValue = True
        DataSetUprawnienia.uprawnienia.usuwanieColumn.DefaultValue = True
        DataSetUprawnienia.uprawnienia.uruchamianieColumn.DefaultValue = True

        ' The grid is read-only if loading failed or the group is built-in; adding and deleting
        ' rows in the grid is always switched off, so only existing rows can be edited.
        GridMyDataGridView.ReadOnly = problemy Or administrator
        GridMyDataGridView.AllowUserToAddRows = False
        GridMyDataGridView.AllowUserToDeleteRows = False

        If administrator Then
            Naglowek.Napis1.Text = " Nie można edytować wbudowanej grupy uprawnień!"
            Naglowek.Napis1.TextAlign = ContentAlignment.MiddleLeft
            Naglowek.Napis2.Visible = False
            Naglowek.Napis3.Visible = False
        End If

    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        ' In both states DEL and INS stay disabled, and only ESC changes: it is enabled when the
        ' state is Odblokowane.
        If nStan = KlawiszeBlokada.Odblokowane Then
            GridBindingNavigator.OdblokowaneDEL = False
            GridBindingNavigator.OdblokowaneINS = False
            GridBindingNavigator.OdblokowaneESC = True
        Else
            GridBindingNavigator.OdblokowaneDEL = False
            GridBindingNavigator.OdblokowaneINS = False
            GridBindingNavigator.OdblokowaneESC = False
        End If
        ' DEL and INS are always hidden and ESC is always shown, whatever the state.
        GridBindingNavigator.WidoczneDEL = False
        GridBindingNavigator.WidoczneINS = False
        GridBindingNavigator.WidoczneESC = True

    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If Not e.Handled Then
            ' Escape closes the form unless another handler has already marked the key as handled;
            ' closing then runs Form_Closing.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the delete.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow

        Dim rowCurrent As DataRow = e.oDataRow

        ' Kasowanie pozycji
        Try
            ' The deleted row is written to the database at once; on failure the delete is
            ' cancelled and RowError holds the reason for the grid to show.
            Me.UprawnieniaTableAdapter.Update(rowCurrent)
        Catch ex As Exception
            e.Cancel = True
            rowCurrent.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
                                  "Prawdopodobne przyczyny:" & vbCrLf & _
                                  "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                                  "- wystąpił problem z dostępem do bazy danych."
        End Try

    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow

        Dim rowCurrent As DataRow = e.oDataRow

        ' Zapisywanie pozycji
        Try
            ' Each saved row is written at once through the adapter; a failed update cancels the
            ' save and leaves the message in RowError.
            Me.UprawnieniaTableAdapter.Update(rowCurrent)

        Catch ex As Exception
            e.Cancel = True
            rowCurrent.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & _
                                  "Prawdopodobne przyczyny:" & vbCrLf & _
                                  "- powtórzony jest funkcja," & vbCrLf & _
                                  "- pozycję poprawiono lub usunięto na innym terminalu." & vbCrLf & _
                                  "- wystąpił problem z dostępem do bazy danych."

        End Try

    End Sub


    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' The question is asked only if loading succeeded and the grid reports rows with
            ' errors; any answer but Yes keeps the form open.
            If Not problemy Then
                If GridMyDataGridView.myHasError Then
                    If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & _
                                                                     "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                        e.Cancel = True
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating

        Dim objDataGridView As DataGridView = DirectCast(sender, DataGridView)
        ' Checks run only when the current row has unsaved edits; each cell's error text is
        ' cleared first, so errors from an earlier attempt do not linger.
        If objDataGridView.IsCurrentRowDirty = True Then
            Dim objRow As DataGridViewRow = objDataGridView.CurrentRow
            For Each objCell As DataGridViewCell In objRow.Cells
                objCell.ErrorText = ""
                ' Cells whose Value is Nothing are skipped, and matching is done on the
                ' lower-cased DataPropertyName of the column.
                If objCell.Value IsNot Nothing Then
                    Select Case LCase(objDataGridView.Columns(objCell.ColumnIndex).DataPropertyName)
                        Case "id_uprawnienie"
                        Case "id_grupa_uprawnien"
                        Case "id_funkcja"
                            ' A missing function blocks leaving the row. Example: if id_funkcja
                            ' and edycja are both DBNull, edycja becomes False, e.Cancel is set,
                            ' and the row gets the error text below.
                            If objCell.Value Is DBNull.Value Then
                                e.Cancel = True
                                objCell.ErrorText = "Brak wybranego formularza/raportu/funkcji !"
                            End If
                        Case "przegladanie"
                            ' Empty permission flags are stored as False instead of blocking the
                            ' row.
                            If objCell.Value Is DBNull.Value Then
                                objCell.Value = False
                            End If
                        Case "edycja"
                            If objCell.Value Is DBNull.Value Then
                                objCell.Value = False
                            End If
                        Case "dodawanie"
                            If objCell.Value Is DBNull.Value Then
                                objCell.Value = False
                            End If
                        Case "usuwanie"
                            If objCell.Value Is DBNull.Value Then
                                objCell.Value = False
                            End If
                        Case "uruchamianie"
                            If objCell.Value Is DBNull.Value Then
                                objCell.Value = False
                            End If
                        Case Else
                            ' A column not listed here is reported by name through the main form's
                            ' message.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " + objDataGridView.Columns(objCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next
            ' The row's error text reflects the checks just made, so a row that now passes loses
            ' its earlier message.
            If e.Cancel Then
                objDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                objDataGridView.CurrentRow.ErrorText = ""
            End If
        End If

    End Sub


    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim objDataGridView As DataGridView = DirectCast(sender, DataGridView)
        Dim objCell As DataGridViewCell = objDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' Formatting errors in the listed id and flag columns are left to the grid's default
        ' handling.
        Select Case LCase(objDataGridView.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_uprawnienie"
            Case "id_grupa_uprawnien"
            Case "id_funkcja"
                ' A bad function value shows a message, and the cancel keeps the cell in edit.
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy formularz/raport/funkcje !")
                e.Cancel = True
            Case "przegladanie"
            Case "edycja"
            Case "dodawanie"
            Case "usuwanie"
            Case "uruchamianie"
            Case Else
                Funkcje.MessageBox_Error(e)
                ' For any other column the error is shown, the exception is suppressed and the
                ' edit is cancelled.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

End Class
