Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>
''' Drives the running site as a browser does: keeps its cookies, reads the fields of
''' the page it got and posts them back with the changes a user makes.
''' </summary>
Public Class SiteClient
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Public ReadOnly Cookies As New CookieContainer()
    Private ReadOnly http As HttpClient
    Public Property Url As String
    Public Property Html As String = ""
    Public Property Response As HttpResponseMessage
    Public Property Fields As New Dictionary(Of String, String)

    Public Sub New()
        http = New HttpClient(New HttpClientHandler With {.CookieContainer = Cookies, .AllowAutoRedirect = False}) With {
            .BaseAddress = New Uri(BaseUrl), .Timeout = TimeSpan.FromMinutes(5)}
        http.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 (X11; Linux x86_64) Chrome/120.0")
    End Sub

    ''' <summary>A client signed in with a sample user.</summary>
    Public Shared Function SignedIn(Optional user As String = "agent1", Optional password As String = "agent1pass") As SiteClient
        Dim c As New SiteClient()
        c.SignIn(user, password)
        Assert.Equal(HttpStatusCode.Found, c.Response.StatusCode)
        Return c
    End Function

    Public Sub SignIn(user As String, password As String)
        [Get]("/Account/Login.aspx")
        Post("btnLogin", {"txtUserName", user}, {"txtPassword", password})
    End Sub

    Public Function [Get](path As String) As HttpResponseMessage
        Return Take(http.GetAsync(path).Result, path)
    End Function

    ''' <summary>
    ''' Posts the current form back. submit names the button clicked (or Nothing), changes are pairs of
    ''' control ID and value; a change of a control that posts back names it as __EVENTTARGET.
    ''' </summary>
    Public Function Post(submit As String, ParamArray changes As String()()) As HttpResponseMessage
        Dim form As New Dictionary(Of String, String)(Fields)
        For Each pair In changes
            form(Name(pair(0))) = pair(1)
        Next
        If submit IsNot Nothing Then form(Name(submit)) = "x"
        Return Take(http.PostAsync(Action(), New FormUrlEncodedContent(form)).Result, Url)
    End Function

    ''' <summary>Changes one control that posts back on change, as its onchange script does.</summary>
    Public Function Change(id As String, value As String) As HttpResponseMessage
        Fields("__EVENTTARGET") = Name(id)
        Dim r = Post(Nothing, {id, value})
        Return r
    End Function

    ''' <summary>Ticks (or unticks) an item of a check box list by its position.</summary>
    Public Sub Check(id As String, index As Integer, Optional ticked As Boolean = True)
        Dim key = Name(id & "$" & index)
        Dim box = Regex.Match(Html, "<input[^>]*name=""" & Regex.Escape(key) & """[^>]*>")
        If ticked Then Fields(key) = If(Attr(box.Value, "value"), "on") Else Fields.Remove(key)
    End Sub

    ''' <summary>The posted name of the control whose ID ends the name (ctl00$MainContent$txtReason).</summary>
    Public Function Name(id As String) As String
        If id.StartsWith("__") Then Return id
        Dim m = Regex.Match(Html, "(?:name=""|__doPostBack\(&#39;)([^""&]*\$" & Regex.Escape(id) & ")[""&]")
        Return If(m.Success, m.Groups(1).Value, id)
    End Function

    Public Function Value(id As String) As String
        Dim v As String = Nothing
        Return If(Fields.TryGetValue(Name(id), v), v, Nothing)
    End Function

    ''' <summary>The text of the element with the given client ID, tags stripped.</summary>
    Public Function Text(id As String) As String
        Dim m = Regex.Match(Html, "<(\w+)[^>]*\bid=""[^""]*" & Regex.Escape(id) & """[^>]*>(.*?)</\1>", RegexOptions.Singleline)
        Return If(m.Success, WebUtility.HtmlDecode(Regex.Replace(m.Groups(2).Value, "<[^>]*>", "")).Trim(), Nothing)
    End Function

    ''' <summary>The value a check box (or other input) carries, by its ID (chkLstEmails$2).</summary>
    Public Function BoxValue(id As String) As String
        Return Attr(Regex.Match(Html, "<input[^>]*name=""" & Regex.Escape(Name(id)) & """[^>]*>").Value, "value")
    End Function

    Public Function Shows(id As String) As Boolean
        Return Regex.IsMatch(Html, "\bid=""[^""]*_" & Regex.Escape(id) & """")
    End Function

    ''' <summary>The options (value, text) of a drop-down list.</summary>
    Public Function Options(id As String) As List(Of String())
        Dim m = Regex.Match(Html, "<select[^>]*name=""" & Regex.Escape(Name(id)) & """[^>]*>(.*?)</select>", RegexOptions.Singleline)
        Return (From o As Match In Regex.Matches(m.Groups(1).Value, "<option([^>]*)>(.*?)</option>", RegexOptions.Singleline)
                Select {Attr(o.Groups(1).Value, "value"), WebUtility.HtmlDecode(o.Groups(2).Value)}).ToList()
    End Function

    Private Function Action() As String
        Dim m = Regex.Match(Html, "<form[^>]*action=""([^""]*)""")
        Dim target = WebUtility.HtmlDecode(m.Groups(1).Value)
        Return New Uri(New Uri(New Uri(BaseUrl), Url), target).PathAndQuery
    End Function

    Private Function Take(r As HttpResponseMessage, path As String) As HttpResponseMessage
        Response = r
        Url = path
        Html = r.Content.ReadAsStringAsync().Result
        If r.StatusCode = HttpStatusCode.OK AndAlso Html.Contains("<form") Then ReadFields()
        Return r
    End Function

    Private Sub ReadFields()
        Fields = New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input\b([^>]*)>")
            Dim a = m.Groups(1).Value, n = Attr(a, "name"), type = If(Attr(a, "type"), "text").ToLower()
            If n Is Nothing OrElse a.Contains("disabled=") OrElse {"submit", "button", "image"}.Contains(type) Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not a.Contains("checked=") Then Continue For
            Fields(n) = If(Attr(a, "value"), If(type = "checkbox", "on", ""))
        Next
        For Each m As Match In Regex.Matches(Html, "<select\b([^>]*)>(.*?)</select>", RegexOptions.Singleline)
            Dim n = Attr(m.Groups(1).Value, "name")
            Dim opts = Regex.Matches(m.Groups(2).Value, "<option([^>]*)>", RegexOptions.Singleline)
            If n Is Nothing OrElse opts.Count = 0 OrElse m.Groups(1).Value.Contains("disabled=") Then Continue For
            Dim chosen = (From o As Match In opts Where o.Groups(1).Value.Contains("selected=")).FirstOrDefault()
            Fields(n) = Attr(If(chosen, opts(0)).Groups(1).Value, "value")
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea\b([^>]*)>(.*?)</textarea>", RegexOptions.Singleline)
            Dim n = Attr(m.Groups(1).Value, "name")
            ' A multi-line text box goes back as the UpdatePanel's async postback sends it: line breaks as LF.
            If n IsNot Nothing Then Fields(n) = WebUtility.HtmlDecode(Regex.Replace(m.Groups(2).Value, "^\r?\n", "")).Replace(vbCrLf, vbLf)
        Next
    End Sub

    Private Shared Function Attr(attrs As String, name As String) As String
        Dim m = Regex.Match(attrs, "\b" & name & "=""([^""]*)""")
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function
End Class
