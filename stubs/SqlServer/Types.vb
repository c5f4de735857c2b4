' Stand-in for SQL Server (TDS) handing statements on to PostgreSQL: the TDS data types of result
' columns and of RPC parameters, and how PostgreSQL types map onto them.
Imports System.Globalization
Imports System.Numerics
Imports System.Text
Imports Npgsql
Imports NpgsqlTypes

''' <summary>
''' Describes PostgreSQL result columns and OUTPUT parameters as TDS column types, encodes their
''' values, and decodes incoming TDS RPC parameters into Npgsql parameters. A Col is built from a
''' PostgreSQL type name or from a Param. WriteTypeInfo then writes its TYPE_INFO once, and
''' WriteValue writes each value using the same Kind, Len, Prec and Scale. Param.Read consumes one
''' parameter from the reader in wire order, and ToNpgsql hands its value on, with DBNull in place
''' of Nothing.
''' </summary>
Public Enum ColKind
    Int
    Bit
    Dec
    Flt
    Money
    DateTime
    NVarChar
    VarBin
End Enum

''' <summary>A result column (or an OUTPUT parameter) in TDS terms.</summary>
Public Class Col
    Public Name As String
    Public Kind As ColKind
    Public Len As Integer          ' INTN byte length; NVARCHAR max length in bytes, -1 = max
    Public Prec As Integer = 38, Scale As Integer = 0
    Public Untyped As Boolean      ' numeric without typmod: scale is taken from the values
    Public IsVoid As Boolean       ' the lone column of a function RETURNS void

    ' Polish_CI_AS (LCID 0x0415, code page 1250)
    Public Shared ReadOnly Collation As Byte() = {&H15, &H4, &HD0, &H0, &H0}

    Public Shared Function FromPg(name As String, pgType As String) As Col
        Dim c As New Col With {.Name = If(name = "?column?", "", name), .Kind = ColKind.NVarChar, .Len = -1}
        Dim t = pgType.ToLowerInvariant()
        Dim facet = ""
        Dim p = t.IndexOf("("c)
        If p >= 0 AndAlso Not t.EndsWith("[]") Then facet = t.Substring(p + 1).TrimEnd(")"c) : t = t.Substring(0, p).Trim()
        Select Case t
            Case "void" : c.IsVoid = True
            Case "integer", "int4" : c.Kind = ColKind.Int : c.Len = 4
            Case "smallint", "int2" : c.Kind = ColKind.Int : c.Len = 2
            Case "bigint", "int8", "oid" : c.Kind = ColKind.Int : c.Len = 8
            Case "boolean", "bool" : c.Kind = ColKind.Bit : c.Len = 1
            ' real and float4 go out as 8-byte floats here, while SQL Server describes a real
            ' column as a 4-byte float.
            Case "double precision", "float8", "real", "float4" : c.Kind = ColKind.Flt : c.Len = 8
            Case "money" : c.Kind = ColKind.Money : c.Len = 8
            Case "numeric", "decimal"
                c.Kind = ColKind.Dec : c.Len = 17
                Dim ps = facet.Split(","c)
                If facet <> "" Then
                    c.Prec = Math.Min(38, CInt(ps(0))) : c.Scale = If(ps.Length > 1, CInt(ps(1)), 0)
                Else
                    c.Untyped = True
                End If
            ' date is sent as an 8-byte DATETIME at midnight here, while SQL Server gives date
            ' columns the DATE type.
            Case "timestamp without time zone", "timestamp with time zone", "date", "timestamp", "timestamptz"
                c.Kind = ColKind.DateTime : c.Len = 8
            Case "bytea" : c.Kind = ColKind.VarBin
            Case "character varying", "character", "varchar", "bpchar"
                Dim n As Integer
                If Integer.TryParse(facet, n) AndAlso n > 0 AndAlso n <= 4000 Then c.Len = n * 2
        End Select
        Return c
    End Function

    ''' <summary>The TDS type of an OUTPUT parameter, echoing the one the client declared.</summary>
    Public Shared Function FromParam(p As Param) As Col
        Dim c As New Col With {.Name = p.Name, .Kind = ColKind.NVarChar, .Len = -1}
        Select Case p.PgType
            Case NpgsqlDbType.Integer : c.Kind = ColKind.Int : c.Len = 4
            Case NpgsqlDbType.Smallint : c.Kind = ColKind.Int : c.Len = If(p.TdsLen = 1, 1, 2)
            Case NpgsqlDbType.Bigint : c.Kind = ColKind.Int : c.Len = 8
            Case NpgsqlDbType.Boolean : c.Kind = ColKind.Bit : c.Len = 1
            Case NpgsqlDbType.Numeric : c.Kind = ColKind.Dec : c.Len = 17 : c.Prec = p.Prec : c.Scale = p.Scale
            Case NpgsqlDbType.Double : c.Kind = ColKind.Flt : c.Len = 8
            Case NpgsqlDbType.Timestamp, NpgsqlDbType.Date, NpgsqlDbType.TimestampTz : c.Kind = ColKind.DateTime : c.Len = 8
            Case NpgsqlDbType.Bytea : c.Kind = ColKind.VarBin
        End Select
        Return c
    End Function

    Public Sub WriteTypeInfo(w As TdsWriter)
        Select Case Kind
            Case ColKind.Int : w.U8(&H26) : w.U8(Len)
            Case ColKind.Bit : w.U8(&H68) : w.U8(1)
            Case ColKind.Dec : w.U8(&H6A) : w.U8(17) : w.U8(Prec) : w.U8(Scale)
            Case ColKind.Flt : w.U8(&H6D) : w.U8(8)
            Case ColKind.Money : w.U8(&H6E) : w.U8(8)
            Case ColKind.DateTime : w.U8(&H6F) : w.U8(8)
            Case ColKind.NVarChar : w.U8(&HE7) : w.U16(If(Len < 0, &HFFFF, Len)) : w.Raw(Collation)
            ' Binary columns are always declared as varbinary(max) here, whereas SQL Server
            ' declares the column's own length.
            Case ColKind.VarBin : w.U8(&HA5) : w.U16(&HFFFF)
        End Select
    End Sub

    Public Sub WriteValue(w As TdsWriter, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case Kind
            Case ColKind.Int
                If isNull Then w.U8(0) : Return
                Dim b = BitConverter.GetBytes(Convert.ToInt64(v))
                w.U8(Len) : w.Ms.Write(b, 0, Len)
            Case ColKind.Bit
                If isNull Then w.U8(0) : Return
                w.U8(1) : w.U8(If(Convert.ToBoolean(v), 1, 0))
            Case ColKind.Dec
                If isNull Then w.U8(0) : Return
                Dim d = Math.Round(Convert.ToDecimal(v), Math.Min(Scale, 28), MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim mag = (New BigInteger(bits(2) And &HFFFFFFFFL) << 64) Or (New BigInteger(bits(1) And &HFFFFFFFFL) << 32) Or New BigInteger(bits(0) And &HFFFFFFFFL)
                Dim cur = (bits(3) >> 16) And &HFF
                If Scale > cur Then mag *= BigInteger.Pow(10, Scale - cur)
                Dim m(15) As Byte
                Dim mb = mag.ToByteArray()
                Array.Copy(mb, m, Math.Min(16, mb.Length))
                w.U8(17) : w.U8(If(bits(3) < 0 AndAlso Not mag.IsZero, 0, 1)) : w.Raw(m)
            Case ColKind.Flt
                If isNull Then w.U8(0) : Return
                w.U8(8) : w.Raw(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case ColKind.Money
                If isNull Then w.U8(0) : Return
                Dim m = CLng(Math.Round(Convert.ToDecimal(v) * 10000D))
                w.U8(8) : w.U32(m >> 32) : w.U32(m And &HFFFFFFFFL)
            Case ColKind.DateTime
                If isNull Then w.U8(0) : Return
                Dim d As Date
                If TypeOf v Is DateOnly Then d = CType(v, DateOnly).ToDateTime(TimeOnly.MinValue) Else d = CDate(v)
                Dim days = CInt((d.Date - New Date(1900, 1, 1)).TotalDays)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / 10000D * 0.3D))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.U8(8) : w.U32(days) : w.U32(ticks)
            Case ColKind.NVarChar
                If isNull Then
                    If Len < 0 Then w.U64(ULong.MaxValue) Else w.U16(&HFFFF)
                    Return
                End If
                Dim b = Encoding.Unicode.GetBytes(AsText(v))
                If Len < 0 Then WritePlp(w, b) Else w.U16(Math.Min(b.Length, Len)) : w.Ms.Write(b, 0, Math.Min(b.Length, Len))
            Case ColKind.VarBin
                If isNull Then w.U64(ULong.MaxValue) : Return
                WritePlp(w, If(TryCast(v, Byte()), Encoding.UTF8.GetBytes(AsText(v))))
        End Select
    End Sub

    Private Shared Sub WritePlp(w As TdsWriter, b As Byte())
        w.U64(CULng(b.Length))
        If b.Length > 0 Then w.U32(b.Length) : w.Raw(b)
        w.U32(0)
    End Sub

    Public Shared Function AsText(v As Object) As String
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        If TypeOf v Is Array AndAlso Not TypeOf v Is Byte() Then
            Dim parts As New List(Of String)
            For Each e In CType(v, Array) : parts.Add(AsText(e)) : Next
            Return "{" & String.Join(",", parts) & "}"
        End If
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function
End Class

''' <summary>A parameter of an RPC call (sp_executesql variable or procedure argument).</summary>
Public Class Param
    Public Name As String            ' with '@'
    Public IsOutput As Boolean
    Public PgType As NpgsqlDbType
    Public TdsLen As Integer, Prec As Integer = 38, Scale As Integer
    Public Value As Object = DBNull.Value

    Public Function ToNpgsql() As NpgsqlParameter
        Dim v = Value
        If v Is Nothing Then v = DBNull.Value
        Return New NpgsqlParameter With {.NpgsqlDbType = PgType, .Value = v}
    End Function

    ''' <summary>Reads one RPC parameter: name, status, TYPE_INFO and value.</summary>
    Public Shared Function Read(r As TdsReader) As Param
        Dim p As New Param
        p.Name = r.BVarChar()
        p.IsOutput = (r.U8() And 1) <> 0
        Dim t = r.U8()
        Select Case t
            Case &H30, &H34, &H38, &H7F, &H26             ' INT1/2/4/8, INTN
                Dim n = If(t = &H26, CInt(r.U8()), If(t = &H30, 1, If(t = &H34, 2, If(t = &H38, 4, 8))))
                Dim vl = If(t = &H26, CInt(r.U8()), n)
                p.TdsLen = n
                p.PgType = If(n <= 2, NpgsqlDbType.Smallint, If(n = 4, NpgsqlDbType.Integer, NpgsqlDbType.Bigint))
                If vl > 0 Then
                    Dim b = r.Bytes(vl)
                    Select Case vl
                        Case 1 : p.Value = CShort(b(0))
                        Case 2 : p.Value = BitConverter.ToInt16(b, 0)
                        Case 4 : p.Value = BitConverter.ToInt32(b, 0)
                        Case Else : p.Value = BitConverter.ToInt64(b, 0)
                    End Select
                End If
            Case &H32, &H68                              ' BIT, BITN
                p.PgType = NpgsqlDbType.Boolean
                Dim vl = 1
                If t = &H68 Then r.U8() : vl = r.U8()
                If vl > 0 Then p.Value = r.U8() <> 0
            Case &H6A, &H6C, &H37, &H3F                  ' DECIMALN, NUMERICN
                p.PgType = NpgsqlDbType.Numeric
                r.U8() : p.Prec = r.U8() : p.Scale = r.U8()
                Dim vl = r.U8()
                If vl > 0 Then
                    Dim sign = r.U8()
                    Dim mb = r.Bytes(vl - 1)
                    Dim m(15) As Byte : Array.Copy(mb, m, mb.Length)
                    p.Value = New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sign = 0, CByte(Math.Min(p.Scale, 28)))
                End If
            Case &H3E, &H3B, &H6D                        ' FLT8, REAL, FLTN
                p.PgType = NpgsqlDbType.Double
                Dim vl = If(t = &H3E, 8, If(t = &H3B, 4, -1))
                If vl < 0 Then r.U8() : vl = r.U8()
                If vl = 4 Then p.Value = CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
                If vl = 8 Then p.Value = BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H3C, &H7A, &H6E                        ' MONEY, SMALLMONEY, MONEYN
                p.PgType = NpgsqlDbType.Numeric : p.Scale = 4 : p.Prec = 19
                Dim vl = If(t = &H3C, 8, If(t = &H7A, 4, -1))
                If vl < 0 Then r.U8() : vl = r.U8()
                If vl = 4 Then p.Value = CDec(r.I32()) / 10000D
                If vl = 8 Then
                    Dim hi = CLng(r.I32()), lo = CLng(r.U32())
                    p.Value = CDec((hi << 32) Or lo) / 10000D
                End If
            Case &H3D, &H3A, &H6F                        ' DATETIME, SMALLDATETIME, DATETIMEN
                p.PgType = NpgsqlDbType.Timestamp
                Dim vl = If(t = &H3D, 8, If(t = &H3A, 4, -1))
                If vl < 0 Then r.U8() : vl = r.U8()
                If vl = 8 Then
                    Dim days = r.I32(), ticks = CLng(r.U32())
                    p.Value = New Date(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(ticks * 10000D / 0.3D)))
                ElseIf vl = 4 Then
                    Dim days = r.U16(), mins = r.U16()
                    p.Value = New Date(1900, 1, 1).AddDays(days).AddMinutes(mins)
                End If
            Case &H28                                    ' DATE
                p.PgType = NpgsqlDbType.Date
                If r.U8() = 3 Then p.Value = New Date(1, 1, 1).AddDays(Days3(r))
            Case &H29, &H2A, &H2B                        ' TIME, DATETIME2, DATETIMEOFFSET
                Dim sc = r.U8()
                Dim vl = r.U8()
                p.PgType = If(t = &H29, NpgsqlDbType.Time, If(t = &H2A, NpgsqlDbType.Timestamp, NpgsqlDbType.TimestampTz))
                If vl > 0 Then
                    Dim tb = r.Bytes(If(sc <= 2, 3, If(sc <= 4, 4, 5)))
                    Dim tb8(7) As Byte : Array.Copy(tb, tb8, tb.Length)
                    Dim tt = BitConverter.ToInt64(tb8, 0) * CLng(Math.Pow(10, 7 - sc))
                    If t = &H29 Then
                        p.Value = New TimeSpan(tt)
                    Else
                        Dim d = New Date(1, 1, 1).AddDays(Days3(r)).AddTicks(tt)
                        If t = &H2B Then
                            Dim off = CShort(r.U16())
                            p.Value = New DateTimeOffset(d, TimeSpan.Zero).ToOffset(TimeSpan.FromMinutes(off))
                        Else
                            p.Value = d
                        End If
                    End If
                End If
            Case &H24                                    ' GUID
                p.PgType = NpgsqlDbType.Uuid
                r.U8()
                If r.U8() = 16 Then p.Value = New Guid(r.Bytes(16))
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD     ' (N)VARCHAR, (N)CHAR, VARBINARY, BINARY
                Dim maxLen = r.U16()
                Dim isBin = (t = &HA5 OrElse t = &HAD)
                Dim coll As Byte() = Nothing
                If Not isBin Then coll = r.Bytes(5)
                Dim b As Byte()
                If maxLen = &HFFFF Then
                    b = r.Plp()
                Else
                    Dim vl = r.U16()
                    b = If(vl = &HFFFF, Nothing, r.Bytes(vl))
                End If
                p.TdsLen = maxLen
                If isBin Then
                    p.PgType = NpgsqlDbType.Bytea
                    If b IsNot Nothing Then p.Value = b
                Else
                    ' char(n) values compare without trailing blanks (bpchar), as in SQL Server
                    p.PgType = If(t = &HAF OrElse t = &HEF, NpgsqlDbType.Char, NpgsqlDbType.Text)
                    If b IsNot Nothing Then p.Value = Decode(b, t = &HE7 OrElse t = &HEF, coll)
                End If
            Case &H23, &H63, &H22                        ' TEXT, NTEXT, IMAGE
                r.U32()
                Dim coll As Byte() = Nothing
                If t <> &H22 Then coll = r.Bytes(5)
                Dim vl = r.I32()
                Dim b = If(vl = -1, Nothing, r.Bytes(vl))
                p.PgType = If(t = &H22, NpgsqlDbType.Bytea, NpgsqlDbType.Text)
                If b IsNot Nothing Then p.Value = If(t = &H22, CObj(b), Decode(b, t = &H63, coll))
            Case &HF1                                    ' XML
                p.PgType = NpgsqlDbType.Xml
                ' The schema collection names of typed XML are read and dropped, so the value is
                ' not checked against the schema as SQL Server does.
                If r.U8() <> 0 Then r.BVarChar() : r.BVarChar() : r.UsVarChar()
                Dim b = r.Plp()
                If b IsNot Nothing Then p.Value = Encoding.Unicode.GetString(b).TrimStart(ChrW(&HFEFF))
            Case Else
                ' sql_variant, table-valued parameters and any other type not listed above are
                ' refused here, though SQL Server accepts them.
                Throw New TdsError(8009, 16, 1, "The incoming TDS RPC parameter type 0x" & Hex(t) & " is not supported.")
        End Select
        Return p
    End Function

    Private Shared Function Days3(r As TdsReader) As Integer
        Dim b = r.Bytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    ''' <summary>Text of a (var)char value in the code page of its collation, or UCS-2.</summary>
    Public Shared Function Decode(b As Byte(), unicode As Boolean, coll As Byte()) As String
        If unicode Then Return Encoding.Unicode.GetString(b)
        Dim cp = 1252
        If coll IsNot Nothing Then
            Dim lcid = coll(0) Or (CInt(coll(1)) << 8) Or ((CInt(coll(2)) And &HF) << 16)
            If coll(4) = 0 Then
                Try
                    cp = CultureInfo.GetCultureInfo(lcid).TextInfo.ANSICodePage
                Catch
                End Try
                If lcid = &H415 OrElse lcid = &H405 OrElse lcid = &H41B OrElse lcid = &H40E Then cp = 1250
            ElseIf coll(4) = 51 OrElse coll(4) = 52 OrElse coll(4) = 53 OrElse coll(4) = 54 Then
                cp = 1252
            End If
        End If
        If cp <= 1 Then cp = 1252
        Return Encoding.GetEncoding(cp).GetString(b)
    End Function
End Class
