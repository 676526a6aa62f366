Imports System.Web.Optimization

Public Module BundleConfig
    ' The site's stylesheet, rendered by the master page with Styles.Render("~/Content/css").
    Public Sub RegisterBundles(ByVal bundles As BundleCollection)
        bundles.Add(New StyleBundle("~/Content/css").Include("~/Content/Site.css"))
    End Sub
End Module
