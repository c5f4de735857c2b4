Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

''' <summary>
''' Automatic posting (Dzienniki › Automatyczne dekretowanie…) and the posting templates
''' (Szablony księgowań), through their forms. Each test keeps to its own symbols in the year 2045
''' (the attribute import: 2046 and 2047; the schemes that read another program's database: 2048).
''' </summary>
Public Class DekretowanieTests
    ''' <summary>
    ''' Year given to RokBilansowy in the constructor and used for the dates the tests build (New
    ''' Date(Rok, …)); the literal 45 suffixes in symbols and the years written into CSV text do not
    ''' follow a change of it.
    ''' </summary>
    Private Const Rok As Integer = 2045
    ''' <summary>
    ''' Id of the year that Dziennik, Rejestr, Faktura, Wzorzec's journal and Dekretuj work in; a
    ''' test that assigns another year here before calling them moves their rows into that year,
    ''' while Konto and Okres take the year as an argument.
    ''' </summary>
    Private id_ob As Integer

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test starts here with id_ob set to the
    ''' year Rok, whatever an earlier test assigned to it.
    ''' </summary>
    Public Sub New()
        Srodowisko.UruchomZRokiem()
        id_ob = RokBilansowy(Rok)
    End Sub

    ''' <summary>
    ''' Resolves the period id from the year id and a month number; callers pass the month of a date
    ''' (Okres(id_ob, od.Month)), so a date range is placed in the period of its first day.
    ''' </summary>
    Private Function Okres(ByVal id_okres_bilansowy As Integer, ByVal miesiac As Integer) As Integer
        Return CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", id_okres_bilansowy, miesiac))
    End Function

    ''' <summary>A new row of the table: required columns get ""/0, then the given name/value pairs.</summary>
    Private Function Wiersz(ByVal tabela As DataTable, ByVal ParamArray pola() As Object) As DataRow
        Dim r As DataRow = tabela.NewRow()
        For Each c As DataColumn In tabela.Columns
            ' A column that disallows DBNull and is still DBNull after NewRow (no DefaultValue)
            ' gets "" if it is a string, else zero converted to its type, so Rows.Add does not
            ' throw NoNullAllowedException; columns with a default keep it, and auto-increment and
            ' read-only ones are left to the database.
            If Not c.AllowDBNull AndAlso Not c.AutoIncrement AndAlso Not c.ReadOnly AndAlso r(c) Is DBNull.Value Then
                r(c) = If(c.DataType Is GetType(String), CObj(""), Convert.ChangeType(0, c.DataType))
            End If
        Next
        ' The rest of pola is read as name, value pairs that overwrite those fills: Wiersz(t,
        ' "konto", "330") sets konto to 330. An odd count leaves the last name without a value and
        ' throws IndexOutOfRangeException.
        For i As Integer = 0 To pola.Length - 1 Step 2
            r(CStr(pola(i))) = pola(i + 1)
        Next
        ' Adding the row puts it in the Added state, so a table adapter's Update inserts it; it is
        ' also returned, so callers can pass just this row to Update.
        tabela.Rows.Add(r)
        Return r
    End Function

    Private Function Konto(ByVal id_okres_bilansowy As Integer, ByVal symbol As String, Optional ByVal nazwa As String = "") As Integer
        ' Get-or-create: an existing account of that year and symbol is reused, so a test can call
        ' Konto for an account that a scheme or another helper may already have made.
        Dim id = Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", id_okres_bilansowy, symbol)
        If id Is Nothing Then
            Dim t As New DataSetKontaWykaz.kontaDataTable
            ' An empty name falls back to the symbol itself.
            Wiersz(t, "id_okres_bilansowy", id_okres_bilansowy, "konto", symbol, "nazwa_konta", If(nazwa = "", symbol, nazwa))
            Dim a As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            a.Update(t)
            ' Looked up again because the id is assigned by the database on insert.
            id = Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", id_okres_bilansowy, symbol)
        End If
        Return CInt(id)
    End Function

    Private Function Dziennik(ByVal symbol As String) As Integer
        Dim a As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' Inserted without looking for an existing journal of that symbol; the id is then read
        ' back by year and symbol.
        a.Insert(id_ob, symbol, 1, "Dziennik " & symbol)
        Return CInt(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", id_ob, symbol))
    End Function

    ''' <summary>A VAT register (typ 1 zakup, 2 sprzedaż) of the year.</summary>
    Private Function Rejestr(ByVal symbol As String, ByVal typ As Integer) As Integer
        ' Get-or-create as in Konto, so Faktura can call it for every invoice of the same
        ' register.
        Dim id_rejestr = Wartosc("SELECT id_rejestr FROM rejestry WHERE id_okres_bilansowy = @p0 AND rejestr = @p1", id_ob, symbol)
        If id_rejestr Is Nothing Then
            Dim t As New DataSetRejestryVAT.rejestryDataTable
            Dim ar As New DataSetRejestryVATTableAdapters.rejestryTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            ' Wiersz returns the new row, which is passed on its own to Update.
            ar.Update(Wiersz(t, "id_okres_bilansowy", id_ob, "rejestr", symbol, "typ_rejestru", typ, "nazwa_rejestru", symbol))
            id_rejestr = Wartosc("SELECT id_rejestr FROM rejestry WHERE id_okres_bilansowy = @p0 AND rejestr = @p1", id_ob, symbol)
        End If
        Return CInt(id_rejestr)
    End Function

    ''' <summary>An invoice of one 23% line in the register.</summary>
    Private Function Faktura(ByVal rejestr As String, ByVal typ As Integer, ByVal symbol_konta As String, ByVal numer As String,
                             ByVal data As Date, ByVal netto As Decimal) As Integer
        ' The invoice's period comes from the month of its date in the year id_ob.
        Dim id_okres = Okres(id_ob, data.Month)
        Dim af As New DataSetRejestryVATTableAdapters.fakturyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The register and the counterparty account are made on demand (Konto names the account
        ' "Kontrahent " plus the symbol). The same period id fills both period arguments, and the
        ' one date fills all three date arguments.
        af.Insert(id_okres, id_okres, Me.Rejestr(rejestr, typ), Nothing, Konto(id_ob, symbol_konta, "Kontrahent " & symbol_konta), 1, numer, "", data, data, data)
        ' The id is read back by invoice number; max picks the newest if a number repeats.
        Dim id_faktura = CInt(Wartosc("SELECT max(id_faktura) FROM faktury WHERE numer_faktury = @p0", numer))
        Dim av As New DataSetRejestryVATTableAdapters.vatTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The tax is 23% of netto rounded to two decimals (Math.Round rounds a midpoint to even):
        ' netto 100 gives 23 and gross 123; netto 50 gives 11.5 and gross 61.5; netto 200 gives 46
        ' and gross 246.
        av.Insert(id_faktura, Stawka23(), netto, Math.Round(netto * 0.23D, 2))
        Return id_faktura
    End Function

    Private Function Stawka23() As Integer
        ' Found by its opis text, so every 23% line of these tests shares this one rate row.
        Return CInt(Wartosc("SELECT id_stawka_vat FROM stawki_vat WHERE opis = '23'"))
    End Function

    Private Function Element(ByVal typ_miejsca As Integer, ByVal typ_elementu As Integer, ByVal symbol As String) As Integer
        ' Wzorzec uses element types 1 for the amount, 2 for the text, 3 for the remarks and 4 for
        ' the condition, each looked up within the place type and by symbol.
        Return CInt(Wartosc("SELECT id_element FROM elementy WHERE typ_miejsca = @p0 AND typ_elementu = @p1 AND symbol_elementu = @p2", typ_miejsca, typ_elementu, symbol))
    End Function

    ''' <summary>
    ''' A place, an operation and a pattern of the place type with its lines (strona, konto, kwota,
    ''' warunek, then name/value pairs of other columns), joined by a posting order into the journal
    ''' and register; returns id_miejsce, id_operacja.
    ''' </summary>
    Private Function Wzorzec(ByVal typ As Integer, ByVal symbol As String, ByVal dziennik As String, ByVal rejestr As String,
                             ByVal ParamArray linie()() As Object) As Integer()
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        Dim am As New DataSetDekretowanieTableAdapters.miejscaTableAdapter With {.Connection = polaczenie}
        ' The one symbol is prefixed M, O and W for place, operation and pattern, so Wzorzec(1,
        ' "P45", …) makes MP45, OP45 and WP45, the names other tests then search for.
        am.Insert(typ, "M" & symbol, "Miejsce " & symbol, Nothing, Nothing, "")
        Dim ao As New DataSetDekretowanieTableAdapters.operacjeTableAdapter With {.Connection = polaczenie}
        ao.Insert(typ, "O" & symbol, "Operacja " & symbol)
        Dim aw As New DataSetDekretowanieTableAdapters.wzorce_ksiegowanTableAdapter With {.Connection = polaczenie}
        aw.Insert(typ, "W" & symbol, "Wzorzec " & symbol, "")
        ' The ids are read back by these symbols, which the tests keep unique.
        Dim id_miejsce = CInt(Wartosc("SELECT id_miejsce FROM miejsca WHERE symbol_miejsca = @p0", "M" & symbol))
        Dim id_operacja = CInt(Wartosc("SELECT id_operacja FROM operacje WHERE symbol_operacji = @p0", "O" & symbol))
        Dim id_wzorzec = CInt(Wartosc("SELECT id_wzorzec_ksiegowania FROM wzorce_ksiegowan WHERE symbol_wzorca_ksiegowania = @p0", "W" & symbol))
        Dim ap As New DataSetDekretowanieTableAdapters.wzorce_ksiegowan_pozycjeTableAdapter With {.Connection = polaczenie}
        ' Each line array gives strona, konto, the amount element symbol and the condition element
        ' symbol; anything after index 3 is further column name/value pairs appended to the row,
        ' such as the payroll test's "skladnik" and "zaklad".
        For Each l In linie
            ' A new table per line, so each Update inserts only that line.
            Dim tp As New DataSetDekretowanie.wzorce_ksiegowan_pozycjeDataTable
            ' The text element depends on the place type (1 "Numer faktury", 2 "Składnik",
            ' otherwise "Treść") and the remarks element is always "Uwagi"; the amount and
            ' condition come from the line.
            Wiersz(tp, New Object() {"id_wzorzec_ksiegowania", id_wzorzec, "strona", l(0), "konto", l(1),
                   "id_element_kwota", Element(typ, 1, CStr(l(2))), "id_element_tresc", Element(typ, 2, If(typ = 1, "Numer faktury", If(typ = 2, "Składnik", "Treść"))),
                   "id_element_uwagi", Element(typ, 3, "Uwagi"), "id_element_warunek", Element(typ, 4, CStr(l(3)))}.Concat(l.Skip(4)).ToArray())
            ap.Update(tp)
        Next
        Dim tk As New DataSetDekretowanie.polecenia_ksiegowaniaDataTable
        ' The posting order ties the place and operation to the pattern, and names the journal and
        ' the register by symbol, not by id.
        Wiersz(tk, "id_miejsce", id_miejsce, "id_operacja", id_operacja, "id_wzorzec_ksiegowania", id_wzorzec,
               "dziennik", dziennik, "rejestr", rejestr, "typ_miejsca", typ)
        Dim ak As New DataSetDekretowanieTableAdapters.polecenia_ksiegowaniaTableAdapter With {.Connection = polaczenie}
        ak.Update(tk)
        ' Callers use these two ids to pick the place and operation in the template windows and to
        ' attach a source database in BazaObca.
        Return {id_miejsce, id_operacja}
    End Function

    ''' <summary>
    ''' The grid painted once (under Mono it binds its rows then); a row still pending from before
    ''' is dropped.
    ''' </summary>
    Private Sub Narysuj(ByVal siatka As myDataGridView, ByVal bs As BindingSource)
        ' Refresh paints the grid now, without waiting for a message loop.
        siatka.Refresh()
        ' ToList copies the pending new rows first, because CancelEdit on a new DataRowView
        ' removes it from the list being enumerated.
        For Each x In bs.Cast(Of DataRowView).Where(Function(r) r.IsNew).ToList()
            x.CancelEdit()
        Next
    End Sub

    ''' <summary>A row typed into the grid and saved by the grid's own save pass.</summary>
    Private Sub Dodaj(ByVal siatka As myDataGridView, ByVal bs As BindingSource, ByVal ParamArray pola() As Object)
        ' The row goes straight into the DataTable behind the BindingSource, whose list must be a
        ' DataView, skipping cell editing; Zapisz then raises CurrentChanged so the grid's own
        ' save logic writes it.
        Narysuj(siatka, bs)
        Wiersz(CType(bs.List, DataView).Table, pola)
        Zapisz(bs)
    End Sub

    ''' <summary>The row added twice: the database refuses the repeat, which keeps the window's reason.</summary>
    Private Sub DodajDwaRazy(ByVal siatka As myDataGridView, ByVal bs As BindingSource, ByVal powod As String, ByVal ParamArray pola() As Object)
        Dodaj(siatka, bs, pola)
        Dodaj(siatka, bs, pola)
        ' The refusal is read from the RowError of the table's last row, which is the repeated
        ' one, since both rows were appended in order.
        Assert.Contains(powod, CType(bs.List, DataView).Table.Rows.Cast(Of DataRow).Last().RowError)
    End Sub

    ''' <summary>The current row moves: the grid's save pass (myDataGridView's CurrentChanged handler) runs.</summary>
    Private Sub Zapisz(ByVal bs As BindingSource)
        ' OnCurrentChanged is protected, so it is invoked by reflection; the position does not
        ' move, and only the CurrentChanged handlers run.
        GetType(BindingSource).GetMethod("OnCurrentChanged", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bs, {EventArgs.Empty})
    End Sub

    ''' <summary>The grid's cursor on the row whose column has the value.</summary>
    Private Sub Idz(ByVal siatka As myDataGridView, ByVal bs As BindingSource, ByVal kolumna As String, ByVal wartosc As Object)
        Narysuj(siatka, bs)
        ' Find gives the index of the row with that column value in the binding source's list; the
        ' cursor moves there.
        bs.Position = bs.Find(kolumna, wartosc)
        ' The current cell goes to the first visible cell of the grid row bound to that item,
        ' since DataGridView refuses an invisible current cell; First throws if no grid row is
        ' bound to bs.Current.
        siatka.CurrentCell = siatka.Rows.Cast(Of DataGridViewRow).First(Function(r) r.DataBoundItem Is bs.Current).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    Private Sub Klawisz(ByVal kontrolka As Control, ByVal klawisz As Keys)
        ' OnKeyDown is protected; invoking it by reflection runs the control's KeyDown handling
        ' (F3, F4, F5, F9 and F12 in these tests) without focus or a message loop. Modifiers
        ' travel in the Keys value, as in Keys.Enter Or Keys.Control.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New KeyEventArgs(klawisz)})
    End Sub

    Private Sub Waliduj(ByVal kontrolka As Control)
        ' Raises Validating as leaving the control would, with a fresh CancelEventArgs; whether a
        ' handler cancels is not looked at.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>Answers a (Mono) file dialog with the path.</summary>
    Private Sub WskazPlik(ByVal okno As Form, ByVal sciezka As String)
        ' The dialog's window keeps its FileDialog in a private field named owner; that dialog's
        ' private combo box and open/save button are then reached by their field names.
        Dim dialog = okno.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy).GetValue(okno)
        Dim pole = Function(nazwa As String) GetType(FileDialog).GetField(nazwa, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        CType(pole("fileNameComboBox"), ComboBox).Text = sciezka
        ' The click answers the dialog with the path just put into the combo box.
        CType(pole("openSaveButton"), Button).PerformClick()
    End Sub

    Private Function Suma(ByVal id_dziennik As Integer) As Decimal
        ' Totals side 1 (strona = 1) of every document in the journal, so a balanced document
        ' counts once: an invoice of 100 net adds its 123 gross. coalesce turns an empty journal
        ' into 0.
        Return CDec(Wartosc("SELECT coalesce(sum(x.kwota), 0) FROM dekrety x JOIN dokumenty d ON d.id_dokument = x.id_dokument WHERE d.id_dziennik = @p0 AND x.strona = 1", id_dziennik))
    End Function

    Private Function Dokumentow(ByVal id_dziennik As Integer) As Integer
        Return CInt(Wartosc("SELECT count(*) FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
    End Function

    ''' <summary>
    ''' The other programs' database (stubs/ProgramyZewnetrzne) made fresh by its create.sh and filled
    ''' with the rows (wstaw: an INSERT with @p0...), registered in "Bazy" and given to the place with
    ''' the card number (numer_magazynu) and infix.
    ''' </summary>
    Private Sub BazaObca(ByVal id_miejsce As Integer, ByVal numer_karty As Object, ByVal infiks As String, ByVal nazwa As String,
                         ByVal wstaw As String, ByVal ParamArray wiersze()() As Object)
        ' BazaTestowa joined with the test's own suffix, so each test gets a separate source
        ' database.
        Dim baza = BazaTestowa & "_" & nazwa
        ' The script is found from the compile-time path of this source file (Plik uses
        ' CallerFilePath), two folders up and then into stubs/ProgramyZewnetrzne, so the source
        ' tree must be present where the tests run.
        Dim skrypt = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(Plik()), "..", "..", "stubs", "ProgramyZewnetrzne", "create.sh"))
        Dim p = Process.Start(New ProcessStartInfo("bash", skrypt & " " & baza) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Output is read before WaitForExit and becomes the assertion message shown when the
        ' script exits with a non-zero code.
        Dim wyjscie = p.StandardOutput.ReadToEnd() & p.StandardError.ReadToEnd()
        p.WaitForExit()
        Assert.True(p.ExitCode = 0, wyjscie)
        ' Same server and credentials as the program's own connection, with only the catalog
        ' replaced by the new database.
        Using polaczenie As New SqlClient.SqlConnection(New SqlClient.SqlConnectionStringBuilder(Stan.oBazaDanych.ConnectionString()) With {.InitialCatalog = baza}.ConnectionString)
            polaczenie.Open()
            For Each w In wiersze
                Using polecenie As New SqlClient.SqlCommand(wstaw, polaczenie)
                    ' Each row's values bind to @p0, @p1, … by position, matching the placeholders
                    ' of wstaw (WstawWyplate has nine).
                    For i As Integer = 0 To w.Length - 1
                        polecenie.Parameters.AddWithValue("@p" & i, w(i))
                    Next
                    polecenie.ExecuteNonQuery()
                End Using
            Next
        End Using
        Dim ab As New DataSetDekretowanieTableAdapters.bazyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The database is registered under the local server and its name; the newest registration
        ' with that name is then linked to the place.
        ab.Insert("127.0.0.1", baza)
        Dim t As New DataSetDekretowanie.miejscaDataTable
        Dim am As New DataSetDekretowanieTableAdapters.miejscaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        am.Fill(t, -1)
        ' First throws if the place is not among the rows Fill returned.
        Dim r = t.First(Function(x) x.id_miejsce = id_miejsce)
        r.id_baza = CInt(Wartosc("SELECT max(id_baza) FROM bazy WHERE baza = @p0", baza))
        ' A card number of Nothing is stored as DBNull.
        r("numer_magazynu") = If(numer_karty, DBNull.Value)
        ' The infix stands in for XX in the pattern's accounts, as the assertions show: infix 01
        ' turns 404-XX into 404-01, and 48 turns 010-XX into 010-48.
        r.infiks_xx = infiks
        am.Update(r)
    End Sub

    Private Shared Function Plik(<CallerFilePath> Optional ByVal sciezka As String = "") As String
        ' CallerFilePath fills sciezka at compile time with the full path of this source file.
        Return sciezka
    End Function

    Private Const WstawWyplate As String = "INSERT INTO dbo.wyplaty (numer_karty, numer_listy, data_wyplaty, operacja, zaklad, wydzial, dzial, skladnik, kwota) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)"

    ''' <summary>Runs a scheme over the range in the posting window and saves it; returns the message texts.</summary>
    Private Function Dekretuj(ByVal dekret As String, ByVal od As Date, ByVal do_ As Date, ByVal sprawdz As Action(Of FormDekretowanie)) As List(Of String)
        ' The period comes from the start date's month. The scheme, range and prepare come before
        ' sprawdz sees the form, and the save comes after, so sprawdz inspects the prepared
        ' buffer.
        Return NaFormularzu(New FormDekretowanie(id_ob, Okres(id_ob, od.Month)),
            Sub(f)
                f.ComboBoxDekret.SelectedValue = dekret
                f.DateTimePickerData_od.Value = od
                f.DateTimePickerData_do.Value = do_
                f.ButtonPrzygotuj_dekret.PerformClick()
                sprawdz(f)
                f.ButtonZapisz_dekret.PerformClick()
            End Sub)
    End Function

    ' ------------------------------------------------------------------ Automatyczne dekretowanie
    <Fact>
    Public Sub DekretFakturSprzedazyPokazujeBrakujaceKontaIZapisujeSieDoDziennika()
        ' A year of its own: the VAT accounts 700/222 of the scheme are missing there.
        id_ob = RokBilansowy(2044)
        Dim id_dziennik = Dziennik("SA44")
        Konto(id_ob, "700")
        ' 100 net at 23% gives 123 gross, the journal total checked after saving.
        Faktura("SA44", 2, "201-4401", "FS 1/03/44", New Date(2044, 3, 10), 100D)
        Dim marzec = Okres(id_ob, 3)

        Dim komunikaty = NaFormularzu(New FormDekretowanie(id_ob, marzec),
            Sub(f)
                f.ComboBoxDekret.SelectedValue = "fk_dekretowanie_wykonaj_dekret_01"
                f.DateTimePickerData_od.Value = New Date(2044, 3, 1)
                f.DateTimePickerData_do.Value = New Date(2044, 3, 31)
                f.ButtonPrzygotuj_dekret.PerformClick()
                Assert.Equal(2, f.DataSetDekretowanie.fk_dekretowanie_bufor.Rows.Count)
                Assert.Equal("Brakujące konta", f.TabPageBrakujaceKonta.Text)
                ' Symbols are compared trimmed.
                Assert.Contains("222", f.DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont.Select(Function(r) Trim(r.konto)))
                Assert.Equal(id_dziennik, CInt(f.ComboBoxDziennik.SelectedValue))
                Assert.True(f.ButtonZapisz_dekret.Enabled)
                f.ButtonZapisz_dekret.PerformClick()
                ' The save disables its own button, so this window cannot save the same buffer
                ' twice.
                Assert.False(f.ButtonZapisz_dekret.Enabled)
            End Sub)

        Assert.Contains("Dekret został zapisany.", komunikaty)
        Assert.Equal(1, Dokumentow(id_dziennik))
        Assert.Equal(123D, Suma(id_dziennik))
        ' Saving created the missing account 222 in this year.
        Assert.NotNull(Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '222'", id_ob))
    End Sub

    ' ------------------------------------------------------------------ Automatyczne dekretowanie wyciągów bankowych, Uzupełnij konta
    <Fact>
    Public Sub WyciagBankowyZPlikuMazowiaPoUzupelnieniuKontZapisujeSie()
        Dim id_dziennik = Dziennik("WB45")
        Konto(id_ob, "131-45", "Rachunek bieżący")
        Konto(id_ob, "202-4501", "Dostawca")
        Konto(id_ob, "203-4501", "Odbiorca")
        Dim tr As New DataSetRozrachunki.rachunki_bankoweDataTable
        ' The import procedure and the code page belong to the bank account row; "mazovia" matches
        ' the encoding the statement file is written in below.
        Wiersz(tr, "id_okres_bilansowy", id_ob, "symbol_rachunku", "RB45", "numer_rachunku", "11 2222 3333",
               "dziennik", "WB45", "konto", "131-45", "procedura_importu", "fk_dekretowanie_import_wyciagu_csv",
               "strona_kodowa_importu", "mazovia")
        Dim ar As New DataSetRozrachunkiTableAdapters.rachunki_bankoweTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ar.Update(tr.Rows(0))
        Dim id_rachunek = CInt(Wartosc("SELECT id_rachunek_bankowy FROM rachunki_bankowe WHERE symbol_rachunku = 'RB45'"))

        Dim plik = Path.Combine(Path.GetTempPath(), "wyciag_" & Guid.NewGuid().ToString("N") & ".txt")
        ' A header line, then a payment of -250,00 with a decimal comma and a receipt of 410.50
        ' with a decimal point. The account numbers carry spaces that are gone in konto_bankowe:
        ' 45 1000 0001 becomes 4510000001.
        File.WriteAllText(plik, "data;kwota;rachunek;kontrahent;kod;operacja;tytuł" & vbCrLf &
                                "2045-04-03;-250,00;45 1000 0001;Łódzka Spółka;PRZ;Przelew;Zapłata za fakturę" & vbCrLf &
                                "2045-04-04;410.50;45 1000 0002;Żółw Sp. z o.o.;WPL;Wpłata;Należność FS 7" & vbCrLf,
                          CSV.MazoviaEncoding.Mazovia)
        Dim kwiecien = Okres(id_ob, 4)
        Dim zamkniete As Boolean

        Dim komunikaty = NaFormularzu(New FormDekretowanieWyciagow(id_ob, kwiecien),
            Sub(f)
                f.MyComboBoxRachunekBankowy.SelectedValue = id_rachunek
                Assert.Equal(id_rachunek, CInt(f.MyComboBoxRachunekBankowy.SelectedValue))
                ' Obsluz answers the file dialog that the button opens with WskazPlik.
                Obsluz(Sub() f.ButtonWyborPliku.PerformClick(), okno:=Sub(o) WskazPlik(o, plik))
                Assert.Equal(plik, f.MyMaskedTextBoxPlikWyciagu.Text)
                Assert.Empty(Obsluz(Sub() f.ButtonPrzygotuj_dekret.PerformClick()))
                ' The file read in Mazovia keeps the Polish letters of the counterparties.
                Assert.Contains("Żółw Sp. z o.o.", f.DataSetDekretowanie.fk_dekretowanie_bufor.Select(Function(r) r.nazwa_kontrahenta))
                ' Neither counterparty has a ledger account yet, so two rows are missing, and
                ' saving stays off until Uzupełnij konta fills them.
                Assert.Equal(2, f.DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont.Rows.Count)
                Assert.False(f.ButtonZapisz_dekret.Enabled)
                Assert.True(f.MyButtonKonta.Enabled)

                ' Uzupełnij konta: the two counterparty bank accounts get their ledger accounts.
                Obsluz(Sub() f.MyButtonKonta.PerformClick(), okno:=
                    Sub(o)
                        Dim k = CType(o, FormDekretowanieWyciagowKonta)
                        Narysuj(k.GridMyDataGridView, k.KontabankoweBindingSource)
                        Assert.Equal(2, k.DataSetDekretowanie.konta_bankowe.Rows.Count)
                        ' The first typed in its cell: 999 is not in the chart, which opens; 202-4501 is chosen there.
                        Dim g = k.GridMyDataGridView
                        ' The row is picked by its bank account value.
                        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(w) w.DataBoundItem IsNot Nothing AndAlso
                                            CStr(CType(w.DataBoundItem, DataRowView)("konto_bankowe")) = "4510000001").Cells("konto_column")
                        g.BeginEdit(True)
                        g.EditingControl.Text = "999"
                        ' EndEdit checks the typed symbol. The handler given to Obsluz answers the
                        ' chart window it opens by filtering on 202-45, moving to 202-4501 and
                        ' pressing the navigator's Ent button.
                        Obsluz(Sub() g.EndEdit(), okno:=
                            Sub(w)
                                Dim wykaz = CType(w, FormKontaWykaz)
                                wykaz.Definuj_Filtr("202-45")
                                wykaz.KontaBindingSource.Position = wykaz.KontaBindingSource.Find("konto", "202-4501")
                                wykaz.KontaMyBindingNavigator.BindingNavigatorEnt.PerformClick()
                            End Sub)
                        ' The other row is set straight in the data and saved by Zapisz, without
                        ' the chart.
                        For Each r In k.DataSetDekretowanie.konta_bankowe
                            If r.konto_bankowe <> "4510000001" Then r.konto = "203-4501"
                        Next
                        Zapisz(k.KontabankoweBindingSource)
                        ' A slip: 998 typed over it, the chart closed without a choice; Esc takes the
                        ' typing back, and Esc then closes the window.
                        g.CurrentCell = g.Rows(0).Cells("konto_column")
                        g.BeginEdit(True)
                        g.EditingControl.Text = "998"
                        Obsluz(Sub() g.EndEdit(), okno:=Sub(w) w.Close())
                        For Each c In New Control() {g.EditingControl, g}
                            ' 0x100 is WM_KEYDOWN. PreProcessMessage is tried first, as a message
                            ' loop would, and only when it does not handle the key is the
                            ' protected WndProc invoked by reflection. The editing control gets
                            ' the key first, then the grid.
                            Dim m = Message.Create(c.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
                            If Not c.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {m})
                        Next
                        ' Read before k.Close, so it records whether Esc itself hid the window.
                        zamkniete = Not k.Visible
                        k.Close()
                    End Sub)
                Assert.True(zamkniete)

                ' A second prepare now finds no missing accounts and takes the journal from the
                ' bank account row.
                f.ButtonPrzygotuj_dekret.PerformClick()
                Assert.Equal(0, f.DataSetDekretowanie.fk_dekretowanie_wykaz_brakujacych_kont.Rows.Count)
                Assert.Equal(id_dziennik, CInt(f.MyComboBoxDziennik.SelectedValue))
                Assert.True(f.ButtonZapisz_dekret.Enabled)
                f.ButtonZapisz_dekret.PerformClick()
            End Sub)

        Assert.Contains("Dekret został zapisany.", komunikaty)
        Assert.Equal(2, Dokumentow(id_dziennik))
        ' 250 + 410.50: the -250,00 payment counts by its size, and both decimal separators were
        ' read.
        Assert.Equal(660.5D, Suma(id_dziennik))
        ' The payment lands as 250 on side 1 of the supplier account 202-4501.
        Assert.Equal(250D, CDec(Wartosc("SELECT x.kwota FROM dekrety x JOIN konta k ON k.id_konto = x.id_konto WHERE k.konto = '202-4501' AND k.id_okres_bilansowy = @p0 AND x.strona = 1", id_ob)))
    End Sub

    ' ------------------------------------------------------------------ Automatyczne dekretowanie przyrostowe
    <Fact>
    Public Sub DekretowaniePrzyrostoweDopisujeNoweIZmieniaZmienioneDokumenty()
        Dim id_dziennik = Dziennik("ZA45")
        Konto(id_ob, "400")
        Konto(id_ob, "221")
        ' 200 net gives 246 gross, the total after the first save.
        Dim id_faktura = Faktura("ZA45", 1, "202-4502", "FZ 1/05/45", New Date(Rok, 5, 6), 200D)
        Dim maj = Okres(id_ob, 5)
        ' Both windows choose the same scheme and month, so the second run compares against what
        ' the first one saved.
        Dim przygotuj = Sub(f As FormDekretowaniePrzyrostowe)
                            f.myComboBoxDekret.SelectedValue = "fk_dekretowanie_wykonaj_dekret_przyrostowy_02"
                            f.myComboBoxMiesiac.SelectedValue = maj
                            f.myButtonPrzygotuj_dekret.PerformClick()
                        End Sub

        Dim komunikaty = NaFormularzu(New FormDekretowaniePrzyrostowe(id_ob, maj),
            Sub(f)
                przygotuj(f)
                Assert.Equal("Nowe dokumenty", f.TabPageDekretyDoDodania.Text)
                f.myButtonZapisz_dekret.PerformClick()
            End Sub)
        Assert.Contains("Dekret został zapisany.", komunikaty)
        Assert.Equal(246D, Suma(id_dziennik))

        ' At the source: the invoice grows, a second one comes.
        Dim av As New DataSetRejestryVATTableAdapters.vatTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' A second VAT line of 100 + 23 on the booked invoice raises its gross from 246 to 369.
        av.Insert(id_faktura, Stawka23(), 100D, 23D)
        ' A new invoice of 50 net, 61.5 gross.
        Faktura("ZA45", 1, "202-4502", "FZ 2/05/45", New Date(Rok, 5, 20), 50D)

        komunikaty = NaFormularzu(New FormDekretowaniePrzyrostowe(id_ob, maj),
            Sub(f)
                przygotuj(f)
                Assert.Equal("Nowe dokumenty", f.TabPageDekretyDoDodania.Text)
                Assert.Equal("Niezgodne dokumenty", f.TabPageDekretyDoZmodyfikowania.Text)
                Assert.Equal(2, f.DataSetDekretowanieDekretyDoZmodyfikowania.fk_dekretowanie_bufor.Rows.Count)
                f.myButtonZapisz_dekret.PerformClick()
            End Sub)
        Assert.Contains("Dekret został zapisany.", komunikaty)
        ' Still two documents: the changed invoice keeps one document and the new invoice adds
        ' one.
        Assert.Equal(2, Dokumentow(id_dziennik))
        ' 246 + 123 + 61.5 = 430.5.
        Assert.Equal(246D + 123D + 61.5D, Suma(id_dziennik))
    End Sub

    ' ------------------------------------------------------------------ account attributes from a source database
    <Fact>
    Public Sub ImportAtrybutowPrzenosiAtrybutyKontZPoprzedniegoRoku()
        Dim rok1 = RokBilansowy(2046)
        Dim rok2 = RokBilansowy(2047)
        ' Creates the attribute kind EMAIL46 in the given year and returns its id.
        Dim rodzaj = Function(id_rok As Integer) As Integer
                         Dim tr As New DataSetKonta.rodzaje_atrybutowDataTable
                         Dim ar As New DataSetKontaTableAdapters.rodzaje_atrybutowTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
                         ar.Update(Wiersz(tr, "id_okres_bilansowy", id_rok, "rodzaj_atrybutu", "EMAIL46"))
                         Return CInt(Wartosc("SELECT id_rodzaj_atrybutu FROM rodzaje_atrybutow WHERE id_okres_bilansowy = @p0 AND rodzaj_atrybutu = 'EMAIL46'", id_rok))
                     End Function
        Dim aa As New DataSetKontaTableAdapters.atrybuty_kontTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        aa.Insert(rodzaj(rok1), Konto(rok1, "204-4601", "Klient A"), "a@klient.pl")
        aa.Insert(rodzaj(rok1), Konto(rok1, "204-4602", "Klient B"), "b@klient.pl")
        ' This year: A already has an older address; B continues under a new symbol.
        aa.Insert(rodzaj(rok2), Konto(rok2, "204-4601", "Klient A"), "stary@klient.pl")
        Dim tk As New DataSetKontaWykaz.kontaDataTable
        Dim ak As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' konto_poprzednie links this year's 204-4702 to last year's 204-4602. So B's attribute is
        ' offered as new under the new symbol, while A, which has the same symbol in both years
        ' with another value, is offered for change.
        Wiersz(tk, "id_okres_bilansowy", rok2, "konto", "204-4702", "konto_poprzednie", "204-4602", "nazwa_konta", "Klient B")
        ak.Update(tk)

        Dim komunikaty = NaFormularzu(New FormDekretowanieAtrybutow(rok2),
            Sub(f)
                f.myComboBoxDekret.SelectedValue = "fk_dekretowanie_wykonaj_import_01"
                f.myButtonPrzygotuj_dekret.PerformClick()
                Assert.Equal("Nowe atrybuty", f.TabPageInsert.Text)
                Assert.Equal("Atrybuty do zmiany", f.TabPageUpdate.Text)
                Assert.Equal("204-4702", f.DataSetDekretowanieInsert.fk_dekretowanie_wykaz_atrybutow.Single().konto)
                Assert.Equal("204-4601", f.DataSetDekretowanieUpdate.fk_dekretowanie_wykaz_atrybutow.Single().konto)
                f.myButtonZapisz_dekret.PerformClick()
            End Sub)

        Assert.Contains("Atrybuty zostały zapisane.", komunikaty)
        Dim atrybut = Function(symbol As String) Wartosc("SELECT a.atrybut_konta FROM atrybuty_kont a JOIN konta k ON k.id_konto = a.id_konto WHERE k.id_okres_bilansowy = @p0 AND k.konto = @p1", rok2, symbol)
        ' A's older value is replaced and B's is carried over to its new symbol.
        Assert.Equal("a@klient.pl", atrybut("204-4601"))
        Assert.Equal("b@klient.pl", atrybut("204-4702"))
    End Sub

    ' ------------------------------------------------------------------ Szablony księgowań › Bazy danych
    <Fact>
    Public Sub RejestrBazZrodlowychZapisujeSerwerIBaze()
        ' One row typed and saved through the grid's save pass; its server column is then read
        ' back.
        NaFormularzu(New FormDekretowanieBazy(),
            Sub(f) Dodaj(f.GridMyDataGridView, f.BazyBindingSource, "serwer", "127.0.0.1", "baza", "zrodlo_place_45"))
        Assert.Equal("127.0.0.1", Wartosc("SELECT serwer FROM bazy WHERE baza = 'zrodlo_place_45'"))
    End Sub

    ' ------------------------------------------------------------------ Polecenia księgowania, Miejsca, Operacje, Wzorce księgowań and their lines
    <Fact>
    Public Sub SlownikiMiejscOperacjiWzorcowIPolecenTworzaDekretSzablonu()
        ' Each symbol (the posting order: place and operation) typed twice; the repeat is refused.
        NaFormularzu(New FormDekretowanieMiejsca(1), Sub(f) DodajDwaRazy(f.GridMyDataGridView, f.MiejscaBindingSource, "- powtórzony jest symbol miejsca,", "symbol_miejsca", "MS45", "nazwa_miejsca", "Sklep 45", "id_baza", -1))
        NaFormularzu(New FormDekretowanieOperacje(1), Sub(f) DodajDwaRazy(f.GridMyDataGridView, f.OperacjeBindingSource, "- powtórzony jest symbol operacji,", "symbol_operacji", "OS45", "nazwa_operacji", "Zakup towaru"))
        NaFormularzu(New FormDekretowanieWzorceKsiegowan(1),
            Sub(f) DodajDwaRazy(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "- powtórzony jest symbol wzorca księgowania,", "symbol_wzorca_ksiegowania", "WS45", "nazwa_wzorca_ksiegowania", "Zakup", "kierunek", ""))
        NaFormularzu(New FormDekretowanieWzorceKsiegowan(1),
            Sub(f)
                ' The cursor stands on WS45 before F5 is sent to the grid.
                Idz(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "symbol_wzorca_ksiegowania", "WS45")
                ' F5: the pattern's lines.
                Dim otwarte = False
                ' No message comes out, and otwarte proves that the window F5 opens was handled.
                Assert.Empty(Obsluz(Sub() Klawisz(f.GridMyDataGridView, Keys.F5), okno:=
                    Sub(o)
                        otwarte = True
                        Dim p = CType(o, FormDekretowanieWzorceKsiegowanPozycje)
                        ' Only strona, konto and the amount element are given; the text, remarks
                        ' and condition are left to the window, which the last assertion checks.
                        Dodaj(p.GridMyDataGridView, p.WzorceksiegowanpozycjeBindingSource, "strona", 1, "konto", "330", "id_element_kwota", Element(1, 1, "Netto"))
                        Dodaj(p.GridMyDataGridView, p.WzorceksiegowanpozycjeBindingSource, "strona", 2, "konto", "KONTRAHENT", "id_element_kwota", Element(1, 1, "Netto"))
                        p.Close()
                    End Sub))
                Assert.True(otwarte)
            End Sub)
        Dim id_miejsce = CInt(Wartosc("SELECT id_miejsce FROM miejsca WHERE symbol_miejsca = 'MS45'"))
        Dim id_operacja = CInt(Wartosc("SELECT id_operacja FROM operacje WHERE symbol_operacji = 'OS45'"))
        Dim id_wzorzec = CInt(Wartosc("SELECT id_wzorzec_ksiegowania FROM wzorce_ksiegowan WHERE symbol_wzorca_ksiegowania = 'WS45'"))
        NaFormularzu(New FormDekretowaniePoleceniaKsiegowania(1),
            Sub(f) DodajDwaRazy(f.GridMyDataGridView, f.PoleceniaksiegowaniaBindingSource, "- powtórzony jest symbol miejsca i symbol operacji,", "id_miejsce", id_miejsce,
                                "id_operacja", id_operacja, "id_wzorzec_ksiegowania", id_wzorzec, "dziennik", "ZS45", "rejestr", "", "infiks_yy", ""))

        Dim a As New DataSetDekretowanieTableAdapters.fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The template's lines for this place and operation in the year id_ob, each carrying the
        ' journal of its posting order.
        Dim linie = a.GetData(id_miejsce, id_operacja, id_ob)
        Assert.Equal(2, linie.Rows.Count)
        ' Ordered by side: 330 on side 1, KONTRAHENT on side 2.
        Assert.Equal({"330", "KONTRAHENT"}, linie.OrderBy(Function(r) r.strona).Select(Function(r) Trim(r.konto)).ToArray())
        Assert.All(linie, Sub(r) Assert.Equal("ZS45", Trim(r.dziennik)))
        ' New lines take the type's default elements for the ones not chosen.
        Assert.All(linie, Sub(r) Assert.Equal("Zawsze", r.symbol_elementu_warunek))
    End Sub

    ' ------------------------------------------------------------------ a pattern's copy (F12)
    <Fact>
    Public Sub PowielenieWzorcaKopiujeGoZPozycjami()
        ' Pattern WP45 of place type 1 with two lines, journal ZP45 and no register.
        Wzorzec(1, "P45", "ZP45", "", {1, "401", "Netto", "Zawsze"}, {2, "KONTRAHENT", "Netto", "Zawsze"})
        Dim komunikaty = NaFormularzu(New FormDekretowanieWzorceKsiegowan(1),
            Sub(f)
                Idz(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "symbol_wzorca_ksiegowania", "WP45")
                ' F12 asks whether to copy the current pattern; the copy becomes current with the
                ' suffix (K).
                Klawisz(f.GridMyDataGridView, Keys.F12)
                Assert.Equal("WP45(K)", Trim(CType(f.WzorceksiegowanBindingSource.Current, DataRowView)("symbol_wzorca_ksiegowania")))
                ' A second copy of the pattern takes the next free symbol.
                Idz(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "symbol_wzorca_ksiegowania", "WP45")
                Klawisz(f.GridMyDataGridView, Keys.F12)
                ' The second copy of the same pattern gets (K2), since (K) is taken.
                Assert.Equal("WP45(K2)", Trim(CType(f.WzorceksiegowanBindingSource.Current, DataRowView)("symbol_wzorca_ksiegowania")))
                ' The reloaded window goes on: F5 opens the copy's lines, and it closes without a question.
                Klawisz(f.GridMyDataGridView, Keys.F5)
                f.Close()
            End Sub, okno:=Sub(o) o.Close())
        ' Only the two copy questions are reported; closing the window asks nothing.
        Assert.Equal({"Utworzyć kopię wskazanego wzorca księgowania?", "Utworzyć kopię wskazanego wzorca księgowania?"}, komunikaty)
        ' The first copy carries both lines of WP45.
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM wzorce_ksiegowan_pozycje p JOIN wzorce_ksiegowan w ON w.id_wzorzec_ksiegowania = p.id_wzorzec_ksiegowania WHERE w.symbol_wzorca_ksiegowania = 'WP45(K)'")))
    End Sub

    ' ------------------------------------------------------------------ a pattern's export (F3) and import (F4)
    <Fact>
    Public Sub WzorzecEksportowanyDoXmlWracaImportemJakoNowyWzorzec()
        Wzorzec(1, "X45", "ZX45", "", {1, "402", "Brutto", "Kwota dodatnia"}, {2, "KONTRAHENT", "Brutto", "Zawsze"})
        ' A fresh temp path. WskazPlik gives it to both the dialog of F3 and the dialog of F4, so
        ' F4 reads back what F3 wrote.
        Dim plik = Path.Combine(Path.GetTempPath(), "wzorzec_" & Guid.NewGuid().ToString("N") & ".xml")
        Dim komunikaty = NaFormularzu(New FormDekretowanieWzorceKsiegowan(1),
            Sub(f)
                Idz(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "symbol_wzorca_ksiegowania", "WX45")
                Klawisz(f.GridMyDataGridView, Keys.F3)
                Klawisz(f.GridMyDataGridView, Keys.F4)
                f.Close()
            End Sub, okno:=Sub(o) WskazPlik(o, plik))
        Assert.Equal(2, komunikaty.Count)   ' the export's and the import's question only

        Dim xml = XDocument.Load(plik)
        ' The root carries the pattern symbol, and each line is a pozycja element whose warunek
        ' holds the condition symbol, in line order.
        Assert.Equal("WX45", xml.Root.Attribute("symbol").Value)
        Assert.Equal({"Kwota dodatnia", "Zawsze"}, xml.Root.Elements("pozycja").Select(Function(p) p.Attribute("warunek").Value).ToArray())
        ' The import made a second pattern with the same lines, its symbol marked (the type has WX45).
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM wzorce_ksiegowan_pozycje p JOIN wzorce_ksiegowan w ON w.id_wzorzec_ksiegowania = p.id_wzorzec_ksiegowania WHERE w.symbol_wzorca_ksiegowania = 'WX45(I)'")))
        ' One Kwota dodatnia line in the original and one in the imported copy make 2.
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM wzorce_ksiegowan_pozycje p JOIN wzorce_ksiegowan w ON w.id_wzorzec_ksiegowania = p.id_wzorzec_ksiegowania JOIN elementy e ON e.id_element = p.id_element_warunek WHERE w.symbol_wzorca_ksiegowania IN ('WX45', 'WX45(I)') AND e.symbol_elementu = 'Kwota dodatnia'")))
    End Sub

    ' ------------------------------------------------------------------ invoice template, control sheet
    <Fact>
    Public Sub SzablonFakturyZakupuZArkuszemKontrolnymZPlikuKsiegujeDokumentIRejestr()
        Dim id_dziennik = Dziennik("FZ45")
        Konto(id_ob, "330")
        Konto(id_ob, "221")
        Konto(id_ob, "202-4510", "Hurtownia")
        Rejestr("RZ45", 1)
        Dim ids = Wzorzec(1, "F45", "FZ45", "RZ45", {1, "330", "Netto", "Zawsze"}, {1, "221", "Vat", "Zawsze"},
                          {2, "KONTRAHENT", "Brutto", "Zawsze"})
        Dim czerwiec = Okres(id_ob, 6)
        Dim plik = Path.Combine(Path.GetTempPath(), "arkusz_" & Guid.NewGuid().ToString("N") & ".csv")
        ' 123,2,50 is 2 × 50 = 100 at 23%, and 108,1,30 is 30 at 8%; 105,0,10 has quantity 0. The
        ' VAT is 23 + 2.40 = 25.4, and the gross is 130 + 25.4 = 155.4.
        File.WriteAllText(plik, "123,2,50" & vbCrLf & "108,1,30" & vbCrLf & "105,0,10" & vbCrLf)

        Dim komunikaty = NaFormularzu(New FormDekretowanieSzablon_01(id_ob, czerwiec, Nothing),
            Sub(f)
                f.MyComboBoxMiejsce.SelectedValue = ids(0)
                f.MyComboBoxOperacja.SelectedValue = ids(1)
                ' The pattern's three lines are listed once the place and operation are chosen.
                Assert.Equal(3, f.DataGridViewDekret.Rows.Count)
                Assert.True(f.MyButtonDalej.Enabled)
                f.MyButtonDalej.PerformClick()
                Assert.Equal(id_dziennik, CInt(f.MyComboBoxDziennik.SelectedValue))
                f.MyComboBoxOkres.SelectedValue = czerwiec
                f.MyComboBoxOkresRejestru.SelectedValue = czerwiec
                f.DataDokumentuPicker.Value = New Date(Rok, 6, 12)
                f.MyStringBoxKontrahent.Text = "202-4510"
                ' Setting Text raises no Validating; it is raised here as leaving the box would.
                Waliduj(f.MyStringBoxKontrahent)
                f.MyStringBoxNumer_faktury.Text = "FH 45/06"
                f.DokumentTB.Text = "FH 45/06"
                f.MyComboBoxSposob_platnosci.Text = "Przelew"
                ' F9: the control sheet; its F9 reads the file, its F12 hands the totals back.
                Klawisz(f.MyDataGridViewVat, Keys.F9)
                ' The control sheet form sits in the template's private field oForm_kontrola, so
                ' it is read by reflection.
                Dim arkusz = CType(GetType(FormDekretowanieSzablon_01).GetField("oForm_kontrola", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FormDekretowanieSzablon_01_kontrola)
                Narysuj(arkusz.GridMyDataGridView, arkusz.ArkuszkontrolnyBindingSource)
                Obsluz(Sub() Klawisz(arkusz.GridMyDataGridView, Keys.F9), okno:=Sub(o) WskazPlik(o, plik))
                ' Rate code 100 + rate, quantity, price: netto = quantity x price; zero quantity left out.
                Assert.Equal({100D, 30D}, arkusz.DataSetDekretowanie.arkusz_kontrolny.Select(Function(r) r.netto).ToArray())
                Klawisz(arkusz.GridMyDataGridView, Keys.F12)
                ' F12 copied the sheet's netto values into the template's VAT lines.
                Assert.Equal({100D, 30D}, f.DataSetDekretowanie.vat.Select(Function(r) r.netto).ToArray())
                f.MyButtonKsieguj.PerformClick()
            End Sub)

        Assert.DoesNotContain(komunikaty, Function(k) k.StartsWith("Brak") OrElse k.Contains("problem"))
        Assert.False(File.Exists(plik))   ' moved to the archive
        Assert.Equal(1, Dokumentow(id_dziennik))
        ' The gross on side 1 is 130 net plus 25.4 VAT.
        Assert.Equal(155.4D, Suma(id_dziennik))
        Assert.Equal(25.4D, CDec(Wartosc("SELECT sum(v.vat) FROM vat v JOIN faktury f ON f.id_faktura = v.id_faktura WHERE f.numer_faktury = 'FH 45/06'")))
    End Sub

    <Fact>
    Public Sub ArkuszKontrolnyWpisanyRecznieOddajeObieLinie()
        Dziennik("FA45")
        Rejestr("RA45", 1)
        Konto(id_ob, "330")
        Dim ids = Wzorzec(1, "A45", "FA45", "RA45", {1, "330", "Netto", "Zawsze"}, {2, "KONTRAHENT", "Brutto", "Zawsze"})
        NaFormularzu(New FormDekretowanieSzablon_01(id_ob, Okres(id_ob, 6), Nothing),
            Sub(f)
                f.MyComboBoxMiejsce.SelectedValue = ids(0)
                f.MyComboBoxOperacja.SelectedValue = ids(1)
                f.MyButtonDalej.PerformClick()
                ' The control sheet, shown as its F9 shows it.
                Dim arkusz = CType(GetType(FormDekretowanieSzablon_01).GetField("oForm_kontrola", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FormDekretowanieSzablon_01_kontrola)
                ' Shown so that its grid is on screen and can take focus and keys.
                arkusz.Show()
                Dim g = arkusz.GridMyDataGridView
                Narysuj(g, arkusz.ArkuszkontrolnyBindingSource)
                g.Focus()
                g.CurrentCell = g.Rows(0).Cells(0)
                ' A line typed: rate, packs, pieces, prices; Tab from the last onto the grey column
                ' sends the caret (by keys) to the next line's rate.
                For Each linia In {New String() {"23", "2", "6", "10", "2,50"}, New String() {"8", "5", "1", "40", "50"}}
                    ' Each line must start with the caret in column 0 of the current row, where
                    ' the previous line's move should have put it.
                    Dim r = g.CurrentCell.RowIndex
                    Assert.Equal({r, 0}, {g.CurrentCell.RowIndex, g.CurrentCell.ColumnIndex})
                    ' Pressed on its text the current rate begins its edit; its list drops only from its button.
                    Dim komorka = g.GetCellDisplayRectangle(0, r, False)
                    ' Begins the edit, then sends a left mouse press x pixels into the rate cell
                    ' (5 pixels down), and returns the editing combo box.
                    Dim lista = Function(x As Integer) As ComboBox
                                    g.BeginEdit(True)
                                    GetType(DataGridView).GetMethod("OnCellMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g,
                                        {New DataGridViewCellMouseEventArgs(0, r, x, 5, New MouseEventArgs(MouseButtons.Left, 1, komorka.X + x, komorka.Y + 5, 0))})
                                    Return CType(g.EditingControl, ComboBox)
                                End Function
                    ' A press 5 pixels in, on the text, leaves the list closed; a press 8 pixels
                    ' before the right edge, on the button, drops it.
                    Assert.False(lista(5).DroppedDown)
                    Dim c = lista(komorka.Width - 8)
                    Assert.True(c.DroppedDown)
                    ' The rate is chosen by its exact text.
                    c.SelectedIndex = c.FindStringExact(linia(0))
                    c.DroppedDown = False
                    ' Columns 1 to 4 are typed by setting the editing control's text, and each is
                    ' committed by moving CurrentCell on.
                    For i = 1 To 4
                        g.CurrentCell = g.Rows(r).Cells(i)
                        g.BeginEdit(True)
                        g.EditingControl.Text = linia(i)
                    Next
                    ' Entering the grey column x starts the move. The loop pumps messages until
                    ' the caret leaves row r or five seconds pass; after a timeout, the assertion
                    ' at the start of the next line fails.
                    g.CurrentCell = g.Rows(r).Cells("x")
                    Dim koniec = Date.Now.AddSeconds(5)
                    While g.CurrentCell.RowIndex = r AndAlso Date.Now < koniec
                        Application.DoEvents()
                    End While
                Next
                ' F12 with the caret on the line after them hands both back.
                Klawisz(g, Keys.F12)
                ' Sorted by netto, so the check does not depend on the order in which the lines
                ' were handed back.
                Assert.Equal({20D, 200D}, f.DataSetDekretowanie.vat.OrderBy(Function(v) v.netto).Select(Function(v) v.netto).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub VatPolGroszaWGoreAZleLinieArkuszaPominiete()
        Konto(id_ob, "330")
        Dim ids = Wzorzec(1, "G45", "FG45", "", {1, "330", "Netto", "Zawsze"}, {2, "KONTRAHENT", "Brutto", "Zawsze"})
        Dim plik = Path.Combine(Path.GetTempPath(), "arkusz_" & Guid.NewGuid().ToString("N") & ".csv")
        ' 5% of 0.50; a rate code with no rate; a quantity that is no number.
        File.WriteAllText(plik, "105,1,0.50" & vbCrLf & "199,1,10" & vbCrLf & "123,x,10" & vbCrLf)
        NaFormularzu(New FormDekretowanieSzablon_01(id_ob, Okres(id_ob, 7), Nothing),
            Sub(f)
                f.MyComboBoxMiejsce.SelectedValue = ids(0)
                f.MyComboBoxOperacja.SelectedValue = ids(1)
                f.MyButtonDalej.PerformClick()
                Dim arkusz = CType(GetType(FormDekretowanieSzablon_01).GetField("oForm_kontrola", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FormDekretowanieSzablon_01_kontrola)
                arkusz.Show()
                Narysuj(arkusz.GridMyDataGridView, arkusz.ArkuszkontrolnyBindingSource)
                Obsluz(Sub() Klawisz(arkusz.GridMyDataGridView, Keys.F9), okno:=Sub(o) WskazPlik(o, plik))
                Klawisz(arkusz.GridMyDataGridView, Keys.F12)
                ' A line typed in the template: 23% of 1.50 is 0.345; VAT is worked out on entering its cell.
                Narysuj(f.MyDataGridViewVat, f.VatBindingSource)
                ' Added with vat 0 as the grid's second row; entering its vat cell works out 23%
                ' of 1.50 = 0.345.
                Wiersz(f.DataSetDekretowanie.vat, "id_faktura", 1, "id_stawka_vat", Stawka23(), "netto", 1.5D, "vat", 0D)
                f.MyDataGridViewVat.CurrentCell = f.MyDataGridViewVat.Rows(1).Cells("vat_column")
                ' Both half-cent results go up: 0.025 to 0.03 and 0.345 to 0.35.
                Assert.Equal({0.03D, 0.35D}, f.DataSetDekretowanie.vat.Select(Function(r) r.vat).ToArray())
            End Sub)
    End Sub

    ' ------------------------------------------------------------------ cash template KP/KW
    <Fact>
    Public Sub SzablonKasowyKPZaplatyFakturyRozliczaJa()
        Dim id_kasa = Dziennik("KS45")
        Dim id_sprzedaz = Dziennik("SK45")
        Konto(id_ob, "700")
        Konto(id_ob, "222")
        Konto(id_ob, "100-45", "Kasa")
        ' The counterparty's synthetic account is a settlement one: its open postings are offered to pay.
        Dim ks As New DataSetKontaTableAdapters.konta_syntetyczneTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ks.Insert(id_ob, "209", "Rozrachunki", True, False, False, True)
        Faktura("SK45", 2, "209-4520", "FS 9/07/45", New Date(Rok, 7, 3), 1000D)
        Dim lipiec = Okres(id_ob, 7)
        ' The invoice in the books (scheme 01 through its adapter).
        Dim ab As New DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The sales invoice is posted through the buffer adapter directly, prepare then save into
        ' SK45, so the KP has a posting on 209-4520 to pay.
        Dim bufor = ab.GetDataBy_nazwa__data_od__data_do("fk_dekretowanie_wykonaj_dekret_01", New Date(Rok, 7, 1), New Date(Rok, 7, 31))
        ab.fk_dekretowanie_zapisz_dekret(bufor(0).data_wykonania_dekretu, lipiec, id_sprzedaz)
        ' min picks the invoice's own posting on 209-4520, which the picker is asked to choose.
        Dim id_dekret_faktury = CInt(Wartosc("SELECT min(x.id_dekret) FROM dekrety x JOIN konta k ON k.id_konto = x.id_konto WHERE k.konto = '209-4520' AND k.id_okres_bilansowy = @p0", id_ob))
        ' The cash desk (its account in "Konto"), its operation and posting order made in their windows;
        ' the pattern is the shipped KP, as no window makes one of type 5.
        NaFormularzu(New FormDekretowanieMiejsca(5), Sub(f) Dodaj(f.GridMyDataGridView, f.MiejscaBindingSource, "symbol_miejsca", "K45", "nazwa_miejsca", "Kasa 45", "infiks_xx", "100-45"))
        NaFormularzu(New FormDekretowanieOperacje(5), Sub(f) Dodaj(f.GridMyDataGridView, f.OperacjeBindingSource, "symbol_operacji", "KP45", "nazwa_operacji", "Wpłata"))
        Dim ids = {CInt(Wartosc("SELECT id_miejsce FROM miejsca WHERE symbol_miejsca = 'K45'")), CInt(Wartosc("SELECT id_operacja FROM operacje WHERE symbol_operacji = 'KP45'"))}
        ' The KP pattern of type 5 must already exist in the database.
        Dim id_kp = Wartosc("SELECT id_wzorzec_ksiegowania FROM wzorce_ksiegowan WHERE typ_miejsca = 5 AND symbol_wzorca_ksiegowania = 'KP'")
        Assert.NotNull(id_kp)
        NaFormularzu(New FormDekretowaniePoleceniaKsiegowania(5),
            Sub(f) Dodaj(f.GridMyDataGridView, f.PoleceniaksiegowaniaBindingSource, "id_miejsce", ids(0), "id_operacja", ids(1),
                         "id_wzorzec_ksiegowania", id_kp, "dziennik", "KS45", "rejestr", "", "infiks_yy", ""))

        Dim komunikaty = NaFormularzu(New FormDekretowanieSzablon_02(id_ob, lipiec, Nothing),
            Sub(f)
                f.MyComboBoxMiejsce.SelectedValue = ids(0)
                f.MyComboBoxOperacja.SelectedValue = ids(1)
                ' Wn the cash desk's account, Ma the counterparty's.
                Assert.Equal({"100-45", "KONTRAHENT", "W"}, {f.DataGridViewDekret.Rows(0).Cells(0).Value, f.DataGridViewDekret.Rows(1).Cells(1).Value, f.DataGridViewDekret.Rows(0).Cells(2).Value})
                f.MyButtonDalej.PerformClick()
                Assert.Equal(id_kasa, CInt(f.MyComboBoxDziennik.SelectedValue))
                f.MyComboBoxOkres.SelectedValue = lipiec
                f.MyDataTimePickerData1.Value = New Date(Rok, 7, 20)
                f.MyStringBoxKontrahent.Text = "209-4520"
                Waliduj(f.MyStringBoxKontrahent)
                ' W typed as the line's invoice opens the invoice picker (FormRozrachunkiTransakcjeDoZaplaty);
                ' the invoice chosen there is the line.
                Dim g = f.MyDataGridViewDekrety
                Narysuj(g, f.DekretyBindingSource)
                Stan.id_okres_bilansowy = id_ob   ' the picker lists the invoices of the year worked in
                ' Typed into the grid's new row, in the text column.
                g.CurrentCell = g.Rows(g.NewRowIndex).Cells("tresc_column2")
                g.BeginEdit(True)
                g.EditingControl.Text = "W"
                Obsluz(Sub() g.EndEdit(), okno:=
                    Sub(w)
                        Dim wykaz = CType(w, FormRozrachunkiTransakcjeDoZaplaty)
                        wykaz.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.Position = wykaz.FkrozrachunkiwykaztransakcjidozaplatyBindingSource.Find("id_dekret", id_dekret_faktury)
                        ' Ctrl+Enter in the picker's grid takes the current transaction, which
                        ' Find has moved to the invoice posting.
                        Klawisz(wykaz.RozliczeniaMyDataGridView, Keys.Enter Or Keys.Control)
                    End Sub)
                ' The click leaves the grid: the line's row is checked (its empty remarks become "") and ends.
                Waliduj(g)
                f.MyButtonKsieguj.PerformClick()
            End Sub)

        Assert.DoesNotContain(komunikaty, Function(k) k.StartsWith("Brak") OrElse k.Contains("problem"))
        Assert.Equal(1, Dokumentow(id_kasa))
        Assert.Equal(1000D, Suma(id_kasa))
        Assert.Equal("FS 9/07/45", CStr(Wartosc("SELECT min(x.tresc) FROM dekrety x JOIN dokumenty d ON d.id_dokument = x.id_dokument WHERE d.id_dziennik = @p0", id_kasa)).Trim())
        ' The settlement records 1000 against the invoice posting, the same as the KP total.
        Assert.Equal(1000D, CDec(Wartosc("SELECT sum(t.wn) FROM rozliczenia_transakcje t WHERE t.id_dekret = @p0", id_dekret_faktury)))
        ' Its KP slip (Księguj i drukuj) names who paid.
        Dim kpkw As New DataSetDziennikiTableAdapters.fk_wydruk_kpkwTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The KP print data names the payer's account.
        Assert.Equal("209-4520", kpkw.GetData(CInt(Wartosc("SELECT id_dokument FROM dokumenty WHERE id_dziennik = @p0", id_kasa))).Single().konto)

        ' In the year-end closing period (13) Dalej gives a document date in December (it ended the program).
        Dim ao As New DataSetOkresyTableAdapters.okresyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' fk_utworz_okres returns a nullable id for period 13 of the year; its Value becomes the
        ' window's period.
        NaFormularzu(New FormDekretowanieSzablon_02(id_ob, ao.fk_utworz_okres(id_ob, 13).Value, Nothing),
            Sub(f)
                f.MyComboBoxMiejsce.SelectedValue = ids(0)
                f.MyComboBoxOperacja.SelectedValue = ids(1)
                f.MyButtonDalej.PerformClick()
                ' MaxDate limits the document date to the year's last day.
                Assert.Equal(New Date(Rok, 12, 31), f.MyDataTimePickerData1.MaxDate)
            End Sub)
    End Sub

    ' ------------------------------------------------------------------ rules
    <Fact>
    Public Sub PustyBuforNiczegoNieZapisujeAWyciagBezKontaZatrzymujeZapis()
        Dim id_dziennik = Dziennik("SE45")
        Faktura("SE45", 2, "201-4540", "FS 1/11/45", New Date(Rok, 11, 8), 10D)
        Dim listopad = Okres(id_ob, 11)
        ' Saved once; a second prepare over a range with no invoices leaves the buffer empty, and
        ' the save is no longer offered (it would run on the first prepare's date).
        Dim komunikaty = NaFormularzu(New FormDekretowanie(id_ob, listopad),
            Sub(f)
                f.ComboBoxDekret.SelectedValue = "fk_dekretowanie_wykonaj_dekret_01"
                f.DateTimePickerData_od.Value = New Date(Rok, 11, 1)
                f.DateTimePickerData_do.Value = New Date(Rok, 11, 30)
                f.ButtonPrzygotuj_dekret.PerformClick()
                ' The first prepare and save post the one invoice.
                f.ButtonZapisz_dekret.PerformClick()
                f.DateTimePickerData_od.Value = New Date(Rok, 12, 1)
                f.DateTimePickerData_do.Value = New Date(Rok, 12, 31)
                f.ButtonPrzygotuj_dekret.PerformClick()
                Assert.Equal(0, f.DataSetDekretowanie.fk_dekretowanie_bufor.Rows.Count)
                ' With an empty second buffer saving is off, so the click below does nothing; only
                ' one save question and one success message appear.
                Assert.False(f.ButtonZapisz_dekret.Enabled)
                f.ButtonZapisz_dekret.PerformClick()
            End Sub)
        Assert.Equal(1, komunikaty.Where(Function(k) k.StartsWith("Zapisać dekret")).Count())
        Assert.Equal(1, komunikaty.Where(Function(k) k = "Dekret został zapisany.").Count())
        Assert.Equal(1, Dokumentow(id_dziennik))
        Dim ab As New DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' Called straight with a date no buffer holds, the save procedure refuses with a database
        ' error.
        Dim blad = Assert.Throws(Of SqlClient.SqlException)(Sub() ab.fk_dekretowanie_zapisz_dekret(New Date(2001, 1, 1), listopad, id_dziennik))
        Assert.Contains("bufor jest pusty", blad.Message)

        ' A statement line whose counterparty has no ledger account is listed and stops the save.
        Konto(id_ob, "131-45")
        Dim tr As New DataSetRozrachunki.rachunki_bankoweDataTable
        Wiersz(tr, "id_okres_bilansowy", id_ob, "symbol_rachunku", "RE45", "dziennik", "SE45", "konto", "131-45",
               "procedura_importu", "fk_dekretowanie_import_wyciagu_csv")
        Dim ar As New DataSetRozrachunkiTableAdapters.rachunki_bankoweTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ar.Update(tr.Rows(0))
        Dim id_rachunek = CInt(Wartosc("SELECT id_rachunek_bankowy FROM rachunki_bankowe WHERE symbol_rachunku = 'RE45'"))
        ' The offline scheme takes the statement line as text; the unknown counterparty's account
        ' 45 9999 0099 has no ledger account.
        Dim bufor = ab.GetDataBy_nazwa__data__id_rachunek__wyciag("fk_dekretowanie_wykonaj_dekret_offline_04", Nothing, id_rachunek,
                                                                    "2045-11-02;15,00;45 9999 0099;Nieznany Kontrahent;XYZ45;Opłata;x", 0D)
        Dim brakujace As New DataSetDekretowanieTableAdapters.fk_dekretowanie_wykaz_brakujacych_kontTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim lista = brakujace.GetDataBy_data_wykonania_dekretu__id_okres_bilansowy(bufor(0).data_wykonania_dekretu, id_ob)
        ' Listed with an empty konto and the bank account without spaces.
        Assert.Contains(lista, Function(r) r.konto = "" AndAlso r.konto_bankowe = "4599990099")
        blad = Assert.Throws(Of SqlClient.SqlException)(Sub() ab.fk_dekretowanie_zapisz_dekret(bufor(0).data_wykonania_dekretu, listopad, id_dziennik))
        Assert.Contains("Nieznany Kontrahent", blad.Message)
        ' The refused save leaves the journal with its single document.
        Assert.Equal(1, Dokumentow(id_dziennik))
    End Sub

    <Fact>
    Public Sub WarunekPozycjiWzorcaPomijaZeroweKwoty()
        Dim id_dziennik = Dziennik("FW45")
        Konto(id_ob, "330")
        Konto(id_ob, "221")
        Konto(id_ob, "202-4530", "Dostawca zwolniony")
        Dim ids = Wzorzec(1, "C45", "FW45", "", {1, "330", "Netto", "Zawsze"}, {1, "221", "Vat", "Kwota niezerowa"},
                          {2, "KONTRAHENT", "Brutto", "Kwota dodatnia"})
        Dim a As New DataSetDekretowanieTableAdapters.fk_dekretowanie_wzorce_ksiegowania_dekretyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim zw = CInt(Wartosc("SELECT id_stawka_vat FROM stawki_vat WHERE opis = 'zw'"))
        Dim d = New Date(Rok, 8, 5)
        ' An exempt invoice: no VAT amount, so the VAT line is left out and the document balances.
        Dim id_dokument = a.fk_dekretowanie_zapisz_szablon_01(ids(0), ids(1), id_ob, Okres(id_ob, 8), 0, id_dziennik, 0, "202-4530",
            "FZW 1", "", "", "FZW 1", d, d, d, d, d, "Przelew", "", "", 0D,
            zw, 80D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D)
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM dekrety WHERE id_dokument = @p0", id_dokument)))
        Assert.Equal(0L, CLng(Wartosc("SELECT count(*) FROM dekrety x JOIN konta k ON k.id_konto = x.id_konto WHERE x.id_dokument = @p0 AND k.konto = '221'", id_dokument)))
        ' A negative amount (a correction) fails "Kwota dodatnia": the counterparty side is dropped, the document does not balance.
        Dim blad = Assert.Throws(Of SqlClient.SqlException)(Sub() a.fk_dekretowanie_zapisz_szablon_01(ids(0), ids(1), id_ob, Okres(id_ob, 8), 0, id_dziennik, 0, "202-4530",
            "FZW 2", "", "", "FZW 2", d, d, d, d, d, "Przelew", "", "", 0D,
            zw, -80D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D, 0, 0D, 0D, 0D))
        Assert.Contains("nie bilansuje", blad.Message)
        ' The refused save adds no second document.
        Assert.Equal(1, Dokumentow(id_dziennik))
    End Sub

    ' ------------------------------------------------------------------ Automatyczne dekretowanie: schemes reading another program's database
    <Fact>
    Public Sub DekretListPlacCzytaBazeProgramuPlaceIZapisujeSieDoDziennika()
        id_ob = RokBilansowy(2048)
        Dim id_dziennik = Dziennik("PL48")
        ' Lines of the pattern in the form's order (zaklad, skladnik): 231/225 tax, then the gross pay
        ' of plant 1 and 2 on 404-XX / 405-XX against one Ma 231 line for both.
        Dim ids = Wzorzec(2, "P48", "PL48", "", {1, "404-XX", "Kwota", "Zawsze", "skladnik", "Wynagrodzenie", "zaklad", "1"},
                          {1, "405-XX", "Kwota", "Zawsze", "skladnik", "Wynagrodzenie", "zaklad", "2"},
                          {2, "231", "Kwota", "Zawsze", "skladnik", "Wynagrodzenie"},
                          {1, "231", "Kwota", "Zawsze", "skladnik", "Podatek"}, {2, "225", "Kwota", "Zawsze", "skladnik", "Podatek"})
        ' Card 7: one list in March; another card's list and a list of April stay out.
        BazaObca(ids(0), 7, "01", "place48", WstawWyplate,
                 {7, "LP 3/48", New Date(2048, 3, 31), "OP48", "1", "", "", "Wynagrodzenie", 3000D},
                 {7, "LP 3/48", New Date(2048, 3, 31), "OP48", "1", "", "", "Wynagrodzenie", 1000D},
                 {7, "LP 3/48", New Date(2048, 3, 31), "OP48", "2", "", "", "Wynagrodzenie", 2000D},
                 {7, "LP 3/48", New Date(2048, 3, 31), "OP48", "1", "", "", "Podatek", 600D},
                 {8, "LP 3/48", New Date(2048, 3, 31), "OP48", "1", "", "", "Wynagrodzenie", 999D},
                 {7, "LP 4/48", New Date(2048, 4, 30), "OP48", "1", "", "", "Wynagrodzenie", 500D})

        Dim komunikaty = Dekretuj("fk_dekretowanie_wykonaj_dekret_03", New Date(2048, 3, 1), New Date(2048, 3, 31),
            Sub(f)
                ' Buffer rows pair the Wn and Ma accounts, with infix 01 in place of XX, in this
                ' order.
                Assert.Equal({"231/225/600.00", "404-01/231/4000.00", "405-01/231/2000.00"},
                             f.DataSetDekretowanie.fk_dekretowanie_bufor.Select(Function(r) Trim(r.konto_wn) & "/" & Trim(r.konto_ma) & "/" & r.kwota.ToString("0.00", Globalization.CultureInfo.InvariantCulture)).ToArray())
                Assert.Equal("Brakujące konta", f.TabPageBrakujaceKonta.Text)
                Assert.Equal(id_dziennik, CInt(f.ComboBoxDziennik.SelectedValue))
            End Sub)

        Assert.Contains("Dekret został zapisany.", komunikaty)
        Assert.Equal(1, Dokumentow(id_dziennik))
        Assert.Equal(6600D, Suma(id_dziennik))
        ' The list number becomes the document's number.
        Assert.Equal("LP 3/48", Wartosc("SELECT dokument FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
    End Sub

    <Fact>
    Public Sub DekretKsiagInwentarzowychCzytaBazeProgramuWinSrt()
        id_ob = RokBilansowy(2048)
        Dim id_dziennik = Dziennik("ST48")
        ' Place type 6 with one pair of lines: Wn 010-XX, Ma 080.
        Dim ids = Wzorzec(6, "T48", "ST48", "", {1, "010-XX", "Kwota", "Zawsze"}, {2, "080", "Kwota", "Zawsze"})
        BazaObca(ids(0), Nothing, "48", "srt48", "INSERT INTO dbo.dokumenty (kod_dokumentu, numer_dokumentu, data_dokumentu, kwota) VALUES (@p0, @p1, @p2, @p3)",
                 {"OT48", "OT 1/06/48", New Date(2048, 6, 10), 12000D})

        Dim komunikaty = Dekretuj("fk_dekretowanie_wykonaj_dekret_06", New Date(2048, 6, 1), New Date(2048, 6, 30),
            Sub(f) Assert.Equal("010-48", Trim(f.DataSetDekretowanie.fk_dekretowanie_bufor.Single().konto_wn)))

        Assert.Contains("Dekret został zapisany.", komunikaty)
        Assert.Equal(12000D, Suma(id_dziennik))
        ' The source document's number becomes the text of the side-1 posting.
        Assert.Equal("OT 1/06/48", Wartosc("SELECT x.tresc FROM dekrety x JOIN dokumenty d ON d.id_dokument = x.id_dokument WHERE d.id_dziennik = @p0 AND x.strona = 1", id_dziennik))
    End Sub

    <Fact>
    Public Sub DekretZInnejBazyPomijaZaksiegowaneListyIZatrzymujeSieBezPoleceniaKsiegowania()
        id_ob = RokBilansowy(2048)
        Dim id_dziennik = Dziennik("PR48")
        Dim ids = Wzorzec(2, "R48", "PR48", "", {1, "404", "Kwota", "Zawsze"}, {2, "231", "Kwota", "Zawsze"})
        ' The card 1 row uses operation OR48, which matches the pattern's operation; the card 2
        ' row uses LP, which the place has no posting order for yet.
        BazaObca(ids(0), 1, "", "reguly48", WstawWyplate,
                 {1, "LP 5/48", New Date(2048, 5, 31), "OR48", "", "", "", "Wynagrodzenie", 100D},
                 {2, "LN 5/48", New Date(2048, 5, 31), "LP", "", "", "", "Nagroda", 50D})
        ' Płace › Wypłaty: the place's card number emptied (no card: the lists of every card).
        Assert.Empty(NaFormularzu(New FormDekretowanieMiejsca(2),
            Sub(f)
                Dim g = f.GridMyDataGridView
                Idz(g, f.MiejscaBindingSource, "symbol_miejsca", "MR48")
                g.CurrentCell = g.CurrentRow.Cells(f.numer_magazynu_column.Index)
                g.BeginEdit(True)
                g.EditingControl.Text = ""
                g.EndEdit()
                g.myHasError()
            End Sub))
        Dim ab As New DataSetDekretowanieTableAdapters.fk_dekretowanie_buforTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim dekret = Function() ab.GetDataBy_nazwa__data_od__data_do("fk_dekretowanie_wykonaj_dekret_03", New Date(2048, 5, 1), New Date(2048, 5, 31))

        ' An operation the place has no posting order for stops the run.
        Dim blad = Assert.Throws(Of SqlClient.SqlException)(Sub() dekret())
        ' With the card number emptied both rows are read, and LP makes the prepare fail with a
        ' message naming place and operation.
        Assert.Contains("MR48 / LP", blad.Message)

        ' With its order for the shipped operation LP (the same pattern) both lists post; once booked,
        ' a list is not offered again.
        Dim tk As New DataSetDekretowanie.polecenia_ksiegowaniaDataTable
        ' A posting order for LP with the same pattern WR48 and journal PR48.
        Wiersz(tk, "id_miejsce", ids(0), "id_operacja", CInt(Wartosc("SELECT id_operacja FROM operacje WHERE typ_miejsca = 2 AND symbol_operacji = 'LP'")),
               "id_wzorzec_ksiegowania", CInt(Wartosc("SELECT id_wzorzec_ksiegowania FROM wzorce_ksiegowan WHERE symbol_wzorca_ksiegowania = 'WR48'")),
               "dziennik", "PR48", "typ_miejsca", 2)
        Dim ak As New DataSetDekretowanieTableAdapters.polecenia_ksiegowaniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ak.Update(tk)
        Dim bufor = dekret()
        ' Two distinct pozycja values, one per list.
        Assert.Equal(2, bufor.Select(Function(r) r.pozycja).Distinct().Count())
        ab.fk_dekretowanie_zapisz_dekret(bufor(0).data_wykonania_dekretu, Okres(id_ob, 5), id_dziennik)
        ' 100 + 50.
        Assert.Equal(150D, Suma(id_dziennik))
        ' The same range now yields an empty buffer.
        Assert.Equal(0, dekret().Rows.Count)
    End Sub

    ''' <summary>
    ''' A pattern refused (its symbol repeated) keeps its temporary key in the window; the patterns
    ''' typed after it are all saved, also the one whose key from the database reaches that key.
    ''' </summary>
    <Fact>
    Public Sub WzorcePoOdrzuconymZapisujaSie()
        NaFormularzu(New FormDekretowanieWzorceKsiegowan(1),
            Sub(f)
                ' WO45 is saved once and refused once; the refused row stays in the table with its
                ' error.
                DodajDwaRazy(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "- powtórzony jest symbol wzorca księgowania,", "symbol_wzorca_ksiegowania", "WO45", "kierunek", "")
                For i As Integer = 1 To 18
                    Dodaj(f.GridMyDataGridView, f.WzorceksiegowanBindingSource, "symbol_wzorca_ksiegowania", "WO45-" & i, "kierunek", "")
                Next
                ' After the 18 further patterns, only the refused row has errors.
                Assert.Equal(1, f.DataSetDekretowanie.wzorce_ksiegowan.Rows.Cast(Of DataRow).Count(Function(r) r.HasErrors))
            End Sub)
        ' WO45 once plus WO45-1 to WO45-18, all matched by LIKE 'WO45%': 19.
        Assert.Equal(19L, CLng(Wartosc("SELECT count(*) FROM wzorce_ksiegowan WHERE symbol_wzorca_ksiegowania LIKE 'WO45%'")))
    End Sub
End Class
