' Stand-in for SQL Server, database side: runs the project's T-SQL on SQLite (Mono.Data.Sqlite) the way
' SQL Server would, and stores values as SQL Server's column types hold them. Written for this project.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>A result column. Kind: I int, L bigint, B bit, F float, M decimal, D datetime, S nvarchar.</summary>
Friend Class Col
    Public Name As String, Kind As Char, Prec As Byte = 18, Scale As Byte, Max As Boolean
End Class

''' <summary>What one statement gave back: a result set (Cols, Rows), a row count, or an error.</summary>
Friend Class StmtResult
    Public Cols As List(Of Col), Rows As New List(Of Object()), Count As Long, Counted As Boolean, Err As String
End Class

''' <summary>tsql_cv(column type, value): the value as SQL Server stores it in that column type, or NULL if it does not convert.</summary>
<SqliteFunction(Name:="tsql_cv", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class TSqlConvert
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return SqliteSession.Store(CStr(args(0)), args(1))
    End Function
End Class

Friend Class SqliteSession
    Implements IDisposable
    Private Shared ReadOnly Gate As New Object
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly _db As SqliteConnection

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(TSqlConvert))
    End Sub

    Public Sub New(dbFile As String)
        _db = New SqliteConnection("Data Source=" & dbFile & ";Version=3")
        _db.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _db.Dispose()
    End Sub

    ''' <summary>Runs a batch statement by statement; stops at the first statement that fails.</summary>
    Public Function Run(sql As String, params As List(Of KeyValuePair(Of String, Object))) As List(Of StmtResult)
        Dim results As New List(Of StmtResult)
        SyncLock Gate
            For Each stmt In Statements(sql)
                Dim r As New StmtResult
                results.Add(r)
                Try
                    ' T-SQL has no positional ? placeholders (SQLite would bind them).
                    If Regex.IsMatch(Regex.Replace(stmt, "'(?:[^']|'')*'", ""), "\?") Then Throw New InvalidOperationException("Incorrect syntax near '?'.")
                    Using cmd As New SqliteCommand(stmt, _db)
                        For Each p In If(params, New List(Of KeyValuePair(Of String, Object)))
                            Dim v = p.Value
                            If TypeOf v Is Date Then v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss", Inv)
                            If TypeOf v Is Decimal Then v = CDbl(v)
                            cmd.Parameters.AddWithValue(p.Key, v)
                        Next
                        Using rd = cmd.ExecuteReader()
                            If rd.FieldCount > 0 Then ReadRows(rd, r)
                            r.Count = If(r.Cols Is Nothing, Math.Max(rd.RecordsAffected, 0), r.Rows.Count)
                        End Using
                    End Using
                    r.Counted = r.Cols IsNot Nothing OrElse Regex.IsMatch(stmt, "^\s*(INSERT|UPDATE|DELETE)\b", RegexOptions.IgnoreCase)
                    If Regex.IsMatch(stmt, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then AddTriggers()
                Catch ex As Exception
                    r.Err = ex.Message.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries).Last() ' SQLite's own line
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    Private Shared Sub ReadRows(rd As SqliteDataReader, r As StmtResult)
        Dim n = rd.FieldCount
        r.Cols = New List(Of Col)
        For i = 0 To n - 1
            r.Cols.Add(New Col With {.Name = rd.GetName(i), .Kind = DeclKind(rd.GetDataTypeName(i))})
            Dim m = Regex.Match(rd.GetDataTypeName(i), "\((\d+)\s*(?:,\s*(\d+))?\)")
            If r.Cols(i).Kind = "M"c AndAlso m.Success Then r.Cols(i).Prec = CByte(m.Groups(1).Value) : r.Cols(i).Scale = CByte(Val(m.Groups(2).Value))
        Next
        While rd.Read()
            Dim row(n - 1) As Object
            rd.GetValues(row)
            r.Rows.Add(row)
        End While
        For i = 0 To n - 1
            Dim c = r.Cols(i), ci = i
            If c.Kind = "?"c Then ' no declared type: from the values
                Dim vals = r.Rows.Select(Function(x) x(ci)).Where(Function(x) Not IsDBNull(x)).ToList()
                c.Kind = If(vals.Count = 0 OrElse Not vals.All(Function(x) TypeOf x Is Long OrElse TypeOf x Is Double), "S"c,
                         If(vals.Any(Function(x) TypeOf x Is Double), "F"c,
                         If(vals.All(Function(x) CLng(x) >= Integer.MinValue AndAlso CLng(x) <= Integer.MaxValue), "I"c, "L"c)))
            End If
            For Each row In r.Rows
                row(i) = Typed(c.Kind, row(i))
                If c.Kind = "S"c AndAlso Not IsDBNull(row(i)) AndAlso CStr(row(i)).Length > 4000 Then c.Max = True
            Next
        Next
    End Sub

    ''' <summary>The kind of a declared column type; "?" when there is none (an expression).</summary>
    Friend Shared Function DeclKind(decl As String) As Char
        Dim d = decl.ToUpperInvariant()
        ' Mono.Data.Sqlite names the .NET type when a column has no declared type.
        If d = "" OrElse {"OBJECT", "INT64", "DOUBLE", "STRING", "BYTE[]", "DBNULL"}.Contains(d) Then Return "?"c
        If d.Contains("BIGINT") Then Return "L"c
        If d.Contains("INT") Then Return "I"c
        If d.StartsWith("BIT") Then Return "B"c
        If d.Contains("DATE") Then Return "D"c
        If d.StartsWith("DEC") OrElse d.StartsWith("NUMERIC") Then Return "M"c
        If d.StartsWith("FLOAT") OrElse d.StartsWith("REAL") Then Return "F"c
        Return "S"c
    End Function

    Private Shared Function Typed(kind As Char, v As Object) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Select Case kind
            Case "I"c, "L"c : Return Convert.ToInt64(v, Inv)
            Case "B"c : Return Convert.ToDouble(v, Inv) <> 0
            Case "F"c : Return Convert.ToDouble(v, Inv)
            Case "M"c : Return Convert.ToDecimal(v, Inv)
            Case "D"c : Return If(TypeOf v Is Date, v, Date.Parse(CStr(v), Inv))
            Case Else : Return If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd HH:mm:ss", Inv), Convert.ToString(v, Inv))
        End Select
    End Function

    ''' <summary>The value SQL Server would store in a column of the declared type, or Nothing if it does not convert or overflows the column's precision.</summary>
    Friend Shared Function Store(decl As String, v As Object) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Dim kind = DeclKind(decl), s = TryCast(v, String), d As Double
        If kind = "S"c OrElse kind = "?"c OrElse TypeOf v Is Byte() Then Return v
        If kind = "D"c Then
            Dim dt As Date = New Date(1900, 1, 1)
            If s Is Nothing Then
                dt = dt.AddDays(Convert.ToDouble(v, Inv))
            ElseIf s.Trim() <> "" AndAlso Not Date.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, dt) Then
                Return Nothing
            End If
            Return dt.ToString("yyyy-MM-dd HH:mm:ss", Inv)
        End If
        If s Is Nothing Then
            d = Convert.ToDouble(v, Inv)
        ElseIf kind = "B"c AndAlso {"TRUE", "FALSE"}.Contains(s.Trim().ToUpperInvariant()) Then
            d = If(s.Trim().ToUpperInvariant() = "TRUE", 1, 0)
        ElseIf s.Trim() <> "" AndAlso Not Double.TryParse(s, NumberStyles.Float, Inv, d) Then
            Return Nothing
        End If
        Dim m = Regex.Match(decl, "\((\d+)\s*(?:,\s*(\d+))?\)")
        If kind = "M"c AndAlso m.Success AndAlso Math.Abs(d) >= 10 ^ (CInt(m.Groups(1).Value) - CInt(Val(m.Groups(2).Value))) Then Return Nothing ' overflow
        Select Case kind
            Case "I"c, "L"c : Return CLng(Math.Truncate(d))
            Case "B"c : Return If(d <> 0, 1L, 0L)
            Case Else : Return d
        End Select
    End Function

    ''' <summary>
    ''' After every table's INSERT and UPDATE, typed columns are set to the stored form of their values
    ''' (tsql_cv), and a value that does not convert fails the statement.
    ''' </summary>
    Private Sub AddTriggers()
        Dim tables As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%'", _db), rd = cmd.ExecuteReader()
            While rd.Read()
                tables.Add(rd.GetString(0))
            End While
        End Using
        For Each t In tables
            Dim checks As New List(Of String), sets As New List(Of String)
            Using cmd As New SqliteCommand("PRAGMA table_info([" & t & "])", _db), rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim col = CStr(rd(1)), decl = CStr(rd(2))
                    If DeclKind(decl) = "S"c OrElse decl.ToUpperInvariant() = "INTEGER" AndAlso Convert.ToInt64(rd(5)) > 0 Then Continue While
                    checks.Add(String.Format("tsql_cv('{0}', NEW.[{1}]) IS NULL AND NEW.[{1}] IS NOT NULL", decl, col))
                    sets.Add(String.Format("[{1}] = tsql_cv('{0}', [{1}])", decl, col))
                End While
            End Using
            If sets.Count = 0 Then Continue For
            Dim body = String.Format(" ON [{0}] BEGIN SELECT RAISE(ABORT, 'Conversion failed when converting a value to the data type of its column in {0}.') WHERE {1}; UPDATE [{0}] SET {2} WHERE rowid = NEW.rowid; END",
                                     t, String.Join(" OR ", checks), String.Join(", ", sets))
            For Each ev In {"INSERT", "UPDATE"}
                Using cmd As New SqliteCommand("CREATE TRIGGER IF NOT EXISTS [" & t & "_tsql_" & ev & "] AFTER " & ev & body, _db)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        Next
    End Sub

    ''' <summary>
    ''' Splits a batch at GO lines and semicolons and rewrites what SQLite reads otherwise: N'..' literals,
    ''' + next to a string literal (concatenation), SCOPE_IDENTITY(), and in CREATE TABLE
    ''' INT IDENTITY(1,1) PRIMARY KEY and case-insensitive text columns.
    ''' </summary>
    Friend Shared Function Statements(sql As String) As List(Of String)
        Dim list As New List(Of String)
        For Each part In Regex.Split(sql, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim toks = Regex.Matches(part, "[Nn]?'(?:[^']|'')*'|\[(?:[^\]]|\]\])*\]|""[^""]*""|--[^\n]*|/\*[\s\S]*?\*/|\s+|@@\w+|\w+|.").Cast(Of Match)().
                       Select(Function(x) If(x.Value.StartsWith("--") OrElse x.Value.StartsWith("/*"), " ", x.Value)).ToList()
            Dim sb As New StringBuilder
            For i = 0 To toks.Count
                Dim k = If(i < toks.Count, toks(i), ";")
                If k = ";" Then
                    Dim stmt = sb.ToString().Trim()
                    If Regex.IsMatch(stmt, "^CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then
                        stmt = Regex.Replace(stmt, "\bINT\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                        stmt = Regex.Replace(stmt, "\bN?(VAR)?CHAR\s*\(\s*\d+\s*\)", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
                    End If
                    If stmt <> "" Then list.Add(stmt)
                    sb.Clear()
                    Continue For
                End If
                If k.Length > 1 AndAlso (k(0) = "N"c OrElse k(0) = "n"c) AndAlso k(1) = "'"c Then k = k.Substring(1)
                If k = "+" AndAlso (Neighbour(toks, i, -1).StartsWith("'") OrElse Neighbour(toks, i, 1).StartsWith("'")) Then k = "||"
                If k.Equals("SCOPE_IDENTITY", StringComparison.OrdinalIgnoreCase) Then k = "last_insert_rowid"
                sb.Append(k)
            Next
        Next
        Return list
    End Function

    Private Shared Function Neighbour(toks As List(Of String), i As Integer, dir As Integer) As String
        i += dir
        While i >= 0 AndAlso i < toks.Count AndAlso toks(i).Trim() = ""
            i += dir
        End While
        If i < 0 OrElse i >= toks.Count Then Return ""
        Return toks(i).TrimStart("N"c, "n"c)
    End Function
End Class
