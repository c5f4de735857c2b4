Imports System.IO
Imports System.Reflection

''' <summary>
''' Menu Rozrachunki: settling a counterparty's items, paying them, and the settlement letters and
''' prints, through their forms. Everything lives in the fiscal year 2041 with its own journal.
''' </summary>
Public Class RozrachunkiTests

    Private Const Rok As Integer = 2041
    ''' <summary>
    ''' The id of the fiscal year for Rok, shared by every test in the class. It stays 0 until the
    ''' first constructor fills it. All tests post into the same year, so each test uses its own
    ''' account symbols, such as 201-01 or 202-05, to keep its items apart from the others.
    ''' </summary>
    Private Shared ob As Integer

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this constructor runs before each one. The
    ''' environment is started every time. The year's ids and its accounts and journal are set up
    ''' only while the shared ob is still 0.
    ''' </summary>
    Public Sub New()
        Srodowisko.UruchomZRokiem()
        If ob <> 0 Then Return
        ' Once ob is set, later constructors return at the check above, so the rest of this setup
        ' runs at most once per process.
        ob = RokBilansowy(Rok)
        ' A new year copies the chart and journals of the one before it (another test's year).
        If Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'RZ'", ob) IsNot Nothing Then Return
        ' Every table adapter here is given the program's own connection, so rows it writes are
        ' visible to the later scalar queries.
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        Dim syntetyczne As New DataSetKontaTableAdapters.konta_syntetyczneTableAdapter With {.Connection = polaczenie}
        ' Each entry is symbol, name and a flag. The flag is set for 201 and 202 and cleared for
        ' 130, and it goes in as the last argument of the insert. The If below skips symbols the
        ' year already has, so running this again adds no duplicates.
        For Each s In {({"201", "Rozrachunki z odbiorcami", True}), ({"202", "Rozrachunki z dostawcami", True}), ({"130", "Rachunek bankowy", False})}
            If Wartosc("SELECT id_konto_syntetyczne FROM konta_syntetyczne WHERE id_okres_bilansowy = @p0 AND konto_syntetyczne = @p1", ob, s(0)) Is Nothing Then
                syntetyczne.Insert(ob, s(0), s(1), True, False, False, s(2))
            End If
        Next
        ' Dokument posts every line against the account "130". The analytic account 130 must
        ' therefore exist in this year before any document is written.
        If Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '130'", ob) Is Nothing Then Konto("130", "Bank", "")
        Dim dzienniki As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = polaczenie}
        ' The journal "RZ" is created last. Its existence is the marker the check above uses to
        ' skip this whole setup.
        dzienniki.Insert(ob, "RZ", 1, "Rozrachunki")
    End Sub

    ''' <summary>
    ''' The value is looked up anew on each access rather than cached, so it always reflects the
    ''' current year ob.
    ''' </summary>
    Private Shared ReadOnly Property id_dziennik As Integer
        Get
            Return CInt(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'RZ'", ob))
        End Get
    End Property

    Private Shared Function Miesiac(ByVal m As Integer) As Integer
        ' Turns a month number, 1 to 12, into the id of that month's period in year ob. Forms,
        ' documents and period closing all take this id, not the month number.
        Return CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", ob, m))
    End Function

    Private Shared Function Konto(ByVal symbol As String, ByVal nazwa As String, ByVal konto_bankowe As String) As Integer
        Dim konta As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim tabela As New DataSetKontaWykaz.kontaDataTable
        Dim wiersz = tabela.NewkontaRow()
        For Each kolumna As DataColumn In tabela.Columns
            ' Columns that do not allow NULL but have no value yet would make Update fail. Only
            ' such string columns are given an empty string, and the real values are set below.
            If Not kolumna.AllowDBNull AndAlso kolumna.DataType Is GetType(String) Then wiersz(kolumna) = ""
        Next
        wiersz("id_okres_bilansowy") = ob
        wiersz("konto") = symbol
        wiersz("nazwa_konta") = nazwa
        wiersz("miejscowosc") = "Lublin"
        wiersz("konto_bankowe") = konto_bankowe
        ' The row must belong to the table, in the Added state, for the adapter's Update to insert
        ' it.
        tabela.AddkontaRow(wiersz)
        konta.Update(wiersz)
        ' The new id is read back by year and symbol, because Update was given the row and no id
        ' is taken from it here.
        Return CInt(Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", ob, symbol))
    End Function

    ''' <summary>
    ''' A document of the date's month with one line Wn/Ma; returns the id of the posting on the
    ''' counterparty's account (the side that is not the bank 130).
    ''' </summary>
    Private Shared Function Dokument(ByVal data As Date, ByVal termin As Date?, ByVal wn As String, ByVal ma As String,
                                     ByVal kwota As Decimal, ByVal tresc As String) As Integer
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        Dim dokumenty As New DataSetDziennikiTableAdapters.dokumentyTableAdapter With {.Connection = polaczenie}
        ' The next document number is the journal's highest number plus 1. For an empty journal,
        ' coalesce gives 0 + 1 = 1.
        Dim numer = CInt(Wartosc("SELECT coalesce(max(numer_dokumentu), 0) + 1 FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        dokumenty.Insert(Miesiac(data.Month), id_dziennik, numer, 0, data, data, termin, "")
        ' The document just inserted is taken to be the one with the highest id in the journal.
        Dim id_dokument = CInt(Wartosc("SELECT max(id_dokument) FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        Dim dekrety As New DataSetDokumentyEdycjaTableAdapters.dekretyTableAdapter With {.Connection = polaczenie}
        Dim linia = dekrety.UpdateAndGetDataProcedure_zapisz_dekret(Nothing, Nothing, Nothing, id_dokument, 1, wn, ma, kwota, "", tresc, "", 0, Nothing, 0)(0)
        ' When the bank is on the Wn side, the counterparty sits on Ma, so the Ma posting's id is
        ' returned; otherwise the Wn one. Callers pass these ids to the settlement procedure and
        ' look for them in grid rows.
        Return If(wn = "130", linia.id_dekret_ma, linia.id_dekret_wn)
    End Function

    ''' <summary>The account's open amounts as "Wn/Ma" (a settlement lowers both sides).</summary>
    Private Shared Function Otwarte(ByVal id_konto As Integer) As String
        ' Sums the Wn and Ma columns of the items still to settle, each rounded to 2 places, and
        ' joins them with a slash. Example: an invoice of 1000 and an unsettled payment of 400
        ' give "1000.00/400.00". Once 400 of each side is settled this becomes "600.00/0.00".
        Return CStr(Wartosc("SELECT round(coalesce(sum(wn), 0), 2)::text || '/' || round(coalesce(sum(ma), 0), 2)::text FROM dbo.fk_rozrachunki_wykaz_transakcji_do_rozliczenia(@p0, @p1)", ob, id_konto))
    End Function

    Private Shared Sub Klawisz(ByVal kontrolka As Control, ByVal klawisz As Keys)
        ' Calls the control's protected OnKeyDown through reflection, so its KeyDown handlers run
        ' as if the key were pressed, with no focus or message loop needed. Combined flags such as
        ' Keys.Enter Or Keys.Control arrive as Ctrl+Enter in the event's KeyData.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New KeyEventArgs(klawisz)})
    End Sub

    ''' <summary>
    ''' The program started as its user starts it (signed in, the year of these tests chosen) and
    ''' the window its menu item opens inside the main window, handed to akcja. Under Mono such a
    ''' window takes the main window's binding context, which a window made alone never does.
    ''' </summary>
    Private Function ZMenu(Of T As Form)(ByVal pozycja As Func(Of FormVelveZo, ToolStripItem), ByVal akcja As Action(Of T)) As List(Of String)
        ' Collects every text shown to the user during the run. The list ZProgramem hands over is
        ' taken first, and the three steps below add to it in order.
        Dim teksty As List(Of String) = Nothing
        ZProgramem(ob,
            Sub(program, start)
                teksty = start
                ' The chart of accounts looked at first: the first window of a session is told of the
                ' main window's binding context as it is made, the later ones are not.
                teksty.AddRange(Obsluz(Sub()
                                           program.KontaKsiegoweToolStripMenuItem.PerformClick()
                                           program.MdiChildren.Single().Close()
                                       End Sub))
                ' Opens the window through the menu item the test picked, after the chart of
                ' accounts has been opened and closed.
                teksty.AddRange(Obsluz(Sub() pozycja(program).PerformClick()))
                ' Single throws unless exactly one child window of type T is open, so akcja always
                ' gets the window the menu item just opened.
                teksty.AddRange(Obsluz(Sub() akcja(program.MdiChildren.OfType(Of T)().Single())))
            End Sub)
        Return teksty
    End Function

    ''' <summary>Invoice Wn 1000 and a payment Ma 400 on a new counterparty of 201.</summary>
    Private Function FakturaIWplata(ByVal symbol As String, ByVal faktura As String) As Integer
        ' A new analytic account under 201 for the symbol. Callers pass a symbol no other test
        ' uses.
        Dim id_konto = Konto(symbol, "Odbiorca " & symbol, "")
        ' Invoice dated the 10th of January and due the 24th: Wn on the counterparty, Ma on the
        ' bank.
        Dokument(New Date(Rok, 1, 10), New Date(Rok, 1, 24), symbol, "130", 1000D, faktura)
        ' The payment comes in February with no due date, so any settlement of the pair falls in
        ' February, the later month.
        Dokument(New Date(Rok, 2, 5), Nothing, "130", symbol, 400D, "Wpłata częściowa")
        Return id_konto
    End Function

    ' ---------------------------------------------------------------- settling

    <Fact>
    Public Sub KontoZNierozliczonymiPozycjamiJestNaLiscie()
        ' Two counterparties and one supplier are set up so the list has several accounts and both
        ' 201 and 202 have data.
        FakturaIWplata("201-01", "FV/1/41")
        FakturaIWplata("201-18", "FV/18/41")
        FakturaZakupu("202-01", "FV/ZAK/01", New Date(Rok, 2, 10))
        ZMenu(Of FormRozrachunkiWykazNierozliczonych)(Function(p) p.TransakcjeNierozliczoneToolStripMenuItem,
            Sub(f)
                Dim wiersz = f.DataSetRozrachunki.fk_rozrachunki_wykaz_kont_z_obrotami.Single(Function(r) r.konto = "201-01")
                Assert.Equal(1000D, wiersz.wn)
                Assert.Equal(400D, wiersz.ma)
                ' The balance is Wn minus Ma: 1000 - 400 = 600.
                Assert.Equal(600D, wiersz.saldo)
                ' Enter opens the account's transactions; closed, the list stays on the account.
                Dim g = f.KontaMyDataGridView
                g.CurrentCell = g.Rows(0).Cells("konto_column")
                ' The handler closes the transactions window as soon as it opens, so only the
                ' return to the list is tested here.
                Obsluz(Sub() Klawisz(g, Keys.Enter Or Keys.Control), okno:=Sub(o) o.Close())
                Assert.Equal(0, g.CurrentCell.RowIndex)
                ' The suppliers' accounts are reached through the account symbol box.
                f.MyComboBoxWyborKonta.SelectedValue = "202"
                ' FakturaZakupu posts Ma 1230 and Wn 230 on the supplier, so the balance is 230 -
                ' 1230 = -1000.
                Assert.Equal(-1000D, f.DataSetRozrachunki.fk_rozrachunki_wykaz_kont_z_obrotami.Single(Function(r) r.konto = "202-01").saldo)
            End Sub)
    End Sub

    <Fact>
    Public Sub ListaMaFokusPoZamknieciuTransakcjiKonta()
        FakturaIWplata("201-19", "FV/19/41")
        ZMenu(Of FormRozrachunkiWykazNierozliczonych)(Function(p) p.TransakcjeNierozliczoneToolStripMenuItem,
            Sub(f)
                Dim g = f.KontaMyDataGridView
                ' The row is found by its symbol and not by position, because other tests'
                ' accounts share the list.
                g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("konto_column").Value) = "201-19").Cells("konto_column")
                g.Focus()
                ' Ctrl+Enter, the invoice settled in part against the payment (F5), one Esc closes the
                ' window: the list has the focus back and takes its keys.
                Obsluz(Sub() Klawisz(g, Keys.Enter Or Keys.Control), okno:=
                    Sub(o)
                        Dim t = CType(o, FormRozrachunkiTransakcjeNierozliczone).RozliczeniaMyDataGridView
                        ' Rows 0 and 1 are the invoice and the payment; both are marked before F5
                        ' settles them.
                        Zaznacz(t, t.Rows(0))
                        Zaznacz(t, t.Rows(1))
                        Klawisz(t, Keys.F5)
                        Klawisz(t, Keys.Escape)
                        ' After the partial settlement the invoice row keeps 1000 - 400 = 600 on
                        ' Wn.
                        Assert.Equal(600D, CDec(t.Rows(0).Cells("wn_column").Value))
                    End Sub)
                ' The list row shows the new balance of 600, which means it was refreshed when the
                ' transactions window closed.
                Assert.Equal(600D, CDec(g.CurrentRow.Cells("saldo_column").Value))
                Assert.True(g.Focused)
            End Sub)
    End Sub

    <Fact>
    Public Sub WplataRozliczonaZFakturaZostawiaReszteOtwarta()
        Dim id_konto = FakturaIWplata("201-02", "FV/2/41")
        NaFormularzu(New FormRozrachunkiTransakcjeNierozliczone(ob, Miesiac(1), id_konto),
            Sub(f)
                Dim g = f.RozliczeniaMyDataGridView
                ' Two rows: the invoice Wn 1000 and the payment Ma 400.
                Assert.Equal(2, g.Rows.Count)
                ' A box clicked shows ticked and marks its row; clicked again it is cleared.
                Zaznacz(g, g.Rows(0))
                ' Zaznaczone reads the ticks from the drawn grid, so this checks what the user
                ' would see and not just the cell value.
                Assert.Equal({True, False}, Zaznaczone(g))
                Zaznacz(g, g.Rows(0))
                Assert.Equal({False, False}, Zaznaczone(g))
                ' Once cleared, the box cell goes back to DBNull, not False.
                Assert.IsType(Of DBNull)(g.Rows(0).Cells("checkbox_column").Value)
                ' Space on the box (the window marks the row itself) does the same.
                Klawisz(g, Keys.Space)
                Assert.Equal({True, False}, Zaznaczone(g))
                Klawisz(g, Keys.Space)
                Assert.Equal({False, False}, Zaznaczone(g))
                Zaznacz(g, g.Rows(0))
                Assert.Equal({True, False}, Zaznaczone(g))
                ' F12 marks every row, so the unticked payment row becomes marked as well.
                f.KontaMyBindingNavigator.BindingNavigatorF12.PerformClick()
                Assert.Equal({True, True}, Zaznaczone(g))
                ' The button is enabled only once both a Wn and a Ma item are marked; compare the
                ' test with two Wn items.
                Assert.True(f.MyButtonRozlicz.Enabled)
                f.MyButtonRozlicz.PerformClick()
                ' Settling 400 against the invoice removes the payment row and leaves only the
                ' invoice with its rest.
                Assert.Equal(1, f.RozliczeniaMyDataGridView.Rows.Count)
                Assert.Equal(600D, CDec(f.RozliczeniaMyDataGridView.Rows(0).Cells("wn_column").Value))
            End Sub)
        ' The rest stays open in the table function too, not just in the grid.
        Assert.Equal("600.00/0.00", Otwarte(id_konto))
        ' The settlement falls in the later month of the two documents.
        Assert.Equal(Miesiac(2), CInt(Wartosc("SELECT id_okres_rozliczenia FROM rozliczenia WHERE id_konto = @p0", id_konto)))
    End Sub

    <Fact>
    Public Sub AutomatyczneRozliczenieWgNumeruFaktury()
        Dim id_konto = Konto("201-03", "Odbiorca automatyczny", "")
        ' The invoice and both payments are dated in March, and the form below is opened on March.
        Dokument(New Date(Rok, 3, 1), New Date(Rok, 3, 15), "201-03", "130", 500D, "FV/AUTO/41")
        ' The payment's text is the invoice number in lower case with a trailing space. The
        ' automatic settlement still pairs it with the invoice.
        Dokument(New Date(Rok, 3, 20), Nothing, "130", "201-03", 500D, "fv/auto/41 ")
        ' A payment with a different number stays unmatched, so its 70 remains open on Ma.
        Dokument(New Date(Rok, 3, 21), Nothing, "130", "201-03", 70D, "FV/INNA/41")
        Dim komunikaty = NaFormularzu(New FormRozrachunkiWykazNierozliczonych(ob, Miesiac(3)),
            Sub(f) f.KontaMyBindingNavigator.BindingNavigatorF5.PerformClick())
        ' "2 transakcji" counts the invoice and its payment.
        Assert.Contains("Rozliczone zostało 2 transakcji.", komunikaty)
        ' Both 500 items are settled, so only the unmatched 70 is left on Ma.
        Assert.Equal("0.00/70.00", Otwarte(id_konto))
    End Sub

    <Fact>
    Public Sub RozliczenieSieOgladaICofa()
        Dim id_konto = FakturaIWplata("201-04", "FV/4/41")
        Dim rozliczenia As New DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' Within this account the invoice was posted before the payment, so the smaller id is the
        ' invoice and the larger one the payment.
        Dim faktura = CInt(Wartosc("SELECT min(id_dekret) FROM dekrety WHERE id_konto = @p0", id_konto))
        Dim wplata = CInt(Wartosc("SELECT max(id_dekret) FROM dekrety WHERE id_konto = @p0", id_konto))
        ' The procedure is called directly, without the forms. It returns 1 when the pair is
        ' settled and 0 when it refuses, as in the test with two Wn items.
        Assert.Equal(1, CInt(rozliczenia.fk_rozrachunki_rozlicz_dwie_transakcje(ob, -1, id_konto, faktura, 1000D, 0D, 0D, 0D, -1, wplata, 0D, 400D, 0D, 0D, -1)))

        ZMenu(Of FormRozrachunkiWykazRozliczonych)(Function(p) p.TransakcjeRozliczoneToolStripMenuItem,
            Sub(f)
                ' Choosing 202 fills the list with supplier accounts, so a 201 account must not
                ' appear in it.
                f.MyComboBoxWyborKonta.SelectedValue = "202"
                Assert.DoesNotContain(f.DataSetRozrachunki.fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi, Function(r) r.konto = "201-04")
                f.MyComboBoxWyborKonta.SelectedValue = "201"
                Dim wiersz = f.DataSetRozrachunki.fk_rozrachunki_wykaz_kont_z_obrotami_rozliczonymi.Single(Function(r) r.konto = "201-04")
                ' The settled list counts only the settled part, 400 on each side, not the 1000
                ' invoice.
                Assert.Equal(400D, wiersz.wn)
                Assert.Equal(400D, wiersz.ma)
            End Sub)
        Dim komunikaty = NaFormularzu(New FormRozrachunkiTransakcjeRozliczone(ob, id_konto),
            Sub(f)
                Assert.Equal(2, f.RozliczeniaMyDataGridView.Rows.Count)
                ' F5 in this window removes the selected settlement. The question it asks is
                ' answered by NaFormularzu, and the message is checked below.
                f.KontaMyBindingNavigator.BindingNavigatorF5.PerformClick()
                Assert.Equal(0, f.RozliczeniaMyDataGridView.Rows.Count)
            End Sub)
        Assert.Contains("Usunąć wskazane rozliczenie transakcji ?", komunikaty)
        ' With the settlement gone, both items are open in full again.
        Assert.Equal("1000.00/400.00", Otwarte(id_konto))
        ' The settlement row itself is deleted, not just hidden.
        Assert.Equal(0, CInt(Wartosc("SELECT count(*) FROM rozliczenia WHERE id_konto = @p0", id_konto)))
    End Sub

    ' ---------------------------------------------------------------- paying

    Private Function Rachunek(ByVal symbol As String, ByVal procedura As String) As Integer
        ' Follows the same pattern as Konto: a typed row with non-nullable strings set to empty,
        ' saved by Update, and its id read back by year and symbol.
        Dim rachunki As New DataSetRozrachunkiTableAdapters.rachunki_bankoweTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim tabela As New DataSetRozrachunki.rachunki_bankoweDataTable
        Dim wiersz = tabela.Newrachunki_bankoweRow()
        For Each kolumna As DataColumn In tabela.Columns
            If Not kolumna.AllowDBNull AndAlso kolumna.DataType Is GetType(String) Then wiersz(kolumna) = ""
        Next
        wiersz.id_okres_bilansowy = ob
        wiersz.symbol_rachunku = symbol
        wiersz.numer_rachunku = "PL27 1140 2004 0000 3002 0135 5387"
        ' The name of the database procedure that writes the export file for this account. The
        ' export tests check the file it produces.
        wiersz.procedura_eksportu = procedura
        wiersz.grupowanie_przelewow = "Tak"
        wiersz.dolaczanie_uwag = "Nie"
        tabela.Addrachunki_bankoweRow(wiersz)
        rachunki.Update(wiersz)
        ' The symbol is unique per test, so the query finds exactly the account just added.
        Return CInt(Wartosc("SELECT id_rachunek_bankowy FROM rachunki_bankowe WHERE id_okres_bilansowy = @p0 AND symbol_rachunku = @p1", ob, symbol))
    End Function

    ''' <summary>A purchase invoice of 1230 on a new supplier of 202, 230 of it paid and settled.</summary>
    Private Function FakturaZakupu(ByVal symbol As String, ByVal faktura As String, ByVal termin As Date) As Integer
        Dim id_konto = Konto(symbol, "Dostawca " & symbol, "61 1090 1014 0000 0712 1981 2874")
        ' A supplier invoice is posted Ma on the supplier, so Dokument returns the Ma posting's
        ' id. That id is what the transfer grid shows in id_dekret_column.
        Dim id_faktura = Dokument(New Date(Rok, 1, 12), termin, "130", symbol, 1230D, faktura)
        ' The advance is posted Wn on the supplier, so the Wn posting's id comes back.
        Dim id_zaplata = Dokument(New Date(Rok, 1, 15), Nothing, symbol, "130", 230D, "Zaliczka")
        Dim rozliczenia As New DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' Settles 230 of the invoice's 1230, which leaves 1000 to pay. The transfer forms offer
        ' that amount.
        rozliczenia.fk_rozrachunki_rozlicz_dwie_transakcje(ob, -1, id_konto, id_faktura, 0D, 1230D, 0D, 0D, -1, id_zaplata, 230D, 0D, 0D, 0D, -1)
        Return id_faktura
    End Function

    Private Function Wiersze(ByVal f As FormRozrachunkiTransakcjeDoPrzelewow) As List(Of DataGridViewRow)
        ' A fresh snapshot of the grid's rows. Tests call it again after each filter change
        ' instead of keeping the list.
        Return f.RozliczeniaMyDataGridView.Rows.Cast(Of DataGridViewRow).ToList()
    End Function

    <Fact>
    Public Sub FakturyDoZaplatyFiltrujaSie()
        FakturaZakupu("202-11", "FV/ZAK/1", New Date(2026, 11, 30))
        FakturaZakupu("202-12", "FV/ZAK/2", New Date(Rok, 2, 28))
        NaFormularzu(New FormRozrachunkiTransakcjeDoPrzelewow(ob),
            Sub(f)
                ' "202-1" is a prefix. Among this class's suppliers it matches only 202-11 and
                ' 202-12; 202-01 to 202-08 do not start with it.
                f.MyStringBoxKontoKsiegowe.Text = "202-1"
                ' Typing the symbol alone does not filter the grid; the box's KeyUp handler is run
                ' too, here with the End key.
                GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.MyStringBoxKontoKsiegowe, {New KeyEventArgs(Keys.End)})
                Assert.Equal({"FV/ZAK/1", "FV/ZAK/2"}, Wiersze(f).Select(Function(r) CStr(r.Cells("tresc_column").Value).Trim()).OrderBy(Function(s) s).ToArray())
                ' Each invoice shows 1230 - 230 = 1000 still to pay.
                Assert.All(Wiersze(f), Sub(r) Assert.Equal(1000D, CDec(r.Cells("kwota_do_zaplaty_column").Value)))
                ' Only overdue ones: due on or before today.
                f.MyCheckBoxTylkoPrzeterminowane.Checked = True
                ' Setting Checked is followed by running the box's mouse-click handler, which is
                ' where the form reacts to the box.
                GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.MyCheckBoxTylkoPrzeterminowane, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
                ' Only the invoice with the earlier due date passes the overdue filter.
                Assert.Equal({"FV/ZAK/1"}, Wiersze(f).Select(Function(r) CStr(r.Cells("tresc_column").Value).Trim()).ToArray())
                f.MyButtonUsunFiltr.PerformClick()
                ' With the filter removed, the grid may also show other tests' supplier invoices,
                ' so only a lower bound is checked.
                Assert.True(Wiersze(f).Count >= 2)
                ' Only the marked ones (the click on the box leaves the grid); Esc reverts the one mark,
                ' the filter hides its row and the grid is left empty.
                Zaznacz(f.RozliczeniaMyDataGridView, Wiersze(f).First(Function(r) CStr(r.Cells("tresc_column").Value).Trim() = "FV/ZAK/1"))
                ' Runs the grid's Validating handlers so the form takes up the new mark before the
                ' filter is switched on.
                GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.RozliczeniaMyDataGridView, {New ComponentModel.CancelEventArgs()})
                f.MyCheckBoxTylkoZaznaczone.Checked = True
                GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.MyCheckBoxTylkoZaznaczone, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
                ' Only the one marked invoice is left.
                Assert.Single(Wiersze(f))
                Klawisz(f.RozliczeniaMyDataGridView, Keys.Escape)
                Assert.Empty(Wiersze(f))
            End Sub)
    End Sub

    ''' <summary>A click on the row's check box: the grid toggles it and reports the cell dirty.</summary>
    Private Sub Zaznacz(ByVal siatka As DataGridView, ByVal wiersz As DataGridViewRow)
        ' The check-box cell is made current first, so keys sent afterwards, such as Space or Esc,
        ' act on it.
        siatka.CurrentCell = wiersz.Cells("checkbox_column")
        ' Raises the grid's protected content-click for this cell, with the cell's column and row
        ' index. This is the same path a mouse click on the box takes.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(siatka, {New DataGridViewCellEventArgs(siatka.CurrentCell.ColumnIndex, wiersz.Index)})
    End Sub

    ''' <summary>Which rows' check boxes the grid draws ticked (a dark mark inside the box).</summary>
    Private Function Zaznaczone(ByVal siatka As DataGridView) As Boolean()
        ' The whole grid is drawn into a bitmap of its own size, and each row's box is then read
        ' from the pixels.
        Using obraz As New Drawing.Bitmap(siatka.Width, siatka.Height)
            siatka.DrawToBitmap(obraz, New Drawing.Rectangle(0, 0, siatka.Width, siatka.Height))
            Return siatka.Rows.Cast(Of DataGridViewRow).Select(
                Function(w)
                    ' The box cell's rectangle as displayed; False asks for the cell's full
                    ' rectangle, not one cut to the visible area.
                    Dim r = siatka.GetCellDisplayRectangle(siatka.Columns("checkbox_column").Index, w.Index, False)
                    ' The box glyph is taken to be 13 by 13 pixels and centred in the cell.
                    ' Example: a cell at X = 100 with width 25 gives x = 100 + 12 \ 2 = 106.
                    Dim x = r.X + (r.Width - 13) \ 2, y = r.Y + (r.Height - 13) \ 2
                    ' Scans the 7 by 7 square from offset 3 to 9 inside the glyph, leaving out its
                    ' border. The row counts as ticked if any pixel there has brightness below
                    ' 0.3. With x = 106, the columns scanned are 109 to 115.
                    Return Enumerable.Range(3, 7).Any(Function(i) Enumerable.Range(3, 7).Any(Function(j) obraz.GetPixel(x + i, y + j).GetBrightness() < 0.3))
                End Function).ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Returns the texts shown during the export. plik Nothing means the save dialog is cancelled;
    ''' otherwise the file is saved under that name.
    ''' </summary>
    Private Function Eksport(ByVal id_faktura As Integer, ByVal id_rachunek As Integer, ByVal plik As String,
                             Optional ByVal przed As Action(Of FormRozrachunkiTransakcjeDoPrzelewow) = Nothing) As List(Of String)
        ' The save dialog: cancelled, or the file name typed and Save pressed.
        Dim okno = Sub(dialog As Form)
                       If plik Is Nothing Then
                           dialog.DialogResult = DialogResult.Cancel
                       Else
                           Dim kontrolki = dialog.Controls.Cast(Of Control)()
                           ' The file name box is the one that is exactly a ComboBox, not a
                           ' subclass, and is editable with the DropDown style.
                           kontrolki.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = plik
                           ' The dialog's button is found by its caption "Save".
                           kontrolki.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                       End If
                   End Sub
        Return NaFormularzu(New FormRozrachunkiTransakcjeDoPrzelewow(ob),
            Sub(f)
                ' The invoice row is found by its posting id and marked before the optional extra
                ' steps.
                Zaznacz(f.RozliczeniaMyDataGridView, Wiersze(f).Single(Function(r) CInt(r.Cells("id_dekret_column").Value) = id_faktura))
                If przed IsNot Nothing Then przed(f)
                Assert.True(f.MyButtonRozlicz.Enabled)
                ' Chooses the bank account whose export procedure writes the file.
                f.MyComboBoxRachunkiBankowe.SelectedValue = id_rachunek
                ' The click takes the focus from the grid first.
                f.MyButtonRozlicz.Select()
                f.MyButtonRozlicz.PerformClick()
            End Sub, If(plik Is Nothing, DialogResult.No, DialogResult.Yes), okno)
    End Function

    <Fact>
    Public Sub PrzelewNaOtwartaKwoteTrafiaDoPlikuBanku()
        Dim id_faktura = FakturaZakupu("202-03", "FV/ZAK/3", New Date(Rok, 2, 10))
        Dim id_rachunek = Rachunek("BANK-E1", "fk_rozrachunki_eksport_przelewow_elixir")
        ' A unique name in the temp folder keeps parallel or repeated runs from reading each
        ' other's files.
        Dim plik = Path.Combine(Path.GetTempPath(), "vz_przelewy_" & Guid.NewGuid().ToString("N") & ".txt")
        Eksport(id_faktura, id_rachunek, plik)
        ' The file is read as windows-1250, the encoding the assertions expect it to be written
        ' in.
        Dim linie = File.ReadAllLines(plik, Text.Encoding.GetEncoding("windows-1250"))
        Dim linia = linie.Single(Function(l) l.Contains("FV/ZAK/3"))
        ' The transfer line starts with the field this test expects.
        Assert.StartsWith("110,", linia)
        ' The amount 1000.00 appears in hundredths, as 100000.
        Assert.Contains(",100000,", linia)
        ' The supplier's account number, as set in FakturaZakupu, with its spaces removed and in
        ' quotes.
        Assert.Contains("""61109010140000071219812874""", linia)
        ' The ordering account from Rachunek, written as its digits without the letter prefix or
        ' spaces.
        Assert.Contains("""27114020040000300201355387""", linia)
        ' The export also records the transfer in przelewy with the open amount of 1000.
        Assert.Equal(1000D, CDec(Wartosc("SELECT kwota FROM przelewy WHERE id_dekret = @p0", id_faktura)))
        File.Delete(plik)
    End Sub

    ''' <summary>
    ''' Invoices of two dates marked, the invoice-date filter showing one of them: the export shows
    ''' only the marked ones, with no other filter, and writes both.
    ''' </summary>
    <Fact>
    Public Sub EksportPrzelewowZDwochDatMimoFiltruDaty()
        Dim id_faktura = FakturaZakupu("202-07", "FV/ZAK/7", New Date(Rok, 2, 10))
        ' A second supplier whose invoice has no settlement, so its full 500 is due.
        Konto("202-08", "Dostawca 202-08", "61 1090 1014 0000 0712 1981 2874")
        ' This invoice is dated the 3rd of February and the other on the 12th of January.
        ' Filtering on the January date hides this one.
        Dim id_luty = Dokument(New Date(Rok, 2, 3), New Date(Rok, 2, 17), "130", "202-08", 500D, "FV/ZAK/8")
        Dim id_rachunek = Rachunek("BANK-E3", "fk_rozrachunki_eksport_przelewow_elixir")
        Dim plik = Path.Combine(Path.GetTempPath(), "vz_przelewy_" & Guid.NewGuid().ToString("N") & ".txt")
        Eksport(id_faktura, id_rachunek, plik,
            Sub(f)
                Zaznacz(f.RozliczeniaMyDataGridView, Wiersze(f).Single(Function(r) CInt(r.Cells("id_dekret_column").Value) = id_luty))
                ' The mark is committed through Validating, as in the filter test, before the date
                ' filter hides the row.
                GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.RozliczeniaMyDataGridView, {New ComponentModel.CancelEventArgs()})
                f.MyDataTimePickerDataFaktury.Checked = True
                f.MyDataTimePickerDataFaktury.Value = New Date(Rok, 1, 12)
                Assert.DoesNotContain(Wiersze(f), Function(r) CInt(r.Cells("id_dekret_column").Value) = id_luty)
            End Sub)
        Dim linie = File.ReadAllText(plik, Text.Encoding.GetEncoding("windows-1250"))
        Assert.Contains("FV/ZAK/7", linie)
        Assert.Contains("FV/ZAK/8", linie)
        ' The hidden invoice still gets a transfer for its full 500.
        Assert.Equal(500D, CDec(Wartosc("SELECT kwota FROM przelewy WHERE id_dekret = @p0", id_luty)))
        File.Delete(plik)
    End Sub

    <Fact>
    Public Sub AnulowanyEksportNieZostawiaPrzelewow()
        Dim id_faktura = FakturaZakupu("202-04", "FV/ZAK/4", New Date(Rok, 2, 10))
        Dim id_rachunek = Rachunek("BANK-E2", "fk_rozrachunki_eksport_przelewow_elixir")
        Dim komunikaty = Eksport(id_faktura, id_rachunek, Nothing)
        ' The cancelled save dialog leads to the retry question, which Eksport answers No.
        Assert.Contains("Przelewy nie zostały zapisane do pliku. Spróbować ponownie zapisać plik? ", komunikaty)
        ' No transfer is recorded for the invoice when no file was written.
        Assert.Equal(0, CInt(Wartosc("SELECT count(*) FROM przelewy WHERE id_dekret = @p0", id_faktura)))
    End Sub

    <Fact>
    Public Sub WyeksportowanyPrzelewPrzegladaSieIKasuje()
        Dim id_faktura = FakturaZakupu("202-05", "FV/ZAK/5", New Date(Rok, 2, 10))
        Dim id_rachunek = Rachunek("BANK-P", "fk_rozrachunki_eksport_przelewow_elixir")
        Dim przelewy As New DataSetRozrachunkiTableAdapters.przelewyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The transfer is recorded directly, as if an export had already run, so the list has one
        ' row to show and delete.
        przelewy.fk_rozrachunki_zapisz_przelew(ob, New Date(Rok, 2, 1, 10, 0, 0), id_rachunek, id_faktura, New Date(Rok, 2, 1), 1000D, Nothing, "FV/ZAK/5")
        Dim komunikaty = ZMenu(Of FormRozrachunkiPrzelewy)(Function(p) p.WyeksportowanePrzelewyToolStripMenuItem,
            Sub(f)
                f.MyComboBoxWyborRachunku.SelectedValue = id_rachunek
                Dim wiersz = f.DataSetRozrachunki.fk_wykaz_przelewow.Single()
                Assert.Equal(1000D, wiersz.kwota)
                ' The row shows the supplier's account symbol and the amount recorded.
                Assert.Equal("202-05", wiersz.konto)
                f.KontaMyBindingNavigator.BindingNavigatorDel.PerformClick()
            End Sub)
        ' The delete asks for confirmation, and the row in przelewy is gone afterwards.
        Assert.Contains("Skasować bieżącą pozycje?", komunikaty)
        Assert.Equal(0, CInt(Wartosc("SELECT count(*) FROM przelewy WHERE id_dekret = @p0", id_faktura)))
    End Sub

    ''' <summary>
    ''' In a closed year (ARCHIWUM) the transfers are only looked at: Delete leaves them. The year
    ''' opened again elsewhere, F11 lets Delete remove them.
    ''' </summary>
    <Fact>
    Public Sub PrzelewZamknietegoRokuNieKasujeSie()
        Dim id_faktura = FakturaZakupu("202-06", "FV/ZAK/6", New Date(Rok, 2, 10))
        Dim id_rachunek = Rachunek("BANK-Z", "fk_rozrachunki_eksport_przelewow_elixir")
        Dim przelewy As New DataSetRozrachunkiTableAdapters.przelewyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        przelewy.fk_rozrachunki_zapisz_przelew(ob, New Date(Rok, 2, 1, 10, 0, 0), id_rachunek, id_faktura, New Date(Rok, 2, 1), 1000D, Nothing, "FV/ZAK/6")
        Dim okresy As New DataSetOkresyTableAdapters.okresyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' All 12 months of the year are closed. Each call is expected to return 1.
        For m As Integer = 1 To 12
            Assert.Equal(1, okresy.fk_zamknij_okres(ob, Miesiac(m)).Value)
        Next
        Try
            Dim komunikaty = ZMenu(Of FormRozrachunkiPrzelewy)(Function(p) p.WyeksportowanePrzelewyToolStripMenuItem,
                Sub(f)
                    f.MyComboBoxWyborRachunku.SelectedValue = id_rachunek
                    Assert.Equal("ARCHIWUM", f.Naglowek.Napis3.Text)
                    Assert.Single(f.DataSetRozrachunki.fk_wykaz_przelewow)
                    ' In the closed year neither Delete on the grid nor the navigator's delete
                    ' button may remove the row.
                    Klawisz(f.KontaMyDataGridView, Keys.Delete)
                    f.KontaMyBindingNavigator.BindingNavigatorDel.PerformClick()
                    ' The count is checked inside the window, before the year is opened again.
                    Assert.Equal(1, CInt(Wartosc("SELECT count(*) FROM przelewy WHERE id_dekret = @p0", id_faktura)))
                    For m As Integer = 12 To 1 Step -1
                        ' The months are reopened from December back to January, the reverse of
                        ' the order they were closed in.
                        okresy.fk_otworz_okres(ob, Miesiac(m))
                    Next
                    Klawisz(f.KontaMyDataGridView, Keys.F11)
                    Klawisz(f.KontaMyDataGridView, Keys.Delete)
                End Sub)
            ' Only one delete question was asked: the one after F11, not the two attempts made
            ' while the year was closed.
            Assert.Equal({"Skasować bieżącą pozycje?"}, komunikaty.Where(Function(t) t.StartsWith("Skasować")).ToArray())
            Assert.Equal(0, CInt(Wartosc("SELECT count(*) FROM przelewy WHERE id_dekret = @p0", id_faktura)))
        Finally
            ' Reopens the months even when an assertion failed, because all tests share this year
            ' and must post into open months.
            For m As Integer = 12 To 1 Step -1
                okresy.fk_otworz_okres(ob, Miesiac(m))
            Next
        End Try
    End Sub

    ''' <summary>
    ''' A new row of an editing grid (name, value, name, value...), then the window closed, which
    ''' makes the grid save its unsaved rows. Mono's grid mishandles its own placeholder row when
    ''' rows are added from code, so that row is switched off first.
    ''' </summary>
    Private Sub Dopisz(ByVal siatka As DataGridView, ByVal tabela As DataTable, ParamArray pola() As Object)
        ' Switching off the placeholder row keeps the grid from adding its own new row while the
        ' code adds one.
        siatka.AllowUserToAddRows = False
        Dim widok = CType(CType(siatka.DataSource, BindingSource).List, DataView)
        ' Runs from the end of the list down so that cancelling, which removes a row, does not
        ' shift the rows still to check.
        For i As Integer = widok.Count - 1 To 0 Step -1
            If widok(i).IsNew Then widok(i).CancelEdit()
        Next
        Dim wiersz = tabela.NewRow()
        For Each kolumna As DataColumn In tabela.Columns
            ' Fills only null, non-nullable string columns, so defaults the table gives a new row
            ' are kept.
            If wiersz.IsNull(kolumna) AndAlso Not kolumna.AllowDBNull AndAlso kolumna.DataType Is GetType(String) Then wiersz(kolumna) = ""
        Next
        ' pola holds name and value pairs. An odd count leaves the last name without a value and
        ' fails at pola(i + 1).
        For i As Integer = 0 To pola.Length - 1 Step 2
            wiersz(CStr(pola(i))) = pola(i + 1)
        Next
        tabela.Rows.Add(wiersz)
        ' Row 0's first visible cell is made current before the window closes.
        siatka.CurrentCell = siatka.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' The window saves its unsaved rows when it closes; the test then checks the database.
        siatka.FindForm().Close()
    End Sub

    <Fact>
    Public Sub RachunekBankowyZapisujeSie()
        NaFormularzu(New FormRozrachunkiRachunkiBankowe(ob),
            Sub(f) Dopisz(f.GridMyDataGridView, f.DataSetRozrachunki.rachunki_bankowe, "symbol_rachunku", "BANK-R", "numer_rachunku", "PL10 1050 0099 7603 1234 5678 9123",
                          "nazwa_banku", "Bank Testowy", "procedura_eksportu", "fk_rozrachunki_eksport_przelewow_elixir"))
        ' The export procedure typed into the grid is read back from the database, which proves
        ' the row was saved.
        Assert.Equal("fk_rozrachunki_eksport_przelewow_elixir",
                     CStr(Wartosc("SELECT procedura_eksportu FROM rachunki_bankowe WHERE id_okres_bilansowy = @p0 AND symbol_rachunku = 'BANK-R'", ob)))
    End Sub

    <Fact>
    Public Sub OprocentowanieZapisujeSieIObowiazujeOdSwojejDaty()
        ' The text of the error shown for "abc" is kept here and checked after the window is gone.
        Dim blad As String = Nothing
        Dim komunikaty = NaFormularzu(New FormRozrachunkiOprocentowanie(),
            Sub(f)
                ' Three rates typed one after another into the new-row line (Enter moves on like
                ' Tab and from the rate leaves the row, which saves it); a rate "abc" is answered.
                Dim g = f.GridMyDataGridView
                ' Calls myDataGridView's protected ProcessDialogKey with Enter, the path the grid
                ' takes for Enter while editing.
                Dim enter = Sub() GetType(myDataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {Keys.Enter})
                Dim wpisz = Sub(tekst As String)
                                ' Each value is typed into the current cell's editing control,
                                ' then committed with Enter.
                                g.BeginEdit(True)
                                g.EditingControl.Text = tekst
                                enter()
                            End Sub
                For Each m In {1, 3, 5}
                    ' Each round starts in the date column of the new-row line, so every pair of
                    ' date and rate makes a new row.
                    g.CurrentCell = g.Rows(g.NewRowIndex).Cells(f.DataoprocentowaniaDataGridViewTextBoxColumn.Index)
                    wpisz(New Date(2047, m, 1).ToShortDateString())
                    If m = 5 Then
                        ' A rate that is not a number is refused, and the cell stays so the right
                        ' value can be typed next.
                        wpisz("abc")
                        blad = TekstInfo()
                    End If
                    ' The rate is 10 + m / 4: 10.25 for January, 10.75 for March and 11.25 for
                    ' May.
                    wpisz((10D + m / 4D).ToString())
                Next
                ' A date without a rate, and the window closed: the row is checked as when it is
                ' left (rate 0) and saved, and the window closes.
                g.CurrentCell = g.Rows(g.NewRowIndex).Cells(f.DataoprocentowaniaDataGridViewTextBoxColumn.Index)
                wpisz(New Date(2047, 7, 1).ToShortDateString())
                f.Close()
                ' IsDisposed is true only if the close was not cancelled by the row's check.
                Assert.True(f.IsDisposed)
            End Sub)
        ' No message box appeared; the error for "abc" was read through TekstInfo instead.
        Assert.Empty(komunikaty)
        Assert.Contains("Wprowadzono nieprawidłowe oprocentowanie !", blad)
        ' The July row was saved with rate 0, so a date after it gives 0.
        Assert.Equal(0D, CDec(Wartosc("SELECT dbo.fk_rozrachunki_stopa(@p0)", New Date(2047, 7, 2))))
        ' The end of February still falls under the January row, 10.25, since March's row starts
        ' later.
        Assert.Equal(10.25D, CDec(Wartosc("SELECT dbo.fk_rozrachunki_stopa(@p0)", New Date(2047, 2, 28))))
        ' On the day a row starts, its own rate applies: 10.75 from the first of March.
        Assert.Equal(10.75D, CDec(Wartosc("SELECT dbo.fk_rozrachunki_stopa(@p0)", New Date(2047, 3, 1))))
        ' After the first of May the May rate of 11.25 applies.
        Assert.Equal(11.25D, CDec(Wartosc("SELECT dbo.fk_rozrachunki_stopa(@p0)", New Date(2047, 5, 2))))
    End Sub

    <Fact>
    Public Sub FakturaDoZaplatyWybranaDoDokumentuKasowego()
        Dim id_konto = FakturaIWplata("201-05", "FV/5/41")
        ' The invoice was posted before the payment, so the smallest posting id on the account is
        ' the invoice.
        Dim faktura = CInt(Wartosc("SELECT min(id_dekret) FROM dekrety WHERE id_konto = @p0", id_konto))
        ' The form is opened for the one counterparty, with an empty list of postings already on
        ' the document.
        Dim formularz As New FormRozrachunkiTransakcjeDoZaplaty(ob, 1, id_konto, "", New FormRozrachunkiTransakcjeDoZaplaty.DaneKontrahenta With {.konto = "201-05"})
        NaFormularzu(formularz,
            Sub(f)
                ' Only the invoice is offered; the payment is not an item to pay.
                Assert.Equal(1, f.RozliczeniaMyDataGridView.Rows.Count)
                ' Ctrl+Enter picks the current row: the form closes with OK and hands over the
                ' row's text, amount and posting id.
                Klawisz(f.RozliczeniaMyDataGridView, Keys.Enter Or Keys.Control)
                Assert.Equal(DialogResult.OK, f.DialogResult)
                Assert.Equal("FV/5/41", CStr(f.wynik_tresc).Trim())
                Assert.Equal(1000D, CDec(f.wynik_kwota))
                Assert.Equal(faktura, CInt(f.wynik_id_dekret))
            End Sub)
        ' A posting already paid on the document is hidden.
        NaFormularzu(New FormRozrachunkiTransakcjeDoZaplaty(ob, 1, id_konto, faktura.ToString(), New FormRozrachunkiTransakcjeDoZaplaty.DaneKontrahenta),
            Sub(f) Assert.Equal(0, f.RozliczeniaMyDataGridView.Rows.Count))
    End Sub

    ' ---------------------------------------------------------------- rules

    <Fact>
    Public Sub DwiePozycjeTejSamejStronyNieRozliczajaSie()
        Dim id_konto = Konto("201-06", "Odbiorca dwie faktury", "")
        ' Both postings are invoices on the Wn side; there is no Ma item to set against them.
        Dim d1 = Dokument(New Date(Rok, 1, 3), New Date(Rok, 1, 17), "201-06", "130", 300D, "FV/61/41")
        Dim d2 = Dokument(New Date(Rok, 1, 4), New Date(Rok, 1, 18), "201-06", "130", 200D, "FV/62/41")
        NaFormularzu(New FormRozrachunkiTransakcjeNierozliczone(ob, Miesiac(1), id_konto),
            Sub(f)
                f.KontaMyBindingNavigator.BindingNavigatorF12.PerformClick()
                ' With two Wn items marked the button stays disabled and F5 stays locked.
                Assert.False(f.MyButtonRozlicz.Enabled)
                Assert.False(f.KontaMyBindingNavigator.OdblokowaneF5)
                Klawisz(f.RozliczeniaMyDataGridView, Keys.F5)
                ' F5 pressed anyway settles nothing, so both rows are still there.
                Assert.Equal(2, f.RozliczeniaMyDataGridView.Rows.Count)
            End Sub)
        ' The procedure refuses them too.
        Dim rozliczenia As New DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The procedure returns 0, and nothing changes: 300 + 200 = 500 stays open on Wn.
        Assert.Equal(0, CInt(rozliczenia.fk_rozrachunki_rozlicz_dwie_transakcje(ob, -1, id_konto, d1, 300D, 0D, 0D, 0D, -1, d2, 200D, 0D, 0D, 0D, -1)))
        Assert.Equal("500.00/0.00", Otwarte(id_konto))
    End Sub

    <Fact>
    Public Sub JednaFakturaRozliczaSieZDwiemaWplatamiCzesciowo()
        Dim id_konto = Konto("201-07", "Odbiorca raty", "")
        Dokument(New Date(Rok, 1, 3), New Date(Rok, 1, 17), "201-07", "130", 100D, "FV/71/41")
        Dokument(New Date(Rok, 1, 5), Nothing, "130", "201-07", 30D, "Rata 1")
        Dokument(New Date(Rok, 1, 6), Nothing, "130", "201-07", 50D, "Rata 2")
        ' Pair by pair: Wn 100 against Ma 30 leaves Wn 70, then against Ma 50 leaves Wn 20.
        Dim komunikaty = NaFormularzu(New FormRozrachunkiTransakcjeNierozliczone(ob, Miesiac(1), id_konto),
            Sub(f)
                f.KontaMyBindingNavigator.BindingNavigatorF12.PerformClick()
                ' All three items are marked and settled in one click, giving two settlement rows,
                ' one per payment.
                f.MyButtonRozlicz.PerformClick()
                Assert.Equal("20.00/0.00", Otwarte(id_konto))
                Assert.Equal(1, f.RozliczeniaMyDataGridView.Rows.Count)
                Assert.Equal(20D, CDec(f.RozliczeniaMyDataGridView.Rows(0).Cells("wn_column").Value))
            End Sub)
        Assert.Empty(komunikaty)
        ' One settlement row for each payment, both on the same invoice.
        Assert.Equal(2, CInt(Wartosc("SELECT count(*) FROM rozliczenia WHERE id_konto = @p0", id_konto)))

        ' An invoice smaller than the two payments together is not settled against both.
        Dokument(New Date(Rok, 1, 7), Nothing, "130", "201-07", 30D, "Rata 3")
        Dokument(New Date(Rok, 1, 8), Nothing, "130", "201-07", 30D, "Rata 4")
        NaFormularzu(New FormRozrachunkiTransakcjeNierozliczone(ob, Miesiac(1), id_konto),
            Sub(f)
                f.KontaMyBindingNavigator.BindingNavigatorF12.PerformClick()
                ' With 20 on Wn against 30 + 30 on Ma, the button stays disabled.
                Assert.False(f.MyButtonRozlicz.Enabled)
            End Sub)
    End Sub

    ' ---------------------------------------------------------------- prints and letters

    ''' <summary>
    ''' The account range, and PLN picked in the currency box: under Mono the forms' own
    ''' SelectedValue = "-1" (a string) does not find the integer -1 and leaves the box empty.
    ''' </summary>
    Private Sub Zakres(ByVal od As MaskedTextBox, ByVal do_ As MaskedTextBox, ByVal konto As String, ByVal waluta As ComboBox)
        od.Text = konto
        do_.Text = konto
        ' Callers pass Nothing for forms without a currency box, such as the bad-debts print.
        If waluta IsNot Nothing Then waluta.SelectedValue = -1
    End Sub

    <Fact>
    Public Sub ZestawienieNierozliczonychPokazujeOtwartePozycje()
        FakturaIWplata("201-10", "FV/10/41")
        NaFormularzu(New FormWydrukZestawienieTransakcjiNierozliczonych(ob, Miesiac(2)),
            Sub(f)
                ' The first item of the synthetic-account box is chosen before the range is set.
                f.myComboBoxKontoSyntetyczne.SelectedIndex = 0
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-10", f.MyComboBoxWaluta)
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetRozrachunki.fk_wydruk_transakcji_nierozliczonych
                ' As of February both the invoice and the February payment are open, giving two
                ' rows: 1000 Wn and 400 Ma.
                Assert.Equal(2, t.Count)
                Assert.Equal(1000D, t.Sum(Function(r) r.wn))
                Assert.Equal(400D, t.Sum(Function(r) r.ma))
            End Sub)
        ' As of January the payment of February is not there yet.
        NaFormularzu(New FormWydrukZestawienieTransakcjiNierozliczonych(ob, Miesiac(1)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-10", f.MyComboBoxWaluta)
                f.myButtonPrzygotuj.PerformClick()
                ' As of January the listing has only the invoice.
                Assert.Equal(1, f.DataSetRozrachunki.fk_wydruk_transakcji_nierozliczonych.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub PotwierdzenieSaldaIPotwierdzenieSaldaZerowego()
        FakturaIWplata("201-11", "FV/11/41")
        Dim zerowe = Konto("201-12", "Odbiorca rozliczony", "")
        ' This counterparty's invoice of 250 is paid in full, so its balance is zero and it
        ' belongs only in the zero-balance letter.
        Dokument(New Date(Rok, 1, 3), New Date(Rok, 1, 17), "201-12", "130", 250D, "FV/12/41")
        Dokument(New Date(Rok, 1, 9), Nothing, "130", "201-12", 250D, "Wpłata")
        NaFormularzu(New FormWydrukPotwierdzeniaSald(ob, Miesiac(2)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-11", f.MyComboBoxWaluta)
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetRozrachunki.fk_wydruk_potwierdzenia_salda
                ' The confirmation shows the balance 1000 - 400 = 600.
                Assert.Equal(600D, t.Sum(Function(r) r.wn - r.ma))
                ' The confirmation is dated the last day of the chosen month. February 2041 has 28
                ' days.
                Assert.Equal(New Date(Rok, 2, 28), t.First().data)
            End Sub)
        NaFormularzu(New FormWydrukPotwierdzeniaSaldZerowych(ob, Miesiac(2)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-11", f.MyComboBoxWaluta)
                ' The range is widened to 201-12, so both counterparties are in it; only the one
                ' with a zero balance may be listed.
                f.myMaskedTextBoxKontoDo.Text = "201-12"
                f.myButtonPrzygotuj.PerformClick()
                Assert.Equal({"201-12"}, f.DataSetRozrachunki.fk_wydruk_potwierdzenia_salda_zerowego.Select(Function(r) r.konto).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub WezwanieDoZaplatyZaNiezaplaconaFakture()
        FakturaIWplata("201-13", "FV/13/41")
        NaFormularzu(New FormWydrukWezwanDoZaplaty(ob, Miesiac(2)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-13", f.MyComboBoxWaluta)
                ' The due-date range spans January, which takes in the invoice's due date of the
                ' 24th.
                f.MyDataTimePickerTermin_platnosci_od.Value = New Date(Rok, 1, 1)
                f.MyDataTimePickerTermin_platnosci_do.Value = New Date(Rok, 1, 31)
                f.myButtonPrzygotuj.PerformClick()
                Dim wiersz = f.DataSetRozrachunki.fk_wydruk_wezwania_do_zaplaty.Single()
                Assert.Equal("FV/13/41", wiersz.tresc.Trim())
                ' The letter shows the invoice amount, 1000, not the remaining 600.
                Assert.Equal(1000D, wiersz.wn)
                Assert.Equal(New Date(Rok, 1, 24), wiersz.termin_platnosci)
            End Sub)
    End Sub

    <Fact>
    Public Sub StrukturaWiekuNaleznosci()
        Dim id_konto = Konto("201-14", "Odbiorca wiek", "")
        ' Due on the 10th of January: 95 days before the 15th of April.
        Dokument(New Date(Rok, 1, 2), New Date(Rok, 1, 10), "201-14", "130", 100D, "FV/141/41")
        ' Due on the 20th of March: 26 days before the 15th of April.
        Dokument(New Date(Rok, 3, 1), New Date(Rok, 3, 20), "201-14", "130", 200D, "FV/142/41")
        ' Due on the 30th of April, still ahead on the 15th.
        Dokument(New Date(Rok, 4, 1), New Date(Rok, 4, 30), "201-14", "130", 300D, "FV/143/41")
        NaFormularzu(New formWydrukStrukturaNaleznosciZobowiazan(ob, Miesiac(4)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-14", f.MyComboBoxWaluta)
                f.MyDataTimePickerNaDzien.Value = New Date(Rok, 4, 15)
                ' A threshold typed wrong is refused on leaving the box; Esc there makes it 0.
                f.MyIntegerBoxProg1.Text = "3a"
                Dim wyjscie As New ComponentModel.CancelEventArgs()
                GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.MyIntegerBoxProg1, {wyjscie})
                ' Cancel set to True means the box refuses to let the focus leave.
                Assert.True(wyjscie.Cancel)
                Klawisz(f.MyIntegerBoxProg1, Keys.Escape)
                ' Esc resets the refused value to 0.
                Assert.Equal("0", f.MyIntegerBoxProg1.Text)
                f.MyIntegerBoxProg1.Text = "30"
                f.MyIntegerBoxProg2.Text = "60"
                f.MyIntegerBoxProg3.Text = "90"
                ' With thresholds of 30, 60 and 90 days, 26 days overdue falls in the first
                ' bucket, saldo3, and 95 days in the last, saldo6. saldo1 is the total 100 + 200 +
                ' 300 = 600, and saldo7 the overdue part, 100 + 200 = 300.
                f.myButtonPrzygotuj.PerformClick()
                Dim wiersz = f.DataSetRozrachunki.fk_wydruk_struktury_naleznosci_i_zobowiazan.Single()
                Assert.Equal(600D, wiersz.saldo1)
                Assert.Equal(300D, wiersz.saldo2)   ' not yet due
                Assert.Equal(200D, wiersz.saldo3)   ' 26 days overdue
                Assert.Equal(100D, wiersz.saldo6)   ' 95 days overdue
                Assert.Equal(300D, wiersz.saldo7)
            End Sub)
    End Sub

    <Fact>
    Public Sub ZestawienieRozliczonychPokazujeRozliczenie()
        Dim id_konto = FakturaIWplata("201-15", "FV/15/41")
        ' The settlement is made through the form in February, the month the payment came in.
        NaFormularzu(New FormRozrachunkiTransakcjeNierozliczone(ob, Miesiac(2), id_konto),
            Sub(f)
                f.KontaMyBindingNavigator.BindingNavigatorF12.PerformClick()
                f.MyButtonRozlicz.PerformClick()
            End Sub)
        NaFormularzu(New FormWydrukZestawienieTransakcjiRozliczonych(ob, Miesiac(2)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-15", f.MyComboBoxWaluta)
                ' The period filter is set to February alone, the month the settlement falls in.
                f.myComboBoxMiesiacOd.SelectedValue = Miesiac(2)
                f.MyComboBoxMiesiacDo.SelectedValue = Miesiac(2)
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetRozrachunki.fk_wydruk_transakcji_rozliczonych
                Assert.Equal(2, t.Count)
                ' Each side shows the settled 400, the invoice's part and the payment.
                Assert.Equal(400D, t.Sum(Function(r) r.wn))
                Assert.Equal(400D, t.Sum(Function(r) r.ma))
            End Sub)
    End Sub

    <Fact>
    Public Sub NotaOdsetkowaLiczyDniIOdsetkiPrzezZmianeStopy()
        Dim stopy As New DataSetRozrachunkiTableAdapters.oprocentowanieTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim tabela As New DataSetRozrachunki.oprocentowanieDataTable
        ' Each rate row is added to the local table and saved at once. The rate is 10 from January
        ' and 20 from February.
        stopy.Update(tabela.AddoprocentowanieRow(New Date(Rok, 1, 1), 10D))
        stopy.Update(tabela.AddoprocentowanieRow(New Date(Rok, 2, 1), 20D))

        Dim id_konto = Konto("201-16", "Odbiorca spóźniony", "")
        ' 3650 is chosen so that one day's interest comes out even: 3650 × 10 % / 365 = 1 per day
        ' at 10 %.
        Dim faktura = Dokument(New Date(Rok, 1, 7), New Date(Rok, 1, 21), "201-16", "130", 3650D, "FV/16/41")
        Dim wplata = Dokument(New Date(Rok, 2, 10), Nothing, "130", "201-16", 3650D, "Zapłata FV/16")
        Dim rozliczenia As New DataSetRozrachunkiTableAdapters.fk_rozrachunki_wykaz_transakcji_do_rozliczeniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' The invoice and payment are settled in full, so the note is for a settled debt.
        rozliczenia.fk_rozrachunki_rozlicz_dwie_transakcje(ob, -1, id_konto, faktura, 3650D, 0D, 0D, 0D, -1, wplata, 0D, 3650D, 0D, 0D, -1)
        NaFormularzu(New FormWydrukNotyOdsetkoweRozliczone(ob, Miesiac(1)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-16", f.MyComboBoxWaluta)
                f.myComboBoxMiesiacOd.SelectedValue = Miesiac(1)
                ' Months 1 to 12 cover the whole year.
                f.myComboBoxMiesiacDo.SelectedValue = Miesiac(12)
                f.myButtonPrzygotuj.PerformClick()
                Dim nota = f.DataSetRozrachunki.fk_wydruk_noty_odsetkowe_od_naleznosci_rozliczonych.Single()
                ' 10 days of January at 10 %, 10 days of February at 20 %.
                Assert.Equal(20, nota.dni)
                ' 10 days × 1 per day at 10 % = 10, and 10 days × 2 per day at 20 % = 20.
                Assert.Equal(10D + 20D, nota.odsetki)
                Assert.Equal(3650D, nota.kwota_zaplaty)
            End Sub)
    End Sub

    <Fact>
    Public Sub ZleDlugiPo150DniachOdTerminu()
        Dim id_konto = Konto("201-17", "Odbiorca niewypłacalny", "")
        ' Due on the 10th of January: 150 days later is the 9th of June, within the chosen month
        ' 6.
        Dokument(New Date(Rok, 1, 5), New Date(Rok, 1, 10), "201-17", "130", 800D, "FV/17/41")
        ' Due on the 10th of March, so its 150 days run out in August, after June, and it is not
        ' listed.
        Dokument(New Date(Rok, 1, 6), New Date(Rok, 3, 10), "201-17", "130", 500D, "FV/171/41")
        NaFormularzu(New FormWydrukZestawienieZlychDlugow(ob, Miesiac(6)),
            Sub(f)
                Zakres(f.myMaskedTextBoxKontoOd, f.myMaskedTextBoxKontoDo, "201-17", Nothing)
                ' The first entry of the type box is chosen.
                f.MyComboBoxTyp.SelectedIndex = 0
                f.myButtonPrzygotuj.PerformClick()
                Dim dlug = f.DataSetRozrachunki.fk_wydruk_transakcji_zlych_dlugow.Single()
                Assert.Equal("FV/17/41", dlug.numer_faktury.Trim())
                ' The bad debt is the whole invoice, 800, since nothing was paid.
                Assert.Equal(800D, dlug.bz_zlego_dlugu)
                Assert.Equal(New Date(Rok, 6, 9), dlug.data_zlego_dlugu)
            End Sub)
    End Sub

    <Fact>
    Public Sub WydrukiRozrachunkowBezNaglowkaFirmy()
        ' With no print-header row the prints still come out, their header lines empty.
        Konto("201-20", "Odbiorca bez nagłówka", "")
        ' One unpaid invoice, so each print below has something to list.
        Dokument(New Date(Rok, 1, 5), New Date(Rok, 1, 10), "201-20", "130", 800D, "FV/20/41")
        ' Three prints that read the header table. Each one is prepared with the header rows
        ' removed.
        For Each wydruk As Form In {New FormWydrukZestawienieZlychDlugow(ob, Miesiac(6)), New FormWydrukZestawienieTransakcjiNierozliczonych(ob, Miesiac(6)),
                                    New formWydrukStrukturaNaleznosciZobowiazan(ob, Miesiac(6))}
            ' Each print must finish without showing any message.
            Assert.Empty(NaFormularzu(wydruk,
                Sub(f)
                    ' The forms' controls and datasets are read through reflection as non-public
                    ' instance properties, which is how VB exposes WithEvents fields.
                    Dim pole = Function(nazwa As String) f.GetType().GetProperty(nazwa, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                    ' Only the bad-debts print has no currency box, so it gets Nothing. The values
                    ' are plain Objects passed to Zakres by late binding.
                    Zakres(pole("myMaskedTextBoxKontoOd"), pole("myMaskedTextBoxKontoDo"), "201-20", If(TypeOf f Is FormWydrukZestawienieZlychDlugow, Nothing, pole("MyComboBoxWaluta")))
                    ' The header rows are cleared after the form has loaded them and before
                    ' Przygotuj runs, so the print is built with no header row.
                    pole("DataSetWspolne").fk_wspolne_naglowek_wydrukow.Clear()
                    pole("myButtonPrzygotuj").PerformClick()
                End Sub))
        Next
    End Sub
End Class
