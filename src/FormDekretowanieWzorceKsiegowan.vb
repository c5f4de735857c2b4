''' <summary>
''' Shows the accounting posting templates of one place type, passed to the constructor, in a grid
''' that saves or deletes one row at a time through Wzorce_ksiegowanTableAdapter. On load the form
''' connects, reads the user's permissions and fills the table. Ustaw_formularz and Ustaw_klawisze
''' then set the grid's editability and the navigator keys from three things: the problemy flag, the
''' place type and the edit right. The key handler opens the template's entries (F5), duplicates a
''' template (F12), exports it to XML (F3) and imports one from XML (F4). After a duplicate or an
''' import it reloads, reapplies both setup methods and moves to the new row. Row validation cleans
''' and checks the symbol and direction, and closing asks before dropping rows that carry errors.
''' </summary>
Public Class FormDekretowanieWzorceKsiegowan
    ''' <summary>
    ''' Key sent with the user ID to fk_uprawnienia_do_formularza to fetch this form's permission
    ''' set.
    ''' </summary>
    Private sygnatura As String = "SZABLONY"
    ''' <summary>
    ''' Assigned in Laduj_dane. Its przegladanie flag decides whether the table is filled, and its
    ''' edycja flag gates editing, adding, deleting and most navigator keys.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set to True by any failure while loading or setting up, and never reset here. Once set, it
    ''' makes the grid read-only, disables the edit keys and F5, and skips the unsaved-rows question
    ''' on close.
    ''' </summary>
    Private problemy As Boolean = False
    Private typ_miejsca As Integer = 0 '0 - ewidencja, 1 - dokumenty KP, 2 - dokumenty KW, 5 - szablony dekretowania PP
    ''' <summary>
    ''' Argument of Ustaw_klawisze: Zablokowane disables every navigator key, while Odblokowane
    ''' derives each key from permissions and state. This form only passes Odblokowane.
    ''' </summary>
    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum


    ''' <summary>
    ''' Stores the place type before Load runs, because loading, the default value for new rows and
    ''' the key setup all read it.
    ''' </summary>
    Sub New(ByVal par_typ_miejsca As Integer)
        ' Wywołanie wymagane przez projektanta.
        Me.InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        ' Dodaj wszelkie inicjowanie po wywołaniu metody InitializeComponent() .
        Me.typ_miejsca = par_typ_miejsca
    End Sub


    ''' <summary>
    ''' Uses two separate Try blocks, so a failed connection or fill only sets problemy. The form
    ''' setup still runs afterwards and locks the grid accordingly, instead of leaving it in its
    ''' designer state.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()

            ' The shared SQL helper and the table adapter both get their connection from
            ' Stan.oBazaDanych before any query runs.
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
            Wzorce_ksiegowanTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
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
            ' Permissions are fetched per user and per form signature, and decoded before the
            ' fill, because the fill depends on them.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))
            If uprawnienia.przegladanie Then
                ' Loads only the templates whose place type matches this form's typ_miejsca.
                Me.Wzorce_ksiegowanTableAdapter.Fill(DataSetDekretowanie.wzorce_ksiegowan, typ_miejsca)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
        Catch ex As Exception
            ' Any failure here, including the permission lookup, is reported as a connection
            ' problem.
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

    End Sub

    ''' <summary>
    ''' Can be called again after a reload, so every setting is recomputed from the current problemy
    ''' and uprawnienia rather than toggled.
    ''' </summary>
    Private Sub Ustaw_formularz()
        If typ_miejsca = Stale.TypMiejsca.Srt Then
            kierunek_column.Visible = False
        End If

        ' New grid rows take this form's place type as their default, so the user never has to
        ' enter it.
        DataSetDekretowanie.wzorce_ksiegowan.typ_miejscaColumn.DefaultValue = typ_miejsca
        ' The grid is read-only when any one of these holds. Adding and deleting below use the
        ' exact negation; for example, the Kasowe type with the edit right still gives a read-only
        ' grid with no add or delete.
        GridMyDataGridView.ReadOnly = problemy Or typ_miejsca = Stale.TypMiejsca.Kasowe Or Not uprawnienia.edycja
        GridMyDataGridView.AllowUserToAddRows = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
        GridMyDataGridView.AllowUserToDeleteRows = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
    End Sub


    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            ' DEL, INS, F3, F4 and F12 share the same condition as grid editing: no problems, not
            ' Kasowe, and the edit right.
            GridBindingNavigator.OdblokowaneDEL = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
            GridBindingNavigator.OdblokowaneINS = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
            GridBindingNavigator.OdblokowaneESC = True
            GridBindingNavigator.OdblokowaneF3 = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
            GridBindingNavigator.OdblokowaneF4 = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
            ' F5 depends only on problemy, so users without the edit right, or on the Kasowe type,
            ' can still open the entries window.
            GridBindingNavigator.OdblokowaneF5 = (Not problemy)
            GridBindingNavigator.OdblokowaneF12 = (Not problemy) And (typ_miejsca <> Stale.TypMiejsca.Kasowe) And uprawnienia.edycja
        Else
            GridBindingNavigator.OdblokowaneDEL = False
            GridBindingNavigator.OdblokowaneINS = False
            GridBindingNavigator.OdblokowaneESC = False
            GridBindingNavigator.OdblokowaneF3 = False
            GridBindingNavigator.OdblokowaneF4 = False
            GridBindingNavigator.OdblokowaneF5 = False
            GridBindingNavigator.OdblokowaneF12 = False
        End If
        ' Visibility ignores nStan and permissions and depends only on the place type. On Kasowe
        ' only ESC and F5 remain visible.
        GridBindingNavigator.WidoczneDEL = (typ_miejsca <> Stale.TypMiejsca.Kasowe)
        GridBindingNavigator.WidoczneINS = (typ_miejsca <> Stale.TypMiejsca.Kasowe)
        GridBindingNavigator.WidoczneESC = True
        GridBindingNavigator.WidoczneF3 = (typ_miejsca <> Stale.TypMiejsca.Kasowe)
        GridBindingNavigator.WidoczneF4 = (typ_miejsca <> Stale.TypMiejsca.Kasowe)
        GridBindingNavigator.WidoczneF5 = True
        GridBindingNavigator.WidoczneF12 = (typ_miejsca <> Stale.TypMiejsca.Kasowe)

        ' Captions are reassigned on every call to match the actions in GridView_KeyDownHandler.
        GridBindingNavigator.BindingNavigatorF3.Text = "Eksport (F3)"
        GridBindingNavigator.BindingNavigatorF4.Text = "Import (F4)"
        GridBindingNavigator.BindingNavigatorF5.Text = "Dekrety (F5)"
        GridBindingNavigator.BindingNavigatorF12.Text = "Powiel (F12)"

    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        Dim filename As String = ""
        ' Keys already marked handled by earlier processing are ignored.
        If e.Handled = False Then
            If e.KeyCode = Keys.F5 Then
                ' The entries window opens only for an existing saved row, not the new-row
                ' placeholder, and only when myZapisz returns False.
                If (Not GridMyDataGridView.CurrentRow Is Nothing) AndAlso (GridMyDataGridView.CurrentRow.IsNewRow = False) AndAlso Not GridMyDataGridView.myZapisz() Then
                    ' Passes the selected template's ID and this form's place type to the entries
                    ' window, which is disposed after closing.
                    Dim oForm As New FormDekretowanieWzorceKsiegowanPozycje(CInt(GridMyDataGridView.CurrentRow.Cells("id_wzorzec_ksiegowania_column").Value), typ_miejsca)
                    oForm.ShowDialog()
                    oForm.Dispose()
                End If
            ElseIf e.KeyCode = Keys.F12 Then
                If (Not GridMyDataGridView.CurrentRow Is Nothing) AndAlso (GridMyDataGridView.CurrentRow.IsNewRow = False) AndAlso (Funkcje.MessageBox_Pytanie("Utworzyć kopię wskazanego wzorca księgowania?") = DialogResult.Yes) Then
                    ' If duplication throws, the ID stays 0 and the reload below still runs.
                    Dim id_wzorzec_ksiegowania As Integer = 0
                    Try
                        ' The database function copies the template and returns the new ID, which
                        ' is used afterwards to select the copy.
                        id_wzorzec_ksiegowania = Wzorce_ksiegowanTableAdapter.fk_dekretowanie_powiel_wzorzec_ksiegowania(GridMyDataGridView.CurrentRow.Cells("id_wzorzec_ksiegowania_column").Value)

                    Catch SQLexc As Exception
                        Funkcje.MessageBox_Error("Wystąpił problem z powieleniem wzorca księgowania !", SQLexc)

                    End Try

                    ' Reloading can change problemy and uprawnienia, so the form and key setup are
                    ' reapplied before the grid is focused again.
                    Laduj_dane()
                    Ustaw_formularz()
                    Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                    ' BindingSource.Find returns the index of the row whose ID equals the copied
                    ' template, and that row becomes current.
                    WzorceksiegowanBindingSource.Position = WzorceksiegowanBindingSource.Find("id_wzorzec_ksiegowania", id_wzorzec_ksiegowania)
                    GridMyDataGridView.Select()
                End If
            ElseIf e.KeyCode = Keys.F3 Then
                If (Not GridMyDataGridView.CurrentRow Is Nothing) AndAlso (GridMyDataGridView.CurrentRow.IsNewRow = False) Then
                    ' Export works on the current saved row and proposes its symbol as the file
                    ' name.
                    Dim dialog As New SaveFileDialog()
                    dialog.FileName = CStr(GridMyDataGridView.CurrentRow.Cells("symbol_wzorca_ksiegowania_column").Value)
                    dialog.DefaultExt = "XML"
                    dialog.Filter = "Pliki XML|*.xml"
                    dialog.FilterIndex = 1
                    If dialog.ShowDialog() = DialogResult.OK Then
                        filename = dialog.FileName
                        Try
                            If Funkcje.MessageBox_Pytanie("Wyeksportować wzorzec księgowania do pliku " & filename & " ?") = DialogResult.Yes Then
                                Funkcje.Message_Connecting("Trwa eksport danych do pliku ...")
                                ' The scalar query returns the whole template as text, which is
                                ' written to the file unchanged.
                                Dim eksport As String = CStr(Wzorce_ksiegowanTableAdapter.ScalarQuery_eksport_wzorca_ksiegowania(CInt(GridMyDataGridView.CurrentRow.Cells("id_wzorzec_ksiegowania_column").Value)))
                                System.IO.File.WriteAllText(filename, eksport)
                                Funkcje.Message_Clear()
                            End If
                        Catch SQLexc As SqlClient.SqlException
                            Funkcje.Message_Clear()
                            Funkcje.MessageBox_Error("Wystąpił problem z eksportem wzorca księgowania  !", SQLexc)
                        Catch exc As Exception
                            Funkcje.Message_Clear()
                            Funkcje.MessageBox_Error("Wystąpił problem z eksportem wzorca księgowania !", exc)
                        End Try
                    End If
                End If
            ElseIf e.KeyCode = Keys.F4 Then
                ' Import needs no current row, because it creates a new template.
                Dim dialog As New OpenFileDialog()
                dialog.DefaultExt = "XML"
                dialog.Filter = "Pliki XML|*.xml"
                dialog.FilterIndex = 1
                If dialog.ShowDialog() = DialogResult.OK Then
                    filename = dialog.FileName
                    Try
                        If Funkcje.MessageBox_Pytanie("Wczytać wzorzec księgowania z pliku " & filename & " ?") = DialogResult.Yes Then
                            Funkcje.Message_Connecting("Trwa import danych z pliku ...")
                            Dim id_wzorzec_ksiegowania As Integer = 0
                            Dim wczytanie As String = System.IO.File.ReadAllText(filename)
                            ' The import function receives the file text and this form's place
                            ' type, so the imported template always belongs to the type being
                            ' shown. It returns the new ID.
                            id_wzorzec_ksiegowania = Wzorce_ksiegowanTableAdapter.fk_dekretowanie_import_wzorca_ksiegowania(wczytanie, typ_miejsca)
                            Laduj_dane()
                            Ustaw_formularz()
                            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                            WzorceksiegowanBindingSource.Position = WzorceksiegowanBindingSource.Find("id_wzorzec_ksiegowania", id_wzorzec_ksiegowania)
                            GridMyDataGridView.Select()
                            ' The status is cleared only after the reload and the repositioning,
                            ' so it covers the whole refresh.
                            Funkcje.Message_Clear()
                        End If
                    Catch SQLexc As SqlClient.SqlException
                        Funkcje.Message_Clear()
                        Funkcje.MessageBox_Error("Wystąpił problem z importem wzorca księgowania  !", SQLexc)
                    Catch exc As Exception
                        Funkcje.Message_Clear()
                        Funkcje.MessageBox_Error("Wystąpił problem z importem wzorca księgowania !", exc)
                    End Try
                End If
            ElseIf e.KeyCode = Keys.Escape Then
                ' Closing goes through Form_Closing, which may still cancel it.
                Me.Close()
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion before GridView_DeleteRowHandler runs.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oWiersz As DataRow = e.oDataRow
        Dim oWierszCopy = e.oDataRowCopy
        Try
            ' Update sends the row, already marked deleted, to the database. On failure the
            ' deletion is cancelled and the row gets an error text that lists possible causes.
            Wzorce_ksiegowanTableAdapter.Update(oWiersz)
        Catch Exc As Exception
            e.Cancel = True
            oWiersz.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
                                "Prawdopodobne przyczyny:" & vbCrLf & _
                                "- pozycja wykorzystana została do definicji poleceń księgowań,," & vbCrLf & _
                                "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oWiersz As DataRow = e.oDataRow
        Try
            ' Each edited row is written on its own. A failure cancels the save and leaves
            ' RowError on the row, and myHasError then reports it when the form closes.
            Wzorce_ksiegowanTableAdapter.Update(oWiersz)
        Catch Exc As Exception
            e.Cancel = True
            oWiersz.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & _
                                "Prawdopodobne przyczyny:" & vbCrLf & _
                                "- powtórzony jest symbol wzorca księgowania," & vbCrLf & _
                                "- pozycję poprawiono lub usunięto na innym terminalu." & vbCrLf & _
                                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The question is asked only when loading succeeded and the grid reports rows with errors.
        ' Cancelling keeps the form open.
        If (Not problemy) AndAlso GridMyDataGridView.myHasError() Then
            If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim tableView As DataGridView = CType(sender, DataGridView)
        ' Only rows changed by the user are checked. Each cell's error is cleared first, so errors
        ' fixed since the last check disappear.
        If tableView.IsCurrentRowDirty Then
            Dim oDataGridViewRow As DataGridViewRow = tableView.CurrentRow
            For Each oDataGridViewCell As DataGridViewCell In oDataGridViewRow.Cells
                oDataGridViewCell.ErrorText = ""
                If Not oDataGridViewCell.Value Is Nothing Then
                    ' Columns are matched by their lowercased data property name, so the rule set
                    ' follows the bound field, not the column's display name.
                    Select Case LCase(tableView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                        Case "id_wzorzec_ksiegowania"
                        Case "typ_miejsca"
                        Case "symbol_wzorca_ksiegowania"
                            ' DBNull becomes an empty string so the string operations below cannot
                            ' fail.
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                            ' The symbol is stored in upper case; for example, "kp01" becomes
                            ' "KP01".
                            If oDataGridViewCell.Value <> UCase(oDataGridViewCell.Value) Then
                                oDataGridViewCell.Value = UCase(oDataGridViewCell.Value)
                            End If
                            ' An empty or blank symbol blocks leaving the row.
                            If oDataGridViewCell.Value.Trim = "" Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak symbolu wzorca księgowania !"
                            End If
                            If typ_miejsca = Stale.TypMiejsca.Kasowe Then
                                ' Compares the first two characters of the trimmed symbol. "KP01"
                                ' passes, while "KX01" or a one-letter "K" is rejected.
                                If UCase(Mid(oDataGridViewCell.Value.Trim, 1, 2)) = "KP" Or UCase(Mid(oDataGridViewCell.Value.Trim, 1, 2)) = "KW" Then
                                    'jest ok
                                Else
                                    e.Cancel = True
                                    oDataGridViewCell.ErrorText = "Symbol wzorca księgowania musi rozpoczynać się od 'KP' lub 'KW' !"
                                End If
                            End If
                        Case "nazwa_wzorca_ksiegowania"
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                        Case "kierunek"
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                            ' Lowercase "w" or "z" is converted to upper case. For example, " w"
                            ' becomes " W", and then passes the check below because that check
                            ' trims the value.
                            If oDataGridViewCell.Value.Trim = "w" Or oDataGridViewCell.Value.Trim = "z" Then
                                oDataGridViewCell.Value = UCase(oDataGridViewCell.Value)
                            End If
                            ' Only blank, W or Z is accepted, after trimming and ignoring case.
                            ' Anything else cancels the change and shows what the allowed values
                            ' mean.
                            If Not (oDataGridViewCell.Value.Trim = "" Or UCase(oDataGridViewCell.Value.Trim) = "W" Or UCase(oDataGridViewCell.Value.Trim) = "Z") Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "W - transakcja własna" & vbCrLf & "Z - transakcja obca (zobowiązanie) " & vbCrLf & "Spacja - pozostałe transakcje"
                            End If
                        Case Else
                            ' A bound column without a rule is reported in the main window's
                            ' message area, not as a validation error.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & tableView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row-level error mirrors the cell checks, so the row header flags any invalid
            ' cell.
            If e.Cancel Then
                tableView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                tableView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim tableView As DataGridView = CType(sender, DataGridView)
        Dim AktywnaKolumna As DataGridViewCell = tableView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' When a cell's value cannot be converted or committed, a known field shows a
        ' field-specific message and cancels the edit. The ID and place type columns get no
        ' handling.
        Select Case LCase(tableView.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_wzorzec_ksiegowania"
            Case "typ_miejsca"
            Case "symbol_wzorca_ksiegowania"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol wzorca księgowania !")
                e.Cancel = True
            Case "nazwa_wzorca_ksiegowania"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową nazwę wzorca księgowania !")
                e.Cancel = True
            Case "kierunek"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową wartość pola W/Z !")
                e.Cancel = True
            Case Else
                ' For other columns a generic error is shown, and the exception is suppressed so
                ' the grid does not throw it.
                Funkcje.MessageBox_Error(e)
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

End Class
