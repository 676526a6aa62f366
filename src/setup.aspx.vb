' Lets signed-in users add issue categories: anonymous visitors are sent to the login page, the
' insert link reveals the new-category inputs and their validators, and Save inserts the two text
' values through the data source only when validation passes.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class setup
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not HttpContext.Current.User.Identity.IsAuthenticated Then
            ' With a single argument Response.Redirect ends the response, so the rest of Page_Load
            ' does not run for anonymous users.
            Response.Redirect("~/Account/Login.aspx")
        End If
        If Not Page.IsPostBack Then
            Fill_DropDowns()
        End If

    End Sub

    Sub Fill_DropDowns()

    End Sub

    Protected Sub btnInsertRowLinkButton_Click(sender As Object, e As EventArgs) Handles btnInsertRowLinkButton.Click
        lblnewcatname.Visible = True
        lblnewdesc.Visible = True
        txtnewCatDesc.Visible = True
        txtNewCatname.Visible = True
        ' The validators are switched on with the fields they check, so Page.IsValid in
        ' btnSave_Click covers these inputs.
        RequiredFieldValidator1.Enabled = True
        RequiredFieldValidator15.Enabled = True
        btnSave.Visible = True


    End Sub

    Protected Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The required-field validators have run on the server; a page they refuse saves nothing.
        If Not Page.IsValid Then Return
        ' Parameters are cleared before being added so repeated saves do not accumulate
        ' duplicates; the text goes in as parameters, not into the SQL string.
        tblsrvissuecategoryDS.InsertParameters.Clear()
        tblsrvissuecategoryDS.InsertParameters.Add("IssueName", txtNewCatname.Text)
        tblsrvissuecategoryDS.InsertParameters.Add("IssueDescription", txtnewCatDesc.Text)
        tblsrvissuecategoryDS.InsertCommand = "INSERT INTO tblSrvIssueCategory (IssueName, IssueDescription ) VALUES (@IssueName,@IssueDescription)"
        tblsrvissuecategoryDS.Insert()
        tblsrvissuecategoryDS.DataBind()
    End Sub
End Class
