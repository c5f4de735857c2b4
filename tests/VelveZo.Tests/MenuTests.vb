''' <summary>
''' Every item of the main window's menus and toolbar opens its job with the current year and month.
''' </summary>
Public Class MenuTests

    Public Sub New()
        Srodowisko.UruchomZRokiem()
    End Sub

    Private Iterator Function Pozycje(ByVal elementy As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each element As ToolStripItem In elementy
            Dim menu = TryCast(element, ToolStripMenuItem)
            If menu IsNot Nothing AndAlso menu.DropDownItems.Count > 0 Then
                For Each podrzedny In Pozycje(menu.DropDownItems)
                    Yield podrzedny
                Next
            ElseIf TypeOf element Is ToolStripMenuItem OrElse TypeOf element Is ToolStripButton Then
                Yield element
            End If
        Next
    End Function

    <Fact>
    Public Sub KazdaPozycjaMenuOtwieraSwojeOkno()
        Dim glowne = Stan.oMdiForm
        ' Wyjście closes the program, the e-declarations site goes to the desktop's browser, closing
        ' the windows opens none; "Pomoc kontekstowa" and "Wersja 2011" have no handler in the code.
        Dim pominiete As New HashSet(Of String) From {"WyjścieToolStripMenuItem", "WwwedeklaracjegovplToolStripMenuItem",
            "CloseAllToolStripMenuItem", "ContentsToolStripMenuItem", "Wersja2011ToolStripMenuItem"}
        Dim bezOkna As New List(Of String)
        Dim bledy As New List(Of String)
        For Each pozycja In Pozycje(glowne.MenuStrip.Items).Concat(Pozycje(glowne.ToolStrip.Items))
            If pominiete.Contains(pozycja.Name) Then Continue For
            Dim przed = Application.OpenForms.Cast(Of Form)().Concat(glowne.MdiChildren).ToList()
            Dim otwarte As New List(Of String)
            ' Each window is painted before it closes, as a user sees it first.
            Dim komunikaty = Obsluz(Sub() pozycja.PerformClick(), okno:=
                Sub(f)
                    otwarte.Add(f.GetType().Name)
                    f.Refresh()
                    f.Close()
                End Sub)
            Dim nowe = Application.OpenForms.Cast(Of Form)().Concat(glowne.MdiChildren).Distinct().Except(przed).ToList()
            If otwarte.Count = 0 AndAlso nowe.Count = 0 AndAlso komunikaty.Count = 0 Then bezOkna.Add(pozycja.Name)
            bledy.AddRange(komunikaty.Where(Function(k) k.StartsWith("Wyst")).Select(Function(k) pozycja.Name & ": " & k))
            For Each f In nowe
                Obsluz(Sub()
                           f.Refresh()
                           f.Close()
                       End Sub)
            Next
        Next
        Assert.Empty(bezOkna)
        Assert.Empty(bledy)
    End Sub

    <Fact>
    Public Sub ZamkniecieOkienZamykaWszystkieOkna()
        Dim glowne = Stan.oMdiForm
        glowne.KontaKsiegoweSyntetyczneToolStripMenuItem.PerformClick()
        glowne.RodzajeAtrybutowToolStripMenuItem.PerformClick()
        Assert.Equal(2, glowne.MdiChildren.Length)
        Obsluz(Sub() glowne.CloseAllToolStripMenuItem.PerformClick())
        Assert.Empty(glowne.MdiChildren)
    End Sub
End Class
