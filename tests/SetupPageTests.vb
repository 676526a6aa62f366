Imports System.Net

Public Class SetupPageTests
    <Fact>
    Public Sub AnonymousVisitGoesToLogin()
        Dim c As New SiteClient()
        c.Get("/setup.aspx")
        Assert.Equal(HttpStatusCode.Found, c.Response.StatusCode)
        Assert.StartsWith("/Account/Login.aspx", c.Response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub AddedCategoryShowsInGridAndOnCallLogPage()
        Dim c = SiteClient.SignedIn()
        c.Get("/setup.aspx")
        ' The new-category controls are only rendered after the insert button is posted.
        Assert.False(c.Shows("txtNewCatname"))
        c.Post("btnInsertRowLinkButton")
        Assert.True(c.Shows("txtNewCatname") AndAlso c.Shows("txtnewCatDesc") AndAlso c.Shows("btnSave"))
        Assert.True(c.Shows("RequiredFieldValidator15") AndAlso c.Shows("RequiredFieldValidator1"))

        ' A random suffix keeps the name unique across runs against the same database, so the
        ' count below can be exactly 1.
        Dim name = "Refund " & Guid.NewGuid().ToString("N").Substring(0, 8)
        c.Post("btnSave", {"txtNewCatname", name}, {"txtnewCatDesc", name & " request"})
        Assert.Equal(HttpStatusCode.OK, c.Response.StatusCode)
        Assert.Contains("<td>" & name & " request</td>", c.Html)
        Assert.Equal(1L, CLng(Scalar("BPO", "SELECT COUNT(*) FROM tblSrvIssueCategory WHERE IssueName = $0 AND IssueDescription = $1", name, name & " request")))

        c.Get("/Default.aspx")
        ' Options gives (value, text) pairs; the description, not the name, is the option's text.
        Assert.Contains(c.Options("ddlIssueCat"), Function(o) o(1) = name & " request")
    End Sub
End Class
