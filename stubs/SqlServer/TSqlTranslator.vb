' SQL Server stand-in (TDS in front of MariaDB): the small T-SQL to MariaDB translation, only what the
' program's own SQL text uses: [brackets], the dbo. prefix (also dbo.TABLE.Column), N'...' literals (and
' backslashes kept literal), SCOPE_IDENTITY(), ISNULL(a,b), + between strings, CAST(x AS nvarchar),
' SET NOCOUNT ON, SELECT TOP n, and column names that MariaDB reserves but T-SQL does not. Aliases without AS
' need nothing. A batch is cut into its statements at the top-level semicolons.

Imports System.Text

Friend Module TSqlTranslator

    Private Enum K
        Space
        Str
        QuotedId
        Word
        Number
        Punct
    End Enum

    Private Class Tok
        Public Kind As K
        Public Text As String      ' Str: the value; QuotedId: the name; others: as written
        Sub New(kind As K, text As String)
            Me.Kind = kind
            Me.Text = text
        End Sub
        Function [Is](s As String) As Boolean
            Return (Kind = K.Word OrElse Kind = K.Punct) AndAlso String.Equals(Text, s, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    ' Words MariaDB reserves that T-SQL does not: as bare names in T-SQL text they are column names.
    Private ReadOnly MariaReserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "INTERVAL"}

    ' Words that may stand before "(" without being a function name.
    Private ReadOnly NotFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "WHERE", "AND", "OR", "ON", "IN", "AS", "FROM", "NOT", "WHEN", "THEN", "ELSE", "CASE", "BY",
        "VALUES", "SET", "JOIN", "EXISTS", "IS", "LIKE", "BETWEEN", "UNION", "ALL", "DISTINCT", "INTO", "END",
        "HAVING", "RETURN", "TOP"}

    ''' <summary>The MariaDB statements of a T-SQL batch.</summary>
    Function Translate(sql As String) As List(Of String)
        Dim result As New List(Of String)()
        For Each stmt In SplitStatements(Tokenize(sql))
            Dim words = stmt.Where(Function(t) t.Kind <> K.Space).ToList()
            If words.Count = 0 Then Continue For
            ' Only the second word is checked, so SET NOCOUNT OFF is dropped just like ON and
            ' neither reaches MariaDB.
            If words.Count >= 3 AndAlso words(0).Is("SET") AndAlso words(1).Is("NOCOUNT") Then Continue For
            RemoveDbo(stmt)
            ReplaceFunctions(stmt)
            CastToChar(stmt)
            TopToLimit(stmt)
            Concatenation(stmt)
            Dim text = Render(stmt).Trim()
            If text <> "" Then result.Add(text)
        Next
        Return result
    End Function

    ''' <summary>The first keyword of a statement, upper case ("(" for a parenthesized query).</summary>
    Function FirstWord(stmt As String) As String
        Dim s = stmt.TrimStart()
        If s.StartsWith("(") Then Return "("
        Dim n = 0
        Do While n < s.Length AndAlso (Char.IsLetter(s(n)) OrElse s(n) = "_"c)
            n += 1
        Loop
        Return s.Substring(0, n).ToUpperInvariant()
    End Function

    ' ---- tokens ----

    Private Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)()
        Dim i = 0
        Dim n = sql.Length
        Do While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                Dim j = i
                Do While j < n AndAlso Char.IsWhiteSpace(sql(j))
                    j += 1
                Loop
                toks.Add(New Tok(K.Space, sql.Substring(i, j - i)))
                i = j
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                Dim j = sql.IndexOf(ControlChars.Lf, i)
                If j < 0 Then j = n
                toks.Add(New Tok(K.Space, " "))
                i = j
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                j = If(j < 0, n, j + 2)
                toks.Add(New Tok(K.Space, " "))
                i = j
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                Dim j = i + 1
                ' A string with no closing quote runs to the end of the text and is kept, where
                ' SQL Server rejects the batch for an unclosed quotation mark.
                Do While j < n
                    If sql(j) = "'"c Then
                        If j + 1 < n AndAlso sql(j + 1) = "'"c Then
                            sb.Append("'"c) : j += 2 : Continue Do
                        End If
                        Exit Do
                    End If
                    sb.Append(sql(j)) : j += 1
                Loop
                toks.Add(New Tok(K.Str, sb.ToString()))
                i = j + 1
            ElseIf c = "["c OrElse c = """"c OrElse c = "`"c Then
                Dim close = If(c = "["c, "]"c, c)
                Dim sb As New StringBuilder()
                Dim j = i + 1
                Do While j < n
                    If sql(j) = close Then
                        If j + 1 < n AndAlso sql(j + 1) = close Then
                            sb.Append(close) : j += 2 : Continue Do
                        End If
                        Exit Do
                    End If
                    sb.Append(sql(j)) : j += 1
                Loop
                toks.Add(New Tok(K.QuotedId, sb.ToString()))
                i = j + 1
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim j = i + 1
                Do While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse
                                         sql(j) = "#"c OrElse sql(j) = "$"c)
                    j += 1
                Loop
                toks.Add(New Tok(K.Word, sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i + 1
                Do While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                    j += 1
                Loop
                If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso
                   (Char.IsDigit(sql(j + 1)) OrElse ((sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) AndAlso j + 2 < n AndAlso Char.IsDigit(sql(j + 2)))) Then
                    j += 2
                    Do While j < n AndAlso Char.IsDigit(sql(j))
                        j += 1
                    Loop
                End If
                toks.Add(New Tok(K.Number, sql.Substring(i, j - i)))
                i = j
            Else
                toks.Add(New Tok(K.Punct, c.ToString()))
                i += 1
            End If
        Loop
        Return toks
    End Function

    ''' <summary>
    ''' SQL Server also takes a batch such as SELECT 1 SELECT 2 without semicolons; here that stays
    ''' one statement and is handed on as one.
    ''' </summary>
    Private Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))()
        Dim cur As New List(Of Tok)()
        Dim depth = 0
        For Each t In toks
            If t.Kind = K.Punct Then
                If t.Text = "(" Then depth += 1
                If t.Text = ")" Then depth -= 1
                If t.Text = ";" AndAlso depth <= 0 Then
                    result.Add(cur)
                    cur = New List(Of Tok)()
                    Continue For
                End If
            End If
            cur.Add(t)
        Next
        result.Add(cur)
        Return result
    End Function

    Private Function Render(toks As List(Of Tok)) As String
        Dim sb As New StringBuilder()
        For i = 0 To toks.Count - 1
            Dim t = toks(i)
            Select Case t.Kind
                Case K.Str
                    sb.Append("'"c).Append(t.Text.Replace("\", "\\").Replace("'", "''")).Append("'"c)
                Case K.QuotedId
                    sb.Append("`"c).Append(t.Text.Replace("`", "``")).Append("`"c)
                Case K.Word
                    ' A MariaDB-reserved bare word is a name here (not before "(" - then it is a function).
                    Dim nx = NextIndex(toks, i)
                    If MariaReserved.Contains(t.Text) AndAlso Not (nx >= 0 AndAlso toks(nx).Is("(")) Then
                        sb.Append("`"c).Append(t.Text).Append("`"c)
                    Else
                        sb.Append(t.Text)
                    End If
                Case Else
                    sb.Append(t.Text)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Function NextIndex(toks As List(Of Tok), i As Integer) As Integer
        For j = i + 1 To toks.Count - 1
            If toks(j).Kind <> K.Space Then Return j
        Next
        Return -1
    End Function

    Private Function PrevIndex(toks As List(Of Tok), i As Integer) As Integer
        For j = i - 1 To 0 Step -1
            If toks(j).Kind <> K.Space Then Return j
        Next
        Return -1
    End Function

    Private Function MatchForward(toks As List(Of Tok), open As Integer) As Integer
        Dim depth = 0
        For j = open To toks.Count - 1
            If toks(j).Is("(") Then depth += 1
            If toks(j).Is(")") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return toks.Count - 1
    End Function

    Private Function MatchBack(toks As List(Of Tok), close As Integer) As Integer
        Dim depth = 0
        For j = close To 0 Step -1
            If toks(j).Is(")") Then depth += 1
            If toks(j).Is("(") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return 0
    End Function

    Private Function IsName(t As Tok) As Boolean
        Return t.Kind = K.QuotedId OrElse (t.Kind = K.Word AndAlso Not t.Text.StartsWith("@"))
    End Function

    ' ---- rewrites ----

    ''' <summary>dbo.X, [dbo].[X], dbo.X.Col, Db.dbo.X -> X, X.Col, Db.X</summary>
    Private Sub RemoveDbo(toks As List(Of Tok))
        Dim i = 0
        Do While i < toks.Count - 1
            Dim t = toks(i)
            If IsName(t) AndAlso String.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso toks(i + 1).Is(".") Then
                toks.RemoveRange(i, 2)
            Else
                i += 1
            End If
        Loop
    End Sub

    ''' <summary>SCOPE_IDENTITY() and @@IDENTITY -> LAST_INSERT_ID(); ISNULL(a, b) -> IFNULL(a, b).</summary>
    Private Sub ReplaceFunctions(toks As List(Of Tok))
        For i = 0 To toks.Count - 1
            Dim t = toks(i)
            If t.Kind <> K.Word Then Continue For
            Dim nx = NextIndex(toks, i)
            Dim isCall = nx >= 0 AndAlso toks(nx).Is("(")
            If isCall AndAlso t.Is("SCOPE_IDENTITY") Then
                t.Text = "LAST_INSERT_ID"
            ElseIf isCall AndAlso t.Is("ISNULL") Then
                t.Text = "IFNULL"
            ElseIf t.Is("@@IDENTITY") Then
                t.Text = "LAST_INSERT_ID()"
            End If
        Next
    End Sub

    ''' <summary>CAST(x AS nvarchar[(n)]) and the other character types -> CAST(x AS CHAR[(n)]).</summary>
    Private Sub CastToChar(toks As List(Of Tok))
        For i = 0 To toks.Count - 1
            If Not toks(i).Is("CAST") Then Continue For
            Dim open = NextIndex(toks, i)
            If open < 0 OrElse Not toks(open).Is("(") Then Continue For
            Dim close = MatchForward(toks, open)
            Dim depth = 0
            For j = open + 1 To close - 1
                If toks(j).Is("(") Then depth += 1
                If toks(j).Is(")") Then depth -= 1
                If depth = 0 AndAlso toks(j).Is("AS") Then
                    Dim ty = NextIndex(toks, j)
                    If ty > 0 AndAlso toks(ty).Kind = K.Word AndAlso
                       {"nvarchar", "varchar", "nchar", "char", "ntext", "text"}.Contains(toks(ty).Text.ToLowerInvariant()) Then
                        ' CHAR without a length sets no limit, while SQL Server's CAST to nvarchar
                        ' without a length cuts the value to 30 characters.
                        toks(ty).Text = "CHAR"
                        ' (max) has no MariaDB counterpart: CHAR alone takes any length
                        Dim p = NextIndex(toks, ty)
                        If p > 0 AndAlso toks(p).Is("(") Then
                            Dim q = MatchForward(toks, p)
                            Dim inner = NextIndex(toks, p)
                            If inner > 0 AndAlso toks(inner).Is("max") Then toks.RemoveRange(p, q - p + 1)
                        End If
                    End If
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>SELECT [DISTINCT] TOP n / TOP (n) ... -> SELECT [DISTINCT] ... LIMIT n (the statement's own SELECT).</summary>
    Private Sub TopToLimit(toks As List(Of Tok))
        Dim first = NextIndex(toks, -1)
        ' Only a statement that begins with SELECT is changed; TOP in a subquery or in INSERT ...
        ' SELECT is handed on unchanged, though SQL Server accepts it there.
        If first < 0 OrElse Not toks(first).Is("SELECT") Then Return
        Dim i = NextIndex(toks, first)
        If i > 0 AndAlso (toks(i).Is("DISTINCT") OrElse toks(i).Is("ALL")) Then i = NextIndex(toks, i)
        If i < 0 OrElse Not toks(i).Is("TOP") Then Return
        Dim v = NextIndex(toks, i)
        If v < 0 Then Return
        Dim limit As String
        Dim lastIdx As Integer
        If toks(v).Is("(") Then
            lastIdx = MatchForward(toks, v)
            limit = Render(toks.GetRange(v + 1, lastIdx - v - 1)).Trim()
        Else
            lastIdx = v
            limit = toks(v).Text
        End If
        toks.RemoveRange(i, lastIdx - i + 1)
        ' LIMIT goes at the very end, so with UNION it limits the combined rows, where TOP limits
        ' only the first SELECT; for TOP 10 PERCENT only TOP 10 is removed and PERCENT stays.
        toks.Add(New Tok(K.Space, " LIMIT " & limit))
    End Sub

    ''' <summary>a + 'text' + b (a chain of + with a string among its operands) -> CONCAT(a, 'text', b).</summary>
    Private Sub Concatenation(toks As List(Of Tok))
        Dim i = 0
        Do While i < toks.Count
            If Not toks(i).Is("+") Then
                i += 1
                Continue Do
            End If
            Dim lhsEnd = PrevIndex(toks, i)
            If lhsEnd < 0 Then i += 1 : Continue Do
            Dim lhsStart = OperandStart(toks, lhsEnd)
            Dim operands As New List(Of (Start As Integer, [End] As Integer))()
            operands.Add((lhsStart, lhsEnd))
            Dim plus = i
            Do
                Dim rs = NextIndex(toks, plus)
                If rs < 0 Then Exit Do
                Dim re = OperandEnd(toks, rs)
                operands.Add((rs, re))
                Dim nx = NextIndex(toks, re)
                If nx < 0 OrElse Not toks(nx).Is("+") Then Exit Do
                plus = nx
            Loop
            Dim before = PrevIndex(toks, lhsStart)
            Dim arithmeticBefore = before >= 0 AndAlso toks(before).Kind = K.Punct AndAlso "*/%-".Contains(toks(before).Text)
            ' A chain is rewritten only when an operand is a literal, a CONCAT or a CAST to CHAR;
            ' + between two string columns stays +, which MariaDB takes as addition while SQL
            ' Server concatenates.
            If operands.Count < 2 OrElse arithmeticBefore OrElse Not operands.Any(Function(o) IsStringOperand(toks, o.Start, o.End)) Then
                i = operands(operands.Count - 1).End + 1
                Continue Do
            End If
            Dim repl As New List(Of Tok) From {New Tok(K.Word, "CONCAT"), New Tok(K.Punct, "(")}
            For o = 0 To operands.Count - 1
                If o > 0 Then repl.Add(New Tok(K.Punct, ",")) : repl.Add(New Tok(K.Space, " "))
                repl.AddRange(toks.GetRange(operands(o).Start, operands(o).End - operands(o).Start + 1))
            Next
            repl.Add(New Tok(K.Punct, ")"))
            Dim lastEnd = operands(operands.Count - 1).End
            toks.RemoveRange(lhsStart, lastEnd - lhsStart + 1)
            toks.InsertRange(lhsStart, repl)
            i = lhsStart + repl.Count
        Loop
    End Sub

    Private Function IsStringOperand(toks As List(Of Tok), s As Integer, e As Integer) As Boolean
        If s = e AndAlso toks(s).Kind = K.Str Then Return True
        If toks(s).Is("CONCAT") Then Return True
        If toks(s).Is("CAST") Then
            For j = s To e
                If toks(j).Is("CHAR") Then Return True
            Next
        End If
        Return False
    End Function

    Private Function OperandEnd(toks As List(Of Tok), s As Integer) As Integer
        Dim t = toks(s)
        If t.Is("(") Then Return MatchForward(toks, s)
        If t.Kind = K.Word AndAlso Not NotFunctions.Contains(t.Text) Then
            Dim nx = NextIndex(toks, s)
            If nx > 0 AndAlso toks(nx).Is("(") Then Return MatchForward(toks, nx)
        End If
        If IsName(t) Then
            Dim e = s
            Do While e + 2 < toks.Count AndAlso toks(e + 1).Is(".") AndAlso IsName(toks(e + 2))
                e += 2
            Loop
            Return e
        End If
        Return s
    End Function

    Private Function OperandStart(toks As List(Of Tok), e As Integer) As Integer
        Dim t = toks(e)
        If t.Is(")") Then
            Dim open = MatchBack(toks, e)
            Dim p = PrevIndex(toks, open)
            If p >= 0 AndAlso toks(p).Kind = K.Word AndAlso Not NotFunctions.Contains(toks(p).Text) Then Return p
            Return open
        End If
        If IsName(t) Then
            Dim s = e
            Do While s - 2 >= 0 AndAlso toks(s - 1).Is(".") AndAlso IsName(toks(s - 2))
                s -= 2
            Loop
            Return s
        End If
        Return e
    End Function

End Module
