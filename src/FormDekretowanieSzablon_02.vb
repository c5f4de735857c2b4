' Builds and posts a cash accounting document from a posting template chosen by place and
' operation, in two stages. The constructor attaches every table adapter to the shared database
' connection, and Form_Load fills the lookup lists and restores the last place and operation.
' Those two selection handlers load the template lines into DataGridViewDekret.
' MyButtonDalej_Click reads the template to choose the journal, to show or hide the cost-account,
' interest and currency fields, and to limit the date to the period's month. After the data panel
' opens, the user picks a counterparty and enters up to ten invoice rows, and
' MyButtonKsieguj_Click saves them in one adapter call. The problemy flag, set on any caught
' database error, disables editing and skips later loads; the ostatnio_* fields carry a settlement
' pick from CellValidating to CellValidated.
Imports VelveZo.Funkcje
Imports VelveZo.Stan
Imports System.Data.SqlClient
Imports System.Data

Public Class FormDekretowanieSzablon_02

    ''' <summary>
    ''' Place type passed to the places query in Form_Load, so only places of this type appear in
    ''' MyComboBoxMiejsce.
    ''' </summary>
    Private typ_miejsca As Integer = Stale.TypMiejsca.Kasowe

    ''' <summary>
    ''' Balance period from the constructor; it scopes the journals, the periods, the template lines
    ''' and every account lookup on this form.
    ''' </summary>
    Private id_okres_bilansowy As Integer = 0
    ''' <summary>
    ''' Month period from the constructor: it is preselected in MyComboBoxOkres, it sets the allowed
    ''' date range in MyButtonDalej_Click and it is passed to the save call.
    ''' </summary>
    Private id_okres As Integer = 0
    ''' <summary>
    ''' Set to True in MyButtonDalej_Click when a template line's amount element is "Odsetki" or
    ''' "Odsetki w walucie"; it turns on the interest recalculation in CellValidated. No shown code
    ''' sets it back to False.
    ''' </summary>
    Private licz_odsetki As Boolean = False

    ''' <summary>
    ''' Current place and operation, kept in step with the two combo boxes by their handlers and
    ''' stored in the form settings after a successful save.
    ''' </summary>
    Private id_miejsce As Integer = 0
    Private id_operacja As Integer = 0
    ''' <summary>
    ''' Shared account list dialog, reused by both account Validating handlers; they switch it to
    ''' selection mode and set its filter before each ShowDialog.
    ''' </summary>
    Private oFormKontaWykaz As FormKontaWykaz = Nothing

    ''' <summary>
    ''' Account ids resolved by the Validating handlers. A value of 0 means no single matching
    ''' account was found, and MyButtonKsieguj_Click refuses to save while it applies.
    ''' </summary>
    Private id_konto_kontrahent As Integer = 0
    Private id_konto_kosztow As Integer = 0
    ''' <summary>
    ''' Document side taken from the operation text: 1 when it starts with "KP", 2 when it starts
    ''' with "KW", otherwise 0. It is passed to the settlement picker.
    ''' </summary>
    Private strona As Integer = 0

    ''' <summary>
    ''' These fields have no declared type, so they are Object. CellValidating fills them from the
    ''' settlement picker and CellValidated copies them into the row. Only ostatnio_wybrana_tresc
    ''' being non-Nothing signals that a pick is waiting.
    ''' </summary>
    Private ostatnio_wybrana_tresc = Nothing
    ''' <summary>
    ''' Starts as an empty string, but both handlers reset it to 0 after use.
    ''' </summary>
    Private ostatnio_wybrana_kwota = ""
    Private ostatnio_wybrany_termin = Nothing
    Private ostatnio_wybrane_odsetki = Nothing
    Private ostatnio_wybrana_oprocentowanie = Nothing
    Private ostatnio_wybrana_dni = Nothing
    Private ostatnio_wybrana_id_dekret_rozliczenia = Nothing

    ''' <summary>
    ''' Id returned by the save call; it stays 0 until a save succeeds. FormClosing and
    ''' MyButtonKsiegujIDrukuj_Click branch on whether it is still 0.
    ''' </summary>
    Public id_dokument As Integer = 0
    ''' <summary>
    ''' Set by the post-and-print button and cleared again when no document was saved.
    ''' </summary>
    Public drukuj As Boolean = False

    ''' <summary>
    ''' Column totals rebuilt from scratch by Wyswietl_sumy each time it runs and shown in the
    ''' column headers.
    ''' </summary>
    Private Suma_dokumentu As Decimal = 0
    Private Suma_odsetek As Decimal = 0

    ''' <summary>
    ''' Becomes True when a database step throws. It then blocks the place and operation loads, the
    ''' grid's add, delete and edit permissions (when Ustaw_formularz runs again) and the DEL/INS
    ''' keys, and it lets the form close without a prompt or a settings save.
    ''' </summary>
    Private problemy As Boolean = False

    ''' <summary>
    ''' Lock state passed to Ustaw_klawisze.
    ''' </summary>
    Private Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Takes the balance period, the month period and the account list dialog to reuse. It wires
    ''' every adapter, restores only the window state, and starts with the data panel hidden.
    ''' </summary>
    Public Sub New(ByVal par_id_okres_bilansowy As Integer, ByVal par_id_okres As Integer, ByVal par_FormKontaWykaz As FormKontaWykaz)

        MyBase.new()

        ' This call is required by the designer.

        InitializeComponent()

        ' Enables the standard click and double-click events on the form.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        id_okres_bilansowy = par_id_okres_bilansowy
        id_okres = par_id_okres

        oFormKontaWykaz = par_FormKontaWykaz

        ' Every adapter is given the same connection object from oBazaDanych, so all queries on
        ' this form run through one connection.
        SQL.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_okresyTableAdapter.Connection = oBazaDanych.ConnectionObject
        MiejscaTableAdapter.Connection = oBazaDanych.ConnectionObject
        OperacjeTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_dziennikiTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_kontaTableAdapter.Connection = oBazaDanych.ConnectionObject
        Fk_wspolne_walutyTableAdapter.Connection = oBazaDanych.ConnectionObject
        DekretyTableAdapter.Connection = oBazaDanych.ConnectionObject

        ' Only the window state is used here; Form_Load reads the settings again for the remaining
        ' values. The new instance starts with the defaults declared in Ustawienie_formularza.
        Dim ostatnie_ustawienia As New Ustawienie_formularza
        ostatnie_ustawienia = oUstawienia.Odczytaj(Me.Name, ostatnie_ustawienia)
        Me.WindowState = ostatnie_ustawienia.pFormWindowState

        ' Hides the data panel until MyButtonDalej_Click has read the template.
        Ustaw_formularz(False)

    End Sub

    ''' <summary>
    ''' Fills the lookup tables, restores the last choices and recalculates the headers. The calls
    ''' after the Try still run after a failure, so the form opens even when the database is
    ''' unreachable.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Message_Connecting()

            Fk_wspolne_walutyTableAdapter.FillBy__plus_wszystkie(Me.DataSetWspolne.fk_wspolne_waluty)

            ' The periods of this balance period feed MyComboBoxOkres and the FindByid_okres
            ' lookup in MyButtonDalej_Click.
            Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__nie_zamkniete(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
            ' Only journals of the Dokumenty type are loaded; MyButtonDalej_Click matches the
            ' template's journal name against these rows.
            Fk_wspolne_dziennikiTableAdapter.FillBy__id_okres_bilansowy__typ_dziennika(Me.DataSetWspolne.fk_wspolne_dzienniki, id_okres_bilansowy, Stale.TypDziennika.Dokumenty)

            MiejscaTableAdapter.FillBy_symbol__nazwa__null_id_baza(Me.DataSetDekretowanie.miejsca, typ_miejsca)

            ' id_miejsce is still 0 at this point, so the saved place is applied a few lines
            ' further down.
            MyComboBoxMiejsce.SelectedValue = id_miejsce
            MyComboBoxOkres.SelectedValue = id_okres

            Dim ostatnie_ustawienia As New Ustawienie_formularza
            ostatnie_ustawienia = oUstawienia.Odczytaj(Me.Name, ostatnie_ustawienia)

            MyDataTimePickerData1.Value = ostatnie_ustawienia.data1
            MyComboBoxWaluta.SelectedValue = ostatnie_ustawienia.id_waluta
            MyDecimalBoxKurs.myValue = ostatnie_ustawienia.kurs

            ' Hidden until MyButtonDalej_Click finds an interest element in the template.
            MyDataGridViewDekrety.Columns("odsetki_column2").Visible = False

            ' With no saved place and exactly one place in the list, that place is chosen and no
            ' operation is restored. With two or more places, nothing is preselected.
            If ostatnie_ustawienia.id_miejsce = 0 Then
                If Me.DataSetDekretowanie.miejsca.Count = 1 Then
                    Dim rowMiejsca As DataSetDekretowanie.miejscaRow = Me.DataSetDekretowanie.miejsca.Item(0)
                    ostatnie_ustawienia.id_miejsce = rowMiejsca.id_miejsce
                    ostatnie_ustawienia.id_operacja = 0
                End If
            End If

            If ostatnie_ustawienia.id_miejsce <> 0 Then

                MyComboBoxMiejsce.SelectedValue = ostatnie_ustawienia.id_miejsce
                ' Called directly so the operations always load, even when setting SelectedValue
                ' raised no event. When the event did fire, the load runs twice with the same
                ' result.
                MyComboBoxMiejsce_SelectedIndexChanged(MyComboBoxMiejsce, New System.EventArgs) 'Tu jest załadowanie operacji!

                ' The operation can be restored only after the call above has filled the
                ' operations list that the combo box selects from.
                If ostatnie_ustawienia.id_operacja <> 0 Then
                    MyComboBoxOperacja.SelectedValue = ostatnie_ustawienia.id_operacja
                    MyComboBoxOperacja_SelectedIndexChanged(MyComboBoxOperacja, New System.EventArgs) 'Tu jest załadowanie dekretów !
                End If

            End If

            Funkcje.Message_Clear()

        Catch ex As System.Exception

            ' Marks the form as faulty; the handlers that check this flag stop touching the
            ' database.
            problemy = True

            Funkcje.Message_NotConnected()

        End Try

        ' Runs even after a failure, so the headers always get their caption and a 0.00 total.
        Wyswietl_sumy()

        Ustaw_klawisze(KlawiszeBlokada.Odblokowane)

        MyComboBoxMiejsce.Select()

    End Sub

    ''' <summary>
    ''' Shows or hides the data panel and matches the grid's edit, add and delete rights to
    ''' problemy. It also right-aligns the two amount headers and puts the W/Z hint under the
    ''' invoice header.
    ''' </summary>
    Private Sub Ustaw_formularz(ByVal widoczny As Boolean)

        PanelDane.Visible = widoczny

        MyDataGridViewDekrety.ReadOnly = problemy
        MyDataGridViewDekrety.AllowUserToAddRows = Not problemy
        MyDataGridViewDekrety.AllowUserToDeleteRows = Not problemy

        ' Copies the default header style, so the right alignment applies only to the two amount
        ' columns.
        Dim ColumnHeadersDefaultCellStyle As New DataGridViewCellStyle(MyDataGridViewDekrety.ColumnHeadersDefaultCellStyle)
        ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

        MyDataGridViewDekrety.Columns("kwota_column2").HeaderCell.Style = ColumnHeadersDefaultCellStyle
        MyDataGridViewDekrety.Columns("odsetki_column2").HeaderCell.Style = ColumnHeadersDefaultCellStyle

        MyDataGridViewDekrety.Columns("tresc_column2").HeaderText = "Faktura" + vbCrLf + vbCrLf + "(Wprowadź W lub Z i naciśnij Enter)"

    End Sub

    ''' <summary>
    ''' DEL and INS are enabled only when unlocked and with no database problem; ESC is always
    ''' enabled, and all three stay visible in both states.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        If nStan = KlawiszeBlokada.Odblokowane Then

            MyBindingNavigatorGridVat.OdblokowaneDEL = Not problemy
            MyBindingNavigatorGridVat.OdblokowaneINS = Not problemy
            MyBindingNavigatorGridVat.OdblokowaneESC = True

        Else

            MyBindingNavigatorGridVat.OdblokowaneDEL = False
            MyBindingNavigatorGridVat.OdblokowaneINS = False
            MyBindingNavigatorGridVat.OdblokowaneESC = True

        End If

        MyBindingNavigatorGridVat.WidoczneDEL = True
        MyBindingNavigatorGridVat.WidoczneINS = True
        MyBindingNavigatorGridVat.WidoczneESC = True

    End Sub

    ''' <summary>
    ''' Resets the operation, the side and the template lines for the new place, and reloads its
    ''' operations.
    ''' </summary>
    Private Sub MyComboBoxMiejsce_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyComboBoxMiejsce.SelectedIndexChanged

        If problemy Then Exit Sub

        Try

            Message_Connecting()

            ' Stays disabled until an operation with a valid template has been loaded.
            MyButtonDalej.Enabled = False

            id_miejsce = MyComboBoxMiejsce.SelectedValue
            ' The operation and side belonged to the previous place, so they are cleared.
            id_operacja = 0
            strona = 0

            ' The operation handler ignores a value of 0, so selecting 0 before and after the
            ' refill keeps the refill from loading a template.
            MyComboBoxOperacja.SelectedValue = 0
            OperacjeTableAdapter.FillBy_id_miejsce(Me.DataSetDekretowanie.operacje, id_miejsce)

            MyComboBoxOperacja.SelectedValue = 0

            ' Count is read once when the loop starts, so removing row 0 that many times empties
            ' the grid. For example, 3 rows lead to three RemoveAt(0) calls.
            For j As Integer = 1 To DataGridViewDekret.Rows.Count
                DataGridViewDekret.Rows.RemoveAt(0)
            Next

            Funkcje.Message_Clear()

        Catch ex As System.Exception

            problemy = True

            Funkcje.Message_NotConnected()

        End Try

    End Sub

    ''' <summary>
    ''' Loads the template lines for the chosen place, operation and balance period into the
    ''' read-only preview grid, and enables Dalej only when the template exists and all its real
    ''' accounts exist.
    ''' </summary>
    Private Sub MyComboBoxOperacja_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyComboBoxOperacja.SelectedIndexChanged

        If MyComboBoxOperacja.SelectedValue <> 0 And Not problemy Then

            Try

                Message_Connecting()

                Dim dekretRow As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyRow
                Dim poprawnosc As Boolean = True

                id_operacja = CInt(MyComboBoxOperacja.SelectedValue)

                ' Compares the first two characters of the displayed text. For example, an
                ' operation shown as "KP ..." gives side 1.
                If Mid(MyComboBoxOperacja.Text, 1, 2) = "KP" Then
                    strona = 1
                ElseIf Mid(MyComboBoxOperacja.Text, 1, 2) = "KW" Then
                    strona = 2
                Else
                    strona = 0
                End If

                For j As Integer = 1 To DataGridViewDekret.Rows.Count
                    DataGridViewDekret.Rows.RemoveAt(0)
                Next

                Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.Fill(Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety, id_miejsce, id_operacja, id_okres_bilansowy)

                ' Each template line becomes one grid row; a strona of 1 puts the account in
                ' column 0, and any other value puts it in column 1.
                For Each dekretRow In Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety

                    DataGridViewDekret.Rows.Add(1)
                    If dekretRow.strona = 1 Then

                        DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(0).Value = dekretRow.konto

                        ' A konto_istnieje of 0 marks an account missing from the chart of
                        ' accounts. "KONTRAHENT" and "KOSZTY" are exempt, because the form
                        ' collects those accounts in its counterparty and cost-account boxes.
                        If dekretRow.konto_istnieje = 0 And Not (dekretRow.konto = "KONTRAHENT" Or dekretRow.konto = "KOSZTY") Then
                            DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(0).ErrorText = "Brak konta w planie kont !"
                            poprawnosc = False
                        End If

                    Else

                        DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(1).Value = dekretRow.konto

                        If dekretRow.konto_istnieje = 0 And Not (dekretRow.konto = "KONTRAHENT" Or dekretRow.konto = "KOSZTY") Then
                            DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(1).ErrorText = "Brak konta w planie kont !"
                            poprawnosc = False
                        End If

                    End If

                    ' Columns 2 to 4 hold the direction in upper case, the amount element symbol
                    ' and the condition symbol.
                    DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(2).Value = UCase(dekretRow.kierunek)
                    DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(3).Value = dekretRow.symbol_elementu_kwota
                    DataGridViewDekret.Rows(DataGridViewDekret.Rows.Count - 1).Cells(4).Value = dekretRow.symbol_elementu_warunek
                Next dekretRow

                ' An empty template keeps Dalej disabled even though poprawnosc stays True.
                If Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows.Count <> 0 Then
                    MyButtonDalej.Enabled = poprawnosc
                Else
                    MyButtonDalej.Enabled = False
                End If

                Funkcje.Message_Clear()

            Catch ex As System.Exception

                ' Unlike the other handlers, this one also shows the exception itself before the
                ' not-connected message.
                problemy = True

                Funkcje.MessageBox_Error(ex)

                Funkcje.Message_NotConnected()

            End Try

        End If

    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyDataGridViewDekrety.KeyDown

    End Sub

    ''' <summary>
    ''' The totals headers include the currency text, so they are rebuilt when the currency changes.
    ''' </summary>
    Private Sub MyComboBoxWaluta_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyComboBoxWaluta.SelectedIndexChanged

        Wyswietl_sumy()

    End Sub

    ''' <summary>
    ''' Commits the cell edit and marks the row Unchanged. Posting counts every row that is neither
    ''' Detached nor Deleted, so accepted rows are still included.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As VelveZo.SaveRowEventArgs) Handles MyDataGridViewDekrety.mySaveRow

        Dim oDataRow As DataRow = e.oDataRow

        Try

            MyDataGridViewDekrety.EndEdit()
            oDataRow.AcceptChanges()

        Catch ex As System.Exception

        End Try

    End Sub

    ''' <summary>
    ''' Moves from template selection to data entry. It locks place and operation, applies the
    ''' template's journal and its optional fields, limits the date to the period's month, then
    ''' shows the panel.
    ''' </summary>
    Private Sub MyButtonDalej_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyButtonDalej.Click

        Dim dekretRow As DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyRow
        Dim fk_wspolne_dziennikiRow As DataSetWspolne.fk_wspolne_dziennikiRow
        Dim fk_wspolne_okresyRow As DataSetWspolne.fk_wspolne_okresyRow

        Dim czy_sa_waluty As Boolean = False

        ' Locks the selection, so the template read below cannot change while data is entered.
        MyComboBoxMiejsce.Enabled = False
        MyComboBoxOperacja.Enabled = False
        MyButtonDalej.Enabled = False

        If Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows.Count <> 0 Then
            ' The journal name is taken from the first template line only.
            dekretRow = CType(Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows(0), DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekretyRow)

            ' Resets the journal, then picks the one whose trimmed name matches without regard to
            ' case. If several match, the last one wins; if none match, it stays 0 and posting
            ' stops with "Brak symbolu dziennika!".
            MyComboBoxDziennik.SelectedValue = 0
            For Each fk_wspolne_dziennikiRow In Me.DataSetWspolne.fk_wspolne_dzienniki
                If UCase(fk_wspolne_dziennikiRow.dziennik.Trim) = UCase(dekretRow.dziennik.Trim) Then
                    MyComboBoxDziennik.SelectedValue = fk_wspolne_dziennikiRow.id_dziennik
                End If
            Next fk_wspolne_dziennikiRow

            MyStringBoxKonto_kosztow.Visible = False
            LabelKonto_kosztow.Visible = False

            ' Scans every template line: "KOSZTY" shows the cost-account box, an interest element
            ' turns on the interest column and recalculation, and "Kwota waluty" marks the
            ' document as a currency document.
            For Each dekretRow In Me.DataSetDekretowanie.fk_dekretowanie_wzorce_ksiegowania_dekrety.Rows
                If dekretRow.konto = "KOSZTY" Then
                    MyStringBoxKonto_kosztow.Visible = True
                    LabelKonto_kosztow.Visible = True
                End If
                If dekretRow.symbol_elementu_kwota = "Odsetki" Or dekretRow.symbol_elementu_kwota = "Odsetki w walucie" Then
                    licz_odsetki = True
                    MyDataGridViewDekrety.Columns("odsetki_column2").Visible = True
                End If
                czy_sa_waluty = czy_sa_waluty Or dekretRow.symbol_elementu_kwota = "Kwota waluty"
            Next dekretRow

        End If

        ' Without a currency element the currency is set to -1 and the rate to 0, and both are
        ' hidden. The posting checks test Visible, so they skip these fields.
        If czy_sa_waluty Then
            MyComboBoxWaluta.Visible = True
            MyDecimalBoxKurs.Visible = True
        Else
            MyComboBoxWaluta.SelectedValue = -1
            MyDecimalBoxKurs.myValue = 0
            MyComboBoxWaluta.Visible = False
            MyDecimalBoxKurs.Visible = False
        End If

        ' The date picker is limited to the period's month. For miesiac = 4, the range runs from
        ' day 1 to day 30, which is the first of the next month minus one day. If the period is
        ' not among the loaded rows, the range is left unchanged.
        fk_wspolne_okresyRow = Me.DataSetWspolne.fk_wspolne_okresy.FindByid_okres(id_okres)
        If Not fk_wspolne_okresyRow Is Nothing Then
            MyDataTimePickerData1.MinDate = New Date(fk_wspolne_okresyRow.rok, fk_wspolne_okresyRow.miesiac, 1)
            MyDataTimePickerData1.MaxDate = MyDataTimePickerData1.MinDate.AddMonths(1).AddDays(-1)
        End If

        ' Shows the panel and reapplies the grid permissions using the current problemy value.
        Ustaw_formularz(True)

        MyStringBoxKontrahent.Select()

    End Sub

    ''' <summary>
    ''' Replaces DBNull with an empty string in the text and remarks cells. Any column whose data
    ''' property is not in the list is reported through the main window's message.
    ''' </summary>
    Private Sub GridView_ValidatingRowsCellHandler(ByVal sender As Object, ByVal e As VelveZo.ValidatingRowsCellEventArgs) Handles MyDataGridViewDekrety.myValidatingRowsCell

        Dim cell As DataGridViewCell = e.oDataGridViewCell
        Dim obj As DataGridView = CType(sender, DataGridView)

        Select Case LCase(obj.Columns.Item(cell.ColumnIndex).DataPropertyName)
            Case "id_dekret"
            Case "tresc"
                If cell.Value Is DBNull.Value Then cell.Value = ""
            Case "kwota"
            Case "uwagi"
                If cell.Value Is DBNull.Value Then cell.Value = ""
            Case "odsetki"
            Case "id_dekret_rozliczenia"
            Case "pomoc_kwota"
            Case "pomoc_odsetki"
            Case Else
                Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & obj.Columns.Item(cell.ColumnIndex).DataPropertyName)
        End Select

    End Sub

    ''' <summary>
    ''' Rows.Count includes the new-row placeholder, so 11 rows means 10 entries. A further row is
    ''' refused, which keeps the document within the ten slots that posting passes on.
    ''' </summary>
    Private Sub MyDataGridViewDekrety_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles MyDataGridViewDekrety.RowValidating

        Dim obj As DataGridView = CType(sender, DataGridView)

        If obj.Rows.Count > 11 Then
            obj.CurrentRow.ErrorText = "Dokument może zawierać maksymalnie 10 pozycji!"
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Cancel keeps the user in the faulty cell after the message.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MyDataGridViewDekrety.DataError

        Funkcje.MessageBox_Error("Wiersz zawiera nieprawidłowe dane!")
        e.Cancel = True

    End Sub

    Private Sub GridMyDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MyDataGridViewDekrety.CellEnter

        Wyswietl_sumy()

    End Sub

    ''' <summary>
    ''' Rebuilds both totals from every grid row and writes them into the headers. For example,
    ''' amounts 100.00 and 50.50 give the caption "Kwota" plus the currency text, two line breaks,
    ''' and then 150.50 in N2 format. RTrim drops the trailing space when no currency is shown.
    ''' </summary>
    Private Sub Wyswietl_sumy()

        Suma_dokumentu = 0
        Suma_odsetek = 0

        For Each row As DataGridViewRow In MyDataGridViewDekrety.Rows
            Suma_dokumentu += row.Cells("kwota_column2").Value
            Suma_odsetek += row.Cells("odsetki_column2").Value
        Next

        MyDataGridViewDekrety.Columns("kwota_column2").HeaderText = RTrim("Kwota " & MyComboBoxWaluta.Text) & vbCrLf & vbCrLf & Format(Suma_dokumentu, "N2")
        MyDataGridViewDekrety.Columns("odsetki_column2").HeaderText = RTrim("Odsetki " & MyComboBoxWaluta.Text) & vbCrLf & vbCrLf & Format(Suma_odsetek, "N2")

    End Sub

    ''' <summary>
    ''' Resolves the counterparty account. If the typed text does not identify exactly one account,
    ''' the account list opens filtered by that text; OK takes its choice, and closing it otherwise
    ''' cancels validation. The exact lookup then fills or clears the id and the address boxes.
    ''' </summary>
    Private Sub MyStringBoxKontrahent_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyStringBoxKontrahent.Validating

        Try

            If MyStringBoxKontrahent.Text.Trim <> "" Then

                Funkcje.Message_Connecting()
                If SQL.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy, MyStringBoxKontrahent.Text) = 0 Then

                    Funkcje.Message_Clear()
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
                    oFormKontaWykaz.Definuj_Filtr(MyStringBoxKontrahent.Text.Trim)
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        MyStringBoxKontrahent.Text = oFormKontaWykaz.sWynik
                    Else
                        e.Cancel = True
                    End If

                End If

            End If

            Funkcje.Message_Connecting()


            ' This lookup runs even for empty text or after a cancelled dialog; anything other
            ' than exactly one row clears the counterparty.
            Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, MyStringBoxKontrahent.Text)

            If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count = 1 Then
                Dim fk_wspolne_kontaRow = CType(Me.DataSetWspolne.fk_wspolne_konta.Rows(0), DataSetWspolne.fk_wspolne_kontaRow)

                If id_konto_kontrahent <> fk_wspolne_kontaRow.id_konto Then
                    id_konto_kontrahent = fk_wspolne_kontaRow.id_konto
                End If

                MyMaskedTextBoxNazwaKonta.Text = fk_wspolne_kontaRow.nazwa_konta
                MyMaskedTextBoxKodPocztowy.Text = fk_wspolne_kontaRow.kod_pocztowy
                MyMaskedTextBoxAdres.Text = fk_wspolne_kontaRow.adres
                MyMaskedTextBoxMiejscowosc.Text = fk_wspolne_kontaRow.miejscowosc
                MyMaskedTextBoxNip.Text = fk_wspolne_kontaRow.nip

            Else
                ' A zero id blocks posting with "Brak konta kontrahenta !".
                id_konto_kontrahent = 0

                MyMaskedTextBoxNazwaKonta.Text = ""
                MyMaskedTextBoxKodPocztowy.Text = ""
                MyMaskedTextBoxAdres.Text = ""
                MyMaskedTextBoxMiejscowosc.Text = ""
                MyMaskedTextBoxNip.Text = ""

            End If

            Funkcje.Message_Clear()

        Catch ex As System.Exception

            problemy = True
            Funkcje.Message_NotConnected()

        End Try

    End Sub

    ''' <summary>
    ''' Same resolution as the counterparty box, but only the account id is kept.
    ''' </summary>
    Private Sub MyStringBoxKoszty_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyStringBoxKonto_kosztow.Validating

        Try

            If MyStringBoxKonto_kosztow.Text.Trim <> "" Then

                Funkcje.Message_Connecting()
                If SQL.fk_wspolne_czy_istnieje_tylko_jedno_konto(id_okres_bilansowy, MyStringBoxKonto_kosztow.Text) = 0 Then

                    Funkcje.Message_Clear()
                    oFormKontaWykaz.oTryb = FormKontaWykaz.Tryb.ZWyboremKonta
                    oFormKontaWykaz.Definuj_Filtr(MyStringBoxKonto_kosztow.Text.Trim)
                    If oFormKontaWykaz.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        MyStringBoxKonto_kosztow.Text = oFormKontaWykaz.sWynik
                    Else
                        e.Cancel = True
                    End If

                End If

            End If

            Funkcje.Message_Connecting()
            Fk_wspolne_kontaTableAdapter.FillBy__id_okres_bilansowy__konto(Me.DataSetWspolne.fk_wspolne_konta, id_okres_bilansowy, MyStringBoxKonto_kosztow.Text)

            If Me.DataSetWspolne.fk_wspolne_konta.Rows.Count = 1 Then

                Dim fk_wspolne_kontaRow = CType(Me.DataSetWspolne.fk_wspolne_konta.Rows(0), DataSetWspolne.fk_wspolne_kontaRow)

                If id_konto_kosztow <> fk_wspolne_kontaRow.id_konto Then
                    id_konto_kosztow = fk_wspolne_kontaRow.id_konto
                End If

            Else
                ' A zero id blocks posting only while the cost-account box is visible.
                id_konto_kosztow = 0

            End If

            Funkcje.Message_Clear()

        Catch ex As System.Exception

            problemy = True
            Funkcje.Message_NotConnected()

        End Try

    End Sub

    ''' <summary>
    ''' Acts only on an edited cell. Typing W or Z in the invoice cell opens the settlement picker
    ''' for the chosen counterparty and stores the choice for CellValidated.
    ''' </summary>
    Private Sub MyDataGridViewDekrety_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles MyDataGridViewDekrety.CellValidating

        Dim obj As DataGridView = CType(sender, DataGridView)
        Dim cell As DataGridViewCell

        If obj.IsCurrentCellDirty Then

            cell = obj.CurrentCell
            cell.ErrorText = ""

            Dim nazwa_columny As String = LCase(obj.Columns.Item(cell.ColumnIndex).DataPropertyName)
            Select Case nazwa_columny

                Case "tresc"
                    ' The input is trimmed and compared in upper case, so " w " also opens the
                    ' picker.
                    If UCase(RTrim(LTrim(cell.EditedFormattedValue.Trim))) = "W" Or UCase(RTrim(LTrim(cell.EditedFormattedValue.Trim))) = "Z" Then

                        Dim dekretRow As DataSetDekretowanie.dekretyRow
                        Dim the_id_dekret_rozliczenia As String = ""

                        ' Pending results are cleared first, so a cancelled picker leaves nothing
                        ' for CellValidated to copy.
                        ostatnio_wybrana_tresc = Nothing
                        ostatnio_wybrana_kwota = 0
                        ostatnio_wybrany_termin = Nothing
                        ostatnio_wybrane_odsetki = Nothing
                        ostatnio_wybrana_oprocentowanie = Nothing
                        ostatnio_wybrana_dni = Nothing
                        ostatnio_wybrana_id_dekret_rozliczenia = Nothing

                        ' Collects the settlement ids already used in the rows as a comma list.
                        ' For example, rows with 15 and 22 build ",15,22", and Mid from position 2
                        ' gives "15,22"; with no such rows the list stays empty. The inner Try
                        ' skips rows whose id cannot be read from the typed row.
                        For Each dekretRow In Me.DataSetDekretowanie.dekrety
                            If Not dekretRow.RowState = DataRowState.Detached And Not dekretRow.RowState = DataRowState.Deleted Then
                                Try
                                    If dekretRow.id_dekret_rozliczenia > 0 Then
                                        the_id_dekret_rozliczenia = the_id_dekret_rozliczenia & "," & dekretRow.id_dekret_rozliczenia.ToString
                                    End If
                                Catch ex As System.Exception

                                End Try
                            End If
                        Next dekretRow

                        the_id_dekret_rozliczenia = Mid(the_id_dekret_rozliczenia, 2)

                        Dim oDaneKontrahenta As New FormRozrachunkiTransakcjeDoZaplaty.DaneKontrahenta
                        oDaneKontrahenta.konto = MyStringBoxKontrahent.Text
                        oDaneKontrahenta.nazwa_konta = MyMaskedTextBoxNazwaKonta.Text
                        oDaneKontrahenta.kod_pocztowy = MyMaskedTextBoxKodPocztowy.Text
                        oDaneKontrahenta.miejscowosc = MyMaskedTextBoxMiejscowosc.Text
                        oDaneKontrahenta.adres = MyMaskedTextBoxAdres.Text
                        oDaneKontrahenta.nip = MyMaskedTextBoxNip.Text

                        ' The balance period passed here comes from Stan's shared value, not from
                        ' this form's field.
                        Dim FormRozrachunkiTransakcjeDoZaplaty As New FormRozrachunkiTransakcjeDoZaplaty(Stan.id_okres_bilansowy, strona, id_konto_kontrahent, the_id_dekret_rozliczenia, oDaneKontrahenta)
                        FormRozrachunkiTransakcjeDoZaplaty.ShowDialog()

                        ' After a pick, the counterparty box becomes read-only with the form's
                        ' background colour, so the account cannot change under the chosen
                        ' settlements.
                        If FormRozrachunkiTransakcjeDoZaplaty.DialogResult = Windows.Forms.DialogResult.OK Then
                            ostatnio_wybrana_tresc = FormRozrachunkiTransakcjeDoZaplaty.wynik_tresc
                            ostatnio_wybrana_kwota = FormRozrachunkiTransakcjeDoZaplaty.wynik_kwota
                            ostatnio_wybrany_termin = FormRozrachunkiTransakcjeDoZaplaty.wynik_termin
                            ostatnio_wybrane_odsetki = FormRozrachunkiTransakcjeDoZaplaty.wynik_odsetki
                            ostatnio_wybrana_oprocentowanie = FormRozrachunkiTransakcjeDoZaplaty.wynik_oprocentowanie
                            ostatnio_wybrana_dni = FormRozrachunkiTransakcjeDoZaplaty.wynik_dni
                            ostatnio_wybrana_id_dekret_rozliczenia = FormRozrachunkiTransakcjeDoZaplaty.wynik_id_dekret

                            MyStringBoxKontrahent.ReadOnly = True
                            MyStringBoxKontrahent.BackColor = Me.BackColor

                            If MyDataGridViewDekrety.Columns("odsetki_column2").Visible = True Then
                                ' Sends three Enter keystrokes when the interest column is visible
                                ' and two when it is not; the extra keystroke accounts for that
                                ' additional column.
                                My.Computer.Keyboard.SendKeys(vbCr & vbCr & vbCr)
                            Else
                                My.Computer.Keyboard.SendKeys(vbCr & vbCr)
                            End If

                        Else
                            ' Keeps the user in the cell with the W/Z text, so they can retry or
                            ' type something else.
                            e.Cancel = True
                        End If

                        FormRozrachunkiTransakcjeDoZaplaty = Nothing

                    End If

            End Select

        End If

    End Sub

    ''' <summary>
    ''' First copies any pending pick into the current row: the two pomoc_ columns keep the picked
    ''' amount and interest as the base for later recalculation. Then, when interest is enabled and
    ''' the amount cell was just validated, it offers a proportional interest.
    ''' </summary>
    Private Sub MyDataGridViewDekrety_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MyDataGridViewDekrety.CellValidated

        Dim obj As DataGridView = CType(sender, DataGridView)
        Dim cell As DataGridViewCell

        If ostatnio_wybrana_tresc IsNot Nothing Then

            obj.CurrentRow.Cells("tresc_column2").Value = ostatnio_wybrana_tresc
            obj.CurrentRow.Cells("kwota_column2").Value = ostatnio_wybrana_kwota
            obj.CurrentRow.Cells("odsetki_column2").Value = ostatnio_wybrane_odsetki
            obj.CurrentRow.Cells("pomoc_kwota_column2").Value = ostatnio_wybrana_kwota
            obj.CurrentRow.Cells("pomoc_odsetki_column2").Value = ostatnio_wybrane_odsetki
            obj.CurrentRow.Cells("id_dekret_rozliczenia_column2").Value = ostatnio_wybrana_id_dekret_rozliczenia

            ostatnio_wybrana_tresc = Nothing
            ostatnio_wybrana_kwota = 0
            ostatnio_wybrany_termin = Nothing
            ostatnio_wybrane_odsetki = Nothing
            ostatnio_wybrana_oprocentowanie = Nothing
            ostatnio_wybrana_dni = Nothing
            ostatnio_wybrana_id_dekret_rozliczenia = Nothing

        End If

        If licz_odsetki Then

            cell = obj.CurrentCell
            If LCase(obj.Columns.Item(cell.ColumnIndex).DataPropertyName) = "kwota" Then

                Dim kwota As Decimal = obj.CurrentRow.Cells("kwota_column2").Value
                Dim odsetki As Decimal = obj.CurrentRow.Cells("odsetki_column2").Value
                Dim pomoc_kwota As Decimal = obj.CurrentRow.Cells("pomoc_kwota_column2").Value
                Dim pomoc_odsetki As Decimal = obj.CurrentRow.Cells("pomoc_odsetki_column2").Value

                ' The pomoc_kwota check also guards the division. For example, picked 1000.00 with
                ' interest 30.00, then edited to 500.00, gives Round(30.00 × 0.5, 2) = 15.00. The
                ' user is asked only when the result is positive and differs from the current
                ' interest.
                If pomoc_kwota <> 0 And pomoc_odsetki <> 0 Then
                    Dim nowa_kwota_odsetki As Decimal = Math.Round(pomoc_odsetki * (kwota / pomoc_kwota), 2)
                    If nowa_kwota_odsetki > 0 And nowa_kwota_odsetki <> odsetki Then
                        If Funkcje.MessageBox_Pytanie("Wyliczyć nową kwotę odsetek ?") = Windows.Forms.DialogResult.Yes Then
                            obj.CurrentRow.Cells("odsetki_column2").Value = nowa_kwota_odsetki
                        End If
                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs the normal posting with drukuj set. On success, posting has already closed the form
    ''' with drukuj still True; on failure the flag is cleared.
    ''' </summary>
    Private Sub MyButtonKsiegujIDrukuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyButtonKsiegujIDrukuj.Click

        drukuj = True
        MyButtonKsieguj_Click(sender, e)
        If id_dokument = 0 Then drukuj = False

    End Sub

    ''' <summary>
    ''' Maps the grid's data rows in order onto ten fixed parameter slots, checks the required data,
    ''' and saves the document in one call. Unused slots keep "" and 0. The form closes only when a
    ''' non-zero document id comes back.
    ''' </summary>
    Private Sub MyButtonKsieguj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyButtonKsieguj.Click

        Dim dekretRow As DataSetDekretowanie.dekretyRow

        Dim liczba_pozycji As Integer = 0

        Dim inne_dane_obowiazkowe As Boolean = True

        Dim the_id_dekret_rozliczenia_01 As Integer = 0
        Dim the_id_dekret_rozliczenia_02 As Integer = 0
        Dim the_id_dekret_rozliczenia_03 As Integer = 0
        Dim the_id_dekret_rozliczenia_04 As Integer = 0
        Dim the_id_dekret_rozliczenia_05 As Integer = 0
        Dim the_id_dekret_rozliczenia_06 As Integer = 0
        Dim the_id_dekret_rozliczenia_07 As Integer = 0
        Dim the_id_dekret_rozliczenia_08 As Integer = 0
        Dim the_id_dekret_rozliczenia_09 As Integer = 0
        Dim the_id_dekret_rozliczenia_10 As Integer = 0

        Dim the_tresc_01 As String = ""
        Dim the_tresc_02 As String = ""
        Dim the_tresc_03 As String = ""
        Dim the_tresc_04 As String = ""
        Dim the_tresc_05 As String = ""
        Dim the_tresc_06 As String = ""
        Dim the_tresc_07 As String = ""
        Dim the_tresc_08 As String = ""
        Dim the_tresc_09 As String = ""
        Dim the_tresc_10 As String = ""

        Dim the_uwagi_01 As String = ""
        Dim the_uwagi_02 As String = ""
        Dim the_uwagi_03 As String = ""
        Dim the_uwagi_04 As String = ""
        Dim the_uwagi_05 As String = ""
        Dim the_uwagi_06 As String = ""
        Dim the_uwagi_07 As String = ""
        Dim the_uwagi_08 As String = ""
        Dim the_uwagi_09 As String = ""
        Dim the_uwagi_10 As String = ""

        Dim the_kwota_01 As Decimal = 0
        Dim the_kwota_02 As Decimal = 0
        Dim the_kwota_03 As Decimal = 0
        Dim the_kwota_04 As Decimal = 0
        Dim the_kwota_05 As Decimal = 0
        Dim the_kwota_06 As Decimal = 0
        Dim the_kwota_07 As Decimal = 0
        Dim the_kwota_08 As Decimal = 0
        Dim the_kwota_09 As Decimal = 0
        Dim the_kwota_10 As Decimal = 0

        Dim the_odsetki_01 As Decimal = 0
        Dim the_odsetki_02 As Decimal = 0
        Dim the_odsetki_03 As Decimal = 0
        Dim the_odsetki_04 As Decimal = 0
        Dim the_odsetki_05 As Decimal = 0
        Dim the_odsetki_06 As Decimal = 0
        Dim the_odsetki_07 As Decimal = 0
        Dim the_odsetki_08 As Decimal = 0
        Dim the_odsetki_09 As Decimal = 0
        Dim the_odsetki_10 As Decimal = 0

        For Each dekretRow In Me.DataSetDekretowanie.dekrety
            If Not dekretRow.RowState = DataRowState.Detached And Not dekretRow.RowState = DataRowState.Deleted Then
                liczba_pozycji += 1
                ' Becomes False if any counted row has an amount of 0.
                inne_dane_obowiazkowe = inne_dane_obowiazkowe And Not dekretRow.kwota = 0
                If liczba_pozycji = 1 Then
                    the_tresc_01 = dekretRow.tresc
                    the_uwagi_01 = dekretRow.uwagi
                    the_kwota_01 = dekretRow.kwota
                    the_odsetki_01 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_01 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 2 Then
                    the_tresc_02 = dekretRow.tresc
                    the_uwagi_02 = dekretRow.uwagi
                    the_kwota_02 = dekretRow.kwota
                    the_odsetki_02 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_02 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 3 Then
                    the_tresc_03 = dekretRow.tresc
                    the_uwagi_03 = dekretRow.uwagi
                    the_kwota_03 = dekretRow.kwota
                    the_odsetki_03 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_03 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 4 Then
                    the_tresc_04 = dekretRow.tresc
                    the_uwagi_04 = dekretRow.uwagi
                    the_kwota_04 = dekretRow.kwota
                    the_odsetki_04 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_04 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 5 Then
                    the_tresc_05 = dekretRow.tresc
                    the_uwagi_05 = dekretRow.uwagi
                    the_kwota_05 = dekretRow.kwota
                    the_odsetki_05 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_05 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 6 Then
                    the_tresc_06 = dekretRow.tresc
                    the_uwagi_06 = dekretRow.uwagi
                    the_kwota_06 = dekretRow.kwota
                    the_odsetki_06 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_06 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 7 Then
                    the_tresc_07 = dekretRow.tresc
                    the_uwagi_07 = dekretRow.uwagi
                    the_kwota_07 = dekretRow.kwota
                    the_odsetki_07 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_07 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 8 Then
                    the_tresc_08 = dekretRow.tresc
                    the_uwagi_08 = dekretRow.uwagi
                    the_kwota_08 = dekretRow.kwota
                    the_odsetki_08 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_08 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 9 Then
                    the_tresc_09 = dekretRow.tresc
                    the_uwagi_09 = dekretRow.uwagi
                    the_kwota_09 = dekretRow.kwota
                    the_odsetki_09 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_09 = dekretRow.id_dekret_rozliczenia
                ElseIf liczba_pozycji = 10 Then
                    the_tresc_10 = dekretRow.tresc
                    the_uwagi_10 = dekretRow.uwagi
                    the_kwota_10 = dekretRow.kwota
                    the_odsetki_10 = dekretRow.odsetki
                    the_id_dekret_rozliczenia_10 = dekretRow.id_dekret_rozliczenia
                End If
            End If
        Next dekretRow

        ' The checks run in this order after the rows are gathered; the first one that fails shows
        ' its message and stops posting.
        If MyComboBoxDziennik.SelectedValue = 0 Then
            Funkcje.MessageBox_Komunikat("Brak symbolu dziennika!")
            Exit Sub
        End If

        If MyComboBoxOkres.SelectedValue = 0 Then
            Funkcje.MessageBox_Komunikat("Brak miesiąca !")
            Exit Sub
        End If

        If id_konto_kontrahent = 0 Then
            Funkcje.MessageBox_Komunikat("Brak konta kontrahenta !")
            Exit Sub
        End If

        ' The currency and rate are checked only while visible, since MyButtonDalej_Click hides
        ' them and sets -1 and 0 for documents without currency.
        If MyComboBoxWaluta.SelectedValue < 1 And MyComboBoxWaluta.Visible = True Then
            Funkcje.MessageBox_Komunikat("Brak waluty !")
            Exit Sub
        End If


        If MyDecimalBoxKurs.myValue = 0 And MyDecimalBoxKurs.Visible = True Then
            Funkcje.MessageBox_Komunikat("Brak kursu !")
            Exit Sub
        End If

        If id_konto_kosztow = 0 And MyStringBoxKonto_kosztow.Visible = True Then
            Funkcje.MessageBox_Komunikat("Brak konta kosztów !")
            Exit Sub
        End If

        If inne_dane_obowiazkowe = False Then
            Funkcje.MessageBox_Komunikat("Brak kwoty w pozycji dokumentu !")
            Exit Sub
        End If

        If liczba_pozycji = 0 Then
            Funkcje.MessageBox_Komunikat("Brak pozycji w dokumencie !")
            Exit Sub
        End If

        ' The cost-account text is passed even when its box is hidden. A returned id of 0 is
        ' treated as a failed save.
        id_dokument = Fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter.fk_dekretowanie_zapisz_szablon_02(id_miejsce, id_operacja, id_okres_bilansowy, id_okres, MyComboBoxDziennik.SelectedValue, _
                                                                                                            MyStringBoxKontrahent.Text, MyDataTimePickerData1.Value, MyComboBoxWaluta.SelectedValue, MyDecimalBoxKurs.myValue, MyStringBoxKonto_kosztow.Text, _
                                                                                                            the_tresc_01, the_uwagi_01, the_kwota_01, the_odsetki_01, the_id_dekret_rozliczenia_01, _
                                                                                                            the_tresc_02, the_uwagi_02, the_kwota_02, the_odsetki_02, the_id_dekret_rozliczenia_02, _
                                                                                                            the_tresc_03, the_uwagi_03, the_kwota_03, the_odsetki_03, the_id_dekret_rozliczenia_03, _
                                                                                                            the_tresc_04, the_uwagi_04, the_kwota_04, the_odsetki_04, the_id_dekret_rozliczenia_04, _
                                                                                                            the_tresc_05, the_uwagi_05, the_kwota_05, the_odsetki_05, the_id_dekret_rozliczenia_05, _
                                                                                                            the_tresc_06, the_uwagi_06, the_kwota_06, the_odsetki_06, the_id_dekret_rozliczenia_06, _
                                                                                                            the_tresc_07, the_uwagi_07, the_kwota_07, the_odsetki_07, the_id_dekret_rozliczenia_07, _
                                                                                                            the_tresc_08, the_uwagi_08, the_kwota_08, the_odsetki_08, the_id_dekret_rozliczenia_08, _
                                                                                                            the_tresc_09, the_uwagi_09, the_kwota_09, the_odsetki_09, the_id_dekret_rozliczenia_09, _
                                                                                                            the_tresc_10, the_uwagi_10, the_kwota_10, the_odsetki_10, the_id_dekret_rozliczenia_10)

        If id_dokument = 0 Then
            Funkcje.MessageBox_Komunikat("Wystapił problem z zapisaniem dokumentu")
            Exit Sub
        End If

        ' Closing raises FormClosing, which now stores the settings because id_dokument is
        ' non-zero.
        Close()

    End Sub

    ''' <summary>
    ''' A faulty form closes with no prompt and no settings saved. An unsaved document asks for
    ''' confirmation while the post button is visible. A saved document stores the window state,
    ''' date, place, operation, currency and rate for the next opening.
    ''' </summary>
    Private Sub FormDekretowanieSzablon_01_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If problemy Then Exit Sub

        If id_dokument = 0 Then
            If MyButtonKsieguj.Visible Then
                If Funkcje.MessageBox_Pytanie("Zamknąć formularz bez zapisu danych?") <> Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                End If
            End If
        Else
            Dim zapamietanie_ustawienia As New Ustawienie_formularza
            zapamietanie_ustawienia.pFormWindowState = Me.WindowState
            zapamietanie_ustawienia.data1 = MyDataTimePickerData1.Value
            zapamietanie_ustawienia.id_miejsce = id_miejsce
            zapamietanie_ustawienia.id_operacja = id_operacja
            zapamietanie_ustawienia.id_waluta = MyComboBoxWaluta.SelectedValue
            zapamietanie_ustawienia.kurs = MyDecimalBoxKurs.myValue
            oUstawienia.Zapisz(Me.Name, zapamietanie_ustawienia)
        End If

    End Sub

    ''' <summary>
    ''' Formularz - Ustawienia formularza - co proponować po ponownym uruchomieniu formularza 
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Ustawienie_formularza
        Inherits Ustawienia.Ustawienie

        ''' <summary>
        ''' Defaults used when nothing has been stored yet: today's date, no place or operation,
        ''' currency -1 and rate 0.
        ''' </summary>
        Public data1 As Date = Today
        Public id_miejsce As Integer = 0
        Public id_operacja As Integer = 0
        Public id_waluta As Integer = -1
        Public kurs As Decimal = 0

    End Class


End Class
