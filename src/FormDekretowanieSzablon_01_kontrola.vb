' Shows a control sheet of purchase lines, each with a VAT rate, quantity, purchase price and
' retail price. For every row it computes net, VAT, gross, retail, retail VAT, margin and margin
' percent, and it puts the column totals into the grid headers. Rows are typed in or imported from
' a comma-separated file with F9. F12 groups the non-deleted rows by VAT rate id and passes the
' per-rate sums to the owning template form before hiding. The rate table loaded at start serves
' both import, which maps a file rate to a rate id, and Oblicz, which maps a rate id back to its
' percentage.
Imports VelveZo.Funkcje

Public Class FormDekretowanieSzablon_01_kontrola
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-form settings record, read in the constructor and written on final close under the
    ''' form's Name; its window state property comes from the base class.
    ''' </summary>
    Class Ustawienie_formularza
        Inherits Ustawienia.Ustawienie

        ' Dodawanie ustawień Ustawień programu...
    End Class

    ''' <summary>
    ''' Passed to Ustaw_klawisze: Odblokowane enables navigator keys according to problemy,
    ''' Zablokowane disables all of them.
    ''' </summary>
    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum

    ''' <summary>
    ''' Accumulator keyed by VAT rate id; F12 fills it with one SumaStawkiVat per distinct id among
    ''' the non-deleted rows.
    ''' </summary>
    Class SumyWgStawekVat
        Inherits System.Collections.Generic.Dictionary(Of Integer, SumaStawkiVat)
    End Class

    ''' <summary>
    ''' Running totals for one rate id; all amounts start at zero so F12 can add row values to them
    ''' straight away.
    ''' </summary>
    Class SumaStawkiVat
        Public id_stawka_vat As Integer = 0

        Public netto As Decimal = 0
        Public vat As Decimal = 0
        Public brutto As Decimal = 0

        Public detaliczna As Decimal = 0

        Sub New()
        End Sub

        Sub New(ByVal id_stawka_vat As Integer)
            Me.id_stawka_vat = id_stawka_vat
        End Sub

        Sub New(ByVal id_stawka_vat As Integer, ByVal netto As Decimal, ByVal vat As Decimal, ByVal brutto As Decimal, ByVal detaliczna As Decimal)
            Me.id_stawka_vat = id_stawka_vat
            Me.netto = netto
            Me.vat = vat
            Me.brutto = brutto
            Me.detaliczna = detaliczna
        End Sub
    End Class

    ''' <summary>
    ''' Template form that created this one; F12 sends the per-rate sums to it.
    ''' </summary>
    Dim oFormSzablonu As FormDekretowanieSzablon_01

    ''' <summary>
    ''' Set when loading or setup fails; Ustaw_formularz and Ustaw_klawisze then make the grid
    ''' read-only and disable the editing keys.
    ''' </summary>
    Private problemy As Boolean = False
    ''' <summary>
    ''' Keeps the rate table from being refilled when the Load event fires again.
    ''' </summary>
    Private zaladowany As Boolean = False
    ''' <summary>
    ''' FormClosing lets the form really close and save settings only when this is true; myClose
    ''' sets it.
    ''' </summary>
    Private koniec As Boolean = False

    ''' <summary>
    ''' Column totals, rebuilt from zero by each Wyswietl_sumy call.
    ''' </summary>
    Dim Suma_netto As Decimal = 0
    Dim Suma_vat As Decimal = 0
    Dim Suma_brutto As Decimal = 0
    Dim Suma_detaliczna As Decimal = 0
    Dim Suma_vat_detaliczny As Decimal = 0
    Dim Suma_marza As Decimal = 0

    ''' <summary>
    ''' Overall margin fraction 1 - B/D, left at 0 when the retail total is 0.
    ''' </summary>
    Dim Sumaryczny_procent As Decimal = 0

    ''' <summary>
    ''' Reused between F12 presses and cleared at the start of each one.
    ''' </summary>
    Dim oSumyWgStawekVat As New SumyWgStawekVat()

    ''' <summary>
    ''' The shared connection is given to the table adapter and the ad hoc SQL helper before
    ''' anything loads, so Form_Load can fill the rate table; the window state saved under Me.Name
    ''' is restored.
    ''' </summary>
    Sub New(ByVal par_form As FormDekretowanieSzablon_01)

        ' Ta metoda wywoływana jest przez projektanta formularzy w systemie Windows.
        InitializeComponent()

        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        ' Odczytuje i ustawia ustawienia formularza...
        Dim oUstawienia As Ustawienie_formularza = Stan.oUstawienia.Odczytaj(Me.Name, New Ustawienie_formularza)

        Me.WindowState = oUstawienia.pFormWindowState


        ' obiekt CONNECTION pobieram z pomocnika operacji na bazie danych
        Fk_wspolne_stawki_vatTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        ' dla zapytan tworzonych 'ad hoc' SQL.ExecuteNonQuery, SQL.Update, SQL.Delete
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject

        ' ' moje dodatki...

        Me.oFormSzablonu = par_form

    End Sub

    Private Sub Form_Load(ByVal sender As Object, _
                          ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Loading runs once per instance; later Load events only reapply the form and key
            ' setup.
            If Me.zaladowany = False Then

                Funkcje.Message_Connecting()

                ' Laduj_dane catches its own failures and sets problemy, so a failed fill still
                ' lets the setup block below run.
                Me.Laduj_dane()

                Me.zaladowany = True
                Funkcje.Message_Clear()

            End If

        Catch ex As Exception
            ' Pokazuje komunikat o błędzie ...
            Me.problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try


            ' Runs after loading so that problemy already reflects a failed fill.
            Me.Ustaw_formularz()
            Me.Ustaw_klawisze(KlawiszeBlokada.Odblokowane)

            Me.Wyswietl_sumy()

            Me.GridMyDataGridView.Focus()

        Catch ex As Exception
            ' Pokazuje komunikat o błędzie ...
            Me.problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try

    End Sub

    Private Sub Laduj_dane()

        Try
            ' Fills the rate table that import matches against and Oblicz reads percentages from;
            ' if it is empty, every imported line with a nonzero quantity is skipped and every
            ' computed VAT is 0.
            Me.Fk_wspolne_stawki_vatTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_stawki_vat)

        Catch ex As System.Exception
            ' Pokazuje komunikat o błędzie ...
            Me.problemy = True
            Funkcje.Message_NotConnected()
        End Try

    End Sub


    Private Sub Ustaw_formularz()

        ' After a failure the grid is read-only and rows cannot be added or deleted.
        Me.GridMyDataGridView.ReadOnly = Me.problemy
        Me.GridMyDataGridView.AllowUserToAddRows = Not Me.problemy
        Me.GridMyDataGridView.AllowUserToDeleteRows = Not Me.problemy

    End Sub


    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)

        ' When unlocked, ESC stays enabled even after a failure so the user can still leave, while
        ' DEL, INS, F9 and F12 depend on problemy.
        If nStan = KlawiszeBlokada.Odblokowane Then

            ' Odblokowuje klawisze na pasku narzedzi, menu Plik, menu Rekord, menu kontekstowe gridow/tabel

            Me.DziennikiBindingNavigator.OdblokowaneDEL = Not Me.problemy
            Me.DziennikiBindingNavigator.OdblokowaneINS = Not Me.problemy
            Me.DziennikiBindingNavigator.OdblokowaneESC = True

            Me.DziennikiBindingNavigator.OdblokowaneF9 = Not Me.problemy
            Me.DziennikiBindingNavigator.OdblokowaneF12 = Not Me.problemy

        Else

            ' Blokuje aktywne przyciski, klawisze szybkiego wyboru, menu i menu kontekstowe...
            Me.DziennikiBindingNavigator.OdblokowaneDEL = False
            Me.DziennikiBindingNavigator.OdblokowaneINS = False
            Me.DziennikiBindingNavigator.OdblokowaneESC = False

            Me.DziennikiBindingNavigator.OdblokowaneF9 = False
            Me.DziennikiBindingNavigator.OdblokowaneF12 = False

        End If

        ' Pokazuje wszystkie dostepne przyciski, ktore da sie zablokowac opcja okreslajaca stan ich blokady, ukrywa wszystkie nieaktywne przyciski...
        Me.DziennikiBindingNavigator.WidoczneDEL = True
        Me.DziennikiBindingNavigator.WidoczneINS = True
        Me.DziennikiBindingNavigator.WidoczneESC = True

        Me.DziennikiBindingNavigator.WidoczneF9 = True
        Me.DziennikiBindingNavigator.WidoczneF12 = True


        ' Labels shown for the two keys handled in GridView_KeyDownHandler.
        Me.DziennikiBindingNavigator.OpisF9 = "Import z pliku (F9)"
        Me.DziennikiBindingNavigator.OpisF12 = "Zapisz do szablonu (F12)"

    End Sub


    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown

        ' Skips keys that another handler has already consumed.
        If e.Handled Then Exit Sub

        ' Escape only hides; the instance and its rows stay for the next Show.
        If e.KeyCode = Keys.Escape Then

            Me.Hide()
            Exit Sub

        End If

        If e.KeyCode = Keys.F12 Then

            Me.oSumyWgStawekVat.Clear()

            For Each oArkusz As DataSetDekretowanie.arkusz_kontrolnyRow In Me.DataSetDekretowanie.arkusz_kontrolny

                ' Deleted rows are left out because their current field values cannot be read in
                ' the Deleted state.
                If oArkusz.RowState <> DataRowState.Deleted Then

                    Try
                        ' Dictionary.Add throws on a key that is already present; the catch keeps
                        ' the first accumulator for that rate and the With block adds into it.
                        ' Rows with rate id 1 and netto 10.00 and 5.00 give one entry with netto
                        ' 15.00.
                        Me.oSumyWgStawekVat.Add(oArkusz.id_stawka_vat, New SumaStawkiVat(oArkusz.id_stawka_vat))
                    Catch ex As Exception
                        ' taka stawka juz jest w tablicy
                    End Try

                    With Me.oSumyWgStawekVat(oArkusz.id_stawka_vat)

                        .netto += oArkusz.netto
                        .vat += oArkusz.vat
                        .brutto += oArkusz.brutto

                        .detaliczna += oArkusz.detaliczna

                    End With

                End If

            Next

            ' Only netto, vat, brutto and detaliczna reach the owner; retail VAT, margin and
            ' percent are not aggregated.
            Me.oFormSzablonu.ZapiszArkuszKontrolny(Me.oSumyWgStawekVat)

            Me.Hide()

        End If

        If e.KeyCode = Keys.F9 Then

            ' Wybór pliku 

            Dim openFileDialog1 As New OpenFileDialog
            Dim NazwaPliku As String = ""

            openFileDialog1.Title = "Wybierz plik dokumentu do wczytania"
            openFileDialog1.InitialDirectory = "C:\BrataZa\VelveZo\Import"
            openFileDialog1.Filter = "All files (*.*)|*.*|All files (*.*)|*.*"
            openFileDialog1.FilterIndex = 2
            openFileDialog1.RestoreDirectory = True

            ' Cancelling the dialog leaves NazwaPliku empty, which skips the import but still
            ' reaches Me.Show below.
            If openFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                NazwaPliku = openFileDialog1.FileName

            End If

            If NazwaPliku <> "" AndAlso MessageBox.Show("Czy na pewno chcesz wczytać dokument " & NazwaPliku & "?", "Potwierdź", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes And e.KeyCode <> Keys.Escape Then

                ' Existing rows are discarded before reading, so each import replaces the sheet
                ' instead of appending to it.
                Me.DataSetDekretowanie.arkusz_kontrolny.Clear()

                Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(NazwaPliku)

                    MyReader.TextFieldType = FileIO.FieldType.Delimited
                    ' Fields are split on commas, so decimal values in the file must use dots,
                    ' which are turned into commas below.
                    MyReader.SetDelimiters(",")

                    Dim kod_stawki_vat As Decimal
                    Dim ilosc As Decimal
                    Dim cena_zakupu As Decimal

                    Dim id_stawka_vat As Integer

                    Do While Not MyReader.EndOfData

                        ' Malformed lines, lines with a field that fails to convert and lines
                        ' with an unknown rate code are reported and skipped.
                        Try

                            Dim currentRow As String() = (MyReader.ReadFields())

                            ' The first field minus 100 must equal some stawka_vat in the rate
                            ' table; for example 123 gives 23, and the id_stawka_vat of the
                            ' matching row is stored.
                            kod_stawki_vat = Convert.ToDecimal(currentRow(0)) - 100
                            ' Dots become commas before Convert.ToDecimal, which parses with the
                            ' current culture, so 2.5 in the file is read as 2,5.
                            ilosc = Convert.ToDecimal(currentRow(1).Replace(".", ","))
                            cena_zakupu = Convert.ToDecimal(currentRow(2).Replace(".", ","))

                            ' Lines with a zero quantity are dropped without a message.
                            If ilosc <> 0 Then

                                Dim znaleziono As Boolean = False

                                ' The loop does not stop at a match, so if two rates share a value
                                ' the last one wins.
                                For Each k In Me.DataSetWspolne.fk_wspolne_stawki_vat

                                    If k.stawka_vat = kod_stawki_vat Then
                                        id_stawka_vat = k.id_stawka_vat
                                        znaleziono = True
                                    End If

                                Next

                                If Not znaleziono Then
                                    ' Sends an unknown rate to the FormatException handler, so it
                                    ' is reported and the line is skipped like a bad number.
                                    Throw New FormatException()
                                End If

                                Dim oNewArkuszKontrolny As DataSetDekretowanie.arkusz_kontrolnyRow = Me.DataSetDekretowanie.arkusz_kontrolny.NewRow()
                                oNewArkuszKontrolny.id_stawka_vat = id_stawka_vat
                                oNewArkuszKontrolny.ilosc = ilosc
                                oNewArkuszKontrolny.cena_zakupu = cena_zakupu

                                ' Computed columns start at zero and pack size at 1; the Oblicz
                                ' pass after the loop fills netto, VAT and gross, while the
                                ' retail-based values stay 0 until a retail price is entered.
                                oNewArkuszKontrolny.cena_detaliczna = 0
                                oNewArkuszKontrolny.netto = 0
                                oNewArkuszKontrolny.vat = 0
                                oNewArkuszKontrolny.brutto = 0
                                oNewArkuszKontrolny.detaliczna = 0
                                oNewArkuszKontrolny.vat_detaliczny = 0
                                oNewArkuszKontrolny.marza = 0
                                oNewArkuszKontrolny.procent = 0
                                oNewArkuszKontrolny.ilosc_w_opakowaniu = 1

                                Me.DataSetDekretowanie.arkusz_kontrolny.Addarkusz_kontrolnyRow(oNewArkuszKontrolny)

                                ' Marks the imported row Unchanged, as if it had been loaded from
                                ' storage.
                                oNewArkuszKontrolny.AcceptChanges()

                            End If

                        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                            MsgBox("Linia " & ex.LineNumber & " zawiera błąd i została pominięta.")
                        Catch ex As FormatException
                            MsgBox("Linia zawiera błąd i została pominięta.")
                        End Try

                    Loop

                    ' Each Oblicz call also reruns Wyswietl_sumy, so the headers end up showing
                    ' the totals after the last row.
                    For Each oGridRow As DataGridViewRow In Me.GridMyDataGridView.Rows
                        ' The new-row line has no item of its own to compute (under Mono its cells
                        ' write into the table and fail without an item).
                        If Not oGridRow.IsNewRow Then Me.Oblicz(oGridRow)
                    Next

                End Using

                ' A file whose folder path already contains arch is not moved; any other file goes
                ' into an arch subfolder, named by today's date, beside it.
                If Not System.IO.Path.GetDirectoryName(NazwaPliku).Contains("arch") Then
                    Try
                        ' MkDir fails when the folder already exists; that error is ignored so the
                        ' move below still runs.
                        MkDir(System.IO.Path.GetDirectoryName(NazwaPliku) & "\arch\" & Format(Now, "yyyy-MM-dd"))
                    Catch ex As Exception

                    End Try
                    ' File.Move throws if a file with the same name was already archived that day.
                    ' The file then stays in place and the error is shown.
                    Try
                        System.IO.File.Move(NazwaPliku, System.IO.Path.GetDirectoryName(NazwaPliku) & "\arch\" & Format(Now, "yyyy-MM-dd") & "\" & System.IO.Path.GetFileName(NazwaPliku))
                    Catch ex As Exception
                        Funkcje.MessageBox_Error(ex)
                    End Try
                End If

            End If

            ' Runs whether or not a file was imported.
            Me.Show()

        End If


    End Sub

    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object,
                                                ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow

    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object,
                                          ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow

    End Sub

    ''' <summary>
    ''' Commits the grid edit, accepts the row's changes and then refreshes the header totals.
    ''' </summary>
    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow

        ' Zapisuje zmiany w wierszu tabeli...

        Dim cRow As DataSetDekretowanie.arkusz_kontrolnyRow = e.oDataRow

        Try

            Me.GridMyDataGridView.EndEdit()

            ' Zapisuje zmiany...
            cRow.AcceptChanges()

            Me.Wyswietl_sumy()

        Catch ex As System.Exception
        End Try

    End Sub

    ''' <summary>
    ''' The only way to really close the form: it sets koniec so that FormClosing saves settings
    ''' instead of hiding.
    ''' </summary>
    Public Sub myClose()

        Me.koniec = True
        Me.Close()

    End Sub

    Private Sub Form_Closing(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Any other close request, such as the window's close button, only hides the form and
        ' cancels the close, so its rows are kept.
        If Not Me.koniec Then
            Me.Hide()
            e.Cancel = True
            Exit Sub
        End If

        ' Zapisuje ustawienia Ustawień programu...
        Dim oUstawienia As New Ustawienie_formularza()
        ' Only the window state is saved; the constructor restores it from the same Me.Name key.
        oUstawienia.pFormWindowState = Me.WindowState
        Stan.oUstawienia.Zapisz(Me.Name, oUstawienia)
    End Sub

    ''' <summary>
    ''' Sums six computed columns over every grid row and writes them, with fixed labels, into the
    ''' column headers, so the totals exist only as header text.
    ''' </summary>
    Private Sub Wyswietl_sumy()

        ' Oblicza i wyświetla sumy rejestrów ...

        Suma_netto = 0
        Suma_vat = 0
        Suma_brutto = 0

        Suma_detaliczna = 0
        Suma_vat_detaliczny = 0
        Suma_marza = 0

        Sumaryczny_procent = 0

        With Me.GridMyDataGridView

            For Each oGridRow As DataGridViewRow In .Rows

                With oGridRow

                    Suma_netto += .Cells("netto_column").Value
                    Suma_vat += .Cells("vat_column").Value
                    Suma_brutto += .Cells("brutto_column").Value

                    Suma_detaliczna += .Cells("detaliczna_column").Value
                    Suma_vat_detaliczny += .Cells("vat_detaliczny_column").Value
                    Suma_marza += .Cells("marza_column").Value

                End With

            Next

            ' Brutto total 24.60 and retail total 30.00 give 1 - 0.82 = 0.180, which the P1 format
            ' shows as 18.0%.
            If Suma_detaliczna <> 0 Then
                Sumaryczny_procent = Math.Round(1 - Suma_brutto / Suma_detaliczna, 3)
            End If

            .Columns("id_stawka_vat_column").HeaderText = "Stawka" & vbCrLf & "VAT"
            .Columns("ilosc_column").HeaderText = "Ilość" & vbCrLf & "opak."
            .Columns("ilosc_w_opakowaniu_column").HeaderText = "Ilość sztuk" & vbCrLf & "w opak."
            .Columns("cena_zakupu_column").HeaderText = "Cena zakupu" & vbCrLf & "opak."
            .Columns("cena_detaliczna_column").HeaderText = "Cena" & vbCrLf & "detaliczna" & vbCrLf & "sztuki"

            .Columns("netto_column").HeaderText = "Netto (N)" & vbCrLf & vbCrLf & Format(Suma_netto, "N2")
            .Columns("vat_column").HeaderText = "VAT (V)" & vbCrLf & vbCrLf & Format(Suma_vat, "N2")
            .Columns("brutto_column").HeaderText = "Brutto (B)" & vbCrLf & vbCrLf & Format(Suma_brutto, "N2")

            .Columns("detaliczna_column").HeaderText = "Detaliczna (D)" & vbCrLf & vbCrLf & Format(Suma_detaliczna, "N2")
            .Columns("vat_detaliczny_column").HeaderText = "Vat Detal. (VD)" & vbCrLf & vbCrLf & Format(Suma_vat_detaliczny, "N2")
            .Columns("marza_column").HeaderText = "Marża (M)" & vbCrLf & vbCrLf & Format(Suma_marza, "N2")

            .Columns("procent_column").HeaderText = "Marża" & vbCrLf & "(D-B)/D*100%" & vbCrLf & Format(Sumaryczny_procent, "P1")

        End With

    End Sub

    ''' <summary>
    ''' Rows without a rate id are left unchanged; otherwise all computed cells are rewritten from
    ''' quantity, pack size, prices and the looked-up rate.
    ''' </summary>
    Public Sub Oblicz(ByRef oRow As DataGridViewRow)

        ' sprawdza nowy rekord...

        If oRow.Cells("id_stawka_vat_column").Value IsNot DBNull.Value Then

            Dim oCtr_Stawka_VAT As DataSetWspolne.fk_wspolne_stawki_vatRow

            ' Stays 0 when the row's rate id is not in the table, which gives zero VAT and zero
            ' retail VAT.
            Dim val_Stawka_VAT As Decimal = 0

            ' Sprawdza stawke VAT dla bieżącego wiersza...
            For Each oCtr_Stawka_VAT In Me.DataSetWspolne.fk_wspolne_stawki_vat

                If oCtr_Stawka_VAT.id_stawka_vat = oRow.Cells("id_stawka_vat_column").Value Then
                    val_Stawka_VAT = oCtr_Stawka_VAT.stawka_vat
                End If

            Next

            With oRow

                ' With rate 23, quantity 2, purchase price 10.00, pack size 1 and retail price
                ' 15.00: netto 20.00, VAT 4.60, brutto 24.60, retail 30.00.
                .Cells("netto_column").Value = Math.Round(.Cells("ilosc_column").Value * .Cells("cena_zakupu_column").Value, 2)
                ' VAT rounds halves away from zero, so 0.125 becomes 0.13, while the other columns
                ' use Math.Round's default rounding of halves to even.
                .Cells("vat_column").Value = Math.Round(CDec(.Cells("netto_column").Value * val_Stawka_VAT / 100), 2, MidpointRounding.AwayFromZero)
                .Cells("brutto_column").Value = Math.Round(.Cells("netto_column").Value + .Cells("vat_column").Value, 2)

                .Cells("detaliczna_column").Value = Math.Round(.Cells("ilosc_column").Value * .Cells("ilosc_w_opakowaniu_column").Value * .Cells("cena_detaliczna_column").Value, 2)
                ' Takes the share rate/(100+rate) of the retail amount, rounded to four places
                ' before multiplying; rate 23 gives 0.1870, so 30.00 yields 5.61.
                .Cells("vat_detaliczny_column").Value = Math.Round(.Cells("detaliczna_column").Value * Math.Round(val_Stawka_VAT / (100 + val_Stawka_VAT), 4), 2)
                ' Margin is retail minus net purchase minus retail VAT: 30.00 - 20.00 - 5.61 =
                ' 4.39.
                .Cells("marza_column").Value = Math.Round(.Cells("detaliczna_column").Value - .Cells("netto_column").Value - .Cells("vat_detaliczny_column").Value, 2)

                ' Avoids dividing by zero when no retail price is set; the percent is then 0.
                If .Cells("detaliczna_column").Value <> 0 Then
                    .Cells("procent_column").Value = Math.Round(1 - .Cells("brutto_column").Value / .Cells("detaliczna_column").Value, 3)
                Else
                    .Cells("procent_column").Value = 0
                End If


            End With

            ' Header totals are refreshed after every row computation.
            Me.Wyswietl_sumy()

        End If

    End Sub

    ''' <summary>
    ''' Recomputes the row before checking, so the derived cells are current even when validation
    ''' cancels.
    ''' </summary>
    Private Sub GridMyDataGridView_myValidatingRowsCell(ByVal sender As Object, ByVal e As ValidatingRowsCellEventArgs) Handles GridMyDataGridView.myValidatingRowsCell

        ' sprawdza poprawność wartości wpisywanych do gridu... 

        Dim cell As DataGridViewCell = e.oDataGridViewCell
        Dim grid As DataGridView = CType(sender, DataGridView)

        ' Oblicza wartość wiersza gridu...

        Dim currentCtr As DataGridViewRow = Me.GridMyDataGridView.Rows(cell.RowIndex)
        Me.Oblicz(currentCtr)

        Select Case LCase(grid.Columns(cell.ColumnIndex).DataPropertyName)

            Case "id_arkusz_kontrolny"

            Case "id_stawka_vat"

                ' Only a missing rate id blocks leaving the cell; every other listed column is
                ' accepted as typed.
                If cell.Value Is DBNull.Value Then

                    cell.ErrorText = "Nieprawidłowa stawka VAT !"
                    e.Cancel = True

                End If

            Case "ilosc"

            Case "ilosc_w_opakowaniu"

            Case "cena_zakupu"

            Case "cena_detaliczna"

            Case "netto"

            Case "vat"

            Case "brutto"

            Case "detaliczna"

            Case "vat_detaliczny"

            Case "marza"

            Case "procent"

            Case Else
                ' A column bound to any property not listed above is reported in the main window's
                ' message area.
                Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & grid.Columns(cell.ColumnIndex).DataPropertyName)

        End Select

    End Sub

    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError

        ' Obsługuje błędy wprowadzania danych spoza aplikacji...
        Funkcje.MessageBox_Error("Wiersz zawiera nieprawidłowe dane !")

        e.Cancel = True

    End Sub

    Private Sub GridMyDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridMyDataGridView.CellEnter

        ' Oblicza wartość wiersza gridu

        Dim oDataGridRow As DataGridViewRow = Me.GridMyDataGridView.Rows(e.RowIndex)
        ' Entering any cell recomputes its row.
        Me.Oblicz(oDataGridRow)

        ' przejście na następny wiersz

        If e.ColumnIndex = 5 Then
            ' Entering column index 5 sends Left five times and Down once to the focused control,
            ' moving to column 0 of the next row.
            My.Computer.Keyboard.SendKeys("{LEFT 5}{DOWN 1}")
        End If

    End Sub

    Private Sub GridMyDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GridMyDataGridView.CellFormatting

        ' Sprawdza wartość komórki i ustawia dla wartości mniejszych niż 0 kolor czerwony...

        If e.ColumnIndex = 11 Or e.ColumnIndex = 12 Then

            ' Column indexes 11 and 12 are treated as the margin and percent columns; a negative
            ' value turns that cell red in both normal and selected states, and anything else
            ' turns it black.
            If Me.GridMyDataGridView.Rows(e.RowIndex).Cells("marza_column").Value < 0 And e.ColumnIndex = 11 Then

                e.CellStyle.ForeColor = Color.Red
                e.CellStyle.SelectionForeColor = Color.Red

            ElseIf Me.GridMyDataGridView.Rows(e.RowIndex).Cells("procent_column").Value < 0 And e.ColumnIndex = 12 Then

                e.CellStyle.ForeColor = Color.Red
                e.CellStyle.SelectionForeColor = Color.Red

            Else

                e.CellStyle.ForeColor = Color.Black
                e.CellStyle.SelectionForeColor = Color.Black

            End If

        End If

    End Sub

    Private Sub DziennikiBindingNavigator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DziennikiBindingNavigator.Load

    End Sub
End Class
