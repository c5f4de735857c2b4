' Stand-in for SQL Server (TDS) handing statements on to PostgreSQL: the small textual translation
' of T-SQL into PostgreSQL ([x] -> "x", N'..' -> '..', CONVERT -> CAST, SCOPE_IDENTITY(), @names ->
' $n positional parameters, EXEC proc -> SELECT * FROM dbo.proc(...)). Everything else passes as it is.
Imports System.Text

''' <summary>
''' Turns T-SQL text into tokens, splits a batch at top-level semicolons, and rewrites each
''' statement as PostgreSQL text. Variables become numbered $n parameters, found through the session
''' context. EXEC becomes a SELECT from a function whose argument modes come from
''' ISqlContext.ProcArgs.
''' </summary>
Public Enum TokKind
    Space
    Comment
    Str
    QIdent
    Word
    Num
    Var
    Punct
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

''' <summary>One argument of a procedure call.</summary>
Public Class CallArg
    Public PgName As String       ' argument name in PostgreSQL (lowercase, no '@'), or Nothing if positional
    Public ValueSql As String     ' translated value
    Public OutVar As String       ' the variable (with '@') an OUTPUT argument goes back into
End Class

''' <summary>A statement ready for PostgreSQL.</summary>
Public Class Stmt
    Public Sql As String
    Public Params As New List(Of Param)
    Public InsertTable As String                              ' INSERT target (for the identity value)
    Public Outs As New List(Of KeyValuePair(Of String, String)) ' OUTPUT variable -> result column
    Public IsCall As Boolean
End Class

''' <summary>What the translation needs from the session: variables, identity, procedure signatures.</summary>
Public Interface ISqlContext
    Function FindVar(name As String) As Param
    Function IdentitySql() As String
    Function ProcArgs(schema As String, name As String) As String()   ' "mode:name" per argument, Nothing if unknown
End Interface

Public Module SqlText
    Public Function Tokenize(s As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < s.Length
            Dim c = s(i)
            Dim st = i
            Dim k As TokKind
            Dim txt As String = Nothing
            If Char.IsWhiteSpace(c) Then
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i)) : i += 1 : End While
                k = TokKind.Space
            ElseIf c = "-"c AndAlso At(s, i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> vbLf : i += 1 : End While
                k = TokKind.Comment
            ElseIf c = "/"c AndAlso At(s, i + 1) = "*"c Then
                Dim e = s.IndexOf("*/", i + 2)
                i = If(e < 0, s.Length, e + 2)
                k = TokKind.Comment
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso At(s, i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : st = i
                i += 1
                While i < s.Length
                    If s(i) = "'"c Then
                        If At(s, i + 1) = "'"c Then i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    i += 1
                End While
                k = TokKind.Str
            ElseIf c = """"c Then
                ' A doubled quote inside a double-quoted identifier ends the token here, unlike
                ' SQL Server, which reads it as one quote character.
                Dim e = s.IndexOf(""""c, i + 1)
                i = If(e < 0, s.Length, e + 1)
                k = TokKind.QIdent
            ElseIf c = "["c Then
                Dim sb As New StringBuilder
                i += 1
                While i < s.Length
                    If s(i) = "]"c Then
                        If At(s, i + 1) = "]"c Then sb.Append("]"c) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(s(i)) : i += 1
                End While
                k = TokKind.QIdent
                txt = """" & sb.ToString().ToLowerInvariant().Replace("""", """""") & """"
            ElseIf c = "@"c Then
                i += 1
                If At(s, i) = "@"c Then i += 1
                While i < s.Length AndAlso IsWordChar(s(i)) : i += 1 : End While
                k = TokKind.Var
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(At(s, i + 1))) Then
                While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                If i < s.Length AndAlso (s(i) = "e"c OrElse s(i) = "E"c) AndAlso (Char.IsDigit(At(s, i + 1)) OrElse ((At(s, i + 1) = "-"c OrElse At(s, i + 1) = "+"c) AndAlso Char.IsDigit(At(s, i + 2)))) Then
                    i += 2
                    While i < s.Length AndAlso Char.IsDigit(s(i)) : i += 1 : End While
                End If
                k = TokKind.Num
            ElseIf IsWordChar(c) Then
                While i < s.Length AndAlso IsWordChar(s(i)) : i += 1 : End While
                k = TokKind.Word
            Else
                i += 1
                k = TokKind.Punct
            End If
            r.Add(New Tok With {.Kind = k, .Text = If(txt, s.Substring(st, i - st))})
        End While
        Return r
    End Function

    Private Function At(s As String, i As Integer) As Char
        Return If(i < s.Length, s(i), ChrW(0))
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ''' <summary>Splits a batch at the semicolons outside brackets, strings and comments.</summary>
    Public Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For Each t In toks
            If t.Kind = TokKind.Punct Then
                If t.Text = "(" Then depth += 1
                If t.Text = ")" Then depth -= 1
                If t.Text = ";" AndAlso depth <= 0 Then
                    If Significant(cur) Then r.Add(cur)
                    cur = New List(Of Tok) : depth = 0
                    Continue For
                End If
            End If
            cur.Add(t)
        Next
        If Significant(cur) Then r.Add(cur)
        Return r
    End Function

    Private Function Significant(toks As List(Of Tok)) As Boolean
        Return toks.Any(Function(t) t.Kind <> TokKind.Space AndAlso t.Kind <> TokKind.Comment)
    End Function

    Private Function NextSig(toks As List(Of Tok), i As Integer, b As Integer) As Integer
        While i < b AndAlso (toks(i).Kind = TokKind.Space OrElse toks(i).Kind = TokKind.Comment) : i += 1 : End While
        Return i
    End Function

    Private Function IsP(toks As List(Of Tok), i As Integer, b As Integer, text As String) As Boolean
        Return i < b AndAlso toks(i).Kind = TokKind.Punct AndAlso toks(i).Text = text
    End Function

    Private Function IsW(toks As List(Of Tok), i As Integer, b As Integer, ParamArray words As String()) As Boolean
        Return i < b AndAlso toks(i).Kind = TokKind.Word AndAlso words.Contains(toks(i).Text.ToUpperInvariant())
    End Function

    Private Function MatchParen(toks As List(Of Tok), open As Integer, b As Integer) As Integer
        Dim d = 0
        For i = open To b - 1
            If toks(i).Kind = TokKind.Punct Then
                If toks(i).Text = "(" Then d += 1
                If toks(i).Text = ")" Then d -= 1 : If d = 0 Then Return i
            End If
        Next
        Throw New TdsError(102, 15, 1, "Incorrect syntax: missing ')'.")
    End Function

    ''' <summary>Ranges [a, b) between the top-level commas of toks[a, b).</summary>
    Private Function SplitCommas(toks As List(Of Tok), a As Integer, b As Integer) As List(Of Integer())
        Dim r As New List(Of Integer())
        Dim d = 0, st = a
        For i = a To b - 1
            If toks(i).Kind = TokKind.Punct Then
                If toks(i).Text = "(" Then d += 1
                If toks(i).Text = ")" Then d -= 1
                If toks(i).Text = "," AndAlso d = 0 Then r.Add({st, i}) : st = i + 1
            End If
        Next
        r.Add({st, b})
        Return r
    End Function

    Private Function RawText(toks As List(Of Tok), a As Integer, b As Integer) As String
        Dim sb As New StringBuilder
        For i = a To b - 1 : sb.Append(toks(i).Text) : Next
        Return sb.ToString().Trim()
    End Function

    ''' <summary>A T-SQL type name as PostgreSQL spells it.</summary>
    Public Function PgTypeName(t As String) As String
        Dim s = Text.RegularExpressions.Regex.Replace(t.Trim().ToLowerInvariant(), "\s+", " ").Replace("""", "")
        s = Text.RegularExpressions.Regex.Replace(s, "^n?(varchar|char|varbinary) ?\( ?max ?\)$", "text")
        If s = "text" Then Return s
        Dim name = s, facet = ""
        Dim p = s.IndexOf("("c)
        If p >= 0 Then name = s.Substring(0, p).Trim() : facet = s.Substring(p)
        Select Case name
            Case "nvarchar" : name = "varchar"
            Case "nchar" : name = "char"
            Case "ntext", "sysname" : name = "text" : facet = ""
            Case "datetime", "datetime2", "smalldatetime" : name = "timestamp" : facet = ""
            Case "bit" : name = "boolean"
            Case "tinyint" : name = "smallint"
            Case "money", "smallmoney" : name = "numeric" : facet = "(19,4)"
            ' Any float facet is dropped, so float(24) becomes double precision here, while SQL
            ' Server stores float(1) through float(24) as a 4-byte real.
            Case "float" : name = "double precision" : facet = ""
            Case "real" : name = "real"
            Case "uniqueidentifier" : name = "uuid"
            ' binary(n) loses its length here, so values are not padded to n bytes as SQL Server
            ' pads them.
            Case "varbinary", "binary", "image" : name = "bytea" : facet = ""
        End Select
        Return name & facet
    End Function

    ''' <summary>Translates one T-SQL statement.</summary>
    Public Function Translate(toks As List(Of Tok), ctx As ISqlContext) As Stmt
        Dim st As New Stmt
        Dim b = toks.Count
        Dim i = NextSig(toks, 0, b)
        If IsW(toks, i, b, "EXEC", "EXECUTE") Then Return TranslateExec(toks, NextSig(toks, i + 1, b), b, ctx, st)
        If IsW(toks, i, b, "INSERT") Then
            Dim j = NextSig(toks, i + 1, b)
            If IsW(toks, j, b, "INTO") Then j = NextSig(toks, j + 1, b)
            Dim e = j
            While e < b AndAlso (toks(e).Kind = TokKind.Word OrElse toks(e).Kind = TokKind.QIdent OrElse IsP(toks, e, b, ".")) : e += 1 : End While
            st.InsertTable = RawText(toks, j, e)
        End If
        st.Sql = Tr(toks, 0, b, ctx, st).Trim()
        Return st
    End Function

    Private Function Tr(toks As List(Of Tok), a As Integer, b As Integer, ctx As ISqlContext, st As Stmt) As String
        Dim sb As New StringBuilder
        Dim i = a
        While i < b
            Dim t = toks(i)
            If t.Kind = TokKind.Word Then
                Dim u = t.Text.ToUpperInvariant()
                Dim j = NextSig(toks, i + 1, b)
                If u = "CONVERT" AndAlso IsP(toks, j, b, "(") Then
                    Dim close = MatchParen(toks, j, b)
                    Dim parts = SplitCommas(toks, j + 1, close)
                    ' A third CONVERT argument, the style, is dropped, so the date and number
                    ' formats SQL Server picks by style do not apply here.
                    If parts.Count >= 2 Then
                        sb.Append("CAST(").Append(Tr(toks, parts(1)(0), parts(1)(1), ctx, st).Trim())
                        sb.Append(" AS ").Append(PgTypeName(RawText(toks, parts(0)(0), parts(0)(1)))).Append(")")
                        i = close + 1 : Continue While
                    End If
                ElseIf u = "SCOPE_IDENTITY" AndAlso IsP(toks, j, b, "(") Then
                    Dim k = NextSig(toks, j + 1, b)
                    If IsP(toks, k, b, ")") Then sb.Append(ctx.IdentitySql()) : i = k + 1 : Continue While
                End If
                sb.Append(Ident(t.Text))
            ElseIf t.Kind = TokKind.Var Then
                If t.Text.StartsWith("@@") Then
                    ' @@IDENTITY gives the same value as SCOPE_IDENTITY() here, while in SQL
                    ' Server it also sees identity values made by triggers in other scopes; other
                    ' @@ names pass unchanged.
                    If t.Text.ToUpperInvariant() = "@@IDENTITY" Then sb.Append(ctx.IdentitySql()) Else sb.Append(t.Text)
                Else
                    sb.Append(VarRef(t.Text, ctx, st))
                End If
            Else
                sb.Append(t.Text)
            End If
            i += 1
        End While
        Return sb.ToString()
    End Function

    ''' <summary>PostgreSQL keeps 63 bytes of a name: cut longer ones here (it would add a notice).</summary>
    Private Function Ident(name As String) As String
        ' SQL Server allows names of up to 128 characters, so longer names that share their first
        ' 63 bytes become one name here.
        While Encoding.UTF8.GetByteCount(name) > 63 : name = name.Substring(0, name.Length - 1) : End While
        Return name
    End Function

    Private Function VarRef(name As String, ctx As ISqlContext, st As Stmt) As String
        Dim p = ctx.FindVar(name)
        If p Is Nothing Then Throw New TdsError(137, 15, 2, "Must declare the scalar variable """ & name & """.")
        Dim k = st.Params.IndexOf(p)
        If k < 0 Then st.Params.Add(p) : k = st.Params.Count - 1
        Return "$" & (k + 1)
    End Function

    Private Function TranslateExec(toks As List(Of Tok), i As Integer, b As Integer, ctx As ISqlContext, st As Stmt) As Stmt
        Dim e = i
        While e < b AndAlso (toks(e).Kind = TokKind.Word OrElse toks(e).Kind = TokKind.QIdent OrElse IsP(toks, e, b, ".")) : e += 1 : End While
        Dim name = RawText(toks, i, e)
        Dim args As New List(Of CallArg)
        Dim a = NextSig(toks, e, b)
        If a < b Then
            For Each rg In SplitCommas(toks, a, b)
                Dim x = NextSig(toks, rg(0), rg(1)), y = rg(1)
                While y > x AndAlso (toks(y - 1).Kind = TokKind.Space OrElse toks(y - 1).Kind = TokKind.Comment) : y -= 1 : End While
                If x >= y Then Continue For
                Dim arg As New CallArg
                If IsW(toks, y - 1, y, "OUTPUT", "OUT") Then
                    y -= 1
                    While y > x AndAlso toks(y - 1).Kind = TokKind.Space : y -= 1 : End While
                    arg.OutVar = ""
                End If
                Dim eq = NextSig(toks, x + 1, y)
                If toks(x).Kind = TokKind.Var AndAlso IsP(toks, eq, y, "=") Then
                    arg.PgName = toks(x).Text.Substring(1).ToLowerInvariant()
                    x = NextSig(toks, eq + 1, y)
                End If
                If arg.OutVar IsNot Nothing Then arg.OutVar = If(toks(x).Kind = TokKind.Var, toks(x).Text, Nothing)
                arg.ValueSql = Tr(toks, x, y, ctx, st).Trim()
                args.Add(arg)
            Next
        End If
        Return BuildCall(name, args, ctx, st)
    End Function

    ''' <summary>SELECT * FROM schema.proc(name => value, ...), skipping arguments PostgreSQL returns (OUT/TABLE).</summary>
    Public Function BuildCall(procName As String, args As List(Of CallArg), ctx As ISqlContext, st As Stmt) As Stmt
        Dim parts = procName.Replace("[", "").Replace("]", "").Replace("""", "").ToLowerInvariant().Split("."c)
        ' An unqualified procedure always goes to dbo here, while SQL Server looks first in the
        ' caller's default schema.
        Dim schema = If(parts.Length > 1, parts(parts.Length - 2), "dbo")
        Dim name = Ident(parts(parts.Length - 1))
        Dim sig = ctx.ProcArgs(schema, name)
        Dim list As New List(Of String)
        Dim pos = 0
        For Each arg In args
            Dim mode = "i"
            If arg.PgName Is Nothing Then
                If sig IsNot Nothing AndAlso pos < sig.Length Then
                    mode = sig(pos).Substring(0, 1)
                    Dim n = sig(pos).Substring(2)
                    If n <> "" Then arg.PgName = n
                End If
                pos += 1
            ElseIf sig IsNot Nothing Then
                Dim m = sig.FirstOrDefault(Function(x) x.Substring(2) = arg.PgName)
                If m IsNot Nothing Then
                    mode = m.Substring(0, 1)
                ElseIf arg.OutVar IsNot Nothing Then
                    mode = "o"
                End If
            End If
            If arg.OutVar IsNot Nothing Then st.Outs.Add(New KeyValuePair(Of String, String)(arg.OutVar, If(arg.PgName, arg.OutVar.Substring(1).ToLowerInvariant())))
            If mode = "o" OrElse mode = "t" Then Continue For
            list.Add(If(arg.PgName Is Nothing, "", """" & arg.PgName.Replace("""", """""") & """ => ") & arg.ValueSql)
        Next
        st.IsCall = True
        st.Sql = "SELECT * FROM """ & schema & """.""" & name & """(" & String.Join(", ", list) & ")"
        Return st
    End Function
End Module
