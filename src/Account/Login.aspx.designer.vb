Option Strict On
Option Explicit On

Namespace Account
    Partial Public Class Login
        Protected WithEvents txtUserName As Global.System.Web.UI.WebControls.TextBox
        Protected WithEvents txtPassword As Global.System.Web.UI.WebControls.TextBox
        Protected WithEvents btnLogin As Global.System.Web.UI.WebControls.Button
        Protected WithEvents lblFailure As Global.System.Web.UI.WebControls.Label
    End Class
End Namespace
