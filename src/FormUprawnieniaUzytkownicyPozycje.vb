' A Windows Forms dialog that lists and edits the permission-group assignments of one user,
' identified by the id passed to the constructor. The constructor points both table adapters at
' the shared database connection. Load then fills the data and configures the grid and navigator.
' The problemy flag, set by any loading or setup failure, and the administrator flag together
' decide whether editing is allowed. Grid events confirm and delete rows, save rows one at a time,
' validate the group column, and report bad input.
Imports System.Windows.Forms

Public Class FormUprawnieniaUzytkownicyPozycje

    ''' <summary>
    ''' Passed to Ustaw_klawisze; the shown code only ever passes Odblokowane.
    ''' </summary>
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Shared state read by Ustaw_formularz, Ustaw_klawisze and Form_Closing; once True, editing
    ''' stays locked and the close prompt is skipped.
    ''' </summary>
    Dim problemy As Boolean = False
    Dim id_uzytkownik As Integer
    ''' <summary>
    ''' When True, the user's assignments are shown read-only and a header warning replaces the
    ''' normal captions.
    ''' </summary>
    Dim administrator As Boolean

    Public Sub New(ByVal par_id_uzytkownik As Integer, ByVal par_administrator As Boolean)

        Call Me.InitializeComponent()

        Call Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Call Me.SetStyle(ControlStyles.StandardClick, True)
        id_uzytkownik = par_id_uzytkownik
        administrator = par_administrator

        ' Both adapters use the application's single connection object, so they must be assigned
        ' here before Laduj_dane runs.
        Uprawnienia_uzytkownikowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Grupy_uprawnienTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            Call Funkcje.Message_Connecting()

            ' Laduj_dane catches its own exceptions and sets problemy, so a load failure does not
            ' stop the setup below.
            Call Laduj_dane()

            Call Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Call Funkcje.Message_NotConnected()
        End Try

        ' This block runs even after a failed load, so the form still opens but stays locked,
        ' because problemy is already True.
        Try

            Call Ustaw_formularz()
            Call Ustaw_klawisze(KlawiszeBlokada.Odblokowane)

            ' Focuses the grid so keystrokes, including Escape, reach its KeyDown handler straight
            ' away.
            Call GridMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Call Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    Private Sub Laduj_dane()
        Try
            ' Dokonuje załadowania danych dla tego formularza
            Call Me.Uprawnienia_uzytkownikowTableAdapter.FillBy__id_uzytkownik(DataSetUprawnienia.uprawnienia_uzytkownikow, id_uzytkownik)
            Call Me.Grupy_uprawnienTableAdapter.Fill(DataSetUprawnienia.grupy_uprawnien)
        Catch ex As Exception
            problemy = True
            Call Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' New grid rows get this user's id automatically, because the grid has no way to enter it.
        DataSetUprawnienia.uprawnienia_uzytkownikow.id_uzytkownikColumn.DefaultValue = id_uzytkownik

        ' Example: with problemy False and administrator False the grid is editable and allows
        ' adding and deleting rows; if either flag is True it is read-only with both actions off.
        Me.GridMyDataGridView.ReadOnly = (problemy Or administrator)
        Me.GridMyDataGridView.AllowUserToAddRows = (Not problemy) And (Not administrator)
        Me.GridMyDataGridView.AllowUserToDeleteRows = (Not problemy) And (Not administrator)

        If (administrator) Then
            Naglowek.Napis1.Text = " Nie można edytować uprawnień wbudowanego konta użytkownika!"
            Naglowek.Napis1.TextAlign = ContentAlignment.MiddleLeft
            Naglowek.Napis2.Visible = False
            Naglowek.Napis3.Visible = False
        End If

    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If (nStan = KlawiszeBlokada.Odblokowane) Then
            ' Delete and Insert follow the same rule as the grid, while Escape stays enabled so
            ' the user can always leave.
            GridBindingNavigator.OdblokowaneDEL = (Not problemy) And (Not administrator)
            GridBindingNavigator.OdblokowaneINS = (Not problemy) And (Not administrator)
            GridBindingNavigator.OdblokowaneESC = True
        Else
            GridBindingNavigator.OdblokowaneDEL = False
            GridBindingNavigator.OdblokowaneINS = False
            GridBindingNavigator.OdblokowaneESC = False
        End If

        ' The buttons stay visible in every state and are only enabled or disabled.
        GridBindingNavigator.WidoczneDEL = True
        GridBindingNavigator.WidoczneINS = True
        GridBindingNavigator.WidoczneESC = True
    End Sub


    ' zamyka aktualny formularz bez zatwierdozonego zapisu
    ' =================================================
    '
    Private Sub GridView_KeyDownHandler(sender As Object, e As KeyEventArgs) Handles GridMyDataGridView.KeyDown

        ' The form closes only if no earlier handler has already consumed the key.
        If (Not e.Handled) Then
            If (e.KeyCode = Keys.Escape) Then
                Call Me.Close()
            End If
        End If

    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion and keeps the row.
        If (Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes) Then
            e.Cancel = True
        End If
    End Sub

    ' DELETE
    ' ======================================================
    Private Sub GridView_DeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' Update with a single row sends only that row's pending delete to the database at
            ' once; on failure the row is kept and RowError shows the message in the grid.
            Call Uprawnienia_uzytkownikowTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & "Prawdopodobne przyczyny:" & vbCrLf & "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ' INSERT/UPDATE
    ' ======================================================
    Private Sub GridView_SaveRowHandler(sender As Object, e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' Each row is inserted or updated as soon as the grid saves it. A failure cancels the
            ' save and marks the row with likely causes, including a repeated group.
            Call Uprawnienia_uzytkownikowTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & "Prawdopodobne przyczyny:" & vbCrLf & "- powtórzona jest grupa uprawnień," & vbCrLf & "- pozycję poprawiono lub usunięto na innym terminalu." & vbCrLf & "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub


    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' jezeli nie ma problemow i zawartosc kontrolki nie jest zaakceptowana, to :
        ' wyswietl pytanie dotyczące dalszego losu tej pozycji
        Try
            ' When loading failed nothing could be edited, so the form closes without asking.
            If Not problemy Then
                If (GridMyDataGridView.myHasError) Then
                    ' To pytanie jest za każdym razem ponieważ jeżeli wiersz ma nie poprawne dane
                    ' a użytkownik zamknie formularz, to RowValidating nie zdąży się wykonać
                    If (Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & "Zamknąc formularz bez zapisu danych?") <> System.Windows.Forms.DialogResult.Yes) Then
                        ' Cancelling here keeps the form open so the user can correct or discard
                        ' the row.
                        e.Cancel = True
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Runs when the grid leaves a row. Cancelling keeps the current row selected until every
    ''' required cell is valid.
    ''' </summary>
    Private Sub RowValidatingHandler(sender As Object, e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        ' Funkcja sprawdzajaca dane w GridView przed zapisem do bazy danych

        Dim oGridMyDataGridView As DataGridView = sender
        Dim oCurrentCell As DataGridViewCell
        Dim oRowEnum As IEnumerator

        ' Unchanged rows are skipped, so moving through saved rows costs no checks.
        If (oGridMyDataGridView.IsCurrentRowDirty) Then

            ' jezeli wiersz nie byl zmieniony od ostaniegho uruchomienia nie trzeaba nic sprawdzac

            Dim oCurrentRow As DataGridViewRow = oGridMyDataGridView.CurrentRow

            ' Sprawdza kazda kolumnę dla każdego wiersza
            oRowEnum = oCurrentRow.Cells.GetEnumerator()
            While (oRowEnum.MoveNext())

                oCurrentCell = oRowEnum.Current

                ' The old error is cleared first, so a cell the user has fixed loses its marker.
                oCurrentCell.ErrorText = ""

                If (Not oCurrentCell.Value Is Nothing) Then ' W przypadku pustego pola value="" jest coś w rodzaju System.Windows..RowDirtyCellValue[;1]

                    Select Case LCase(oGridMyDataGridView.Columns(oCurrentCell.ColumnIndex).DataPropertyName)
                        Case "id_uprawnienie_uzytkownika", "id_uzytkownik"
                            ' nie obsługiwane
                        Case "id_grupa_uprawnien"
                            ' DBNull means no group was chosen, so leaving the row is blocked and
                            ' the cell is flagged.
                            If (oCurrentCell.Value Is System.DBNull.Value) Then
                                e.Cancel = True
                                oCurrentCell.ErrorText = "Brak wybranej grupy uprawnień !"
                            End If
                        Case Else
                            ' Any column not listed is reported through the main MDI form's
                            ' message area rather than validated.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oGridMyDataGridView.Columns(oCurrentCell.ColumnIndex).DataPropertyName)
                    End Select

                End If

            End While

            ' The row-level error mirrors the cell results, so the row marker clears once all
            ' cells pass.
            If (e.Cancel) Then
                oGridMyDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oGridMyDataGridView.CurrentRow.ErrorText = ""
            End If

        End If

    End Sub

    Private Sub DziennikiDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError

        '  Znając cella grid'a na którym użytkownik prawdopodobnie się pomylił,
        '  odpowiedź powinna zostać umieszczona analogicznie jak to jest zrobiono w tej funkcji
        Dim oGridMyDataGridView As DataGridView = sender
        Dim oGridCell As DataGridViewCell = oGridMyDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)

        ' Columns are matched by lowercase data property name, so the case of the names does not
        ' matter.
        Select Case LCase(oGridMyDataGridView.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_uprawnienie_uzytkownika", "id_uzytkownik"
                ' nie obsługiwane
            Case "id_grupa_uprawnien"
                Call Funkcje.MessageBox_Error("Wprowadzono nieprawidłową grupę uprawnień !")
                ' For the group column a specific message is shown and cancelling keeps the cell
                ' in edit mode.
                e.Cancel = True
            Case Else
                Call Funkcje.MessageBox_Error(e)
                ' Suppresses the grid's default exception after the error message has been shown.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

End Class
