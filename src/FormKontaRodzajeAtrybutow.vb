' Edits the attribute kinds of one balance period in a data-bound grid, and only that period's
' rows are loaded. The constructor stores the period id and gives the SQL helper and the table
' adapter their connections. Load then reads the period's state and the user's permissions, fills
' the table if viewing is allowed, and sets the grid and navigator from those flags. Grid events
' write each row to the database as soon as it is saved or deleted. On failure they cancel the
' action and set RowError. Closing asks for confirmation when the grid reports errors.
Imports System.ComponentModel
Public Class FormKontaRodzajeAtrybutow
    ''' <summary>
    ''' Form signature sent to the permission lookup in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "RODZAJE_ATRYBUTOW"
    Dim uprawnienia As Funkcje.Uprawnienia
    Dim id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Set when loading throws. The grid then becomes read-only, adding and deleting are disabled,
    ''' and closing skips the unsaved-rows question.
    ''' </summary>
    Dim problemy As Boolean = False
    ''' <summary>
    ''' Starts True, so if loading throws before the state query returns, the form stays locked and
    ''' shows ARCHIWUM.
    ''' </summary>
    Dim zamkniety As Boolean = True

    Sub New(ByVal par_id_okres_bilansowy As Integer)

        InitializeComponent()

        ' Turns on the standard click and double-click events for the form.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        'Set the Connection object to ConnectionObject
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.Rodzaje_atrybutowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub


    Private Sub FormDziennikiWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Must run first, because Ustaw_formularz and Ustaw_klawisze read the flags and
        ' permissions it sets.
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(FormKontaRodzajeAtrybutow.Blokada.Odblokowane)
        GridMyDataGridView.Select()
    End Sub

    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' This result drives both the ARCHIWUM header and all the editing locks set later.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' Without viewing rights the form still opens, but the table stays empty.
            If uprawnienia.przegladanie Then
                Rodzaje_atrybutowTableAdapter.FillBy_id_okres_bilansowy(Me.DataSetKonta.rodzaje_atrybutow, id_okres_bilansowy)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

            Funkcje.Message_Clear()
        Catch ex As Exception
            ' Any exception here, including one from the permission lookup, ends up in this
            ' branch.
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' New grid rows take this period's id automatically, so the user never types it.
        Me.DataSetKonta.rodzaje_atrybutow.id_okres_bilansowyColumn.DefaultValue = id_okres_bilansowy

        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Example: an open period, no load errors and edycja False gives False Or False Or True,
        ' so the grid is read-only.
        GridMyDataGridView.ReadOnly = zamkniety Or problemy Or (Not uprawnienia.edycja)
        ' In VB, Not binds tighter than And, so this reads (Not zamkniety) And (Not problemy) And
        ' dodawanie.
        GridMyDataGridView.AllowUserToAddRows = Not zamkniety And Not problemy And uprawnienia.dodawanie
        GridMyDataGridView.AllowUserToDeleteRows = Not zamkniety And Not problemy And uprawnienia.usuwanie
    End Sub

    Enum Blokada As Integer
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        'odblokowujemy nawigacje
        If nStan = Blokada.Odblokowane Then
            ' Uses the same conditions as the grid's add and delete settings, so the navigator
            ' buttons match what the grid allows.
            DziennikiBindingNavigator.OdblokowaneDEL = Not zamkniety And Not problemy And uprawnienia.usuwanie
            DziennikiBindingNavigator.OdblokowaneINS = Not zamkniety And Not problemy And uprawnienia.dodawanie
            DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False

        End If

        ' The buttons always stay visible, and only their enabled state changes.
        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
    End Sub
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If Not e.Handled Then
            Select Case e.KeyCode
                ' Closing here goes through Form_Closing, so the unsaved-rows question still
                ' applies.
                Case Windows.Forms.Keys.Escape
                    Me.Close()
            End Select
        End If
    End Sub
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not problemy Then
            ' Only a Yes answer lets the form close. Any other answer sets e.Cancel.
            If CBool(GridMyDataGridView.myHasError()) Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & _
                                              "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Only a Yes answer lets the delete go ahead.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim drv, drv_orig As DataRow
        drv = e.oDataRow
        drv_orig = e.oDataRowCopy
        Try
            ' Update on the deleted row sends the delete to the database right away. On failure,
            ' the cancel and RowError leave the row in place with a reason shown.
            Me.Rodzaje_atrybutowTableAdapter.Update(drv)
        Catch ex As Exception
            e.Cancel = True
            drv.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- atrybut jest już związany z minimum jednym kontem księgowym," & vbCrLf & _
                           "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."

        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim drv As DataRow
        drv = e.oDataRow

        Try
            ' Each row is written on its own as soon as the grid raises mySaveRow, not in a batch.
            Me.Rodzaje_atrybutowTableAdapter.Update(drv)
        Catch ex As Exception
            e.Cancel = True
            drv.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- powtórzony symbol atrybutu," & vbCrLf & _
                           "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for a dirty current row. Each cell's error text is cleared first, so old messages
    ''' do not stay.
    ''' </summary>
    Private Sub DekretyRowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        If dgv.IsCurrentRowDirty Then

            Dim dgv_row As DataGridViewRow = dgv.CurrentRow

            Dim dgv_cell As DataGridViewCell
            For Each dgv_cell In dgv_row.Cells

                dgv_cell.ErrorText = ""

                If dgv_cell.Value IsNot Nothing Then

                    Select Case LCase(dgv.Columns(dgv_cell.ColumnIndex).DataPropertyName)
                        Case "id_rodzaj_atrybutu", _
                             "id_okres_bilansowy"
                        Case "rodzaj_atrybutu"
                            ' DBNull becomes an empty string first, so the trim always works on
                            ' text. For example, "  AB " becomes "AB".
                            If dgv_cell.Value Is System.DBNull.Value Then dgv_cell.Value = ""
                            dgv_cell.Value = LTrim(RTrim(dgv_cell.Value))
                        Case Else
                            ' Any column not named above is reported through the main form's
                            ' message area.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & dgv.Columns(dgv_cell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row-level error text follows e.Cancel as it stands when the loop ends.
            If e.Cancel Then
                dgv.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                dgv.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        Dim dgv_cell As DataGridViewCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' Errors in the id columns are ignored silently. Errors in the symbol column show a
        ' warning and cancel, so the user stays in the cell.
        Select Case LCase(dgv.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_rodzaj_atrybutu", _
                 "id_okres_bilansowy"
            Case "rodzaj_atrybutu"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol atrybutu !")
                e.Cancel = True
            Case Else
                Dim s As String = ""
                ' Chr(13) & vbLf is a CRLF line break, and two of them leave a blank line between
                ' the context, the exception type and the details.
                s = s & e.Context.ToString() & Chr(13) & vbLf & Chr(13) & vbLf
                s = s & e.Exception.GetType().ToString() & Chr(13) & vbLf & Chr(13) & vbLf
                s = s & e.Exception.ToString() & Chr(13) & vbLf & Chr(13) & vbLf

                MessageBox.Show(s)
                ' The exception is not rethrown, and the message box is the only report the user
                ' sees.
                e.ThrowException = False

                e.Cancel = True
        End Select

    End Sub

End Class
