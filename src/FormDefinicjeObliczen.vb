''' <summary>
''' A form for editing rows of the sprawozdania table that belong to one symbol, which the user
''' picks in myComboBoxTyp. The constructor points every table adapter at the shared connection in
''' Stan.oBazaDanych. Load then fills the lookup tables, selects the first symbol and calls
''' Laduj_dane, which reads the user's permissions and refills sprawozdania for that symbol. Grid
''' events write single rows back through SprawozdaniaTableAdapter, or report the failure on the
''' row. The shared fields symbol, problemy and uprawnieniaFormularza control which rows are loaded,
''' the default for new rows, and whether insert and delete are enabled.
''' </summary>
Public Class FormDefinicjeObliczen
    ''' <summary>
    ''' Set in Laduj_dane; its edycja flag decides in Ustaw_klawisze whether insert and delete are
    ''' enabled.
    ''' </summary>
    Private uprawnieniaFormularza As Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private zamkniety As Boolean = True
    ''' <summary>
    ''' When True, insert and delete stay disabled and closing skips the unsaved-rows prompt.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Key passed with the user ID to the permission query in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "DEFINICJE_OBLICZEN"
    ''' <summary>
    ''' The current symbol filters the rows loaded in Laduj_dane and becomes the default symbol for
    ''' new rows.
    ''' </summary>
    Private symbol As String = ""

    '==============================================================================
    Sub New(par_id_okres_bilansowy As Integer)
        ' Wywołanie wymagane przez projektanta.
        InitializeComponent()
        ' StandardDoubleClick only takes effect while StandardClick is also set, so both are
        ' enabled.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        ' Dodaj wszelkie inicjowanie po wywołaniu InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy
        ' The adapters must use the shared connection before Load calls Fill or FillBy_symbol on
        ' them.
        SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_e_deklaracje_wykazTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        SprawozdaniaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_symboleTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_znakTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub

    '==============================================================================

    Private Sub FormDefinicjeObliczen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lookup tables are filled once, here; only sprawozdania is reloaded when the symbol
        ' changes.
        Me.Fk_znakTableAdapter.Fill(Me.DataSetSprawozdania.fk_znak)
        Me.Fk_e_deklaracje_wykazTableAdapter.Fill(Me.DataSetEDeklaracje.fk_e_deklaracje_wykaz)
        Me.Fk_sprawozdania_symboleTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_symbole)
        ' With an empty combo, setting index 0 throws and is ignored, so symbol keeps its previous
        ' value. Changing the index also raises SelectedIndexChanged, which loads data on its own.
        Try
            myComboBoxTyp.SelectedIndex = 0
            symbol = myComboBoxTyp.SelectedValue
        Catch ex As Exception
        End Try
        Laduj_dane()
    End Sub
    ''' <summary>
    ''' Runs only for rows the user changed and normalises values before they are saved; other known
    ''' columns pass unchanged.
    ''' </summary>
    Private Sub RowValidatingHandler(sender As Object, e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim oGrid As DataGridView = sender
        ' Sprawdzenie czy bieżący wiersz pobrał jakieś dane
        If oGrid.IsCurrentRowDirty Then
            Dim oRow As DataGridViewRow = oGrid.CurrentRow
            ' Sprawdzanie poprawności każdej celki bieżącego wiersza
            For Each oCell As DataGridViewCell In oRow.Cells
                oCell.ErrorText = ""
                If Not IsNothing(oCell.Value) Then
                    ' Columns are matched on their lower-cased DataPropertyName, so letter case in
                    ' the binding does not matter.
                    Select Case LCase(oGrid.Columns(oCell.ColumnIndex).DataPropertyName)
                        Case "id_sprawozdanie"
                        Case "symbol"
                        Case "pole"
                        Case "funkcja"
                        Case "parametr"
                            If oCell.Value Is System.DBNull.Value Then oCell.Value = ""
                            ' The decimal comma becomes a dot, so a parametr of "1,5" is stored as
                            ' "1.5".
                            oCell.Value = Replace(oCell.Value, ",", ".")
                        Case "znak"
                        Case "opis"
                            If oCell.Value Is System.DBNull.Value Then oCell.Value = ""
                        Case Else
                            ' A grid column bound to a property not listed here produces this
                            ' message each time a changed row is validated.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oGrid.Columns(oCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next
            ' The row-level error text follows e.Cancel, so it clears once the row passes
            ' validation.
            If e.Cancel Then
                oGrid.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oGrid.CurrentRow.ErrorText = ""
            End If

        End If
    End Sub
    ''' <summary>
    ''' The permissions are read again on every reload. If anything fails, the error goes to
    ''' Message_NotConnected instead of being thrown.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            Message_Connecting()
            uprawnieniaFormularza = DekodujUprawnienia(SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            SprawozdaniaTableAdapter.FillBy_symbol(Me.DataSetSprawozdania.sprawozdania, symbol)
            Message_Clear()
        Catch ex As Exception
            Message_NotConnected(ex)
        End Try

    End Sub

    ''' <summary>
    ''' When unlocked, insert and delete need edit permission and a problem-free state, while Esc
    ''' stays enabled. All three buttons stay visible in both states.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If nStan = KlawiszeBlokada.Odblokowane Then
            MyBindingNavigator.OdblokowaneDEL = (Not problemy And uprawnieniaFormularza.edycja)
            MyBindingNavigator.OdblokowaneINS = (Not problemy And uprawnieniaFormularza.edycja)
            MyBindingNavigator.OdblokowaneESC = True
        Else
            MyBindingNavigator.OdblokowaneDEL = False
            MyBindingNavigator.OdblokowaneINS = False
            MyBindingNavigator.OdblokowaneESC = False
        End If
        MyBindingNavigator.WidoczneDEL = True
        MyBindingNavigator.WidoczneINS = True
        MyBindingNavigator.WidoczneESC = True
    End Sub
    ''' <summary>
    ''' Esc closes the form unless another handler has already used the key. Closing still passes
    ''' through the unsaved-rows prompt in Form_Closing.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(sender As Object, e As KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Handled - ustawiona, gdy klawisz został obsłużony poza grid'em
        If Not e.Handled Then
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        End If
    End Sub
    Private Sub GridView_AcceptDeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes keeps the row.
        If MessageBox_Pytanie("Skasować bieżącą pozycje?") <> vbYes Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Entering the grid refreshes the buttons and the default symbol for new rows. If either step
    ''' fails, the form closes.
    ''' </summary>
    Private Sub Grid_Focus_Enter(sender As Object, e As EventArgs) Handles GridMyDataGridView.Enter
        Try
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            Ustaw_symbol_sprawozdanie()
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub
    Private Sub Ustaw_symbol_sprawozdanie()
        Try
            ' New rows get the current symbol, so after a reload they still match the
            ' FillBy_symbol filter.
            Me.DataSetSprawozdania.sprawozdania.symbolColumn.DefaultValue = symbol
        Catch ex As Exception
            Stan.oMdiForm.WyswietlKomunikatBledu(ex)
            Me.Close()
        End Try
    End Sub
    Private Sub GridView_DeleteRowHandler(sender As Object, e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Dim oDataRowCopy As DataRow = e.oDataRowCopy
        Try
            ' The row is already marked deleted, so Update sends a delete for this one row only.
            SprawozdaniaTableAdapter.Update(oDataRow)
        Catch ex As Exception
            ' Cancelling keeps the row in the grid, and RowError shows the user the likely causes.
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf & _
                                "Prawdopodobne przyczyny:" & vbCrLf & _
                                "- pozycja wykorzystana została do definicji poleceń księgowań," & vbCrLf & _
                                "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf & _
                                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' Update sends an insert or an update depending on the row's state.
            SprawozdaniaTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf &
                                "Prawdopodobne przyczyny:" & vbCrLf &
                                "- powtórzony jest symbol miejsca," & vbCrLf &
                                "- pozycję poprawiono lub usunięto na innym terminalu." & vbCrLf &
                                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub
    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Asks only when the grid reports rows with errors. Any exception during the check
            ' lets the form close.
            If Not problemy AndAlso GridMyDataGridView.myHasError Then
                If MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbCrLf & "Zamknąc formularz bez zapisu danych?") <> vbYes Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Turns grid data errors on the text columns into length messages: 20 characters for symbol,
    ''' pole and funkcja, 100 for parametr, 250 for opis. Errors on other columns show the details
    ''' and are suppressed.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim dgv = CType(sender, DataGridView)
        Dim dataGridCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Select Case LCase(dgv.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_sprawozdanie"
            Case "symbol"
                MessageBox_Error("Maksymalna długość parametru wynosi 20 znaków !")
            Case "pole"
                MessageBox_Error("Maksymalna długość parametru wynosi 20 znaków !")
            Case "funkcja"
                MessageBox_Error("Maksymalna długość parametru wynosi 20 znaków !")
            Case "parametr"
                MessageBox_Error("Maksymalna długość parametru wynosi 100 znaków !")
            Case "znak"
            Case "opis"
                MessageBox_Error("Maksymalna długość parametru wynosi 250 znaków !")
            Case Else
                MessageBox_Error(e)
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub

    Private Sub myComboBoxTyp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles myComboBoxTyp.SelectedIndexChanged
        Dim cb As ComboBox = sender
        ' SelectedItem is Nothing when the list is cleared or has no selection, and then nothing
        ' is reloaded.
        If Not cb.SelectedItem Is Nothing Then
            symbol = cb.SelectedValue
            Laduj_dane()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            ' When focus moves here from the combo, the grid's Enter handler sets the new default
            ' symbol.
            GridMyDataGridView.Select()
        End If
    End Sub

    '==============================================================================
    Public Enum KlawiszeBlokada
        ''' <summary>
        ''' Ustaw_klawisze tests only for Odblokowane, so any other value locks all three buttons.
        ''' </summary>
        Odblokowane = 1
        Zablokowane = 2
    End Enum

End Class
