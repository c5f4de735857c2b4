' Stand-in for SQL Server: listens on 127.0.0.1 and speaks the part of TDS 7.4 that the managed
' System.Data.SqlClient uses, handing every statement on to PostgreSQL through Npgsql.
' Usage: SqlServerStandIn [port=14330] [postgres host=127.0.0.1] [postgres port=5432]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
    Public PgHost As String = "127.0.0.1"
    Public PgPort As Integer = 5432

    Sub Main(args As String())
        Dim port = 14330
        ' Without arguments the listener takes port 14330 on the loopback address only, while SQL
        ' Server's default instance listens on 1433 and can accept other hosts.
        If args.Length > 0 Then port = CInt(args(0))
        If args.Length > 1 Then PgHost = args(1)
        If args.Length > 2 Then PgPort = CInt(args(2))
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Log("listening on 127.0.0.1:" & port & ", PostgreSQL " & PgHost & ":" & PgPort)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New Session(client)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Public Sub Log(text As String)
        Console.WriteLine(Date.Now.ToString("HH:mm:ss.fff") & " " & text)
    End Sub
End Module

''' <summary>Reads a TDS request message (after the packet headers are taken off).</summary>
Public Class TdsReader
    Public Data As Byte()
    Public Pos As Integer
    Public Sub New(d As Byte(), Optional p As Integer = 0)
        Data = d : Pos = p
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Public Function U8() As Byte
        Pos += 1 : Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function U32() As UInteger
        Pos += 4 : Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function U64() As ULong
        Pos += 8 : Return BitConverter.ToUInt64(Data, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n) : Pos += n : Return b
    End Function
    Public Function UStr(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2) : Pos += chars * 2 : Return s
    End Function
    Public Function BVarChar() As String
        Return UStr(U8())
    End Function
    Public Function UsVarChar() As String
        Return UStr(U16())
    End Function
    ''' <summary>Partially length-prefixed bytes; Nothing for NULL.</summary>
    Public Function Plp() As Byte()
        Dim total = U64()
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = CInt(U32())
            If n = 0 Then Exit Do
            ms.Write(Data, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function
End Class

''' <summary>Builds the tokens of a TDS reply.</summary>
Public Class TdsWriter
    Public Ms As New MemoryStream
    Public Sub U8(v As Integer)
        Ms.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        Ms.Write(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub
    Public Sub U32(v As Long)
        Ms.Write(BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
    End Sub
    Public Sub U64(v As ULong)
        Ms.Write(BitConverter.GetBytes(v))
    End Sub
    Public Sub Raw(b As Byte())
        Ms.Write(b)
    End Sub
    Public Sub BVarChar(s As String)
        s = If(s, "") : If s.Length > 255 Then s = s.Substring(0, 255)
        U8(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(s As String)
        s = If(s, "") : If s.Length > 32000 Then s = s.Substring(0, 32000)
        U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    ''' <summary>A token with a 2-byte length: the body is written by the callback.</summary>
    Public Sub Token(tok As Integer, body As Action(Of TdsWriter))
        Dim b As New TdsWriter : body(b)
        U8(tok) : U16(CInt(b.Ms.Length)) : Raw(b.Ms.ToArray())
    End Sub
    Public Sub Done(tok As Integer, status As Integer, curCmd As Integer, count As Long)
        U8(tok) : U16(status) : U16(curCmd) : U64(CULng(Math.Max(0L, count)))
    End Sub
    Public Sub Message(tok As Integer, number As Integer, state As Integer, cls As Integer, text As String, Optional proc As String = "")
        Token(tok, Sub(b)
                       b.U32(number) : b.U8(state) : b.U8(cls) : b.UsVarChar(text)
                       ' Every message names the same fixed server and always points at the first
                       ' line of the batch, whereas SQL Server sends its own instance name and the
                       ' line that raised the message.
                       b.BVarChar("VELVEZO-SQL") : b.BVarChar(proc) : b.U32(1)
                   End Sub)
    End Sub
    Public Sub EnvString(type As Integer, newValue As String, oldValue As String)
        Token(&HE3, Sub(b)
                        b.U8(type) : b.BVarChar(newValue) : b.BVarChar(oldValue)
                    End Sub)
    End Sub
    Public Sub EnvBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        Token(&HE3, Sub(b)
                        b.U8(type)
                        b.U8(newValue.Length) : b.Raw(newValue)
                        b.U8(oldValue.Length) : b.Raw(oldValue)
                    End Sub)
    End Sub
End Class

''' <summary>Raised for a failure that is answered as an ERROR token.</summary>
Public Class TdsError
    Inherits Exception
    Public Number As Integer, Cls As Integer, State As Integer
    Public Sub New(number As Integer, cls As Integer, state As Integer, text As String)
        MyBase.New(text)
        Me.Number = number : Me.Cls = cls : Me.State = state
    End Sub
End Class
