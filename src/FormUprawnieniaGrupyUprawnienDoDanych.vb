''' <summary>
''' Edits the data-access permission rows of one permission group for one kind of data, either
''' accounts or journals, in a grid bound to a typed dataset. The constructor stores the group id,
''' the administrator flag and the kind, and points the table adapter at the shared connection. On
''' load the table is filled first, and then the column defaults and the grid and navigator
''' permissions are set. Any failure while loading or setting up raises the problemy flag, which,
''' like the administrator flag, makes the grid read-only and hides insert and delete. Each saved or
''' deleted row is written to the database at once, and failures are attached to the row instead of
''' being raised.
''' </summary>
Public Class FormUprawnieniaGrupyUprawnienDoDanych

  ''' <summary>
  ''' problemy is only ever set to True, never back to False, so after a failure the form stays
  ''' locked and skips the unsaved-rows prompt when it closes.
  ''' </summary>
  Private problemy As Boolean = False, id_grupa_uprawnien As Integer, administrator As Boolean, typ As TypyDanych

  Enum KlawiszeBlokada
    Odblokowane = 1
    Zablokowane = 2
  End Enum

  Enum TypyDanych
    Konta = 1
    Dzienniki = 2
  End Enum

  Public Sub New(ByVal par_id_grupa_uprawnien As Integer, ByVal par_administrator As Boolean, ByVal par_typ_danych As TypyDanych)
    InitializeComponent()
    Me.SetStyle(ControlStyles.StandardDoubleClick, True)
    Me.SetStyle(ControlStyles.StandardClick, True)
    id_grupa_uprawnien = par_id_grupa_uprawnien
    administrator = par_administrator
    typ = par_typ_danych
    ' This must happen before Load calls Laduj_dane, because the fill goes through this adapter.
    Me.Uprawnienia_do_danychTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
  End Sub

  Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    ' Laduj_dane catches its own errors, so this Catch only sees failures from the message calls.
    ' Either way, problemy is set before Ustaw_formularz reads it.
    Try
      Call Funkcje.Message_Connecting()
      Call Laduj_dane()
      Call Funkcje.Message_Clear()
    Catch ex As Exception
      problemy = True
      Call Funkcje.Message_NotConnected()
    End Try
    ' This is a separate Try, so the grid is still set up, in locked mode, after loading failed.
    Try
      Call Ustaw_formularz()
      Call Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
      GridMyDataGridView.Select()
    Catch ex As Exception
      problemy = True
      Call Funkcje.MessageBox_Error(ex)
    End Try
  End Sub

  Private Sub Laduj_dane()
    Try
      Me.Uprawnienia_do_danychTableAdapter.FillBy__id_grupa_uprawnien__typ(Me.DataSetUprawnienia.uprawnienia_do_danych, id_grupa_uprawnien, typ)
    Catch ex As Exception
      problemy = True
      Call Funkcje.Message_NotConnected()
    End Try
  End Sub

  Private Sub Ustaw_formularz()
    ' The defaults make a new grid row belong to this group and kind without the user typing them
    ' in, and new rows start with browsing granted. ReadOnly stops the group id from being
    ' changed.
    Me.DataSetUprawnienia.uprawnienia_do_danych.id_grupa_uprawnienColumn.DefaultValue = id_grupa_uprawnien
    Me.DataSetUprawnienia.uprawnienia_do_danych.id_grupa_uprawnienColumn.ReadOnly = True
    Me.DataSetUprawnienia.uprawnienia_do_danych.przegladanieColumn.DefaultValue = True
    Me.DataSetUprawnienia.uprawnienia_do_danych.typColumn.DefaultValue = typ

    ' For example, with administrator True and problemy False the grid is read-only and rows
    ' cannot be added or deleted, so a built-in group can only be viewed.
    GridMyDataGridView.ReadOnly = problemy Or administrator
    GridMyDataGridView.AllowUserToAddRows = Not problemy And Not administrator
    GridMyDataGridView.AllowUserToDeleteRows = Not problemy And Not administrator
    If administrator Then
      Naglowek.Napis1.Text = " Nie można edytować wbudowanej grupy uprawnień!"
      Naglowek.Napis1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Naglowek.Napis2.Visible = False
      Naglowek.Napis3.Visible = False
    End If

    ' Only the two enum values are handled. Any other typ leaves the designer's caption and header
    ' unchanged.
    If typ = TypyDanych.Konta Then
      Text = "Uprawnienia do kont księgowych"
      dana_column.HeaderText = "Konto lub grupa kont księgowych syntetycznych (np. 2[123]%) "
    ElseIf typ = TypyDanych.Dzienniki Then
      Text = "Uprawnienia do dzienników"
      dana_column.HeaderText = "Dziennik lub grupa dzienników księgowych (np. RK[1-9]%) "
    End If
  End Sub

  Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
    If nStan = KlawiszeBlokada.Odblokowane Then
      GridBindingNavigator.OdblokowaneDEL = Not problemy And Not administrator
      GridBindingNavigator.OdblokowaneINS = Not problemy And Not administrator
      GridBindingNavigator.OdblokowaneESC = True
    Else
      GridBindingNavigator.OdblokowaneDEL = False
      GridBindingNavigator.OdblokowaneINS = False
      GridBindingNavigator.OdblokowaneESC = False
    End If
    ' Visibility of DEL and INS follows the same rule in both states. Only the enabled flags
    ' depend on nStan.
    GridBindingNavigator.WidoczneDEL = Not problemy And Not administrator
    GridBindingNavigator.WidoczneINS = Not problemy And Not administrator
    GridBindingNavigator.WidoczneESC = True
  End Sub

  Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
    ' Handled is checked so that an Escape the grid already used does not also close the form.
    If Not e.Handled AndAlso e.KeyCode = Keys.Escape Then
      Me.Close()
    End If
  End Sub

  Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
    ' This runs before myDeleteRow. Any answer other than Yes cancels the deletion.
    If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
      e.Cancel = True
    End If
  End Sub

  Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
    Dim oDataRow As DataRow = e.oDataRow

    Try
      ' Updating just this row sends its pending delete to the database right away. On failure,
      ' Cancel keeps the row and RowError shows the reason in the grid.
      Me.Uprawnienia_do_danychTableAdapter.Update(oDataRow)
    Catch ex As Exception
      e.Cancel = True
      oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbNewLine & "Prawdopodobne przyczyny:" & vbNewLine & "- pozycję poprawiono lub usunięto na innym terminalu," & vbNewLine & "- wystąpił problem z dostępem do bazy danych."
    End Try
  End Sub

  Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
    Dim oDataRow As DataRow = e.oDataRow

    Try
      ' Inserts and edits are written immediately in the same way, and a failure keeps the row
      ' with its error text.
      Me.Uprawnienia_do_danychTableAdapter.Update(oDataRow)
    Catch ex As Exception
      e.Cancel = True
      oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbNewLine & "Prawdopodobne przyczyny:" & vbNewLine & "- powtórzony jest funkcja," & vbNewLine & "- pozycję poprawiono lub usunięto na innym terminalu." & vbNewLine & "- wystąpił problem z dostępem do bazy danych."
    End Try
  End Sub

  Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    Try
      ' When loading failed the grid was read-only, so there is nothing to lose and no prompt is
      ' shown. Exceptions are swallowed so they never block closing.
      If problemy = False Then
        If GridMyDataGridView.myHasError Then
          If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbNewLine & "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
          End If
        End If
      End If
    Catch ex As Exception

    End Try
  End Sub

  Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
    Dim myGrid As Windows.Forms.DataGridView
    Dim myRow As Windows.Forms.DataGridViewRow
    Dim myCell As Windows.Forms.DataGridViewCell

    myGrid = CType(sender, Windows.Forms.DataGridView)
    ' Only a row with edits is checked, so moving through unchanged rows is never blocked.
    If myGrid.IsCurrentRowDirty Then
      myRow = myGrid.CurrentRow
      For Each myCell In myRow.Cells
        myCell.ErrorText = ""
        ' Cells whose Value is Nothing are skipped. A database null arrives as DBNull.Value and is
        ' handled for each column below.
        If Not myCell.Value Is Nothing Then
          Select Case LCase(myGrid.Columns(myCell.ColumnIndex).DataPropertyName)
            ' Key and default-filled columns need no check.
            Case "id_uprawnienie_do_danych", "id_grupa_uprawnien", "typ"
            Case "dana"
              ' An empty filter cancels leaving the row and shows sample patterns.
              If myCell.Value Is DBNull.Value Then
                e.Cancel = True
                myCell.ErrorText = "Brak prawidłowo wprowadzonego filtru !" & vbNewLine & "Na przykład: " & vbNewLine & "200" & vbNewLine & "1%" & vbNewLine & "[12][1-9]%"
              End If
            Case "przegladanie"
              If myCell.Value Is DBNull.Value Then
                ' An empty browse flag is set to False instead of being rejected.
                myCell.Value = False
              End If
            Case Else
              ' An unexpected column is only reported by name and does not cancel validation.
              Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & myGrid.Columns(myCell.ColumnIndex).DataPropertyName)

          End Select
        End If
      Next

      ' The row-level error shows whether any cell cancelled validation.
      If e.Cancel Then
        myGrid.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
      Else
        myGrid.CurrentRow.ErrorText = ""
      End If
    End If
  End Sub

  Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
    Dim myGrid As Windows.Forms.DataGridView
    Dim myCell As Windows.Forms.DataGridViewCell

    myGrid = CType(sender, Windows.Forms.DataGridView)
    ' DataError fires when the grid cannot convert or commit a cell value.
    myCell = myGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
    Select Case LCase(myGrid.Columns(e.ColumnIndex).DataPropertyName)
      Case "id_uprawnienie", "id_grupa_uprawnien", "typ"
      ' For the filter column, a message with sample patterns is shown and Cancel keeps the user
      ' on the bad value.
      Case "dana"
        Call Funkcje.MessageBox_Error("Brak prawidłowo wprowadzonego filtru !" & vbNewLine & "Na przykład: " & vbNewLine & "200" & vbNewLine & "1%" & vbNewLine & "[12][1-9]%")
        e.Cancel = True
        Exit Sub
      ' Errors in the key columns, typ and przegladanie are ignored silently. Any other column
      ' shows the error, suppresses the exception and cancels.
      Case "przegladanie"
      Case Else
        Call Funkcje.MessageBox_Error(e)
        e.ThrowException = False
        e.Cancel = True
    End Select
  End Sub

End Class
