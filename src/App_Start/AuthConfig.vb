Public Module AuthConfig
    Public Sub RegisterOpenAuth()
        ' No external sign-in provider is registered: the site signs users in with Forms authentication only.
    End Sub
End Module
