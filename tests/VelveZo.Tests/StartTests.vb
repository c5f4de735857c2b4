Imports System.IO

''' <summary>
''' Start-up before the database: the connection profile file and the per-form settings store.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProfilZPlikuTrafiaDoPolaczenia()
        Dim kolekcja As Collection = New Konfiguracja().LadujKolekcjeKonfiguracjiZPlikuXML()
        ' The shipped profile file holds exactly one profile, and Collection is 1-based, so
        ' kolekcja(1) below is that profile.
        Assert.Equal(1, kolekcja.Count)

        Dim baza As New BazaDanych
        baza.UserID = "admin"
        ' Only the user id is set before loading, so it is the only credential the expected
        ' connection string carries; there is no password part.
        baza.LadujKonfiguracje(kolekcja(1))

        Assert.Equal("Data Source=127.0.0.1,14330; Initial Catalog=velvezo; Integrated Security=NO; Packet Size=8000; MultipleActiveResultSets=True; User ID=admin; Connect Timeout=15",
                     baza.ConnectionString())
    End Sub

    <Fact>
    Public Sub UstawieniaFormularzaWracajaZPliku()
        ' A fresh GUID in the name keeps this run's entry apart from any left in the settings
        ' store by earlier runs.
        Dim nazwa As String = "Test_" & Guid.NewGuid().ToString("N")
        Dim zapis As New FormDokumentyEdycja.Ustawienie_formularza
        zapis.pFormWindowState = FormWindowState.Maximized
        zapis.data_dokumentu = New Date(2026, 1, 31)
        zapis.idRodzajDokumentu = 3
        Stan.oUstawienia.Zapisz(nazwa, zapis)

        ' An empty default instance is passed, so the assertions below show that the saved values
        ' come back rather than the default.
        Dim odczyt = Stan.oUstawienia.Odczytaj(nazwa, New FormDokumentyEdycja.Ustawienie_formularza)

        Dim wynik = Assert.IsType(Of FormDokumentyEdycja.Ustawienie_formularza)(odczyt)
        Assert.Equal(FormWindowState.Maximized, wynik.pFormWindowState)
        Assert.Equal(New Date(2026, 1, 31), wynik.data_dokumentu)
        Assert.Equal(3, wynik.idRodzajDokumentu)
        ' A name never saved, read without a default, gives Nothing.
        Assert.Null(Stan.oUstawienia.Odczytaj("Brak_" & nazwa))
    End Sub
End Class
