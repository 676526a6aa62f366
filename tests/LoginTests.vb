Imports System.Net

Public Class LoginTests
    <Fact>
    Public Sub SampleUserSignsInAndGoesBack()
        ' A new client has no cookies, so the protected page answers 302 to the login page,
        ' carrying a ReturnUrl.
        Dim c As New SiteClient()
        c.Get("/Default.aspx")
        Assert.Equal(HttpStatusCode.Found, c.Response.StatusCode)
        Assert.StartsWith("/Account/Login.aspx?ReturnUrl=", c.Response.Headers.Location.OriginalString)
        ' AllowAutoRedirect is off, so the redirect is followed by hand to load the login form's
        ' fields.
        c.Get(c.Response.Headers.Location.OriginalString)
        c.Post("btnLogin", {"txtUserName", "agent1"}, {"txtPassword", "agent1pass"})
        Assert.Equal(HttpStatusCode.Found, c.Response.StatusCode)
        ' After a good login, the site redirects back to the page named in ReturnUrl.
        Assert.Equal("/Default.aspx", c.Response.Headers.Location.OriginalString)
        Assert.Contains(c.Cookies.GetAllCookies(), Function(k) k.Name = ".ASPXAUTH")
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim c As New SiteClient()
        ' A failed login re-renders the login page with 200 rather than redirecting, shows the
        ' message and sets no forms-auth cookie.
        c.SignIn("agent1", "wrong")
        Assert.Equal(HttpStatusCode.OK, c.Response.StatusCode)
        Assert.Equal("The user name or password is incorrect.", c.Text("lblFailure"))
        Assert.DoesNotContain(c.Cookies.GetAllCookies(), Function(k) k.Name = ".ASPXAUTH")
    End Sub
End Class

Public Class MasterPageTests
    <Fact>
    Public Sub ApplicationStartRegistersTheStylesheetBundle()
        Dim c As New SiteClient()
        c.Get("/Account/Login.aspx")
        Assert.Contains("<link href=""/Content/Site.css"" rel=""stylesheet""", c.Html)
        Assert.Equal(HttpStatusCode.OK, c.Get("/Content/Site.css").StatusCode)
    End Sub

    <Fact>
    Public Sub PostbackUnderAnotherAntiXsrfTokenIsRefused()
        Dim c = CallLogPageTests.WithCustomer("ACME")
        ' A fresh random token cookie means the next postback carries a token the page was not
        ' rendered under.
        c.Cookies.Add(New Uri(SiteClient.BaseUrl), New Cookie("__AntiXsrfToken", Guid.NewGuid().ToString("N")))
        c.Change("ddlContact", "wcoyote")
        Assert.Equal(HttpStatusCode.InternalServerError, c.Response.StatusCode)
        Assert.Contains("Validation of Anti-XSRF token failed.", c.Html)
    End Sub
End Class
