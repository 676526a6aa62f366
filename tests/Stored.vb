Imports System.IO
Imports Microsoft.Data.Sqlite

''' <summary>Reads what the site stored (the stand-in's SQLite files) and mailed (the Maildir).</summary>
Public Module Stored
    Public ReadOnly RunDir As String = If(Environment.GetEnvironmentVariable("RUN_DIR"), FindRunDir())
    ' The stand-in creates a database when the site first opens it; the call log page opens both.
    Private ReadOnly Opened As Boolean = SiteClient.SignedIn().Get("/Default.aspx").IsSuccessStatusCode

    Private Function FindRunDir() As String
        Dim d = New DirectoryInfo(AppContext.BaseDirectory)
        Do Until d Is Nothing OrElse File.Exists(Path.Combine(d.FullName, "start.sh"))
            d = d.Parent
        Loop
        Return Path.Combine(d.FullName, "run")
    End Function

    ''' <summary>The first column of the first row, Nothing when there is none.</summary>
    Public Function Scalar(catalog As String, sql As String, ParamArray args As Object()) As String
        Using cn As New SqliteConnection("Mode=ReadOnly;Data Source=" & Path.Combine(RunDir, "data", catalog & ".db"))
            cn.Open()
            Dim cmd = cn.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("$" & i, args(i))
            Next
            Dim v = cmd.ExecuteScalar()
            Return If(v Is DBNull.Value, Nothing, Convert.ToString(v))
        End Using
    End Function

    Public Function Count(catalog As String, table As String) As Long
        Return CLng(Scalar(catalog, "SELECT COUNT(*) FROM " & table))
    End Function

    ''' <summary>Waits for a mail whose text holds every given piece and returns it.</summary>
    Public Function WaitForMail(ParamArray pieces As String()) As String
        For i = 1 To 60
            For Each f In Directory.GetFiles(Path.Combine(RunDir, "mail", "new"))
                Dim text = File.ReadAllText(f)
                If pieces.All(Function(p) text.Contains(p)) Then Return text
            Next
            Threading.Thread.Sleep(500)
        Next
        Return Nothing
    End Function
End Module
