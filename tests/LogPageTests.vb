Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

Public Class LogPageTests
    ''' <summary>The IDs of the grid's rows, in the order shown (the first column is the ID).</summary>
    Private Shared Function GridIds(c As SiteClient) As List(Of Long)
        ' Each match is a row whose first cell holds only digits, so header rows are skipped and
        ' page order is kept.
        Return (From m As Match In Regex.Matches(c.Html, "<tr[^>]*>\s*<td[^>]*>(\d+)</td>") Select CLng(m.Groups(1).Value)).ToList()
    End Function

    Private Shared Function StoredIds(where As String) As List(Of Long)
        Dim ids As New List(Of Long)
        ' The where text goes into the SQL as is, so callers pass an empty string or a full WHERE
        ' clause. IDs come back comma-joined, newest EndTime first.
        Dim list = CStr(Scalar("BPO", "SELECT group_concat(ID) FROM (SELECT ID FROM tblSrvCallLog " & where & " ORDER BY EndTime DESC)"))
        For Each s In list.Split(","c)
            ids.Add(CLng(s))
        Next
        Return ids
    End Function

    <Fact>
    Public Sub ListsEveryCallNewestFirstOrOneCompanysCalls()
        Dim c = SiteClient.SignedIn()
        c.Get("/Log.aspx")
        ' Comparing whole lists checks both which calls are listed and their newest-first order.
        Assert.Equal(StoredIds(""), GridIds(c))
        Assert.Equal("CompID", c.Value("txtCompID"))

        c.Get("/Log.aspx?CompID=acme")
        Assert.Equal("ACME", c.Value("txtCompID"))
        Assert.Equal(StoredIds("WHERE CompID = 'ACME'"), GridIds(c))
    End Sub

    Private Shared Function Export(c As SiteClient) As String
        ' Get replaces Fields, so the event target is set again for each export. Posting with it
        ' and no button acts as the export link's postback.
        c.Fields("__EVENTTARGET") = c.Name("lblExport")
        c.Post(Nothing)
        Assert.Equal("text/csv", c.Response.Content.Headers.ContentType.MediaType)
        Assert.Contains("filename=""Excel Export.csv""", c.Response.Content.Headers.GetValues("Content-Disposition").First())
        Dim bytes = c.Response.Content.ReadAsByteArrayAsync().Result
        ' The body starts with three fixed bytes, which are skipped before the rest is decoded as
        ' UTF-8.
        Assert.Equal({CByte(&HEF), CByte(&HBB), CByte(&HBF)}, bytes.Take(3).ToArray())
        Return Encoding.UTF8.GetString(bytes, 3, bytes.Length - 3)
    End Function

    <Fact>
    Public Sub ExportsTheListAsCsvWithFormulasQuoted()
        ' A call whose reason reads as a formula, logged through the call log page.
        Dim call1 = CallLogPageTests.LogCall("GLOBEX", "=1+2")

        Dim c = SiteClient.SignedIn()
        c.Get("/Log.aspx?CompID=globex")
        ' Dropping empty entries keeps a trailing line break from counting as a row. The first
        ' line is the header.
        Dim lines = Export(c).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.StartsWith("CustomerName,CompID,", lines(0))
        Assert.Equal(Stored.Count("BPO", "tblSrvCallLog WHERE CompID = 'GLOBEX'"), lines.Length - 1)
        Assert.All(lines.Skip(1), Sub(l) Assert.Contains(",GLOBEX,", l))
        ' The reason =1+2 must be written with a leading apostrophe, as its own field.
        Assert.Contains(lines, Function(l) l.Contains(",'=1+2,"))

        c.Get("/Log.aspx")
        Assert.Equal(Stored.Count("BPO", "tblSrvCallLog"), Export(c).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Length - 1)
    End Sub
End Class
