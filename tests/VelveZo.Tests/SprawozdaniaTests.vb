Imports System.Globalization
Imports System.IO
Imports System.Reflection

''' <summary>
''' Menus Sprawozdania and E-Deklaracje: statements and declarations computed from postings and VAT
''' invoices entered here, their definitions edited from a report cell and in Definicje obliczeń,
''' the e-declaration XML, local reports, the report server and the evaluator of the definitions.
''' Each test keeps to its own fiscal year; definitions it changes are put back.
''' </summary>
Public Class SprawozdaniaTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so Srodowisko.UruchomZRokiem runs
    ''' before every test in this class.
    ''' </summary>
    Public Sub New()
        Srodowisko.UruchomZRokiem()
    End Sub

    ' ------------------------------------------------------------------ data entered for the tests

    Private Function Miesiac(ByVal id_ob As Integer, ByVal nr As Integer) As Integer
        ' Maps a year's id and a month number from 1 to 12 to that month's id_okres. Wartosc binds
        ' @p0, @p1 and so on to its arguments in order, as in every query in this class.
        Return CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", id_ob, nr))
    End Function

    ''' <summary>A document of the year's month with lines (Wn, Ma, amount); accounts made when missing.</summary>
    Private Function Ksieguj(ByVal id_ob As Integer, ByVal nr As Integer, ParamArray linie() As Object) As Integer
        ' linie is a flat list of triples (debit account, credit account, amount). Sprzedaz passes
        ' six items, which makes two lines. The first pass makes sure every account exists before
        ' any posting refers to it.
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        Dim konta As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = polaczenie}
        For i As Integer = 0 To linie.Length - 1 Step 3
            ' Both sides of each line are checked. A symbol used twice, like 201-01 in Sprzedaz,
            ' is created only once, because the second lookup finds the row the first pass has
            ' already saved.
            For Each symbol As String In {linie(i), linie(i + 1)}
                If Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", id_ob, symbol) Is Nothing Then
                    Dim t As New DataSetKontaWykaz.kontaDataTable
                    Dim k = t.NewkontaRow()
                    k.id_okres_bilansowy = id_ob : k.konto = symbol : k.nazwa_konta = "Konto " & symbol
                    ' The other text columns of a new account are set to empty strings rather than
                    ' left unset.
                    k.konto_poprzednie = "" : k.kod_pocztowy = "" : k.miejscowosc = "" : k.adres = "" : k.nip = "" : k.konto_bankowe = ""
                    t.AddkontaRow(k)
                    ' Each account is saved at once, so the next lookup in the same loop sees it.
                    konta.Update(k)
                End If
            Next
        Next
        ' Each year has one journal TS for these tests. It is inserted on first use and then read
        ' back, because the Insert call gives no id.
        Dim id_dziennik = Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'TS'", id_ob)
        If id_dziennik Is Nothing Then
            Dim dzienniki As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = polaczenie}
            dzienniki.Insert(id_ob, "TS", 1, "Testy sprawozdań")
            id_dziennik = Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'TS'", id_ob)
        End If
        Dim dokumenty As New DataSetDokumentyEdycjaTableAdapters.dokumentyTableAdapter With {.Connection = polaczenie}
        Dim td As New DataSetDokumentyEdycja.dokumentyDataTable
        Dim d = td.NewdokumentyRow()
        Dim rok = CInt(Wartosc("SELECT rok_od FROM okresy_bilansowe WHERE id_okres_bilansowy = @p0", id_ob))
        d.id_okres = Miesiac(id_ob, nr) : d.id_dziennik = CInt(id_dziennik)
        ' The document number is the count of the journal's documents plus one, so a year's
        ' documents are numbered 1, 2, 3 and so on. The same number goes into the name FV/n.
        d.numer_dokumentu = CInt(Wartosc("SELECT count(*) + 1 FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        ' The document is dated the 10th of month nr in the year starting at rok_od, so it always
        ' lies inside that month. The booking date is the same.
        d.numer_wewnetrzny = 0 : d.data_dokumentu = New Date(rok, nr, 10) : d.data_ksiegowania = d.data_dokumentu
        d.dokument = "FV/" & d.numer_dokumentu : d.referencje = ""
        td.AdddokumentyRow(d)
        ' The document is saved before its postings, because the postings and the caller use
        ' d.id_dokument as its key.
        dokumenty.Update(d)
        Dim dekrety As New DataSetDokumentyEdycjaTableAdapters.dekretyTableAdapter With {.Connection = polaczenie}
        For i As Integer = 0 To linie.Length - 1 Step 3
            ' Triples that start at index 0, 3 and 6 become line numbers 1, 2 and 3. CDec accepts
            ' the amount whether the caller wrote it as an Integer or a Decimal.
            dekrety.UpdateAndGetDataProcedure_zapisz_dekret(Nothing, Nothing, Nothing, d.id_dokument, i \ 3 + 1, linie(i), linie(i + 1), CDec(linie(i + 2)), "", "test", "", 0, Nothing, 0)
        Next
        Return d.id_dokument
    End Function

    ''' <summary>A VAT invoice of the month in the year's register (typ 2 = sales, 1 = purchase).</summary>
    Private Sub Faktura(ByVal id_ob As Integer, ByVal nr As Integer, ByVal typ As Byte, ByVal id_dokument As Integer, ByVal konto As String,
                        ByVal stawka As String, ByVal netto As Decimal, ByVal vat As Decimal)
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        ' typ 2 selects the register SP; any other value selects ZK. Each register is created once
        ' per year and is reused by later invoices.
        Dim symbol = If(typ = 2, "SP", "ZK")
        Dim id_rejestr = Wartosc("SELECT id_rejestr FROM rejestry WHERE id_okres_bilansowy = @p0 AND rejestr = @p1", id_ob, symbol)
        If id_rejestr Is Nothing Then
            Dim rejestry As New DataSetRejestryVATTableAdapters.rejestryTableAdapter With {.Connection = polaczenie}
            Dim t As New DataSetRejestryVAT.rejestryDataTable
            Dim r = t.NewrejestryRow()
            r.id_okres_bilansowy = id_ob : r.rejestr = symbol : r.typ_rejestru = typ : r.nazwa_rejestru = "Rejestr " & symbol
            t.AddrejestryRow(r)
            rejestry.Update(r)
            ' After the save, r.id_rejestr is taken as the new register's id, so the register
            ' needs no second lookup.
            id_rejestr = r.id_rejestr
        End If
        Dim faktury As New DataSetRejestryVATTableAdapters.fakturyTableAdapter With {.Connection = polaczenie}
        Dim id_okres = Miesiac(id_ob, nr)
        ' The account must already exist. Every caller books the document through Ksieguj first,
        ' and Ksieguj creates the account.
        Dim id_konto = CInt(Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", id_ob, konto))
        ' The same month id is passed for both period columns. The position number comes from the
        ' adapter's next-number query for that month and register. The invoice is named F/ plus
        ' the document id and is dated today.
        faktury.Insert(id_okres, id_okres, CInt(id_rejestr), id_dokument, id_konto, CInt(faktury.ScalarQuery_kolejny_numer_pozycji(id_okres, CInt(id_rejestr))),
                       "F/" & id_dokument, "", Date.Today, Date.Today, Nothing)
        Dim vaty As New DataSetRejestryVATTableAdapters.vatTableAdapter With {.Connection = polaczenie}
        ' The invoice row is found again through its document id, so each document can carry only
        ' one invoice here. The VAT rate is looked up by its description, so "23" must be the opis
        ' of a row in stawki_vat.
        vaty.Insert(CInt(faktury.ScalarQuery_podaj_id_faktura(id_dokument)), CInt(Wartosc("SELECT id_stawka_vat FROM stawki_vat WHERE opis = @p0", stawka)), netto, vat)
    End Sub

    ''' <summary>
    ''' The check of issue 11 in January of the year: a sale of 1 000 net + 230 VAT (23 %) with its
    ''' sales invoice, and a cost of 400 bought on credit. Accounts carry the unit symbol (infix) 01.
    ''' </summary>
    Private Function Sprzedaz(ByVal rok As Integer, Optional ByVal netto As Decimal = 1000D, Optional ByVal koszt As Decimal = 400D) As Integer
        ' With the defaults: 201-01/700-01 for 1 000 and 201-01/222-01 for 230 in one document
        ' with its SP invoice, then 731-01/202-01 for 400 in a second document. Passing koszt 0
        ' skips the cost document. Returns the year's id.
        Dim id_ob = RokBilansowy(rok)
        ' The tax is always 23 % of the net amount, so a net of 500 gives 115.
        Dim vat = netto * 0.23D
        Dim id_dokument = Ksieguj(id_ob, 1, "201-01", "700-01", netto, "201-01", "222-01", vat)
        Faktura(id_ob, 1, 2, id_dokument, "201-01", "23", netto, vat)
        If koszt <> 0 Then Ksieguj(id_ob, 1, "731-01", "202-01", koszt)
        Return id_ob
    End Function

    ' ------------------------------------------------------------------ reading what a report shows

    Private Function Siatka(ByVal raport As Control) As DataGridView
        ' The report control is taken to have the grid as its first child. The cast fails if it
        ' does not.
        Return CType(raport.Controls(0), DataGridView)
    End Function

    ''' <summary>The text under the field's name in the report (n = the row of the data set).</summary>
    Private Function Pole(ByVal raport As Control, ByVal nazwa As String, Optional ByVal n As Integer = 0) As String
        ' Finds a cell whose text equals the field name, ignoring case, in a row of more than two
        ' cells. It returns the value in the same column 1 + n rows lower. So Pole(r, "p1_wiersz",
        ' 3) reads four rows below the name.
        Dim s = Siatka(raport)
        For Each w As DataGridViewRow In s.Rows
            For Each c As DataGridViewCell In w.Cells
                If String.Equals(CStr(c.Value), nazwa, StringComparison.OrdinalIgnoreCase) AndAlso w.Cells.Count > 2 Then
                    Return CStr(s.Rows(w.Index + 1 + n).Cells(c.ColumnIndex).Value)
                End If
            Next
        Next
        ' When the name is missing, the message lists the first 12 rows, 6 cells each, so a
        ' failing test shows what the report did contain.
        Throw New Xunit.Sdk.XunitException("Raport nie ma pola " & nazwa & ": " & String.Join(" | ", s.Rows.Cast(Of DataGridViewRow)().Take(12).Select(Function(w) String.Join(";", w.Cells.Cast(Of DataGridViewCell)().Take(6).Select(Function(c) CStr(c.Value))))))
    End Function

    Private Function Kwota(ByVal raport As Control, ByVal nazwa As String, Optional ByVal n As Integer = 0) As Decimal
        ' The shown text is parsed with the current culture's separators. NumberStyles.Number also
        ' accepts thousands separators and a sign.
        Return Decimal.Parse(Pole(raport, nazwa, n), NumberStyles.Number, CultureInfo.CurrentCulture)
    End Function

    ''' <summary>A click on the report cell whose drillthrough path is sciezka.</summary>
    Private Sub Kliknij(ByVal raport As Control, ByVal sciezka As String)
        Dim s = Siatka(raport)
        ' The target cell is the one whose Tag holds the drillthrough path. First throws if no
        ' cell carries it.
        Dim komorka = s.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(w) w.Cells.Cast(Of DataGridViewCell)()).First(Function(c) CStr(c.Tag) = sciezka)
        ' OnCellClick is protected, so it is called through reflection. The grid's CellClick
        ' handlers then run as they would for a mouse click.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, {New DataGridViewCellEventArgs(komorka.ColumnIndex, komorka.RowIndex)})
    End Sub

    Private Sub Klawisz(ByVal kontrolka As Control, ByVal klawisz As Keys)
        ' The same reflection call on OnKeyDown lets the control's KeyDown handlers see the key
        ' without real keyboard input.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New KeyEventArgs(klawisz)})
    End Sub

    ''' <summary>
    ''' Sets values of a row of the grid's table (a new row has the form's defaults) and runs the grid's
    ''' save pass, as leaving the row does. (Mono's grid shows none of the rows its form fills while
    ''' loading, so they are not reached through its cells.)
    ''' </summary>
    Private Sub Zapisz(ByVal bs As BindingSource, ByVal wiersz As DataRow, ByVal ParamArray pola() As Object)
        ' pola alternates a column name and its value.
        For i As Integer = 0 To pola.Length - 1 Step 2
            wiersz(CStr(pola(i))) = pola(i + 1)
        Next
        ' A new row is added to its table only after its values are set. Rows that are already in
        ' the table are just changed.
        If wiersz.RowState = DataRowState.Detached Then wiersz.Table.Rows.Add(wiersz)
        ' Raising CurrentChanged on the binding source runs the handlers that save the row when
        ' the user leaves it.
        GetType(BindingSource).GetMethod("OnCurrentChanged", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bs, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Esc on the definition form. Its closing check asks the grid for its current row, which Mono's
    ''' grid (showing no loaded rows) lacks, so the check is told loading failed (problemy).
    ''' </summary>
    Private Sub ZamknijDefinicje(ByVal d As FormSprawozdaniaDefinicja)
        ' problemy is private, so it is set through reflection. This must happen before Esc,
        ' because the closing check reads it.
        GetType(FormSprawozdaniaDefinicja).GetField("problemy", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(d, True)
        Klawisz(d.GridMyDataGridView, Keys.Escape)
    End Sub

    ''' <summary>Shows the window as its menu item does (the main window stays hidden in the tests).</summary>
    Private Function Otworz(Of T As Form)(ByVal f As T) As T
        ' The callback runs inside Obsluz, and the form is returned so a call can create, show and
        ' keep the window in one line.
        Obsluz(Sub() f.Show())
        Return f
    End Function

    Private Sub Zamknij(ByVal f As Form)
        ' Disposing the window inside Obsluz closes it the way the tests expect.
        Obsluz(Sub() f.Dispose())
    End Sub

    ' ------------------------------------------------------------------ statements

    <Fact>
    Public Sub RachunekZyskowIStratObuWariantowZDwomaOkresami()
        ' Year 2060 gets a sale of 500 and no cost. Year 2061 then has a year before it for the
        ' report's second column.
        RokBilansowy(2060)
        Sprzedaz(2060, 500D, 0D)
        ' 2061 holds the default sale of 1 000 and cost of 400. That gives A 1 000, B 400 and R 1
        ' 000 − 400 = 600.
        Dim id_ob = Sprzedaz(2061)

        Dim rzsk = Otworz(New FormWydrukSprawozdanieRzsk(id_ob, Miesiac(id_ob, 1)))
        Try
            ' An empty result from Obsluz means preparing the report showed no messages.
            Assert.Empty(Obsluz(Sub() rzsk.myButtonPrzygotuj.PerformClick()))
            Assert.Equal(1000D, Kwota(rzsk.ReportViewer1, "p1_A"))
            Assert.Equal(400D, Kwota(rzsk.ReportViewer1, "p1_B"))
            Assert.Equal(600D, Kwota(rzsk.ReportViewer1, "p1_R"))
            ' The second column is the same months of the year before.
            Assert.Equal(500D, Kwota(rzsk.ReportViewer1, "p2_A"))
            Assert.Equal(500D, Kwota(rzsk.ReportViewer1, "p2_R"))
            Assert.Equal("Za okres 01.01.2060 - 31.01.2060", Pole(rzsk.ReportViewer1, "p2_naglowek"))
        Finally
            Zamknij(rzsk)
        End Try

        ' The second variant of the same statement must show the same result: N is 600 this year
        ' and 500 in 2060.
        Dim rzsp = Otworz(New FormWydrukSprawozdanieRzsp(id_ob, Miesiac(id_ob, 1)))
        Try
            Assert.Empty(Obsluz(Sub() rzsp.myButtonPrzygotuj.PerformClick()))
            Assert.Equal(1000D, Kwota(rzsp.ReportViewer1, "p1_A"))
            Assert.Equal(600D, Kwota(rzsp.ReportViewer1, "p1_N"))
            Assert.Equal(500D, Kwota(rzsp.ReportViewer1, "p2_N"))
        Finally
            Zamknij(rzsp)
        End Try
    End Sub

    <Fact>
    Public Sub BilansAktywaRownePasywom()
        ' The year's default sale gives assets of 1 000 + 230 = 1 230. It gives liabilities of 400
        ' + 230 + 600 = 1 230.
        Dim id_ob = Sprzedaz(2062)
        Dim bilans = Otworz(New FormWydrukSprawozdanieBilans(id_ob, Miesiac(id_ob, 1)))
        Try
            Assert.Empty(Obsluz(Sub() bilans.myButtonPrzygotuj.PerformClick()))
            ' Receivable 1 230 against the payable 400, output VAT 230 and the result 600.
            Assert.Equal(1230D, Kwota(bilans.ReportViewer1, "p2_Akt"))
            Assert.Equal(1230D, Kwota(bilans.ReportViewer1, "p2_Pas"))
            Assert.Equal(600D, Kwota(bilans.ReportViewer1, "p2_Pas_AVIII"))
            ' The p1 column of this balance shows zero for the same postings.
            Assert.Equal(0D, Kwota(bilans.ReportViewer1, "p1_Akt"))
        Finally
            Zamknij(bilans)
        End Try
    End Sub

    <Fact>
    Public Sub DeklaracjaVat7PodatekNaleznyWeWszystkichWersjach()
        Dim id_ob = Sprzedaz(2063)
        ' A purchase of 100 net with 23 of input tax.
        Dim zakup = Ksieguj(id_ob, 1, "402-01", "202-02", 100D, "221-01", "202-02", 23D)
        Faktura(id_ob, 1, 1, zakup, "202-02", "23", 100D, 23D)
        Dim styczen = Miesiac(id_ob, 1)
        ' Both forms are prepared for the same month and read with the same field names, so they
        ' must agree.
        Dim v13 = Otworz(New FormWydrukSprawozdanieVat7_2013(id_ob, styczen))
        Dim v14 = Otworz(New FormWydrukSprawozdanieVat7_2013_2(id_ob, styczen))
        Try
            Assert.Empty(Obsluz(Sub() v13.myButtonPrzygotuj.PerformClick()))
            Assert.Empty(Obsluz(Sub() v14.myButtonPrzygotuj.PerformClick()))
            ' p29 is the net 1 000, p30 and p46 carry the output tax 230, and p51 carries the
            ' input tax 23 from the purchase.
            For Each raport As Control In {v13.ReportViewer1, v14.ReportViewer1}
                Assert.Equal(1000D, Kwota(raport, "p29"))
                Assert.Equal(230D, Kwota(raport, "p30"))
                Assert.Equal(230D, Kwota(raport, "p46"))
                Assert.Equal(23D, Kwota(raport, "p51"))
            Next
        Finally
            Zamknij(v13)
            Zamknij(v14)
        End Try
        ' The older forms (opened by no menu item) as built: 2009 and 2010 know the 22 % rate only.
        NaFormularzu(New FormWydrukSprawozdanieVat7(id_ob, styczen),
            Sub(f)
                Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
                Assert.Equal(0D, Kwota(f.ReportViewer1, "p43"))
                Assert.Equal(23D, Kwota(f.ReportViewer1, "p48"))
            End Sub)
        NaFormularzu(New FormWydrukSprawozdanieVat7_2010(id_ob, styczen),
            Sub(f)
                Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
                Assert.Equal(0D, Kwota(f.ReportViewer1, "p46"))
                Assert.Equal(23D, Kwota(f.ReportViewer1, "p51"))
            End Sub)
        NaFormularzu(New FormWydrukSprawozdanieVat7_2011(id_ob, styczen),
            Sub(f)
                Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
                Assert.Equal(230D, Kwota(f.ReportViewer1, "p30"))
                Assert.Equal(23D, Kwota(f.ReportViewer1, "p51"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeklaracjePit5IPit5LPokazujaPrzychodIKoszty()
        Dim id_ob = Sprzedaz(2064)
        ' A cost of 100 on 402-01, which is group 4, paid through 202-02.
        Ksieguj(id_ob, 1, "402-01", "202-02", 100D)
        Dim styczen = Miesiac(id_ob, 1)
        ' Their menu items stay hidden.
        Assert.False(Stan.oMdiForm.DeklaracjaPIT5ToolStripMenuItem.Available)
        Assert.False(Stan.oMdiForm.DeklaracjaPIT5LToolStripMenuItem.Available)
        NaFormularzu(New FormWydrukSprawozdaniePit5(id_ob, styczen),
            Sub(f)
                Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
                ' Revenue: group 7 net of the goods sold (731); costs: group 4.
                Assert.Equal(600D, Kwota(f.ReportViewer1, "k1_przychod"))
                Assert.Equal(100D, Kwota(f.ReportViewer1, "k1_koszty"))
            End Sub)
        NaFormularzu(New FormWydrukSprawozdaniePit5L(id_ob, styczen),
            Sub(f)
                Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
                ' Revenue: group 7 net of the goods sold (731); costs: group 4.
                Assert.Equal(600D, Kwota(f.ReportViewer1, "k1_przychod"))
                Assert.Equal(100D, Kwota(f.ReportViewer1, "k1_koszty"))
            End Sub)
    End Sub

    <Fact>
    Public Sub WynikDzialalnosciPlacowkiZWykazu()
        Dim id_ob = RokBilansowy(2065)
        ' Three lines: 300 of sales and 120 of goods sold for unit 07, and 50 of sales for unit
        ' 08. So unit 07 has A1 300 and A3 300 − 120 = 180, and all units together have A1 300 +
        ' 50 = 350.
        Ksieguj(id_ob, 1, "201-07", "700-07", 300D, "731-07", "330-07", 120D, "201-08", "700-08", 50D)
        Dim detal = Otworz(New FormWydrukSprawozdanieWynikiDzialalnosci(id_ob, Miesiac(id_ob, 1), "DETAL"))
        Try
            Assert.Equal("Wyniki detalu", detal.Text)
            ' The unit 07 goes on the list through "Wykaz".
            Obsluz(Sub() detal.MyButtonWykazPlacowek.PerformClick(), okno:=
                Sub(f)
                    Dim d = CType(f, FormSprawozdaniaDefinicja)
                    Assert.False(d.funkcja_column.Visible)
                    Zapisz(d.SprawozdaniaBindingSource, d.DataSetSprawozdania.sprawozdania.NewRow(), "parametr", "07", "opis", "Sklep siódmy")
                    ZamknijDefinicje(d)
                End Sub)
            ' After the definition window closes, the detail form's own list of units must contain
            ' the new entry.
            Dim placowki = detal.DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_placowki
            Assert.Contains(placowki.Rows.Cast(Of DataRow)(), Function(r) CStr(r("placowka")) = "07" AndAlso CStr(r("opis")) = "Sklep siódmy")

            ' Choosing 07 limits the report to that unit's accounts. The empty value later stands
            ' for all units.
            detal.MyComboBoxPlacowka.SelectedValue = "07"
            Assert.Empty(Obsluz(Sub() detal.myButtonPrzygotuj.PerformClick()))
            Assert.Equal(300D, Kwota(detal.ReportViewer1, "p1_A1"))
            Assert.Equal(180D, Kwota(detal.ReportViewer1, "p1_A3"))
            ' All units together.
            detal.MyComboBoxPlacowka.SelectedValue = ""
            Assert.Empty(Obsluz(Sub() detal.myButtonPrzygotuj.PerformClick()))
            Assert.Equal(350D, Kwota(detal.ReportViewer1, "p1_A1"))
        Finally
            Zamknij(detal)
            ' Removes the unit row again, so the SPR_WYNIKI_DZIALNOSC definitions are as before.
            ' ToList is needed because Delete followed by Update removes rows from the table being
            ' enumerated.
            Dim definicje As New DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            Dim t As New DataSetSprawozdania.sprawozdaniaDataTable
            definicje.FillBy__symbol__pole(t, "SPR_WYNIKI_DZIALNOSC", "dzialalnosc_DETAL")
            For Each r In t.Where(Function(x) x.parametr = "07").ToList()
                r.Delete()
                definicje.Update(r)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub ZestawieniaZbiorczeGrupy()
        Dim id_ob = Sprzedaz(2066)
        ' A stock of 75 on 330-01 against 202-01. It is the amount the Zapasy variant must show.
        Ksieguj(id_ob, 1, "330-01", "202-01", 75D)
        ' Each variant with its expected title and total: turnover and results show the 1 000 of
        ' sales, and stocks show the 75.
        For Each p In {New With {.Wariant = FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Obroty, .Tytul = "Obroty zbiorcze hurtu", .Kwota = 1000D},
                       New With {.Wariant = FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Wyniki, .Tytul = "Wyniki zbiorcze hurtu", .Kwota = 1000D},
                       New With {.Wariant = FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo.Warianty.Zapasy, .Tytul = "Zapasy zbiorcze hurtu", .Kwota = 75D}}
            Dim f = Otworz(New FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo(id_ob, Miesiac(id_ob, 1), "HURT", p.Wariant))
            Try
                Assert.Equal(p.Tytul, f.Text)
                Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
                ' The total row of the group (no units on the HURT list).
                Assert.Equal("Razem HURT", Pole(f.ReportViewer1, "kolumna0"))
                Assert.Equal(p.Kwota, Kwota(f.ReportViewer1, "kolumna1"))
            Finally
                Zamknij(f)
            End Try
        Next
    End Sub

    <Fact>
    Public Sub SprawozdaniaPomocnicze()
        Dim id_ob = Sprzedaz(2067)
        Dim p1 = Otworz(New FormWydrukSprawozdaniePomocnicze1(id_ob, Miesiac(id_ob, 1)))
        Try
            Assert.Empty(Obsluz(Sub() p1.myButtonPrzygotuj.PerformClick()))
            ' The p0_ field holds the row's label, and the p1_ field holds its amount.
            Assert.Equal("Sprzedaż netto", Pole(p1.ReportViewer1, "p0_A1"))
            ' A1 = sales 70?-xx and 73?-xx (the goods sold, 400, lower it).
            Assert.Equal(600D, Kwota(p1.ReportViewer1, "p1_A1"))
            Assert.Equal(600D, Kwota(p1.ReportViewer1, "p1_C99"))
        Finally
            Zamknij(p1)
        End Try
        Dim p2 = Otworz(New FormWydrukSprawozdaniePomocnicze2(id_ob, Miesiac(id_ob, 1)))
        Try
            Assert.Empty(Obsluz(Sub() p2.myButtonPrzygotuj.PerformClick()))
            ' Rows 1.1 (products), 1.2 (goods), 2.1, 2.2 (value of goods sold).
            Assert.Equal(1000D, Kwota(p2.ReportViewer1, "p1_wiersz", 0))
            Assert.Equal(400D, Kwota(p2.ReportViewer1, "p1_wiersz", 3))
        Finally
            Zamknij(p2)
        End Try
    End Sub

    <Fact>
    Public Sub DefinicjaPolaZKomorkiRaportuZmieniaWydruk()
        Dim id_ob = Sprzedaz(2068)
        Dim rzsk = Otworz(New FormWydrukSprawozdanieRzsk(id_ob, Miesiac(id_ob, 1)))
        Try
            Obsluz(Sub() rzsk.myButtonPrzygotuj.PerformClick())
            Assert.Equal(400D, Kwota(rzsk.ReportViewer1, "p1_B2"))
            ' Collects the window's heading and the report value while the definition window is
            ' still open. They are checked after Obsluz returns.
            Dim wDefinicji As New List(Of String)
            ' B2 = turnover of 731,741: a fixed 100 added in the definition form, F5 recalculates.
            Obsluz(Sub() Kliknij(rzsk.ReportViewer1, "p1_B2"), okno:=
                Sub(f)
                    Dim d = CType(f, FormSprawozdaniaDefinicja)
                    Dim g = d.GridMyDataGridView
                    wDefinicji.Add(d.Naglowek.Napis1.Text)
                    ' Field B2 of this statement has exactly one definition row before the new one
                    ' is added.
                    Assert.Equal(1, d.DataSetSprawozdania.sprawozdania.Count)
                    Zapisz(d.SprawozdaniaBindingSource, d.DataSetSprawozdania.sprawozdania.NewRow(), "funkcja", "STALA", "parametr", "100")
                    ' F5 recalculates the report behind the window. 400 + 100 makes B2 500, and
                    ' reading it before closing proves the refresh came from F5.
                    Klawisz(g, Keys.F5)
                    wDefinicji.Add(Pole(rzsk.ReportViewer1, "p1_B2"))
                    ZamknijDefinicje(d)
                End Sub)
            Assert.Equal("Wprowadź definicje (p1_B2)", wDefinicji(0))
            Assert.Equal(500D, Decimal.Parse(wDefinicji(1), NumberStyles.Number, CultureInfo.CurrentCulture))
            ' With costs B at 500, the result R falls from 600 to 1 000 − 500 = 500.
            Assert.Equal(500D, Kwota(rzsk.ReportViewer1, "p1_R"))
        Finally
            Zamknij(rzsk)
            ' Deletes every STALA row under RZSK/B2, so the definition is again the single row the
            ' test found. ToList keeps the enumeration apart from the deletions.
            Dim definicje As New DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            Dim t As New DataSetSprawozdania.sprawozdaniaDataTable
            definicje.FillBy__symbol__pole(t, "RZSK", "B2")
            For Each r In t.Where(Function(x) x.funkcja = "STALA").ToList()
                r.Delete()
                definicje.Update(r)
            Next
        End Try
    End Sub

    ' ------------------------------------------------------------------ e-declarations

    ''' <summary>Prepares the declaration chosen by its title for January; returns the XML the form keeps.</summary>
    Private Function PrzygotujDeklaracje(ByVal f As FormEDeklaracje, ByVal tytul As String, ByVal id_ob As Integer) As String
        ' FindStringExact returns −1 for an unknown title, which leaves no declaration chosen.
        f.myComboBoxTyp.SelectedIndex = f.myComboBoxTyp.FindStringExact(tytul)
        f.myComboBoxMiesiac.SelectedValue = Miesiac(id_ob, 1)
        Assert.Empty(Obsluz(Sub() f.myButtonPrzygotuj.PerformClick()))
        Assert.True(f.ToolStripButtonEksportuj.Enabled)
        ' XmlDoc is a private byte array, so it is read through reflection and decoded as UTF-8.
        Return Text.Encoding.UTF8.GetString(CType(GetType(FormEDeklaracje).GetField("XmlDoc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Byte()))
    End Function

    <Fact>
    Public Sub EDeklaracjaVat7ZPodatkiemNaleznymIEksport()
        Dim id_ob = Sprzedaz(2069)
        Dim f = Otworz(New FormEDeklaracje(id_ob, Miesiac(id_ob, 1)))
        Try
            ' For the default January sale, VAT-7 (13) must carry P_19 1000, P_20 230, P_49 230
            ' and Rok 2069.
            Dim xml = PrzygotujDeklaracje(f, "VAT-7 (13)", id_ob)
            Dim dok = XDocument.Parse(xml)
            Assert.Equal("230", dok.Descendants("P_20").Single().Value)
            ' The preview file beside the program carries its stylesheet.
            Dim arkusz = "<?xml:stylesheet type=""text/xsl"" href=""" & My.Application.Info.DirectoryPath & "\E_deklaracje\VAT-7 (13).xsl"" ?>"
            Dim podglad = File.ReadAllText(My.Application.Info.DirectoryPath & "\E_deklaracje\VAT-7 (13).xml")
            Assert.Contains(arkusz, podglad)
            Assert.Equal(xml, podglad.Replace(arkusz, ""))
            Assert.Equal("1000", dok.Descendants("P_19").Single().Value)
            Assert.Equal("230", dok.Descendants("P_49").Single().Value)
            Assert.Equal("2069", dok.Descendants("Rok").Single().Value)

            ' Export to the file the user picks: the same XML without the stylesheet line.
            Dim plik = Path.Combine(Path.GetTempPath(), "vat7_" & Guid.NewGuid().ToString("N") & ".xml")
            ' The okno callback receives the save dialog and types the full path over the offered
            ' name VAT-7 (13).
            Dim komunikaty = Obsluz(Sub() f.ToolStripButtonEksportuj.PerformClick(), okno:=Sub(okno) ZapiszJako(okno, "VAT-7 (13)", plik))
            Assert.Contains(komunikaty, Function(k) k.StartsWith("Plik '" & plik & "' został zapisany."))
            Dim zapisany = File.ReadAllText(plik)
            Assert.DoesNotContain("xml:stylesheet", zapisany)
            Assert.Equal("230", XDocument.Parse(zapisany).Descendants("P_20").Single().Value)
            ' The temporary file is deleted only after all checks on it.
            File.Delete(plik)
        Finally
            Zamknij(f)
        End Try
    End Sub

    ''' <summary>Types the file name into the save dialog (over the name it offers) and presses Save.</summary>
    Private Sub ZapiszJako(ByVal okno As Form, ByVal proponowana As String, ByVal plik As String)
        Dim lista = Kontrolki(okno)
        ' The name box is found by the text the dialog offers, and its Text is replaced with the
        ' full path.
        lista.OfType(Of ComboBox)().First(Function(c) c.Text = proponowana).Text = plik
        ' The button is found by its English caption Save.
        lista.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
    End Sub

    Private Function Kontrolki(ByVal c As Control) As List(Of Control)
        ' Walks the control tree depth first, with each control listed before its children. The
        ' list also includes the starting control.
        Dim lista As New List(Of Control) From {c}
        For Each x As Control In c.Controls
            lista.AddRange(Kontrolki(x))
        Next
        Return lista
    End Function

    <Fact>
    Public Sub DefinicjeObliczenZmieniajaDeklaracje()
        Dim id_ob = Sprzedaz(2070)
        Dim definicje = Otworz(New FormDefinicjeObliczen(id_ob))
        Try
            definicje.myComboBoxTyp.SelectedIndex = definicje.myComboBoxTyp.FindStringExact("VAT-7 (14)")
            Dim g = definicje.GridMyDataGridView
            ' Choosing VAT-7 (14) loads all 46 of its definition rows.
            Assert.Equal(46, definicje.DataSetSprawozdania.sprawozdania.Count)
            ' P_12 (a fixed amount) becomes 150.5.
            Zapisz(definicje.SprawozdaniaBindingSource, definicje.DataSetSprawozdania.sprawozdania.First(Function(r) r.pole = "P_12"), "parametr", "150.5")
            Assert.Equal("150.5", CStr(Wartosc("SELECT parametr FROM sprawozdania WHERE symbol = 'VAT-7 (14)' AND pole = 'P_12'")))
        Finally
            Zamknij(definicje)
        End Try
        ' A fresh declaration form shows that the saved definition reaches a new calculation.
        Dim f As New FormEDeklaracje(id_ob, Miesiac(id_ob, 1))
        Try
            NaFormularzu(f, Sub(x)
                                Dim dok = XDocument.Parse(PrzygotujDeklaracje(x, "VAT-7 (14)", id_ob))
                                ' The 150.5 appears as 151, so the XML's amounts are whole numbers
                                ' with the half rounded up.
                                Assert.Equal("151", dok.Descendants("P_12").Single().Value)
                                Assert.Equal("230", dok.Descendants("P_20").Single().Value)
                            End Sub)
        Finally
            ' Sets the P_12 definition back to 0 whether or not the checks passed.
            Dim a As New DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            Dim t As New DataSetSprawozdania.sprawozdaniaDataTable
            a.FillBy__symbol__pole(t, "VAT-7 (14)", "P_12")
            t(0).parametr = "0"
            a.Update(t(0))
        End Try
    End Sub

    <Fact>
    Public Sub RaportyLokalnePokazujaPlanKont()
        Dim id_ob = RokBilansowy(2071)
        ' One posting on 149-77 makes that account appear in the chart of accounts report.
        Ksieguj(id_ob, 1, "149-77", "700-77", 1D)
        ' As the menu item Raporty lokalne does, without the hidden main window as MDI parent.
        Dim raporty As New SigmaReportsWrapper(Stan.oMdiForm, My.Application.Info.DirectoryPath & "\raporty_lokalne", Stan.oBazaDanych.ConnectionObject())
        Dim okno = raporty.oForm
        Obsluz(Sub()
                   raporty.show()
                   raporty.expandAll()
               End Sub)
        Try
            Dim lista = Kontrolki(okno)
            Dim drzewo = lista.OfType(Of TreeView)().Single()
            ' Selects the top-level node Plan kont, runs it with the window's only button, and
            ' reads the result table bound to its only grid.
            drzewo.SelectedNode = drzewo.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Plan kont")
            Assert.Empty(Obsluz(Sub() lista.OfType(Of Button)().Single().PerformClick()))
            Dim wynik = CType(lista.OfType(Of DataGridView)().Single().DataSource, DataTable)
            Assert.Contains(wynik.Rows.Cast(Of DataRow)(), Function(r) CStr(r("konto")) = "149-77")
        Finally
            Zamknij(okno)
        End Try
    End Sub

    <Fact>
    Public Sub SerwerRaportowBezAdresuPokazujeKomunikat()
        ' No address configured: the window shows the program's message instead of a page.
        Dim przed = Stan.oMdiForm.MdiChildren.Length
        Obsluz(Sub() Stan.oMdiForm.SerwerRaportowToolStripMenuItem.PerformClick())
        Dim okno = Stan.oMdiForm.MdiChildren.OfType(Of FormWebBrowser)().Last()
        Try
            Assert.Equal(przed + 1, Stan.oMdiForm.MdiChildren.Length)
            ' DocumentText is private, so it is read through reflection.
            Assert.Contains("W konfiguracji programu nie określono lokalizacji serwera raportów.", CStr(GetType(FormWebBrowser).GetField("DocumentText", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(okno)))
        Finally
            Zamknij(okno)
        End Try
    End Sub

    ' ------------------------------------------------------------------ the evaluator of definitions

    Private Sub Definicja(ByVal pole As String, ByVal funkcja As String, ByVal parametr As String, ByVal znak As Integer)
        ' Creates the TEST_EWAL definition of the field, or overwrites its funkcja, parametr and
        ' znak if it already exists, so every run starts from the values given.
        Dim a As New DataSetSprawozdaniaTableAdapters.sprawozdaniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim t As New DataSetSprawozdania.sprawozdaniaDataTable
        a.FillBy__symbol__pole(t, "TEST_EWAL", pole)
        If t.Count = 0 Then
            Dim r = t.NewsprawozdaniaRow()
            r.symbol = "TEST_EWAL" : r.pole = pole : r.opis = "" : r.funkcja = funkcja : r.parametr = parametr : r.znak = znak
            t.AddsprawozdaniaRow(r)
        End If
        t(0).funkcja = funkcja : t(0).parametr = parametr : t(0).znak = znak
        a.Update(t(0))
    End Sub

    Private Function Oblicz(ByVal pole As String, ByVal id_ob As Integer, ByVal od As Integer, ByVal [do] As Integer, Optional ByVal infiks As String = "") As Decimal
        ' Calls the database function on the TEST_EWAL definitions for the field, the year, the
        ' months from and to, and the unit infix. An empty infix means all units.
        Return CDec(Wartosc("SELECT dbo.fk_sprawozdania_oblicz('TEST_EWAL', @p0, @p1, @p2, @p3, @p4)", pole, id_ob, od, [do], infiks))
    End Function

    <Fact>
    Public Sub EwaluatorMaskiKontZnakSumyPolIOkresy()
        Dim id_ob = RokBilansowy(2072)
        ' All lines debit 201-01. In January 700-01 gets 100, 700-02 gets 50 and 709-01 gets 20;
        ' in February 700-01 gets 30.
        Ksieguj(id_ob, 1, "201-01", "700-01", 100D, "201-01", "700-02", 50D, "201-01", "709-01", 20D)
        Ksieguj(id_ob, 2, "201-01", "700-01", 30D)
        ' Masks: prefixes, exclusion, one-character wildcard, the unit infix; sign -1 for credit turnover.
        Definicja("M1", "OBROTY", "70,!709", -1)
        Definicja("M2", "OBROTY", "70?-01", -1)
        Definicja("M3", "SALDO", "201", 1)
        Definicja("M4", "OBROTY_MA", "7*-xx", 1)
        ' M1 takes 70 prefixes without 709: 100 + 50 = 150. M2 takes 70?-01: 700-01 100 + 709-01
        ' 20 = 120. M4 with infix 02 takes 700-02 only: 50. Without an infix it takes 100 + 50 +
        ' 20 = 170.
        Assert.Equal(150D, Oblicz("M1", id_ob, 1, 1))
        Assert.Equal(120D, Oblicz("M2", id_ob, 1, 1))
        Assert.Equal(50D, Oblicz("M4", id_ob, 1, 1, "02"))
        Assert.Equal(170D, Oblicz("M4", id_ob, 1, 1))
        ' Periods: turnovers count the months asked, balances everything up to the last one.
        Assert.Equal(180D, Oblicz("M1", id_ob, 1, 2))
        Assert.Equal(30D, Oblicz("M1", id_ob, 2, 2))
        Assert.Equal(200D, Oblicz("M3", id_ob, 2, 2))
        Assert.Equal(0D, Oblicz("M3", id_ob, 0, 0))
        ' Sums of fields, and the sum kept only when positive.
        Definicja("S1", "POLE", "M1,-M2", 1)
        Definicja("S2", "POLE_DODATNIE", "M2,-M1", 1)
        Definicja("S3", "POLE", "S1,S2", -1)
        ' S1 = M1 − M2 = 150 − 120 = 30. S2 = 120 − 150 = −30 is kept only when positive, so 0. S3
        ' = (30 + 0) × −1 = −30, and asking for p2_S3 returns that S3 value.
        Assert.Equal(30D, Oblicz("S1", id_ob, 1, 1))
        Assert.Equal(0D, Oblicz("S2", id_ob, 1, 1))
        Assert.Equal(-30D, Oblicz("p2_S3", id_ob, 1, 1))
        ' A list saved through the definition forms has its commas turned into dots.
        Definicja("M5", "OBROTY", "70.!709", -1)
        Definicja("S4", "POLE", "M1.-M2", 1)
        ' With dots instead of commas the lists give the same 150 and 30 as M1 and S1.
        Assert.Equal(150D, Oblicz("M5", id_ob, 1, 1))
        Assert.Equal(30D, Oblicz("S4", id_ob, 1, 1))
    End Sub
End Class
