' Shows and edits one kind of place record (miejsca) in a grid, filtered by the type number passed
' to the constructor. On load it points the shared SQL helper and both table adapters at the open
' database connection, reads the user's permissions, and fills the bazy lookup table and the
' miejsca rows of that type. It then labels and hides columns per type and allows editing only
' when loading succeeded and permissions allow it. The grid's custom save and delete events write
' a single row at a time through MiejscaTableAdapter. RowValidating normalises values before a row
' is saved, and DataError turns conversion failures into per-column messages.
Imports System.Data
Public Class FormDekretowanieMiejsca

    ''' <summary>
    ''' The type number is only stored here; Form_Load later uses it for the data filter, the column
    ''' layout and the default for new rows.
    ''' </summary>
    Sub New(ByVal par_typ_miejsca As Integer)
        InitializeComponent()
        SetStyle(System.Windows.Forms.ControlStyles.StandardDoubleClick, True) 'nie wiem po co to ale jest to potrzebne do odbioru  klasie grida zdarzen: mouseClick, mouseDoubleClick
        SetStyle(System.Windows.Forms.ControlStyles.StandardClick, True)       'to samo
        Me.typ_miejsca = par_typ_miejsca
    End Sub
    ''' <summary>
    ''' Form key passed with the user ID to the permission lookup in Laduj_dane.
    ''' </summary>
    Dim sygnatura As String = "SZABLONY"
    Dim uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set by any failure during loading or setup; once true, the grid and navigator stay read-only
    ''' and the unsaved-rows question on closing is skipped.
    ''' </summary>
    Dim problemy As Boolean = False
    Dim typ_miejsca As Integer = 0
    ''' <summary>
    ''' Connections must be assigned before Laduj_dane runs. Ustaw_formularz and Ustaw_klawisze come
    ''' after it because they read uprawnienia and problemy, which loading sets.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'polaczenie z baza danych
        Try
            Funkcje.Message_Connecting()
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            BazyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            MiejscaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Laduj_dane()
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
        'formularz
        Try
            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            GridMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Without viewing permission the lookup table is still filled, but the miejsca table stays
    ''' empty and a message is shown.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            BazyTableAdapter.FillBy__plus_puste(DataSetDekretowanie.bazy)
            If uprawnienia.przegladanie Then
                ' Only rows of this form's type are loaded, so the grid never mixes place types.
                MiejscaTableAdapter.Fill(DataSetDekretowanie.miejsca, typ_miejsca)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    ''' <summary>
    ''' Each known type gets a caption and its own column headers and visibility; any other value
    ''' keeps the designer layout.
    ''' </summary>
    Private Sub Ustaw_formularz()
        If typ_miejsca = Stale.TypMiejsca.Faktury Then 'magazyny/sklepy/dzialy
            Me.Text = "Miejsca (magazyny, sklepy, działy)"
            nazwa_miejsca_column.HeaderText = "Nazwa"
            numer_magazynu_column.Visible = False
            id_baza_column.Visible = False
        ElseIf typ_miejsca = Stale.TypMiejsca.Place Then 'wyplaty
            Me.Text = "Wypłaty"
            numer_magazynu_column.HeaderText = "Numer karty"
        ElseIf typ_miejsca = Stale.TypMiejsca.DosAd Then 'dekrety AD
            Me.Text = "Dekrety z programu AD dla DOS"
            id_baza_column.HeaderText = "Folder programu AD"
            numer_magazynu_column.Visible = False
            infiks_xx_column.Visible = False
        ElseIf typ_miejsca = Stale.TypMiejsca.Kasowe Then 'kasa
            Me.Text = "Kasy"
            numer_magazynu_column.Visible = False
            id_baza_column.Visible = False
            infiks_xx_column.HeaderText = "Konto"
        ElseIf typ_miejsca = Stale.TypMiejsca.Srt Then 'księgi inwentarzowe
            Me.Text = "Księgi inwentarzowe"
            numer_magazynu_column.Visible = False
        End If
        ' New grid rows take the form's type as their default, so a saved row matches the filter
        ' used when loading.
        Me.DataSetDekretowanie.miejsca.typ_miejscaColumn.DefaultValue = Me.typ_miejsca
        ' Editing, adding and deleting all need both a problem-free load and edit permission; for
        ' example, a load failure leaves the grid read-only even for a user with edit rights.
        GridMyDataGridView.ReadOnly = problemy Or Not uprawnienia.edycja
        GridMyDataGridView.AllowUserToAddRows = Not problemy And uprawnienia.edycja
        GridMyDataGridView.AllowUserToDeleteRows = Not problemy And uprawnienia.edycja
    End Sub


    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    ''' <summary>
    ''' Odblokowane enables insert and delete only under the same conditions as grid editing, and
    ''' Escape always. Zablokowane disables all three. Both states leave the three buttons visible.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            DziennikiBindingNavigator.OdblokowaneDEL = Not problemy And uprawnienia.edycja
            DziennikiBindingNavigator.OdblokowaneINS = Not problemy And uprawnienia.edycja
            DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
        End If
        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
    End Sub
    '
    'handlery do zdarzen wyslanych przez grida
    '
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Escape closes the form only when no earlier handler has already marked the key as
        ' handled.
        If Not e.Handled Then
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        End If
    End Sub
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the delete, so the row stays in the grid and in the
        ' database.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Dim oDataRowCopy As DataRow = e.oDataRowCopy
        Try
            ' The row passed in is pushed through the adapter on its own. If that fails, setting
            ' Cancel tells the grid the delete did not happen, and RowError shows the reason on
            ' the row.
            MiejscaTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & Chr(13) & Chr(10) & "Prawdopodobne przyczyny:" & Chr(13) & Chr(10) & "- pozycja wykorzystana została do definicji poleceń księgowań," & Chr(13) & Chr(10) & "- pozycję poprawiono lub usunięto na innym terminalu," & Chr(13) & Chr(10) & "- wystąpił problem z dostępem do bazy danych."
            Exit Sub
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' Saves only this row, so a failure leaves the other rows untouched. The row keeps its
            ' error text until a later save succeeds.
            MiejscaTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & Chr(13) & Chr(10) & "Prawdopodobne przyczyny:" & Chr(13) & Chr(10) & "- powtórzony jest symbol miejsca," & Chr(13) & Chr(10) & "- pozycję poprawiono lub usunięto na innym terminalu." & Chr(13) & Chr(10) & "- wystąpił problem z dostępem do bazy danych."
            Exit Sub
        End Try
    End Sub

    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The question is asked only when the grid reports rows with errors; a failed load
            ' skips it. Exceptions are swallowed, so closing then goes ahead.
            If Not problemy AndAlso GridMyDataGridView.myHasError Then
                If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" + vbNewLine + "Zamknąc formularz bez zapisu danych?") <> System.Windows.Forms.DialogResult.Yes Then e.Cancel = True
            End If
        Catch ex As Exception
            'nic nie rob
        End Try
    End Sub
    ''' <summary>
    ''' Runs only for an edited current row. It clears old cell errors, normalises values by column,
    ''' and cancels leaving the row if the symbol is blank.
    ''' </summary>
    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim oDataGridView As DataGridView = CType(sender, DataGridView)
        If oDataGridView.IsCurrentRowDirty Then
            Dim oDataGridViewRow As DataGridViewRow = oDataGridView.CurrentRow
            For Each oDataGridViewCell As DataGridViewCell In oDataGridViewRow.Cells
                oDataGridViewCell.ErrorText = ""
                ' Cells whose value is Nothing are skipped entirely, including the blank-symbol
                ' check.
                If oDataGridViewCell.Value IsNot Nothing Then
                    Select Case LCase(oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                        Case "id_miejsce"
                            'nic nie rób
                        Case "typ_miejsca"
                            'nic nie rób
                        Case "symbol_miejsca"
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                            ' Symbols are stored upper-case, for example "ab1" becomes "AB1". A
                            ' value of " " stays blank after Trim and fails the check below.
                            If oDataGridViewCell.Value <> UCase(oDataGridViewCell.Value) Then oDataGridViewCell.Value = UCase(oDataGridViewCell.Value)
                            If oDataGridViewCell.Value.Trim = "" Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak nazwy symbolu miejsca !"
                            End If
                        Case "nazwa_miejsca"
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                        Case "id_baza"
                            ' A value of -1 in id_baza is stored as DBNull; any other value is
                            ' kept.
                            If oDataGridViewCell.Value IsNot DBNull.Value AndAlso oDataGridViewCell.Value = -1 Then oDataGridViewCell.Value = DBNull.Value
                        Case "numer_magazynu"
                            'nic nie rób
                        Case "infiks_xx"
                            If oDataGridViewCell.Value Is DBNull.Value Then oDataGridViewCell.Value = ""
                        Case Else
                            ' A column not listed here only triggers a message and does not cancel
                            ' validation.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oDataGridView.Columns(oDataGridViewCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next
            ' The row-level error mirrors Cancel, so a row that passes clears the mark left by an
            ' earlier failed attempt.
            If e.Cancel Then
                oDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oDataGridView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Called when the grid cannot convert or commit a cell value; each known column gets its own
    ''' message, and Cancel keeps the cell in edit mode.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim oDataGridView As DataGridView = CType(sender, DataGridView)
        Dim oDataGridViewCell As DataGridViewCell = oDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Select Case LCase(oDataGridView.Columns(e.ColumnIndex).DataPropertyName)
            ' These two columns get no handling here, so the grid's own settings in e stay as they
            ' are.
            Case "id_miejsce", "typ_miejsca"
                'nie powinno sie zdarzyzc
            Case "symbol_miejsca"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol miejsca !")
                e.Cancel = True
                Exit Sub
            Case "nazwa_miejsca"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową nazwę miejsca !")
                e.Cancel = True
                Exit Sub
            Case "id_baza"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową bazę !")
                e.Cancel = True
                Exit Sub
            Case "numer_magazynu"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy numer magazynu !")
                e.Cancel = True
                Exit Sub
            Case "infiks_xx"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłową wartość pola xx !")
                e.Cancel = True
                Exit Sub
            Case Else
                ' Any other column shows the generic error, and ThrowException is cleared so the
                ' grid does not raise the exception.
                Funkcje.MessageBox_Error(e)
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

End Class
