''' <summary>
''' Journals of one balance year: journals of documents (typ 1) or of opening-balance corrections
''' (typ 2). Rows are saved one by one; F5 renumbers the documents of the current journal in the
''' month chosen above the grid.
''' </summary>
Public Class FormDziennikiWykaz
    ''' <summary>
    ''' No symbol of its own exists for the journal lists, so the rights of the documents of the
    ''' same journal type apply.
    ''' </summary>
    Dim sygnatura As String = "DOKUMENTY_KSIEGOWE"
    ''' <summary>
    ''' Filled by Laduj_dane from the rights stored for sygnatura. Its flags are read after loading:
    ''' przegladanie decides whether journals are fetched, and edycja, dodawanie and usuwanie gate
    ''' the grid and the navigator keys.
    ''' </summary>
    Dim uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set once by the constructor and used throughout: to read the year's state, to list its open
    ''' months, to fetch its journals, and as the default year of a new journal row.
    ''' </summary>
    Dim id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' The constructor compares this with Stale.TypDziennika.KorektyBO to choose the title and the
    ''' rights symbol. The value is passed as a Byte both when journals are fetched and as the
    ''' default for new rows.
    ''' </summary>
    Dim typ_dziennika As Integer = 0
    ''' <summary>
    ''' Becomes True only when Laduj_dane throws. From then on every edit, add, delete, F5 and F7
    ''' action is switched off, and Form_Closing skips its unsaved-rows prompt.
    ''' </summary>
    Dim problemy As Boolean = False
    ''' <summary>
    ''' Starts as closed, so the grid stays locked unless the year's state is actually read.
    ''' </summary>
    Dim zamkniety As Boolean = True

    ''' <summary>
    ''' Passed to Ustaw_klawisze. Odblokowane enables the keys according to state and rights; any
    ''' other value disables all five keys.
    ''' </summary>
    Enum Blokada As Integer
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' InitializeComponent must run first, because the table adapters and controls configured below
    ''' are created by it.
    ''' </summary>
    Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_typ_dziennika As Integer)

        InitializeComponent()

        ' Lets the form raise standard Click and DoubleClick events.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        typ_dziennika = par_typ_dziennika
        ' The journal type must be resolved here, before Load, because Laduj_dane reads the rights
        ' for whatever sygnatura holds at that moment.
        If typ_dziennika = Stale.TypDziennika.KorektyBO Then
            sygnatura = "DOKUMENTY_BO"
            Me.Text = "Dzienniki korekt bilansu otwarcia"
        Else
            Me.Text = "Dzienniki dokumentów"
        End If

        ' Funkcje.SQL and all three table adapters get their connection from Stan.oBazaDanych.
        ' Every database call in Laduj_dane and later depends on this.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.DziennikiTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.DokumentyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        Me.Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()

    End Sub

    ''' <summary>
    ''' Loading comes first so that zamkniety, problemy and uprawnienia are known when the grid and
    ''' keys are configured from them.
    ''' </summary>
    Private Sub FormDziennikiWykaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
        GridMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Reads the year's state and the user's rights, then fills the open months and the journals.
    ''' Any exception sets problemy and shows the connection message; zamkniety keeps True if the
    ''' failure happens before it is read.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Funkcje.Message_Connecting()

            ' If this call throws, zamkniety keeps its initial True, so the grid stays locked.
            zamkniety = Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

            ' Only months still open can be renumbered.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            ' Preselects the application's current month. Renumeruj_dziennik refuses to run while
            ' no month is selected.
            MyComboBoxOkres.SelectedValue = Stan.id_okres

            ' Without the view right the journal table stays empty, but problemy is not set, so
            ' the other gates still follow the remaining rights.
            If uprawnienia.przegladanie Then
                DziennikiTableAdapter.FillBy_id_okres_bilansowy__typ_dziennika(Me.DataSetDzienniki.dzienniki, id_okres_bilansowy, CByte(typ_dziennika))
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If

            ' Reached only when every call above succeeded.
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Must run after Laduj_dane, because it reads zamkniety, problemy and uprawnienia.
    ''' </summary>
    Private Sub Ustaw_formularz()
        ' New journals belong to this year and this journal type; both columns are hidden.
        Me.DataSetDzienniki.dzienniki.id_okres_bilansowyColumn.DefaultValue = id_okres_bilansowy
        Me.DataSetDzienniki.dzienniki.typ_dziennikaColumn.DefaultValue = CByte(typ_dziennika)

        ' The header marks a closed year as an archive.
        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        GridMyDataGridView.ReadOnly = zamkniety Or problemy Or (Not uprawnienia.edycja)
        ' Adding and deleting each need an open year, a successful load and their own right. These
        ' flags do not depend on ReadOnly.
        GridMyDataGridView.AllowUserToAddRows = Not zamkniety And Not problemy And uprawnienia.dodawanie
        GridMyDataGridView.AllowUserToDeleteRows = Not zamkniety And Not problemy And uprawnienia.usuwanie
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            ' DEL and INS use the same conditions as deleting and adding rows in the grid.
            DziennikiBindingNavigator.OdblokowaneDEL = Not zamkniety And Not problemy And uprawnienia.usuwanie
            DziennikiBindingNavigator.OdblokowaneINS = Not zamkniety And Not problemy And uprawnienia.dodawanie
            DziennikiBindingNavigator.OdblokowaneESC = True
            ' F5 starts renumbering, so it needs the edit right rather than the add right.
            DziennikiBindingNavigator.OdblokowaneF5 = Not zamkniety And Not problemy And uprawnienia.edycja
            ' F7 only moves focus to the month list, so the sole requirement is a successful load.
            DziennikiBindingNavigator.OdblokowaneF7 = Not problemy
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
            DziennikiBindingNavigator.OdblokowaneF5 = False
            DziennikiBindingNavigator.OdblokowaneF7 = False
        End If

        ' All five buttons stay visible in either state; only their enabled flags change.
        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
        DziennikiBindingNavigator.WidoczneF5 = True
        DziennikiBindingNavigator.WidoczneF7 = True
        DziennikiBindingNavigator.BindingNavigatorF5.Text = "Renumeruj (F5)"
        DziennikiBindingNavigator.BindingNavigatorF7.Text = "Miesiąc (F7)"
    End Sub

    ''' <summary>
    ''' Renumbers the documents of the current journal in the chosen month: 1, 2, 3 ... in the
    ''' order of their numbers and dates. Returns the number of documents renumbered.
    ''' </summary>
    Public Function Renumeruj_dziennik() As Integer
        ' Stays 0 on every early return, on a refused question, on a NULL result and on a failed
        ' call.
        Dim wynik As Integer = 0
        Try
            ' There is nothing to renumber when no row is current or the current row is the grid's
            ' placeholder for a new row.
            If GridMyDataGridView.CurrentRow Is Nothing OrElse GridMyDataGridView.CurrentRow.IsNewRow Then Return 0
            If MyComboBoxOkres.SelectedValue Is Nothing Then
                Stan.oMdiForm.WyswietlOstrzezenie("Wybierz miesiąc !")
                Return 0
            End If
            ' The binding source's current item is taken as the journal, on the assumption that it
            ' follows the grid's current row.
            Dim oRow As DataSetDzienniki.dziennikiRow = CType(CType(DziennikiBindingSource.Current, DataRowView).Row, DataSetDzienniki.dziennikiRow)
            ' Added and Detached rows have no stored id yet, so there is nothing to pass to the
            ' database.
            If oRow.RowState = DataRowState.Added Or oRow.RowState = DataRowState.Detached Then Return 0

            ' The question quotes the trimmed journal symbol and the visible month text.
            If Funkcje.MessageBox_Pytanie("Przenumerować dokumenty dziennika " & oRow.dziennik.Trim & " w miesiącu " & MyComboBoxOkres.Text & " ?") = Windows.Forms.DialogResult.Yes Then
                ' The month id and the journal id go to the database routine. A NULL result leaves
                ' wynik at 0. For example, a result of 12 shows "Przenumerowano 12 dokumentów."
                ' and the function returns 12.
                Dim n As Nullable(Of Integer) = DokumentyTableAdapter.fk_renumeruj_dziennik(CInt(MyComboBoxOkres.SelectedValue), oRow.id_dziennik)
                If n.HasValue Then wynik = n.Value
                Funkcje.MessageBox_Komunikat(String.Format("Przenumerowano {0} dokumentów.", wynik))
            End If
        Catch ex As SqlClient.SqlException
            Funkcje.MessageBox_Error("Nie można przenumerować dokumentów dziennika !", ex)
        Catch ex As Exception
            Funkcje.MessageBox_Error("Nie można przenumerować dokumentów dziennika !", ex)
        End Try
        Return wynik
    End Function

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Keys already handled by the grid are left alone.
        If Not e.Handled Then
            Select Case e.KeyCode
                Case Windows.Forms.Keys.Escape
                    ' Form_Closing may still cancel the close.
                    Me.Close()
                Case Windows.Forms.Keys.F5
                    ' The row must be saved first, so a new journal has its id.
                    If Not CBool(GridMyDataGridView.myZapisz()) Then Renumeruj_dziennik()
                    e.Handled = True
                Case Windows.Forms.Keys.F7
                    ' Pressing Esc in the month list brings focus back here through
                    ' MyComboBoxOkres_KeyUp.
                    MyComboBoxOkres.Select()
                    e.Handled = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Esc here returns focus to the grid instead of reaching the form, so the form does not close.
    ''' </summary>
    Private Sub MyComboBoxOkres_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyComboBoxOkres.KeyUp
        If e.KeyCode = Keys.Escape Then
            e.Handled = True
            GridMyDataGridView.Select()
        End If
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' When loading failed, the form closes without the unsaved-rows question.
        If Not problemy Then
            ' Any answer other than Yes keeps the form open.
            If CBool(GridMyDataGridView.myHasError()) Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & _
                                              "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion and the row stays.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Sends only this deleted row to the database. On failure the delete is cancelled and the row
    ''' shows a list of likely causes in RowError.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            Me.DziennikiTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- w dzienniku zapisano dokumenty," & vbCrLf & _
                           "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Writes only this one row, as an insert or an update, when the grid saves it. On failure the
    ''' save is cancelled and the reasons appear on the row.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            Me.DziennikiTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf & _
                           "Prawdopodobne przyczyny:" & vbCrLf & _
                           "- powtórzony symbol dziennika," & vbCrLf & _
                           "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                           "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Checks and normalises only a row with unsaved edits. Setting e.Cancel keeps focus on the row
    ''' until its cells pass.
    ''' </summary>
    Private Sub DziennikiRowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        If dgv.IsCurrentRowDirty Then

            Dim dgv_row As DataGridViewRow = dgv.CurrentRow

            Dim dgv_cell As DataGridViewCell
            For Each dgv_cell In dgv_row.Cells

                ' Clears an earlier message so that only the current check decides the cell's
                ' error.
                dgv_cell.ErrorText = ""

                ' Cells whose Value is Nothing are skipped; DBNull values are still checked below.
                If dgv_cell.Value IsNot Nothing Then

                    Select Case LCase(dgv.Columns(dgv_cell.ColumnIndex).DataPropertyName)
                        ' Key and hidden columns are not checked.
                        Case "id_dziennik", "id_okres_bilansowy", "typ_dziennika"
                        Case "dziennik"
                            ' DBNull becomes "" first so that Trim and UCase get a string. For
                            ' example, " ab1 " becomes "AB1", and a symbol that is empty after
                            ' trimming cancels the row.
                            If dgv_cell.Value Is System.DBNull.Value Then dgv_cell.Value = ""
                            dgv_cell.Value = UCase(Trim(dgv_cell.Value))
                            If dgv_cell.Value = "" Then
                                e.Cancel = True
                                dgv_cell.ErrorText = "Nieprawidłowy symbol dziennika !"
                            End If
                        Case "nazwa_dziennika"
                            ' The name is trimmed only and may be left empty.
                            If dgv_cell.Value Is System.DBNull.Value Then dgv_cell.Value = ""
                            dgv_cell.Value = Trim(dgv_cell.Value)
                        Case Else
                            ' A bound column missing from this list only produces a message; it
                            ' does not block the row.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & dgv.Columns(dgv_cell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row's error text follows whether any cell failed in this pass.
            If e.Cancel Then
                dgv.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                dgv.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' For the symbol and name columns, a failed value conversion gives a warning and e.Cancel
    ''' keeps the cell in edit. Id columns are ignored. Any other column shows the context, the
    ''' exception type and the full exception.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        Select Case LCase(dgv.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_dziennik", "id_okres_bilansowy", "typ_dziennika"
            Case "dziennik"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol dziennika !")
                e.Cancel = True
            Case "nazwa_dziennika"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłową nazwę dziennika !")
                e.Cancel = True
            Case Else
                Dim s As String = ""
                s = s & e.Context.ToString() & vbCr & vbLf & vbCr & vbLf
                s = s & e.Exception.GetType().ToString() & vbCr & vbLf & vbCr & vbLf
                s = s & e.Exception.ToString() & vbCr & vbLf & vbCr & vbLf

                MessageBox.Show(s)
                ' Stops the grid from rethrowing the exception after the message has been shown.
                e.ThrowException = False

                e.Cancel = True
        End Select

    End Sub

End Class
