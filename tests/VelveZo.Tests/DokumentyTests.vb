Imports System.IO
Imports System.Reflection

''' <summary>
''' Menu Dzienniki: journals, accounting documents and their prints, and the opening balance
''' carried into a new year (menu Okresy), through their forms.
''' </summary>
Public Class DokumentyTests

    Public Sub New()
        Srodowisko.UruchomZRokiem()
    End Sub

    Private Shared Sub Klawisz(ByVal kontrolka As Control, ByVal klawisz As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New KeyEventArgs(klawisz)})
    End Sub

    ''' <summary>
    ''' Setup: a synthetic account (if missing) and an account of the year.
    ''' </summary>
    Private Shared Sub Konto(ByVal ob As Integer, ByVal konto As String, ByVal bilansowe As Boolean, ByVal rozrachunkowe As Boolean, Optional ByVal nip As String = "")
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        If Wartosc("SELECT 1 FROM konta_syntetyczne WHERE id_okres_bilansowy = @p0 AND konto_syntetyczne = @p1", ob, konto.Substring(0, 3)) Is Nothing Then
            Dim s As New DataSetKontaTableAdapters.konta_syntetyczneTableAdapter With {.Connection = polaczenie}
            s.Insert(ob, konto.Substring(0, 3), "Konto " & konto.Substring(0, 3), bilansowe, Not bilansowe, False, rozrachunkowe)
        End If
        If Wartosc("SELECT 1 FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", ob, konto) IsNot Nothing Then Return
        Dim t As New DataSetKontaWykaz.kontaDataTable
        t.AddkontaRow(ob, konto, "", "Konto " & konto, "00-001", "Warszawa", "Testowa 1", nip, "", Nothing, Nothing, Nothing, "")
        Dim a As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = polaczenie}
        a.Update(t)
    End Sub

    ''' <summary>
    ''' Setup: a journal of documents of the year; returns its id.
    ''' </summary>
    Private Shared Function Dziennik(ByVal ob As Integer, ByVal symbol As String) As Integer
        Dim a As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        If Wartosc("SELECT 1 FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", ob, symbol) Is Nothing Then a.Insert(ob, symbol, 1, "Dziennik " & symbol)
        Return CInt(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", ob, symbol))
    End Function

    ''' <summary>
    ''' A posting line typed into the document's grid (a row of its binding source; the grid's own
    ''' placeholder row fails under Mono) and left, so the grid's save pass writes it.
    ''' </summary>
    Private Shared Sub Linia(ByVal f As FormDokumentyEdycja, ByVal konto_wn As String, ByVal konto_ma As String, ByVal kwota As Decimal, ByVal tresc As String)
        f.DekretyMyDataGridView.AllowUserToAddRows = False
        f.DekretyBindingSource.CancelEdit()
        Dim t = f.DataSetDokumentyEdycja.dekrety
        Dim w = t.NewdekretyRow()
        w("numer_pozycji") = t.Rows.Count + 1
        w("konto_wn") = konto_wn
        w("konto_ma") = konto_ma
        w("kwota") = kwota
        w("kierunek") = ""
        w("tresc") = tresc
        w("uwagi") = ""
        w("kwota_waluty") = 0D
        w("kurs") = 0D
        t.Rows.Add(w)
        f.DekretyBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' The header of a new document in FormDokumentyEdycja: the number the form proposes, the
    ''' text, the value, then the grid is entered, which saves the header.
    ''' </summary>
    Private Shared Sub Naglowek(ByVal f As FormDokumentyEdycja, ByVal dokument As String, ByVal data As Date, Optional ByVal wartosc As String = "0")
        f.Numer_dokumentuMaskedTextBox.Select()
        f.Data_dokumentuDateTimePicker.Value = data
        f.DokumentMyStringBox.Text = dokument
        f.WartoscDokumentuTb.Select()
        f.WartoscDokumentuTb.Text = wartosc
        f.DekretyMyDataGridView.Select()
    End Sub

    ''' <summary>
    ''' Keys pressed in a grid as a user does: for each text the current cell's edit is begun (as a
    ''' key begins it), the text typed, then Enter, which moves right (the message handed on as
    ''' Mono's message loop does); Nothing is Enter alone.
    ''' </summary>
    Private Shared Sub Wpisz(ByVal g As DataGridView, ParamArray teksty() As String)
        For Each tekst In teksty
            If tekst IsNot Nothing Then
                g.BeginEdit(False)
                g.EditingControl.Text = tekst
            End If
            Dim m = Message.Create(g.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
            If Not g.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {m})
        Next
    End Sub

    ''' <summary>
    ''' Puts the journals grid on the journal (without the new-row placeholder, which Mono keeps as a
    ''' half-added row).
    ''' </summary>
    Private Shared Sub WybierzDziennik(ByVal f As FormDziennikiWykaz, ByVal symbol As String)
        f.GridMyDataGridView.AllowUserToAddRows = False
        f.DziennikiBindingSource.CancelEdit()
        f.DziennikiBindingSource.Position = Enumerable.Range(0, f.DziennikiBindingSource.Count).First(Function(i) CStr(CType(f.DziennikiBindingSource(i), DataRowView)("dziennik")).Trim() = symbol)
    End Sub

    Private Shared Function Edycja() As FormDokumentyEdycja
        Return Application.OpenForms.OfType(Of FormDokumentyEdycja)().Last()
    End Function

    ''' <summary>
    ''' Setup through the program: accounts 100-sfx (cash), 201-sfx (settlements, NIP), 401-sfx and
    ''' journal "D"+sfx of the year, and a document entered in FormDokumentyEdycja with the lines
    ''' (konto Wn, konto Ma, kwota; "x" stands for sfx). Returns the document's id.
    ''' </summary>
    Private Shared Function NowyDokument(ByVal ob As Integer, ByVal id_okres As Integer, ByVal sfx As String, ByVal tekst As String,
                                         ByVal data As Date, ParamArray linie()() As Object) As Integer
        Konto(ob, "100-" & sfx, True, False)
        Konto(ob, "201-" & sfx, True, True, "52500000" & sfx)
        Konto(ob, "401-" & sfx, False, False)
        Dim id_dziennik = Dziennik(ob, "D" & sfx)
        NaFormularzu(NowaEdycja(ob, id_okres, id_dziennik),
            Sub(d)
                Naglowek(d, tekst, data)
                For Each l In linie
                    Linia(d, CStr(l(0)).Replace("x", sfx), CStr(l(1)).Replace("x", sfx), CDec(l(2)), tekst)
                Next
                d.Close()
            End Sub)
        Return CInt(Wartosc("SELECT max(id_dokument) FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
    End Function

    Private Shared Function NowaEdycja(ByVal ob As Integer, ByVal id_okres As Integer, ByVal id_dziennik As Integer) As FormDokumentyEdycja
        Return New FormDokumentyEdycja(ob, id_okres, id_dziennik, 1, 0, FormDokumentyEdycja.Tryb.Wprowadzanie, New FormKontaWykaz(ob, FormKontaWykaz.LadowanieDanych.Nie))
    End Function

    Private Shared Function IdOkresu(ByVal ob As Integer, ByVal miesiac As Integer) As Integer
        Return CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", ob, miesiac))
    End Function

    <Fact>
    Public Sub DokumentZDwiemaLiniamiWDziennikuKP()
        ' A year of its own, so the journals grid holds few rows (Mono's grid loses step with many).
        Dim ob = RokBilansowy(1990)
        Dim styczen = IdOkresu(ob, 1)
        Konto(ob, "100-71", True, False)
        Konto(ob, "201-71", True, True, "5250000071")
        Konto(ob, "401-71", False, False)

        ' Dzienniki › Dzienniki dokumentów: journal "KP" typed into the grid and saved (F5).
        Dim komunikaty = NaFormularzu(New FormDziennikiWykaz(ob, 1),
            Sub(f)
                f.GridMyDataGridView.AllowUserToAddRows = False
                f.DziennikiBindingSource.CancelEdit()
                Dim w = CType(f.DziennikiBindingSource.AddNew(), DataRowView)
                w("dziennik") = "KP71"
                w("nazwa_dziennika") = "Kasa przyjmie"
                f.DziennikiBindingSource.EndEdit()
                f.MyComboBoxOkres.SelectedValue = styczen
                WybierzDziennik(f, "KP71")
                Klawisz(f.GridMyDataGridView, Keys.F5)
            End Sub)
        Assert.Contains("Przenumerowano 0 dokumentów.", komunikaty)
        Dim id_dziennik = CInt(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'KP71' AND typ_dziennika = 1", ob))

        ' Dokumenty księgowe: Ins opens a new document; header (a value of 1 000 and more), two
        ' lines typed into the grid, the second's amount typed over, the first line clicked, close.
        Dim wykaz As New FormDokumentyWykaz(ob, styczen, 1)
        komunikaty = NaFormularzu(wykaz,
            Sub(f)
                f.MyComboBoxDziennik.SelectedValue = id_dziennik
                Klawisz(f.DokumentyMyDataGridView, Keys.Insert)
                Dim d = Edycja()
                ' As a user sees it: shown.
                Application.DoEvents()
                ' A wrong journal symbol is refused: the focus stays in its box.
                d.Id_dziennikComboBox.SelectedIndex = -1
                d.Id_dziennikComboBox.Text = "XX"
                d.Numer_dokumentuMaskedTextBox.Select()
                Assert.Same(d.Id_dziennikComboBox, d.ActiveControl)
                Assert.StartsWith("Wprowadź prawidłowy symbol dziennika !", TekstInfo())
                d.Id_dziennikComboBox.SelectedValue = id_dziennik
                Naglowek(d, "FV 71/1990", New Date(1990, 1, 15), "1500")
                Assert.Equal("1", d.Numer_dokumentuMaskedTextBox.Text)
                Dim g = d.DekretyMyDataGridView
                ' Entered from the header, the grid stands on its new line's first cell; Enter goes on.
                Wpisz(g, New String() {Nothing})
                Assert.Equal("DataGridViewTextBoxColumn_konto_wn", g.CurrentCell.OwningColumn.Name)
                ' Esc in the edit of the new line's first account drops the line begun; typing goes on there.
                g.BeginEdit(False)
                g.EditingControl.Text = "1"
                g.EditingControl.PreProcessMessage(Message.Create(g.EditingControl.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero))
                Assert.Equal(0, d.DataSetDokumentyEdycja.dekrety.Rows.Count)
                ' A wrong W/Z is refused: the cell keeps its edit and nothing is saved until it is right.
                Wpisz(g, "100-71", "201-71", "1500", "X")
                Assert.StartsWith("Dozwolone W,Z !", TekstInfo())
                Assert.True(g.IsCurrentCellInEditMode AndAlso g.CurrentCell.OwningColumn Is d.kierunek)
                Assert.Equal(0L, CLng(Wartosc("SELECT count(*) FROM dekrety JOIN dokumenty USING (id_dokument) WHERE id_dziennik = @p0", id_dziennik)))
                Wpisz(g, "w", "Wplata FV 71", Nothing, Nothing, Nothing, Nothing, Nothing)
                Wpisz(g, "201-71", "401-71", "1000", Nothing, "Sprzedaz FV 71", Nothing, Nothing, Nothing, Nothing)
                g.CurrentCell = g.Rows(1).Cells("DataGridViewTextBoxColumn_kwota")
                g.BeginEdit(False)
                Wpisz(g, g.EditingControl.Text.Replace("000,", "500,"))
                g.CurrentCell = g.Rows(0).Cells("DataGridViewTextBoxColumn_kwota")
                Assert.Equal(3000D, CDec(d.ObrotyWnTextBox.Text))
                Assert.Equal("", d.SaldoTextBox.Text)
                d.Close()
                Assert.Equal(1, f.DokumentyBindingSource.Count)
                Assert.Equal("FV 71/1990", CStr(CType(f.DokumentyBindingSource.Current, DataRowView)("dokument")))
            End Sub)
        Assert.Empty(komunikaty)
        Dim id_dokument = CInt(Wartosc("SELECT id_dokument FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        Assert.Equal(1500D, CDec(Wartosc("SELECT wartosc_dokumentu FROM dokumenty WHERE id_dokument = @p0", id_dokument)))
        Assert.Equal(4L, CLng(Wartosc("SELECT count(*) FROM dekrety WHERE id_dokument = @p0", id_dokument)))
        Assert.Equal(1500D, CDec(Wartosc("SELECT sum(kwota) FROM dekrety d JOIN konta k USING (id_konto) WHERE d.id_dokument = @p0 AND k.konto = '201-71' AND d.strona = 1", id_dokument)))
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM dekrety WHERE id_dokument = @p0 AND kierunek = 'W'", id_dokument)))

        ' Zestawienie dzienników of journal KP71: Wn = Ma = 3000.
        NaFormularzu(New FormWydrukZestawienieDziennikow(ob, styczen),
            Sub(f)
                f.myMaskedTextBoxDziennik.Text = "KP71"
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetDzienniki.fk_wydruk_dziennikow
                Assert.Equal(4, t.Rows.Count)
                Assert.Equal(3000D, t.AsEnumerable().Sum(Function(r) CDec(r("wn"))))
                Assert.Equal(3000D, t.AsEnumerable().Sum(Function(r) CDec(r("ma"))))
            End Sub)
    End Sub

    <Fact>
    Public Sub LiniaPoprawionaIUsunietaWDokumencie()
        Dim ob = Stan.id_okres_bilansowy
        Dim id = NowyDokument(ob, Stan.id_okres, "72", "FV 72", New Date(2026, 1, 10), {"100-x", "201-x", 100D}, {"201-x", "401-x", 100D})
        Dim id2 = NowyDokument(ob, Stan.id_okres, "72", "FV 72b", New Date(2026, 1, 11), {"100-x", "201-x", 50D})
        Dim id_dziennik = CInt(Wartosc("SELECT id_dziennik FROM dokumenty WHERE id_dokument = @p0", id))
        ' Without a payment date, a kind and an operation date (as the opening balance leaves them).
        Wartosc("UPDATE dokumenty SET termin_platnosci = NULL, id_rodzaj_dokumentu = NULL, data_operacji = NULL WHERE id_dokument = @p0", id)
        Dim komunikaty = NaFormularzu(New FormDokumentyWykaz(ob, Stan.id_okres, 1),
            Sub(f)
                f.MyComboBoxDziennik.SelectedValue = id_dziennik
                f.DokumentyBindingSource.Position = f.DokumentyBindingSource.Find("id_dokument", id)
                Klawisz(f.DokumentyMyDataGridView, Keys.Enter Or Keys.Control)
                Dim d = Edycja()
                ' Esc in a cell's edit (the key as Mono's message loop hands it on) leaves the
                ' postings with the focus and their keys.
                Dim g = d.DekretyMyDataGridView
                g.CurrentCell = g.Rows(0).Cells("DataGridViewTextBoxColumn_uwagi")
                g.BeginEdit(False)
                g.EditingControl.PreProcessMessage(Message.Create(g.EditingControl.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero))
                Assert.Same(g, d.ActiveControl)
                Assert.True(d.DekretyMyBindingNavigator.OdblokowaneF4)
                Dim w = CType(d.DekretyBindingSource(0), DataRowView)
                w("kwota") = 120D
                w.EndEdit()
                d.DekretyBindingSource.ResetBindings(False)
                d.DekretyBindingSource.Position = 1
                Klawisz(d.DekretyMyDataGridView, Keys.Delete)
                Assert.Equal("120", d.ObrotyWnTextBox.Text.Replace(".00", ""))
                d.Close()
                ' Del on the list: the second document goes, and only it leaves the list.
                f.DokumentyBindingSource.Position = f.DokumentyBindingSource.Find("id_dokument", id2)
                Klawisz(f.DokumentyMyDataGridView, Keys.Delete)
                Assert.Equal(1, f.DokumentyBindingSource.Count)
            End Sub)
        Assert.Contains("Skasować bieżącą pozycje?", komunikaty)
        Assert.Contains("Skasować bieżący dokument razem z jego pozycjami?", komunikaty)
        Assert.Equal(0L, CLng(Wartosc("SELECT count(*) FROM dekrety WHERE id_dokument = @p0", id2)))
        Assert.Equal(1L, CLng(Wartosc("SELECT count(*) FROM dokumenty WHERE id_dokument = @p0 AND termin_platnosci IS NULL AND id_rodzaj_dokumentu IS NULL", id)))
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM dekrety WHERE id_dokument = @p0", id)))
        Assert.Equal(240D, CDec(Wartosc("SELECT sum(kwota) FROM dekrety WHERE id_dokument = @p0 AND numer_pozycji = 1", id)))
    End Sub

    <Fact>
    Public Sub RenumeracjaDziennikaNumerujeDokumentyPoKolei()
        Dim ob = RokBilansowy(1991)
        Dim styczen = IdOkresu(ob, 1)
        Dim id1 = NowyDokument(ob, styczen, "74", "A", New Date(1991, 1, 20), {"100-x", "401-x", 10D})
        Dim id2 = NowyDokument(ob, styczen, "74", "B", New Date(1991, 1, 5), {"100-x", "401-x", 20D})
        Dim komunikaty = NaFormularzu(New FormDziennikiWykaz(ob, 1),
            Sub(f)
                f.MyComboBoxOkres.SelectedValue = styczen
                WybierzDziennik(f, "D74")
                ' A second "D74" is refused and keeps the window's reason.
                Dim r = f.DataSetDzienniki.dzienniki.AdddziennikiRow(ob, "D74", 1, "Drugi")
                Assert.True(f.GridMyDataGridView.myHasError())
                Assert.Contains("- powtórzony symbol dziennika,", r.RowError)
                ' The grid marks its row with the reason (the row header's icon and tooltip).
                Assert.Contains("- powtórzony symbol dziennika,", f.GridMyDataGridView.Rows(f.GridMyDataGridView.RowCount - 1).HeaderCell.ErrorText)
                f.DataSetDzienniki.dzienniki.RemovedziennikiRow(r)
                Klawisz(f.GridMyDataGridView, Keys.F5)
            End Sub)
        Assert.Contains("Przenumerowano 2 dokumentów.", komunikaty)
        Assert.Equal(2, CInt(Wartosc("SELECT numer_dokumentu FROM dokumenty WHERE id_dokument = @p0", id1)))
        Assert.Equal(1, CInt(Wartosc("SELECT numer_dokumentu FROM dokumenty WHERE id_dokument = @p0", id2)))
    End Sub

    <Fact>
    Public Sub WydrukPkIKpKwDokumentu()
        Dim ob = Stan.id_okres_bilansowy
        Dim id = NowyDokument(ob, Stan.id_okres, "76", "KP 76", New Date(2026, 1, 12), {"100-x", "201-x", 123.45D}, {"201-x", "401-x", 123.45D})
        Dim id_dziennik = CInt(Wartosc("SELECT id_dziennik FROM dokumenty WHERE id_dokument = @p0", id))
        NaFormularzu(New FormDokumentyWykaz(ob, Stan.id_okres, 1),
            Sub(f)
                f.MyComboBoxDziennik.SelectedValue = id_dziennik
                Klawisz(f.DokumentyMyDataGridView, Keys.F2)
                Klawisz(f.DokumentyMyDataGridView, Keys.F3)
            End Sub)
        Dim pk = Application.OpenForms.OfType(Of FormWydrukPk)().Last()
        Dim kpkw = Application.OpenForms.OfType(Of FormWydrukKpKw)().Last()
        Try
            Assert.Equal(2, pk.DataSetDzienniki.fk_wydruk_pk.Rows.Count)
            Assert.Equal(246.9D, pk.DataSetDzienniki.fk_wydruk_pk.AsEnumerable().Sum(Function(r) CDec(r("wn"))))
            Assert.Equal(1, kpkw.DataSetDzienniki.fk_wydruk_kpkw.Rows.Count)
            Dim kp = kpkw.DataSetDzienniki.fk_wydruk_kpkw.Rows(0)
            Assert.Equal("KP", CStr(kp("kod")))
            Assert.Equal("201-76", CStr(kp("konto")))
            Assert.Equal("sto dwadzieścia trzy złote 45/100", CStr(kp("slownie")))
        Finally
            pk.Dispose()
            kpkw.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub WyszukiwaniePozycjiPoKwocie()
        Dim ob = Stan.id_okres_bilansowy
        NowyDokument(ob, Stan.id_okres, "77", "FV 77", New Date(2026, 1, 14), {"100-x", "201-x", 777.77D}, {"201-x", "401-x", 77D})
        NaFormularzu(New FormWydrukWyszukiwaniePozycjiKsiegowych(ob, Stan.id_okres),
            Sub(f)
                f.MyDecimalBoxKwota_od.myValue = 777.77D
                f.MyDecimalBoxKwota_do.myValue = 777.77D
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetDzienniki.fk_wydruk_wyszukiwanie_pozycji
                Assert.Equal({"100-77", "201-77"}, t.AsEnumerable().Select(Function(r) CStr(r("konto"))).OrderBy(Function(k) k).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub WydrukiKontIDziennika()
        Dim ob = Stan.id_okres_bilansowy
        NowyDokument(ob, Stan.id_okres, "78", "KP 78", New Date(2026, 1, 8), {"100-x", "201-x", 50D}, {"401-x", "100-x", 20D})
        NowyDokument(ob, Stan.id_okres, "78", "PK 78", New Date(2026, 1, 2), {"401-x", "201-x", 5D})
        Dim id_dziennik = CInt(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'D78'", ob))
        Dim id_kasa = CInt(Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '100-78'", ob))
        NaFormularzu(New FormWydrukZestawienieDekretowZDziennikow(ob, Stan.id_okres),
            Sub(f)
                f.myComboBoxDziennik.SelectedValue = id_dziennik
                f.myButtonPrzygotuj.PerformClick()
                Dim kasa = f.DataSetDzienniki.fk_wydruk_dekretow_z_dziennika.AsEnumerable().Single(Function(r) CStr(r("konto")) = "100-78")
                Assert.Equal(30D, CDec(kasa("saldo")))
            End Sub)
        NaFormularzu(New FormWydrukZestawienieAnalityczneTransakcji(ob, Stan.id_okres),
            Sub(f)
                f.myMaskedTextBoxKontoOd.Text = "100-78"
                f.myMaskedTextBoxKontoDo.Text = "100-78"
                f.MyComboBoxWaluta.SelectedValue = -1
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetDzienniki.fk_wydruk_transakcji_w_ukladzie_kont_analitycznych
                Assert.Equal(3, t.Rows.Count)
                Assert.Equal(20D, t.AsEnumerable().Where(Function(r) CInt(r("typ")) = 2).Sum(Function(r) CDec(r("obroty_ma_m"))))
            End Sub)
        NaFormularzu(New FormWydrukZestawienieHistoriiObrotow(ob, Stan.id_okres, 1),
            Sub(f)
                f.myMaskedTextBoxKontoOd.Text = "100-78"
                f.myMaskedTextBoxKontoDo.Text = "100-78"
                f.MyComboBoxWaluta.SelectedValue = -1
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetDzienniki.fk_wydruk_historia_obrotow
                Assert.Equal(2, t.Rows.Count)
                Assert.Equal(20D, CDec(t.Rows(t.Rows.Count - 1)("nma")))
                ' The document numbered second but dated first is listed second: the totals grow down.
                f.myMaskedTextBoxKontoOd.Text = "401-78"
                f.myMaskedTextBoxKontoDo.Text = "401-78"
                f.myButtonPrzygotuj.PerformClick()
                Assert.Equal({20D, 25D}, t.AsEnumerable().Select(Function(r) CDec(r("nwn"))).ToArray())
            End Sub)
        NaFormularzu(New FormWydrukRaportKasowyZKonta(ob, Stan.id_okres),
            Sub(f)
                f.MyComboBoxKonto.SelectedValue = id_kasa
                f.MyComboBoxWaluta.SelectedValue = -1
                f.MyDataTimePickerDataOd.Value = New Date(2026, 1, 1)
                f.MyDataTimePickerDataDo.Value = New Date(2026, 1, 31)
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetDzienniki.fk_wydruk_raportu_kasowego_z_konta
                Assert.Equal(3, t.Rows.Count)
                Assert.Equal(30D, CDec(t.Rows(t.Rows.Count - 1)("saldo")))
            End Sub)
    End Sub

    ''' <summary>
    ''' Bank report of a bank account (13x): dates outside the chosen month are refused; within it
    ''' the account's postings come with the running balance.
    ''' </summary>
    <Fact>
    Public Sub RaportBankowyZKonta()
        Dim ob = Stan.id_okres_bilansowy
        Konto(ob, "130-83", True, False)
        NowyDokument(ob, Stan.id_okres, "83", "WB 83", New Date(2026, 1, 16), {"130-83", "201-x", 400D}, {"401-x", "130-83", 150D})
        Dim id_bank = CInt(Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '130-83'", ob))
        Dim komunikaty = NaFormularzu(New FormWydrukRaportBankowyZKonta(ob, Stan.id_okres),
            Sub(f)
                f.MyComboBoxKonto.SelectedValue = id_bank
                f.MyComboBoxWaluta.SelectedValue = -1
                f.myComboBoxMiesiac.SelectedValue = Stan.id_okres
                f.MyDataTimePickerDataOd.Value = New Date(2026, 2, 1)
                f.MyDataTimePickerDataDo.Value = New Date(2026, 2, 28)
                f.myButtonPrzygotuj.PerformClick()
                f.MyDataTimePickerDataOd.Value = New Date(2026, 1, 1)
                f.MyDataTimePickerDataDo.Value = New Date(2026, 1, 31)
                f.myButtonPrzygotuj.PerformClick()
                Dim t = f.DataSetDzienniki.fk_wydruk_raportu_bankowego_z_konta
                Assert.Equal(3, t.Rows.Count)
                Assert.Equal(250D, CDec(t.Rows(t.Rows.Count - 1)("saldo")))
            End Sub)
        Assert.Equal({"Wprowadzono nieprawidłowe daty !"}, komunikaty.ToArray())
    End Sub

    <Fact>
    Public Sub FakturaZKSeFWypelniaNaglowekDokumentu()
        Dim ob = Stan.id_okres_bilansowy
        Dim katalog = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "KSeF")
        Directory.CreateDirectory(katalog)
        Dim numer = "5250000079-20260118-0000AA-79"
        ' The KSeF stand-in marks an invoice taken in its folder "odebrane"; a new run takes it again.
        File.Delete(Path.Combine(katalog, "odebrane", numer & ".txt"))
        File.WriteAllText(Path.Combine(katalog, numer & ".xml"),
            "<?xml version=""1.0"" encoding=""UTF-8""?><Faktura xmlns=""http://crd.gov.pl/wzor/2023/06/29/12648/"">" &
            "<Naglowek><DataWytworzeniaFa>2026-01-19T10:00:00Z</DataWytworzeniaFa></Naglowek>" &
            "<Podmiot1><DaneIdentyfikacyjne><NIP>5250000079</NIP><Nazwa>Dostawca</Nazwa></DaneIdentyfikacyjne></Podmiot1>" &
            "<Fa><P_1>2026-01-18</P_1><P_2>FZ 79/01/2026</P_2><P_6>2026-01-17</P_6><P_13_1>1000.00</P_13_1><P_14_1>230.00</P_14_1>" &
            "<P_15>1230.00</P_15><FaWiersz><P_8B>1</P_8B><P_11>1000.00</P_11><P_12>23</P_12></FaWiersz>" &
            "<Platnosc><TerminPlatnosci><Termin>2026-02-01</Termin></TerminPlatnosci><FormaPlatnosci>6</FormaPlatnosci></Platnosc></Fa></Faktura>")
        Konto(ob, "201-79", True, True, "525-000-00-79")
        Konto(ob, "401-79", False, False)
        Dim id_dziennik = Dziennik(ob, "D79")
        NaFormularzu(NowaEdycja(ob, Stan.id_okres, id_dziennik),
            Sub(d)
                Naglowek(d, "FZ 79", New Date(2026, 1, 20))
                Linia(d, "401-79", "201-79", 1230D, "")
                d.DekretyMyDataGridView.CurrentCell = d.DekretyMyDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn_konto_ma")
                Klawisz(d.DekretyMyDataGridView, Keys.F8)
                Assert.Equal("FZ 79/01/2026", CStr(d.DekretyMyDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn_tresc").Value))
                ' The header shows what was saved.
                Assert.Equal(numer, d.NrKsefTb.Text)
                Assert.Equal(1230D, d.WartoscDokumentuTb.myValue)
                Assert.Equal(New Date(2026, 1, 18), d.Data_dokumentuDateTimePicker.Value.Date)
                d.Close()
            End Sub)
        Dim id = CInt(Wartosc("SELECT max(id_dokument) FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        Assert.Equal(numer, CStr(Wartosc("SELECT numer_ksef FROM dokumenty WHERE id_dokument = @p0", id)))
        Assert.Equal(1230D, CDec(Wartosc("SELECT wartosc_dokumentu FROM dokumenty WHERE id_dokument = @p0", id)))
        Assert.Equal(New Date(2026, 1, 18), CDate(Wartosc("SELECT data_dokumentu FROM dokumenty WHERE id_dokument = @p0", id)))
        Assert.Equal(New Date(2026, 2, 1), CDate(Wartosc("SELECT termin_platnosci FROM dokumenty WHERE id_dokument = @p0", id)))
        Assert.True(File.Exists(Path.Combine(katalog, "odebrane", numer & ".txt")))
    End Sub

    ''' <summary>
    ''' Okresy › Wczytaj bilans otwarcia: 2025's balances of balance-sheet accounts reach 2026's
    ''' opening-balance journal, the result account does not.
    ''' </summary>
    <Fact>
    Public Sub BilansOtwarcia2025PrzechodziDo2026()
        Dim id2025 = RokBilansowy(2025)
        NowyDokument(id2025, IdOkresu(id2025, 3), "75", "FV 75", New Date(2025, 3, 3), {"100-x", "401-x", 500D}, {"201-x", "100-x", 200D})
        Dim komunikaty = NaFormularzu(New FormOkresBilansowyPrzeniesienieBo(Stan.id_okres_bilansowy), Sub(f) f.OK_Button.PerformClick())
        Assert.Equal({"Wczytać bilans otwarcia z ROKU POPRZEDNIEGO ?", "Bilans otwarcia został wczytany."}, komunikaty.ToArray())
        Dim bo = Function(konto As String, strona As Integer) Wartosc(
            "SELECT sum(x.kwota) FROM dekrety x JOIN konta k USING (id_konto) JOIN dokumenty d USING (id_dokument) JOIN dzienniki z USING (id_dziennik) " &
            "WHERE k.id_okres_bilansowy = @p0 AND k.konto = @p1 AND x.strona = @p2 AND z.typ_dziennika = 2", Stan.id_okres_bilansowy, konto, strona)
        Assert.Equal(300D, CDec(bo("100-75", 1)))
        Assert.Equal(200D, CDec(bo("201-75", 1)))
        Assert.True(IsDBNull(bo("401-75", 2)))
    End Sub

    ''' <summary>
    ''' Wczytaj bilans otwarcia's error path: a year with no year before it gets the procedure's class-15 message.
    ''' </summary>
    <Fact>
    Public Sub BilansOtwarciaBezPoprzedniegoRoku()
        Dim id1900 = RokBilansowy(1900)
        Dim komunikaty = NaFormularzu(New FormOkresBilansowyPrzeniesienieBo(id1900), Sub(f) f.OK_Button.PerformClick())
        ' (Mono's SqlException.Message repeats the server message on a second line.)
        Assert.StartsWith("Brak poprzedniego roku bilansowego!", komunikaty.Last())
    End Sub

    ''' <summary>
    ''' A line without accounts is refused (the row keeps its error and closing asks); a one-sided
    ''' line leaves the document unbalanced and closing asks.
    ''' </summary>
    <Fact>
    Public Sub PustaLiniaOdrzuconaANiezbilansowanyDokumentPyta()
        Dim ob = Stan.id_okres_bilansowy
        Konto(ob, "100-80", True, False)
        Dim id_dziennik = Dziennik(ob, "D80")
        Dim komunikaty = NaFormularzu(NowaEdycja(ob, Stan.id_okres, id_dziennik),
            Sub(f)
                Naglowek(f, "PK 80", New Date(2026, 1, 21))
                Linia(f, "", "", 10D, "pusta")
                Assert.StartsWith("Nie określono konta Wn lub konta Ma !", TekstInfo())
                f.Close()
                Assert.True(f.Visible)
            End Sub, DialogResult.No)
        Assert.Equal("Dokument zawiera błędy !" & vbNewLine & "Zamknąc dokument bez zapisu błędnych pozycji?", komunikaty.Single())

        komunikaty = NaFormularzu(NowaEdycja(ob, Stan.id_okres, id_dziennik),
            Sub(f)
                Naglowek(f, "PK 80b", New Date(2026, 1, 21))
                Linia(f, "100-80", "", 10D, "jednostronna")
                Assert.Equal("10", f.SaldoTextBox.Text.Replace(".00", ""))
                f.Close()
                Assert.True(f.Visible)
            End Sub, DialogResult.No)
        Assert.Equal("Dokument jest niezbilansowany !" & vbNewLine & "Zamknąc dokument ?", komunikaty.Single())
        Assert.Equal(0L, CLng(Wartosc("SELECT count(*) FROM dekrety x JOIN dokumenty d USING (id_dokument) WHERE d.id_dziennik = @p0 AND x.tresc = 'pusta'", id_dziennik)))
    End Sub

    ''' <summary>
    ''' Del on a line whose save was refused (so it was never saved), when the document refuses to
    ''' delete it, keeps the line in its place with its values and the refusal, and the cursor on it.
    ''' </summary>
    <Fact>
    Public Sub OdrzuconaLiniaNieskasowanaZostajeNaMiejscu()
        Dim ob = Stan.id_okres_bilansowy
        Konto(ob, "100-84", True, False)
        Konto(ob, "401-84", False, False)
        Dim id_dziennik = Dziennik(ob, "D84")
        Dim komunikaty = NaFormularzu(NowaEdycja(ob, Stan.id_okres, id_dziennik),
            Sub(f)
                Naglowek(f, "PK 84", New Date(2026, 1, 21))
                Linia(f, "100-84", "401-84", 10D, "pierwsza")
                Linia(f, "", "", 20D, "pusta")
                Linia(f, "100-84", "401-84", 30D, "trzecia")
                f.DekretyBindingSource.Position = 1
                Klawisz(f.DekretyMyDataGridView, Keys.Delete)
                Dim t = f.DataSetDokumentyEdycja.dekrety
                Assert.Equal(3, t.Rows.Count)
                Dim w = t.Rows(1)
                Assert.Equal(DataRowState.Added, w.RowState)
                Assert.Equal("pusta", CStr(w("tresc")))
                Assert.Equal(20D, CDec(w("kwota")))
                Assert.StartsWith("Nie można skasować dekretu w bazie danych!", w.RowError)
                Assert.Same(w, CType(f.DekretyBindingSource.Current, DataRowView).Row)
                Assert.Equal(1, f.DekretyMyDataGridView.CurrentRow.Index)
                f.Close()
            End Sub)
        Assert.Equal({"Skasować bieżącą pozycje?", "Dokument zawiera błędy !" & vbNewLine & "Zamknąc dokument bez zapisu błędnych pozycji?"}, komunikaty)
    End Sub

    ''' <summary>
    ''' In a closed month the document opens read-only (ARCHIWUM) and a posting is refused.
    ''' </summary>
    <Fact>
    Public Sub ZamknietyMiesiacTylkoDoOdczytu()
        Dim ob = RokBilansowy(2042)
        Dim styczen = IdOkresu(ob, 1)
        Dim id = NowyDokument(ob, styczen, "81", "PK 81", New Date(2042, 1, 9), {"100-x", "401-x", 81D})
        Dim okresy As New DataSetOkresyTableAdapters.okresyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        okresy.fk_zamknij_okres(ob, styczen)
        Dim id_dziennik = CInt(Wartosc("SELECT id_dziennik FROM dokumenty WHERE id_dokument = @p0", id))
        NaFormularzu(New FormDokumentyEdycja(ob, styczen, id_dziennik, 1, id, FormDokumentyEdycja.Tryb.Modyfikacja, New FormKontaWykaz(ob, FormKontaWykaz.LadowanieDanych.Nie)),
            Sub(f)
                Assert.Equal("ARCHIWUM", f.Naglowek.Napis3.Text)
                Assert.True(f.DekretyMyDataGridView.ReadOnly)
                Assert.False(f.DokumentMyStringBox.Enabled)
                Linia(f, "100-81", "401-81", 5D, "po zamknieciu")
                Assert.StartsWith("Miesiąc jest zamknięty, nie można zmieniać jego dekretów!", TekstInfo())
                f.DataSetDokumentyEdycja.dekrety.RejectChanges()
                f.Close()
            End Sub)
        Assert.Equal(2L, CLng(Wartosc("SELECT count(*) FROM dekrety WHERE id_dokument = @p0", id)))
    End Sub

    ''' <summary>
    ''' F12 in an empty cell of a new posting line types the cell above by keys: the account, and a
    ''' text with Polish letters, quotes, punctuation and the keys' signs whole (its first letter after {F2}).
    ''' </summary>
    <Fact>
    Public Sub F12WNowejLiniiPrzepisujeKontoITekstZLiniiPowyzej()
        Dim ob = Stan.id_okres_bilansowy
        Konto(ob, "100-83", True, False)
        Konto(ob, "401-83", False, False)
        Dim id_dziennik = Dziennik(ob, "D83")
        NaFormularzu(NowaEdycja(ob, Stan.id_okres, id_dziennik),
            Sub(d)
                Application.DoEvents()
                Naglowek(d, "PK 83", New Date(2026, 1, 13))
                Dim g = d.DekretyMyDataGridView
                Wpisz(g, Nothing, "100-83", "401-83", "83", Nothing, "Łódź ""żółć"": #1'a'! (1+2)%^~{a}[b]")
                Klawisz(g, Keys.Down)
                For Each para In {({"DataGridViewTextBoxColumn_konto_wn", "100-83"}), ({"DataGridViewTextBoxColumn_tresc", "Łódź ""żółć"": #1'a'! (1+2)%^~{a}[b]"})}
                    Dim komorka = g.Rows(g.NewRowIndex).Cells(para(0))
                    Dim powyzej = para(1)
                    g.CurrentCell = komorka
                    g.Focus()
                    Klawisz(g, Keys.F12)
                    Dim koniec = Date.Now.AddSeconds(5)
                    While CStr(komorka.EditedFormattedValue) <> powyzej AndAlso Date.Now < koniec
                        Application.DoEvents()
                    End While
                    Assert.Equal(powyzej, CStr(komorka.EditedFormattedValue))
                    g.CancelEdit()
                Next
                d.DataSetDokumentyEdycja.dekrety.RejectChanges()
            End Sub, DialogResult.No)
    End Sub

    ''' <summary>
    ''' The next document of a journal gets the next number; closing a document that posts the same
    ''' invoice on a settlement account again warns about the duplicate.
    ''' </summary>
    <Fact>
    Public Sub KolejnyNumerIOstrzezenieODuplikacie()
        Dim ob = Stan.id_okres_bilansowy
        NowyDokument(ob, Stan.id_okres, "82", "FV 82/2026", New Date(2026, 1, 11), {"201-x", "401-x", 82D})
        Dim id_dziennik = Dziennik(ob, "D82")
        Dim komunikaty = NaFormularzu(NowaEdycja(ob, Stan.id_okres, id_dziennik),
            Sub(d)
                Naglowek(d, "FV 82/2026", New Date(2026, 1, 12))
                Assert.Equal("2", d.Numer_dokumentuMaskedTextBox.Text)
                Linia(d, "201-82", "401-82", 82D, "FV 82/2026")
                d.Close()
            End Sub)
        Assert.StartsWith("W dziennikach są już zaksięgowane podobne faktury o numerach:" & vbNewLine & "dla 201-82 dokument D82/1 FV 82/2026", komunikaty.Single())
    End Sub
End Class
