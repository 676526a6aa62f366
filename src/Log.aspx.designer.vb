Option Strict On
Option Explicit On


Partial Public Class Log

    '''<summary>
    '''txtCompID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCompID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''lblExport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblExport As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''grdLog control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents grdLog As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''tblsrvcallLogDS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tblsrvcallLogDS As Global.System.Web.UI.WebControls.SqlDataSource

    '''<summary>
    '''hidCompID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidCompID As Global.System.Web.UI.WebControls.HiddenField
End Class
