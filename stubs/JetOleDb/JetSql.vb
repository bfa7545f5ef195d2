' Stand-in for the Jet SQL dialect of the Access database engine: the one place where the Jet SQL
' the parts send is translated into SQLite SQL (queries, parameters and the DDL, with the table
' rebuilds SQLite needs for ALTER COLUMN and added keys).
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    ''' <summary>
    ''' Tokenize turns Jet SQL into tokens whose names, strings and #dates# already carry SQLite
    ''' quoting. TranslateQuery rewrites those tokens in place (function names, booleans, TOP, LIKE
    ''' patterns, DELETE forms and &amp;) and joins them back into one string. ExecuteDdl parses
    ''' CREATE, DROP and ALTER statements into column definitions and runs the SQLite DDL itself.
    ''' Changes SQLite cannot make in place go through RebuildTable, which copies the rows into a
    ''' new table under a savepoint and then recreates the kept indexes.
    ''' </summary>
    Friend Enum JetTokKind
        Space
        Word
        Quoted
        Str
        Num
        Param
        Sym
    End Enum

    Friend Class JetTok
        Public Kind As JetTokKind
        Public Text As String
        Public Sub New(kind As JetTokKind, text As String)
            Me.Kind = kind
            Me.Text = text
        End Sub
        Public Function IsWord(w As String) As Boolean
            Return Kind = JetTokKind.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
        End Function
        Public Function IsSym(s As String) As Boolean
            Return Kind = JetTokKind.Sym AndAlso Text = s
        End Function
    End Class

    ''' <summary>Jet SQL to SQLite SQL.</summary>
    Friend Module JetSql

        Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        ' Jet functions the parts' SQL may call; each is registered in SQLite as JET + name (JetFunctions.vb).
        Private ReadOnly JetFunctionNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "IIf", "Nz", "Now", "Date", "Time", "Format", "DateAdd", "DateDiff", "DatePart", "DateSerial", "DateValue",
            "Year", "Month", "Day", "Hour", "Minute", "Second", "Weekday", "Val", "Left", "Right", "Mid", "Len",
            "UCase", "LCase", "Trim", "LTrim", "RTrim", "InStr", "IsNull", "CStr", "CInt", "CLng", "CDbl", "CSng", "CCur",
            "CDate", "CBool", "Int", "Fix", "Space", "Str", "Replace", "IsNumeric", "IsDate", "Asc", "Chr", "Sgn"}

        '----------------------------------------------------------------------------------- tokens

        Public Function Tokenize(sql As String) As List(Of JetTok)
            Dim toks As New List(Of JetTok)
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                If Char.IsWhiteSpace(c) Then
                    Dim j As Integer = i
                    While j < n AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    End While
                    toks.Add(New JetTok(JetTokKind.Space, " "))
                    i = j
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder
                    Dim j As Integer = i + 1
                    While j < n
                        If sql(j) = c Then
                            If j + 1 < n AndAlso sql(j + 1) = c Then
                                sb.Append(c)
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(sql(j))
                        j += 1
                    End While
                    toks.Add(New JetTok(JetTokKind.Str, QuoteString(sb.ToString())))
                    i = j + 1
                ElseIf c = "["c OrElse c = "`"c Then
                    Dim close As Char = If(c = "["c, "]"c, "`"c)
                    Dim j As Integer = sql.IndexOf(close, i + 1)
                    If j < 0 Then j = n
                    toks.Add(New JetTok(JetTokKind.Quoted, QuoteName(sql.Substring(i + 1, j - i - 1))))
                    i = j + 1
                ElseIf c = "#"c Then
                    Dim j As Integer = sql.IndexOf("#"c, i + 1)
                    Dim lit As String = Nothing
                    If j > i Then lit = DateLiteral(sql.Substring(i + 1, j - i - 1))
                    If lit IsNot Nothing Then
                        toks.Add(New JetTok(JetTokKind.Str, lit))
                        i = j + 1
                    Else
                        toks.Add(New JetTok(JetTokKind.Sym, "#"))
                        i += 1
                    End If
                ElseIf c = "?"c Then
                    toks.Add(New JetTok(JetTokKind.Param, "?"))
                    i += 1
                ElseIf c = "@"c Then
                    Dim j As Integer = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c)
                        j += 1
                    End While
                    Dim w As String = sql.Substring(i, j - i)
                    If String.Equals(w, "@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                        toks.Add(New JetTok(JetTokKind.Sym, "last_insert_rowid()"))
                    Else
                        toks.Add(New JetTok(JetTokKind.Param, w))
                    End If
                    i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1)) AndAlso Not PrevIsName(toks)) Then
                    Dim j As Integer = i
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j))
                            j += 1
                        End While
                    End If
                    If j < n AndAlso (Char.IsLetter(sql(j)) OrElse sql(j) = "_"c) Then
                        ' a name that starts with digits
                        While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                            j += 1
                        End While
                        toks.Add(New JetTok(JetTokKind.Quoted, QuoteName(sql.Substring(i, j - i))))
                    Else
                        toks.Add(New JetTok(JetTokKind.Num, sql.Substring(i, j - i)))
                    End If
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j As Integer = i
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    End While
                    toks.Add(New JetTok(JetTokKind.Word, sql.Substring(i, j - i)))
                    i = j
                Else
                    Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "||" OrElse two = "!=" Then
                        toks.Add(New JetTok(JetTokKind.Sym, two))
                        i += 2
                    Else
                        toks.Add(New JetTok(JetTokKind.Sym, c.ToString()))
                        i += 1
                    End If
                End If
            End While
            Return toks
        End Function

        Private Function PrevIsName(toks As List(Of JetTok)) As Boolean
            If toks.Count = 0 Then Return False
            Dim t = toks(toks.Count - 1)
            Return t.Kind = JetTokKind.Word OrElse t.Kind = JetTokKind.Quoted OrElse t.IsSym(")")
        End Function

        Public Function QuoteString(s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        Public Function QuoteName(s As String) As String
            Return """" & s.Replace("""", """""") & """"
        End Function

        Public Function UnquoteName(s As String) As String
            s = s.Trim()
            If s.Length >= 2 AndAlso ((s(0) = """"c AndAlso s(s.Length - 1) = """"c) OrElse (s(0) = "["c AndAlso s(s.Length - 1) = "]"c) OrElse (s(0) = "`"c AndAlso s(s.Length - 1) = "`"c)) Then
                Return s.Substring(1, s.Length - 2).Replace("""""", """")
            End If
            Return s
        End Function

        ''' <summary>#m/d/y [time]# (Jet uses US order) to a SQLite text date; Nothing when it is no date.</summary>
        Public Function DateLiteral(body As String) As String
            Dim s As String = body.Trim()
            If s.Length = 0 Then Return Nothing
            Dim us As CultureInfo = CultureInfo.GetCultureInfo("en-US")
            Dim d As DateTime
            Dim styles As DateTimeStyles = DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault
            If DateTime.TryParse(s, us, styles, d) OrElse DateTime.TryParse(s, CultureInfo.InvariantCulture, styles, d) Then
                If d.Year = 1 AndAlso d.Month = 1 AndAlso d.Day = 1 Then d = New DateTime(1899, 12, 30) + d.TimeOfDay
                Return "'" & d.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
            End If
            Return Nothing
        End Function

        Private Function NextIdx(toks As List(Of JetTok), i As Integer) As Integer
            Dim j As Integer = i + 1
            While j < toks.Count AndAlso toks(j).Kind = JetTokKind.Space
                j += 1
            End While
            Return j
        End Function

        Private Function PrevIdx(toks As List(Of JetTok), i As Integer) As Integer
            Dim j As Integer = i - 1
            While j >= 0 AndAlso toks(j).Kind = JetTokKind.Space
                j -= 1
            End While
            Return j
        End Function

        Private Function MatchForward(toks As List(Of JetTok), openIdx As Integer) As Integer
            Dim depth As Integer = 0
            For j As Integer = openIdx To toks.Count - 1
                If toks(j).IsSym("(") Then depth += 1
                If toks(j).IsSym(")") Then
                    depth -= 1
                    If depth = 0 Then Return j
                End If
            Next
            Return toks.Count - 1
        End Function

        Private Function MatchBackward(toks As List(Of JetTok), closeIdx As Integer) As Integer
            Dim depth As Integer = 0
            For j As Integer = closeIdx To 0 Step -1
                If toks(j).IsSym(")") Then depth += 1
                If toks(j).IsSym("(") Then
                    depth -= 1
                    If depth = 0 Then Return j
                End If
            Next
            Return 0
        End Function

        Private Function Join(toks As List(Of JetTok)) As String
            Dim sb As New StringBuilder
            For Each t In toks
                sb.Append(t.Text)
            Next
            Return sb.ToString().Trim()
        End Function

        '----------------------------------------------------------------------------------- queries

        ''' <summary>Translates a Jet query or data statement. Every parameter marker (? or @name) becomes
        ''' @p0, @p1 … in order of appearance, as the Jet provider binds them by position.</summary>
        Public Function TranslateQuery(sql As String, ByRef paramCount As Integer) As String
            Dim toks = Tokenize(sql)
            paramCount = 0
            ' limits pending from TOP n, by paren depth
            Dim pendingLimit As New Dictionary(Of Integer, String)
            Dim depth As Integer = 0
            Dim i As Integer = 0
            While i < toks.Count
                Dim t = toks(i)
                Select Case t.Kind
                    Case JetTokKind.Str
                        ' Jet reads 'm/d/yyyy' text compared with a date column as that date
                        Dim pv As Integer = PrevIdx(toks, i)
                        If pv >= 0 AndAlso toks(pv).Kind = JetTokKind.Sym AndAlso {"=", "<", ">", "<=", ">=", "<>"}.Contains(toks(pv).Text) AndAlso
                           Global.System.Text.RegularExpressions.Regex.IsMatch(t.Text, "^'\d{1,2}/\d{1,2}/\d{4}( \d{1,2}:\d{2}(:\d{2})?( ?[AaPp][Mm])?)?'$") Then
                            Dim lit As String = DateLiteral(t.Text.Trim("'"c))
                            If lit IsNot Nothing Then t.Text = lit
                        End If
                    Case JetTokKind.Param
                        t.Text = "@p" & paramCount.ToString(CultureInfo.InvariantCulture)
                        t.Kind = JetTokKind.Sym
                        paramCount += 1
                    Case JetTokKind.Sym
                        If t.Text = "(" Then
                            depth += 1
                        ElseIf t.Text = ")" Then
                            If pendingLimit.ContainsKey(depth) Then
                                toks.Insert(i, New JetTok(JetTokKind.Sym, " LIMIT " & pendingLimit(depth)))
                                pendingLimit.Remove(depth)
                                i += 1
                            End If
                            depth -= 1
                        ElseIf t.Text = ";" Then
                            t.Text = ""
                        ElseIf t.Text = "&" Then
                            t.Text = "||"
                            WrapConcatOperands(toks, i)
                        ElseIf t.Text = "!=" Then
                            t.Text = "<>"
                        End If
                    Case JetTokKind.Word
                        Dim nx As Integer = NextIdx(toks, i)
                        Dim pv As Integer = PrevIdx(toks, i)
                        Dim afterDot As Boolean = pv >= 0 AndAlso toks(pv).IsSym(".")
                        Dim isCall As Boolean = nx < toks.Count AndAlso toks(nx).IsSym("(")
                        If afterDot Then
                            ' a column name after a table name
                        ElseIf isCall AndAlso JetFunctionNames.Contains(t.Text) Then
                            t.Text = "JET" & t.Text.ToUpperInvariant()
                        ElseIf t.IsWord("True") OrElse t.IsWord("Yes") Then
                            If Not (nx < toks.Count AndAlso toks(nx).IsSym(".")) Then t.Text = "-1"
                        ElseIf t.IsWord("False") OrElse t.IsWord("No") Then
                            If Not (nx < toks.Count AndAlso toks(nx).IsSym(".")) Then t.Text = "0"
                        ElseIf t.IsWord("DISTINCTROW") Then
                            ' Here DISTINCTROW drops rows whose selected fields repeat, just as
                            ' DISTINCT does. Jet's DISTINCTROW drops only duplicate whole records
                            ' of the underlying tables, so a join that selects some of the fields
                            ' can return fewer rows here than in Jet.
                            t.Text = "DISTINCT"
                        ElseIf t.IsWord("Mod") Then
                            t.Text = "%"
                        ElseIf t.IsWord("TOP") AndAlso pv >= 0 AndAlso (toks(pv).IsWord("SELECT") OrElse toks(pv).IsWord("DISTINCT") OrElse toks(pv).IsWord("DISTINCTROW") OrElse toks(pv).IsWord("ALL")) AndAlso nx < toks.Count AndAlso toks(nx).Kind = JetTokKind.Num Then
                            ' TOP n becomes LIMIT n, which stops at exactly n rows. Jet also
                            ' returns every row that ties with the last one under the ORDER BY, so
                            ' with ties Jet can give more rows than this.
                            pendingLimit(depth) = toks(nx).Text
                            t.Text = ""
                            toks(nx).Text = ""
                            Dim nx2 As Integer = NextIdx(toks, nx)
                            ' PERCENT is only removed, so TOP 10 PERCENT returns 10 rows here. Jet
                            ' returns the top ten percent of the rows instead.
                            If nx2 < toks.Count AndAlso toks(nx2).IsWord("PERCENT") Then toks(nx2).Text = ""
                        ElseIf t.IsWord("LIKE") AndAlso nx < toks.Count AndAlso toks(nx).Kind = JetTokKind.Str Then
                            toks(nx).Text = toks(nx).Text.Replace("*", "%").Replace("?", "_")
                        ElseIf t.IsWord("DELETE") AndAlso nx < toks.Count Then
                            ' DELETE * FROM t / DELETE t.* FROM t
                            Dim fromIdx As Integer = nx
                            While fromIdx < toks.Count AndAlso Not toks(fromIdx).IsWord("FROM")
                                fromIdx += 1
                            End While
                            If fromIdx < toks.Count Then
                                For k As Integer = nx To fromIdx - 1
                                    toks(k).Text = ""
                                Next
                                toks(fromIdx).Text = " FROM"
                            ElseIf toks(nx).Kind = JetTokKind.Word OrElse toks(nx).Kind = JetTokKind.Quoted Then
                                ' DELETE t WHERE …
                                t.Text = "DELETE FROM"
                            End If
                        End If
                End Select
                i += 1
            End While
            Dim text As String = Join(toks)
            If pendingLimit.ContainsKey(0) Then text &= " LIMIT " & pendingLimit(0)
            Return text
        End Function

        ' Jet's & treats Null as an empty string; SQLite's || gives Null. Wrap name-like operands.
        Private Sub WrapConcatOperands(toks As List(Of JetTok), ampIdx As Integer)
            ' right operand first (indices to the left stay valid)
            Dim rs As Integer = NextIdx(toks, ampIdx)
            If rs < toks.Count AndAlso NeedsWrap(toks(rs)) Then
                Dim re As Integer = rs
                Dim nx As Integer = NextIdx(toks, rs)
                If toks(rs).IsSym("(") Then
                    re = MatchForward(toks, rs)
                ElseIf nx < toks.Count AndAlso toks(nx).IsSym("(") Then
                    re = MatchForward(toks, nx)
                Else
                    While NextIdx(toks, re) + 1 < toks.Count AndAlso toks(NextIdx(toks, re)).IsSym(".")
                        re = NextIdx(toks, NextIdx(toks, re))
                    End While
                End If
                toks.Insert(re + 1, New JetTok(JetTokKind.Sym, ",'')"))
                toks.Insert(rs, New JetTok(JetTokKind.Sym, "IFNULL("))
            End If
            Dim le As Integer = PrevIdx(toks, ampIdx)
            If le >= 0 AndAlso NeedsWrap(toks(le)) Then
                Dim ls As Integer = le
                If toks(le).IsSym(")") Then
                    ls = MatchBackward(toks, le)
                    Dim pv As Integer = PrevIdx(toks, ls)
                    If pv >= 0 AndAlso (toks(pv).Kind = JetTokKind.Word OrElse toks(pv).Text = "IFNULL(") AndAlso toks(pv).Text <> "IFNULL(" Then ls = pv
                    If pv >= 0 AndAlso toks(pv).Text = "IFNULL(" Then Return ' already wrapped
                Else
                    While PrevIdx(toks, ls) > 0 AndAlso toks(PrevIdx(toks, ls)).IsSym(".")
                        ls = PrevIdx(toks, PrevIdx(toks, ls))
                    End While
                End If
                toks.Insert(le + 1, New JetTok(JetTokKind.Sym, ",'')"))
                toks.Insert(ls, New JetTok(JetTokKind.Sym, "IFNULL("))
            End If
        End Sub

        Private Function NeedsWrap(t As JetTok) As Boolean
            If t.Text = ",'')" Then Return False
            Return t.Kind = JetTokKind.Word OrElse t.Kind = JetTokKind.Quoted OrElse (t.Kind = JetTokKind.Sym AndAlso (t.Text = ")" OrElse t.Text = "(" OrElse t.Text.StartsWith("@p")))
        End Function

        '----------------------------------------------------------------------------------- DDL

        ''' <summary>True when the statement is DDL that the translator runs itself.</summary>
        Public Function IsDdl(sql As String) As Boolean
            Dim s As String = sql.TrimStart().ToUpperInvariant()
            Return s.StartsWith("CREATE ") OrElse s.StartsWith("ALTER ") OrElse s.StartsWith("DROP ")
        End Function

        Private Class ColDef
            Public Name As String
            Public TypeSql As String       ' SQLite declared type with its column constraints
            Public IsCounter As Boolean
            Public Seed As Long = 1
            Public IsPk As Boolean
            Public Extra As String = ""    ' NOT NULL, DEFAULT …, UNIQUE
        End Class

        ''' <summary>Runs a Jet DDL statement on the SQLite connection.</summary>
        Public Function ExecuteDdl(conn As SqliteConnection, tx As SqliteTransaction, sql As String) As Integer
            Dim toks = Tokenize(sql.Trim().TrimEnd(";"c))
            toks.RemoveAll(Function(t) t.Kind = JetTokKind.Space)
            If toks.Count < 3 Then Throw New OleDbException("Syntax error in DDL statement: " & sql)
            If toks(0).IsWord("CREATE") AndAlso toks(1).IsWord("TABLE") Then
                CreateTable(conn, tx, toks)
            ElseIf toks(0).IsWord("CREATE") Then
                CreateIndex(conn, tx, toks, sql)
            ElseIf toks(0).IsWord("DROP") AndAlso toks(1).IsWord("TABLE") Then
                Exec(conn, tx, "DROP TABLE " & QuoteName(UnquoteName(toks(2).Text)))
            ElseIf toks(0).IsWord("DROP") AndAlso toks(1).IsWord("INDEX") Then
                Dim idx As String = UnquoteName(toks(2).Text)
                If toks.Count >= 5 AndAlso toks(3).IsWord("ON") Then idx = UnquoteName(toks(4).Text) & "_" & idx
                Exec(conn, tx, "DROP INDEX IF EXISTS " & QuoteName(idx))
            ElseIf toks(0).IsWord("ALTER") AndAlso toks(1).IsWord("TABLE") Then
                AlterTable(conn, tx, toks, sql)
            Else
                Throw New OleDbException("Syntax error in DDL statement: " & sql)
            End If
            Return 0
        End Function

        Private Sub Exec(conn As SqliteConnection, tx As SqliteTransaction, sql As String)
            Using cmd As New SqliteCommand(sql, conn)
                If tx IsNot Nothing Then cmd.Transaction = tx
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Function Scalar(conn As SqliteConnection, tx As SqliteTransaction, sql As String) As Object
            Using cmd As New SqliteCommand(sql, conn)
                If tx IsNot Nothing Then cmd.Transaction = tx
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ' Splits toks(from..to) at top-level commas.
        Private Function SplitTop(toks As List(Of JetTok), from As Integer, upto As Integer) As List(Of List(Of JetTok))
            Dim parts As New List(Of List(Of JetTok))
            Dim cur As New List(Of JetTok)
            Dim depth As Integer = 0
            For k As Integer = from To upto
                Dim t = toks(k)
                If t.IsSym("(") Then depth += 1
                If t.IsSym(")") Then depth -= 1
                If depth = 0 AndAlso t.IsSym(",") Then
                    parts.Add(cur)
                    cur = New List(Of JetTok)
                Else
                    cur.Add(t)
                End If
            Next
            If cur.Count > 0 Then parts.Add(cur)
            Return parts
        End Function

        ''' <summary>Jet column type (tokens from index k) to the SQLite declared type kept for it.</summary>
        Private Function ParseColumn(p As List(Of JetTok)) As ColDef
            Dim c As New ColDef With {.Name = UnquoteName(p(0).Text)}
            Dim k As Integer = 1
            Dim typeName As String = If(p.Count > 1 AndAlso p(1).Kind = JetTokKind.Word, p(1).Text.ToUpperInvariant(), "TEXT")
            If p.Count > 1 AndAlso p(1).Kind = JetTokKind.Word Then k = 2
            Dim args As New List(Of String)
            If k < p.Count AndAlso p(k).IsSym("(") Then
                k += 1
                While k < p.Count AndAlso Not p(k).IsSym(")")
                    If Not p(k).IsSym(",") Then args.Add(p(k).Text)
                    k += 1
                End While
                k += 1
            End If
            ' two-word types
            If typeName = "DOUBLE" AndAlso k < p.Count AndAlso p(k).IsWord("PRECISION") Then k += 1
            c.TypeSql = JetTypeToSqlite(typeName, args, c)
            ' the rest: constraints
            Dim extra As New StringBuilder
            While k < p.Count
                Dim t = p(k)
                If t.IsWord("PRIMARY") Then
                    c.IsPk = True
                    k += 2
                    Continue While
                ElseIf t.IsWord("CONSTRAINT") Then
                    k += 2
                    Continue While
                ElseIf t.IsWord("WITH") Then
                    k += 2 ' WITH COMPRESSION / COMP
                    Continue While
                ElseIf t.IsWord("NOT") AndAlso k + 1 < p.Count AndAlso p(k + 1).IsWord("NULL") Then
                    If Not c.IsCounter Then extra.Append(" NOT NULL")
                    k += 2
                    Continue While
                ElseIf t.IsWord("NULL") Then
                    k += 1
                    Continue While
                ElseIf t.IsWord("UNIQUE") Then
                    extra.Append(" UNIQUE")
                ElseIf t.IsWord("DEFAULT") AndAlso k + 1 < p.Count Then
                    Dim v As JetTok = p(k + 1)
                    Dim vt As String = v.Text
                    If v.IsWord("True") OrElse v.IsWord("Yes") Then vt = "-1"
                    If v.IsWord("False") OrElse v.IsWord("No") Then vt = "0"
                    If v.IsSym("-") AndAlso k + 2 < p.Count Then
                        vt = "-" & p(k + 2).Text
                        k += 1
                    End If
                    If v.IsSym("(") Then
                        Dim e As Integer = k + 1
                        Dim sub1 As New List(Of JetTok)
                        Dim d As Integer = 0
                        Do
                            If p(e).IsSym("(") Then d += 1
                            If p(e).IsSym(")") Then d -= 1
                            sub1.Add(p(e))
                            e += 1
                        Loop While d > 0 AndAlso e < p.Count
                        vt = Join(sub1)
                        k = e - 2
                    End If
                    extra.Append(" DEFAULT " & vt)
                    k += 2
                    Continue While
                End If
                k += 1
            End While
            c.Extra = extra.ToString()
            If c.TypeSql = YesNoType Then
                c.Extra = c.Extra.Replace(" NOT NULL", "")
                If c.Extra.Contains(" DEFAULT ") Then c.TypeSql = "YESNO NOT NULL ON CONFLICT REPLACE"
            End If
            Return c
        End Function

        ' A Jet Yes/No field holds no Null: a Null written to it is stored as No.
        Private Const YesNoType As String = "YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0"

        Private Function JetTypeToSqlite(typeName As String, args As List(Of String), c As ColDef) As String
            Select Case typeName
                Case "COUNTER", "AUTOINCREMENT", "IDENTITY"
                    c.IsCounter = True
                    ' Only the seed is read. A second argument, the increment in Jet's
                    ' COUNTER(seed, increment), is ignored, so numbers here always step by one,
                    ' unlike Jet, which applies the given increment.
                    If args.Count > 0 Then c.Seed = CLng(Val(args(0)))
                    Return "INTEGER"
                Case "TEXT", "VARCHAR", "CHAR", "CHARACTER", "STRING", "NVARCHAR", "NCHAR", "ALPHANUMERIC", "VARYING"
                    ' SQLite ignores the length in TEXT(n), so a string longer than n is stored
                    ' whole here, where Jet rejects it as too large for the field. NOCASE folds
                    ' only ASCII letters, so accented letters compare case-sensitively here,
                    ' unlike Jet's case-insensitive text comparison.
                    If args.Count > 0 Then Return "TEXT(" & args(0) & ") COLLATE NOCASE"
                    Return "TEXT(255) COLLATE NOCASE"
                Case "MEMO", "LONGTEXT", "LONGCHAR", "NOTE", "NTEXT"
                    Return "LONGTEXT COLLATE NOCASE"
                Case "YESNO", "BIT", "LOGICAL", "LOGICAL1", "BOOLEAN"
                    Return YesNoType
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP"
                    Return "DATETIME"
                Case "CURRENCY", "MONEY"
                    Return "CURRENCY"
                Case "DECIMAL", "NUMERIC", "DEC"
                    Return "DECIMAL" & If(args.Count > 0, "(" & String.Join(",", args) & ")", "")
                Case "LONG", "INTEGER", "INT", "INTEGER4"
                    ' SQLite checks no range for LONG, SHORT or BYTE, so a value that Jet would
                    ' refuse as an overflow for the field size is stored here as given.
                    Return "LONG"
                Case "SMALLINT", "SHORT", "INTEGER2"
                    Return "SHORT"
                Case "BYTE", "TINYINT", "INTEGER1"
                    Return "BYTE"
                Case "DOUBLE", "FLOAT", "FLOAT8", "NUMBER", "IEEEDOUBLE"
                    Return "DOUBLE"
                Case "SINGLE", "REAL", "FLOAT4", "IEEESINGLE"
                    Return "SINGLE"
                Case "LONGBINARY", "OLEOBJECT", "GENERAL", "IMAGE"
                    Return "LONGBINARY"
                Case "BINARY", "VARBINARY"
                    Return "BINARY" & If(args.Count > 0, "(" & args(0) & ")", "")
                Case "GUID", "UNIQUEIDENTIFIER"
                    Return "GUID"
                Case Else
                    Return typeName
            End Select
        End Function

        Private Function ColumnSql(c As ColDef, counterIsKey As Boolean) As String
            If c.IsCounter AndAlso counterIsKey Then Return QuoteName(c.Name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
            Return QuoteName(c.Name) & " " & c.TypeSql & c.Extra
        End Function

        ' The table body from column definitions and a key list.
        Private Function TableBody(cols As List(Of ColDef), pkCols As List(Of String), uniques As List(Of String)) As String
            Dim counter As ColDef = cols.FirstOrDefault(Function(x) x.IsCounter)
            Dim keys As New List(Of String)(pkCols)
            For Each c In cols
                If c.IsPk AndAlso Not keys.Contains(c.Name, StringComparer.OrdinalIgnoreCase) Then keys.Add(c.Name)
            Next
            ' a counter that is the key (or with no other key) becomes SQLite's INTEGER PRIMARY KEY AUTOINCREMENT
            Dim counterIsKey As Boolean = counter IsNot Nothing AndAlso (keys.Count = 0 OrElse (keys.Count = 1 AndAlso String.Equals(keys(0), counter.Name, StringComparison.OrdinalIgnoreCase)))
            Dim parts As New List(Of String)
            For Each c In cols
                Dim s As String = ColumnSql(c, counterIsKey AndAlso c Is counter)
                ' A counter that is not the table's only key becomes a plain UNIQUE INTEGER with
                ' no default. An insert that leaves it out therefore stores Null here, whereas Jet
                ' numbers every AutoNumber field.
                If c.IsCounter AndAlso Not (counterIsKey AndAlso c Is counter) Then s &= " UNIQUE"
                parts.Add(s)
            Next
            If Not counterIsKey AndAlso keys.Count > 0 Then parts.Add("PRIMARY KEY (" & String.Join(", ", keys.Select(Function(k) QuoteName(k))) & ")")
            For Each u In uniques
                parts.Add(u)
            Next
            Return "(" & String.Join(", ", parts) & ")"
        End Function

        Private Sub CreateTable(conn As SqliteConnection, tx As SqliteTransaction, toks As List(Of JetTok))
            Dim name As String = UnquoteName(toks(2).Text)
            Dim open As Integer = 3
            If Not toks(open).IsSym("(") Then Throw New OleDbException("Syntax error in CREATE TABLE statement.")
            Dim close As Integer = MatchForward(toks, open)
            Dim cols As New List(Of ColDef)
            Dim pk As New List(Of String)
            Dim uniques As New List(Of String)
            For Each p In SplitTop(toks, open + 1, close - 1)
                If p.Count = 0 Then Continue For
                Dim k As Integer = 0
                If p(0).IsWord("CONSTRAINT") Then k = 2
                If p(k).IsWord("PRIMARY") OrElse p(k).IsWord("UNIQUE") Then
                    Dim names As New List(Of String)
                    For Each t In p.Skip(k)
                        If t.Kind = JetTokKind.Word AndAlso Not (t.IsWord("PRIMARY") OrElse t.IsWord("KEY") OrElse t.IsWord("UNIQUE")) OrElse t.Kind = JetTokKind.Quoted Then names.Add(UnquoteName(t.Text))
                    Next
                    If p(k).IsWord("PRIMARY") Then
                        pk.AddRange(names)
                    Else
                        uniques.Add("UNIQUE (" & String.Join(", ", names.Select(Function(x) QuoteName(x))) & ")")
                    End If
                ElseIf p(k).IsWord("FOREIGN") OrElse p(k).IsWord("CHECK") Then
                    ' Jet relations are not enforced here
                Else
                    cols.Add(ParseColumn(p))
                End If
            Next
            Exec(conn, tx, "CREATE TABLE " & QuoteName(name) & " " & TableBody(cols, pk, uniques))
            Dim counter As ColDef = cols.FirstOrDefault(Function(x) x.IsCounter)
            If counter IsNot Nothing AndAlso counter.Seed <> 1 Then Reseed(conn, tx, name, counter.Seed)
        End Sub

        Private Sub Reseed(conn As SqliteConnection, tx As SqliteTransaction, table As String, seed As Long)
            Try
                Exec(conn, tx, "DELETE FROM sqlite_sequence WHERE name = " & QuoteString(table))
                Exec(conn, tx, "INSERT INTO sqlite_sequence (name, seq) VALUES (" & QuoteString(table) & ", " & (seed - 1).ToString(CultureInfo.InvariantCulture) & ")")
            Catch ex As SqliteException
                ' no AUTOINCREMENT column in this database yet
            End Try
        End Sub

        Private Sub CreateIndex(conn As SqliteConnection, tx As SqliteTransaction, toks As List(Of JetTok), sql As String)
            ' CREATE [UNIQUE] INDEX name ON table (cols) [WITH PRIMARY | DISALLOW NULL | IGNORE NULL]
            Dim k As Integer = 1
            Dim unique As Boolean = False
            If toks(k).IsWord("UNIQUE") Then
                unique = True
                k += 1
            End If
            If Not toks(k).IsWord("INDEX") Then Throw New OleDbException("Syntax error in CREATE statement: " & sql)
            Dim idx As String = UnquoteName(toks(k + 1).Text)
            Dim table As String = UnquoteName(toks(k + 3).Text)
            Dim open As Integer = k + 4
            Dim close As Integer = MatchForward(toks, open)
            Dim cols As New List(Of String)
            For Each p In SplitTop(toks, open + 1, close - 1)
                Dim s As String = QuoteName(UnquoteName(p(0).Text))
                If p.Count > 1 AndAlso (p(1).IsWord("DESC") OrElse p(1).IsWord("ASC")) Then s &= " " & p(1).Text
                cols.Add(s)
            Next
            ' Only WITH PRIMARY is acted on. DISALLOW NULL is ignored, so Null values are still
            ' accepted in the indexed columns, where Jet rejects them.
            Dim withPrimary As Boolean = toks.Skip(close).Any(Function(t) t.IsWord("PRIMARY"))
            If withPrimary Then
                RebuildTable(conn, tx, table, Nothing, Nothing, Nothing, cols.Select(Function(x) UnquoteName(x.Split(" "c)(0))).ToList())
                Return
            End If
            Exec(conn, tx, "CREATE " & If(unique, "UNIQUE ", "") & "INDEX " & QuoteName(table & "_" & idx) & " ON " & QuoteName(table) & " (" & String.Join(", ", cols) & ")")
        End Sub

        Private Sub AlterTable(conn As SqliteConnection, tx As SqliteTransaction, toks As List(Of JetTok), sql As String)
            Dim table As String = UnquoteName(toks(2).Text)
            Dim verb As JetTok = toks(3)
            Dim k As Integer = 4
            If verb.IsWord("ADD") Then
                If toks(k).IsWord("CONSTRAINT") Then
                    ' ADD CONSTRAINT name PRIMARY KEY (cols) / UNIQUE (cols)
                    Dim names As New List(Of String)
                    Dim open As Integer = toks.FindIndex(k, Function(t) t.IsSym("("))
                    For j As Integer = open + 1 To MatchForward(toks, open) - 1
                        If Not toks(j).IsSym(",") Then names.Add(UnquoteName(toks(j).Text))
                    Next
                    If toks.Skip(k).Any(Function(t) t.IsWord("PRIMARY")) Then
                        RebuildTable(conn, tx, table, Nothing, Nothing, Nothing, names)
                    Else
                        Exec(conn, tx, "CREATE UNIQUE INDEX " & QuoteName(table & "_" & UnquoteName(toks(k + 1).Text)) & " ON " & QuoteName(table) & " (" & String.Join(", ", names.Select(Function(x) QuoteName(x))) & ")")
                    End If
                    Return
                End If
                If toks(k).IsWord("COLUMN") Then k += 1
                For Each p In SplitTop(toks, k, toks.Count - 1)
                    Dim c As ColDef = ParseColumn(p)
                    If c.IsCounter OrElse c.IsPk Then
                        RebuildTable(conn, tx, table, c, Nothing, Nothing, Nothing)
                    Else
                        Exec(conn, tx, "ALTER TABLE " & QuoteName(table) & " ADD COLUMN " & ColumnSql(c, False))
                    End If
                Next
            ElseIf verb.IsWord("ALTER") Then
                If toks(k).IsWord("COLUMN") Then k += 1
                Dim c As ColDef = ParseColumn(toks.Skip(k).ToList())
                Dim existing = TableColumns(conn, tx, table)
                Dim old = existing.FirstOrDefault(Function(x) String.Equals(x.Name, c.Name, StringComparison.OrdinalIgnoreCase))
                If old Is Nothing Then Throw New OleDbException("Field '" & c.Name & "' does not exist in table '" & table & "'.")
                If c.IsCounter AndAlso old.IsCounter Then
                    ' COUNTER(n) on the counter column reseeds it
                    Reseed(conn, tx, table, c.Seed)
                    Return
                End If
                RebuildTable(conn, tx, table, Nothing, Nothing, c, Nothing)
                If c.IsCounter AndAlso c.Seed <> 1 Then Reseed(conn, tx, table, c.Seed)
            ElseIf verb.IsWord("DROP") Then
                If toks(k).IsWord("CONSTRAINT") Then
                    ' The constraint is left in place and no error is raised, unlike Jet, which
                    ' removes the named key or index.
                    Return ' key and index constraints are not kept apart here
                End If
                If toks(k).IsWord("COLUMN") Then k += 1
                Dim col As String = UnquoteName(toks(k).Text)
                ' drop indexes on the column first
                For Each ix In IndexesOn(conn, tx, table, col)
                    Exec(conn, tx, "DROP INDEX " & QuoteName(ix))
                Next
                Dim existing = TableColumns(conn, tx, table)
                Dim old = existing.FirstOrDefault(Function(x) String.Equals(x.Name, col, StringComparison.OrdinalIgnoreCase))
                If old Is Nothing Then Throw New OleDbException("Field '" & col & "' does not exist in table '" & table & "'.")
                If old.IsPk OrElse old.IsCounter Then
                    RebuildTable(conn, tx, table, Nothing, col, Nothing, Nothing)
                Else
                    Try
                        Exec(conn, tx, "ALTER TABLE " & QuoteName(table) & " DROP COLUMN " & QuoteName(old.Name))
                    Catch ex As SqliteException
                        ' SQLite drops no UNIQUE column in place
                        RebuildTable(conn, tx, table, Nothing, col, Nothing, Nothing)
                    End Try
                End If
            ElseIf verb.IsWord("RENAME") Then
                If toks(k).IsWord("COLUMN") Then
                    Exec(conn, tx, "ALTER TABLE " & QuoteName(table) & " RENAME COLUMN " & QuoteName(UnquoteName(toks(k + 1).Text)) & " TO " & QuoteName(UnquoteName(toks(k + 3).Text)))
                Else
                    Exec(conn, tx, "ALTER TABLE " & QuoteName(table) & " RENAME TO " & QuoteName(UnquoteName(toks(k + 1).Text)))
                End If
            Else
                Throw New OleDbException("Syntax error in ALTER TABLE statement: " & sql)
            End If
        End Sub

        ''' <summary>The columns of a table as column definitions, read back from SQLite.</summary>
        Private Function TableColumns(conn As SqliteConnection, tx As SqliteTransaction, table As String) As List(Of ColDef)
            Dim createSql As String = TryCast(Scalar(conn, tx, "SELECT sql FROM sqlite_master WHERE type='table' AND name = " & QuoteString(table) & " COLLATE NOCASE"), String)
            If createSql Is Nothing Then Throw New OleDbException("The Microsoft Jet database engine cannot find the input table or query '" & table & "'.")
            Dim auto As Boolean = createSql.ToUpperInvariant().Contains("AUTOINCREMENT")
            Dim cols As New List(Of ColDef)
            Using cmd As New SqliteCommand("PRAGMA table_info(" & QuoteName(table) & ")", conn)
                If tx IsNot Nothing Then cmd.Transaction = tx
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim c As New ColDef With {.Name = CStr(r("name"))}
                        Dim typ As String = If(IsDBNull(r("type")), "", CStr(r("type")))
                        Dim pkNo As Long = Convert.ToInt64(r("pk"))
                        c.IsPk = pkNo > 0
                        If c.IsPk AndAlso auto AndAlso typ.ToUpperInvariant() = "INTEGER" Then c.IsCounter = True
                        Dim u As String = typ.ToUpperInvariant()
                        If u.StartsWith("TEXT") OrElse u = "LONGTEXT" Then typ &= " COLLATE NOCASE"
                        c.TypeSql = typ
                        Dim extra As String = ""
                        If u = "YESNO" Then
                            c.TypeSql = "YESNO NOT NULL ON CONFLICT REPLACE"
                            extra = " DEFAULT " & If(IsDBNull(r("dflt_value")), "0", CStr(r("dflt_value")))
                        Else
                            If Convert.ToInt64(r("notnull")) <> 0 AndAlso Not c.IsCounter Then extra &= " NOT NULL"
                            If Not IsDBNull(r("dflt_value")) Then extra &= " DEFAULT " & CStr(r("dflt_value"))
                        End If
                        c.Extra = extra
                        cols.Add(c)
                    End While
                End Using
            End Using
            Return cols
        End Function

        Private Function IndexesOn(conn As SqliteConnection, tx As SqliteTransaction, table As String, col As String) As List(Of String)
            Dim result As New List(Of String)
            Dim names As New List(Of String)
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='index' AND sql IS NOT NULL AND tbl_name = " & QuoteString(table) & " COLLATE NOCASE", conn)
                If tx IsNot Nothing Then cmd.Transaction = tx
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        names.Add(CStr(r(0)))
                    End While
                End Using
            End Using
            For Each ix In names
                Using cmd As New SqliteCommand("PRAGMA index_info(" & QuoteName(ix) & ")", conn)
                    If tx IsNot Nothing Then cmd.Transaction = tx
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            If String.Equals(CStr(r("name")), col, StringComparison.OrdinalIgnoreCase) Then result.Add(ix)
                        End While
                    End Using
                End Using
            Next
            Return result.Distinct().ToList()
        End Function

        ''' <summary>SQLite cannot change a column's type or key in place: build the table anew and copy the rows.</summary>
        Private Sub RebuildTable(conn As SqliteConnection, tx As SqliteTransaction, table As String, addCol As ColDef, dropCol As String, alterCol As ColDef, newKey As List(Of String))
            ' all or nothing: a failed copy (say, repeated values for a new key) leaves the table as it was
            Exec(conn, tx, "SAVEPOINT jetrebuild")
            Try
                RebuildSteps(conn, tx, table, addCol, dropCol, alterCol, newKey)
                Exec(conn, tx, "RELEASE jetrebuild")
            Catch
                Exec(conn, tx, "ROLLBACK TO jetrebuild")
                Exec(conn, tx, "RELEASE jetrebuild")
                Throw
            End Try
        End Sub

        Private Sub RebuildSteps(conn As SqliteConnection, tx As SqliteTransaction, table As String, addCol As ColDef, dropCol As String, alterCol As ColDef, newKey As List(Of String))
            Dim cols = TableColumns(conn, tx, table)
            Dim realName As String = CStr(Scalar(conn, tx, "SELECT name FROM sqlite_master WHERE type='table' AND name = " & QuoteString(table) & " COLLATE NOCASE"))
            Dim copyCols As New List(Of String)
            Dim keys As New List(Of String)
            If newKey IsNot Nothing Then
                keys.AddRange(newKey)
                For Each c In cols
                    If Not newKey.Contains(c.Name, StringComparer.OrdinalIgnoreCase) Then c.IsPk = False
                Next
            End If
            If dropCol IsNot Nothing Then cols.RemoveAll(Function(c) String.Equals(c.Name, dropCol, StringComparison.OrdinalIgnoreCase))
            For Each c In cols
                copyCols.Add(QuoteName(c.Name))
            Next
            If alterCol IsNot Nothing Then
                Dim ix As Integer = cols.FindIndex(Function(c) String.Equals(c.Name, alterCol.Name, StringComparison.OrdinalIgnoreCase))
                alterCol.Name = cols(ix).Name
                If Not alterCol.IsPk AndAlso cols(ix).IsPk AndAlso Not alterCol.IsCounter Then alterCol.IsPk = True
                If alterCol.IsCounter OrElse alterCol.IsPk Then
                    For Each c In cols
                        If c IsNot cols(ix) Then
                            If alterCol.IsPk Then c.IsPk = False
                            If alterCol.IsCounter Then c.IsCounter = False
                        End If
                    Next
                End If
                cols(ix) = alterCol
            End If
            If addCol IsNot Nothing Then
                If addCol.IsPk OrElse addCol.IsCounter Then
                    For Each c In cols
                        If addCol.IsPk Then c.IsPk = False
                        If addCol.IsCounter Then c.IsCounter = False
                    Next
                End If
                cols.Add(addCol)
            End If
            Dim seq As Object = Nothing
            Try
                seq = Scalar(conn, tx, "SELECT seq FROM sqlite_sequence WHERE name = " & QuoteString(realName))
            Catch ex As SqliteException
            End Try
            ' keep the indexes that do not name a dropped column
            Dim indexSql As New List(Of String)
            Using cmd As New SqliteCommand("SELECT name, sql FROM sqlite_master WHERE type='index' AND sql IS NOT NULL AND tbl_name = " & QuoteString(realName), conn)
                If tx IsNot Nothing Then cmd.Transaction = tx
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        indexSql.Add(CStr(r(1)))
                    End While
                End Using
            End Using
            If dropCol IsNot Nothing Then
                For Each ix In IndexesOn(conn, tx, realName, dropCol)
                    indexSql.RemoveAll(Function(s) s.Contains(QuoteName(ix)))
                Next
            End If
            Dim tmp As String = realName & "_jetrebuild"
            Dim pk As New List(Of String)(keys)
            Exec(conn, tx, "CREATE TABLE " & QuoteName(tmp) & " " & TableBody(cols, pk, New List(Of String)))
            Dim counter = cols.FirstOrDefault(Function(c) c.IsCounter)
            Dim counterNew As Boolean = counter IsNot Nothing AndAlso (counter Is addCol)
            Dim colList As String = String.Join(", ", copyCols)
            If counter IsNot Nothing AndAlso counter Is alterCol Then
                ' existing values stay; rows without a value get a number from the counter
                Exec(conn, tx, "INSERT INTO " & QuoteName(tmp) & " (" & colList & ") SELECT " & colList & " FROM " & QuoteName(realName) & " WHERE " & QuoteName(counter.Name) & " IS NOT NULL")
                Dim others As String = String.Join(", ", copyCols.Where(Function(x) x <> QuoteName(counter.Name)))
                If others.Length > 0 Then Exec(conn, tx, "INSERT INTO " & QuoteName(tmp) & " (" & others & ") SELECT " & others & " FROM " & QuoteName(realName) & " WHERE " & QuoteName(counter.Name) & " IS NULL")
            Else
                Exec(conn, tx, "INSERT INTO " & QuoteName(tmp) & " (" & colList & ") SELECT " & colList & " FROM " & QuoteName(realName))
            End If
            Exec(conn, tx, "DROP TABLE " & QuoteName(realName))
            Exec(conn, tx, "ALTER TABLE " & QuoteName(tmp) & " RENAME TO " & QuoteName(realName))
            If seq IsNot Nothing AndAlso Not IsDBNull(seq) AndAlso counter IsNot Nothing AndAlso Not counterNew Then
                Reseed(conn, tx, realName, Convert.ToInt64(seq) + 1)
            End If
            For Each s In indexSql
                Try
                    Exec(conn, tx, s)
                Catch ex As SqliteException
                End Try
            Next
        End Sub

    End Module

End Namespace
