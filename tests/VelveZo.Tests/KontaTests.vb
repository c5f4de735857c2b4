Imports System.Reflection

''' <summary>
''' Menu Księga główna: the chart of accounts (list, edit dialog, picker), synthetic accounts,
''' attribute kinds and values, markers, an account's turnovers and postings, the GUS lookup and
''' the seven ledger prints. Everything happens in the class's own fiscal year 1999.
''' </summary>
Public Class KontaTests
    Private Const RokKont As Integer = 1999
    Private ReadOnly rok As Integer

    Public Sub New()
        ' xUnit builds a new instance for each test, so the environment is started and the year
        ' looked up afresh for every test, in that order.
        Srodowisko.UruchomZRokiem()
        ' The key of fiscal year 1999 is fixed here, so every helper and test below filters on the
        ' same id_okres_bilansowy.
        rok = RokBilansowy(RokKont)
    End Sub

    Private Function Miesiac(ByVal m As Integer) As Integer
        ' Prints and documents take a period id rather than a month number, so month 1–12 is
        ' turned into the id_okres of that month in this fiscal year.
        Return CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", rok, m))
    End Function

    ''' <summary>
    ''' Account symbol of the year (set up through the chart's own adapter), made when missing.
    ''' </summary>
    Private Function Konto(ByVal symbol As String, Optional ByVal nazwa As String = "") As Integer
        ' The symbol is looked up first, so repeated calls return the existing id and never add a
        ' second row; the name is used only when the account is made.
        Dim id = Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", rok, symbol)
        If id IsNot Nothing Then Return CInt(id)
        Dim konta As New DataSetKontaWykaz.kontaDataTable
        Dim wiersz = konta.NewkontaRow()
        wiersz.id_okres_bilansowy = rok
        wiersz.konto = symbol
        wiersz.nazwa_konta = nazwa
        konta.AddkontaRow(wiersz)
        ' The adapter uses the harness's own connection, so the insert lands in the database the
        ' Wartosc queries read.
        Dim adapter As New DataSetKontaWykazTableAdapters.kontaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        adapter.Update(konta)
        ' The id is read from the row after Update, so it is the key the insert gave the row, not
        ' a value chosen here.
        Return wiersz.id_konto
    End Function

    ''' <summary>
    ''' One document line Wn/Ma of kwota in month m, in a turnover journal or (bo) an opening-balance
    ''' journal, entered as FormDokumentyEdycja does: header through its dokumenty adapter, the line
    ''' through fk_zapisz_dekret.
    ''' </summary>
    Private Sub Zaksieguj(ByVal m As Integer, ByVal bo As Boolean, ByVal wn As String, ByVal ma As String, ByVal kwota As Decimal)
        Dim polaczenie = Stan.oBazaDanych.ConnectionObject()
        ' Opening-balance documents go to journal KBO and all others to KOG; each journal is found
        ' by symbol, so it is made at most once per year.
        Dim symbol As String = If(bo, "KBO", "KOG")
        Dim id_dziennik = Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", rok, symbol)
        If id_dziennik Is Nothing Then
            Dim dzienniki As New DataSetDzienniki.dziennikiDataTable
            dzienniki.AdddziennikiRow(rok, symbol, If(bo, 2, 1), "Testy kont")
            Dim adapter As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = polaczenie}
            ' A missing journal is saved through its adapter, and its new id is read back from the
            ' row afterwards.
            adapter.Update(dzienniki)
            id_dziennik = dzienniki(0).id_dziennik
        End If
        Dim dokumenty As New DataSetDokumentyEdycja.dokumentyDataTable
        Dim dok = dokumenty.NewdokumentyRow()
        ' The period comes from the month's id_okres while the dates use calendar year RokKont, so
        ' both point at the same month.
        dok.id_okres = Miesiac(m)
        dok.id_dziennik = CInt(id_dziennik)
        ' Numbers follow on within the journal: with two documents already in KOG this gives 3,
        ' and the document is named T3.
        dok.numer_dokumentu = CInt(Wartosc("SELECT count(*) + 1 FROM dokumenty WHERE id_dziennik = @p0", id_dziennik))
        dok.numer_wewnetrzny = 0
        dok.data_dokumentu = New Date(RokKont, m, 1)
        dok.data_ksiegowania = dok.data_dokumentu
        dok.dokument = "T" & dok.numer_dokumentu
        dok.referencje = ""
        dokumenty.AdddokumentyRow(dok)
        Dim dokumentyAdapter As New DataSetDokumentyEdycjaTableAdapters.dokumentyTableAdapter With {.Connection = polaczenie}
        ' The header must be saved first, because its id_dokument is what the line procedure below
        ' attaches the posting to.
        dokumentyAdapter.Update(dok)
        Dim dekrety As New DataSetDokumentyEdycjaTableAdapters.dekretyTableAdapter With {.Connection = polaczenie}
        ' The single line goes through the dekrety adapter's procedure call with line number 1,
        ' the Wn and Ma symbols and kwota.
        dekrety.UpdateAndGetDataProcedure_zapisz_dekret(Nothing, Nothing, Nothing, dok.id_dokument, 1, wn, ma, kwota, "", "test", "", 0D, Nothing, 0D)
    End Sub

    ''' <summary>
    ''' The postings the ledger prints read (made once; no test changes them):
    ''' BO (January) 301-01/302-01 1000; January 301-01/302-02 200, 302-01/301-01 50,
    ''' 303-01/303-01 40; February 301-01/302-02 30; BO correction (March) 302-02/301-01 10;
    ''' 301-09 without postings.
    ''' </summary>
    Private Sub DaneWydrukow()
        ' 301-09 is the last account made below, so finding it means the postings exist, and
        ' several print tests in one year do not enter them twice.
        If Wartosc("SELECT id_konto FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '301-09'", rok) IsNot Nothing Then Return
        Konto("301-01", "Kasa") : Konto("302-01", "Dostawca A") : Konto("302-02", "Dostawca B") : Konto("303-01", "Rozliczenia")
        ' Traced for January, these give turnover 290 on each side (200 + 50 + 40), 1290 with the
        ' opening 1000, and balances 301-01 Wn 1150 (1000 + 200 − 50), 302-01 Ma 950, 302-02 Ma
        ' 200 and 303-01 zero.
        Zaksieguj(1, True, "301-01", "302-01", 1000D)
        Zaksieguj(1, False, "301-01", "302-02", 200D)
        Zaksieguj(1, False, "302-01", "301-01", 50D)
        Zaksieguj(1, False, "303-01", "303-01", 40D)
        ' February adds 30, so by its end 301-01 stands at Wn 1180 and 302-02 at Ma 230.
        Zaksieguj(2, False, "301-01", "302-02", 30D)
        ' The March opening-balance correction is absent from January and February prints; by
        ' March it lowers 301-01 to Wn 1170 and 302-02 to Ma 220.
        Zaksieguj(3, True, "302-02", "301-01", 10D)
        Konto("301-09", "Bez zapisów")
    End Sub

    ''' <summary>
    ''' Prepares a ledger print of accounts 301..303 on its form ("Przygotuj raport"); ustaw sets
    ''' the other choices first. No message may appear.
    ''' </summary>
    Private Sub Drukuj(ByVal f As Form, Optional ByVal ustaw As Action = Nothing)
        ' The postings must exist before the form is shown, since the print reads them when
        ' Przygotuj is clicked.
        DaneWydrukow()
        ' NaFormularzu returns the messages raised while the form was shown; the assertion below
        ' demands none.
        Dim komunikaty = NaFormularzu(f,
            Sub(w)
                ' The range 301 to 303 takes in every account DaneWydrukow makes.
                w.Controls.Find("myMaskedTextBoxKontoOd", True)(0).Text = "301"
                w.Controls.Find("myMaskedTextBoxKontoDo", True)(0).Text = "303"
                ' Mono: the forms' SelectedValue = "-1" (a string) selects no currency, so PLN is
                ' picked as the user does.
                For Each waluta As ComboBox In w.Controls.Find("MyComboBoxWaluta", True)
                    ' Every currency combo found is set, so forms with more than one are covered,
                    ' and forms with none skip the loop.
                    waluta.SelectedValue = -1
                Next
                ' ustaw runs after the defaults, so it can override them, and before the click, so
                ' its choices reach the print.
                If ustaw IsNot Nothing Then ustaw()
                ' Forms name the button myButtonPrzygotuj or ButtonPrzygotuj; Concat puts the
                ' first name ahead, and First throws if neither exists.
                CType(w.Controls.Find("myButtonPrzygotuj", True).Concat(w.Controls.Find("ButtonPrzygotuj", True)).First(), Button).PerformClick()
            End Sub)
        ' Joining the messages with " | " puts all of them in the failure text.
        Assert.True(komunikaty.Count = 0, String.Join(" | ", komunikaty))
    End Sub

    Private Shared Function Suma(ByVal tabela As DataTable, ByVal kolumna As String, Optional ByVal warunek As String = "") As Decimal
        ' warunek is a DataTable filter expression, and an empty one takes all rows; Compute gives
        ' DBNull when no row matches, which is turned into 0.
        Dim wynik = tabela.Compute("SUM(" & kolumna & ")", warunek)
        Return If(wynik Is DBNull.Value, 0D, CDec(wynik))
    End Function

    ''' <summary>
    ''' Mono: a grid that was bound while its table was empty settles only after the pending
    ''' messages are handled (until then it holds a new-row placeholder and no current row).
    ''' </summary>
    Private Shared Sub Czekaj()
        ' Ten rounds of DoEvents with 20 ms pauses, about 200 ms in all, let queued messages such
        ' as binding updates run on the test thread.
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Private Shared Sub Klawisz(ByVal kontrolka As Control, ByVal klawisz As Keys, Optional ByVal zdarzenie As String = "OnKeyDown")
        ' The protected key handler named by zdarzenie is invoked by reflection, so the control
        ' raises its KeyDown or KeyUp handlers as for a pressed key without a keyboard; OnKeyDown
        ' is the default.
        GetType(Control).GetMethod(zdarzenie, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {New KeyEventArgs(klawisz)})
    End Sub

    ''' <summary>
    ''' Fills the account dialog and clicks "Zapisz i zamknij"; a refused save leaves it open and
    ''' is then cancelled.
    ''' </summary>
    Private Shared Sub WpiszKonto(ByVal okno As Form, ByVal symbol As String, ByVal nazwa As String)
        ' Only a FormKontaEdycja window is accepted; any other window makes the cast throw.
        Dim f = CType(okno, FormKontaEdycja)
        f.kontoMaskedTextBox.Text = symbol
        f.Nazwa_kontaMaskedTextBox.Text = nazwa
        ' Focus goes to the save button before the click, as it would for a user clicking it.
        f.ActiveControl = f.ButtonZapisz
        f.ButtonZapisz.PerformClick()
        ' A save that passed sets DialogResult and closes the dialog; one still at None was
        ' refused, and cancelling closes it so the list form can carry on.
        If f.DialogResult = DialogResult.None Then f.ButtonAnuluj.PerformClick()
    End Sub

    Private Function LiczbaKont(ByVal symbol As String) As Integer
        ' A result of 0 means the account is deleted or was never saved, and 1 means no duplicate
        ' was written.
        Return CInt(Wartosc("SELECT count(*) FROM konta WHERE id_okres_bilansowy = @p0 AND konto = @p1", rok, symbol))
    End Function

    ' ---------------------------------------------------------------- Konta księgowe, an account's edit
    <Fact>
    Public Sub PlanKontDodajePoprawiaFiltrujeIKasujeKonta()
        Dim dane() As String = Nothing
        ' dane is captured by this handler, so each assignment before a click decides what the
        ' next opened dialog is filled with.
        Dim okno = Sub(o As Form) WpiszKonto(o, dane(0), dane(1))
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f)
                For Each symbol In {"201-01", "202-01"}
                    dane = {symbol, "Odbiorca " & symbol}
                    ' Ins opens the edit dialog, which the okno handler fills from dane and saves.
                    f.KontaMyBindingNavigator.BindingNavigatorIns.PerformClick()
                    ' The list shows the new account at once.
                    Assert.Equal(symbol, CStr(CType(f.KontaBindingSource.Current, DataRowView)("konto")))
                Next

                ' The filter takes the start of the symbol or a part of the name.
                f.MyMaskedTextBoxFiltr.Text = "biorca"
                ' The text alone does not filter; a key release is raised afterwards, and the key
                ' itself matters only as the event.
                Klawisz(f.MyMaskedTextBoxFiltr, Keys.A, "OnKeyUp")
                ' "biorca" occurs inside both names "Odbiorca ...", so both rows stay.
                Assert.Equal({"201-01", "202-01"}, f.KontaBindingSource.Cast(Of DataRowView).Select(Function(r) CStr(r("konto"))).ToArray())
                f.MyMaskedTextBoxFiltr.Text = "202"
                ' "202" begins only 202-01, and 201-01's name does not contain it, so 201-01 drops
                ' out.
                Klawisz(f.MyMaskedTextBoxFiltr, Keys.D2, "OnKeyUp")
                Assert.Equal({"202-01"}, f.KontaBindingSource.Cast(Of DataRowView).Select(Function(r) CStr(r("konto"))).ToArray())

                dane = {"202-01", "Odbiorca poprawiony"}
                ' With the filter still on, the current and only row is 202-01, so F2 edits that
                ' account.
                f.KontaMyBindingNavigator.BindingNavigatorF2.PerformClick()
                Assert.Equal("Odbiorca poprawiony", CStr(Wartosc("SELECT nazwa_konta FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '202-01'", rok)))

                ' Del acts on the current row, still 202-01; the counts after the form closes
                ' check the database, not just the grid.
                f.KontaMyBindingNavigator.BindingNavigatorDel.PerformClick()
            End Sub, okno:=okno)
        Assert.Equal(1, LiczbaKont("201-01"))
        Assert.Equal(0, LiczbaKont("202-01"))
    End Sub

    <Fact>
    Public Sub PustyLubPowtorzonySymbolKontaJestOdrzucany()
        ' The account the second attempt collides with is made first.
        Konto("203-01", "Istniejące")
        Dim dane() As String = Nothing
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f)
                dane = {"", "Bez symbolu"}
                f.KontaMyBindingNavigator.BindingNavigatorIns.PerformClick()
                ' The empty symbol is refused with this message, and WpiszKonto then cancels the
                ' dialog.
                Assert.Contains("Wprowadź prawidłowy symbol konta !", TekstInfo())

                dane = {"203-01", "Drugie"}
                f.KontaMyBindingNavigator.BindingNavigatorIns.PerformClick()
                Assert.Contains("Konto 203-01 już istnieje w planie kont !", TekstInfo())
            End Sub, okno:=Sub(o) WpiszKonto(o, dane(0), dane(1)))
        ' Exactly one 203-01 remains, and neither refused name reached the table.
        Assert.Equal(1, LiczbaKont("203-01"))
        Assert.Null(Wartosc("SELECT konto FROM konta WHERE id_okres_bilansowy = @p0 AND nazwa_konta IN ('Bez symbolu', 'Drugie')", rok))
    End Sub

    <Fact>
    Public Sub KontoZZapisamiZachowujeSymbolINieDajeSieSkasowac()
        ' Only 205-01 gets a posting (12 on Wn, no Ma account), so the two accounts differ only in
        ' having postings.
        Konto("205-01", "Z zapisami") : Konto("205-02", "Bez zapisów")
        Zaksieguj(1, False, "205-01", "", 12D)
        ' Maps each symbol to whether its symbol box was disabled in the edit dialog.
        Dim zablokowany As New Dictionary(Of String, Boolean)
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f)
                For Each symbol In {"205-01", "205-02"}
                    ' Find gives the row index of the symbol, which moves the list onto that
                    ' account before F2 opens the dialog.
                    f.KontaBindingSource.Position = f.KontaBindingSource.Find("konto", symbol)
                    f.KontaMyBindingNavigator.BindingNavigatorF2.PerformClick()
                Next
                f.KontaBindingSource.Position = f.KontaBindingSource.Find("konto", "205-01")
                f.KontaMyBindingNavigator.BindingNavigatorDel.PerformClick()
                ' Find returns −1 for a missing row, so a non-negative index means the delete of
                ' the account with postings was refused.
                Assert.True(f.KontaBindingSource.Find("konto", "205-01") >= 0)
            End Sub,
            okno:=Sub(o)
                      Dim e = CType(o, FormKontaEdycja)
                      ' Keyed by the symbol shown in the box, so each dialog records its own
                      ' account; cancelling leaves the data unchanged.
                      zablokowany(e.kontoMaskedTextBox.Text) = Not e.kontoMaskedTextBox.Enabled
                      e.ButtonAnuluj.PerformClick()
                  End Sub)
        Assert.True(zablokowany("205-01"))
        Assert.False(zablokowany("205-02"))
        Assert.Equal(1, LiczbaKont("205-01"))
    End Sub

    ' ---------------------------------------------------------------- picker (Tryb, Definuj_Filtr, sWynik)
    <Fact>
    Public Sub WyborKontaFiltrujePoWpisanymPoczatkuSymbolu()
        ' Two 401 accounts and one 402 account, so a start-of-symbol filter can be told apart from
        ' showing everything.
        Konto("401-01") : Konto("401-02") : Konto("402-01")
        Dim widoczne As New List(Of String())
        Dim dodawanie As New List(Of Boolean)
        ' One handler serves both picker windows: the first (401) picks 401-02 with Ent, the
        ' second (402) is left with Esc, and widoczne.Count tells which call is running.
        Dim wybor = Sub(o As Form)
                        Dim w = CType(o, FormKontaWykaz)
                        widoczne.Add(w.KontaBindingSource.Cast(Of DataRowView).Select(Function(r) CStr(r("konto"))).ToArray())
                        ' Records whether the picker allows adding; both entries must be False.
                        dodawanie.Add(w.KontaMyBindingNavigator.OdblokowaneINS)
                        If widoczne.Count = 1 Then
                            w.KontaBindingSource.Position = w.KontaBindingSource.Find("konto", "401-02")
                            w.KontaMyBindingNavigator.BindingNavigatorEnt.PerformClick()
                        Else
                            w.KontaMyBindingNavigator.BindingNavigatorEsc.PerformClick()
                        End If
                    End Sub
        NaFormularzu(New FormWydrukZestawienieSaldObrotow(rok, Miesiac(1)),
            Sub(f)
                f.myMaskedTextBoxKontoOd.Text = "401"
                ' Enter on a partial symbol opens the picker filtered to it, and the chosen
                ' account then replaces the typed text.
                Klawisz(f.myMaskedTextBoxKontoOd, Keys.Enter)
                Assert.Equal("401-02", f.myMaskedTextBoxKontoOd.Text)

                ' The same picker is shown again (a fresh handler: the harness handles a window once).
                f.myMaskedTextBoxKontoDo.Text = "402"
                ' Obsluz gives the new picker window its own handler for the length of the action.
                Obsluz(Sub() Klawisz(f.myMaskedTextBoxKontoDo, Keys.Enter), okno:=wybor)
                ' Esc leaves the typed text unchanged, and the form reports it as an invalid
                ' account.
                Assert.Equal("402", f.myMaskedTextBoxKontoDo.Text)
                Assert.Contains("Wprowadzono nieprawidłowe konto !", TekstInfo())
            End Sub, okno:=wybor)
        ' Other tests' accounts may share the year (a new year copies the chart of the one before).
        Assert.Subset(New HashSet(Of String)(widoczne(0)), New HashSet(Of String) From {"401-01", "401-02"})
        ' Every account in the first picker starts with 401, so 402-01 was filtered out.
        Assert.All(widoczne(0), Sub(k) Assert.StartsWith("401", k))
        ' The second picker, opened with 402, shows 402-01 and only accounts starting with 402.
        Assert.Contains("402-01", widoczne(1))
        Assert.All(widoczne(1), Sub(k) Assert.StartsWith("402", k))
        ' Read-only choice: no adding from the prints.
        Assert.Equal({False, False}, dodawanie)
    End Sub

    ' ---------------------------------------------------------------- Konta księgowe syntetyczne
    <Fact>
    Public Sub KontoSyntetyczneZapisujeSieIKasuje()
        ' Both values are read inside the form callback while the form is open, and they are
        ' checked after it closes.
        Dim rozrachunkowe As Object = Nothing, wynikowe As Object = Nothing
        Dim komunikaty = NaFormularzu(New FormKontaSyntetyczneWykaz(rok),
            Sub(f)
                ' The grid must get its new-row line and a current row before any cell is set.
                Czekaj()
                ' Typed into the new-row line as a user does (Enter moves on like Tab), three
                ' accounts one after another; Enter in the last column leaves the row, which saves it.
                Dim g = f.GridMyDataGridView
                ' ProcessDialogKey is protected, so Enter is passed in by reflection the way the
                ' grid handles a pressed Enter.
                Dim enter = Sub() GetType(myDataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {Keys.Enter})
                For Each symbol In {"2T7", "2T8", "2T9"}
                    ' Each account starts in the symbol column of the new-row line.
                    g.CurrentCell = g.Rows(g.NewRowIndex).Cells(f.KontoSyntetyczneDataGridViewTextBoxColumn.Index)
                    For Each tekst In {symbol, "Rozrachunki testowe"}
                        ' For each text the cell is opened, typed into and left with Enter, which
                        ' moves on one column, so the symbol and then the name are entered.
                        g.BeginEdit(True)
                        g.EditingControl.Text = tekst
                        enter()
                    Next
                    ' Rozrachunkowe is set directly on its cell; the Enter that follows, in the
                    ' last column, leaves the row and saves it.
                    g.CurrentCell = g.CurrentRow.Cells(f.RozrachunkoweDataGridViewCheckBoxColumn.Index)
                    g.CurrentCell.Value = True
                    enter()
                Next
                ' A fourth reached with Down from the last row: its "Wynikowe" ticked and cleared
                ' with Space (a slip), then its symbol; Up leaves the row.
                Dim klawisz = Sub(k As Keys)
                                  Dim m = Message.Create(g.Handle, &H100, New IntPtr(k), IntPtr.Zero)
                                  ' The message goes to PreProcessMessage first, as the message
                                  ' loop would send it, and reaches WndProc only when that did not
                                  ' take it.
                                  If Not g.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {m})
                              End Sub
                ' Starts in the Bilansowe column of the last saved row, the one just above the
                ' new-row line.
                g.CurrentCell = g.Rows(g.NewRowIndex - 1).Cells(f.BilansoweDataGridViewCheckBoxColumn.Index)
                ' Down enters the new-row line, Tab moves one column on, and the two Spaces tick
                ' and then clear that check box, leaving it False.
                For Each k In {Keys.Down, Keys.Tab, Keys.Space, Keys.Space}
                    klawisz(k)
                Next
                g.CurrentCell = g.CurrentRow.Cells(f.KontoSyntetyczneDataGridViewTextBoxColumn.Index)
                g.BeginEdit(True)
                g.EditingControl.Text = "2TA"
                ' Up leaves the row, which commits 2TA before the queries run.
                klawisz(Keys.Up)
                ' A count of 3 means each of the three accounts was saved with Rozrachunkowe set.
                rozrachunkowe = Wartosc("SELECT count(*) FROM konta_syntetyczne WHERE id_okres_bilansowy = @p0 AND konto_syntetyczne IN ('2T7', '2T8', '2T9') AND rozrachunkowe", rok)
                wynikowe = Wartosc("SELECT wynikowe FROM konta_syntetyczne WHERE id_okres_bilansowy = @p0 AND konto_syntetyczne = '2TA'", rok)
            End Sub)
        Assert.Empty(komunikaty)
        Assert.Equal(3, CInt(rozrachunkowe))
        ' 2TA's Wynikowe must be False after the tick and untick.
        Assert.Equal(CObj(False), wynikowe)

        NaFormularzu(New FormKontaSyntetyczneWykaz(rok),
            Sub(f)
                Czekaj()
                ' A fresh form reads the saved rows; Find positions it on 2T9 before Del.
                f.KontasyntetyczneBindingSource.Position = f.KontasyntetyczneBindingSource.Find("konto_syntetyczne", "2T9")
                f.KontaBindingNavigator.BindingNavigatorDel.PerformClick()
            End Sub)
        ' 2T9 must be gone from the database once the form has closed.
        Assert.Null(Wartosc("SELECT konto_syntetyczne FROM konta_syntetyczne WHERE id_okres_bilansowy = @p0 AND konto_syntetyczne = '2T9'", rok))
    End Sub

    ' ---------------------------------------------------------------- Rodzaje atrybutów
    <Fact>
    Public Sub RodzajAtrybutuZapisujeSieWRoku()
        NaFormularzu(New FormKontaRodzajeAtrybutow(rok),
            Sub(f)
                Czekaj()
                ' The row goes straight into the form's dataset rather than through the grid; the
                ' waits let the grid take it up before Close.
                f.DataSetKonta.rodzaje_atrybutow.Addrodzaje_atrybutowRow(rok, "BRANZA")
                Czekaj()
                f.Close()
            End Sub)
        ' Exactly one BRANZA row shows that closing the form wrote the new row.
        Assert.Equal(1, CInt(Wartosc("SELECT count(*) FROM rodzaje_atrybutow WHERE id_okres_bilansowy = @p0 AND rodzaj_atrybutu = 'BRANZA'", rok)))
    End Sub

    ' ---------------------------------------------------------------- an account's attribute values
    <Fact>
    Public Sub AtrybutKontaZWykazuF6()
        Dim id_konto = Konto("206-09", "Z atrybutem")
        Dim rodzaje As New DataSetKonta.rodzaje_atrybutowDataTable
        Dim rodzaj = rodzaje.Addrodzaje_atrybutowRow(rok, "REGION")
        Dim status = rodzaje.Addrodzaje_atrybutowRow(rok, "STATUS")
        Dim adapter As New DataSetKontaTableAdapters.rodzaje_atrybutowTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        ' Both kinds are saved before the form opens, so the window can offer them and their ids
        ' are known.
        adapter.Update(rodzaj)
        adapter.Update(status)
        ' Mono: an empty attribute grid has no current row, which the form's closing check needs.
        Dim atrybuty As New DataSetKonta.atrybuty_kontDataTable
        ' An existing STATUS value for the account, so the attribute window opens with a row
        ' already in its grid.
        Dim istniejacy = atrybuty.Addatrybuty_kontRow(status.id_rodzaj_atrybutu, id_konto, "aktywny")
        Dim atrybutyAdapter As New DataSetKontaTableAdapters.atrybuty_kontTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        atrybutyAdapter.Update(istniejacy)
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f)
                f.KontaBindingSource.Position = f.KontaBindingSource.Find("konto", "206-09")
                ' F6 opens the attribute window for the current account, 206-09.
                f.KontaMyBindingNavigator.BindingNavigatorF6.PerformClick()
            End Sub,
            okno:=Sub(o)
                      Dim a = CType(o, FormKontaAtrybutyKont)
                      Czekaj()
                      ' The REGION row goes into the window's own table without an id_konto set
                      ' here; the final query by id_konto shows it is saved against 206-09.
                      Dim wiersz = a.DataSetKonta.atrybuty_kont.Newatrybuty_kontRow()
                      wiersz("id_rodzaj_atrybutu") = rodzaj.id_rodzaj_atrybutu
                      wiersz("atrybut_konta") = "Mazowsze"
                      a.DataSetKonta.atrybuty_kont.Rows.Add(wiersz)
                      Czekaj()
                      ' Closing the window is what writes the added row.
                      a.Close()
                  End Sub)
        Assert.Equal("Mazowsze", CStr(Wartosc("SELECT atrybut_konta FROM atrybuty_kont WHERE id_konto = @p0 AND id_rodzaj_atrybutu = @p1", id_konto, rodzaj.id_rodzaj_atrybutu)))
    End Sub

    ' ---------------------------------------------------------------- Znaczniki
    <Fact>
    Public Sub ZnacznikiPokazujeBezZmian()
        ' No form enters markers: they come with the database.
        Const opis As String = "Aktywa A.I.1. Koszty zakończonych prac rozwojowych"
        NaFormularzu(New FormZnaczniki(),
            Sub(f)
                Dim bilansowe = f.DataSetKontaWykaz.znaczniki_bilansowe
                ' The grid shows every balance marker in the database.
                Assert.Equal(CInt(Wartosc("SELECT count(*) FROM znaczniki_bilansowe")), f.BilansoweDataGridView.Rows.Count)
                Assert.Equal(opis, CStr(bilansowe.Select("symbol = 'BILANS_Akt_AI1'")(0)("opis")))
                ' Two tax markers come with the database.
                Assert.Equal(2, f.PodatkoweDataGridView.Rows.Count)
                ' Neither F2 nor typing opens a cell for editing.
                f.BilansoweDataGridView.CurrentCell = f.BilansoweDataGridView.Rows(f.ZnacznikibilansoweBindingSource.Find("symbol", "BILANS_Akt_AI1")).Cells(1)
                ' F2 and a typed X both reach the grid on the description cell; neither may start
                ' editing.
                Klawisz(f.BilansoweDataGridView, Keys.F2)
                Klawisz(f.BilansoweDataGridView, Keys.X)
                Assert.False(f.BilansoweDataGridView.IsCurrentCellInEditMode)
            End Sub)
        ' The database still holds the shipped description after the form closes.
        Assert.Equal(opis, CStr(Wartosc("SELECT opis FROM znaczniki_bilansowe WHERE symbol = 'BILANS_Akt_AI1'")))
    End Sub

    ''' <summary>
    ''' A shipped marker chosen in each marker column of Konta księgowe is saved when the
    ''' row is left and shown again in the reopened window.
    ''' </summary>
    <Fact>
    Public Sub KontoPrzyjmujeZnacznikiIJeZachowuje()
        Konto("011-01", "Grunty") : Konto("700-01", "Sprzedaż produktów")
        ' Flat triples of account symbol, marker column name without its "_column" suffix, and the
        ' marker to choose; i steps 0, 3, 6 over them.
        Dim znaczniki = {"011-01", "znacznik_bilansowy", "BILANS_Akt_AII1a", "700-01", "znacznik_rzis", "RZSK_A1", "700-01", "znacznik_podatkowy", "PRZYCHOD"}
        ' The row is found by the triple's symbol and the cell by its column name.
        Dim komorka = Function(f As FormKontaWykaz, i As Integer) f.KontaMyDataGridView.Rows(f.KontaBindingSource.Find("konto", znaczniki(i))).Cells(znaczniki(i + 1) & "_column")
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f)
                Czekaj()
                For i = 0 To 6 Step 3
                    f.KontaMyDataGridView.CurrentCell = komorka(f, i)
                    f.KontaMyDataGridView.BeginEdit(True)
                    ' The marker is picked by value in the cell's combo editing control, and
                    ' EndEdit commits it to the row.
                    CType(f.KontaMyDataGridView.EditingControl, ComboBox).SelectedValue = znaczniki(i + 2)
                    f.KontaMyDataGridView.EndEdit()
                Next
                ' Moving to 011-01 leaves the 700-01 row, which saves its two markers.
                f.KontaBindingSource.Position = f.KontaBindingSource.Find("konto", "011-01")
            End Sub)
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f)
                Czekaj()
                For i = 0 To 6 Step 3
                    ' The reopened form reads the saved markers, and each cell shows its marker
                    ' symbol as the formatted value.
                    Assert.Equal(znaczniki(i + 2), komorka(f, i).FormattedValue)
                Next
            End Sub)
    End Sub

    ' ---------------------------------------------------------------- an account's monthly turnovers
    <Fact>
    Public Sub ObrotyKontaIJegoZapisyF5F6()
        Dim id_konto = Konto("207-01", "Obroty")
        Konto("207-02")
        ' 207-01 gets an opening 500, 100 in January, and 40 Wn and 15 Ma in February; 207-02 only
        ' takes the other side.
        Zaksieguj(1, True, "207-01", "207-02", 500D)
        Zaksieguj(1, False, "207-01", "207-02", 100D)
        Zaksieguj(2, False, "207-01", "207-02", 40D)
        Zaksieguj(2, False, "207-02", "207-01", 15D)
        Dim zapisy As New List(Of String)
        NaFormularzu(New FormKontaObroty(rok, id_konto),
            Sub(f)
                Dim sumy = f.DataSetKontaObroty.fk_sumy_kont
                ' fk_sumy_kont has one row per month.
                Dim styczen = sumy.Select("miesiac = 1")(0)
                Dim luty = sumy.Select("miesiac = 2")(0)
                Assert.Equal(500D, CDec(styczen("bilans_obroty_wn")))
                Assert.Equal(100D, CDec(styczen("miesieczne_obroty_wn")))
                ' The cumulative Wn includes the opening balance: 500 + 100 = 600 in January.
                Assert.Equal(600D, CDec(styczen("narastajace_obroty_wn")))
                Assert.Equal(40D, CDec(luty("miesieczne_obroty_wn")))
                Assert.Equal(15D, CDec(luty("miesieczne_obroty_ma")))
                ' In February 600 + 40 gives 640 cumulative Wn, and the balance is 640 − 15 = 625.
                Assert.Equal(640D, CDec(luty("narastajace_obroty_wn")))
                Assert.Equal(625D, CDec(luty("narastajace_saldo")))

                Czekaj()
                f.Fk_sumy_kontBindingSource.Position = f.Fk_sumy_kontBindingSource.Find("miesiac", 2)
                ' F5 on February opens that month's postings of the account and F6 on January its
                ' opening-balance entries; each window is caught by okno.
                f.Fk_sumy_kontBindingNavigator.BindingNavigatorF5.PerformClick()
                f.Fk_sumy_kontBindingSource.Position = f.Fk_sumy_kontBindingSource.Find("miesiac", 1)
                f.Fk_sumy_kontBindingNavigator.BindingNavigatorF6.PerformClick()
            End Sub,
            okno:=Sub(o)
                      Dim t = CType(o, FormKontaTransakcje)
                      ' Records the window title and its lines as Wn/Ma pairs, sorted so the row
                      ' order does not matter.
                      zapisy.Add(t.Text & ":" & String.Join(",", t.DataSetKontaTransakcje.dekrety.Select(Function(r) CInt(r("kwota_wn")) & "/" & CInt(r("kwota_ma"))).OrderBy(Function(s) s)))
                      t.Close()
                  End Sub)
        ' February's window shows 40 Wn and 15 Ma under "Transakcje"; January's F6 shows only the
        ' opening 500 under "Korekty BO".
        Assert.Equal({"Transakcje:0/15,40/0", "Korekty BO:500/0"}, zapisy)
    End Sub

    ' ---------------------------------------------------------------- GUS lookup by NIP
    <Fact>
    Public Sub GusUzupelniaDaneKontaPoNipie()
        Dim komunikaty As New List(Of String)
        NaFormularzu(New FormKontaWykaz(rok, FormKontaWykaz.LadowanieDanych.Tak),
            Sub(f) f.KontaMyBindingNavigator.BindingNavigatorIns.PerformClick(),
            okno:=Sub(o)
                      Dim e = CType(o, FormKontaEdycja)
                      ' A window opened from here needs its own handler (the outer one is busy).
                      komunikaty.AddRange(Obsluz(
                          Sub()
                              ' The first NIP is expected to be unknown and the second to be
                              ' found.
                              For Each nip In {"111-111-11-11", "526-000-00-00"}
                                  e.NipMaskedTextBox.Text = nip
                                  e.GusBtn.PerformClick()
                                  ' An empty name box means no reply has filled it yet; the wait
                                  ' ends early once it is filled, or after 5 s for the first NIP
                                  ' and 10 s for the second.
                                  Dim koniec = DateTime.Now.AddSeconds(If(nip.StartsWith("1"), 5, 10))
                                  Do While e.Nazwa_kontaMaskedTextBox.Text.Trim = "" AndAlso DateTime.Now < koniec
                                      Application.DoEvents()
                                      Threading.Thread.Sleep(50)
                                  Loop
                              Next
                          End Sub))
                      ' The lookup refreshes every field from the row, so the symbol is typed after it.
                      e.kontoMaskedTextBox.Text = "208-01"
                      ' Focus then click, as WpiszKonto does, so the looked-up data is saved with
                      ' the symbol.
                      e.ActiveControl = e.ButtonZapisz
                      e.ButtonZapisz.PerformClick()
                  End Sub)
        ' Only the unknown NIP produced a message.
        Assert.Equal({"Nie odnaleziono kontrahenta w bazie GUS"}, komunikaty)
        Dim nazwa = Function(pole As String) CStr(Wartosc("SELECT " & pole & " FROM konta WHERE id_okres_bilansowy = @p0 AND konto = '208-01'", rok))
        Assert.Equal("PRZEDSIĘBIORSTWO PRZYKŁADOWE SPÓŁKA Z OGRANICZONĄ ODPOWIEDZIALNOŚCIĄ", nazwa("nazwa_konta"))
        Assert.Equal("ul. Przykładowa 1/2", nazwa("adres"))
        Assert.Equal("Warszawa", nazwa("miejscowosc"))
        Assert.Equal("00-001", nazwa("kod_pocztowy"))
        ' The NIP typed with dashes is stored as ten digits.
        Assert.Equal("5260000000", nazwa("nip"))
    End Sub

    ' ---------------------------------------------------------------- ledger prints
    <Fact>
    Public Sub ZestawienieSaldIObrotowZaStyczen()
        Dim f As New FormWydrukZestawienieSaldObrotow(rok, Miesiac(1))
        Drukuj(f)
        Dim t = f.DataSetKonta.fk_wydruk_sald_obrotow
        ' The form starts with "only non-zero" ticked: 301-09 without postings is left out.
        Assert.Equal(4, t.Rows.Count)
        ' k1 290 is January's turnover, k2 1290 adds the opening 1000, and k3 1150 is the total of
        ' balances on each side (301-01 Wn 1150; 302-01 Ma 950 plus 302-02 Ma 200).
        Assert.Equal({290D, 290D, 1290D, 1290D, 1150D, 1150D}, {"k1wn", "k1ma", "k2wn", "k2ma", "k3wn", "k3ma"}.Select(Function(k) Suma(t, k)).ToArray())
        ' 302-01 holds the opening Ma 1000 less the 50 on Wn.
        Assert.Equal(950D, Suma(t, "k3ma", "konto = '302-01'"))
        ' No row is marked hidden.
        Assert.Equal(0D, Suma(t, "ukryte"))
    End Sub

    <Fact>
    Public Sub ZestawienieSaldIObrotowOdwrotneZaStyczen()
        Dim f As New FormWydrukZestawienieSaldObrotowOdwrotne(rok, Miesiac(1))
        Drukuj(f)
        Dim t = f.DataSetKonta.fk_wydruk_sald_obrotow_odwrotne
        Assert.Equal({290D, 290D, 1290D, 1290D, 1150D, 1150D}, {"k1wn", "k1ma", "k2wn", "k2ma", "k3wn", "k3ma"}.Select(Function(k) Suma(t, k)).ToArray())
        ' 301-01 comes to 1000 + 200 − 50 on Wn.
        Assert.Equal(1150D, Suma(t, "k3wn", "konto = '301-01'"))
    End Sub

    <Fact>
    Public Sub ZestawienieObrotowIBilansuOtwarciaZaMarzec()
        Dim f As New FormWydrukZestawienieObrotowIBilansuOtwarcia(rok, Miesiac(3))
        Drukuj(f)
        Dim t = f.DataSetKonta.fk_wydruk_obrotow_i_bilansu_otwarcia
        ' By March k1 holds the opening 1000 plus its 10 correction, k2 the turnover 290 + 30 =
        ' 320, and k3 1010 + 320 = 1330.
        Assert.Equal({1010D, 1010D, 320D, 320D, 1330D, 1330D}, {"k1wn", "k1ma", "k2wn", "k2ma", "k3wn", "k3ma"}.Select(Function(k) Suma(t, k)).ToArray())
    End Sub

    <Fact>
    Public Sub ZestawienieObrotowSaldIBilansuOtwarciaZaLuty()
        Dim f As New FormWydrukZestawienieObrotowSaldIBilansuOtwarcia(rok, Miesiac(2))
        Drukuj(f)
        Dim t = f.DataSetKonta.fk_wydruk_obrotow_sald_i_bilansu_otwarcia
        ' February has the opening 1000 without the March correction, month turnover 30,
        ' cumulative 1000 + 290 + 30 = 1320, and balances of 1180 (301-01 Wn; 950 + 230 on Ma).
        Assert.Equal({1000D, 1000D, 30D, 30D, 1320D, 1320D, 1180D, 1180D},
                     {"k1wn", "k1ma", "k2wn", "k2ma", "k3wn", "k3ma", "k4wn", "k4ma"}.Select(Function(k) Suma(t, k)).ToArray())
    End Sub

    <Fact>
    Public Sub ZestawienieBilansuOtwarciaZaMarzec()
        Dim f As New FormWydrukZestawienieBilansuOtwarcia(rok, Miesiac(3))
        Drukuj(f)
        Dim t = f.DataSetKonta.fk_wydruk_bilansu_otwarcia
        ' The opening 1000, the correction 10, and the corrected opening: 301-01 Wn 990 plus
        ' 302-02 Wn 10 against 302-01 Ma 1000.
        Assert.Equal({1000D, 1000D, 10D, 10D, 1000D, 1000D}, {"k1wn", "k1ma", "k2wn", "k2ma", "k3wn", "k3ma"}.Select(Function(k) Suma(t, k)).ToArray())
        ' 1000 less the correction's 10 on Ma.
        Assert.Equal(990D, Suma(t, "k3wn", "konto = '301-01'"))
    End Sub

    <Fact>
    Public Sub ZestawienieSaldZaMarzec()
        Dim f As New FormWydrukZestawienieSald(rok, Miesiac(3))
        Drukuj(f)
        Dim t = f.DataSetKonta.fk_wydruk_sald
        ' The March balances are 301-01 Wn 1170 against Ma 950 on 302-01 plus 220 on 302-02.
        Assert.Equal({1170D, 1170D}, {"k1wn", "k1ma"}.Select(Function(k) Suma(t, k)).ToArray())
        ' 302-02 comes to 200 + 30 − 10 on Ma.
        Assert.Equal(220D, Suma(t, "k1ma", "konto = '302-02'"))
    End Sub

    <Fact>
    Public Sub ZestawieniePlanuKontZakresuINazwy()
        Dim f As New FormWydrukZestawieniePlanuKont(rok, Miesiac(1))
        ' The lowercase "dostawca" still matches both "Dostawca" accounts within 301–303.
        Drukuj(f, Sub() f.myMaskedTextBoxNazwa.Text = "dostawca")
        Dim t = f.DataSetKonta.fk_wydruk_planu_kont
        Assert.Equal({"302-01", "302-02"}, t.Select(Function(r) CStr(r("konto"))).ToArray())
        ' grupowanie1 holds the first three characters of the symbol.
        Assert.Equal("302", CStr(t(0)("grupowanie1")))
    End Sub

    ' ---------------------------------------------------------------- print rules
    <Fact>
    Public Sub WydrukGrupujeWedlugPoziomuPodsumowania()
        Dim grupy = Function(poziom As String) As String()
                        ' Each call makes and prints a new form, with the summary level set as the
                        ' combo's text.
                        Dim f As New FormWydrukZestawienieSaldObrotow(rok, Miesiac(1))
                        Drukuj(f, Sub() f.myComboBoxPodsumowanie.Text = poziom)
                        Return f.DataSetKonta.fk_wydruk_sald_obrotow.Select(Function(r) CStr(r("grupowanie2"))).Distinct().ToArray()
                    End Function
        ' Level 0 puts every row in one group with an empty key, while 3 and 5 take that many
        ' leading characters: 301-01 gives 301 and 301-0.
        Assert.Equal({""}, grupy("0"))
        Assert.Equal({"301", "302", "303"}, grupy("3"))
        Assert.Equal({"301-0", "302-0", "303-0"}, grupy("5"))

        ' The reverse print groups by what follows the level: 301-01 and 302-01 stand together.
        Dim o As New FormWydrukZestawienieSaldObrotowOdwrotne(rok, Miesiac(1))
        Drukuj(o, Sub() o.myComboBoxPodsumowanie.Text = "3")
        ' Grouped by what follows three characters, the "-01" accounts come before "-02", each in
        ' symbol order; 301-09 is absent because "only non-zero" starts ticked.
        Assert.Equal({"301-01", "302-01", "303-01", "302-02"}, o.DataSetKonta.fk_wydruk_sald_obrotow_odwrotne.Select(Function(r) CStr(r("konto"))).ToArray())
    End Sub

    <Fact>
    Public Sub WydrukTylkoNiezerowePomijaKontaBezKwotILubBezSalda()
        ' Prints with both check boxes set as given and returns the accounts in print order.
        Dim konta = Function(niezerowe As Boolean, salda As Boolean) As String()
                        Dim f As New FormWydrukZestawienieSaldObrotow(rok, Miesiac(1))
                        Drukuj(f, Sub()
                                      f.myCheckBoxTylkoNiezerowe.Checked = niezerowe
                                      f.myCheckBoxTylkoNiezeroweSalda.Checked = salda
                                  End Sub)
                        Return f.DataSetKonta.fk_wydruk_sald_obrotow.Select(Function(r) CStr(r("konto"))).ToArray()
                    End Function
        ' With neither box ticked all five accounts appear, 301-09 without postings included.
        Assert.Equal({"301-01", "301-09", "302-01", "302-02", "303-01"}, konta(False, False))
        ' "Only non-zero" drops 301-09, which has no amounts.
        Assert.Equal({"301-01", "302-01", "302-02", "303-01"}, konta(True, False))
        ' "Only non-zero balances" also drops 303-01, whose 40 Wn and 40 Ma leave a zero balance,
        ' even with the other box unticked.
        Assert.Equal({"301-01", "302-01", "302-02"}, konta(False, True))

        Dim s As New FormWydrukZestawienieSald(rok, Miesiac(1))
        Drukuj(s, Sub() s.myCheckBoxTylkoNiezeroweSalda.Checked = True)
        ' The balance print follows the same rule.
        Assert.Equal({"301-01", "302-01", "302-02"}, s.DataSetKonta.fk_wydruk_sald.Select(Function(r) CStr(r("konto"))).ToArray())
    End Sub

    <Fact>
    Public Sub BilansOtwarciaKorektaLiczySieOdJejMiesiaca()
        ' The chosen month decides whether k2 holds the correction; k1, the opening 1000, stays
        ' the same either way.
        Dim korekty = Function(m As Integer) As Decimal
                          Dim f As New FormWydrukZestawienieBilansuOtwarcia(rok, Miesiac(m))
                          Drukuj(f)
                          Assert.Equal(1000D, Suma(f.DataSetKonta.fk_wydruk_bilansu_otwarcia, "k1wn"))
                          Return Suma(f.DataSetKonta.fk_wydruk_bilansu_otwarcia, "k2wn")
                      End Function
        ' February is before the March correction, so its k2 is 0, while March shows the 10.
        Assert.Equal(0D, korekty(2))
        Assert.Equal(10D, korekty(3))

        ' In the turnover prints the opening balance is not turnover: January shows BO 1000 apart.
        Dim o As New FormWydrukZestawienieObrotowIBilansuOtwarcia(rok, Miesiac(1))
        Drukuj(o)
        ' In January k1 holds the opening 1000 and k2 only the 290 turnover.
        Assert.Equal({1000D, 290D}, {"k1wn", "k2wn"}.Select(Function(k) Suma(o.DataSetKonta.fk_wydruk_obrotow_i_bilansu_otwarcia, k)).ToArray())
    End Sub
End Class
