''' <summary>
''' A Windows Forms grid for viewing and editing permission groups, with rows held in
''' DataSetUprawnienia.grupy_uprawnien. On load it reads the current user's rights for this form and
''' fills the table only when edycja is set. Any failure while loading or setting up turns on the
''' problemy flag, and that flag, together with edycja, decides whether the grid and the navigator
''' keys allow editing. F5, F6 and F7 save the current row and then open a dialog for that group's
''' forms, accounts or journals, and F12 copies the group and reloads the grid. Rows marked
''' administrator are built in and can be neither edited nor deleted.
''' </summary>
Public Class FormUprawnieniaGrupyUprawnien
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' Funkcje.SQL and both table adapters share the one connection from Stan.oBazaDanych. This
        ' must be done before Form_Load, because every query the form runs goes through these
        ' objects.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Me.Grupy_uprawnienTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Me.UprawnieniaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

#Region "ZMIENNE"
    ''' <summary>
    ''' This key is passed with the user id to fk_uprawnienia_do_formularza to look up this form's
    ''' rights.
    ''' </summary>
    Private sygnatura As String = "UPRAWNIENIA"
    ''' <summary>
    ''' Holds the decoded rights. Only its edycja member is read here, and it decides editing,
    ''' adding, deleting and the navigator keys.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Any failure while loading or setting up sets this to True, and no shown code clears it. Once
    ''' it is set, the grid stays read-only, the editing keys stay disabled and Form_Closing skips
    ''' the unsaved-row prompt.
    ''' </summary>
    Private problemy As Boolean = False
#End Region

#Region "PROCEDURY OBSLUGI FORMULARZA"
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading and setup sit in two separate Try blocks, so the form still configures itself as
        ' read-only after a load failure. Laduj_dane catches its own exceptions, so this first
        ' Catch only sees errors from the message calls around it.
        Try
            Funkcje.Message_Connecting()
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
    End Sub ' Form_Load
#End Region

#Region "PROCEDURY OBSUGI DANYCH"
    Private Sub Laduj_dane()
        Try
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            ' Without the edit right the table is left unfilled and the grid shows no rows. This
            ' case does not set problemy, because Ustaw_formularz and Ustaw_klawisze test edycja
            ' directly.
            If uprawnienia.edycja Then
                Me.Grupy_uprawnienTableAdapter.Fill(Me.DataSetUprawnienia.grupy_uprawnien)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do edycji tabeli.")
            End If
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub ' Laduj_dane

    Private Sub Ustaw_formularz()
        ' A row added in the grid starts as an ordinary group, with administrator set to 0. The
        ' save and delete handlers would refuse it if it were marked built-in.
        Me.DataSetUprawnienia.grupy_uprawnien.administratorColumn.DefaultValue = 0

        ' Example: with problemy False and edycja True, the grid is editable and rows can be added
        ' and deleted. If either condition fails, the grid is read-only and both options are off.
        GridMyDataGridView.ReadOnly = problemy Or (Not uprawnienia.edycja)
        GridMyDataGridView.AllowUserToAddRows = (Not problemy) And uprawnienia.edycja
        GridMyDataGridView.AllowUserToDeleteRows = (Not problemy) And uprawnienia.edycja
    End Sub

#End Region

#Region "PROCEDURY OBSLUGI KLAWISZOLOGII"
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            ' These keys follow the same rule as the grid. Escape stays enabled in the unlocked
            ' state so the form can always be closed, but the Zablokowane branch disables every
            ' key, Escape included.
            Me.GridBindingNavigator.OdblokowaneDEL = (Not problemy) And uprawnienia.edycja
            Me.GridBindingNavigator.OdblokowaneINS = (Not problemy) And uprawnienia.edycja
            Me.GridBindingNavigator.OdblokowaneESC = True
            Me.GridBindingNavigator.OdblokowaneF5 = (Not problemy) And uprawnienia.edycja
            Me.GridBindingNavigator.OdblokowaneF6 = (Not problemy) And uprawnienia.edycja
            Me.GridBindingNavigator.OdblokowaneF7 = (Not problemy) And uprawnienia.edycja
            Me.GridBindingNavigator.OdblokowaneF12 = (Not problemy) And uprawnienia.edycja
        Else
            Me.GridBindingNavigator.OdblokowaneDEL = False
            Me.GridBindingNavigator.OdblokowaneINS = False
            Me.GridBindingNavigator.OdblokowaneESC = False
            Me.GridBindingNavigator.OdblokowaneF5 = False
            Me.GridBindingNavigator.OdblokowaneF6 = False
            Me.GridBindingNavigator.OdblokowaneF7 = False
            Me.GridBindingNavigator.OdblokowaneF12 = False
        End If
        ' The buttons are shown in both states, so a disabled key is still visible.
        Me.GridBindingNavigator.WidoczneDEL = True
        Me.GridBindingNavigator.WidoczneINS = True
        Me.GridBindingNavigator.WidoczneESC = True
        Me.GridBindingNavigator.WidoczneF5 = True
        Me.GridBindingNavigator.WidoczneF6 = True
        Me.GridBindingNavigator.WidoczneF7 = True
        Me.GridBindingNavigator.WidoczneF12 = True
        Me.GridBindingNavigator.BindingNavigatorF5.Text = "Formularze (F5)"
        Me.GridBindingNavigator.BindingNavigatorF6.Text = "Konta (F6)"
        Me.GridBindingNavigator.BindingNavigatorF7.Text = "Dzienniki (F7)"
        Me.GridBindingNavigator.BindingNavigatorF12.Text = "Powiel (F12)"
    End Sub
    ''' <summary>
    ''' Every action except Escape needs a current row that is not the grid's new-row placeholder.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If Not e.Handled Then
            If (e.KeyCode = Keys.F5) Then
                ' przydzielanie formularzy
                If Not GridMyDataGridView.CurrentRow Is Nothing Then
                    If Not GridMyDataGridView.CurrentRow.IsNewRow Then
                        ' The dialog opens only when myZapisz returns False.
                        If Not GridMyDataGridView.myZapisz() Then
                            ' For a non-built-in group, default permissions are created before the
                            ' forms dialog opens. If that call fails, an error is shown but the
                            ' dialog still opens.
                            If Not GridMyDataGridView.CurrentRow.Cells("administratorColumn").Value Then
                                Try
                                    Me.UprawnieniaTableAdapter.fk_uprawnienia_utworz_domyslne_uprawnienia(GridMyDataGridView.CurrentRow.Cells("id_grupa_uprawnienColumn").Value)
                                Catch ex As Exception
                                    Funkcje.Message_Clear()
                                    Funkcje.MessageBox_Error(ex)
                                End Try
                            End If
                            ' The dialog receives the group id and its administrator flag.
                            Dim oForm As FormUprawnieniaGrupyUprawnienPozycje = New FormUprawnieniaGrupyUprawnienPozycje(GridMyDataGridView.CurrentRow.Cells("id_grupa_uprawnienColumn").Value, GridMyDataGridView.CurrentRow.Cells("administratorColumn").Value)
                            oForm.ShowDialog()
                        End If
                    End If
                End If
            ElseIf (e.KeyCode = Keys.F6) Then
                ' uprawnienia do kont
                If Not GridMyDataGridView.CurrentRow Is Nothing Then
                    If Not GridMyDataGridView.CurrentRow.IsNewRow Then
                        If Not GridMyDataGridView.myZapisz() Then
                            ' F6 and F7 open the same dialog and differ only in the TypyDanych
                            ' value, Konta here and Dzienniki for F7. Neither creates default
                            ' permissions.
                            Dim oForm As FormUprawnieniaGrupyUprawnienDoDanych = New FormUprawnieniaGrupyUprawnienDoDanych(GridMyDataGridView.CurrentRow.Cells("id_grupa_uprawnienColumn").Value, GridMyDataGridView.CurrentRow.Cells("administratorColumn").Value, FormUprawnieniaGrupyUprawnienDoDanych.TypyDanych.Konta)
                            oForm.ShowDialog()
                        End If
                    End If
                End If
            ElseIf (e.KeyCode = Keys.F7) Then
                ' uprawnienia do dzienników
                If Not GridMyDataGridView.CurrentRow Is Nothing Then
                    If Not GridMyDataGridView.CurrentRow.IsNewRow Then
                        If Not GridMyDataGridView.myZapisz() Then
                            Dim oForm As FormUprawnieniaGrupyUprawnienDoDanych = New FormUprawnieniaGrupyUprawnienDoDanych(GridMyDataGridView.CurrentRow.Cells("id_grupa_uprawnienColumn").Value, GridMyDataGridView.CurrentRow.Cells("administratorColumn").Value, FormUprawnieniaGrupyUprawnienDoDanych.TypyDanych.Dzienniki)
                            oForm.ShowDialog()
                        End If
                    End If
                End If
            ElseIf (e.KeyCode = Keys.F12) Then
                If Not GridMyDataGridView.CurrentRow Is Nothing Then
                    If Not GridMyDataGridView.CurrentRow.IsNewRow Then
                        ' Unlike F5 to F7, copying does not call myZapisz first. It only asks for
                        ' confirmation.
                        If Funkcje.MessageBox_Pytanie("Utworzyć kopię wskazanej grupy uprawnień?") = Windows.Forms.DialogResult.Yes Then
                            ' If the copy call fails, the id stays 0 and the reload and
                            ' repositioning below still run.
                            Dim Nr_id_grupa_uprawnien As Integer = 0
                            Try
                                Nr_id_grupa_uprawnien = Grupy_uprawnienTableAdapter.fk_uprawnienia_powiel_grupe_uprawnien(GridMyDataGridView.CurrentRow.Cells("id_grupa_uprawnienColumn").Value)
                            Catch ex As Exception
                                Funkcje.Message_Clear()
                                Funkcje.MessageBox_Error(ex)
                            End Try
                            ' The table is refilled and the form and keys are set up again. Only
                            ' then is the new copy located by its id and made the current row.
                            Laduj_dane()
                            Ustaw_formularz()
                            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
                            Me.GrupyuprawnienBindingSource.Position = Me.GrupyuprawnienBindingSource.Find("id_grupa_uprawnien", Nr_id_grupa_uprawnien)
                            GridMyDataGridView.Select()
                        End If
                    End If
                End If
            ElseIf (e.KeyCode = Keys.Escape) Then
                ' Closing still passes through Form_Closing, which may cancel it.
                Me.Close()
            End If
        End If
    End Sub

#End Region

#Region "PROCEDURY OBSLUGI DAZE DO ZAPISU"
    ''' <summary>
    ''' This is the first stage of a delete. Built-in rows are always refused, and ordinary rows go
    ''' ahead only when the user answers Yes.
    ''' </summary>
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As VelveZo.DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        ' grupy uprawnień wbudowane nie mogą być kasowane
        If Not oDataRow.Item("administrator") Then
            If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            End If
        Else
            Funkcje.MessageBox_Komunikat("Nie można skasować wbudowanej grupy uprawnień!")
            e.Cancel = True
        End If
    End Sub ' GridView_AcceptDeleteRowHandler
    ''' <summary>
    ''' This is the second stage, which writes the deletion to the database. On failure the delete
    ''' is cancelled and the row gets an error text listing likely causes.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As VelveZo.DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow

        Try
            Me.Grupy_uprawnienTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbNewLine & "Prawdopodobne przyczyny:" & vbNewLine & "- pozycja wykorzystana została do definicji uprawnień użytkownika," & vbNewLine & "- pozycję poprawiono lub usunięto na innym terminalu," & vbNewLine & "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub ' GridView_DeleteRowHandler
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As VelveZo.SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow

        Try
            ' Built-in rows are refused before any Update is attempted, so editing them never
            ' reaches the database.
            If Not oDataRow.Item("administrator") Then
                Me.Grupy_uprawnienTableAdapter.Update(oDataRow)
            Else
                Funkcje.MessageBox_Komunikat("Nie można edytować wbudowanej grupy uprawnień!")
                e.Cancel = True
            End If
        Catch ex As Exception
            ' If the database refuses the write, for example because the group name is a
            ' duplicate, the save is cancelled and the explanation is attached as the row's error
            ' text.
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbNewLine & "Prawdopodobne przyczyny:" & vbNewLine & "- powtórzona jest nazwa grupy uprawnień," & vbNewLine & "- pozycję poprawiono lub usunięto na innym terminalu." & vbNewLine & "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub ' GridView_SaveRowHandler
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when loading worked and myHasError reports a problem. After a
        ' load failure the form closes without asking.
        If (Not problemy) Then
            If (GridMyDataGridView.myHasError()) Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbNewLine & "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub 'Form_Closing
#End Region

#Region "PROCEDURY INICJUJACE ZMIANE NA AKTUALNYM W COMBO"
    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim grid As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        ' Validation runs only when the current row has been changed. Each cell's old error text
        ' is cleared first, so a corrected value stops showing its error.
        If grid.IsCurrentRowDirty Then
            Dim oRow As System.Windows.Forms.DataGridViewRow = grid.CurrentRow
            Dim oCell As System.Windows.Forms.DataGridViewCell
            For Each oCell In oRow.Cells
                With oCell
                    .ErrorText = ""
                    If Not .Value Is Nothing Then
                        ' Columns are matched by their lower-cased DataPropertyName. A null
                        ' administrator becomes False and a null name becomes an empty string
                        ' before the blank-name check runs.
                        Select Case LCase(grid.Columns(.ColumnIndex).DataPropertyName)
                            Case "id_grupa_uprawnien"
                            Case "administrator"
                                If .Value Is DBNull.Value Then
                                    .Value = False
                                End If
                            Case "grupa_uprawnien"
                                If .Value Is DBNull.Value Then
                                    .Value = ""
                                End If
                                ' Example: a name of three spaces trims to "", so the row is
                                ' cancelled and the cell shows the missing-name message.
                                If .Value.Trim = "" Then
                                    e.Cancel = True
                                    .ErrorText = "Brak nazwy grupy uprawnień !"
                                End If
                            Case Else
                                ' Any column not listed is reported through the main form rather
                                ' than validated.
                                Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & grid.Columns(.ColumnIndex).DataPropertyName)
                        End Select
                    End If
                End With
            Next
            ' The row-level error text mirrors the cell checks, so a cancelled row is marked as a
            ' whole.
            If e.Cancel Then
                grid.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                grid.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub ' RowValidating
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim grid As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim oCell As System.Windows.Forms.DataGridViewCell = grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Select Case LCase(grid.Columns(e.ColumnIndex).DataPropertyName)
            ' For these two columns nothing is done, so the grid's own handling applies.
            Case "id_grupa_uprawnien", "administrator"
            Case "grupa_uprawnien"
                ' A bad name shows a message and cancels the edit, so the cell keeps focus until
                ' it is corrected.
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową nazwę grupy uprawnień !")
                e.Cancel = True
            Case Else
                Funkcje.MessageBox_Error(e)
                ' Any other column shows the error, stops the exception from being thrown and
                ' cancels the edit.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub ' DziennikiDataGridView_DataError
#End Region

End Class
