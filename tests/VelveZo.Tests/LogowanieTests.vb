''' <summary>
''' Sign-in and start-up through the main window, against the stand-in and the test database.
''' </summary>
Public Class LogowanieTests

    Public Sub New()
        Srodowisko.Uruchom()
    End Sub

    Friend Shared Function Zaloguj(ByVal uzytkownik As String, ByVal haslo As String) As DialogResult
        Dim wynik As DialogResult
        NaFormularzu(New FormLogin(),
            Sub(f)
                f.MyMaskedTextBoxUzytkownik.Text = uzytkownik
                f.MyMaskedTextBoxHaslo.Text = haslo
                f.ButtonOK.PerformClick()
                wynik = f.DialogResult
            End Sub)
        Return wynik
    End Function

    <Fact>
    Public Sub LogowanieOdrzucaZleHasloIPrzyjmujeDobre()
        Try
            Assert.NotEqual(DialogResult.OK, Zaloguj("admin", "zle"))
            Assert.Equal("Nieprawidłowa nazwa użytkownika lub hasło !", TekstInfo())
            Stan.oMdiForm.WyswietlKomunikat()
            Assert.NotEqual(DialogResult.OK, Zaloguj("", ""))
            Assert.Equal("Nieprawidłowa nazwa użytkownika lub hasło !", TekstInfo())

            Assert.Equal(DialogResult.OK, Zaloguj("admin", "admin"))
        Finally
            ZalogujAdmina()
        End Try
    End Sub

    ''' <summary>
    ''' The whole start: profile file, header, sign-in, version check, choice of year and month;
    ''' and without the profile file the program's message.
    ''' </summary>
    <Fact>
    Public Sub StartProgramuDochodziDoWyboruOkresu()
        Dim id = RokBilansowy(2036)
        ZProgramem(id,
            Sub(okno, komunikaty)
                Assert.Empty(komunikaty)
                Assert.Equal("Serwer: 127.0.0.1,14330", okno.Naglowek.Napis1.Text)
                Assert.Equal("Baza: " & BazaTestowa.ToUpper(), okno.Naglowek.Napis2.Text)
                Assert.Equal(id, Stan.id_okres_bilansowy)
                Assert.Equal("Rok bilansowy: 2036", okno.Naglowek.Napis3.Text)
                Assert.True(okno.MenuStrip.Enabled)

                System.IO.File.Delete(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Konfiguracja.xml"))
                Dim bez As New FormVelveZo
                ' The window closes itself in its Load; under Mono Show then meets the disposed window.
                komunikaty = Obsluz(Sub()
                                        Try
                                            bez.Show()
                                        Catch ex As ObjectDisposedException
                                        End Try
                                    End Sub)
                Assert.Equal("Wystapił problem z odczytem pliku konfiguracyjnego !", komunikaty.First())
                Assert.False(bez.Visible)
            End Sub)
    End Sub
End Class
