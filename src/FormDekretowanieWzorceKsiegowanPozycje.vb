''' <summary>
''' Shows and edits the position rows of one posting template in a grid, where the columns shown and
''' the default values depend on the place type. The template id and place type are passed to the
''' constructor. On load, the shared SQL helper and three table adapters are pointed at the current
''' connection. Laduj_dane then reads permissions, rows, element lookups and default element ids;
''' Ustaw_formularz applies filters, defaults and column layout; and Ustaw_klawisze sets the
''' navigator buttons. The problemy flag and uprawnienia, both set while loading, decide later
''' whether the grid can be edited. Each row is written to the database alone when the grid raises
''' its save or delete event, and for the Kasowe type the first two rows cannot be changed or
''' deleted.
''' </summary>
Public Class FormDekretowanieWzorceKsiegowanPozycje

    ''' <summary>
    ''' Key passed with the user id to the permission lookup for this form.
    ''' </summary>
    Private sygnatura As String = "SZABLONY"
    ''' <summary>
    ''' Filled in Laduj_dane and read afterwards by Ustaw_formularz and Ustaw_klawisze to allow or
    ''' block editing, adding and deleting.
    ''' </summary>
    Private uprawnienia As Funkcje.Uprawnienia

    ''' <summary>
    ''' Passed to Ustaw_klawisze to choose between enabling the navigator buttons by permission or
    ''' disabling them all.
    ''' </summary>
    Public Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Becomes True when connecting, loading or form setup fails. After that the grid is read-only,
    ''' insert and delete are off, and Form_Closing skips its unsaved-rows question.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Loaded rows and new rows belong to this template; new rows get it through the column default
    ''' set in Ustaw_formularz.
    ''' </summary>
    Private id_wzorzec_ksiegowania As Integer
    ''' <summary>
    ''' Filled from the first loaded template row and shown in the header. It stays Nothing if no
    ''' row was found, and the header then shows only " ()".
    ''' </summary>
    Private symbol_wzorca_ksiegowania As String
    Private nazwa_wzorca_ksiegowania As String

    ''' <summary>
    ''' Compared against Stale.TypMiejsca values. It picks the fill query, the default amount
    ''' lookup, the column layout and the Kasowe row protection.
    ''' </summary>
    Private typ_miejsca As Integer = 0
    ''' <summary>
    ''' The four default element ids stay 0 when their lookup fails. Ustaw_formularz applies only
    ''' values above 0, so 0 leaves that column's default unchanged.
    ''' </summary>
    Private id_element_kwota_default As Integer = 0
    Private id_element_tresc_default As Integer = 0
    Private id_element_uwagi_default As Integer = 0
    Private id_element_warunek_default As Integer = 0
    ''' <summary>
    ''' Only stores the parameters and sets the click styles. Nothing is loaded until the Load
    ''' event.
    ''' </summary>
    Public Sub New(ByVal par_id_wzorzec_ksiegowania As Integer, par_typ_miejsca As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)
        id_wzorzec_ksiegowania = par_id_wzorzec_ksiegowania
        typ_miejsca = par_typ_miejsca
    End Sub
    ''' <summary>
    ''' Two separate Try blocks let the form still be laid out after a connection failure. In that
    ''' case it is shown read-only, because problemy is already True.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()
            ' Every adapter gets the connection before Laduj_dane, since all of its queries run
            ' through these objects.
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            Wzorce_ksiegowan_pozycjeTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            ElementyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Wzorce_ksiegowanTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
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


    ''' <summary>
    ''' Fills the positions only when the user may browse. Place uses its own fill query, while
    ''' Faktury, Kasowe and Srt use Fill. Any other type value loads no rows, but the element and
    ''' template lookups below are still loaded.
    ''' </summary>
    Private Sub Laduj_dane()
        Try
            ' Pobranie uprawnień (przeglądanie, edycja).
            uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))
            If uprawnienia.przegladanie Then
                If typ_miejsca = Stale.TypMiejsca.Faktury Then
                    Wzorce_ksiegowan_pozycjeTableAdapter.Fill(Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje, id_wzorzec_ksiegowania)
                ElseIf typ_miejsca = Stale.TypMiejsca.Place Then
                    Wzorce_ksiegowan_pozycjeTableAdapter.FillBy__typ_miejsca__place(Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje, id_wzorzec_ksiegowania)
                ElseIf typ_miejsca = Stale.TypMiejsca.Kasowe Then
                    Wzorce_ksiegowan_pozycjeTableAdapter.Fill(Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje, id_wzorzec_ksiegowania)
                ElseIf typ_miejsca = Stale.TypMiejsca.Srt Then
                    Wzorce_ksiegowan_pozycjeTableAdapter.Fill(Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje, id_wzorzec_ksiegowania)
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
            ' Loads the elements for this place type. They feed the four filtered binding sources
            ' behind the element columns.
            ElementyTableAdapter.FillBy_symbol__nazwa(Me.DataSetDekretowanie.elementy, typ_miejsca, -1)
            ' Loads the template's own row, which supplies the symbol and name for the header.
            Wzorce_ksiegowanTableAdapter.FillBy_id_wzorzec_ksiegowania(Me.DataSetDekretowanie.wzorce_ksiegowan, id_wzorzec_ksiegowania)
            ' A default amount element is looked up only for Place and Kasowe. For the other types
            ' it stays 0, so new rows get no amount default. Each lookup has its own empty Catch,
            ' so one failure leaves only that field at 0.
            If typ_miejsca = Stale.TypMiejsca.Place Then
                Try
                    id_element_kwota_default = CInt(ElementyTableAdapter.ScalarQuery_wartosc_id_element(typ_miejsca, Stale.TypElementu.Kwota, "Kwota"))
                Catch ex As Exception

                End Try
            End If
            If typ_miejsca = Stale.TypMiejsca.Kasowe Then
                Try
                    id_element_kwota_default = CInt(ElementyTableAdapter.ScalarQuery_wartosc_id_element(typ_miejsca, Stale.TypElementu.Kwota, "Kwota"))
                Catch ex As Exception

                End Try
            End If
            Try
                id_element_tresc_default = CInt(ElementyTableAdapter.ScalarQuery_domyslna_wartosc(typ_miejsca, Stale.TypElementu.Tresc))
            Catch ex As Exception

            End Try
            Try
                id_element_uwagi_default = CInt(ElementyTableAdapter.ScalarQuery_domyslna_wartosc(typ_miejsca, Stale.TypElementu.Uwagi))
            Catch ex As Exception

            End Try
            Try
                id_element_warunek_default = CInt(ElementyTableAdapter.ScalarQuery_domyslna_wartosc(typ_miejsca, Stale.TypElementu.Warunek))
            Catch ex As Exception

            End Try
            ' Rows(0) throws when the template was not found. The empty Catch then leaves both
            ' header strings unset.
            Try
                symbol_wzorca_ksiegowania = DirectCast(Me.DataSetDekretowanie.wzorce_ksiegowan.Rows(0), DataSetDekretowanie.wzorce_ksiegowanRow).symbol_wzorca_ksiegowania
                nazwa_wzorca_ksiegowania = DirectCast(Me.DataSetDekretowanie.wzorce_ksiegowan.Rows(0), DataSetDekretowanie.wzorce_ksiegowanRow).nazwa_wzorca_ksiegowania
            Catch
            End Try
        Catch
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

    End Sub

    ''' <summary>
    ''' Must run after Laduj_dane, since it uses the default ids, the header strings, problemy and
    ''' uprawnienia set there.
    ''' </summary>
    Private Sub Ustaw_formularz()
        ' Str puts a leading space before non-negative numbers, and Trim removes it. For example,
        ' Str(2) gives " 2", so the filter becomes "typ_elementu=2". Each binding source then
        ' lists only elements of one kind.
        Me.ElementyBindingSource_kwota.Filter = "typ_elementu=" + Str(Stale.TypElementu.Kwota).Trim
        Me.ElementyBindingSource_tresc.Filter = "typ_elementu=" + Str(Stale.TypElementu.Tresc).Trim
        Me.ElementyBindingSource_uwagi.Filter = "typ_elementu=" + Str(Stale.TypElementu.Uwagi).Trim
        Me.ElementyBindingSource_warunek.Filter = "typ_elementu=" + Str(Stale.TypElementu.Warunek).Trim
        ' New rows added in the grid take this template id, so they are saved under the template
        ' being edited.
        Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje.id_wzorzec_ksiegowaniaColumn.DefaultValue = id_wzorzec_ksiegowania
        ' Only positive ids are applied, so a failed lookup (left at 0) does not force an invalid
        ' default on new rows.
        If (id_element_tresc_default > 0) Then
            Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje.id_element_trescColumn.DefaultValue = id_element_tresc_default
        End If
        If (id_element_uwagi_default > 0) Then
            Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje.id_element_uwagiColumn.DefaultValue = id_element_uwagi_default
        End If
        If (id_element_warunek_default > 0) Then
            Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje.id_element_warunekColumn.DefaultValue = id_element_warunek_default
        End If
        If (id_element_kwota_default > 0) Then
            Me.DataSetDekretowanie.wzorce_ksiegowan_pozycje.id_element_kwotaColumn.DefaultValue = id_element_kwota_default
        End If
        ' Layout per place type. Faktury and Srt show the condition column, with Srt renaming it.
        ' Place shows the four organisational columns. Kasowe hides all of these and also the text
        ' and remarks columns.
        If typ_miejsca = Stale.TypMiejsca.Faktury Then
            Me.id_element_tresc_column.HeaderText = "Numer faktury"
            Me.id_element_warunek_column.Visible = True
            Me.zaklad_column.Visible = False
            Me.wydzial_column.Visible = False
            Me.dzial_column.Visible = False
            Me.skladnik_column.Visible = False
        ElseIf typ_miejsca = Stale.TypMiejsca.Place Then
            Me.id_element_tresc_column.HeaderText = "Treść"
            Me.id_element_warunek_column.Visible = False
            Me.zaklad_column.Visible = True
            Me.wydzial_column.Visible = True
            Me.dzial_column.Visible = True
            Me.skladnik_column.Visible = True
        ElseIf typ_miejsca = Stale.TypMiejsca.Kasowe Then
            Me.id_element_warunek_column.Visible = False
            Me.id_element_tresc_column.Visible = False
            Me.id_element_uwagi_column.Visible = False
            Me.zaklad_column.Visible = False
            Me.wydzial_column.Visible = False
            Me.dzial_column.Visible = False
            Me.skladnik_column.Visible = False
        ElseIf typ_miejsca = Stale.TypMiejsca.Srt Then
            Me.id_element_tresc_column.HeaderText = "Numer dokumentu"
            Me.id_element_warunek_column.Visible = True
            Me.id_element_warunek_column.HeaderText = "Kod dokumentu"
            Me.zaklad_column.Visible = False
            Me.wydzial_column.Visible = False
            Me.dzial_column.Visible = False
            Me.skladnik_column.Visible = False
        End If
        ' The grid becomes read-only if loading failed or the user lacks edit permission. Adding
        ' and deleting rows follow the same condition.
        Me.GridMyDataGridView.ReadOnly = problemy Or Not uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToAddRows = Not problemy And uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToDeleteRows = Not problemy And uprawnienia.edycja
        ' The header shows the template as symbol followed by name in brackets.
        Me.Naglowek.Napis1.Text = symbol_wzorca_ksiegowania + " (" + nazwa_wzorca_ksiegowania + ")"
        Me.Naglowek.Napis1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Naglowek.Napis1.ForeColor = System.Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' When unlocked, DEL and INS are enabled only with edit permission and no problems, and ESC is
    ''' always enabled. When locked, all three are disabled. All three buttons stay visible in both
    ''' states.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        If (nStan = KlawiszeBlokada.Odblokowane) Then
            Me.GridBindingNavigator.OdblokowaneDEL = (Not problemy And uprawnienia.edycja)
            Me.GridBindingNavigator.OdblokowaneINS = (Not problemy And uprawnienia.edycja)
            Me.GridBindingNavigator.OdblokowaneESC = True
        Else
            Me.GridBindingNavigator.OdblokowaneDEL = False
            Me.GridBindingNavigator.OdblokowaneINS = False
            Me.GridBindingNavigator.OdblokowaneESC = False
        End If
        Me.GridBindingNavigator.WidoczneDEL = True
        Me.GridBindingNavigator.WidoczneINS = True
        Me.GridBindingNavigator.WidoczneESC = True
    End Sub


    ''' <summary>
    ''' Escape closes the form unless another handler has already handled the key. Closing still
    ''' passes through Form_Closing.
    ''' </summary>
    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridMyDataGridView.KeyDown
        If Not e.Handled AndAlso e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Runs before a deletion. For Kasowe, the first two grid rows are refused outright. Any other
    ''' row is deleted only if the user answers Yes, and setting e.Cancel stops the deletion.
    ''' </summary>
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        Dim oDataGridView As DataGridView
        oDataGridView = DirectCast(sender, DataGridView)
        If typ_miejsca = Stale.TypMiejsca.Kasowe And (oDataGridView.Rows.Item(0) Is oDataGridView.CurrentRow Or oDataGridView.Rows.Item(1) Is oDataGridView.CurrentRow) Then
            Funkcje.MessageBox_Ostrzezenie("Nie można skasować tej pozycji!")
            e.Cancel = True
        Else
            Dim oDataRow As DataRow = e.oDataRow
            If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the deletion to the database at once through Update on this single row. On failure
    ''' the deletion is cancelled, and the row gets an error text listing the likely causes.
    ''' </summary>
    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Dim oDataRowCopy As DataRow = e.oDataRowCopy
        Try
            Me.Wzorce_ksiegowan_pozycjeTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " + vbCrLf + "Prawdopodobne przyczyny:" + vbCrLf + "- pozycję poprawiono lub usunięto na innym terminalu," + vbCrLf + "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Saves one row at once through Update. A failure cancels the save and leaves the error text
    ''' on the row. The text names a duplicate place and operation symbol as one likely cause.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            Me.Wzorce_ksiegowan_pozycjeTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " + vbCrLf + "Prawdopodobne przyczyny:" + vbCrLf + "- powtórzony jest symbol miejsca i symbol operacji," + vbCrLf + "- pozycję poprawiono lub usunięto na innym terminalu." + vbCrLf + "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when loading went well and the grid reports rows with errors. Any
    ''' other answer than Yes keeps the form open. Exceptions are swallowed so they cannot block
    ''' closing.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Not problemy AndAlso CBool(GridMyDataGridView.myHasError) AndAlso (Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" + vbCrLf + "Zamknąc formularz bez zapisu danych?") <> DialogResult.Yes) Then
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checks only rows the user has changed. For Kasowe, edits to the first two rows are rejected
    ''' before any cell check. Each cell's old error is cleared first, and any failed check cancels
    ''' leaving the row.
    ''' </summary>
    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating
        Dim oDataGridView As DataGridView
        oDataGridView = DirectCast(sender, DataGridView)

        If oDataGridView.IsCurrentRowDirty Then
            Dim oDataGridViewRow As DataGridViewRow = oDataGridView.CurrentRow
            If typ_miejsca = Stale.TypMiejsca.Kasowe And (oDataGridView.Rows.Item(0) Is oDataGridView.CurrentRow Or oDataGridView.Rows.Item(1) Is oDataGridView.CurrentRow) Then
                e.Cancel = True
                oDataGridView.CurrentRow.ErrorText = "Nie mozna modyfikować tej pozycji !"
                Exit Sub
            End If

            Dim oDataGridViewCell As DataGridViewCell
            ' Cells whose Value is Nothing are skipped entirely. Only DBNull counts as missing in
            ' the checks below.
            For Each oDataGridViewCell In oDataGridViewRow.Cells

                oDataGridViewCell.ErrorText = ""
                If Not oDataGridViewCell.Value Is Nothing Then

                    ' LCase makes the match on the bound column name case-insensitive.
                    Select Case LCase(oDataGridView.Columns.Item(oDataGridViewCell.ColumnIndex).DataPropertyName)

                        ' The key and template columns are accepted without checks, since they
                        ' come from the database or from the column default.
                        Case "id_wzorzec_ksiegowania_pozycja"

                        Case "id_wzorzec_ksiegowania"

                        ' A side is required. The message lists the four allowed codes.
                        Case "strona"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak określenia strony księgowania !" +
                                                              vbCrLf + " 1 - WN" +
                                                              vbCrLf + " 2 - MA" +
                                                              vbCrLf + " 3 - storno WN" +
                                                              vbCrLf + " 4 - storno MA"
                            End If

                        ' DBNull is turned into an empty string first, so a null account and a
                        ' blank account are both rejected by the next check.
                        Case "konto"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If
                            If oDataGridViewCell.Value = "" Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak symbolu konta !"
                            End If

                        ' Amount, text, remarks and condition elements are each required when
                        ' their cell holds DBNull. Kasowe hides some of these columns, and their
                        ' values then come from the column defaults.
                        Case "id_element_kwota"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak definicji pola kwota !"
                            End If

                        Case "id_element_tresc"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak definicji pola numeru faktury !"
                            End If

                        Case "id_element_uwagi"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak definicji pola uwagi !"
                            End If

                        Case "id_element_warunek"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                e.Cancel = True
                                oDataGridViewCell.ErrorText = "Brak definicji pola warunek !"
                            End If

                        ' The four organisational columns are optional. DBNull is replaced by an
                        ' empty string, so the row is saved with blanks instead of nulls.
                        Case "zaklad"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        Case "wydzial"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        Case "dzial"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        Case "skladnik"
                            If oDataGridViewCell.Value Is System.DBNull.Value Then
                                oDataGridViewCell.Value = ""
                            End If

                        ' Any other bound column is not validated. Its name is only reported
                        ' through the main MDI form.
                        Case Else
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " + oDataGridView.Columns.Item(oDataGridViewCell.ColumnIndex).DataPropertyName)

                    End Select

                End If
            Next
            ' The row-level error marks the whole row whenever any cell check failed.
            If e.Cancel Then
                oDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                'Ustawienie pustego tekstu w właściwości ErrorText wiersza powoduje usunięcie 
                'ikony komunikatu narzędziowego, jeśli wiersz zawierał wcześniej wiersz błędu.
                oDataGridView.CurrentRow.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces the grid's own data-error handling with a single message. Setting e.Cancel keeps
    ''' the wrong value from being committed.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Funkcje.MessageBox_Error("Wprowadzono nieprawidłowe dane !")
        e.Cancel = True
    End Sub

End Class
