Imports System.Web.Security

Namespace Account
    Public Class Login
        Inherits System.Web.UI.Page

        ''' <summary>
        ''' Checks the user against the credentials in Web.config; on success the Forms cookie is set
        ''' and the user goes back to the page that sent him here.
        ''' </summary>
        Protected Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
            If FormsAuthentication.Authenticate(txtUserName.Text.Trim, txtPassword.Text) Then
                FormsAuthentication.RedirectFromLoginPage(txtUserName.Text.Trim, False)
            Else
                lblFailure.Visible = True
            End If
        End Sub
    End Class
End Namespace
