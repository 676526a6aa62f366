' Runs a service-call entry form for signed-in users. Picking a customer fills its contacts,
' manager, assistant and a link to its latest log, and the user then records the call, optionally
' with a task, through table adapters and mails an HTML summary. Lookup lists are filled only on
' the first request; later postbacks go through change handlers that reset dependent lists and
' text boxes and keep recipient slots 0 to 5 of chkLstEmails in step with the chosen people.
' btnSubmit_Click logs a call alone, while Button1_Click first has FieldsAreGood write the task
' rows and set currentTaskID, then logs the call. Both build the mail body into the
' email_incidident_page field before Mail_Targets sends to each checked recipient on background
' tasks, and only then clear the form.
Imports System.Net.Mail
Imports System.Threading.Tasks
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Public Class _Default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Client script that waits 1 ms and then focuses the element whose id replaces the
    ''' REQUEST_LASTFOCUS placeholder; Page_Load does that replacement with the posted __LASTFOCUS
    ''' value. The timeout lets the focus run after the partial-page update has redrawn the
    ''' controls, and the try/catch ignores an id that no longer matches an element.
    ''' </summary>
    Dim SCRIPT_DOFOCUS As String =
       "window.setTimeout('DoFocus()', 1);" &
       "    function DoFocus(){" &
       "     try {" &
       "            document.getElementById('REQUEST_LASTFOCUS').focus();" &
       "        } catch (ex) {}" &
       "    }"

    ''' <summary>
    ''' A new page object is created for each request, so both fields start empty on every postback;
    ''' email_incident_page and email_task_page must fill them in the same request before SendMail
    ''' reads email_incidident_page.
    ''' </summary>
    Public email_incidident_page As String = "" ' email HTML for incident correspondence
    Public email_tsk_page As String = "" ' email HTML for task correspondence

    ''' <summary>
    ''' An unauthenticated user is redirected to the login page before any control is touched. Every
    ''' control then gets the focus hook, and the hidden __LASTFOCUS field is registered again on
    ''' each request. On a postback the startup script is sent with the posted id, so focus returns
    ''' to where the user was. Only the first load fills the lists, and Set_Defaults must follow
    ''' Fill_DropDowns because it selects an item in the freshly bound ddlCategory.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' user authentication
        If Not HttpContext.Current.User.Identity.IsAuthenticated Then Response.Redirect("~/Account/Login.aspx")
        HookOnFocus(Page)
        ClientScript.RegisterHiddenField("__LASTFOCUS", "")
        If Page.IsPostBack Then ScriptManager.RegisterStartupScript(Me, GetType(_Default), "ScriptDoFocus", SCRIPT_DOFOCUS.Replace("REQUEST_LASTFOCUS", Request("__LASTFOCUS")), True)
        If Not Page.IsPostBack Then
            Fill_DropDowns()
            Set_Defaults()
        End If
    End Sub

    'Procedure used to set cursor focus
    Public Sub HookOnFocus(CurrentControl As Control)
        ' Walks the whole control tree depth-first from the given control, so calling it with Page
        ' also reaches controls nested in the master page, content placeholders and update panels.
        ' Only text boxes, drop-down lists, list boxes and buttons get the onfocus attribute;
        ' other control types are just searched for children.
        If TypeOf CurrentControl Is TextBox Or
           TypeOf CurrentControl Is DropDownList Or
           TypeOf CurrentControl Is ListBox Or
           TypeOf CurrentControl Is Button Then
            ' The handler writes this.id, the element's client id, into the hidden __LASTFOCUS
            ' field that Page_Load reads back on the next postback; its try/catch keeps a missing
            ' hidden field from raising a script error.
            CType(CurrentControl, WebControl).Attributes.Add("onfocus", "try{document.getElementById('__LASTFOCUS').value=this.id} catch(e) {}")
        End If

        If CurrentControl.HasControls() Then
            For Each CurrentChildControl As Control In CurrentControl.Controls
                HookOnFocus(CurrentChildControl)
            Next
        End If
    End Sub

    'Set All DropDown List on page
    Public Sub Fill_DropDowns()
        ' Binds every lookup list from its table adapter on the first load. Placeholders are
        ' inserted after DataBind so they sit above the bound rows: the customer and contact lists
        ' get Select (value 0) at index 0 and Other (value 1) at index 1, which the change
        ' handlers detect by those numeric values, while transfer and department get only Select.
        ' ddlRequested, ddlAssignedTo and ddlServiceby show "Name | Email" text with the name as
        ' value, and later code splits that text on the bar to recover either part.
        Dim dt_cmpy, dt_setup3, dt_depart, dt_issuecat, dt_tsk_cat, dt_requestedby As DataTable
        Dim adp_cmpyinfo As New sqlserver_localTableAdapters.tblGSCompInfoTableAdapter
        Dim adp_setup3 As New sqlserver_localTableAdapters.tblGSUserSetup3TableAdapter
        Dim adp_depart As New sqlserver_localTableAdapters.tblPaDepartmentTableAdapter
        Dim adp_issuecat As New sqlserver_localTableAdapters.tblSrvIssueCategoryTableAdapter
        Dim adp_tsk_cat As New sqlserver_localTableAdapters.tblZENBEVIATaskCategoryTableAdapter
        Dim adp_setup4 As New sqlserver_localTableAdapters.tblGSUserSetup4TableAdapter
        Dim An_Other_Company As New ListItem("Other", "1")
        Dim Select_Company As New ListItem("Select", "0")

        '*dropdown Company
        '-----------------------------------------------
        dt_cmpy = adp_cmpyinfo.GetData()

        ddlCustomerName.DataSource = dt_cmpy
        ddlCustomerName.DataValueField = "CompID"
        ddlCustomerName.DataTextField = "Name"
        ddlCustomerName.DataBind()
        ' Select goes in at index 0 first and Other at index 1 second, so Other sits between the
        ' placeholder and the first company.
        ddlCustomerName.Items.Insert(0, Select_Company)
        ddlCustomerName.Items.Insert(1, An_Other_Company)

        '*dropdown RequestedBy
        '-----------------------------------------------
        dt_requestedby = adp_setup4.GetData()

        ddlRequested.DataSource = dt_requestedby
        ddlRequested.DataValueField = "Name"
        ' The computed column is added after DataSource is set but before DataBind; the list reads
        ' columns only when DataBind runs, so NameEmail exists in time. Example: a row with Name
        ' N1 and Email E1 shows "N1 | E1", and Split on the bar followed by Trim gives back N1.
        dt_requestedby.Columns.Add("NameEmail", GetType(String), "Name + ' | ' + Email")
        ddlRequested.DataTextField = "NameEmail"
        ddlRequested.DataBind()

        '*dropdown Contact
        '-----------------------------------------------
        ddlContact.Items.Insert(0, Select_Company)
        ddlContact.Items.Insert(1, An_Other_Company)
        ddlContact.DataBind()

        '*dropdown transfer
        '-----------------------------------------------
        dt_setup3 = adp_setup3.GetData()


        ddlTransfer.DataSource = dt_setup3
        ' Transfer values are email addresses; ddlTransfer_SelectedIndexChanged copies them to
        ' txtZenbeviaEmail and the email list.
        ddlTransfer.DataValueField = "Email"
        ddlTransfer.DataTextField = "Name"
        ddlTransfer.DataBind()
        ' Select has value 0, which IsNumeric accepts, so ddlTransfer_SelectedIndexChanged and
        ' ddlCustomerName_SelectedIndexChanged can tell the placeholder apart from an email value.
        ddlTransfer.Items.Insert(0, Select_Company)

        '*dropdown AssignedTo
        '-----------------------------------------------
        ddlAssignedTo.DataSource = dt_setup3
        ddlAssignedTo.DataValueField = "Name"
        ' ddlAssignedTo and ddlServiceby share dt_setup3, so the NameEmail column is added once
        ' here; it must stay ahead of ddlServiceby's DataBind, which names the same column.
        ' ddlTransfer was already bound to plain Name text and is unaffected.
        dt_setup3.Columns.Add("NameEmail", GetType(String), "Name + ' | ' + Email")
        ddlAssignedTo.DataTextField = "NameEmail"
        ddlAssignedTo.DataBind()

        '*dropdown Serviceby
        '-----------------------------------------------
        ddlServiceby.DataSource = dt_setup3
        ddlServiceby.DataValueField = "Name"
        ddlServiceby.DataTextField = "NameEmail"
        ddlServiceby.DataBind()

        Try

            ' GetFullName maps the login name to a display name. Setting SelectedValue to a value
            ' not in the list throws, so a user who is not listed, or a failed lookup, falls back
            ' to the first entry; ddlCustomerName_SelectedIndexChanged repeats this same try and
            ' fallback.
            ddlServiceby.SelectedValue = adp_setup4.GetFullName(HttpContext.Current.User.Identity.Name)


        Catch ex As Exception
            ddlServiceby.ClearSelection()
            ddlServiceby.SelectedIndex = 0
        End Try


        '*dropdown depart
        '-----------------------------------------------
        dt_depart = adp_depart.GetData("ZENBEVIA")


        ddlDepart.DataSource = dt_depart
        ddlDepart.DataTextField = "Description"
        ddlDepart.DataValueField = "DepartmentId"
        ddlDepart.DataBind()
        ddlDepart.Items.Insert(0, Select_Company)

        '*dropdown category
        '-----------------------------------------------
        dt_issuecat = adp_issuecat.GetData()

        ddlIssueCat.DataSource = dt_issuecat
        ddlIssueCat.DataValueField = "IssueID"
        ddlIssueCat.DataTextField = "IssueDescription"
        ddlIssueCat.DataBind()

        dt_tsk_cat = adp_tsk_cat.GetData()

        ddlCategory.DataSource = dt_tsk_cat
        ' ddlIssueCat and ddlCategory get no placeholder, so index 0 is a real row. ddlCategory
        ' uses the category name as both value and text, which lets Set_Defaults and FieldsAreGood
        ' compare directly against category names.
        ddlCategory.DataValueField = "category"
        ddlCategory.DataTextField = "category"
        ddlCategory.DataBind()

        ' The lists hold their own items once DataBind has run, so the adapters and tables can be
        ' disposed here.
        adp_cmpyinfo.Dispose()
        dt_cmpy.Dispose()


        dt_setup3.Dispose()
        adp_setup3.Dispose()
        dt_depart.Dispose()
        adp_depart.Dispose()
        dt_issuecat.Dispose()
        adp_issuecat.Dispose()
        dt_tsk_cat.Dispose()
        adp_tsk_cat.Dispose()


        An_Other_Company = Nothing
        Select_Company = Nothing

    End Sub

    'Procedure dropdownlist Customer Name
    Protected Sub ddlCustomerName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ddlCustomerName.SelectedIndexChanged
        ' Resets the form for a new call each time the customer changes, and is also called from
        ' txtCustomerID_TextChanged. Reason and solution text survive, dependent lists return to
        ' their first item, and startTime records now as the call's start, which both submit
        ' handlers later read with CDate. The validator switches set up the listed-customer case,
        ' and the Other branch below reverses them.
        Dim adp_setup4 As New sqlserver_localTableAdapters.tblGSUserSetup4TableAdapter

        lblOtherCustomer.Visible = False
        txtOtherCustomerID.Visible = False
        RequiredFieldValidator5.Enabled = False
        RequiredFieldValidator2.Enabled = True
        RequiredFieldValidator3.Enabled = True
        RequiredFieldValidator4.Enabled = True
        lblCompletedEmail.Visible = False

        Call Clear_TexBoxes()

        Call Reset_DropDown("ddlContact")
        Call Reset_DropDown("ddlTransfer")
        Call Reset_DropDown("ddlDepart")
        Call Reset_DropDown("ddlCategory")
        Call Reset_DropDown("ddlIssueCat")

        Call Set_Defaults()

        startTime.Value = DateTime.Now

        ' Only the Other placeholder (value 1) opens the free-text customer id field. Select has
        ' value 0, so it falls into the Else branch like a real customer: txtCustomerID becomes
        ' "0" and the contact and log lookups run with that id.
        If IsNumeric(ddlCustomerName.SelectedValue) AndAlso CDbl(ddlCustomerName.SelectedValue) = 1 Then
            lblOtherCustomer.Visible = True
            txtOtherCustomerID.Visible = True
            ' For Other, the customer is typed into txtOtherCustomerID, so its validator is
            ' switched on and validators 2, 3 and 4 are switched off.
            RequiredFieldValidator5.Enabled = True
            RequiredFieldValidator2.Enabled = False
            RequiredFieldValidator3.Enabled = False
            RequiredFieldValidator4.Enabled = False
        Else
            Try
                ddlServiceby.SelectedValue = adp_setup4.GetFullName(HttpContext.Current.User.Identity.Name)
            Catch ex As Exception
                ddlServiceby.ClearSelection()
                ddlServiceby.SelectedIndex = 0
            End Try

            ' This runs after Clear_TexBoxes, so the id box ends up showing the selected company's
            ' id, even when the handler was entered from a typed id that matched nothing.
            txtCustomerID.Text = ddlCustomerName.SelectedValue

            ' Recipient slots used throughout the page: 0 service-by person, 1 client contact, 2
            ' manager, 3 transfer target, 4 manager's assistant, 5 assigned person. Mail_Targets
            ' sends mail only to a slot whose item is checked and whose value is not blank.
            chkLstEmails.Items.Item(0).Value = adp_setup4.ZENBEVIAEmailFromNameIs(ddlServiceby.SelectedValue)
            ' When ddlTransfer is on Select, its numeric value "0" blanks slot 3; an email value
            ' is copied unchanged.
            chkLstEmails.Items.Item(3).Value = If(IsNumeric(ddlTransfer.SelectedValue), "", ddlTransfer.SelectedValue)

            Call Fill_Company_Contact()
            Call Get_Daily_Log()
        End If

    End Sub

    'Procedure for clearing all text box except Reason and Solution
    Public Sub Clear_TexBoxes()
        ' Reaches the update panel through the master page's MainContent placeholder, so it
        ' depends on both ids; if either is missing the cast yields Nothing and the next member
        ' access fails. Only direct children of the panel's template are visited, so text boxes
        ' nested in containers such as divNewTask are left alone.
        Dim updatePanel As UpdatePanel = DirectCast(DirectCast(Master.FindControl("MainContent"), ContentPlaceHolder).FindControl("mainUpdatePanel"), UpdatePanel)

        For Each c As Control In updatePanel.ContentTemplateContainer.Controls
            If TypeOf c Is TextBox Then
                If Not (c.ID = "txtReason" Or c.ID = "txtSolution") Then

                    DirectCast(c, TextBox).Text = ""
                End If
            End If
        Next
    End Sub

    'Procedure for clearing all text boxes
    Public Sub Clear_All_TexBoxes()
        ' Used after a call is saved, when reason and solution should be cleared as well. It has
        ' the same direct-child limit as Clear_TexBoxes, which is why the submit handlers also
        ' call Clear_Task_TextBoxes.
        Dim updatePanel As UpdatePanel = DirectCast(DirectCast(Master.FindControl("MainContent"), ContentPlaceHolder).FindControl("mainUpdatePanel"), UpdatePanel)

        For Each c As Control In updatePanel.ContentTemplateContainer.Controls

            If TypeOf c Is TextBox Then

                DirectCast(c, TextBox).Text = ""
            End If
        Next
    End Sub

    'Procedure for clearing Task panel
    Public Sub Clear_Task_TextBoxes()
        ' Finds divNewTask inside the update panel and empties the text boxes that are its direct
        ' children, which covers the task fields that the direct-child loops over the panel do not
        ' reach.
        Dim divNewTaskPanel As HtmlContainerControl = DirectCast(DirectCast(DirectCast(Master.FindControl("MainContent"), ContentPlaceHolder).FindControl("mainUpdatePanel"), UpdatePanel).FindControl("divNewTask"), HtmlContainerControl)

        For Each c As Control In divNewTaskPanel.Controls
            If TypeOf c Is TextBox Then

                DirectCast(c, TextBox).Text = ""
            End If
        Next
    End Sub

    'Procedure for get CompanyID and contact
    Public Sub Fill_Company_Contact()
        ' Reloads everything keyed by the selected company id: the contact list, the manager's
        ' name and email, and the assistant email found through the manager's email. Slot 4 is
        ' cleared before the assistant lookup, so an assistant from a previous customer is not
        ' mailed when the new manager has none. When no manager row comes back, slots 2 and 4 and
        ' the manager boxes keep whatever they held before.
        Dim dt_usetup1, dt_manager, dt_Asistants As DataTable
        Dim adp_usetup As New sqlserver_localTableAdapters.tblGSUserSetup1TableAdapter
        Dim adp_tbl_manager As New sqlserver_localTableAdapters.DataTable1TableAdapter
        Dim adp_asistant As New sqlserver_localTableAdapters.tblSrvAssistantsTableAdapter
        Dim An_Other_Company As New ListItem("Other", "1")
        Dim Select_Company As New ListItem("Select", "0")

        '*dropdown Company
        '-----------------------------------------------
        dt_usetup1 = adp_usetup.GetData(ddlCustomerName.SelectedValue)
        ' The list is cleared before binding and the placeholders are inserted after it, giving
        ' Select at 0, Other at 1 and then the contacts; ddlContact_SelectedIndexChanged relies on
        ' the values 0 and 1.
        ddlContact.Items.Clear()
        ddlContact.DataSource = dt_usetup1
        ddlContact.DataValueField = "User"
        ddlContact.DataTextField = "Name"
        ddlContact.DataBind()
        ddlContact.Items.Insert(0, Select_Company)
        ddlContact.Items.Insert(1, An_Other_Company)


        '*MANAGER
        '-----------------------------------------------
        dt_manager = adp_tbl_manager.GetData(ddlCustomerName.SelectedValue)

        If dt_manager.Rows.Count > 0 Then
            ' Only the first manager row is used. Column 1 is taken as the name and column 0 as
            ' the email, and the email also fills recipient slot 2.
            txtManager.Text = dt_manager.Rows(0)(1)
            txtManagerEmail.Text = dt_manager.Rows(0)(0)

            chkLstEmails.Items.Item(2).Value = dt_manager.Rows(0)(0)
            chkLstEmails.Items.Item(4).Value = ""
            If String.IsNullOrWhiteSpace(txtManagerEmail.Text) = False Then
                dt_Asistants = adp_asistant.GetData(txtManagerEmail.Text)
                If dt_Asistants.Rows.Count > 0 Then
                    chkLstEmails.Items.Item(4).Value = dt_Asistants.Rows(0)(0)
                End If
            End If
        End If

        adp_usetup.Dispose()
        dt_usetup1.Dispose()
        adp_tbl_manager.Dispose()
        dt_manager.Dispose()
        adp_asistant.Dispose()

        An_Other_Company = Nothing
        Select_Company = Nothing
    End Sub

    'Procedure: Changing companyID
    Protected Sub txtCustomerID_TextChanged(sender As Object, e As EventArgs) Handles txtCustomerID.TextChanged
        ' A typed id is upper-cased, then trimmed and used to select the matching company; if none
        ' matches, the failed assignment is ignored and the previous company stays selected. The
        ' customer-change handler then runs either way, clearing the text boxes and writing the
        ' selected company's id back into txtCustomerID. Example: typing " ab1 " selects the
        ' company with id "AB1" if it is listed; otherwise the box is reset to the previously
        ' selected company's id.
        txtCustomerID.Text = txtCustomerID.Text.ToUpper()

        Try
            ddlCustomerName.SelectedValue = txtCustomerID.Text.Trim
        Catch
        End Try

        ddlCustomerName_SelectedIndexChanged(Me, e)
    End Sub

    'Procedure: Choosing a contact and show other Contact textbox
    Protected Sub ddlContact_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ddlContact.SelectedIndexChanged

        ' Both placeholders, Select (0) and Other (1), switch to the free-text contact field, make
        ' it required, and blank the client email and slot 1. A real contact's user value is
        ' looked up for an email instead. The email box is blanked first, so a contact with no row
        ' shows no email, while slot 1 then keeps its previous value.
        txtOtherContact.Visible = False
        lblOtherContact.Visible = False
        RequiredFieldValidator7.Enabled = False

        If IsNumeric(ddlContact.SelectedValue) AndAlso (CDbl(ddlContact.SelectedValue) = 1 Or CDbl(ddlContact.SelectedValue) = 0) Then
            txtEmailClient.Text = ""
            txtOtherContact.Visible = True
            lblOtherContact.Visible = True

            RequiredFieldValidator7.Enabled = True
            chkLstEmails.Items.Item(1).Value = ""
        Else
            Dim dt_usetup2 As DataTable
            Dim adp_usetup2 As New sqlserver_localTableAdapters.tblGSUserSetup2TableAdapter

            dt_usetup2 = adp_usetup2.GetData(ddlContact.SelectedValue)

            txtEmailClient.Text = ""

            If dt_usetup2.Rows.Count > 0 Then
                ' Column 0 of the first row is the contact's email; it fills both the visible box
                ' and recipient slot 1.
                txtEmailClient.Text = dt_usetup2.Rows(0)(0)
                chkLstEmails.Items.Item(1).Value = dt_usetup2.Rows(0)(0)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Puts the named drop-down back on its first item, usually the Select placeholder. The id is
    ''' matched only among direct children of the update panel, and the match is cast to
    ''' DropDownList, so the id must name a drop-down. ClearSelection runs first because a
    ''' DropDownList may have only one selected item when it renders, and an empty list is skipped.
    ''' </summary>
    Public Sub Reset_DropDown(id As String)
        Dim updatePanel As UpdatePanel = DirectCast(DirectCast(Master.FindControl("MainContent"), ContentPlaceHolder).FindControl("mainUpdatePanel"), UpdatePanel)


        For Each c As Control In updatePanel.ContentTemplateContainer.Controls

            If c.ID = id Then
                If DirectCast(c, DropDownList).Items.Count > 0 Then
                    DirectCast(c, DropDownList).ClearSelection()
                    DirectCast(c, DropDownList).Items.Item(0).Selected = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the same reset to every drop-down that is a direct child of the panel. A list bound
    ''' without a placeholder, such as ddlCategory or ddlIssueCat, lands on its first real row if it
    ''' is reached here; the submit handlers run Set_Defaults next to reselect the default category.
    ''' </summary>
    Public Sub Reset_All_Drops()
        Dim updatePanel As UpdatePanel = DirectCast(DirectCast(Master.FindControl("MainContent"), ContentPlaceHolder).FindControl("mainUpdatePanel"), UpdatePanel)


        For Each c As Control In updatePanel.ContentTemplateContainer.Controls

            If (TypeOf c Is DropDownList) AndAlso DirectCast(c, DropDownList).Items.Count > 0 Then
                DirectCast(c, DropDownList).ClearSelection()
                DirectCast(c, DropDownList).Items.Item(0).Selected = True
            End If
        Next
    End Sub


    'Procedure Make a transfer - When user select an employee to transfer, that employee's department is fill automatic
    Protected Sub ddlTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ddlTransfer.SelectedIndexChanged
        ' The selected value is the employee's email, or "0" for Select, and goes straight into
        ' txtZenbeviaEmail. The department is looked up by the first space-separated word of the
        ' displayed name, so for Select the query receives "Select". A result that is not a
        ' DepartmentId in ddlDepart makes the assignment throw, and the list falls back to Select.
        txtZenbeviaEmail.Text = ddlTransfer.SelectedValue
        Dim val = New sqlserver_localTableAdapters.QueriesTableAdapter().getDepartmentID(ddlTransfer.SelectedItem.Text.Split(" "c)(0))

        Try
            ddlDepart.SelectedValue = val
        Catch
            ddlDepart.ClearSelection()
            ddlDepart.SelectedIndex = 0
        End Try

        ' For a real employee the solution becomes "Transfer" and txtSolution_TextChanged is
        ' called directly, because assigning Text from code does not raise TextChanged; that call
        ' rebuilds txtComments with the new solution line. ddlAssignedTo uses names as values, so
        ' the transfer's Name text selects the same person there, and a name missing from that
        ' list is ignored.
        If (IsNumeric(ddlTransfer.SelectedValue) = False) Then
            'transfer values to solution.
            txtSolution.Text = "Transfer"
            Call txtSolution_TextChanged(Me, e)
            chkLstEmails.Items.Item(3).Value = ddlTransfer.SelectedValue
            Try
                ddlAssignedTo.SelectedValue = ddlTransfer.SelectedItem.Text
            Catch ex As Exception
            End Try
        Else
            ' Back on the placeholder, no employee is chosen, so the transfer slot mails nobody.
            chkLstEmails.Items.Item(3).Value = ""
        End If

    End Sub

    ''' <summary>
    ''' Restores the starting values for a new entry: 5 in the time box and the default category,
    ''' chosen by name. If that category is not in ddlCategory, the assignment throws and the first
    ''' category is selected instead.
    ''' </summary>
    Public Sub Set_Defaults()
        txtTimeExpend.Text = "5"

        Try
            ddlCategory.ClearSelection()
            ddlCategory.SelectedValue = "Customer Serv - Included"
        Catch
            ddlCategory.ClearSelection()
            ddlCategory.SelectedIndex = 0
        End Try

    End Sub

    ''' <summary>
    ''' Logs a call with no task. The insert parses the start time saved on customer change, so
    ''' startTime must hold a date by now or CDate throws. A positive row count means the row was
    ''' written, and getMaxID's value is then taken as this call's number for the mail subject; when
    ''' nothing is written, currentCallID keeps its earlier value.
    ''' </summary>
    Protected Sub btnSubmit_Click(sender As Object, e As EventArgs) Handles btnSubmit.Click
        Dim adp_service As New sqlserver_localTableAdapters.tblSrvCallLogTableAdapter
        Dim save As Long

        ' A call logged alone has no task; an ID left from an earlier task save is not its own.
        currentTaskID.Value = ""
        save = adp_service.Insert(ddlCustomerName.SelectedItem.Text, ddlCustomerName.SelectedValue, txtOtherCustomerID.Text, txtEmailClient.Text,
                                  ddlContact.SelectedItem.Text, txtOtherContact.Text, txtManager.Text, txtManagerEmail.Text, txtReason.Text, ddlCategory.SelectedItem.Text,
                                  ddlIssueCat.SelectedItem.Text, txtSolution.Text, ddlTransfer.SelectedItem.Text, ddlDepart.SelectedItem.Text, CDate(startTime.Value),
                                  Now(), User.Identity.Name, currentTaskID.Value)

        If save > 0 Then
            Dim adp_quries As New sqlserver_localTableAdapters.QueriesTableAdapter
            currentCallID.Value = adp_quries.getMaxID.Value
            adp_quries.Dispose()
        End If

        adp_service.Dispose()

        lblCompletedEmail.Visible = True

        ' Order matters here: the body field must be built before Mail_Targets reads it, and
        ' Mail_Targets must run before the clearing calls because it reads the task option,
        ' ddlAssignedTo, txtNotifyEmail, ddlContact and the checked recipients. Type 2 makes
        ' SendMail prepend the logo image.
        email_incident_page()
        Call Mail_Targets(2)
        Call Clear_Call_Log()
        Call Clear_All_TexBoxes()
        Call Clear_Task_TextBoxes()
        Call Reset_All_Drops()
        Call Set_Defaults()

    End Sub

    ''' <summary>
    ''' Shows a link to the customer's log, labelled with the end time the query returns, only for
    ''' non-numeric company ids. Numeric ids, including the Select (0) and Other (1) placeholders,
    ''' and a customer with no end time get an empty link. InnerText receives the date converted to
    ''' text in the server's current culture.
    ''' </summary>
    Public Sub Get_Daily_Log()
        If Not IsNumeric(ddlCustomerName.SelectedValue) Then
            Dim d As DateTime?

            d = New sqlserver_localTableAdapters.QueriesTableAdapter().getEndTimeByCompID(ddlCustomerName.SelectedValue)

            If d IsNot Nothing Then
                ' A Nothing result from the query means there is no end time, and the Else branch
                ' then leaves the link empty.
                lnklog.Attributes("href") = ("~/Log.aspx?CompID=" & ddlCustomerName.SelectedValue)
                lnklog.InnerText = d
            Else
                lnklog.Attributes("href") = ""
                lnklog.InnerText = ""
            End If
        Else
            lnklog.Attributes("href") = ""
            lnklog.InnerText = ""
        End If
    End Sub

    ''' <summary>
    ''' Empties the log link after a save, so the next call does not show the previous customer's
    ''' log.
    ''' </summary>
    Public Sub Clear_Call_Log()
        lnklog.Attributes("href") = ""
        lnklog.InnerText = ""
    End Sub

    'Change of page layout when changing option on radio buton
    Protected Sub rdBtnTaskLst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdBtnTaskLst.SelectedIndexChanged
        ' Value 2 is the request-task option: it shows divNewTask and enables the description and
        ' date-requested validators, so those fields are checked only when a request task is being
        ' made. Any other value hides the section, and FieldsAreGood treats 1 as the default task.
        ' CDbl throws if no option is selected.
        If CDbl(rdBtnTaskLst.SelectedValue) = 2 Then
            divNewTask.Visible = True
            RequiredFieldValidatortaskdescription.Enabled = True
            RequiredFieldValidatorDateRequested.Enabled = True

        Else
            divNewTask.Visible = False
            RequiredFieldValidatortaskdescription.Enabled = False
            RequiredFieldValidatorDateRequested.Enabled = False

        End If
    End Sub

    'Using the if statement return the whole method to execute call and task
    Protected Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Saves the task first and the call second. FieldsAreGood validates, writes the task rows
        ' and leaves the task id in currentTaskID, which the call-log insert then stores to link
        ' the two records. When FieldsAreGood returns False it has already shown a label, and this
        ' handler does nothing more, so the form keeps its values for correction. Type 1 sends the
        ' body without the logo.
        Button1.Enabled = False
        If FieldsAreGood() Then 'call second method
            Dim adp_service As New sqlserver_localTableAdapters.tblSrvCallLogTableAdapter
            Dim save As Long

            save = adp_service.Insert(ddlCustomerName.SelectedItem.Text, ddlCustomerName.SelectedValue, txtOtherCustomerID.Text, txtEmailClient.Text,
                                      ddlContact.SelectedItem.Text, txtOtherContact.Text, txtManager.Text, txtManagerEmail.Text, txtReason.Text, ddlCategory.SelectedItem.Text,
                                      ddlIssueCat.SelectedItem.Text, txtSolution.Text, ddlTransfer.SelectedItem.Text, ddlDepart.SelectedItem.Text, CDate(startTime.Value),
                                      Now(), User.Identity.Name, currentTaskID.Value)

            If save > 0 Then
                Dim adp_quries As New sqlserver_localTableAdapters.QueriesTableAdapter
                currentCallID.Value = adp_quries.getMaxID.Value
                adp_quries.Dispose()
            End If

            adp_service.Dispose()

            lblCompletedEmail.Visible = True

            email_incident_page()
            email_task_page()
            Call Mail_Targets(1)
            Call Clear_Call_Log()
            Call Clear_All_TexBoxes()
            Call Clear_Task_TextBoxes()
            Call Reset_All_Drops()
            Call Set_Defaults()

        End If
        Button1.Enabled = True
    End Sub

    'This method return a boolean to confirm if task was insert.
    Public Function FieldsAreGood() As Boolean
        ' Its error labels are hidden first, so only the failure found on this run is shown. The
        ' method works out the completion date from the status and txtDateComplete, parses the
        ' time spent, derives the flags, then branches on the task option to write rows. It
        ' returns True only after its inserts succeed and False at the first failed check; both
        ' branches return from inside, so the final False covers any option other than 1 or 2.
        lblShowNoCustomerServIncTask.Visible = False
        lblShowInvalidCompleteDate.Visible = False
        lblInvalidTaskDates.Visible = False
        lblDateCompletedSetWithNostatus.Visible = False
        lblCouldnotInsertDetail.Visible = False
        lblCouldnotInsertTask.Visible = False

        'Task information insert to TblZENBEVIATaskDetail
        Dim adp_detail As sqlserver_localTableAdapters.TblZenbeviaTaskDetailTableAdapter
        'Date complete.
        Dim DateComple As DateTime? = Nothing
        Dim TimeExpend As Integer
        Dim adp_quires As New sqlserver_localTableAdapters.QueriesTableAdapter
        Dim adp_tblsetup4 As New sqlserver_localTableAdapters.tblGSUserSetup4TableAdapter
        Dim TaskID As String = ""
        Dim NextIDTask As String = ""
        Dim From1 As Short
        Dim rq_task As Short
        Dim Check_Task_Include As Integer ' 0:Empty 1:True
        Dim TaskInclude As Short
        Dim ACTIVITY As Short

        ' Status 5 with an empty date means completed now. Status 5 with a date needs a parsable
        ' date no later than today's midnight: a plain date for today parses to midnight and
        ' passes, while today with any later time of day is rejected. A date typed with any other
        ' status is refused, and with another status and no date, DateComple stays Nothing.
        If CDbl(ddlStatus.SelectedValue) = 5 And String.IsNullOrWhiteSpace(txtDateComplete.Text) Then
            DateComple = Now()
        Else
            If CDbl(ddlStatus.SelectedValue) = 5 Then
                DateComple = DateTime.Now
                If Not (DateTime.TryParse(txtDateComplete.Text, DateComple)) Then
                    lblShowInvalidCompleteDate.Visible = True

                    Return False
                ElseIf DateComple > DateTime.Now.Date Then
                    lblShowInvalidCompleteDate.Visible = True

                    Return False
                End If
            End If

            If (Not CDbl(ddlStatus.SelectedValue) = 5 And Not String.IsNullOrWhiteSpace(txtDateComplete.Text)) Then
                DateComple = Nothing
                lblDateCompletedSetWithNostatus.Visible = True

                Return False
            End If
        End If


        ' A blank time counts as 0. A value that is not a whole number is reported through
        ' lblShowInvalidCompleteDate and stops the save. Example: "5" gives 5, " 7 " gives 7 after
        ' Trim, and "2.5" fails.
        If String.IsNullOrWhiteSpace(txtTimeExpend.Text) Then
            TimeExpend = 0
        ElseIf Not (Integer.TryParse(txtTimeExpend.Text.Trim, TimeExpend)) Then


            lblShowInvalidCompleteDate.Visible = True
            Return False

            'Status 1 open, 5 close
        End If

        ' These fixed flags are passed to the inserts. TaskInclude is recomputed in the
        ' request-task branch, where 3 marks a due date of today and 2 any other due date.
        From1 = 1
        Check_Task_Include = 0
        TaskInclude = 1
        ACTIVITY = 1

        ' rq_task is 1 only for the "Customer Serv - Additional" category, compared ignoring case.
        ' Check_Task_Include becomes 1 when at least one checked recipient slot holds an address,
        ' for example slot 2 checked with the manager's email filled in.
        If String.Compare(ddlCategory.SelectedValue, "Customer Serv - Additional", True) = 0 Then
            rq_task = 1
        Else
            rq_task = 0
        End If

        For Each x As ListItem In chkLstEmails.Items
            If (x.Selected And Not String.IsNullOrWhiteSpace(x.Value)) Then
                Check_Task_Include = 1
            End If
        Next


        adp_detail = New sqlserver_localTableAdapters.TblZenbeviaTaskDetailTableAdapter

        ' The task option arrives as a string and is matched against the numeric cases through
        ' VB's implicit conversion: 1 is the default task and 2 is a request task.
        Select Case rdBtnTaskLst.SelectedValue

            Case 1 ' DEFAULT TASK
                ' The default task forces a fixed assignee and stamps the request date with now;
                ' the mail built afterwards shows these changed values.
                ddlAssignedTo.SelectedValue = "Jane Sample"
                txtDateRequested.Text = DateTime.Now.ToString

                ' The check below reads TaskID after this call, so the query is relied on to set
                ' it for the customer. A blank result shows lblShowNoCustomerServIncTask and
                ' nothing is inserted; otherwise the id becomes currentTaskID for the call log and
                ' the mail.
                adp_quires.ServIncludeTaskIs(txtCustomerID.Text, TaskID)

                If String.IsNullOrWhiteSpace(TaskID) Then
                    lblShowNoCustomerServIncTask.Visible = True
                    Return False
                End If

                currentTaskID.Value = TaskID

                'ACCOUNTABLE
                Dim UserTask As String = Context.User.Identity.Name
                ' User names are turned into GUIDs in two steps, name to user and then user to
                ' GUID, and a lookup that yields nothing is replaced by Guid.Empty before the
                ' insert.
                Dim Accout As Guid? = adp_tblsetup4.getAC30GUIFromAC20user(UserTask)

                If (Accout Is Nothing) Then
                    Accout = Guid.Empty
                End If

                'SERVICE BY GUI
                Dim Setup4 As String = adp_tblsetup4.getAc20UserFromName(ddlServiceby.SelectedValue)
                Dim Gui As Guid? = adp_tblsetup4.getAC30GUIFromAC20user(Setup4)

                If (Gui Is Nothing) Then
                    Gui = Guid.Empty ' reset GUID
                End If


                ' Only a detail row is written for the default task. txtDueDate is not checked in
                ' this branch, so an empty or unparsable due date throws inside DateTime.Parse,
                ' lands in the Catch, and shows lblCouldnotInsertDetail just as a database failure
                ' would.
                Try

                    adp_detail.Insert("Xacct", TaskID, DateTime.Now, txtComments.Text,
                    0D, TimeExpend, ddlServiceby.SelectedValue, ddlCategory.SelectedValue, From1, rq_task, Check_Task_Include, Accout, DateTime.Now, Accout, DateTime.Now, Gui, DateTime.Parse(txtDueDate.Text.Trim()), DateTime.Parse(txtDueDate.Text.Trim()), DateComple, ddlStatus.SelectedValue, ddlStatus.SelectedValue)

                    Return True
                Catch
                    lblCouldnotInsertDetail.Visible = True
                    Return False
                End Try

            Case 2  ' REQUEST TASK

                'Date Requested 
                If DatesAreGood() = False Then
                    lblInvalidTaskDates.Visible = True
                    Return False
                End If

                ' DatesAreGood has already confirmed both dates parse. A due date with no time
                ' parses to midnight and equals today's date, giving TaskInclude 3; a later date
                ' gives 2, and so does today with a time of day, because it no longer equals the
                ' midnight value.
                If DateTime.Parse(txtDueDate.Text.Trim()) = DateTime.Now.Date Then
                    TaskInclude = 3    'need to be complete today
                Else
                    TaskInclude = 2    'normal
                End If

                'Task information insert to TblZENBEVIATaskRequest
                'Procedure on Task request item selected and insert record 
                Dim adp_requestTSK As sqlserver_localTableAdapters.TblZenbeviaTaskRequestTableAdapter
                adp_requestTSK = New sqlserver_localTableAdapters.TblZenbeviaTaskRequestTableAdapter

                'TASK NUMBER
                TaskID = "" & adp_quires.getNextTaskID

                'task number tblSrvTask B&P
                NextIDTask = "" & adp_quires.qryWebZENBEVIATaskGetNextIdTask
                ' Two ids are drawn separately: TaskID from getNextTaskID goes into the request
                ' and task rows, while NextIDTask is the first argument of the task insert, the
                ' task reference in the detail insert, and the value kept in currentTaskID.
                ' Prefixing the results with "" turns them into strings.
                currentTaskID.Value = NextIDTask


                'ACCOUNTABLE
                Dim UserTaskRequest As String = Context.User.Identity.Name
                Dim AccoutRequest As Guid? = adp_tblsetup4.getAC30GUIFromAC20user(UserTaskRequest)

                If (AccoutRequest Is Nothing) Then
                    AccoutRequest = Guid.Empty 'reset GUID
                End If


                'REQUIRED BY GUI
                Dim Setup4 As String = adp_tblsetup4.getAc20UserFromName(ddlRequested.SelectedItem.Text.Split("|")(0).Trim)
                Dim GuiRequest As Guid? = Nothing

                If Setup4 IsNot Nothing Then
                    GuiRequest = adp_tblsetup4.getAC30GUIFromAC20user(Setup4)
                End If

                If (GuiRequest Is Nothing) Then
                    GuiRequest = Guid.Empty
                End If


                'MANAGER GUI
                Dim ManagerSetup4 As String = adp_tblsetup4.getAc20UserFromName(txtManager.Text)
                Dim ManagerGui As Guid? = Nothing

                If ManagerSetup4 IsNot Nothing Then
                    ManagerGui = adp_tblsetup4.getAC30GUIFromAC20user(ManagerSetup4)
                End If

                If (ManagerGui Is Nothing) Then
                    ManagerGui = Guid.Empty
                End If

                'PRIMARY RESOURCE GUI
                Dim PrimaryRes As String = ddlAssignedTo.SelectedValue
                Dim PRGuiRequest As Guid? = Nothing

                Dim adp_detail2_tsk As sqlserver_localTableAdapters.TblZenbeviaTaskTableAdapter

                adp_detail2_tsk = New sqlserver_localTableAdapters.TblZenbeviaTaskTableAdapter

                ' "Select" in ddlAssignedTo, compared ignoring case, means no primary resource:
                ' PrimaryRes becomes Nothing for the task row and its GUID falls back below. Any
                ' other name is resolved through the same two steps.
                If String.Compare(PrimaryRes, "Select", True) = 0 Then
                    PrimaryRes = Nothing
                Else
                    PRGuiRequest = adp_tblsetup4.getAC30GUIFromAC20user(adp_tblsetup4.getAc20UserFromName(PrimaryRes))
                End If


                If (PRGuiRequest Is Nothing) Then
                    PRGuiRequest = Guid.Empty
                End If


                'SERVICE BY GUI
                Dim RecordServiceby As String = adp_tblsetup4.getAc20UserFromName(ddlServiceby.SelectedValue)
                Dim Gui3 As Guid? = adp_tblsetup4.getAC30GUIFromAC20user(RecordServiceby)

                If (Gui3 Is Nothing) Then
                    Gui3 = Guid.Empty ' reset GUID
                End If

                'Status 1 open, 5 close

                'INSERT TSK REQUEST RECORD
                Try
                    ' The request row, the task row and the detail row are written in that order,
                    ' all using the completion date, status and due date worked out above. An
                    ' exception from any of these inserts or date parses shows
                    ' lblCouldnotInsertTask and returns False.
                    adp_requestTSK.Insert("Xacct", txtCustomerID.Text, GuiRequest, ddlRequested.SelectedItem.Text.Split("|")(0).Trim, TaskID, "Customer Service Request", DateTime.Parse(txtDateRequested.Text.Trim()), txtDescription.Text, "OT", ddlStatus.SelectedValue, ManagerGui, txtManager.Text, TaskInclude, DateTime.Parse(txtDueDate.Text.Trim()), DateComple, ACTIVITY, AccoutRequest, DateTime.Now, AccoutRequest, DateTime.Now, ddlAssignedTo.SelectedValue, PRGuiRequest, 1, DateTime.Parse(txtDueDate.Text.Trim()))
                    adp_detail2_tsk.Insert(NextIDTask, "Xacct", TaskID, 1, ddlStatus.SelectedValue, DateTime.Now, "Customer Service Request", PrimaryRes, PRGuiRequest, TaskInclude, DateTime.Parse(txtDueDate.Text.Trim()), DateComple, txtDescription.Text, AccoutRequest, DateTime.Now, AccoutRequest, DateTime.Now, DateTime.Parse(txtDueDate.Text.Trim()))
                    adp_detail.Insert("Xacct", NextIDTask, DateTime.Now, txtComments.Text, 0D, TimeExpend, ddlServiceby.SelectedValue, ddlCategory.SelectedValue, From1, rq_task, Check_Task_Include, AccoutRequest, DateTime.Now, AccoutRequest, DateTime.Now, Gui3, DateTime.Parse(txtDueDate.Text.Trim()), DateTime.Parse(txtDueDate.Text.Trim()), DateComple, ddlStatus.SelectedValue, ddlStatus.SelectedValue)
                    Return True

                Catch
                    lblCouldnotInsertTask.Visible = True
                    Return False
                End Try


        End Select

        ' Reached only when the task option is neither 1 nor 2.
        Return False

    End Function

    'using try confirm and method return boolean if need the date are position correct.
    Public Function DatesAreGood() As Boolean
        ' Returns True when both date boxes parse, the due date is not before the requested date,
        ' and the requested date is not after today's midnight. Both TryParse calls run because
        ' And does not short-circuit; parsedDate is only a throwaway target. Example: requested
        ' today with no time and due tomorrow passes; a due date before the requested date fails;
        ' requested today at 09:00 fails because it is later than DateTime.Now.Date.
        Dim parsedDate As New DateTime
        Dim datesOK As Boolean = False
        'tryparse both textboxes at one time
        datesOK = DateTime.TryParse(txtDueDate.Text.Trim(), parsedDate) And DateTime.TryParse(txtDateRequested.Text.Trim(), parsedDate)

        If datesOK Then

            If DateTime.Parse(txtDueDate.Text.Trim()) < DateTime.Parse(txtDateRequested.Text.Trim()) Then
                datesOK = False
            End If

            If datesOK Then
                If DateTime.Parse(txtDateRequested.Text.Trim()) > DateTime.Now.Date Then
                    datesOK = False

                End If
            End If
        End If
        Return datesOK
    End Function

    'The next procedure Send mails as needed
    Public Sub SendMail(Email As String, tipo As Integer)
        ' Sends one HTML message to one address, with the call number in the subject and
        ' email_incidident_page as the body; tipo 1 sends the body unchanged and any other type
        ' prepends a logo image. SmtpClient's parameterless constructor takes host and sender
        ' settings from the application's mail configuration. Any exception, such as an address
        ' MailAddress rejects or an SMTP failure, is caught and discarded, and Finally disposes
        ' whichever objects were created.
        Dim Email1 As MailMessage
        Dim Mailer As SmtpClient

        Try
            Email1 = New MailMessage

            Email1.IsBodyHtml = True

            ' A match with the fixed address, ignoring case, is sent to that address's own
            ' spelling; any other string is passed to MailAddress as given.
            If StrComp(Email, "customerservice@company.example", vbTextCompare) = 0 Then
                Email1.To.Add(New MailAddress("customerservice@company.example"))
            Else
                Email1.To.Add(New MailAddress(Email))
            End If


            Email1.Subject = "Customer Service Call #" & currentCallID.Value
            If tipo = 1 Then
                Email1.Body = email_incidident_page
            Else
                Email1.Body = "<img src='http://www.brand.example/images/logo.png' /> " & email_incidident_page
            End If

            Mailer = New SmtpClient()
            Mailer.Send(Email1)

        Catch ex As Exception
        Finally
            If Mailer IsNot Nothing Then Mailer.Dispose()
            If Email1 IsNot Nothing Then Email1.Dispose()
        End Try
    End Sub

    Protected Sub txtEmailClient_TextChanged(sender As Object, e As EventArgs) Handles txtEmailClient.TextChanged
        ' Keeps slot 1 in step with a client email the user edits by hand.
        chkLstEmails.Items.Item(1).Value = txtEmailClient.Text
    End Sub

    'This Procedure gets email address of choosing check box list items
    Public Sub Mail_Targets(tipo As Integer)
        ' Slot 5 gets the assigned person's email, the part of the "Name | Email" text after the
        ' bar, only for a request task; otherwise it is blanked, so no assignee mail goes out.
        ' Each checked slot with an address is sent on its own Task.Run, and the handler does not
        ' wait for those sends. A notify address is mailed as well, always as type 1, when
        ' txtNotifyEmail is filled and a contact other than Select is chosen.
        If CDbl(rdBtnTaskLst.SelectedValue) = 2 Then
            chkLstEmails.Items.Item(5).Value = ddlAssignedTo.SelectedItem.Text.Split("|")(1).Trim
        Else
            chkLstEmails.Items.Item(5).Value = ""
        End If


        For Each x As ListItem In chkLstEmails.Items
            If (x.Selected And Not String.IsNullOrWhiteSpace(x.Value)) Then
                Task.Run(Sub()
                             SendMail(x.Value, tipo)
                         End Sub
                         )
            End If
        Next

        If (Not String.IsNullOrWhiteSpace(txtNotifyEmail.Text)) And ddlContact.SelectedItem.Text <> "Select" Then
            ' The text is copied into a local first, so the background task uses the address as it
            ' is now rather than reading the box after the clearing that follows.
            Dim notifyEmail = txtNotifyEmail.Text
            Task.Run(Sub()
                         SendMail(notifyEmail, 1)
                     End Sub
                     )
        End If
    End Sub

    'Changes on serviceby check corresponding email system use
    Protected Sub ddlServiceby_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ddlServiceby.SelectedIndexChanged
        Dim adp_setup4 As New sqlserver_localTableAdapters.tblGSUserSetup4TableAdapter

        ' Slot 0 follows the service-by person: the selected name is looked up for that person's
        ' email each time the choice changes.
        chkLstEmails.Items.Item(0).Value = adp_setup4.ZENBEVIAEmailFromNameIs(ddlServiceby.SelectedValue)

        adp_setup4.Dispose()
    End Sub

    Protected Sub txtManagerEmail_TextChanged(sender As Object, e As EventArgs) Handles txtManagerEmail.TextChanged
        ' Keeps slot 2 in step with a manager email the user edits by hand.
        chkLstEmails.Items.Item(2).Value = txtManagerEmail.Text
    End Sub

    'Procedure Re-generate the comments text box without reason and Solution duplicated
    Protected Sub txtReason_TextChanged(sender As Object, e As EventArgs) Handles txtReason.TextChanged
        ' Rebuilds txtComments as a Comments line followed by Reason and Solution lines, so
        ' editing either field replaces those lines instead of adding new ones. Only the text
        ' before the first "Reason:" is kept as the comment, with "Comments:" labels and CR-LF
        ' pairs removed from it. Example: empty comments, reason R and solution S give
        ' "Comments:", " Reason: R" and " Solution: S" on three lines.
        Dim phrase As String
        Dim pos As Int32

        ' description of the task equals the reason
        txtDescription.Text = txtReason.Text

        ' InStr is 1-based and returns 0 when "Reason:" is missing; then the whole text is kept.
        ' Backing off 3 drops the line break and space written before " Reason:".
        pos = InStr(txtComments.Text, "Reason:")

        If pos = 0 Then
            pos = Len(txtComments.Text)
        ElseIf pos > 3 Then
            pos -= 3
        End If

        ' Mid is 1-based, so taking pos characters from position 1 keeps everything up to and
        ' including position pos.
        phrase = Mid(txtComments.Text, 1, pos)

        ' comments Phrase can delete unnecessary reason and Solution.
        txtComments.Text = Trim("Comments: " + Replace(Replace(phrase, "Comments:", String.Empty), vbCrLf, String.Empty)) + vbCrLf + " Reason: " + txtReason.Text + vbCrLf + " Solution: " + txtSolution.Text

    End Sub

    'Procedure Re-generate the comments text box without reason and Solution duplicated
    Protected Sub txtSolution_TextChanged(sender As Object, e As EventArgs) Handles txtSolution.TextChanged
        ' Performs the same rebuild as txtReason_TextChanged, run when the solution changes or
        ' when ddlTransfer_SelectedIndexChanged sets it to "Transfer"; unlike the reason handler
        ' it leaves txtDescription alone. The two bodies must stay identical, or the comment
        ' layout will differ depending on which field was edited last.
        Dim phrase As String
        Dim pos As Int32

        pos = InStr(txtComments.Text, "Reason:")

        If pos = 0 Then
            pos = Len(txtComments.Text)
        ElseIf pos > 3 Then
            pos -= 3
        End If

        phrase = Mid(txtComments.Text, 1, pos)
        ' comments Phrase can delete unnecessary reason and Solution.
        txtComments.Text = Trim("Comments: " + Replace(Replace(phrase, "Comments:", String.Empty), vbCrLf, String.Empty)) + vbCrLf + " Reason: " + txtReason.Text + vbCrLf + " Solution: " + txtSolution.Text

    End Sub

    'This procedure renew HTML TEMPLATE ABOUT EMAIL On radio button change.

    Public Function email_task_page() As String
        ' Builds the task section of the mail from the current field values, HTML-encoding each so
        ' user text shows as text, then stores it in email_tsk_page and returns it. Requested By
        ' is blanked unless the request-task option (2) is chosen, and names are taken from the
        ' part of each "Name | Email" text before the bar.
        Dim NombreEmail = ddlRequested.SelectedItem.Text.Split("|")(0).Trim
        If CDbl(rdBtnTaskLst.SelectedValue) <> 2 Then
            NombreEmail = ""
        End If

        email_tsk_page = "<div style='width:100%'> </div> " & _
                    "<div style='float:left;width:45%'>  " & _
                    "      <h1 style='color:#7ac0da'>Task Information # " & HttpUtility.HtmlEncode(currentTaskID.Value) & "</h1>" & _
                    "    <div  id='divNewTask'  >" & _
                    " <ol style='list-style:none'>" & _
                    "      <li><b>Task Category: </b> " & HttpUtility.HtmlEncode(ddlCategory.SelectedItem.Text) & "</li> " & _
                    "  <li>" & _
                    "    <Label><b>Requested By: </b>" & HttpUtility.HtmlEncode(NombreEmail) & " </Label>" & _
                    "    </li>" & _
                    " <li>" & _
                    "    <Label  ><b>Assigned To: </b> " & HttpUtility.HtmlEncode(ddlAssignedTo.SelectedItem.Text.Split("|")(0).Trim) & " </Label>" & _
                    "        </li>" & _
                    "<li>" & _
                    "        <Label > <b>Date Requested: </b> " & HttpUtility.HtmlEncode(txtDateRequested.Text) & " </Label>" & _
                    "  </li>" & _
                    "<li>" & _
                    "        <Label ><b>Due Date: </b> " & HttpUtility.HtmlEncode(txtDueDate.Text) & "</Label>" & _
                    "</li>" & _
                    "<li>" & _
                    "   <Label><b>Description: </b> " & HttpUtility.HtmlEncode(txtDescription.Text) & "</Label>" & _
                    "</li>" & _
                    "</ol>" & _
                    "       </div>" & _
                    "</div>"

        Return email_tsk_page
    End Function

    ''' <summary>
    ''' Builds the full message body in email_incidident_page, which SendMail later reads; the
    ''' callers ignore the return value and rely on the field. Every form value passes through
    ''' HttpUtility.HtmlEncode, so characters such as &lt; and &amp; in user text appear literally
    ''' in the mail.
    ''' </summary>
    Public Function email_incident_page() As String

        email_incidident_page = _
                    " <div style='float:left;width:45%; height: 715px;'> " & _
                    "   <fieldset> " & _
                    "	<h1 style='color:#7ac0da'>Incident Information</h1>   " & _
                    " <legend></legend>   <ol>     <li>       " & _
                    "    <label ><b>Customer Name: </b> " & HttpUtility.HtmlEncode(ddlCustomerName.SelectedItem.Text) & "</label>      " & _
                    "</li>       <li>          <label ><b> Customer ID: </b> " & HttpUtility.HtmlEncode(txtCustomerID.Text) & "</label>      </li>      <li>          <label ><b> Contact: </b> " & HttpUtility.HtmlEncode(ddlContact.SelectedItem.Text) & "</label>       </li>      <li>         <label ><b> Client Email: </b> " & HttpUtility.HtmlEncode(txtEmailClient.Text) & "</label>         </li>       <li>           <label ><b> Manager: </b> " & HttpUtility.HtmlEncode(txtManager.Text) & "</label>       </li>       <li>           <label ><b>Manager Email:</b> " & HttpUtility.HtmlEncode(txtManagerEmail.Text) & " </label>       </li>        <li>            <label ><b>Transfer to Corp Employee: </b> " & HttpUtility.HtmlEncode(ddlTransfer.SelectedItem.Text) & "</label>      </li>       <li>          <label ><b>Corp Employee Mail : </b> " & HttpUtility.HtmlEncode(txtZenbeviaEmail.Text) & "</label>      </li>        <li>           <label ><b>Department:</b> " & HttpUtility.HtmlEncode(ddlDepart.SelectedItem.Text) & _
                    "</label>		</li>   </ol>" & _
                    "</fieldset> </div>" & _
                    "<div style='float:left;width:40%; height: 850px;'>" & _
                    "   <fieldset> " & _
                    " <legend> </legend>  <ol>     " & _
                    " <li>          " & _
                    "<label ><b>Reason: </b> " & HttpUtility.HtmlEncode(txtReason.Text) & "</label>      " & _
                    "</li>      <li>          " & _
                    "<label ><b>Issue Category: </b> " & HttpUtility.HtmlEncode(ddlIssueCat.SelectedItem.Text) & "</label>      </li>      " & _
                    "<li>          <label ><b>Task Category: </b> " & HttpUtility.HtmlEncode(ddlCategory.SelectedItem.Text) & "</label>     " & _
                    "</li>      <li>          " & _
                    "<label ><b>Solution: </b> " & HttpUtility.HtmlEncode(txtSolution.Text) & "</label>     " & _
                    "</li>               </ol> " & _
                    "</fieldset> </div>"

        ' Requested By appears only for a request task; for any other option the row is shown
        ' empty.
        Dim NombreEmail = ddlRequested.SelectedItem.Text.Split("|")(0).Trim
        If CDbl(rdBtnTaskLst.SelectedValue) <> 2 Then
            NombreEmail = ""
        End If


        ' This assignment produces the body that is sent: a header image, a greeting, a two-column
        ' table of the call and task fields, and a footer. It includes the Task ID from
        ' currentTaskID, so in Button1_Click it must run after FieldsAreGood has set that id,
        ' while for btnSubmit_Click it shows the value cleared at the start of the handler.
        email_incidident_page = "<div>" & _
    "<div style='border-top:solid #117FCA 1.0pt;border-left:none;border-bottom:solid #002040 1.0pt;border-right:none;padding:5.0pt 0in 6.0pt 0in;display:block!important;background-position-x:0%;background-position-y:0%;background-attachment:scroll'>" & _
    "	<p class=MsoNormal style='background:#0053A3'> 		<span lang=ES-US><img border=0 id='_x0000_i1026' src='http://dev.vendor.example/portal30/App_Themes/PORTAL30/img/logo-s.png'> 			<o:p></o:p>		</span></p></div>" & _
    "<div>	<div>		<p class=MsoNormal style='margin-bottom:12.0pt'>			<span lang=ES-US>Hi,<br><br>The following work log has been added.<o:p></o:p></span>		</p>" & _
    "		<div style='border:solid #ADADAD 1.0pt;padding:0in 12.0pt 0in 12.0pt;border-radius:3px 3px 0 0;min-height:35px;background-position-x:0%;background-position-y:0%;background-attachment:scroll'>			<p class=MsoNormal style='line-height:26.25pt;background:#DFDFDF'><b><span lang=ES-US style='font-size:9.0pt;color:#444444'>Work Log Details<o:p></o:p></span></b>			</p>		</div>	</div>" & _
    "	<table class=MsoNormalTable border=0 cellspacing=0 cellpadding=0 width='100%' style='width:100.0%;border-collapse:collapse'> " & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Company Name:<o:p></o:p></span></b>				</p></td>" & _
    "			<td style='border:solid #CBCBCB 1.0pt;border-left:none;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(ddlCustomerName.SelectedItem.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'>				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Customer ID:<o:p></o:p></span></b> 				</p>			</td> " & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtCustomerID.Text) & "<o:p></o:p></span></p>			</td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Contact:<o:p></o:p></span></b></p> 			</td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'> " & HttpUtility.HtmlEncode(ddlContact.SelectedItem.Text) & "<o:p></o:p></span> 				</p> 			</td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Client Email:<o:p></o:p></span></b></p> 			</td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtEmailClient.Text) & "<o:p></o:p></span>				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Task ID:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(currentTaskID.Value) & "<o:p></o:p></span>				</p></td> 		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Task Category:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(ddlCategory.SelectedItem.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Requested By:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'> 				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(NombreEmail) & "<o:p></o:p></span>				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Assigned To:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(ddlAssignedTo.SelectedItem.Text.Split("|")(0).Trim) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Date Requested:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtDateRequested.Text) & " <o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Due Date:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtDueDate.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Description:<o:p></o:p></span></b>				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtDescription.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Manager:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>			<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtManager.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Manager Email:<o:p></o:p></span></b> 				</p>			</td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtManagerEmail.Text) & " <o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Transfer To:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(ddlTransfer.SelectedItem.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Corp Email:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtZenbeviaEmail.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Department:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(ddlDepart.SelectedItem.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'>				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Reason:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtReason.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Issue Category:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(ddlIssueCat.SelectedItem.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "		<tr>			<td width='30%' style='width:30.0%;border:solid #CBCBCB 1.0pt;border-top:none;background:#E9E9E9;padding:6.0pt 0in 6.0pt 11.25pt'> 				<p class=MsoNormal><b><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>Solution:<o:p></o:p></span></b> 				</p></td>" & _
    "			<td style='border-top:none;border-left:none;border-bottom:solid #CBCBCB 1.0pt;border-right:solid #CBCBCB 1.0pt;background:whitesmoke;padding:6.0pt 6.0pt 6.0pt 6.0pt'>				<p class=MsoNormal><span style='font-size:8.5pt;font-family:'Verdana','sans-serif';color:#333333'>" & HttpUtility.HtmlEncode(txtSolution.Text) & "<o:p></o:p></span> 				</p></td>		</tr>" & _
    "	</table><p class=MsoNormal><span lang=ES-US><br><br>Thanks.<o:p></o:p></span></p></div>" & _
    "<div><div style='margin-top:7.5pt'><div class=MsoNormal align=center style='text-align:center'><span lang=ES-US><hr size=2 width='100%' align=center></span></div></div>" & _
    "<p class=MsoNormal align=center style='margin-left:0in;text-align:center;text-indent:-.25in;mso-list:l0 level1 lfo2'><![if !supportLists]><span lang=ES-US style='font-size:10.0pt;font-family:Symbol'><span style='mso-list:Ignore'>·<span style='font:7.0pt 'Times New Roman'>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; </span></span></span><![endif]>" & _
    "<span lang=ES-US style='font-size:8.5pt'>PO Box 100 • Sampletown 00000 • Tel. <a href='tel:555.010.0100' target='_blank'>555.010.0100</a><o:p></o:p></span></p>" & _
    "<p class=MsoNormal align=center style='margin-left:0in;text-align:center;text-indent:-.25in;mso-list:l0 level1 lfo2'><![if !supportLists]><span lang=ES-US style='font-size:10.0pt;font-family:Symbol'><span style='mso-list:Ignore'>·<span style='font:7.0pt 'Times New Roman'>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; </span></span></span><![endif]>" & _
    "<span lang=ES-US style='font-size:8.5pt'>© 2014. <a href='http://www.brand.example' target='_blank'>brand.example</a> es una marca registrada de Sample Company, Ltd. Todos los derechos reservados.<o:p></o:p></span></p>" & _
    "<p class=MsoNormal align=center style='margin-left:0in;text-align:center;text-indent:-.25in;mso-list:l0 level1 lfo2'><![if !supportLists]><span lang=ES-US style='font-size:10.0pt;font-family:Symbol'><span style='mso-list:Ignore'>·<span style='font:7.0pt 'Times New Roman'>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; </span></span></span><![endif]>" & _
    "<span lang=ES-US style='font-size:8.5pt'><o:p>&nbsp;</o:p></span></p></div> </div>"

        Return email_incidident_page
    End Function

End Class
