' Stands in for System.Data.OleDb (Mono's throws NotImplementedException from every member) and hands
' the work to SQLite: "File Name = x.udl" opens the SQLite file named by the UDL's Data Source (through
' Mono.Data.Sqlite), and the ACE provider's "Data Source=f.xlsx" reads sheets through ExcelDataReader.
' Only the members the project's code calls. TSql.vb rewrites the T-SQL.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Private ReadOnly cs As String
        Friend Db As Mono.Data.Sqlite.SqliteConnection
        Friend Excel As String

        Public Sub New(connectionString As String)
            cs = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Db IsNot Nothing OrElse Excel IsNot Nothing, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim udl = Part(cs, "File Name")
            If udl Is Nothing Then
                Excel = Local(Part(cs, "Data Source"))
                Return
            End If
            udl = Local(udl)
            ' A UDL is "[oledb]", a comment line, then the init string, whose Data Source names the database.
            Dim init = IO.File.ReadAllLines(udl).Last(Function(l) l.Trim() <> "")
            Dim file = IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(udl)), Local(Part(init, "Data Source")))
            Dim c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            c.Open()
            Db = c
        End Sub

        Public Sub Close()
            If Db IsNot Nothing Then Db.Dispose()
            Db = Nothing
            Excel = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction With {.Connection = Me, .Tx = Db.BeginTransaction()}
        End Function

        Private Shared Function Part(s As String, key As String) As String
            For Each kv In s.Split(";"c)
                Dim p = kv.IndexOf("="c)
                If p > 0 AndAlso kv.Substring(0, p).Trim().Equals(key, StringComparison.OrdinalIgnoreCase) Then Return kv.Substring(p + 1).Trim().Trim(""""c)
            Next
            Return Nothing
        End Function

        Private Shared Function Local(path As String) As String
            Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, Optional connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' The SQLite command for one execution: T-SQL rewritten, "?" bound by position as @p0, @p1, ...
        Friend Function Sqlite() As Mono.Data.Sqlite.SqliteCommand
            If Connection Is Nothing OrElse Connection.Db Is Nothing Then Throw New InvalidOperationException("The command needs an open connection.")
            Dim c = Connection.Db.CreateCommand()
            c.CommandText = TSql.Rewrite(CommandText)
            For i = 0 To Parameters.Count - 1
                c.Parameters.AddWithValue("@p" & i, TSql.Value(Parameters(i).Value))
            Next
            Return c
        End Function

        ' Rows inserted, updated or deleted (0 for DDL, which SQLite's own count would give the last DML's).
        Public Function ExecuteNonQuery() As Integer
            Using c = Sqlite(), n = Connection.Db.CreateCommand()
                n.CommandText = "SELECT total_changes()"
                Dim before = CLng(n.ExecuteScalar())
                c.ExecuteNonQuery()
                Return CInt(CLng(n.ExecuteScalar()) - before)
            End Using
        End Function

        ' A batch answers its last SELECT: first column of its first row, Nothing when it has no row.
        Public Function ExecuteScalar() As Object
            Using c = Sqlite(), r = c.ExecuteReader()
                Dim v As Object = Nothing
                Do
                    If r.FieldCount > 0 Then v = If(r.Read(), Cell(r.GetValue(0), ColumnType(r, 0)), Nothing)
                Loop While r.NextResult()
                Return v
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Me)
        End Function

        ' Runs the query and loads all its rows (a repeated column name gets 1, 2, ... appended, as ADO.NET
        ' adapters do), so no SQLite statement stays open after it.
        Friend Function Load(table As DataTable) As Integer
            Using c = Sqlite(), r = c.ExecuteReader()
                For i = 0 To r.FieldCount - 1
                    Dim name = r.GetName(i), k = 0
                    Do While table.Columns.Contains(name & If(k = 0, "", CStr(k)))
                        k += 1
                    Loop
                    table.Columns.Add(name & If(k = 0, "", CStr(k)), ColumnType(r, i))
                Next
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    r.GetValues(v)
                    table.Rows.Add(v)
                End While
                Return table.Rows.Count
            End Using
        End Function

        ' DECIMAL columns (stored as REAL, see TSql) and computed numbers come back as Decimal, as from SQL Server.
        Private Shared Function ColumnType(r As Mono.Data.Sqlite.SqliteDataReader, i As Integer) As Type
            Dim decl = r.GetDataTypeName(i), t = r.GetFieldType(i)
            Return If(decl.StartsWith("DECIMAL", StringComparison.OrdinalIgnoreCase) OrElse (decl = "" AndAlso (t Is GetType(Long) OrElse t Is GetType(Double))), GetType(Decimal), t)
        End Function

        Private Shared Function Cell(v As Object, t As Type) As Object
            Return If(t Is GetType(Decimal) AndAlso Not IsDBNull(v), CDec(v), v)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' SQLite runs every command of the connection inside its open transaction; Connection is Nothing once it ended.
    Public Class OleDbTransaction
        Public Property Connection As OleDbConnection
        Friend Tx As Mono.Data.Sqlite.SqliteTransaction

        Public Sub Commit()
            Tx.Commit()
            Connection = Nothing
        End Sub

        Public Sub Rollback()
            Tx.Rollback()
            Connection = Nothing
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    ' Names given to AddWithValue are ignored: OLE DB binds "?" by position.
    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.Value = value}
            Add(p)
            Return p
        End Function
    End Class

    ' The rows are all read when the command runs, so no SQLite statement stays open: other commands, on
    ' this connection or another, read and write meanwhile as they would on SQL Server.
    Public Class OleDbDataReader
        Private ReadOnly table As New DataTable() With {.Locale = Globalization.CultureInfo.InvariantCulture}
        Private row As Integer = -1

        Friend Sub New(command As OleDbCommand)
            command.Load(table)
        End Sub

        Public Function Read() As Boolean
            row += 1
            Return row < table.Rows.Count
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return table.Rows(row)(name)
            End Get
        End Property

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Private ReadOnly cmd As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            cmd = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            cmd = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ' Opens and closes the connection itself when it is closed, as ADO.NET adapters do.
        Public Function Fill(dataTable As DataTable) As Integer
            Dim cn = cmd.Connection, opened = cn.State = ConnectionState.Closed
            If opened Then cn.Open()
            Try
                Return If(cn.Excel Is Nothing, cmd.Load(dataTable), Sheet(cn.Excel, cmd.CommandText, dataTable))
            Finally
                If opened Then cn.Close()
            End Try
        End Function

        ' SELECT * FROM [Sheet$]: the sheet's rows, its first row giving the column names (F1, F2, ... where empty).
        Private Shared Function Sheet(file As String, sql As String, table As DataTable) As Integer
            Dim name = Text.RegularExpressions.Regex.Match(sql, "\[(.*)\$\]").Groups(1).Value
            Using s = IO.File.Open(file, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite), x = ExcelDataReader.ExcelReaderFactory.CreateReader(s)
                Do
                    If x.Name.Equals(name, StringComparison.OrdinalIgnoreCase) AndAlso x.Read() Then
                        For i = 0 To x.FieldCount - 1
                            table.Columns.Add(If(x.GetValue(i), "F" & (i + 1)).ToString(), GetType(Object))
                        Next
                        While x.Read()
                            Dim row(x.FieldCount - 1) As Object
                            For i = 0 To x.FieldCount - 1
                                row(i) = x.GetValue(i)
                            Next
                            If row.Any(Function(v) v IsNot Nothing) Then table.Rows.Add(row)
                        End While
                        Return table.Rows.Count
                    End If
                Loop While x.NextResult()
            End Using
            Throw New InvalidOperationException("'" & name & "$' is not a sheet of " & file & ".")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>
    ''' Not part of OLE DB: the stand-in's own helper that makes a new database. It writes a UTF-16 UDL
    ''' whose Data Source is dbPath and runs the T-SQL schema file (statements ended by ";" or GO lines)
    ''' on it through OleDbCommand.
    ''' </summary>
    Public Class SqliteSetup
        Public Shared Sub CreateDatabase(udlPath As String, dbPath As String, schemaPath As String)
            IO.File.WriteAllText(udlPath, "[oledb]" & vbCrLf & "; Everything after this line is an OLE DB initstring" & vbCrLf &
                                 "Provider=SQLOLEDB.1;Persist Security Info=False;Data Source=" & IO.Path.GetFullPath(dbPath) & vbCrLf, Text.Encoding.Unicode)
            IO.File.WriteAllBytes(dbPath, New Byte() {})
            Using cn As New OleDbConnection("File Name = " & udlPath)
                cn.Open()
                Dim schema = Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(schemaPath), "(?im)^\s*GO\s*$", ";")
                Call New OleDbCommand("BEGIN;" & schema & vbLf & ";COMMIT;", cn).ExecuteNonQuery()
            End Using
        End Sub
    End Class

End Namespace
