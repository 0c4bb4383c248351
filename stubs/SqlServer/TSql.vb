' Stand-in for the ERP's Microsoft SQL Server: turns the T-SQL that the programs send into SQLite statements.
' - the batch is split at ";" into statements; the SET FMTONLY / SET NO_BROWSETABLE wrappers of SqlClient are dropped
'   (FMTONLY ON: the result sets go out without rows); other SET and USE statements do nothing
' - [name] -> "name"; N'..' -> '..'; [Ent_X].dbo.T, Ent_X..T, dbo.T and dbo.T.Column lose their database and dbo. parts
' - TOP n / TOP (n) -> LIMIT n at the end of its SELECT; table hints WITH (NOLOCK) and WITH (UPDLOCK, ...) are dropped (SQLite locks the whole file)
' - ISNULL -> IFNULL, LEN -> LENGTH, SUBSTRING -> SUBSTR, GETDATE() -> the local time as text, @@IDENTITY and
'   SCOPE_IDENTITY() -> last_insert_rowid(), @@ROWCOUNT -> changes()
' - CONVERT(type, x[, style]) -> CAST(x AS type); CAST to a date type leaves the value as it is, CAST to a text type is TEXT
' - "+" next to a string literal joins text ("||")
' - parameter names go lower-case (T-SQL names are case-insensitive); BEGIN TRAN / COMMIT TRAN / ROLLBACK TRAN run as such
' Names and text compare case-insensitively through the schema (text columns COLLATE NOCASE).

Friend Class TSqlStatement
    Public Kind As String
    Public Sql As String
    Public FormatOnly As Boolean
    Public Parameters As New List(Of String)()
End Class

' An error that SQL Server would report with its own number.
Friend Class TSqlException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Module TSql

    Private Enum TokKind
        Space
        Comment
        Str
        Ident
        Quoted
        Number
        Param
        Punct
    End Enum

    Private Class Tok
        Public Kind As TokKind
        Public Text As String
        Public Sub New(kind As TokKind, text As String)
            Me.Kind = kind
            Me.Text = text
        End Sub
        Public Function Is_(s As String) As Boolean
            Return (Kind = TokKind.Ident OrElse Kind = TokKind.Punct) AndAlso String.Equals(Text, s, StringComparison.OrdinalIgnoreCase)
        End Function
        Public ReadOnly Property IsName As Boolean
            Get
                Return Kind = TokKind.Ident OrElse Kind = TokKind.Quoted
            End Get
        End Property
    End Class

    Public Function Translate(text As String) As List(Of TSqlStatement)
        Dim formatOnly As Boolean = RegularExpressions.Regex.IsMatch(text, "\bSET\s+FMTONLY\s+ON\b", RegularExpressions.RegexOptions.IgnoreCase)
        text = RegularExpressions.Regex.Replace(text, "\bSET\s+(FMTONLY|NO_BROWSETABLE)\s+(ON|OFF)\b\s*;?", " ", RegularExpressions.RegexOptions.IgnoreCase)
        Dim result As New List(Of TSqlStatement)()
        Dim current As New List(Of Tok)()
        For Each t As Tok In Tokenize(text)
            If t.Kind = TokKind.Punct AndAlso t.Text = ";" Then
                AddStatement(current, result, formatOnly)
                current = New List(Of Tok)()
            ElseIf t.Kind <> TokKind.Comment Then
                current.Add(t)
            End If
        Next
        AddStatement(current, result, formatOnly)
        Return result
    End Function

    Private Sub AddStatement(tokens As List(Of Tok), result As List(Of TSqlStatement), formatOnly As Boolean)
        Dim sig As List(Of Tok) = tokens.Where(Function(t) t.Kind <> TokKind.Space).ToList()
        If sig.Count = 0 Then Return
        Dim st As New TSqlStatement() With {.FormatOnly = formatOnly}
        Dim first As String = sig(0).Text.ToUpperInvariant()
        Select Case first
            Case "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "USE"
                st.Kind = first
            Case "WITH"
                st.Kind = "SELECT"
            Case "BEGIN", "COMMIT", "ROLLBACK"
                If sig.Count = 1 OrElse sig(1).Is_("TRAN") OrElse sig(1).Is_("TRANSACTION") OrElse sig(1).Is_("WORK") Then
                    st.Kind = first
                    st.Sql = first
                    result.Add(st)
                    Return
                End If
                st.Kind = "OTHER"
            Case Else
                st.Kind = "OTHER"
        End Select
        st.Sql = Emit(Rewrite(tokens), st.Parameters)
        result.Add(st)
    End Sub

    ' ---- tokens ----

    Private Function Tokenize(s As String) As List(Of Tok)
        Dim list As New List(Of Tok)()
        Dim i As Integer = 0
        While i < s.Length
            Dim c As Char = s(i)
            Dim start As Integer = i
            If Char.IsWhiteSpace(c) Then
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> vbLf
                    i += 1
                End While
                list.Add(New Tok(TokKind.Comment, ""))
            ElseIf c = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
                Dim e As Integer = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, s.Length, e + 2)
                list.Add(New Tok(TokKind.Comment, ""))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < s.Length AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim b As New StringBuilder("'")
                i += 1
                While i < s.Length
                    If s(i) = "'"c Then
                        If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                            b.Append("''")
                            i += 2
                            Continue While
                        End If
                        i += 1
                        Exit While
                    End If
                    b.Append(s(i))
                    i += 1
                End While
                b.Append("'"c)
                list.Add(New Tok(TokKind.Str, b.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                Dim b As New StringBuilder()
                i += 1
                While i < s.Length
                    If s(i) = close Then
                        If i + 1 < s.Length AndAlso s(i + 1) = close Then
                            b.Append(close)
                            i += 2
                            Continue While
                        End If
                        i += 1
                        Exit While
                    End If
                    b.Append(s(i))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Quoted, b.ToString()))
            ElseIf c = "@"c Then
                i += 1
                While i < s.Length AndAlso (IsWordChar(s(i)) OrElse s(i) = "@"c)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Param, s.Substring(start, i - start)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "."c OrElse
                      ((s(i) = "+"c OrElse s(i) = "-"c) AndAlso (s(i - 1) = "e"c OrElse s(i - 1) = "E"c)))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Number, s.Substring(start, i - start)))
            ElseIf IsWordChar(c) Then
                While i < s.Length AndAlso IsWordChar(s(i))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Ident, s.Substring(start, i - start)))
            Else
                Dim two As String = If(i + 1 < s.Length, s.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = ">=" OrElse two = "<=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    i += 2
                    list.Add(New Tok(TokKind.Punct, two))
                Else
                    i += 1
                    list.Add(New Tok(TokKind.Punct, c.ToString()))
                End If
            End If
        End While
        Return list
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    Private Function NextSig(tokens As List(Of Tok), i As Integer) As Integer
        i += 1
        While i < tokens.Count AndAlso tokens(i).Kind = TokKind.Space
            i += 1
        End While
        Return i
    End Function

    Private Function PrevSig(tokens As List(Of Tok), i As Integer) As Integer
        i -= 1
        While i >= 0 AndAlso tokens(i).Kind = TokKind.Space
            i -= 1
        End While
        Return i
    End Function

    Private Function At(tokens As List(Of Tok), i As Integer) As Tok
        If i < 0 OrElse i >= tokens.Count Then Return New Tok(TokKind.Space, "")
        Return tokens(i)
    End Function

    ' The index of the ")" that closes the "(" at open, or -1.
    Private Function Closing(tokens As List(Of Tok), open As Integer) As Integer
        Dim depth As Integer = 0
        For i As Integer = open To tokens.Count - 1
            If tokens(i).Kind = TokKind.Punct Then
                If tokens(i).Text = "(" Then depth += 1
                If tokens(i).Text = ")" Then
                    depth -= 1
                    If depth = 0 Then Return i
                End If
            End If
        Next
        Return -1
    End Function

    ' The index of the first "," (or word, when given) at the top level between from and upTo, or -1.
    Private Function TopLevel(tokens As List(Of Tok), from As Integer, upTo As Integer, what As String) As Integer
        Dim depth As Integer = 0
        For i As Integer = from To upTo - 1
            Dim t As Tok = tokens(i)
            If t.Kind = TokKind.Punct AndAlso t.Text = "(" Then depth += 1
            If t.Kind = TokKind.Punct AndAlso t.Text = ")" Then depth -= 1
            If depth = 0 AndAlso t.Is_(what) Then Return i
        Next
        Return -1
    End Function

    ' ---- rewriting ----

    Private Function Rewrite(input As List(Of Tok)) As List(Of Tok)
        Dim tokens As New List(Of Tok)()
        ' database and dbo. prefixes
        Dim i As Integer = 0
        While i < input.Count
            Dim t As Tok = input(i)
            If t.IsName AndAlso Not At(input, i - 1).Is_(".") Then
                If At(input, i + 1).Is_(".") AndAlso At(input, i + 2).IsName AndAlso At(input, i + 2).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso At(input, i + 3).Is_(".") Then
                    i += 4
                    Continue While
                End If
                If At(input, i + 1).Is_(".") AndAlso At(input, i + 2).Is_(".") Then
                    i += 3
                    Continue While
                End If
                If t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso At(input, i + 1).Is_(".") Then
                    i += 2
                    Continue While
                End If
            End If
            tokens.Add(t)
            i += 1
        End While
        ' CONVERT(type, x[, style]) -> CAST(x AS type)
        Do
            Dim k As Integer = tokens.FindIndex(Function(t) t.Is_("CONVERT"))
            If k < 0 Then Exit Do
            Dim open As Integer = NextSig(tokens, k)
            Dim close As Integer = If(At(tokens, open).Is_("("), Closing(tokens, open), -1)
            Dim comma As Integer = If(close > 0, TopLevel(tokens, open + 1, close, ","), -1)
            If comma < 0 Then
                tokens(k) = New Tok(TokKind.Ident, "CONVERT_")
                Continue Do
            End If
            Dim comma2 As Integer = TopLevel(tokens, comma + 1, close, ",")
            Dim typeToks As List(Of Tok) = tokens.GetRange(open + 1, comma - open - 1)
            ' A third CONVERT argument, the style, is dropped, so dates and numbers are not
            ' formatted by style as SQL Server's CONVERT formats them.
            Dim exprToks As List(Of Tok) = tokens.GetRange(comma + 1, If(comma2 < 0, close, comma2) - comma - 1)
            Dim replacement As New List(Of Tok) From {New Tok(TokKind.Ident, "CAST"), New Tok(TokKind.Punct, "(")}
            replacement.AddRange(exprToks)
            replacement.Add(New Tok(TokKind.Space, " "))
            replacement.Add(New Tok(TokKind.Ident, "AS"))
            replacement.Add(New Tok(TokKind.Space, " "))
            replacement.AddRange(typeToks)
            replacement.Add(New Tok(TokKind.Punct, ")"))
            tokens.RemoveRange(k, close - k + 1)
            tokens.InsertRange(k, replacement)
        Loop
        For j As Integer = 0 To tokens.Count - 1
            If tokens(j).Text = "CONVERT_" Then tokens(j) = New Tok(TokKind.Ident, "CONVERT")
        Next
        ' CAST(x AS type): SQLite's type names
        Dim p As Integer = 0
        While p < tokens.Count
            If tokens(p).Is_("CAST") AndAlso At(tokens, NextSig(tokens, p)).Is_("(") Then
                Dim open As Integer = NextSig(tokens, p)
                Dim close As Integer = Closing(tokens, open)
                Dim asAt As Integer = If(close > 0, TopLevel(tokens, open + 1, close, "AS"), -1)
                If asAt > 0 Then
                    Dim typeName As String = At(tokens, NextSig(tokens, asAt)).Text.ToLowerInvariant()
                    Dim sqliteType As String = Nothing
                    Select Case typeName
                        Case "datetime", "smalldatetime", "date", "datetime2"
                            tokens.RemoveRange(asAt, close - asAt)
                            tokens.RemoveAt(p)
                            Continue While
                        Case "nvarchar", "varchar", "nchar", "char", "ntext", "text" : sqliteType = "TEXT"
                        Case "int", "bigint", "smallint", "tinyint", "bit" : sqliteType = "INTEGER"
                        Case "float", "real" : sqliteType = "REAL"
                        Case "decimal", "numeric", "money", "smallmoney" : sqliteType = "NUMERIC"
                    End Select
                    If sqliteType IsNot Nothing Then
                        ' The length after the type name, as in nvarchar(3), is removed with the
                        ' rest, so no value is cut to that length; SQL Server turns CAST('abcdef'
                        ' AS varchar(3)) into 'abc'.
                        tokens.RemoveRange(asAt + 1, close - asAt - 1)
                        tokens.Insert(asAt + 1, New Tok(TokKind.Ident, " " & sqliteType))
                    End If
                End If
            End If
            p += 1
        End While
        Return tokens
    End Function

    Private Function Emit(tokens As List(Of Tok), parameters As List(Of String)) As String
        Dim b As New StringBuilder()
        Dim depth As Integer = 0
        Dim limits As New List(Of KeyValuePair(Of Integer, String))()
        Dim i As Integer = 0
        While i < tokens.Count
            Dim t As Tok = tokens(i)
            Select Case t.Kind
                Case TokKind.Quoted
                    b.Append(""""c).Append(t.Text.Replace("""", """""")).Append(""""c)
                Case TokKind.Param
                    Select Case t.Text.ToUpperInvariant()
                        Case "@@IDENTITY" : b.Append("last_insert_rowid()")
                        Case "@@ROWCOUNT" : b.Append("changes()")
                        Case Else
                            b.Append(t.Text.ToLowerInvariant())
                            If Not parameters.Contains(t.Text.ToLowerInvariant()) Then parameters.Add(t.Text.ToLowerInvariant())
                    End Select
                Case TokKind.Ident
                    Dim upper As String = t.Text.ToUpperInvariant()
                    Dim nx As Integer = NextSig(tokens, i)
                    Dim callNext As Boolean = At(tokens, nx).Is_("(")
                    If upper = "TOP" AndAlso (At(tokens, PrevSig(tokens, i)).Is_("SELECT") OrElse At(tokens, PrevSig(tokens, i)).Is_("DISTINCT") OrElse At(tokens, PrevSig(tokens, i)).Is_("ALL")) Then
                        Dim count As String = Nothing
                        If At(tokens, nx).Kind = TokKind.Number Then
                            count = At(tokens, nx).Text
                            i = nx
                        ElseIf callNext AndAlso At(tokens, NextSig(tokens, nx)).Kind = TokKind.Number AndAlso At(tokens, NextSig(tokens, NextSig(tokens, nx))).Is_(")") Then
                            count = At(tokens, NextSig(tokens, nx)).Text
                            i = NextSig(tokens, NextSig(tokens, nx))
                        End If
                        If count IsNot Nothing Then
                            ' TOP n PERCENT is read as TOP n rows: PERCENT is skipped and n
                            ' becomes the LIMIT, while SQL Server returns n percent of the rows.
                            If At(tokens, NextSig(tokens, i)).Is_("PERCENT") Then i = NextSig(tokens, i)
                            limits.Add(New KeyValuePair(Of Integer, String)(depth, count))
                            i += 1
                            Continue While
                        End If
                        b.Append(t.Text)
                    ElseIf upper = "WITH" AndAlso callNext AndAlso (At(tokens, NextSig(tokens, nx)).Is_("NOLOCK") OrElse At(tokens, NextSig(tokens, nx)).Is_("UPDLOCK")) Then
                        i = Closing(tokens, nx) + 1
                        If i <= 0 Then i = tokens.Count
                        Continue While
                    ElseIf callNext AndAlso upper = "ISNULL" Then
                        b.Append("IFNULL")
                    ElseIf callNext AndAlso upper = "LEN" Then
                        ' SQLite's LENGTH counts trailing spaces, which SQL Server's LEN leaves
                        ' out: LEN('ab  ') is 2 there but 4 here.
                        b.Append("LENGTH")
                    ElseIf callNext AndAlso upper = "SUBSTRING" Then
                        b.Append("SUBSTR")
                    ElseIf callNext AndAlso (upper = "GETDATE" OrElse upper = "GETUTCDATE" OrElse upper = "SCOPE_IDENTITY") AndAlso At(tokens, NextSig(tokens, nx)).Is_(")") Then
                        Select Case upper
                            Case "GETDATE" : b.Append("strftime('%Y-%m-%d %H:%M:%f','now','localtime')")
                            Case "GETUTCDATE" : b.Append("strftime('%Y-%m-%d %H:%M:%f','now')")
                            Case Else : b.Append("last_insert_rowid()")
                        End Select
                        i = NextSig(tokens, nx) + 1
                        Continue While
                    Else
                        b.Append(t.Text)
                    End If
                Case TokKind.Punct
                    If t.Text = "(" Then
                        depth += 1
                        b.Append("(")
                    ElseIf t.Text = ")" Then
                        FlushLimits(b, limits, depth)
                        depth -= 1
                        b.Append(")")
                    ElseIf t.Text = "+" AndAlso (At(tokens, PrevSig(tokens, i)).Kind = TokKind.Str OrElse At(tokens, NextSig(tokens, i)).Kind = TokKind.Str) Then
                        b.Append("||")
                    Else
                        b.Append(t.Text)
                    End If
                Case Else
                    b.Append(t.Text)
            End Select
            i += 1
        End While
        FlushLimits(b, limits, 0)
        Return b.ToString()
    End Function

    Private Sub FlushLimits(b As StringBuilder, limits As List(Of KeyValuePair(Of Integer, String)), depth As Integer)
        For k As Integer = limits.Count - 1 To 0 Step -1
            If limits(k).Key >= depth Then
                b.Append(" LIMIT ").Append(limits(k).Value)
                limits.RemoveAt(k)
            End If
        Next
    End Sub

End Module
