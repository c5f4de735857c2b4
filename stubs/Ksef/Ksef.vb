' Stand-in for the "ksef.ksef" COM client of the KSeF e-invoice server (the national e-invoice
' system). The program makes it with CreateObject("ksef.ksef") and calls only the members below.
' Instead of asking the KSeF server it serves invoices from a local folder: every file
' <numer KSeF>.xml there is one received invoice in the KSeF FA XML format. The folder is the
' "KSeF Baza" value given to oleInit (a full path, or a folder name beside the program), or the
' folder "KSeF" beside the program when that value is empty. Invoices taken into a journal are
' marked in the subfolder "odebrane" and are not offered again.
' The file is compiled into the program itself (CreateObject finds the class by its ProgId).
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("ksef.ksef")>
Public Class Ksef

    Private sKatalog As String = ""
    Private oBiezacaFaktura As New Faktura

    ''' <summary>
    ''' The invoice read by odbierzWczytaj; the program reads OFAKTURA.oXmlFaktura.GetXml.
    ''' </summary>
    Public ReadOnly Property OFAKTURA As Faktura
        Get
            Return oBiezacaFaktura
        End Get
    End Property

    ''' <summary>
    ''' Opens the session on the invoice folder named by baza.
    ''' </summary>
    Public Sub oleInit(ByVal baza As String)
        Dim katalog_programu As String = AppDomain.CurrentDomain.BaseDirectory
        If baza Is Nothing OrElse baza.Trim = "" Then
            sKatalog = Path.Combine(katalog_programu, "KSeF")
        ElseIf Path.IsPathRooted(baza.Trim) Then
            sKatalog = baza.Trim
        Else
            sKatalog = Path.Combine(katalog_programu, baza.Trim)
        End If
        oBiezacaFaktura = New Faktura
    End Sub

    ''' <summary>
    ''' Numbers of the received invoices whose seller has the given NIP, received within the last
    ''' dni days (0 = any time) and not marked yet. One invoice gives its number as a String, more
    ''' give an array of numbers, none gives Nothing.
    ''' </summary>
    Public Function odbierzLista(ByVal nip As String, ByVal dni As Integer, ByVal opcje As Object) As Object
        Dim lista As New List(Of String)
        Dim szukany_nip As String = TylkoCyfry(nip)
        If szukany_nip = "" OrElse Not Directory.Exists(sKatalog) Then Return Nothing

        For Each plik As String In Directory.GetFiles(sKatalog, "*.xml")
            Dim numer As String = Path.GetFileNameWithoutExtension(plik)
            If File.Exists(PlikOznaczenia(numer)) Then Continue For
            If dni > 0 AndAlso File.GetLastWriteTime(plik) < Now.AddDays(-dni) Then Continue For
            Try
                Dim doc As XDocument = XDocument.Load(plik)
                Dim sprzedawca = doc.Root.Descendants().Where(Function(x) x.Name.LocalName = "Podmiot1").FirstOrDefault()
                If sprzedawca Is Nothing Then Continue For
                Dim nip_sprzedawcy = sprzedawca.Descendants().Where(Function(x) x.Name.LocalName = "NIP").FirstOrDefault()
                If nip_sprzedawcy IsNot Nothing AndAlso TylkoCyfry(nip_sprzedawcy.Value) = szukany_nip Then
                    lista.Add(numer)
                End If
            Catch ex As System.Xml.XmlException
                ' A file that is not XML is not an invoice.
            End Try
        Next

        lista.Sort()
        If lista.Count = 0 Then Return Nothing
        If lista.Count = 1 Then Return lista(0)
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Reads invoice numer into OFAKTURA. Returns "1" when it was read, "0" otherwise.
    ''' </summary>
    Public Function odbierzWczytaj(ByVal numer As String) As String
        Dim plik As String = PlikFaktury(numer)
        If plik Is Nothing OrElse Not File.Exists(plik) Then Return "0"
        oBiezacaFaktura = New Faktura
        oBiezacaFaktura.oXmlFaktura.Ustaw(File.ReadAllText(plik))
        Return "1"
    End Function

    ''' <summary>
    ''' Marks invoice numer as taken into the journal dziennik.
    ''' </summary>
    Public Sub odbierzOznaczMiejsce(ByVal numer As String, ByVal dziennik As String)
        If PlikFaktury(numer) Is Nothing Then Exit Sub
        Directory.CreateDirectory(Path.Combine(sKatalog, "odebrane"))
        File.WriteAllText(PlikOznaczenia(numer), dziennik & vbCrLf & Now.ToString("yyyy-MM-dd HH:mm:ss") & vbCrLf)
    End Sub

    ''' <summary>
    ''' Ends the session.
    ''' </summary>
    Public Sub byebye()
        oBiezacaFaktura = New Faktura
        sKatalog = ""
    End Sub

    Private Function PlikFaktury(ByVal numer As String) As String
        If numer Is Nothing OrElse numer.Trim = "" OrElse numer.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then Return Nothing
        Return Path.Combine(sKatalog, numer.Trim & ".xml")
    End Function

    Private Function PlikOznaczenia(ByVal numer As String) As String
        Return Path.Combine(Path.Combine(sKatalog, "odebrane"), numer.Trim & ".txt")
    End Function

    Private Shared Function TylkoCyfry(ByVal tekst As String) As String
        If tekst Is Nothing Then Return ""
        Return New String(tekst.Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function

    Public Class Faktura
        Private oXml As New XmlFaktura

        Public ReadOnly Property oXmlFaktura As XmlFaktura
            Get
                Return oXml
            End Get
        End Property
    End Class

    Public Class XmlFaktura
        Private sXml As String = ""

        Friend Sub Ustaw(ByVal xml As String)
            sXml = xml
        End Sub

        Public Function GetXml() As String
            Return sXml
        End Function
    End Class

End Class
