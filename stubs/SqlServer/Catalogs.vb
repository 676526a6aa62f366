' Stand-in for SQL Server: the SQLite side. One SQLite file per catalog, created from the catalog's
' T-SQL schema script; the T-SQL the site sends is turned into SQLite's dialect where they differ.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

' A column or parameter type as TDS carries it: type byte, length, precision and scale.
Class ColType
    Public T As Byte, L As Integer, P As Byte, S As Byte
    Sub New(t As Byte, l As Integer, Optional p As Byte = 0, Optional s As Byte = 0)
        Me.T = t : Me.L = l : Me.P = p : Me.S = s
    End Sub
End Class

Module Catalogs
    Public DataDir, SchemaDir As String
    ' Declared T-SQL type of every column name of a catalog, from its tables.
    ReadOnly Columns As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Const I As RegexOptions = RegexOptions.IgnoreCase

    Function Open(name As String, ByRef cols As Dictionary(Of String, String)) As SqliteConnection
        If Not Regex.IsMatch(name, "^\w+$") Then Throw New ArgumentException("bad catalog name")
        Dim file = Path.Combine(DataDir, name & ".db")
        SyncLock Columns
            If Not IO.File.Exists(file) Then Create(file, Path.Combine(SchemaDir, name & ".sql"))
            Dim db As New SqliteConnection("Data Source=" & file)
            db.Open()
            If Not Columns.TryGetValue(name, cols) Then
                cols = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using cmd = db.CreateCommand()
                    cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'"
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            cols.TryAdd(rd.GetString(0), rd.GetString(1).ToLowerInvariant())
                        End While
                    End Using
                End Using
                Columns(name) = cols
            End If
            Return db
        End SyncLock
    End Function

    ' Runs the schema script into a new file, which takes the catalog's name once complete.
    Sub Create(file As String, script As String)
        Dim tmp = file & ".tmp", stmts = Statements(IO.File.ReadAllText(script))
        IO.File.Delete(tmp)
        Using db As New SqliteConnection("Data Source=" & tmp & ";Pooling=False")
            db.Open()
            Using tx = db.BeginTransaction()
                For Each s In stmts
                    Using cmd = db.CreateCommand()
                        cmd.Transaction = tx
                        cmd.CommandText = Translate(s)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                tx.Commit()
            End Using
        End Using
        IO.File.Move(tmp, file)
    End Sub

    ' Statements of a batch: split at semicolons and GO lines outside literals, comments dropped.
    Function Statements(sql As String) As List(Of String)
        Dim list As New List(Of String), sb As New StringBuilder
        sql = Regex.Replace(sql, "^\s*GO\s*$", ";", RegexOptions.Multiline Or I)
        For Each t As Match In Regex.Matches(sql, "'(?:[^']|'')*'?|--[^\n]*|;|[^';-]+|-")
            If t.Value = ";" Then
                list.Add(sb.ToString()) : sb.Clear()
            ElseIf Not t.Value.StartsWith("--") Then
                sb.Append(t.Value)
            End If
        Next
        list.Add(sb.ToString())
        Return list.FindAll(Function(x) x.Trim() <> "")
    End Function

    ' Rewrites what the project's T-SQL says that SQLite reads otherwise; [names], @params, CAST
    ' and LIKE pass as they are.
    Function Translate(s As String) As String
        s = Regex.Replace(s, "(?<![\w'])N'", "'")
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", I)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY", "last_insert_rowid()", I)
        s = Regex.Replace(s, "\+(?=\s*')|(?<='\s*)\+", "||")
        If Regex.IsMatch(s, "^\s*CREATE\s+TABLE", I) Then
            ' identity keys become rowid aliases; SQL Server compares text without case
            s = Regex.Replace(s, "\b(big)?int\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", "integer PRIMARY KEY AUTOINCREMENT", I)
            s = Regex.Replace(s, "\(\s*max\s*\)", "", I)
            s = Regex.Replace(s, "\b(n?(var)?char|n?text|uniqueidentifier)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", I)
        End If
        ' TOP n -> LIMIT n at the end of the same (sub)query
        Do
            Dim m = Regex.Match(s, "\bTOP\s*\(?\s*(\d+)\s*\)?\s", I)
            If Not m.Success Then Exit Do
            s = s.Remove(m.Index, m.Length)
            Dim k = m.Index, depth = 0, q = False
            While k < s.Length
                Dim c = s(k)
                If c = "'"c Then q = Not q
                If Not q AndAlso c = "("c Then depth += 1
                If Not q AndAlso c = ")"c Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                k += 1
            End While
            s = s.Insert(k, " LIMIT " & m.Groups(1).Value & " ")
        Loop
        Return s
    End Function

    ' Parameter values as stored: dates as sortable text, guids as upper-case text, bits as 0/1.
    Function ToSqlite(v As Object) As Object
        If TypeOf v Is DateTime Then
            Dim d = CDate(v)
            Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), CultureInfo.InvariantCulture)
        End If
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        Return v
    End Function

    ' The TDS type of a T-SQL type name such as "bigint" or "decimal(18,2)".
    Function ForType(decl As String) As ColType
        Dim m = Regex.Match(decl.ToLowerInvariant(), "^(\w+)(?:\s*\(\s*(\d+)\s*(?:,\s*(\d+))?)?")
        Select Case m.Groups(1).Value
            Case "bigint", "integer" : Return New ColType(&H26, 8)
            Case "int" : Return New ColType(&H26, 4)
            Case "smallint" : Return New ColType(&H26, 2)
            Case "tinyint" : Return New ColType(&H26, 1)
            Case "bit" : Return New ColType(&H68, 1)
            Case "datetime", "smalldatetime", "date", "datetime2" : Return New ColType(&H6F, 8)
            Case "uniqueidentifier" : Return New ColType(&H24, 16)
            Case "float", "real" : Return New ColType(&H6D, 8)
            Case "money" : Return New ColType(&H6A, 17, 19, 4)
            Case "decimal", "numeric"
                Return New ColType(&H6A, 17, CByte(If(m.Groups(2).Success, m.Groups(2).Value, "18")), CByte(If(m.Groups(3).Success, m.Groups(3).Value, "0")))
            Case "varchar", "char", "text" : Return New ColType(&HA7, 8000)
            Case Else : Return New ColType(&HE7, 8000)
        End Select
    End Function

    ' Type of a result column: its declared type, or for an expression (SQLite then reports only
    ' a storage class) the CAST target, the type of the column it names, or that of its values.
    Function ResultType(decl As String, name As String, cols As Dictionary(Of String, String), values As IEnumerable(Of Object), ByRef isExpr As Boolean) As ColType
        Dim full As String = Nothing
        isExpr = decl = "" OrElse Array.IndexOf({"INTEGER", "REAL", "TEXT", "BLOB"}, decl) >= 0
        If Not isExpr Then Return ForType(If(cols.TryGetValue(name, full) AndAlso full.StartsWith(decl.ToLowerInvariant()), full, decl))
        Dim m = Regex.Match(name, "\bCAST\s*\(.*\bAS\s+(\w+)", I)
        If m.Success Then Return ForType(m.Groups(1).Value)
        If Regex.IsMatch(name, "^\s*COUNT\s*\(", I) Then Return ForType("int")
        For Each id As Match In Regex.Matches(name, "\w+")
            If cols.TryGetValue(id.Value, full) Then Return ForType(full)
        Next
        Dim vs = values.Where(Function(v) Not TypeOf v Is DBNull).ToList()
        If vs.Count = 0 Then Return ForType("int")
        If vs.All(Function(v) TypeOf v Is Long) Then Return ForType(If(vs.All(Function(v) Math.Abs(CLng(v)) <= Integer.MaxValue), "int", "bigint"))
        Return ForType(If(vs.All(Function(v) TypeOf v Is Double OrElse TypeOf v Is Long), "float", "nvarchar"))
    End Function
End Module
