Imports System.IO
Imports System.Reflection

''' <summary>
''' Menu Rejestry VAT: registers, purchase invoices with their VAT lines (also from an accounting
''' document with F4 and from a KSeF invoice with F8), and the four VAT prints. Every test works in
''' its own months of 2026 (or in 2027) with its own registers, accounts and journals.
''' </summary>
Public Class RejestryVatTests

    Public Sub New()
        Srodowisko.UruchomZRokiem()
    End Sub

#Region "Dane testów"

    Private Function Miesiac(ByVal numer As Integer) As Integer
        Return CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", Stan.id_okres_bilansowy, numer))
    End Function

    Private Function Stawka(ByVal opis As String) As Integer
        Return CInt(Wartosc("SELECT id_stawka_vat FROM stawki_vat WHERE opis = @p0", opis))
    End Function

    Private Function Konto(ByVal symbol As String, ByVal nip As String) As Integer
        Dim id = Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", Stan.id_okres_bilansowy, symbol)
        If id IsNot Nothing Then Return CInt(id)
        Dim ds As New DataSetKontaWykaz
        Dim r = ds.konta.NewkontaRow()
        r.id_okres_bilansowy = Stan.id_okres_bilansowy
        r.konto = symbol
        r.konto_poprzednie = ""
        r.nazwa_konta = "Dostawca " & symbol
        r.kod_pocztowy = ""
        r.miejscowosc = "Warszawa"
        r.adres = ""
        r.nip = nip
        r.konto_bankowe = ""
        ds.konta.AddkontaRow(r)
        Dim adapter As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        adapter.Update(r)
        Return Konto(symbol, nip)
    End Function

    Private Function Rejestr(ByVal symbol As String, ByVal typ As Byte) As Integer
        Dim id = Wartosc("SELECT id_rejestr FROM rejestry WHERE id_okres_bilansowy = @p0 AND rejestr = @p1", Stan.id_okres_bilansowy, symbol)
        If id IsNot Nothing Then Return CInt(id)
        Dim ds As New DataSetRejestryVAT
        Dim r = ds.rejestry.AddrejestryRow(Stan.id_okres_bilansowy, symbol, typ, "Rejestr " & symbol)
        Dim adapter As New DataSetRejestryVATTableAdapters.rejestryTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        adapter.Update(r)
        Return Rejestr(symbol, typ)
    End Function

    ''' <summary>
    ''' A journal of accounting documents with one document of the month whose single posting has
    ''' the counterparty on the Ma side and the invoice number as its text.
    ''' </summary>
    Private Function Dokument(ByVal dziennik As String, ByVal id_okres As Integer, ByVal konto_ma As String,
                              ByVal tresc As String, ByVal data As Date, ByRef id_dziennik As Integer) As Integer
        Dim id = Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", Stan.id_okres_bilansowy, dziennik)
        If id Is Nothing Then
            Dim dzienniki As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
            dzienniki.Insert(Stan.id_okres_bilansowy, dziennik, 1, "Zakupy " & dziennik)
            id = Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", Stan.id_okres_bilansowy, dziennik)
        End If
        id_dziennik = CInt(id)

        Dim ds As New DataSetDokumentyEdycja
        Dim d = ds.dokumenty.NewdokumentyRow()
        d.id_okres = id_okres
        d.id_dziennik = id_dziennik
        d.numer_dokumentu = CInt(Wartosc("SELECT count(*) + 1 FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        d.numer_wewnetrzny = 0
        d.data_dokumentu = data
        d.data_ksiegowania = data
        d.dokument = tresc
        d.referencje = ""
        ds.dokumenty.AdddokumentyRow(d)
        Dim dokumenty As New DataSetDokumentyEdycjaTableAdapters.dokumentyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        dokumenty.Update(d)
        Dim id_dokument = CInt(Wartosc("SELECT max(id_dokument) FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        Dim dekrety As New DataSetDokumentyEdycjaTableAdapters.dekretyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        dekrety.UpdateAndGetDataProcedure_zapisz_dekret(Nothing, Nothing, Nothing, id_dokument, 1, Nothing, konto_ma, 123D, "", tresc, "", 0D, Nothing, 0D)
        Return id_dokument
    End Function

    ''' <summary>
    ''' An invoice with its VAT lines written by the program's adapters; linie = rate, net, VAT.
    ''' </summary>
    Private Function Faktura(ByVal id_okres As Integer, ByVal id_okres_rozliczenia As Integer, ByVal id_rejestr As Integer,
                             ByVal id_konto As Integer, ByVal numer_pozycji As Integer, ByVal id_dokument As Integer,
                             ParamArray linie() As Object) As Integer
        Dim ds As New DataSetRejestryVAT
        Dim f = ds.faktury.NewfakturyRow()
        f.id_okres = id_okres
        f.id_okres_rozliczenia = id_okres_rozliczenia
        f.id_rejestr = id_rejestr
        f.id_konto = id_konto
        If id_dokument <> 0 Then f.id_dokument = id_dokument
        f.numer_pozycji = numer_pozycji
        f.numer_faktury = "F/" & numer_pozycji
        f.dotyczy_faktury = ""
        f.data1 = #6/10/2026#
        f.data2 = #6/10/2026#
        f.data3 = #6/10/2026#
        ds.faktury.AddfakturyRow(f)
        Dim faktury As New DataSetRejestryVATTableAdapters.fakturyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        faktury.Update(f)
        Dim id_faktura = CInt(Wartosc("SELECT max(id_faktura) FROM faktury WHERE id_rejestr = @p0", id_rejestr))
        Dim vat As New DataSetRejestryVATTableAdapters.vatTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        For i As Integer = 0 To linie.Length - 1 Step 3
            vat.Update(ds.vat.AddvatRow(id_faktura, Stawka(CStr(linie(i))), CDec(linie(i + 1)), CDec(linie(i + 2)), 0D))
        Next
        Return id_faktura
    End Function

    ''' <summary>
    ''' June 2026, purchase register "RW": invoice 1 of 202-VW1 from document 1 of journal "VW"
    ''' (23 %: 100 + 23, 8 %: 50 + 4) and invoice 2 of 202-VW2 without a document (23 %: 200 + 46);
    ''' sales register "RWS" with one invoice (23 %: 1000 + 230) that no purchase print shows.
    ''' </summary>
    Private Sub DaneWydrukow()
        Dim czerwiec = Miesiac(6)
        Dim rw = Rejestr("RW", 1)
        If CLng(Wartosc("SELECT count(*) FROM faktury WHERE id_rejestr = @p0", rw)) > 0 Then Return
        Dim vw1 = Konto("202-VW1", "5260000031")
        Dim id_dziennik As Integer
        Dim dok = Dokument("VW", czerwiec, "202-VW1", "FV 1/06", #6/10/2026#, id_dziennik)
        Faktura(czerwiec, czerwiec, rw, vw1, 1, dok, "23", 100D, 23D, "8", 50D, 4D)
        Faktura(czerwiec, czerwiec, rw, Konto("202-VW2", "5260000032"), 2, 0, "23", 200D, 46D)
        Faktura(czerwiec, czerwiec, Rejestr("RWS", 2), vw1, 1, 0, "23", 1000D, 230D)
    End Sub

#End Region

#Region "Obsługa formularzy"

    ''' <summary>
    ''' The window loop runs (after krok, each time) until warunek holds, for a second at most.
    ''' </summary>
    Private Sub CzekajAz(ByVal warunek As Func(Of Boolean), Optional ByVal krok As Action = Nothing)
        For n As Integer = 1 To 50
            If krok IsNot Nothing Then krok()
            Application.DoEvents()
            If warunek() Then Return
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Private Sub Klawisz(ByVal kontrolka As Control, ByVal klawisz As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New KeyEventArgs(klawisz)})
    End Sub

    ''' <summary>
    ''' The header as a user fills it: the register, the position number field (which offers the
    ''' next number; returned), the account (passed by when none is given), the invoice number,
    ''' then the grid, which saves the header.
    ''' </summary>
    Private Function WypelnijNaglowek(ByVal v As FormRejestryVatFakturyEdycja, ByVal id_rejestr As Integer,
                                      ByVal konto As String, ByVal numer_faktury As String) As String
        v.MyComboBoxRejestr.Select()
        v.MyComboBoxRejestr.SelectedValue = id_rejestr
        v.MyMaskedTextBoxNumer_pozycji.Select()
        Dim oferowany = v.MyMaskedTextBoxNumer_pozycji.Text.Trim()
        If konto IsNot Nothing Then
            v.MyMaskedTextBoxKonto.Select()
            v.MyMaskedTextBoxKonto.Text = konto
        End If
        v.MyStringBoxNumer_faktury.Select()
        If numer_faktury IsNot Nothing Then v.MyStringBoxNumer_faktury.Text = numer_faktury
        v.MyStringBoxDotyczy_faktury.Select()
        v.GridMyDataGridView.Select()
        Return oferowany
    End Function

    ''' <summary>
    ''' A VAT line typed into the grid's new-row line as a user does: the rate chosen, the net
    ''' amount typed, Enter (which moves right) through the VAT and gross cells (entering them
    ''' computes them) and on out of the row, which saves it.
    ''' </summary>
    Private Sub DodajLinie(ByVal v As FormRejestryVatFakturyEdycja, ByVal stawka_opis As String, ByVal netto As Decimal)
        Dim g = v.GridMyDataGridView
        ' The key's message as Mono's message loop hands it on: pre-processed as a copy, then
        ' the message itself to the grid.
        Dim enter = Sub()
                        Dim m = Message.Create(g.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
                        Dim kopia = m
                        If Not g.PreProcessMessage(kopia) Then GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {m})
                    End Sub
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells("id_stawka_vat_column")
        g.BeginEdit(True)
        CType(g.EditingControl, ComboBox).SelectedValue = Stawka(stawka_opis)
        enter()
        g.BeginEdit(True)
        g.EditingControl.Text = netto.ToString()
        enter()
        enter()
        enter()
    End Sub

    ''' <summary>
    ''' The rows of the printed report's data set "..._raport", as field name → shown text; the
    ''' last one is the "Razem" row of the sums.
    ''' </summary>
    Private Function Raport(ByVal viewer As Control) As List(Of Dictionary(Of String, String))
        Dim siatka = viewer.Controls.OfType(Of DataGridView)().Single()
        Dim wiersze = siatka.Rows.Cast(Of DataGridViewRow)().Select(Function(w) w.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()).ToList()
        Dim poczatek = wiersze.FindIndex(Function(w) CStr(w(0)) IsNot Nothing AndAlso CStr(w(0)).EndsWith("_raport"))
        Dim pola = wiersze(poczatek + 1)
        Dim wynik As New List(Of Dictionary(Of String, String))
        For n As Integer = poczatek + 2 To wiersze.Count - 1
            If wiersze(n).Skip(1).All(Function(c) c Is Nothing) Then Exit For
            Dim wiersz As New Dictionary(Of String, String)
            For i As Integer = 0 To pola.Length - 1
                If pola(i) IsNot Nothing Then wiersz(CStr(pola(i))) = CStr(wiersze(n)(i))
            Next
            If CStr(wiersze(n)(0)) = "Razem" Then wiersz("Razem") = "Razem"
            wynik.Add(wiersz)
        Next
        Return wynik
    End Function

    Private Function Kwota(ByVal d As Decimal) As String
        Return d.ToString("N2")
    End Function

#End Region

#Region "Zadania"

    <Fact>
    Public Sub RejestrZakupuRZDefiniujeSieWWykazieRejestrow()
        Dim rok = RokBilansowy(2027)
        Dim komunikaty = NaFormularzu(New FormRejestryVatWykaz(rok, 1),
            Sub(w)
                Assert.Equal("Rejestry VAT zakupu", w.Text)
                ' A row of the grid's table (Mono's grid cannot start a bound new row from code); the
                ' form's defaults give its year and type, and the form's save handler writes it.
                Dim r = w.DataSetRejestryVAT.rejestry.NewrejestryRow()
                r.rejestr = "RZ"
                r.nazwa_rejestru = "Zakupy krajowe"
                w.DataSetRejestryVAT.rejestry.AddrejestryRow(r)
                Dim g = w.GridMyDataGridView
                Dim i = w.RejestryBindingSource.Find("rejestr", "RZ")
                CzekajAz(Function() g.Rows.Count > i)
                g.CurrentCell = g.Rows(i).Cells("rejestr_column")
                Assert.False(g.myHasError())
                ' "rz" is refused: a register's symbol, in either case, is kept once in its year.
                Dim r2 = w.DataSetRejestryVAT.rejestry.AddrejestryRow(rok, "rz", 1, "Drugi")
                Assert.True(g.myHasError())
                Assert.Contains("- powtórzony symbol rejestru,", r2.RowError)
                w.DataSetRejestryVAT.rejestry.RemoverejestryRow(r2)
            End Sub)
        Assert.Empty(komunikaty)
        Assert.Equal("Zakupy krajowe", Wartosc("SELECT nazwa_rejestru FROM rejestry WHERE id_okres_bilansowy = @p0 AND rejestr = 'RZ' AND typ_rejestru = 1", rok))
    End Sub

    <Fact>
    Public Sub DwieFakturyZakupuWchodzaDoRejestruZKolejnymiNumeramiPozycji()
        Dim kwiecien = Miesiac(4)
        Dim rk = Rejestr("RK", 1)
        Dim id_konto = Konto("202-VK1", "5260000021")
        Dim faktury = {("FZ 1/04", "23", 100D), ("FZ 2/04", "8", 50D)}
        Dim n = 0
        Dim oferowane As New List(Of String)
        Dim komunikaty = NaFormularzu(New FormRejestryVatFakturyWykaz(Stan.id_okres_bilansowy, kwiecien, 1),
            Sub(w)
                w.FakturyBindingNavigator.BindingNavigatorIns.PerformClick()
                w.FakturyBindingNavigator.BindingNavigatorIns.PerformClick()
                Dim lista = w.DataSetRejestryVAT.fk_rejestry_vat_wykaz_faktur.Where(Function(x) x.rejestr = "RK").ToList()
                Assert.Equal({"FZ 1/04", "FZ 2/04"}, lista.OrderBy(Function(x) x.numer_pozycji).Select(Function(x) x.numer_faktury))
                Assert.All(lista, Sub(x) Assert.Equal("202-VK1", x.konto))
            End Sub, okno:=
            Sub(f)
                Dim v = CType(f, FormRejestryVatFakturyEdycja)
                Dim dane = faktury(n)
                n += 1
                oferowane.Add(WypelnijNaglowek(v, rk, "202-VK1", dane.Item1))
                DodajLinie(v, dane.Item2, dane.Item3)
                ' Inside this handler the outer handling waits: a question on closing needs its own.
                Obsluz(Sub() v.Close())
            End Sub)
        Assert.Empty(komunikaty)
        Assert.Equal({"1", "2"}, oferowane)
        Dim suma = Function(kolumna As String, numer As Integer) CDec(Wartosc("SELECT sum(v." & kolumna & ") FROM vat v JOIN faktury f ON f.id_faktura = v.id_faktura WHERE f.id_rejestr = @p0 AND f.numer_pozycji = @p1 AND f.id_okres = @p2 AND f.id_konto = @p3", rk, numer, kwiecien, id_konto))
        Assert.Equal(100D, suma("netto", 1))
        Assert.Equal(23D, suma("vat", 1))
        Assert.Equal(50D, suma("netto", 2))
        Assert.Equal(4D, suma("vat", 2))
    End Sub

    ''' <summary>
    ''' F4 in a document's postings opens the invoice form with the document id alone
    ''' (TrybEdycji.Nieokreslony) and answers its PobierzNaglowek with the posting's account and
    ''' text and the document's dates; here (for F8) it is opened the way F4 opens it.
    ''' </summary>
    Private Function FakturaDokumentu(ByVal id_dokument As Integer, ByVal id_okres As Integer, ByVal konto As String,
                                      ByVal tresc As String, ByVal data As Date) As FormRejestryVatFakturyEdycja
        Dim v As New FormRejestryVatFakturyEdycja(Stan.id_okres_bilansowy, id_okres, 0, 0, 0, id_dokument, FormRejestryVatFakturyEdycja.TrybEdycji.Nieokreslony,
                                                  New FormKontaWykaz(Stan.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie))
        AddHandler v.PobierzNaglowek,
            Sub(sender, e)
                e.id_konto = CInt(Wartosc("SELECT id_konto FROM dekrety WHERE id_dokument = @p0", id_dokument))
                e.konto = konto
                e.numer_faktury = tresc
                e.data1 = data
                e.data2 = data
                e.data3 = data
            End Sub
        Return v
    End Function

    <Fact>
    Public Sub FakturaZDokumentuKsiegowegoKlawiszemF4()
        Dim maj = Miesiac(5)
        Dim rd = Rejestr("RD", 1)
        Dim id_konto = Konto("202-VD1", "5260000041")
        ' The posting's id is not the account's (F4 gave it to the invoice as its account).
        Dim kolejny = "SELECT nextval(pg_get_serial_sequence('dbo.dekrety', 'id_dekret'))"
        If CInt(Wartosc(kolejny)) + 1 = id_konto Then Wartosc(kolejny)
        Dim id_dziennik As Integer
        Dim dok = Dokument("VD", maj, "202-VD1", "FV 11/05", #5/12/2026#, id_dziennik)
        Dim naglowki As New List(Of String)
        ' A main window for the windows to open in (the program's own signs in when shown); a window
        ' joining it gets its own binding context, as the program's main window gives it.
        Dim glowne As New Form With {.IsMdiContainer = True}
        AddHandler glowne.Controls.OfType(Of MdiClient)().Single().ControlAdded, Sub(o, a) a.Control.BindingContext = New BindingContext()
        glowne.Show()
        For i As Integer = 1 To 2
            ' The document opened from the month's list in the main window; F4 on its postings
            ' opens the invoice.
            Dim komunikaty = NaFormularzu(New FormDokumentyWykaz(Stan.id_okres_bilansowy, maj, 1) With {.BindingContext = New BindingContext(), .MdiParent = glowne},
                Sub(f)
                    f.MyComboBoxDziennik.SelectedValue = id_dziennik
                    Dim otwarte = Application.OpenForms.OfType(Of FormDokumentyEdycja)().ToList()
                    Klawisz(f.DokumentyMyDataGridView, Keys.Enter Or Keys.Control)
                    Dim d = Application.OpenForms.OfType(Of FormDokumentyEdycja)().Except(otwarte).Single()
                    ' The window opens on its postings, which saves the header and unlocks the keys.
                    Assert.True(d.DekretyMyBindingNavigator.OdblokowaneF4)
                    Klawisz(d.DekretyMyDataGridView, Keys.F4)
                    d.Close()
                End Sub, okno:=
                Sub(o)
                    ' The second time the document's invoice is found and edited.
                    Dim v = CType(o, FormRejestryVatFakturyEdycja)
                    ' As a user sees it: shown, its VAT grid on a line (closing reads the current line).
                    CzekajAz(Function() v.GridMyDataGridView.CurrentRow IsNot Nothing)
                    Application.DoEvents()
                    naglowki.Add(v.MyMaskedTextBoxKonto.Text.Trim() & "|" & v.MyStringBoxNumer_faktury.Text & "|" & v.MyDataTimePickerData1.Value.ToString("yyyy-MM-dd") & "|" & v.Text & "|" & v.GridMyDataGridView.Columns("vat_column").HeaderText.Split(ChrW(10)).Last())
                    If naglowki.Count = 1 Then
                        WypelnijNaglowek(v, rd, Nothing, Nothing)
                        DodajLinie(v, "23", 100D)
                    Else
                        ' The line's rate begun to edit (as F2 or a key begins it), then the window closed.
                        v.GridMyDataGridView.CurrentCell = v.GridMyDataGridView.Rows(0).Cells("id_stawka_vat_column")
                        v.GridMyDataGridView.BeginEdit(True)
                    End If
                    Obsluz(Sub() v.Close())
                End Sub)
            ' The document holds only the invoice's Ma side.
            Assert.Equal({"Dokument jest niezbilansowany !"}, komunikaty.Select(Function(k) k.Split(ChrW(13))(0)))
        Next
        glowne.Dispose()
        ' The second time the VAT column's header sums the line (its caption's last line).
        Assert.Equal({"202-VD1|FV 11/05|2026-05-12|Rejestr VAT|" & Kwota(0), "202-VD1|FV 11/05|2026-05-12|Rejestry VAT zakupu|" & Kwota(23)}, naglowki)
        Assert.Equal(1L, CLng(Wartosc("SELECT count(*) FROM faktury WHERE id_dokument = @p0", dok)))
        Assert.Equal(id_konto, CInt(Wartosc("SELECT id_konto FROM faktury WHERE id_dokument = @p0 AND id_rejestr = @p1 AND numer_pozycji = 1 AND id_okres = @p2", dok, rd, maj)))
        Assert.Equal(23D, CDec(Wartosc("SELECT sum(v.vat) FROM vat v JOIN faktury f ON f.id_faktura = v.id_faktura WHERE f.id_dokument = @p0", dok)))
        Assert.Equal(Stawka("23"), CInt(Wartosc("SELECT v.id_stawka_vat FROM vat v JOIN faktury f ON f.id_faktura = v.id_faktura WHERE f.id_dokument = @p0", dok)))
    End Sub

    <Fact>
    Public Sub LinieVatZFakturyKSeFKlawiszemF8()
        Dim maj = Miesiac(5)
        Dim rk = Rejestr("RKS", 1)
        Dim id_konto = Konto("202-VKS", "526-000-00-51")
        Dim id_dziennik As Integer
        Dim dok = Dokument("VKS", maj, "202-VKS", "", #5/20/2026#, id_dziennik)

        Dim katalog = Path.Combine(Path.GetTempPath(), "velvezo_ksef_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(katalog)
        File.WriteAllText(Path.Combine(katalog, "5260000051-20260518-0001.xml"),
            "<?xml version=""1.0"" encoding=""UTF-8""?>" &
            "<Faktura xmlns=""http://crd.gov.pl/wzor/2023/06/29/12648/"">" &
            "<Naglowek><DataWytworzeniaFa>2026-05-18T10:00:00Z</DataWytworzeniaFa></Naglowek>" &
            "<Podmiot1><DaneIdentyfikacyjne><NIP>5260000051</NIP><Nazwa>Hurtownia</Nazwa></DaneIdentyfikacyjne></Podmiot1>" &
            "<Fa><P_1>2026-05-18</P_1><P_2>FV 12/05</P_2><P_6>2026-05-17</P_6>" &
            "<P_13_1>200.00</P_13_1><P_14_1>46.00</P_14_1><P_13_2>50.00</P_13_2><P_14_2>4.00</P_14_2><P_15>300.00</P_15>" &
            "<Platnosc><FormaPlatnosci>6</FormaPlatnosci></Platnosc></Fa></Faktura>")
        Dim konfiguracja As New DataSetNarzedziaTableAdapters.konfiguracjaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim klucze = konfiguracja.GetDataBy__konfiguracja()
        Dim baza = klucze.First(Function(k) k.klucz.Trim() = "KSeF Baza")
        Dim poprzednia = baza.wartosc
        baza.wartosc = katalog
        konfiguracja.Update(baza)
        ' The document in the main window, as the program shows it.
        Dim glowne As New Form With {.IsMdiContainer = True}
        glowne.Show()
        Try
            ' The document form fetches the seller's KSeF invoice (its F8, by the account's NIP)
            ' and owns the invoice form, whose F8 reads the VAT summaries of that invoice.
            Dim komunikaty = NaFormularzu(New FormDokumentyEdycja(Stan.id_okres_bilansowy, maj, id_dziennik, 1, dok, FormDokumentyEdycja.Tryb.Modyfikacja,
                                                                  New FormKontaWykaz(Stan.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)) With {.BindingContext = New BindingContext(), .MdiParent = glowne},
                Sub(d)
                    d.Id_dziennikComboBox.SelectedValue = id_dziennik
                    Dim numer As String = Nothing
                    d.KsefDoc = d.GetKsefXDocument(Stan.oBazaDanych.GetNipByKontoName("202-VKS"), numer)
                    Assert.Equal("5260000051-20260518-0001", numer)
                    FakturaDokumentu(dok, maj, "202-VKS", "FV 12/05", #5/18/2026#).ShowDialog(d)
                End Sub, okno:=
                Sub(f)
                    Dim v = CType(f, FormRejestryVatFakturyEdycja)
                    WypelnijNaglowek(v, rk, Nothing, Nothing)
                    Klawisz(v.GridMyDataGridView, Keys.F8)
                    Application.DoEvents()
                    ' Inside this handler the outer handling waits: a question on closing needs its own.
                    Obsluz(Sub() v.Close())
                End Sub)
            Assert.Empty(komunikaty)
        Finally
            glowne.Dispose()
            baza.wartosc = poprzednia
            konfiguracja.Update(baza)
            Directory.Delete(katalog, True)
        End Try
        Dim linia = Function(kolumna As String, opis As String) Wartosc("SELECT v." & kolumna & " FROM vat v JOIN faktury f ON f.id_faktura = v.id_faktura JOIN stawki_vat s ON s.id_stawka_vat = v.id_stawka_vat WHERE f.id_dokument = @p0 AND s.opis = @p1", dok, opis)
        Assert.Equal(200D, CDec(linia("netto", "23")))
        Assert.Equal(46D, CDec(linia("vat", "23")))
        Assert.Equal(50D, CDec(linia("netto", "8")))
        Assert.Equal(4D, CDec(linia("vat", "8")))
        Assert.Equal(id_konto, CInt(Wartosc("SELECT id_konto FROM faktury WHERE id_dokument = @p0", dok)))
    End Sub

    <Fact>
    Public Sub WydrukRejestruVatPokazujeLinieISumy()
        DaneWydrukow()
        Dim rw = Rejestr("RW", 1)
        Dim wiersze As List(Of Dictionary(Of String, String)) = Nothing
        Dim komunikaty = NaFormularzu(New FormWydrukZestawienieRejestrowVat(Stan.id_okres_bilansowy, Miesiac(6), 1),
            Sub(w)
                w.myComboBoxRejestr.SelectedValue = rw
                w.myButtonPrzygotuj.PerformClick()
                wiersze = Raport(w.ReportViewer1)
            End Sub)
        Assert.Empty(komunikaty)
        Assert.Equal(4, wiersze.Count)
        Dim linie = wiersze.Take(3).Select(Function(x) x("numer_pozycji") & "|" & x("konto") & "|" & x("opis") & "|" & x("netto") & "|" & x("vat") & "|" & x("brutto") & "|" & x("dziennik")).OrderBy(Function(x) x)
        Assert.Equal({"1|202-VW1|23|" & Kwota(100) & "|" & Kwota(23) & "|" & Kwota(123) & "|VW",
                      "1|202-VW1|8|" & Kwota(50) & "|" & Kwota(4) & "|" & Kwota(54) & "|VW",
                      "2|202-VW2|23|" & Kwota(200) & "|" & Kwota(46) & "|" & Kwota(246) & "|"}, linie)
        Dim razem = wiersze.Last()
        Assert.Equal({Kwota(350), Kwota(73), Kwota(423)}, {razem("netto"), razem("vat"), razem("brutto")})
    End Sub

    <Fact>
    Public Sub WydrukSumRejestrowVatSumujeWedlugStawek()
        DaneWydrukow()
        Dim wiersze As List(Of Dictionary(Of String, String)) = Nothing
        Dim komunikaty = NaFormularzu(New FormWydrukZestawienieSumRejestrowVAT(Stan.id_okres_bilansowy, Miesiac(6), 1),
            Sub(w)
                w.MyStringBoxRejestr_od.Text = "RW"
                w.MyStringBoxRejestr_do.Text = "RW"
                w.myButtonPrzygotuj.PerformClick()
                wiersze = Raport(w.ReportViewer1)
            End Sub)
        Assert.Empty(komunikaty)
        Dim sumy = wiersze.Where(Function(x) Not x.ContainsKey("Razem")).Select(Function(x) x("rejestr") & "|" & x("opis") & "|" & x("netto") & "|" & x("vat") & "|" & x("brutto")).OrderBy(Function(x) x)
        Assert.Equal({"RW|23|" & Kwota(300) & "|" & Kwota(69) & "|" & Kwota(369),
                      "RW|8|" & Kwota(50) & "|" & Kwota(4) & "|" & Kwota(54)}, sumy)
        Dim razem = wiersze.Last()
        Assert.Equal({Kwota(350), Kwota(73), Kwota(423)}, {razem("netto"), razem("vat"), razem("brutto")})
    End Sub

    <Fact>
    Public Sub WydrukFakturWedlugKontrahentow()
        DaneWydrukow()
        Dim wiersze As List(Of Dictionary(Of String, String)) = Nothing
        Dim komunikaty = NaFormularzu(New FormWydrukZestawienieFakturWgKontrahentow(Stan.id_okres_bilansowy, Miesiac(6), 1),
            Sub(w)
                w.MyStringBoxKonto_od.Text = "202-VW1"
                w.MyStringBoxKonto_do.Text = "202-VW2"
                w.myButtonPrzygotuj.PerformClick()
                wiersze = Raport(w.ReportViewer1)
            End Sub)
        Assert.Empty(komunikaty)
        Dim faktury = wiersze.Where(Function(x) Not x.ContainsKey("Razem")).Select(Function(x) x("konto") & "|" & x("nip") & "|" & x("rejestr") & "|" & x("netto") & "|" & x("vat") & "|" & x("brutto")).OrderBy(Function(x) x)
        Assert.Equal({"202-VW1|5260000031|RW|" & Kwota(150) & "|" & Kwota(27) & "|" & Kwota(177),
                      "202-VW2|5260000032|RW|" & Kwota(200) & "|" & Kwota(46) & "|" & Kwota(246)}, faktury)
        Dim razem = wiersze.Last()
        Assert.Equal({Kwota(350), Kwota(73), Kwota(423)}, {razem("netto"), razem("vat"), razem("brutto")})
    End Sub

    <Fact>
    Public Sub WydrukFakturWedlugDziennikow()
        DaneWydrukow()
        Dim wiersze As List(Of Dictionary(Of String, String)) = Nothing
        Dim komunikaty = NaFormularzu(New FormWydrukZestawienieFakturWgDziennikow(Stan.id_okres_bilansowy, Miesiac(6), 1),
            Sub(w)
                w.MyStringBoxDziennik_od.Text = "VW"
                w.MyStringBoxDziennik_do.Text = "VW"
                w.myButtonPrzygotuj.PerformClick()
                wiersze = Raport(w.ReportViewer1)
            End Sub)
        Assert.Empty(komunikaty)
        Assert.Equal(2, wiersze.Count)
        Dim f = wiersze(0)
        Assert.Equal({"VW", "Zakupy VW", "1", "202-VW1", Kwota(150), Kwota(27), Kwota(177)},
                     {f("dziennik"), f("nazwa_dziennika"), f("numer_dokumentu"), f("konto"), f("netto"), f("vat"), f("brutto")})
        Assert.Equal(Kwota(177), wiersze(1)("brutto"))
    End Sub

#End Region

#Region "Reguły"

    <Fact>
    Public Sub FakturaBezKontaKontrahentaNieZostajeZapisana()
        Dim lipiec = Miesiac(7)
        Dim rb = Rejestr("RB", 1)
        Dim komunikaty = NaFormularzu(New FormRejestryVatFakturyEdycja(Stan.id_okres_bilansowy, lipiec, 0, 1, 0, 0, FormRejestryVatFakturyEdycja.TrybEdycji.Wprowadzanie,
                                                                       New FormKontaWykaz(Stan.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Nie)),
            Sub(v)
                ' An empty register is refused: Enter keeps the focus in it.
                v.MyComboBoxRejestr.Select()
                Klawisz(v.MyComboBoxRejestr, Keys.Enter)
                Assert.Same(v.MyComboBoxRejestr, v.ActiveControl)
                ' The register is chosen and the grid clicked at once, the account never entered.
                v.MyComboBoxRejestr.SelectedValue = rb
                Dim g = v.GridMyDataGridView
                Dim r = g.GetCellDisplayRectangle(1, g.NewRowIndex, False)
                Dim wcisniecie = Message.Create(g.Handle, &H201, New IntPtr(1), New IntPtr((r.Y + 5) * &H10000 + r.X + 5))
                GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {wcisniecie})
                Assert.Same(v.MyMaskedTextBoxKonto, v.ActiveControl)
                ' The button was let go on the message: the grid does not keep the mouse, and Esc in the
                ' empty account box closes the window.
                Assert.False(g.Capture)
                Klawisz(v.MyMaskedTextBoxKonto, Keys.Escape)
                Assert.True(v.IsDisposed)
            End Sub)
        Assert.Contains("Brak konta kontrahenta!", komunikaty)
        Assert.Equal(0L, CLng(Wartosc("SELECT count(*) FROM faktury WHERE id_rejestr = @p0", rb)))
    End Sub

    <Fact>
    Public Sub NumerPozycjiToNastepnyWRejestrzeIMiesiacuRozliczenia()
        Dim sierpien = Miesiac(8), wrzesien = Miesiac(9)
        Dim rn = Rejestr("RN", 1), rn2 = Rejestr("RN2", 1)
        Dim id_konto = Konto("202-VN1", "5260000061")
        Dim faktury As New DataSetRejestryVATTableAdapters.fakturyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim nastepny = Function(id_okres As Integer, id_rejestr As Integer) CInt(faktury.ScalarQuery_kolejny_numer_pozycji(id_okres, id_rejestr))

        Assert.Equal(1, nastepny(sierpien, rn))
        Faktura(sierpien, sierpien, rn, id_konto, 1, 0)
        Faktura(sierpien, sierpien, rn, id_konto, 5, 0)
        ' Entered in August, settled in September: it counts in September only.
        Faktura(sierpien, wrzesien, rn, id_konto, 9, 0)
        Assert.Equal(6, nastepny(sierpien, rn))
        Assert.Equal(10, nastepny(wrzesien, rn))
        Assert.Equal(1, nastepny(sierpien, rn2))
    End Sub

    <Fact>
    Public Sub MiesiacRozliczeniaDecydujeOWydrukachAWykazPokazujeMiesiacWprowadzenia()
        Dim pazdziernik = Miesiac(10), listopad = Miesiac(11)
        Dim rm = Rejestr("RM", 1)
        Dim id_faktura = Faktura(pazdziernik, listopad, rm, Konto("202-VM1", "5260000071"), 1, 0, "23", 10D, 2.3D)

        Dim wykaz As New DataSetRejestryVATTableAdapters.fk_rejestry_vat_wykaz_fakturTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim ds As New DataSetRejestryVAT
        wykaz.Fill(ds.fk_rejestry_vat_wykaz_faktur, Stan.id_okres_bilansowy, pazdziernik, 1)
        Assert.Contains(id_faktura, ds.fk_rejestry_vat_wykaz_faktur.Select(Function(x) x.id_faktura))
        wykaz.Fill(ds.fk_rejestry_vat_wykaz_faktur, Stan.id_okres_bilansowy, listopad, 1)
        Assert.DoesNotContain(id_faktura, ds.fk_rejestry_vat_wykaz_faktur.Select(Function(x) x.id_faktura))

        Dim wydruk As New DataSetRejestryVATTableAdapters.fk_wydruk_rejestr_vatTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        wydruk.Fill(ds.fk_wydruk_rejestr_vat, pazdziernik, rm, 0, 0)
        Assert.Empty(ds.fk_wydruk_rejestr_vat)
        wydruk.Fill(ds.fk_wydruk_rejestr_vat, listopad, rm, 0, 0)
        Assert.Equal(2.3D, ds.fk_wydruk_rejestr_vat.Single().vat)
        Assert.Equal(12.3D, ds.fk_wydruk_rejestr_vat.Single().brutto)
    End Sub

    <Fact>
    Public Sub SumyRejestrowLiczaSieNaStawkeWRejestrzeTegoTypuIZakresu()
        Dim grudzien = Miesiac(12)
        Dim rs1 = Rejestr("RS1", 1), rs2 = Rejestr("RS2", 1), rs3 = Rejestr("RS3", 1), rss = Rejestr("RSS", 2)
        Dim id_konto = Konto("202-VS1", "5260000081")
        Faktura(grudzien, grudzien, rs1, id_konto, 1, 0, "23", 100D, 23D, "23", 10D, 2.3D, "zw", 7D, 0D)
        Faktura(grudzien, grudzien, rs1, id_konto, 2, 0, "23", 0.5D, 0.12D)
        Faktura(grudzien, grudzien, rs2, id_konto, 1, 0, "8", 40D, 3.2D)
        Faktura(grudzien, grudzien, rs3, id_konto, 1, 0, "5", 20D, 1D)
        Faktura(grudzien, grudzien, rss, id_konto, 1, 0, "23", 1000D, 230D)

        Dim sumy As New DataSetRejestryVATTableAdapters.fk_wydruk_sumy_rejestrow_vatTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim ds As New DataSetRejestryVAT
        sumy.Fill(ds.fk_wydruk_sumy_rejestrow_vat, grudzien, 1, "RS1", "RS2")
        Dim wynik = ds.fk_wydruk_sumy_rejestrow_vat.Select(Function(x) x.rejestr & "|" & x.opis & "|" & Kwota(x.netto) & "|" & Kwota(x.vat) & "|" & Kwota(x.brutto)).OrderBy(Function(x) x)
        Assert.Equal({"RS1|23|" & Kwota(110.5D) & "|" & Kwota(25.42D) & "|" & Kwota(135.92D),
                      "RS1|zw|" & Kwota(7D) & "|" & Kwota(0D) & "|" & Kwota(7D),
                      "RS2|8|" & Kwota(40D) & "|" & Kwota(3.2D) & "|" & Kwota(43.2D)}, wynik)
        ' Sales registers never count in the purchase sums, even in the range.
        sumy.Fill(ds.fk_wydruk_sumy_rejestrow_vat, grudzien, 1, "RS", "RSS")
        Assert.DoesNotContain("RSS", ds.fk_wydruk_sumy_rejestrow_vat.Select(Function(x) x.rejestr))
    End Sub

#End Region

End Class
