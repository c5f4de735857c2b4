' Stand-in for the GUS company registry (REGON database, BIR search "DaneSzukajPodmioty").
' Answers GET /DaneSzukajPodmioty?Nip=<nip> on 127.0.0.1 from the data file kontrahenci.xml:
'   found     -> <root><dane>Regon, Nip, Nazwa, ..., Miejscowosc, KodPocztowy, Ulica,
'                NrNieruchomosci, NrLokalu</dane></root> (the record from the file)
'   not found -> <root><dane><ErrorCode>4</ErrorCode><ErrorMessagePl>...</ErrorMessagePl></dane></root>
' Usage: GusStandIn [port] [data file]   (defaults: 14380, kontrahenci.xml beside the program)
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 14380)
        Dim plik As String = If(args.Length > 1, args(1), Path.Combine(AppContext.BaseDirectory, "kontrahenci.xml"))

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("GUS stand-in on http://127.0.0.1:" & port & "/ data " & plik)

        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Odpowiedz(ctx, plik)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
                Try
                    ctx.Response.StatusCode = 500
                    ctx.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Sub

    Private Sub Odpowiedz(ctx As HttpListenerContext, plik As String)
        Dim wynik As XElement
        If ctx.Request.Url.AbsolutePath.TrimEnd("/"c).ToLowerInvariant() <> "/daneszukajpodmioty" Then
            ctx.Response.StatusCode = 404
            ctx.Response.Close()
            Return
        End If

        Dim nip As String = Cyfry(ctx.Request.QueryString("Nip"))
        ' The file is read on every request, so edits to it take effect at once.
        Dim dane As XElement = Nothing
        If nip <> "" Then
            dane = XDocument.Load(plik).Root.Elements("dane").FirstOrDefault(Function(d) Cyfry(CStr(d.Element("Nip"))) = nip)
        End If
        If dane IsNot Nothing Then
            wynik = New XElement("root", New XElement(dane))
        Else
            wynik = New XElement("root", New XElement("dane",
                        New XElement("ErrorCode", "4"),
                        New XElement("ErrorMessagePl", "Nie znaleziono podmiotu dla podanych kryteriów wyszukiwania."),
                        New XElement("Nip", nip)))
        End If
        Console.WriteLine("Nip=" & nip & If(dane IsNot Nothing, " found", " not found"))

        Dim bajty As Byte() = Encoding.UTF8.GetBytes(New XDocument(wynik).ToString())
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = bajty.Length
        ctx.Response.OutputStream.Write(bajty, 0, bajty.Length)
        ctx.Response.Close()
    End Sub

    Private Function Cyfry(tekst As String) As String
        If tekst Is Nothing Then Return ""
        Return New String(tekst.Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function
End Module
