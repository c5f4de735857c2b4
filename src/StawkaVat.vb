''' <summary>
''' One VAT rate of table stawki_vat, as BazaDanych.GetStawkiVat lists them.
''' </summary>
Public Class StawkaVat
    Public Property Id As Integer
    Public Property Opis As String
    Public Property Stawka As Decimal
End Class
