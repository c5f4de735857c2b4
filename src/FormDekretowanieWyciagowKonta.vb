' Shows the bank-account rows returned for an execution date, bank account, operation, account and
' an integer flag passed to the constructor, and lets the user edit or delete them in a grid. Each
' saved or deleted row is written back to the database through the table adapter. The constructor
' stores the filters and binds the SQL helper and adapter to the shared connection. Load then
' fills the data, checks whether the balance period is closed, and locks the grid and navigator
' buttons to match. An entry in the konto column that is not in the period opens the supplied
' account list, and the chosen account is written into the cell once validation ends.
Imports VelveZo.Funkcje
Imports System.Linq
Imports System.Data

Public Class FormDekretowanieWyciagowKonta

#Region "zmienne lokalne"
    ''' <summary>
    ''' Passed to Ustaw_klawisze: Odblokowane enables the buttons according to period state, and any
    ''' other value disables all three.
    ''' </summary>
    Public Enum Blokada As Integer
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Set to True when loading or account validation throws. It keeps the grid read-only and stops
    ''' Form_Closing from asking about unsaved rows.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Starts as True, so if the period-state query throws, the grid stays locked as if the period
    ''' were archived.
    ''' </summary>
    Private zamkniety As Boolean = True

    Private oFormKontaWykaz As FormKontaWykaz

    ''' <summary>
    ''' Holds the account chosen in the dialog during CellValidating until CellValidated copies it
    ''' into the cell. Nothing means there is no pending choice.
    ''' </summary>
    Private sOstatnioWybraneKonto As Object = Nothing
    Dim konto_bankowe As String = ""
    Dim operacje As String = ""
    Dim konto As String = ""
    Dim wszystkie As Integer = 0
    Private data_wykonania_dekretu As Date
#End Region 'zmienne lokalne

#Region "Inicjacja kontrolek formularza"
    ''' <summary>
    ''' The FormKontaWykaz instance is kept and reused for every account lookup made from this form.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_data_wykonania_dekretu As Date, ByVal par_konto_bankowe As String, ByVal par_operacje As String, ByVal par_konto As String, ByVal par_wszystkie As Integer, ByVal par_FormKontaWykaz As FormKontaWykaz)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetStyle(ControlStyles.StandardDoubleClick, True)
        SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        oFormKontaWykaz = par_FormKontaWykaz
        konto_bankowe = par_konto_bankowe
        operacje = par_operacje
        konto = par_konto
        wszystkie = par_wszystkie
        data_wykonania_dekretu = par_data_wykonania_dekretu


        ' Both the SQL helper and the adapter must use the shared connection before Load calls
        ' Laduj_dane.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Konta_bankoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

    End Sub

    ''' <summary>
    ''' Laduj_dane must run first, because Ustaw_formularz and Ustaw_klawisze read the zamkniety and
    ''' problemy values it sets.
    ''' </summary>
    Private Sub FormDziennikiWykaz_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call Laduj_dane()
        Call Ustaw_formularz()
        Call Ustaw_klawisze(Blokada.Odblokowane)

        GridMyDataGridView.Select()
    End Sub
#End Region 'Inicjacja kontrolek formularza

#Region "ladowanie danych"
    Private Sub Laduj_dane()
        Try

            Funkcje.Message_Connecting()
            ' A True result marks the period as closed, which the form treats as archive data that
            ' can't be edited.
            zamkniety = SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy)

            ' The five constructor values are passed unchanged as the filter for the fill.
            Me.Konta_bankoweTableAdapter.FillBy__data_wykonania_dekretu__konto_bankowe__operacja__konto__wszystkie(Me.DataSetDekretowanie.konta_bankowe, data_wykonania_dekretu, konto_bankowe, operacje, konto, wszystkie)

            Funkcje.Message_Clear()

        Catch ex As Exception
            ' The form still opens but cannot be edited; for example, zamkniety False with
            ' problemy True still gives ReadOnly True and no deletes.
            problemy = True

            Funkcje.Message_NotConnected(ex)

        End Try

    End Sub

    Private Sub Ustaw_formularz()
        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If

        ' Editing and deleting are allowed only when the period is open and loading succeeded.
        GridMyDataGridView.ReadOnly = zamkniety Or problemy
        GridMyDataGridView.AllowUserToDeleteRows = Not (zamkniety Or problemy)
    End Sub
#End Region 'ladowanie danych

#Region "obsluga klawiszy"
    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        ' In the unlocked state, DEL and INS follow the same open-period and no-problem rule as
        ' the grid, and ESC is always on. The locked state turns all three off, and all three stay
        ' visible in both states.
        If nStan = Blokada.Odblokowane Then
            DziennikiBindingNavigator.OdblokowaneDEL = (Not zamkniety) And (Not problemy)
            DziennikiBindingNavigator.OdblokowaneINS = (Not zamkniety) And (Not problemy)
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

#End Region 'obsluga klawiszy

#Region "obsluga klawiatury"
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Escape closes the form unless an earlier handler already marked the key handled, and
        ' closing still passes through Form_Closing.
        If Not e.Handled AndAlso e.KeyCode = Keys.Escape Then
            Close()
        End If

    End Sub

    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' AndAlso short-circuits, so the question is asked only when loading succeeded and the
        ' grid reports an error. Any answer other than Yes cancels the close.
        If Not problemy AndAlso GridMyDataGridView.myHasError AndAlso Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbNewLine & "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

#End Region 'obsluga klawiatury

#Region "usuwanie/wstawanie pozycji z form.danymi"

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels, so the row stays in the grid.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDeleteRow As DataRow = e.oDataRow
        Dim oDataRowCopy As DataRow = e.oDataRowCopy

        Try

            ' Update on the single removed DataRow sends only that row's delete to the database.
            Konta_bankoweTableAdapter.Update(oDeleteRow)

        Catch ex As Exception
            ' Cancelling keeps the row, and RowError shows the reason on it in the grid.
            e.Cancel = True
            oDeleteRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbNewLine &
                                  "Prawdopodobne przyczyny:" & vbNewLine &
                                  "- pozycję poprawiono lub usunięto na innym terminalu," & vbNewLine &
                                  "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oRowUpdate As DataRow = e.oDataRow

        Try
            ' Each row is written as soon as the grid raises mySaveRow, not in a batch. On failure
            ' the save is cancelled and the row is marked with the error text.
            Konta_bankoweTableAdapter.Update(oRowUpdate)

        Catch ex As Exception
            e.Cancel = True
            oRowUpdate.RowError = "Nie można zapisać pozycji do bazy danych! " & vbNewLine &
                                  "Prawdopodobne przyczyny:" & vbNewLine &
                                  "- pozycję poprawiono lub usunięto na innym terminalu," & vbNewLine &
                                  "- wystąpił problem z dostępem do bazy danych."
        End Try

    End Sub
#End Region 'usuwanie/wstawanie pozycji z form.danymi

#Region "kontrola bledow"
    Private Sub DekretyRowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating

        Dim oMyDataGridView As DataGridView = sender

        ' Works only on a changed current row. Each cell's error text is cleared, and DBNull in
        ' the text columns becomes an empty string before the row is committed.
        If oMyDataGridView.IsCurrentRowDirty Then
            Dim oRow As DataGridViewRow = oMyDataGridView.CurrentRow

            For Each oCell As DataGridViewCell In oRow.Cells
                oCell.ErrorText = ""
                If oCell.Value IsNot Nothing Then
                    ' Columns are matched by their lower-cased data property name, so the case of
                    ' the column definition does not matter.
                    Dim sColumnPropertyName As String = LCase(oMyDataGridView.Columns.Item(oCell.ColumnIndex).DataPropertyName)
                    Select Case sColumnPropertyName
                        ' The id column is recognised but left as it is.
                        Case "id_konto_bankowe"
                        Case "konto_bankowe"
                            If oCell.Value Is DBNull.Value Then oCell.Value = ""
                        Case "operacja"
                            If oCell.Value Is DBNull.Value Then oCell.Value = ""
                        Case "nazwa_kontrahenta"
                            If oCell.Value Is DBNull.Value Then oCell.Value = ""
                        Case "nazwa_operacji"
                            If oCell.Value Is DBNull.Value Then oCell.Value = ""
                        Case "konto"
                            If oCell.Value Is DBNull.Value Then oCell.Value = ""
                        Case Else
                            ' A column not listed here only produces a message, and its value is
                            ' left unchanged.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & oMyDataGridView.Columns.Item(oCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            ' The row error text follows e.Cancel as it stands when the cell loop ends.
            If e.Cancel Then
                oMyDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                oMyDataGridView.CurrentRow.ErrorText = ""
            End If

        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim oDataGridView As DataGridView = sender
        Dim oDataGridViewCell As DataGridViewCell = oDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)


        ' For the known columns, a warning is shown and the bad value is cancelled so the user
        ' stays in the cell.
        Select Case LCase(oDataGridView.Columns.Item(e.ColumnIndex).DataPropertyName)
            Case "id_konto_bankowe"
            Case "konto_bankowe"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowe konto bankowe !")
                e.Cancel = True
            Case "operacja"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy symbol operacji !")
                e.Cancel = True
            Case "nazwa_kontrahenta"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowa nazwę kontrahenta !")
                e.Cancel = True
            Case "nazwa_operacji"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowa nazwę operacji !")
                e.Cancel = True
            Case "konto"
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowe konto księgowe !")
                e.Cancel = True
            Case Else
                Dim sText As String

                sText = ""
                ' Other columns show the error context, exception type and full exception text in
                ' one message box.
                sText += e.Context.ToString() + Chr(13) + vbLf + Chr(13) + vbLf
                sText += e.Exception.GetType().ToString() + Chr(13) + vbLf + Chr(13) + vbLf
                sText += e.Exception.ToString() + Chr(13) + vbLf + Chr(13) + vbLf
                MessageBox.Show(sText)
                ' Stops the grid from raising the exception again after the message.
                e.ThrowException = False

                e.Cancel = True

        End Select

    End Sub

    Private Sub GridMyDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles GridMyDataGridView.CellValidating

        Try

            ' Runs only for a changed cell in the konto column with non-blank text. Blank input is
            ' accepted without a lookup.
            If GridMyDataGridView.IsCurrentCellDirty Then

                If LCase(GridMyDataGridView.Columns.Item(e.ColumnIndex).DataPropertyName) = "konto" Then
                    If e.FormattedValue.ToString.Trim <> "" Then

                        ' DBNull means the trimmed text is not an account in this balance period,
                        ' so the picker opens instead of rejecting the entry outright.
                        If Stan.oBazaDanych.Podaj_id_konta(id_okres_bilansowy, e.FormattedValue.ToString.Trim) Is DBNull.Value Then

                            oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
                            ' The list is opened in selection mode, with its filter set to the
                            ' trimmed text the user typed.
                            oFormKontaWykaz.Definuj_Filtr(e.FormattedValue.trim)

                            If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                ' The choice can't replace e.FormattedValue here, so it is stored
                                ' and applied in CellValidated.
                                sOstatnioWybraneKonto = oFormKontaWykaz.sWynik

                            Else

                                Stan.oMdiForm.WyswietlKomunikat("Wprowadzono nieprawidłowe konto !")
                                ' Cancelling leaves the focus in the cell with the invalid
                                ' account.
                                e.Cancel = True
                            End If

                        Else
                            ' For a known account, its name is shown as a message when the
                            ' database returns one.
                            Dim oWynik As Object = Stan.oBazaDanych.Podaj_nazwe_konta(id_okres_bilansowy, e.FormattedValue.ToString.Trim)
                            If oWynik IsNot DBNull.Value Then Stan.oMdiForm.WyswietlKomunikat(oWynik)

                        End If
                    End If
                End If

            End If

        Catch ex As Exception
            ' Any failure locks the form and closes it. Because problemy is now True, Form_Closing
            ' does not ask about unsaved rows.
            problemy = True

            Funkcje.MessageBox_Error(ex)
            Close()
        End Try

    End Sub

    Private Sub GridMyDataGridView_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridMyDataGridView.CellValidated
        Dim oDataGridView As DataGridView = sender

        ' Applies the stored choice once, then clears it so later validated cells are not
        ' overwritten.
        If sOstatnioWybraneKonto IsNot Nothing Then
            oDataGridView.CurrentCell.Value = sOstatnioWybraneKonto

            sOstatnioWybraneKonto = Nothing

        End If

    End Sub

#End Region 'kontrola bledow

End Class
