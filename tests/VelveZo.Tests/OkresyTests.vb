''' <summary>
''' Menu Okresy: fiscal years and months, through their forms.
''' </summary>
Public Class OkresyTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the environment starts again before every test
    ''' method in this class.
    ''' </summary>
    Public Sub New()
        Srodowisko.Uruchom()
    End Sub

    ''' <summary>
    ''' Counts the month rows of one fiscal year: 12 after a year is created, 13 once the
    ''' year-closing month is added, 0 after every month is deleted.
    ''' </summary>
    Private Function LiczbaMiesiecy(ByVal id_okres_bilansowy As Integer) As Integer
        Return CInt(Wartosc("SELECT count(*) FROM okresy WHERE id_okres_bilansowy = @p0", id_okres_bilansowy))
    End Function

    <Fact>
    Public Sub NowyRokBilansowyPowstajeZMiesiacamiRazTylko()
        ' Shown modally and dropped undisposed, as the start-up and the menu show it. Its answered
        ' message box stays owned by no window: under Mono the finalizer that parts the two laid the
        ' collected window out off the window thread, and the program died.
        Dim oNowy As New FormOkresBilansowyNowy
        Dim komunikaty As List(Of String) = Nothing
        ' The outer Obsluz shows the dialog modally and its okno handler fills in the year. The
        ' inner Obsluz clicks OK and returns the message texts raised by that click, so the outer
        ' call's result is not kept.
        Obsluz(Sub() oNowy.ShowDialog(), okno:=
            Sub(f)
                oNowy.myMaskedTextBoxRok.Text = "2030"
                komunikaty = Obsluz(Sub() oNowy.OK_Button.PerformClick())
            End Sub)
        Assert.Contains("Rok bilansowy został utworzony! ", komunikaty)
        ' After the message box is answered, the dialog must own no form, as the comment above
        ' requires.
        Assert.Empty(oNowy.OwnedForms)
        Dim id = CInt(Wartosc("SELECT id_okres_bilansowy FROM okresy_bilansowe WHERE rok_od = 2030"))
        Assert.Equal(12, LiczbaMiesiecy(id))

        ' Creating the same year again is refused with a message, so each year gets its months
        ' only once.
        komunikaty = NaFormularzu(New FormOkresBilansowyNowy(),
            Sub(f)
                f.myMaskedTextBoxRok.Text = "2030"
                f.OK_Button.PerformClick()
            End Sub)
        Assert.Contains("Nie można utworzyć nowego okresu bilansowego! ", komunikaty)
    End Sub

    <Fact>
    Public Sub NowyMiesiacPoGrudniuToZamkniecieRoku()
        ' A fresh year 2031 has twelve months, so the new-month form offers the thirteenth, the
        ' closing of the year.
        Dim id = RokBilansowy(2031)
        Dim komunikaty = NaFormularzu(New FormOkresNowy(id, "2031"),
            Sub(f)
                Assert.Equal("Utworzyć miesiąc 2031/Zamknięcie roku ?", f.TextBox1.Text)
                f.OK_Button.PerformClick()
            End Sub)
        Assert.Contains("Miesiąc został utworzony ! ", komunikaty)
        Assert.Equal(13, LiczbaMiesiecy(id))
        ' Once the closing month exists, the form offers nothing more and its OK button stays
        ' disabled.
        NaFormularzu(New FormOkresNowy(id, "2031"), Sub(f) Assert.False(f.OK_Button.Enabled))
    End Sub

    <Fact>
    Public Sub MiesiaceZamykajaSieIOtwierajaPoKolei()
        Dim id = RokBilansowy(2032)
        ' Reads the closed flag of month number miesiac in year 2032.
        Dim zamkniety = Function(miesiac As Integer) CBool(Wartosc("SELECT zamkniety FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = @p1", id, miesiac))

        ' Each close takes the earliest open month. Two clicks close January and then February,
        ' and March stays open.
        Dim komunikaty = NaFormularzu(New FormOkresZamknij(id), Sub(f) f.OK_Button.PerformClick())
        Assert.Contains("Miesiąc 2032/01 został zamknięty ! ", komunikaty)
        NaFormularzu(New FormOkresZamknij(id), Sub(f) f.OK_Button.PerformClick())
        Assert.True(zamkniety(1))
        Assert.True(zamkniety(2))
        Assert.False(zamkniety(3))

        ' Only the last closed month reopens.
        komunikaty = NaFormularzu(New FormOkresOtworz(id), Sub(f) f.OK_Button.PerformClick())
        Assert.Contains("Miesiąc 2032/02 został otwarty ! ", komunikaty)
        Assert.True(zamkniety(1))
        Assert.False(zamkniety(2))

        ' Out of order the database refuses: the form's "0" answer.
        Dim okresy As New DataSetOkresyTableAdapters.okresyTableAdapter With {.Connection = Stan.oBazaDanych.ConnectionObject()}
        Dim marzec = CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = 3", id))
        ' February was reopened, so closing March would skip an open month, and the stored
        ' function answers 0.
        Assert.Equal(0, okresy.fk_zamknij_okres(id, marzec).Value)
    End Sub

    <Fact>
    Public Sub UsuwaSieOstatniMiesiacARokDopieroBezMiesiecy()
        Dim id = RokBilansowy(2033)
        ' A year that still holds months cannot be deleted.
        Dim komunikaty = NaFormularzu(New FormOkresBilansowyUsun(id, "2033"), Sub(f) f.OK_Button.PerformClick())
        Assert.Contains("Nie można usunąć roku bilansowego, ponieważ zawiera miesiące! ", komunikaty)

        ' Each delete removes the latest month, so December goes first and 12 months become 11.
        komunikaty = NaFormularzu(New FormOkresUsun(id), Sub(f) f.OK_Button.PerformClick())
        Assert.Contains("Miesiąc 2033/12 został usunięty ! ", komunikaty)
        Assert.Equal(11, LiczbaMiesiecy(id))

        ' Each pass deletes the month that is last at that moment, down to none.
        For i As Integer = 1 To 11
            NaFormularzu(New FormOkresUsun(id), Sub(f) f.OK_Button.PerformClick())
        Next
        Assert.Equal(0, LiczbaMiesiecy(id))
        komunikaty = NaFormularzu(New FormOkresBilansowyUsun(id, "2033"), Sub(f) f.OK_Button.PerformClick())
        Assert.Contains("Rok bilansowy 2033 został usunięty ! ", komunikaty)
        ' With the year's row gone, the scalar query yields Nothing.
        Assert.Null(Wartosc("SELECT id_okres_bilansowy FROM okresy_bilansowe WHERE id_okres_bilansowy = @p0", id))
    End Sub

    <Fact>
    Public Sub ZmianaOkresuUstawiaRokIMiesiacAAnulowanieGoZostawia()
        Dim id2034 = RokBilansowy(2034)
        Dim id2035 = RokBilansowy(2035)
        Dim styczen2034 = CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = 1", id2034))
        ' The current period starts at January 2034, so any change the dialog makes is visible.
        Stan.id_okres_bilansowy = id2034
        Stan.id_okres = styczen2034
        Try
            Dim komunikaty = Obsluz(Sub() Stan.oMdiForm.ZmienOkresToolStripMenuItem.PerformClick(), okno:=
                Sub(f)
                    Dim w = CType(f, FormOkresWybor)
                    ' Choosing 2035 and pressing OK makes that year current, with its month 12 as
                    ' the current month and the header showing the year.
                    w.MyComboBoxWyborOkresuBilansowego.SelectedValue = id2035
                    w.ButtonOK.PerformClick()
                End Sub)
            Assert.Empty(komunikaty)
            Assert.Equal(id2035, Stan.id_okres_bilansowy)
            Assert.Equal(CInt(Wartosc("SELECT id_okres FROM okresy WHERE id_okres_bilansowy = @p0 AND miesiac = 12", id2035)), Stan.id_okres)
            Assert.Equal("Rok bilansowy: 2035", Stan.oMdiForm.Naglowek.Napis3.Text)

            Stan.id_okres_bilansowy = id2034
            Stan.id_okres = styczen2034
            ' Cancel leaves both the year and the month as they were set just above.
            Obsluz(Sub() Stan.oMdiForm.ZmienOkresToolStripMenuItem.PerformClick(), okno:=Sub(f) CType(f, FormOkresWybor).ButtonCancel.PerformClick())
            Assert.Equal(id2034, Stan.id_okres_bilansowy)
            Assert.Equal(styczen2034, Stan.id_okres)

            ' A year without months offers no month: OK keeps the window open, Cancel keeps the period.
            Dim id2039 = RokBilansowy(2039)
            ' Removes the year's months so the dialog has no month to offer for it.
            Wartosc("DELETE FROM okresy WHERE id_okres_bilansowy = @p0", id2039)
            Obsluz(Sub() Stan.oMdiForm.ZmienOkresToolStripMenuItem.PerformClick(), okno:=
                Sub(f)
                    Dim w = CType(f, FormOkresWybor)
                    w.MyComboBoxWyborOkresuBilansowego.SelectedValue = id2039
                    w.ButtonOK.PerformClick()
                    ' If OK left DialogResult at None, the window is still open, so Cancel closes
                    ' it and Obsluz can return.
                    If w.DialogResult = DialogResult.None Then w.ButtonCancel.PerformClick()
                End Sub)
            Assert.Equal(id2034, Stan.id_okres_bilansowy)
            Assert.Equal(styczen2034, Stan.id_okres)
        Finally
            ' Stan is shared, so the period is reset to zero for the tests that run after this
            ' one.
            Stan.id_okres_bilansowy = 0
            Stan.id_okres = 0
        End Try
    End Sub
End Class
