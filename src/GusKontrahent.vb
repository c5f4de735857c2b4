''' <summary>
''' Dane podmiotu odczytane z rejestru GUS (REGON).
''' Nazwa = Nothing oznacza, że rejestr nie znalazł podmiotu.
''' </summary>
Public Class GusKontrahent
    Public Property Nazwa As String
    Public Property Miejscowosc As String
    Public Property Ulica As String
    Public Property NrNieruchomosci As String
    Public Property NrLokalu As String
    Public Property Nip As String
    Public Property KodPocztowy As String
End Class
