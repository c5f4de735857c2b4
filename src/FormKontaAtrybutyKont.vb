' A Windows form for viewing and editing the attributes of one account within one balance period.
' The constructor stores the period and account ids and attaches the shared SQL helper and both
' table adapters to the application's connection. Load then reads the period state and the user's
' permissions, fills the attribute kinds and the account's attributes, and derives the grid and
' navigator settings from three flags: closed period, load failure and permissions. Grid save and
' delete events push one row at a time through the attribute adapter, and a failure becomes a row
' error that cancels the operation.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.ComponentModel
Imports SigmaReports.ReportViewerForm
Imports System.Windows.Forms.DataGridView

Public Class FormKontaAtrybutyKont
    Public Enum Blokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

#Region "Zmienne Globalne"
    ''' <summary>
    ''' Form signature passed with the user id to the permission query in Laduj_dane.
    ''' </summary>
    Private sygnatura As String = "ARYBUTY_KONT"
    Private uprawnienia As Funkcje.Uprawnienia
    Private id_okres_bilansowy As Integer = 0
    Private id_konto As Integer = 0
    ''' <summary>
    ''' Set only when loading throws; it then disables editing, adding and deleting, and turns off
    ''' the unsaved-rows prompt on closing.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Starts True, so if loading fails before the period state is read, the form is treated as a
    ''' closed period.
    ''' </summary>
    Private zamkniety As Boolean = True
#End Region

#Region "Konstruktor"
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_konto As Integer)
        ' ta wywolanie jest wymagane dla projektanta.
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        ' Dodaj funkcje inicjalizujace po wywolaniu funkcji InitializeComponent().
        id_okres_bilansowy = par_id_okres_bilansowy
        id_konto = par_id_konto
        '
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
        Rodzaje_atrybutowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Atrybuty_kontTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    End Sub
#End Region

#Region "Obsluga Formularza"
    Private Sub FormDziennikiWykaz_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Order matters: Ustaw_formularz and Ustaw_klawisze read zamkniety, problemy and
        ' uprawnienia, which are only set here.
        Laduj_dane()
        Ustaw_formularz()
        Ustaw_klawisze(Blokada.Odblokowane)
        GridMyDataGridView.Select()
    End Sub

    Private Sub Laduj_dane()
        Try
            ' pobranie danych
            Funkcje.Message_Connecting()
            zamkniety = CBool(Funkcje.SQL.fk_wspolne_stan_okresu_bilansowego(id_okres_bilansowy))
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))
            ' Without viewing rights no rows are loaded, but the edit, add and delete flags still
            ' come from the decoded permissions.
            If uprawnienia.przegladanie Then
                ' dane atrybutow konta
                Rodzaje_atrybutowTableAdapter.FillBy_id_okres_bilansowy(DataSetKonta.rodzaje_atrybutow, id_okres_bilansowy)
                ' Attribute kinds are loaded for the whole period, while attribute rows are loaded
                ' only for this account.
                Atrybuty_kontTableAdapter.FillBy_id_konto(DataSetKonta.atrybuty_kont, id_konto)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()
        ' ustawia domyslne konto dla nowych atrybutow
        ' dla zamknietego okresu blokuje edycje, dodawanie i usuwanie pozycji
        DataSetKonta.atrybuty_kont.id_kontoColumn.DefaultValue = id_konto

        If zamkniety Then
            Naglowek.Napis3.Text = "ARCHIWUM"
        Else
            Naglowek.Napis3.Text = ""
        End If
        '
        GridMyDataGridView.ReadOnly = (zamkniety Or problemy Or (Not uprawnienia.edycja))
        GridMyDataGridView.AllowUserToAddRows = (Not zamkniety And Not problemy And uprawnienia.dodawanie)
        GridMyDataGridView.AllowUserToDeleteRows = (Not zamkniety And Not problemy And uprawnienia.usuwanie)
    End Sub

    Private Sub Ustaw_klawisze(ByVal nStan As Blokada)
        If nStan = Blokada.Odblokowane Then
            ' Uses the same conditions as the grid's delete and add flags, so the navigator
            ' buttons match what the grid allows.
            DziennikiBindingNavigator.OdblokowaneDEL = (Not zamkniety And Not problemy And uprawnienia.usuwanie)
            DziennikiBindingNavigator.OdblokowaneINS = (Not zamkniety And Not problemy And uprawnienia.dodawanie)
            DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
        End If
        '
        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If (Not e.Handled) Then
            ' Escape closes the form, which still passes through the unsaved-rows check in
            ' Form_Closing.
            If (e.KeyCode = Keys.Escape) Then
                Close()
            End If
        End If
    End Sub

    Private Sub Form_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Form_Closing
        'zapobiega zamknieciu formularza w przypadku gdy pozycje
        'nie zostaly zapisane w bazie danych
        ' - standardowe stosowana seria pytan/odpowiedzi TAK/NIE 
        '   skutkujaca anulowaniem zmian
        If Not problemy Then
            If (GridMyDataGridView.myHasError) Then
                If (Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & (Chr(13) & Chr(10)) &
                                       "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes) Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes cancels the deletion.
        If (Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?")) <> DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Dim CopyRow As DataRow = e.oDataRowCopy

        Try
            ' Sends the row's pending change to the database; on failure the grid operation is
            ' cancelled and the reason is stored on the row.
            Atrybuty_kontTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbCrLf &
                "Prawdopodobne przyczyny:" & vbCrLf &
                "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            ' A failed update cancels the save and leaves the row with an error, so myHasError can
            ' block closing.
            Atrybuty_kontTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbCrLf &
                "Prawdopodobne przyczyny:" & vbCrLf &
                "- powtórzony symbol atrybutu," & vbCrLf &
                "- pozycję poprawiono lub usunięto na innym terminalu," & vbCrLf &
                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub DekretyRowValidatingHandler(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim CurrentGrid As DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim CurrentRow As DataGridViewRow
        Dim CurrentCell As DataGridViewCell
        '
        If (CurrentGrid.IsCurrentRowDirty) Then
            CurrentRow = CurrentGrid.CurrentRow
            For Each CurrentCell In CurrentRow.Cells
                CurrentCell.ErrorText = ""
                ' Cells whose value is Nothing are skipped, including those in unlisted columns.
                If (CurrentCell.Value IsNot Nothing) Then
                    Select Case LCase(CurrentGrid.Columns(CurrentCell.ColumnIndex).DataPropertyName)
                        Case "id_atrybut_konta" 'bigint
                        Case "id_rodzaj_atrybutu" 'bigint
                            ' A missing attribute kind cancels leaving the row, but the loop
                            ' continues so every cell gets its error text.
                            If CurrentCell.Value Is DBNull.Value Then
                                e.Cancel = True
                                CurrentCell.ErrorText = "Brak atrybutu konta !"
                            End If
                        Case "id_konto" 'bigint
                        Case "atrybut_konta" 'nvarchar
                            ' A null text becomes an empty string before trimming, so the
                            ' conversion to String does not fail; for example "  VAT " is stored
                            ' as "VAT".
                            If (CurrentCell.Value Is DBNull.Value) Then
                                CurrentCell.Value = ""
                            End If
                            CurrentCell.Value = LTrim(RTrim(CType(CurrentCell.Value, String)))
                        Case Else
                            ' Any other bound column with a value reports that it is not handled.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & _
                            CurrentGrid.Columns(CurrentCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next CurrentCell
            ' Sets a row-level summary alongside the cell errors.
            If e.Cancel = True Then
                CurrentGrid.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                CurrentGrid.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim CurrentGrid As DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim CurrentCell As DataGridViewCell = CurrentGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        '
        Select Case LCase(CurrentGrid.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_atrybut_konta" 'bigint
            Case "id_rodzaj_atrybutu" 'bigint
            Case "id_konto" 'bigint
            Case "atrybut_konta"  'nvarchar
                Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono nieprawidłowy atrybut !")
                e.Cancel = True
            Case Else
                ' For other columns the context, exception type and full exception are shown, and
                ' the exception is not rethrown.
                Dim msg As String = ""
                msg &= e.Context.ToString & Chr(13) & vbLf & Chr(13) & vbLf
                msg &= e.Exception.GetType.ToString & Chr(13) & vbLf & Chr(13) & vbLf
                msg &= e.Exception.ToString & Chr(13) & vbLf & Chr(13) & vbLf
                MessageBox.Show(msg)
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub
#End Region

End Class
