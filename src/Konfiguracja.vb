Imports System.IO

''' <summary>
''' One connection profile of the file Konfiguracja.xml beside the program, read with ConfigXML:
''' &lt;configuration&gt; holds one &lt;baza&gt; element a profile, its fields as attributes.
''' </summary>
Public Class Konfiguracja
    Public Const NazwaPliku As String = "Konfiguracja.xml"

    Public Nazwa As String = ""
    Public DataSource As String = ""
    Public InitialCatalog As String = ""
    Public IntegratedSecurity As String = ""
    Public PersistSecurityInfo As String = ""
    Public PacketSize As String = ""
    Public ConnectTimeOut As String = ""
    Public AttachDbFilename As String = ""
    Public UserInstance As String = ""

    ''' <summary>
    ''' The profiles in file order, from index 1; a missing or unreadable file gives an empty
    ''' collection.
    ''' </summary>
    Public Function LadujKolekcjeKonfiguracjiZPlikuXML() As Collection
        Dim kolekcja As New Collection
        Try
            Dim plik As New ConfigXML(Path.Combine(My.Application.Info.DirectoryPath, NazwaPliku))
            For Each sekcja As ConfigXML In plik.GetSections("baza")
                Dim konf As New Konfiguracja
                konf.Nazwa = sekcja.GetAttributeValue("nazwa")
                konf.DataSource = sekcja.GetAttributeValue("DataSource")
                konf.InitialCatalog = sekcja.GetAttributeValue("InitialCatalog")
                konf.IntegratedSecurity = sekcja.GetAttributeValue("IntegratedSecurity")
                konf.PersistSecurityInfo = sekcja.GetAttributeValue("PersistSecurityInfo")
                konf.PacketSize = sekcja.GetAttributeValue("PacketSize")
                konf.ConnectTimeOut = sekcja.GetAttributeValue("ConnectTimeOut")
                konf.AttachDbFilename = sekcja.GetAttributeValue("AttachDbFilename")
                konf.UserInstance = sekcja.GetAttributeValue("UserInstance")
                kolekcja.Add(konf)
            Next
        Catch ex As Exception
            kolekcja.Clear()
        End Try
        Return kolekcja
    End Function

    ''' <summary>
    ''' The names shown in FormBazy, in the order of the collection.
    ''' </summary>
    Public Function PodajListeBazDanych(ByVal kolekcja As Collection) As List(Of String)
        Dim lista As New List(Of String)
        For Each konf As Konfiguracja In kolekcja
            lista.Add(IIf(konf.Nazwa <> "", konf.Nazwa, konf.DataSource + " - " + konf.InitialCatalog))
        Next
        Return lista
    End Function
End Class
