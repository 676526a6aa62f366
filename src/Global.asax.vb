Imports System.Web.Optimization
Imports System.Web.Routing

Public Class Global_asax
    Inherits System.Web.HttpApplication

    ''' <summary>
    ''' Bundles, OpenAuth providers and routes are registered once per application start, before
    ''' requests reach pages that rely on them.
    ''' </summary>
    Sub Application_Start(sender As Object, e As EventArgs)
        ' Fires when the application is started
        BundleConfig.RegisterBundles(BundleTable.Bundles)
        AuthConfig.RegisterOpenAuth()
        RouteConfig.RegisterRoutes(RouteTable.Routes)
        System.ComponentModel.TypeDescriptor.AddProvider(New DataRowDescriptionProvider(), GetType(DataRow))
    End Sub

    Sub Application_BeginRequest(sender As Object, e As EventArgs)
        ' Fires at the beginning of each request
    End Sub

    Sub Application_AuthenticateRequest(sender As Object, e As EventArgs)
        ' Fires upon attempting to authenticate the user
    End Sub

    Sub Application_Error(sender As Object, e As EventArgs)
        ' Fires when an error occurs
    End Sub

    Sub Application_End(sender As Object, e As EventArgs)
        ' Fires when the application ends
    End Sub

End Class
