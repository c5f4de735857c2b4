Imports System.Net

''' <summary>
''' Pobiera dane podmiotu po numerze NIP z usługi rejestru GUS, której adres podaje ustawienie
''' My.Settings.GusAdres. Zapytanie: GET {adres}DaneSzukajPodmioty?Nip={nip}; odpowiedź:
''' &lt;root&gt;&lt;dane&gt;Nazwa, Miejscowosc, Ulica, NrNieruchomosci, NrLokalu, Nip,
''' KodPocztowy&lt;/dane&gt;&lt;/root&gt; albo &lt;dane&gt; z ErrorCode, gdy podmiotu nie ma.
''' </summary>
Public Class GusDownloader

    ''' <summary>
    ''' Pyta rejestr w tle i wywołuje callback z innego wątku (wywołujący przenosi wynik do
    ''' swojego wątku przez BeginInvoke). Brak podmiotu lub błąd połączenia daje kontrahenta
    ''' z Nazwa = Nothing.
    ''' </summary>
    Public Sub GetKontrahent(ByVal nip As String, ByVal callback As Action(Of GusKontrahent))
        Task.Run(Sub()
                     Dim kontrahent As New GusKontrahent
                     Try
                         Dim adres As String = My.Settings.GusAdres
                         If Not adres.EndsWith("/") Then adres &= "/"
                         Using klient As New WebClient()
                             klient.Encoding = System.Text.Encoding.UTF8
                             Dim odpowiedz As String = klient.DownloadString(adres & "DaneSzukajPodmioty?Nip=" & Uri.EscapeDataString(nip))
                             Dim dane As XElement = XDocument.Parse(odpowiedz).Root.Element("dane")
                             If dane IsNot Nothing AndAlso dane.Element("ErrorCode") Is Nothing AndAlso dane.Element("Nazwa") IsNot Nothing Then
                                 kontrahent.Nazwa = dane.Element("Nazwa").Value.Trim
                                 kontrahent.Miejscowosc = Pole(dane, "Miejscowosc")
                                 kontrahent.Ulica = Pole(dane, "Ulica")
                                 kontrahent.NrNieruchomosci = Pole(dane, "NrNieruchomosci")
                                 kontrahent.NrLokalu = Pole(dane, "NrLokalu")
                                 kontrahent.Nip = Pole(dane, "Nip")
                                 kontrahent.KodPocztowy = Pole(dane, "KodPocztowy")
                             End If
                         End Using
                     Catch ex As Exception
                         kontrahent = New GusKontrahent
                     End Try
                     callback(kontrahent)
                 End Sub)
    End Sub

    Private Shared Function Pole(ByVal dane As XElement, ByVal nazwa As String) As String
        Dim element As XElement = dane.Element(nazwa)
        If element Is Nothing Then Return ""
        Return element.Value.Trim
    End Function
End Class
