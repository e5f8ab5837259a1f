' Stands in for System.Data.OleDb (Mono's throws NotImplementedException): turns the T-SQL the project's
' code sends into SQLite's dialect, token by token, and the values it binds into what SQLite stores.
' Only the constructs the code uses (tables.md, "T-SQL used") and the DDL of the schema file.
Namespace Global.System.Data.OleDb

    Friend Class TSql
        Private Shared ReadOnly Tokens As New Text.RegularExpressions.Regex("--[^\n]*|'(?:[^']|'')*'|\[[^\]]*\]|""[^""]*""|[\w@#$]+|\s+|.", Text.RegularExpressions.RegexOptions.Singleline)
        Private Shared ReadOnly DateOnly As New Text.RegularExpressions.Regex("^\d{4}-\d\d-\d\d$")
        Private Const Now As String = "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))"

        Friend Shared Function Rewrite(sql As String) As String
            Dim t = Tokens.Matches(sql).Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Value).ToList()
            Dim at = Function(k As Integer) If(k < t.Count, t(k).ToUpperInvariant(), "")
            Dim i = 0, n = 0
            For i = 0 To t.Count - 1
                If t(i) = "?" Then t(i) = "@p" & n : n += 1
            Next
            ' DECLARE @v type = (expr): the declaration goes and each later @v becomes (expr).
            Dim vars As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
            i = 0
            While i < t.Count
                If at(i) = "DECLARE" Then
                    Dim s = Skip(t, t.IndexOf("=", i) + 1), e = If(t(s) = "(", Scan(t, s + 1), s)
                    vars(t(Skip(t, i + 1))) = t.GetRange(s, e - s + 1)
                    t.RemoveRange(i, e - i + 1)
                ElseIf vars.ContainsKey(t(i)) Then
                    Dim v = vars(t(i))
                    t.RemoveAt(i)
                    t.InsertRange(i, v)
                    i += v.Count
                Else
                    i += 1
                End If
            End While
            Dim ddl = False, autoinc = False
            i = 0
            While i < t.Count
                Dim w = at(i), nx = Skip(t, i + 1)
                Select Case w
                    Case "'TRUE'" : t(i) = "1"
                    Case "'FALSE'" : t(i) = "0"
                    Case ";" : ddl = False
                    Case "CREATE" : ddl = at(nx) = "TABLE"
                    Case "ISNULL" : t(i) = "IFNULL"
                    Case "LEN" : t(i) = "LENGTH"
                    Case "SCOPE_IDENTITY" : t(i) = "LAST_INSERT_ROWID"
                    Case "@@IDENTITY" : t(i) = "LAST_INSERT_ROWID()"
                    Case "GETDATE", "SYSDATETIME"
                        t(i) = Now
                        t.RemoveRange(nx, Scan(t, nx + 1) - nx + 1)
                    Case "TOP"
                        ' TOP n -> LIMIT n at the end of its SELECT: before the ")" closing it, ";" or the end.
                        t.Insert(Scan(t, i, ";"), " LIMIT " & t(nx))
                        t.RemoveRange(i, nx - i + 1)
                        Continue While
                    Case "LEFT"
                        If at(nx) = "(" Then
                            t(i) = "SUBSTR"
                            t(Scan(t, nx + 1, ",")) = ",1,"
                        End If
                    Case "CONVERT"
                        ' CONVERT(VARCHAR(n), x) -> SUBSTR(x,1,n); CONVERT(DECIMAL(p,s), x) -> ROUND(x,s)
                        Dim c = Scan(t, nx + 1, ",")
                        Dim m = Text.RegularExpressions.Regex.Match(String.Concat(t.GetRange(nx + 1, c - nx - 1)), "(\w+)\s*\(\s*(\d+)\s*(?:,\s*(\d+))?")
                        Dim txt = m.Groups(1).Value.ToUpperInvariant().Contains("CHAR")
                        t.Insert(Scan(t, c + 1), If(txt, ",1," & m.Groups(2).Value, "," & m.Groups(3).Value))
                        t.RemoveRange(nx + 1, c - nx)
                        t(i) = If(txt, "SUBSTR", "ROUND")
                    Case "+"
                        ' String concatenation only beside a string literal; every other + stays numeric.
                        If t(Prev(t, i)).StartsWith("'") OrElse at(nx).StartsWith("'") Then t(i) = "||"
                    Case "INSERT"
                        ' INSERT INTO t (columns) (SELECT ...): SQLite takes the SELECT without its parentheses.
                        Dim p = Skip(t, Scan(t, t.IndexOf("(", i) + 1) + 1)
                        If at(p) = "(" AndAlso at(Skip(t, p + 1)) = "SELECT" Then
                            t(Scan(t, p + 1)) = ""
                            t(p) = ""
                        End If
                    Case "IDENTITY"
                        ' INT IDENTITY(1,1) PRIMARY KEY -> INTEGER PRIMARY KEY AUTOINCREMENT
                        If ddl Then
                            t(Prev(t, i)) = "INTEGER"
                            t.RemoveRange(i, Scan(t, nx + 1) - i + 1)
                            autoinc = True
                            Continue While
                        End If
                    Case "KEY"
                        If autoinc Then t(i) = "KEY AUTOINCREMENT" : autoinc = False
                    Case "MAX"
                        ' NVARCHAR(MAX), VARBINARY(MAX) -> NVARCHAR, VARBINARY
                        If ddl AndAlso t(Prev(t, i)) = "(" Then
                            i = Prev(t, i)
                            t.RemoveRange(i, nx - i + 1)
                            Continue While
                        End If
                    Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "NTEXT", "TEXT", "DECIMAL"
                        ' Text compares without case, as under SQL Server's default collation. DECIMAL becomes
                        ' "DECIMAL REAL": REAL affinity stores 18 as 18.0, so 18/100 is not integer division
                        ' (OleDbCommand reads it back as Decimal).
                        If ddl AndAlso w = "DECIMAL" Then
                            t(i) &= " REAL"
                        ElseIf ddl Then
                            t.Insert(If(at(nx) = "(", Scan(t, nx + 1), i) + 1, " COLLATE NOCASE")
                        End If
                    Case Else
                        ' A date literal 'yyyy-MM-dd' is stored like a DateTime parameter of that day.
                        If w.StartsWith("'") AndAlso DateOnly.IsMatch(w.Trim("'"c)) Then t(i) = t(i).Insert(11, " 00:00:00")
                End Select
                i += 1
            End While
            Return String.Concat(t)
        End Function

        ' SQL Server's values as SQLite stores them: BIT as 1/0 (also the text 'True'/'False' that CStr(Boolean)
        ' gives), DECIMAL as REAL, dates as sortable text "yyyy-MM-dd HH:mm:ss[.fff]".
        Friend Shared Function Value(v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is Decimal Then Return CDbl(v)
            If TypeOf v Is Date Then Return CDate(v).ToString(If(CDate(v).Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), Globalization.CultureInfo.InvariantCulture)
            If Not TypeOf v Is String Then Return v
            Select Case CStr(v).ToUpperInvariant()
                Case "TRUE" : Return 1
                Case "FALSE" : Return 0
            End Select
            Return If(DateOnly.IsMatch(CStr(v)), v & " 00:00:00", v)
        End Function

        ' Index of the first token from i on that is one of stops at depth 0, or of the ")" that closes the
        ' group i is in (so Scan(t, p + 1) is the ")" matching the "(" at p); t.Count when there is none.
        Private Shared Function Scan(t As List(Of String), i As Integer, ParamArray stops() As String) As Integer
            Dim d = 0
            For k = i To t.Count - 1
                If d = 0 AndAlso stops.Contains(t(k)) Then Return k
                If t(k) = "(" Then d += 1
                If t(k) = ")" Then d -= 1
                If d < 0 Then Return k
            Next
            Return t.Count
        End Function

        ' Next token from i on that is not blank or a comment.
        Private Shared Function Skip(t As List(Of String), i As Integer) As Integer
            Do While i < t.Count AndAlso (t(i).Trim() = "" OrElse t(i).StartsWith("--"))
                i += 1
            Loop
            Return i
        End Function

        Private Shared Function Prev(t As List(Of String), i As Integer) As Integer
            Do
                i -= 1
            Loop While i > 0 AndAlso (t(i).Trim() = "" OrElse t(i).StartsWith("--"))
            Return Math.Max(i, 0)
        End Function
    End Class

End Namespace
