Imports System.Data.SqlClient
Imports VelveZo.Stan

Public Class FormKonfiguracja

    ''' <summary>
    ''' Form signature sent with the user ID to fk_uprawnienia_do_formularza to look up this form's
    ''' permissions.
    ''' </summary>
    Private sygnatura As String = "KONFIGURACJA"
    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set when loading or form setup throws; it makes the grid read-only and skips the save prompt
    ''' on closing.
    ''' </summary>
    Private problemy As Boolean = False

    Private opcja As Opcje

    Public Enum Opcje
        DaneFirmy = 1
        DaneKonfiguracyjne = 2
    End Enum

    ''' <summary>
    ''' par_opcja picks which subset of the konfiguracja table Load fills and which title
    ''' Ustaw_formularz sets; any other value fills nothing and leaves the title unchanged.
    ''' </summary>
    Public Sub New(ByVal par_opcja As Opcje)
        ' This call is required by the designer.
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        opcja = par_opcja

        ' Both the shared SQL helper and the table adapter get their connection here, before Load
        ' runs the permission query and the Fill.
        Funkcje.SQL.Connection = oBazaDanych.ConnectionObject()
        KonfiguracjaTableAdapter.Connection = oBazaDanych.ConnectionObject()

    End Sub

    Private Sub FormKonfiguracja_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Funkcje.Message_Connecting()
            ' If the permission lookup or a fill throws, Message_Clear is skipped and
            ' Message_NotConnected is shown instead.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(oBazaDanych.UserID, sygnatura)))
            ' Without browse rights the table stays empty, but the form still opens.
            If uprawnienia.przegladanie Then
                If opcja = Opcje.DaneFirmy Then
                    KonfiguracjaTableAdapter.FillBy__firma(DataSetNarzedzia.konfiguracja)
                ElseIf opcja = Opcje.DaneKonfiguracyjne Then
                    KonfiguracjaTableAdapter.FillBy__konfiguracja(DataSetNarzedzia.konfiguracja)
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try
            ' Runs in its own Try, so the grid and title are still set after a failed load.
            Ustaw_formularz()
        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    Private Sub Ustaw_formularz()

        ' The grid is read-only when anything failed or edit rights are missing; for example,
        ' problemy False and edycja False gives True.
        KonfiguracjaDataGridView.ReadOnly = problemy Or (Not uprawnienia.edycja)
        ' Mono: the rows Fill binds do not size the description column (AllCells) as on .NET.
        KonfiguracjaDataGridView.AutoResizeColumn(OpisDataGridViewTextBoxColumn.Index)

        If opcja = Opcje.DaneFirmy Then
            Text = "Dane firmy"
        ElseIf opcja = Opcje.DaneKonfiguracyjne Then
            Text = "Konfiguracja"
        End If

    End Sub

    Private Sub FormKonfiguracja_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not problemy Then
            ' Mono's closing does not end the grid's edit (.NET's validates the active control
            ' first) and its Validate() does nothing: the cell still in edit is committed here.
            KonfiguracjaDataGridView.EndEdit()
            KonfiguracjaBindingSource.EndEdit()
            ' GetChanges returns Nothing when no row was added, changed or deleted, so the user is
            ' asked only when there is something to save.
            If DataSetNarzedzia.konfiguracja.GetChanges() IsNot Nothing Then
                If Funkcje.MessageBox_Pytanie("Zapisać zmiany ?") = DialogResult.Yes Then
                    Try
                        Validate()
                        KonfiguracjaBindingSource.EndEdit()
                        ' If Update throws, the error is shown and the form still closes, because
                        ' e.Cancel is never set.
                        KonfiguracjaTableAdapter.Update(DataSetNarzedzia.konfiguracja)
                    Catch ex As Exception
                        Funkcje.MessageBox_Error("Wystąpił problem z zapisem danych!", ex)
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bad input in the wartosc column is replaced by an empty string; for any other column the
    ''' error is reported and the edit is cancelled instead of throwing.
    ''' </summary>
    Private Sub KonfiguracjaDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles KonfiguracjaDataGridView.DataError
        With CType(sender, DataGridView)
            Dim cell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)
            Select Case LCase(.Columns(e.ColumnIndex).DataPropertyName)
                Case "wartosc"
                    cell.Value = ""
                Case Else
                    Funkcje.MessageBox_Error(e)
                    e.ThrowException = False
                    e.Cancel = True
            End Select
        End With
    End Sub
End Class
