Imports System.Net

Public Class LoginTests
    <Fact>
    Public Sub SampleUserSignsInAndGoesBack()
        Dim c As New SiteClient()
        c.Get("/Default.aspx")
        Assert.Equal(HttpStatusCode.Found, c.Response.StatusCode)
        Assert.StartsWith("/Account/Login.aspx?ReturnUrl=", c.Response.Headers.Location.OriginalString)
        c.Get(c.Response.Headers.Location.OriginalString)
        c.Post("btnLogin", {"txtUserName", "agent1"}, {"txtPassword", "agent1pass"})
        Assert.Equal(HttpStatusCode.Found, c.Response.StatusCode)
        Assert.Equal("/Default.aspx", c.Response.Headers.Location.OriginalString)
        Assert.Contains(c.Cookies.GetAllCookies(), Function(k) k.Name = ".ASPXAUTH")
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim c As New SiteClient()
        c.SignIn("agent1", "wrong")
        Assert.Equal(HttpStatusCode.OK, c.Response.StatusCode)
        Assert.Equal("The user name or password is incorrect.", c.Text("lblFailure"))
        Assert.DoesNotContain(c.Cookies.GetAllCookies(), Function(k) k.Name = ".ASPXAUTH")
    End Sub
End Class
