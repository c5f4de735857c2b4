' A Windows Forms editor for rows of the sprawozdania table that match one symbol and pole. It
' writes each row to the database as soon as the grid commits or deletes it. The constructor
' stores the caller's parameters and points the three table adapters at the shared connection.
' Form_Load then fills the lookup tables, loads the filtered rows and sets up the grid and
' navigator. Any loading failure sets problemy, which makes the grid read-only and turns off
' insert and delete, while typ_danych picks the column layout and whether F5 raises Oblicz.
Imports System.Data.SqlClient
Imports System.ComponentModel
Public Class FormSprawozdaniaDefinicja

    ''' <summary>
    ''' Starts True but is always overwritten in the constructor by par_uprawnienia; together with
    ''' problemy it decides whether the grid can be edited.
    ''' </summary>
    Dim edycja As Boolean = True
    Dim id_okres_bilansowy As Integer = 0
    Dim id_okres As Integer = 0
    Dim symbol As String = ""
    Dim pole As String = ""
    Dim tytul As String = ""
    Private komentarz As String = ""
    ''' <summary>
    ''' Set by any failure during loading or setup and never cleared; once True the grid stays
    ''' read-only and Form_Closing skips its unsaved-rows prompt.
    ''' </summary>
    Private problemy As Boolean = False
    Enum TypyDanych
        Definicje = 1
        Placowki = 2
    End Enum
    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    Dim typ_danych As TypyDanych

    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_symbol As String, ByVal par_pole As String, ByVal par_tytul As String, ByVal par_uprawnienia As Boolean, ByVal par_typ_danych As TypyDanych, ByVal par_komentarz As String)

        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres
        symbol = par_symbol
        pole = par_pole
        tytul = par_tytul
        edycja = par_uprawnienia
        typ_danych = par_typ_danych
        komentarz = par_komentarz

        ' All adapters must share the application's connection before Form_Load calls Fill, which
        ' is why this is done here rather than on load.
        SprawozdaniaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_sprawozdania_symboleTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        Fk_znakTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Message_Connecting()

            ' If either lookup fill throws, Laduj_dane and Message_Clear are skipped, the full
            ' exception text is shown and problemy is set.
            Me.Fk_znakTableAdapter.Fill(Me.DataSetSprawozdania.fk_znak)
            Me.Fk_sprawozdania_symboleTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_symbole)

            Laduj_dane()
            Message_Clear()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            problemy = True
            Message_NotConnected()

        End Try

        ' This block runs even after a load failure, so the form still opens, set up in its
        ' read-only state.
        Try

            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)

            GridMyDataGridView.Select()

        Catch ex As Exception
            problemy = True
            MessageBox_Error(ex)
        End Try

    End Sub

    Private Sub Laduj_dane()

        Try
            ' Errors here are caught locally, so Form_Load does not see them and goes on to call
            ' Message_Clear; only problemy records the failure.
            Me.SprawozdaniaTableAdapter.FillBy__symbol__pole(Me.DataSetSprawozdania.sprawozdania, symbol, pole)

        Catch ex As Exception
            problemy = True
            Message_NotConnected()
        End Try

    End Sub

    Private Sub Ustaw_formularz()

        ' New rows typed into the grid inherit the same symbol and pole, so they are saved under
        ' the filter that loaded this view; znak defaults to 1 and opis to an empty string.
        Me.DataSetSprawozdania.sprawozdania.symbolColumn.DefaultValue = symbol
        Me.DataSetSprawozdania.sprawozdania.poleColumn.DefaultValue = pole
        Me.DataSetSprawozdania.sprawozdania.znakColumn.DefaultValue = 1
        Me.DataSetSprawozdania.sprawozdania.opisColumn.DefaultValue = ""

        Naglowek.Napis1.Spring = True
        Naglowek.Napis2.Spring = False
        Naglowek.Napis3.Spring = False
        Naglowek.Napis1.TextAlign = ContentAlignment.MiddleLeft

        ' The Placowki layout stores every row with funkcja TEKST, hides the function and sign
        ' columns, shows opis, and always uses the caller's komentarz as the header.
        If typ_danych = TypyDanych.Placowki Then

            Me.DataSetSprawozdania.sprawozdania.funkcjaColumn.DefaultValue = "TEKST"
            opis_column.Visible = True
            funkcja_column.Visible = False
            znak_column.Visible = False
            parametr_column.HeaderText = "Symbol w koncie księgowym (xx)"
            parametr_column.Width = 220
            Naglowek.Napis1.Text = komentarz

        Else

            ' With no komentarz the header is built from pole, e.g. pole A1 gives "Wprowadź
            ' definicje (A1)".
            If komentarz = "" Then
                Naglowek.Napis1.Text = "Wprowadź definicje (" + pole + ")"
            Else
                Naglowek.Napis1.Text = komentarz
            End If

        End If

        ' Comparison binds tighter than And, so editing, adding and deleting are allowed only when
        ' problemy is False and edycja is True; either condition alone makes the grid read-only.
        GridMyDataGridView.ReadOnly = problemy Or (edycja = False)
        GridMyDataGridView.AllowUserToAddRows = problemy = False And edycja
        GridMyDataGridView.AllowUserToDeleteRows = problemy = False And edycja
        Me.Text = tytul

    End Sub

    ''' <summary>
    ''' Form_Load calls this with Odblokowane; Escape stays usable whenever unlocked, and F5 is
    ''' enabled and shown only for Definicje, matching the F5 handling in the key handler.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        If nStan = KlawiszeBlokada.Odblokowane Then

            DziennikiBindingNavigator.OdblokowaneDEL = (problemy = False And edycja)
            DziennikiBindingNavigator.OdblokowaneINS = (problemy = False And edycja)
            DziennikiBindingNavigator.OdblokowaneESC = True
            DziennikiBindingNavigator.OdblokowaneF5 = (typ_danych = TypyDanych.Definicje)

        Else

            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
            DziennikiBindingNavigator.OdblokowaneF5 = False

        End If

        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
        DziennikiBindingNavigator.WidoczneF5 = (typ_danych = TypyDanych.Definicje)

        DziennikiBindingNavigator.OpisF5 = "Oblicz (F5)"

    End Sub

    ''' <summary>
    ''' Keys already marked handled by another handler are ignored; Escape closes the form, which
    ''' passes through the Form_Closing check.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown

        If e.Handled = False Then

            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Exit Sub
            End If

            If e.KeyCode = Keys.F5 Then
                RaiseEvent Oblicz(Me, New System.EventArgs)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any answer other than Yes cancels the delete and keeps the row.
    ''' </summary>
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        If MessageBox_Pytanie("Skasować bieżącą pozycje?") <> Windows.Forms.DialogResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow

        Dim DataRow As DataRow = e.oDataRow


        Try
            ' Update on the single deleted row sends its delete to the database at once; on
            ' failure the delete is cancelled and the reason is shown as the row's error text.
            Me.SprawozdaniaTableAdapter.Update(DataRow)

        Catch ex As Exception
            e.Cancel = True
            DataRow.RowError = "Nie można skasować pozycji z bazy danych! " + vbCrLf + "Prawdopodobne przyczyny:" + vbCrLf + "- pozycję poprawiono lub usunięto na innym terminalu," + vbCrLf + "- wystąpił problem z dostępem do bazy danych."

        End Try

    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow

        Dim DataRow As DataRow = e.oDataRow
        Try
            ' Each committed row is saved immediately; a failure cancels the save and leaves the
            ' error text on the row, which myHasError later reports when closing.
            Me.SprawozdaniaTableAdapter.Update(DataRow)

        Catch ex As Exception
            e.Cancel = True
            DataRow.RowError = "Nie można zapisać pozycji do bazy danych! " + vbCrLf + "Prawdopodobne przyczyny:" + vbCrLf + "- pozycję poprawiono lub usunięto na innym terminalu." + vbCrLf + "- wystąpił problem z dostępem do bazy danych."

        End Try

    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when loading succeeded and the grid reports rows with errors;
        ' any answer other than Yes keeps the form open.
        If problemy = False Then
            If GridMyDataGridView.myHasError Then
                If MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" + vbCrLf + "Zamknąc formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim dataGridView As DataGridView = DirectCast(sender, DataGridView)
        ' Only a changed current row is normalised, and every cell's old error text is cleared
        ' first.
        If dataGridView.IsCurrentRowDirty Then
            Dim dataGridViewRow As DataGridViewRow = dataGridView.CurrentRow
            Dim dataGridViewCell As DataGridViewCell
            For Each dataGridViewCell In dataGridViewRow.Cells
                dataGridViewCell.ErrorText = ""
                If Not dataGridViewCell.Value Is Nothing Then
                    Select Case LCase(dataGridView.Columns(dataGridViewCell.ColumnIndex).DataPropertyName)
                        Case "id_sprawozdanie"
                        Case "symbol"
                        Case "pole"
                        Case "funkcja"
                        ' For parametr, DBNull becomes an empty string and commas become dots,
                        ' e.g. "1,5" is stored as "1.5"; the empty cases above leave their columns
                        ' untouched.
                        Case "parametr"
                            If dataGridViewCell.Value Is DBNull.Value Then
                                dataGridViewCell.Value = ""
                            End If
                            dataGridViewCell.Value = Replace(CType(dataGridViewCell.Value, String), ",", ".")
                        Case "znak"
                        Case "opis"
                            If dataGridViewCell.Value Is DBNull.Value Then
                                dataGridViewCell.Value = ""
                            End If
                        ' A bound column missing from this list only produces a message naming its
                        ' data property; the row is still accepted.
                        Case Else
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " + dataGridView.Columns(dataGridViewCell.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next dataGridViewCell
            ' The row error text follows whatever e.Cancel holds after the loop.
            If e.Cancel Then
                dataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                dataGridView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim dataGridView As DataGridView = DirectCast(sender, DataGridView)
        Dim cell As DataGridViewCell = dataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Select Case LCase(dataGridView.Columns(e.ColumnIndex).DataPropertyName)
            Case "id_sprawozdanie"
            Case "symbol"
            Case "pole"
            Case "funkcja"
            ' A data error in parametr shows a length message; the other listed columns do nothing
            ' here.
            Case "parametr"
                MessageBox_Error("Maksymalna długość parametru wynosi 100 znaków !")
                Exit Sub
            Case "znak"
            Case "opis"
            ' For unlisted columns the error is shown, the exception is suppressed and the change
            ' is cancelled so the cell keeps its edit.
            Case Else
                MessageBox_Error(e)
                e.ThrowException = False
                e.Cancel = True
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Raised when F5 is pressed in the grid; the calculation itself is left to whoever subscribes.
    ''' </summary>
    Public Event Oblicz(ByVal sender As Object, ByVal e As System.EventArgs)

End Class
