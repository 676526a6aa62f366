Imports System.Web.Routing

Public Module RouteConfig
    Public Sub RegisterRoutes(ByVal routes As RouteCollection)
        ' No routes: every link and redirect in the site uses the .aspx paths.
    End Sub
End Module
