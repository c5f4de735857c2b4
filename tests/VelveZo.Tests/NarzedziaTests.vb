Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

''' <summary>
''' Menu Narzędzia: users and permission groups with their rights, backup, company data,
''' configuration and letter texts, through their forms.
''' </summary>
Public Class NarzedziaTests

    Public Sub New()
        Srodowisko.UruchomZRokiem()
    End Sub

    ''' <summary>
    ''' The modal windows of the current menu job: okno handles each one; actions inside a modal
    ''' window (keys, rows, closing) run nested with the same handler, their messages collected.
    ''' </summary>
    Private oOkno As Action(Of Form)
    Private oKomunikaty As New List(Of String)

    Private Function Menu(ByVal pozycja As ToolStripMenuItem, ByVal okno As Action(Of Form)) As List(Of String)
        oOkno = okno
        oKomunikaty = New List(Of String)
        oKomunikaty.AddRange(Obsluz(Sub() pozycja.PerformClick(), okno:=okno))
        ' Under Mono the outer handler may answer a nested message box too.
        Return oKomunikaty.Distinct().ToList()
    End Function

    Private Sub Wewnatrz(ByVal akcja As Action)
        oKomunikaty.AddRange(Obsluz(akcja, okno:=oOkno))
    End Sub

    Private Sub Klawisz(ByVal siatka As Control, ByVal klucz As Keys)
        Wewnatrz(Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(siatka, {New KeyEventArgs(klucz)}))
    End Sub

    Private Sub Zamknij(ByVal f As Form)
        Wewnatrz(Sub() f.Close())
    End Sub

    ''' <summary>
    ''' A new row entered in the grid and left: the grid's own save pass. Mono's grid opens its new
    ''' row before the form sets the columns' defaults and cannot move onto it again, so its empty
    ''' row is dropped and the row added through the grid's source with the defaults.
    ''' </summary>
    Private Sub Wpisz(ByVal siatka As myDataGridView, ParamArray pola() As Object)
        Wewnatrz(
            Sub()
                Dim zrodlo = CType(siatka.DataSource, BindingSource)
                siatka.AllowUserToAddRows = False
                Anuluj(siatka)
                Dim w = CType(zrodlo.AddNew(), DataRowView)
                For i As Integer = 0 To pola.Length - 1 Step 2
                    w(CStr(pola(i))) = pola(i + 1)
                Next
                w.EndEdit()
                Application.DoEvents()
                Dim n = zrodlo.IndexOf(w)
                If zrodlo.Count > 1 Then
                    siatka.CurrentCell = Komorka(siatka, If(n = 0, 1, 0))
                Else
                    siatka.myHasError()
                End If
                Application.DoEvents()
            End Sub)
    End Sub

    ''' <summary>
    ''' Drops the empty row Mono's grid keeps open.
    ''' </summary>
    Private Shared Sub Anuluj(ByVal siatka As DataGridView)
        Dim zrodlo = CType(siatka.DataSource, BindingSource)
        Application.DoEvents()
        For Each x In zrodlo.Cast(Of DataRowView).Where(Function(r) r.IsNew).ToList()
            x.CancelEdit()
        Next
        Application.DoEvents()
        ' Mono's grid may miss a reload of its source: bound again it shows the rows.
        If siatka.Rows.Count < zrodlo.Count Then
            siatka.DataSource = Nothing
            siatka.DataSource = zrodlo
            Application.DoEvents()
        End If
    End Sub

    Private Shared Function Komorka(ByVal siatka As DataGridView, ByVal wiersz As Integer) As DataGridViewCell
        Return siatka.Rows(wiersz).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Function

    ''' <summary>
    ''' Goes to the row whose column has the value (char keys compared without trailing blanks).
    ''' </summary>
    Private Shared Function Idz(ByVal siatka As DataGridView, ByVal kolumna As String, ByVal wartosc As Object) As DataRowView
        Dim zrodlo = CType(siatka.DataSource, BindingSource)
        Anuluj(siatka)
        For i As Integer = 0 To zrodlo.Count - 1
            Dim w = CType(zrodlo(i), DataRowView)
            If Not w.IsNew AndAlso CStr(w(kolumna)).Trim() = CStr(wartosc) Then
                siatka.CurrentCell = Komorka(siatka, i)
                Return w
            End If
        Next
        Throw New Exception("Brak wiersza " & CStr(wartosc))
    End Function

    Private Shared Function IdFunkcji(ByVal symbol As String) As Integer
        Return CInt(Wartosc("SELECT id_funkcja FROM funkcje WHERE symbol_funkcji = @p0", symbol))
    End Function

    Private Shared Function Grupa(ByVal nazwa As String, ByVal administrator As Boolean) As Integer
        Dim grupy As New DataSetUprawnieniaTableAdapters.grupy_uprawnienTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim w = New DataSetUprawnienia.grupy_uprawnienDataTable().Addgrupy_uprawnienRow(nazwa, administrator)
        grupy.Update(w)
        Return w.id_grupa_uprawnien
    End Function

    Private Shared Function Prawa(ByVal login As String, ByVal symbol As String) As String
        Return CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(login, symbol))
    End Function

    ''' <summary>
    ''' Narzędzia › Grupy uprawnień: a new group, then F5 with the given function rights switched off
    ''' (symbol, column, symbol, column...), closing the groups window. Returns the group's id.
    ''' </summary>
    Private Function NowaGrupa(ByVal nazwa As String, ParamArray wylaczone() As String) As Integer
        Menu(Stan.oMdiForm.GrupyUprawnienToolStripMenuItem,
            Sub(f)
                If TypeOf f Is FormUprawnieniaGrupyUprawnien Then
                    Dim g = CType(f, FormUprawnieniaGrupyUprawnien)
                    Wpisz(g.GridMyDataGridView, "grupa_uprawnien", nazwa)
                    Idz(g.GridMyDataGridView, "grupa_uprawnien", nazwa)
                    Klawisz(g.GridMyDataGridView, Keys.F5)
                    Zamknij(g)
                ElseIf TypeOf f Is FormUprawnieniaGrupyUprawnienPozycje Then
                    Dim p = CType(f, FormUprawnieniaGrupyUprawnienPozycje)
                    For i As Integer = 0 To wylaczone.Length - 1 Step 2
                        Idz(p.GridMyDataGridView, "id_funkcja", IdFunkcji(wylaczone(i)))(wylaczone(i + 1)) = False
                    Next
                    p.UprawnieniaBindingSource.EndEdit()
                    Zamknij(p)
                End If
            End Sub)
        Return CInt(Wartosc("SELECT max(id_grupa_uprawnien) FROM grupy_uprawnien WHERE grupa_uprawnien = @p0", nazwa))
    End Function

    ' What the groups' new-row combo box shows once begun to edit after the groups chosen.
    Private pusta As String

    ''' <summary>
    ''' Narzędzia › Użytkownicy: a new user (or an existing one), F5 and the groups chosen one after
    ''' another in the combo box of the grid's new row (Enter leaves the row, which saves it).
    ''' </summary>
    Private Sub UzytkownikWGrupie(ByVal login As String, ParamArray grupy() As Integer)
        Menu(Stan.oMdiForm.UzytkownicyToolStripMenuItem,
            Sub(f)
                If TypeOf f Is FormUprawnieniaUzytkownicy Then
                    Dim u = CType(f, FormUprawnieniaUzytkownicy)
                    If Wartosc("SELECT id_uzytkownik FROM uzytkownicy WHERE uzytkownik = @p0", login) Is Nothing Then
                        Wpisz(u.GridMyDataGridView, "uzytkownik", login)
                    End If
                    Idz(u.GridMyDataGridView, "uzytkownik", login)
                    Klawisz(u.GridMyDataGridView, Keys.F5)
                    Zamknij(u)
                ElseIf TypeOf f Is FormUprawnieniaUzytkownicyPozycje Then
                    Dim p = CType(f, FormUprawnieniaUzytkownicyPozycje)
                    Dim g = p.GridMyDataGridView
                    Wewnatrz(
                        Sub()
                            For Each id In grupy
                                g.CurrentCell = g.Rows(g.NewRowIndex).Cells(p.IdgrupauprawnienDataGridViewTextBoxColumn.Index)
                                g.BeginEdit(True)
                                CType(g.EditingControl, ComboBox).SelectedValue = id
                                GetType(myDataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {Keys.Enter})
                            Next
                            ' The new-row line's combo box, begun to edit after them, shows no group yet.
                            g.BeginEdit(True)
                            pusta = g.EditingControl.Text
                            g.CancelEdit()
                        End Sub)
                    Zamknij(p)
                End If
            End Sub)
    End Sub

    ''' <summary>
    ''' A user is saved as an ordinary account, gets two groups through F5; the built-in
    ''' administrator can be neither edited nor given groups.
    ''' </summary>
    <Fact>
    Public Sub UzytkownikDostajeGrupeAWbudowanegoKontaNieMoznaZmienic()
        Dim grupa = NowaGrupa("NZ Grupa uzytkownika"), druga = NowaGrupa("NZ Druga grupa uzytkownika")
        UzytkownikWGrupie("nz_jan", grupa, druga)
        Assert.Equal("", pusta)
        Assert.False(CBool(Wartosc("SELECT administrator FROM uzytkownicy WHERE uzytkownik = 'nz_jan'")))
        Assert.Equal(grupa & "," & druga, Wartosc("SELECT string_agg(uu.id_grupa_uprawnien::text, ',' ORDER BY uu.id_grupa_uprawnien) FROM uprawnienia_uzytkownikow uu JOIN uzytkownicy u USING (id_uzytkownik) WHERE u.uzytkownik = 'nz_jan'").ToString())

        Dim tylkoOdczyt As Boolean
        Dim komunikaty = Menu(Stan.oMdiForm.UzytkownicyToolStripMenuItem,
            Sub(f)
                If TypeOf f Is FormUprawnieniaUzytkownicy Then
                    Dim u = CType(f, FormUprawnieniaUzytkownicy)
                    Idz(u.GridMyDataGridView, "uzytkownik", "admin")
                    ' Going through its name unchanged edits nothing: F5 opens its groups.
                    u.GridMyDataGridView.BeginEdit(True)
                    u.GridMyDataGridView.EndEdit()
                    Klawisz(u.GridMyDataGridView, Keys.F5)
                    Wewnatrz(
                        Sub()
                            Idz(u.GridMyDataGridView, "uzytkownik", "admin")("haslo") = "nowe"
                            u.UzytkownicyBindingSource.EndEdit()
                            u.GridMyDataGridView.myHasError()
                        End Sub)
                    Zamknij(u)
                ElseIf TypeOf f Is FormUprawnieniaUzytkownicyPozycje Then
                    Dim p = CType(f, FormUprawnieniaUzytkownicyPozycje)
                    tylkoOdczyt = p.GridMyDataGridView.ReadOnly AndAlso Not p.GridMyDataGridView.AllowUserToAddRows
                    Zamknij(p)
                End If
            End Sub)
        Assert.Contains("Nie można edytować wbudowanego konta uzytkownika!", komunikaty)
        Assert.Equal("", CStr(Wartosc("SELECT haslo FROM uzytkownicy WHERE uzytkownik = 'admin'")))
        Assert.True(tylkoOdczyt)
    End Sub

    ''' <summary>
    ''' F3 asks for a login's new password (database/add-login.sh) and sets it: the login then
    ''' signs in with the new one, not with the old, and without the users' edit right may not
    ''' change it itself. A user without a login gets the program's error, a Windows account its
    ''' message.
    ''' </summary>
    <Fact>
    Public Sub ZmianaHaslaF3UstawiaHasloLoginu()
        Uruchom("sh", Path.Combine(Repozytorium(), "database", "add-login.sh") & " " & BazaTestowa & " nz_haslo stare")
        Dim komunikaty = Menu(Stan.oMdiForm.UzytkownicyToolStripMenuItem,
            Sub(f)
                If TypeOf f Is FormUprawnieniaUzytkownicy Then
                    Dim u = CType(f, FormUprawnieniaUzytkownicy)
                    For Each login In {"nz_haslo", "nz_bez_loginu", "DOMENA\nz_okno"}
                        Wpisz(u.GridMyDataGridView, "uzytkownik", login)
                        Idz(u.GridMyDataGridView, "uzytkownik", login)
                        Klawisz(u.GridMyDataGridView, Keys.F3)
                    Next
                    Zamknij(u)
                Else
                    f.Controls.OfType(Of myMaskedTextBox)().Single().Text = "nowe"
                    CType(f.AcceptButton, Button).PerformClick()
                End If
            End Sub)
        Assert.Equal({"Wystąpił problem ze zmianą hasła!",
                      "Nie można zmienić hasła, ponieważ wybrane konto jest zintegrowane z systemem Windows." & vbCrLf & "Hasło należy zmienić w systemie Windows."}, komunikaty)

        Try
            Assert.Equal(DialogResult.OK, LogowanieTests.Zaloguj("nz_haslo", "nowe"))
            Assert.Throws(Of SqlClient.SqlException)(Function() Wartosc("exec sp_password NULL, @p0, @p1", "inne", "nz_haslo"))
            Assert.NotEqual(DialogResult.OK, LogowanieTests.Zaloguj("nz_haslo", "stare"))
        Finally
            ZalogujAdmina()
        End Try
    End Sub

    ''' <summary>
    ''' A group's rights per function (F5, the defaults then one switched off), per
    ''' account (F6) and per journal (F7).
    ''' </summary>
    <Fact>
    Public Sub GrupaMaPrawaDoFunkcjiKontIDziennikow()
        Dim grupa = NowaGrupa("NZ Ksiegowi", "KONTA_ANALITYCZNE", "edycja", "KONTA_ANALITYCZNE", "usuwanie")
        Assert.Equal(CInt(Wartosc("SELECT count(*) FROM funkcje")), CInt(Wartosc("SELECT count(*) FROM uprawnienia WHERE id_grupa_uprawnien = @p0", grupa)))
        Assert.Equal("10101", CStr(Wartosc("SELECT CASE WHEN przegladanie THEN '1' ELSE '0' END || CASE WHEN edycja THEN '1' ELSE '0' END || CASE WHEN dodawanie THEN '1' ELSE '0' END || CASE WHEN usuwanie THEN '1' ELSE '0' END || CASE WHEN uruchamianie THEN '1' ELSE '0' END FROM uprawnienia WHERE id_grupa_uprawnien = @p0 AND id_funkcja = @p1", grupa, IdFunkcji("KONTA_ANALITYCZNE"))))

        Dim naglowki As New List(Of String), odrzucone As New List(Of String)
        Menu(Stan.oMdiForm.GrupyUprawnienToolStripMenuItem,
            Sub(f)
                If TypeOf f Is FormUprawnieniaGrupyUprawnien Then
                    Dim g = CType(f, FormUprawnieniaGrupyUprawnien)
                    Idz(g.GridMyDataGridView, "grupa_uprawnien", "NZ Ksiegowi")
                    Klawisz(g.GridMyDataGridView, Keys.F6)
                    Klawisz(g.GridMyDataGridView, Keys.F7)
                    Zamknij(g)
                ElseIf TypeOf f Is FormUprawnieniaGrupyUprawnienDoDanych Then
                    Dim d = CType(f, FormUprawnieniaGrupyUprawnienDoDanych)
                    naglowki.Add(d.Text)
                    Wpisz(d.GridMyDataGridView, "dana", If(d.Text.Contains("kont"), "2[01]%", "NZ%"))
                    ' The same right again (in small letters) is refused, found by the save pass of the window's closing check.
                    Wpisz(d.GridMyDataGridView, "dana", If(d.Text.Contains("kont"), "2[01]%", "nz%"))
                    d.GridMyDataGridView.myHasError()
                    odrzucone.Add(d.DataSetUprawnienia.uprawnienia_do_danych.Rows.Cast(Of DataRow).Last().RowError)
                    Zamknij(d)
                End If
            End Sub)
        Assert.Equal({"Uprawnienia do kont księgowych", "Uprawnienia do dzienników"}, naglowki)
        Assert.All(odrzucone, Sub(t) Assert.Contains("- powtórzony jest funkcja,", t))
        Assert.Equal("2[01]%", CStr(Wartosc("SELECT dana FROM uprawnienia_do_danych WHERE id_grupa_uprawnien = @p0 AND typ = 1 AND przegladanie", grupa)))
        Assert.Equal("NZ%", CStr(Wartosc("SELECT dana FROM uprawnienia_do_danych WHERE id_grupa_uprawnien = @p0 AND typ = 2 AND przegladanie", grupa)))
    End Sub

    ''' <summary>
    ''' F12 copies a group ("<name> - kopia"); the copy's windows show the same rights.
    ''' </summary>
    <Fact>
    Public Sub KopiaGrupyMaTeSamePrawa()
        Dim grupa = NowaGrupa("NZ Do kopii", "SPRAWOZDANIA_BILANS", "przegladanie")
        Dim adapter As New DataSetUprawnieniaTableAdapters.uprawnienia_do_danychTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        adapter.Update(New DataSetUprawnienia.uprawnienia_do_danychDataTable().Adduprawnienia_do_danychRow(grupa, 1, "4%", False))

        Dim bilans As Object = Nothing, maska As String = Nothing
        Dim komunikaty = Menu(Stan.oMdiForm.GrupyUprawnienToolStripMenuItem,
            Sub(f)
                If TypeOf f Is FormUprawnieniaGrupyUprawnien Then
                    Dim g = CType(f, FormUprawnieniaGrupyUprawnien)
                    Idz(g.GridMyDataGridView, "grupa_uprawnien", "NZ Do kopii")
                    Klawisz(g.GridMyDataGridView, Keys.F12)
                    Idz(g.GridMyDataGridView, "grupa_uprawnien", "NZ Do kopii - kopia")
                    Klawisz(g.GridMyDataGridView, Keys.F5)
                    Klawisz(g.GridMyDataGridView, Keys.F6)
                    ' The window used after the copy: a group typed into the new-row line, Down saves it.
                    Dim s = g.GridMyDataGridView
                    Wewnatrz(
                        Sub()
                            s.CurrentCell = s.Rows(s.NewRowIndex).Cells(g.grupa_uprawnienColumn.Index)
                            s.BeginEdit(True)
                            s.EditingControl.Text = "NZ Po kopii"
                            Dim m = Message.Create(s.Handle, &H100, New IntPtr(Keys.Down), IntPtr.Zero)
                            If Not s.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {m})
                        End Sub)
                    Zamknij(g)
                ElseIf TypeOf f Is FormUprawnieniaGrupyUprawnienPozycje Then
                    Dim p = CType(f, FormUprawnieniaGrupyUprawnienPozycje)
                    bilans = Idz(p.GridMyDataGridView, "id_funkcja", IdFunkcji("SPRAWOZDANIA_BILANS"))("przegladanie")
                    Zamknij(p)
                ElseIf TypeOf f Is FormUprawnieniaGrupyUprawnienDoDanych Then
                    Dim d = CType(f, FormUprawnieniaGrupyUprawnienDoDanych)
                    maska = String.Join(";", d.UprawnieniadodanychBindingSource.Cast(Of DataRowView).Select(Function(w) w("dana") & "=" & w("przegladanie")))
                    Zamknij(d)
                End If
            End Sub)
        Assert.Equal(2, CInt(Wartosc("SELECT count(*) FROM grupy_uprawnien WHERE grupa_uprawnien LIKE 'NZ Do kopii%'")))
        Assert.Equal(1, CInt(Wartosc("SELECT count(*) FROM grupy_uprawnien WHERE grupa_uprawnien = 'NZ Po kopii'")))
        Assert.Equal(False, bilans)
        Assert.Equal("4%=False", maska)
        Assert.DoesNotContain(komunikaty, Function(k) k.StartsWith("Tabela zawiera"))
    End Sub

    ''' <summary>
    ''' The issue's check: a second login (database/add-login.sh) in a group without "edit" on the
    ''' chart of accounts and without the users' window sees the chart read-only, and the users'
    ''' window refuses with the program's message.
    ''' </summary>
    <Fact>
    Public Sub DrugiLoginWidziPlanKontTylkoDoOdczytu()
        Uruchom("sh", Path.Combine(Repozytorium(), "database", "add-login.sh") & " " & BazaTestowa & " nz_ksiegowa nzhaslo")
        Dim grupa = NowaGrupa("NZ Tylko odczyt kont", "KONTA_ANALITYCZNE", "edycja", "KONTA_ANALITYCZNE", "dodawanie",
                              "KONTA_ANALITYCZNE", "usuwanie", "UPRAWNIENIA", "przegladanie", "UPRAWNIENIA", "edycja")
        UzytkownikWGrupie("nz_ksiegowa", grupa)
        Try
            Stan.oBazaDanych.UserID = "nz_ksiegowa"
            Stan.oBazaDanych.Password = "nzhaslo"
            Stan.oBazaDanych.ConnectionReset()
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
            Assert.Equal("nz_ksiegowa", CStr(Wartosc("SELECT current_user")))

            Dim komunikaty = NaFormularzu(New FormKontaWykaz(Stan.id_okres_bilansowy, FormKontaWykaz.LadowanieDanych.Tak),
                Sub(f)
                    Assert.True(f.KontaMyDataGridView.ReadOnly)
                    Assert.False(f.KontaMyBindingNavigator.OdblokowaneF2)
                    Assert.False(f.KontaMyBindingNavigator.OdblokowaneINS)
                    Assert.False(f.KontaMyBindingNavigator.OdblokowaneDEL)
                    Assert.True(f.KontaMyBindingNavigator.OdblokowaneF5)
                End Sub)
            Assert.Empty(komunikaty)

            Dim pusta As Boolean
            komunikaty = Menu(Stan.oMdiForm.UzytkownicyToolStripMenuItem,
                Sub(f)
                    Dim u = CType(f, FormUprawnieniaUzytkownicy)
                    pusta = u.UzytkownicyBindingSource.Count = 0 AndAlso u.GridMyDataGridView.ReadOnly
                    Zamknij(u)
                End Sub)
            Assert.Equal({"Brak uprawnień do edycji tabeli."}, komunikaty)
            Assert.True(pusta)
        Finally
            ZalogujAdmina()
        End Try
    End Sub

    ''' <summary>
    ''' Rules: an administrator (user flag or group flag) has every right; otherwise the rights of
    ''' all the user's groups add up per function, and a user without groups has none.
    ''' </summary>
    <Fact>
    Public Sub PrawaAdministratoraIFunkcji()
        Dim uzytkownicy As New DataSetUprawnieniaTableAdapters.uzytkownicyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim adapterPrawa As New DataSetUprawnieniaTableAdapters.uprawnieniaTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim przydzialy As New DataSetUprawnieniaTableAdapters.uprawnienia_uzytkownikowTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim g1 = Grupa("NZ R1", False), g2 = Grupa("NZ R2", False), ga = Grupa("NZ RA", True)
        Dim tp As New DataSetUprawnienia.uprawnieniaDataTable
        adapterPrawa.Update(tp.AdduprawnieniaRow(g1, IdFunkcji("SPRAWOZDANIA_BILANS"), True, False, False, False, False))
        adapterPrawa.Update(tp.AdduprawnieniaRow(g2, IdFunkcji("SPRAWOZDANIA_BILANS"), False, False, False, False, True))
        For Each login In {"nz_r_admin", "nz_r_brak", "nz_r_dwie", "nz_r_grupa_adm"}
            uzytkownicy.Insert(login, "", login = "nz_r_admin")
        Next
        Dim id = Function(login As String) CInt(Wartosc("SELECT id_uzytkownik FROM uzytkownicy WHERE uzytkownik = @p0", login))
        przydzialy.Insert(id("nz_r_dwie"), g1)
        przydzialy.Insert(id("nz_r_dwie"), g2)
        przydzialy.Insert(id("nz_r_grupa_adm"), ga)

        Assert.Equal("11111", Prawa("nz_r_admin", "SPRAWOZDANIA_BILANS"))
        Assert.Equal("11111", Prawa("NZ_R_GRUPA_ADM", "KONFIGURACJA"))
        Assert.Equal("00000", Prawa("nz_r_brak", "SPRAWOZDANIA_BILANS"))
        Assert.Equal("10001", Prawa("nz_r_dwie", "SPRAWOZDANIA_BILANS"))
        Assert.Equal("00000", Prawa("nz_r_dwie", "KONFIGURACJA"))
        Dim u = Funkcje.DekodujUprawnienia(Prawa("nz_r_dwie", "SPRAWOZDANIA_BILANS"))
        Assert.Equal({True, False, False, False, True}, {u.przegladanie, u.edycja, u.dodawanie, u.usuwanie, u.uruchamianie})
        u = Funkcje.DekodujUprawnienia("11")
        Assert.Equal({True, True, False, False, False}, {u.przegladanie, u.edycja, u.dodawanie, u.usuwanie, u.uruchamianie})
    End Sub

    ''' <summary>
    ''' Rules: account masks (a [..] class, a prefix; a row without viewing hides) and journals by
    ''' id (all journals only when each is visible); a group without data rows sees everything.
    ''' </summary>
    <Fact>
    Public Sub PrawaDoKontWedlugMaskiIDoDziennikow()
        Dim dane As New DataSetUprawnieniaTableAdapters.uprawnienia_do_danychTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim uzytkownicy As New DataSetUprawnieniaTableAdapters.uzytkownicyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim przydzialy As New DataSetUprawnieniaTableAdapters.uprawnienia_uzytkownikowTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim g = Grupa("NZ Maski", False), gw = Grupa("NZ Wszystko", False)
        Dim td As New DataSetUprawnienia.uprawnienia_do_danychDataTable
        dane.Update(td.Adduprawnienia_do_danychRow(g, 1, "2[01]%", True))
        dane.Update(td.Adduprawnienia_do_danychRow(g, 1, "201-02", False))
        dane.Update(td.Adduprawnienia_do_danychRow(g, 2, "NZA", True))
        uzytkownicy.Insert("nz_maski", "", False)
        uzytkownicy.Insert("nz_wszystko", "", False)
        przydzialy.Insert(CInt(Wartosc("SELECT id_uzytkownik FROM uzytkownicy WHERE uzytkownik = 'nz_maski'")), g)
        przydzialy.Insert(CInt(Wartosc("SELECT id_uzytkownik FROM uzytkownicy WHERE uzytkownik = 'nz_wszystko'")), gw)

        Dim rok = RokBilansowy(2037)
        Dim konto = Function(login As String, k As String) Funkcje.SQL.fk_uprawnienia_do_konta(login, rok, k)
        Assert.Equal("11111", konto("nz_maski", "201-01"))
        Assert.Equal("11111", konto("nz_maski", "210"))
        Assert.Equal("00000", konto("nz_maski", "201-02"))
        Assert.Equal("00000", konto("nz_maski", "220"))
        Assert.Equal("00000", konto("nz_maski", "100"))
        Assert.Equal("11111", konto("nz_wszystko", "100"))

        Dim dzienniki As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        dzienniki.Insert(rok, "NZA", 1, "Widoczny")
        dzienniki.Insert(rok, "NZB", 1, "Ukryty")
        Dim dziennik = Function(login As String, symbol As String) CStr(Funkcje.SQL.fk_uprawnienia_do_dziennika_by_id(login, rok.ToString(),
                            If(symbol = "*", "-1", CStr(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = @p1", rok, symbol)))))
        Assert.Equal("11111", dziennik("nz_maski", "NZA"))
        Assert.Equal("00000", dziennik("nz_maski", "NZB"))
        Assert.Equal("00000", dziennik("nz_maski", "*"))
        Assert.Equal("11111", dziennik("nz_wszystko", "*"))
    End Sub

    ''' <summary>
    ''' The folder key set in Konfiguracja; the backup writes its file there with progress
    ''' shown; the file restores into a new database holding the document. With the key empty the
    ''' backup stays disabled.
    ''' </summary>
    <Fact>
    Public Sub BackupDoKataloguArchiwizacjiOdtwarzaSie()
        Dim katalog = Path.Combine(Path.GetTempPath(), "nz_archiwum_" & BazaTestowa)
        Dim nowa = BazaTestowa & "_odtworzona"
        If Directory.Exists(katalog) Then Directory.Delete(katalog, True)
        Directory.CreateDirectory(katalog)
        Uruchom("chmod", "777 " & katalog)
        Dim rok = RokBilansowy(2038)
        Dim dzienniki As New DataSetDziennikiTableAdapters.dziennikiTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim dokumenty As New DataSetDziennikiTableAdapters.dokumentyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        dzienniki.Insert(rok, "NZK", 1, "Kopia")
        dokumenty.Insert(CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = 3", rok)),
                         CInt(Wartosc("SELECT id_dziennik FROM dzienniki WHERE id_okres_bilansowy = @p0 AND dziennik = 'NZK'", rok)),
                         1, 0, #3/5/2038#, #3/5/2038#, Nothing, "FV/NZ/2038/1")
        Try
            UstawKlucz(FormKonfiguracja.Opcje.DaneKonfiguracyjne, "katalog_archiwizacji", "")
            NaFormularzu(New FormBackup(),
                Sub(f)
                    Assert.False(f.MyButtonWykonaj.Enabled)
                    Assert.Contains("Nie okreslono w konfiguracji folderu archiwizacji.", f.TextBoxTekst.Text)
                End Sub)

            UstawKlucz(FormKonfiguracja.Opcje.DaneKonfiguracyjne, "katalog_archiwizacji", katalog)
            Dim tekst As String = Nothing, przycisk As String = Nothing
            NaFormularzu(New FormBackup(),
                Sub(f)
                    f.MyButtonWykonaj.PerformClick()
                    tekst = f.TextBoxTekst.Text
                    przycisk = f.MyButtonWykonaj.Text
                End Sub)
            Assert.Equal("Zamknij", przycisk)
            Assert.Contains(katalog, tekst)
            Assert.Contains("Tabela dokumenty: ", tekst)
            Dim plik = Directory.GetFiles(katalog, BazaTestowa & "_*.sql").Single()

            Uruchom("sh", Path.Combine(Repozytorium(), "database", "create.sh") & " " & nowa)
            Uruchom("runuser", "-u postgres -- psql -X -q -v ON_ERROR_STOP=1 -d " & nowa & " -c ""SET ROLE admin"" -f " & plik)
            Dim polaczenie As New SqlClient.SqlConnectionStringBuilder(Stan.oBazaDanych.ConnectionString()) With {.InitialCatalog = nowa}
            Using c As New SqlClient.SqlConnection(polaczenie.ConnectionString)
                c.Open()
                Using p As New SqlClient.SqlCommand("SELECT d.dokument FROM dokumenty d JOIN dzienniki z ON z.id_dziennik = d.id_dziennik WHERE z.dziennik = 'NZK'", c)
                    Assert.Equal("FV/NZ/2038/1", CStr(p.ExecuteScalar()))
                End Using
            End Using
        Finally
            UstawKlucz(FormKonfiguracja.Opcje.DaneKonfiguracyjne, "katalog_archiwizacji", "")
            SqlClient.SqlConnection.ClearAllPools()
            Uruchom("runuser", "-u postgres -- psql -X -q -d postgres -c ""DROP DATABASE IF EXISTS " & nowa & " WITH (FORCE)""")
        End Try
    End Sub

    ''' <summary>
    ''' The company name changed in Dane firmy shows in a print's header.
    ''' </summary>
    <Fact>
    Public Sub DaneFirmyWNaglowkuWydruku()
        Dim stara = CStr(Wartosc("SELECT wartosc FROM konfiguracja WHERE klucz = 'firma_nazwa'"))
        Try
            UstawKlucz(FormKonfiguracja.Opcje.DaneFirmy, "firma_nazwa", "NZ Przedsiębiorstwo Testowe sp. z o.o.")
            Assert.Contains("naglowek1=NZ Przedsiębiorstwo Testowe sp. z o.o.", Wydruk())
        Finally
            UstawKlucz(FormKonfiguracja.Opcje.DaneFirmy, "firma_nazwa", stara)
        End Try
    End Sub

    ''' <summary>
    ''' Konfiguracja: the descriptions show whole as the window opens; a value typed and the window closed at
    ''' once, its cell still in edit (no Enter), is asked about and saved.
    ''' </summary>
    <Fact>
    Public Sub KonfiguracjaZamknietaWEdycjiZapisujeWartosc()
        Dim komunikaty = NaFormularzu(New FormKonfiguracja(FormKonfiguracja.Opcje.DaneKonfiguracyjne),
            Sub(f)
                Dim g = f.KonfiguracjaDataGridView
                Application.DoEvents()
                Assert.Equal(g.Rows.Cast(Of DataGridViewRow).Max(Function(w) w.Cells(0).PreferredSize.Width), g.Columns(0).Width)
                Idz(g, "klucz", "serwer_raportow")
                g.CurrentCell = g.CurrentRow.Cells(1)
                g.BeginEdit(True)
                g.EditingControl.Text = "http://raporty"
                f.Close()
            End Sub)
        Try
            Assert.Equal({"Zapisać zmiany ?"}, komunikaty)
            Assert.Equal("http://raporty", CStr(Wartosc("SELECT wartosc FROM konfiguracja WHERE klucz = 'serwer_raportow'")))
        Finally
            UstawKlucz(FormKonfiguracja.Opcje.DaneKonfiguracyjne, "serwer_raportow", "")
        End Try
    End Sub

    ''' <summary>
    ''' A letter's text edited in FormTeksty shows in the letter.
    ''' </summary>
    <Fact>
    Public Sub TekstListuZmienionyWidacWLiscie()
        Dim stary = CStr(Wartosc("SELECT wartosc_varchar FROM obiekty WHERE klucz = 'potwierdzenie_salda'"))
        Dim tekst = Sub(t As String) NaFormularzu(New FormTeksty("potwierdzenie_salda", "Potwierdzenie salda", True),
                        Sub(f)
                            f.TextBoxTekst.Text = t
                            ' Leaving the box (on Windows EndEdit also pulls it).
                            f.TextBoxTekst.DataBindings("Text").WriteValue()
                            f.MyButtonZapisz.PerformClick()
                        End Sub)
        Try
            tekst("NZ: prosimy o potwierdzenie salda w ciągu 3 dni.")
            Assert.Contains("NZ: prosimy o potwierdzenie salda w ciągu 3 dni.", Wydruk())
        Finally
            tekst(stary)
        End Try
        Assert.Equal(stary, CStr(Wartosc("SELECT wartosc_varchar FROM obiekty WHERE klucz = 'potwierdzenie_salda'")))
    End Sub

    ''' <summary>
    ''' A text whose save fails (another user removed its row meanwhile) still asks on closing
    ''' before the edit is dropped.
    ''' </summary>
    <Fact>
    Public Sub TekstNiezapisanyPytaPrzyZamknieciu()
        Wartosc("INSERT INTO obiekty (klucz, wartosc_varchar) VALUES ('nz_tekst', 'Stary tekst')")
        Dim komunikaty = NaFormularzu(New FormTeksty("nz_tekst", "Tekst", True),
            Sub(f)
                Wartosc("DELETE FROM obiekty WHERE klucz = 'nz_tekst'")
                f.TextBoxTekst.Text = "Nowy tekst"
                f.TextBoxTekst.DataBindings("Text").WriteValue()
                f.MyButtonZapisz.PerformClick()
                f.Close()
            End Sub)
        Assert.Equal({"Wystąpił problem z dostępem do bazy danych !", "Tekst został zmieniony !" & vbCrLf & "Zamknąc formularz bez zapisu tekstu?"}, komunikaty)
    End Sub

    ''' <summary>
    ''' Narzędzia › Dane firmy / Konfiguracja: one key's value typed in, saved on closing.
    ''' </summary>
    Private Sub UstawKlucz(ByVal opcja As FormKonfiguracja.Opcje, ByVal klucz As String, ByVal nowa As String)
        Dim komunikaty = NaFormularzu(New FormKonfiguracja(opcja),
            Sub(f)
                Idz(f.KonfiguracjaDataGridView, "klucz", klucz)("wartosc") = nowa
                f.KonfiguracjaBindingSource.EndEdit()
                f.Close()
            End Sub)
        Assert.Equal(nowa, CStr(Wartosc("SELECT wartosc FROM konfiguracja WHERE klucz = @p0", klucz)))
    End Sub

    ''' <summary>
    ''' The balance-confirmation letters prepared for January: every text the report shows.
    ''' </summary>
    Private Function Wydruk() As String
        Dim wynik As String = ""
        Dim komunikaty = NaFormularzu(New FormWydrukPotwierdzeniaSald(Stan.id_okres_bilansowy, Stan.id_okres),
            Sub(f)
                f.MyComboBoxWaluta.SelectedValue = -1
                f.MyComboBoxOdcinek.SelectedIndex = 0
                f.myButtonPrzygotuj.PerformClick()
                Dim siatka = f.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
                For Each w As DataGridViewRow In siatka.Rows
                    wynik &= String.Join("=", w.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).Where(Function(s) s <> "")) & vbLf
                Next
            End Sub)
        Assert.Empty(komunikaty)
        Return wynik
    End Function

    Private Shared Function Repozytorium(<CallerFilePath> Optional ByVal plik As String = "") As String
        Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(plik), "..", ".."))
    End Function

    Private Shared Sub Uruchom(ByVal program As String, ByVal argumenty As String)
        Dim p = Process.Start(New ProcessStartInfo(program, argumenty) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim wyjscie = p.StandardOutput.ReadToEnd() & p.StandardError.ReadToEnd()
        p.WaitForExit()
        Assert.True(p.ExitCode = 0, program & " " & argumenty & ": " & wyjscie)
    End Sub
End Class
