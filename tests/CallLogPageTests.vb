Imports System.Net
Imports System.Text.RegularExpressions

Public Class CallLogPageTests
    ''' <summary>The call log page, signed in, with a customer chosen from the list.</summary>
    Friend Shared Function WithCustomer(compId As String) As SiteClient
        Dim c = SiteClient.SignedIn()
        c.Get("/Default.aspx")
        c.Change("ddlCustomerName", compId)
        Return c
    End Function

    ''' <summary>Fills a call for the customer's second contact with the given reason.</summary>
    Friend Shared Function FillCall(compId As String, reason As String) As SiteClient
        Dim c = WithCustomer(compId)
        c.Change("ddlContact", c.Options("ddlContact")(3)(0))
        c.Change("txtReason", reason)
        c.Change("txtSolution", "Explained")
        Return c
    End Function

    ''' <summary>Logs a call only (btnSubmit), mailing the client contact and any notify address.</summary>
    Friend Shared Function LogCall(compId As String, reason As String, Optional notifyEmail As String = "") As SiteClient
        Dim c = FillCall(compId, reason)
        c.Check("chkLstEmails", 1)
        c.Post("btnSubmit", {"txtNotifyEmail", notifyEmail})
        Return c
    End Function

    <Fact>
    Public Sub PageOpensWithListsFilledAndSignedInUserAsServiceBy()
        Dim c = SiteClient.SignedIn()
        c.Get("/Default.aspx")
        Assert.Equal({"0", "1", "ACME", "GLOBEX"}, c.Options("ddlCustomerName").Select(Function(o) o(0)))
        Assert.Equal("Ann Agent", c.Value("ddlServiceby"))
        Assert.Contains(c.Options("ddlServiceby"), Function(o) o(1) = "Jane Sample | jane.sample@company.example")
        Assert.Equal("0", c.Options("ddlTransfer")(0)(0))
        Assert.Contains(c.Options("ddlTransfer"), Function(o) o(0) = "jane.sample@company.example" AndAlso o(1) = "Jane Sample")
        Assert.Equal({"0", "3", "1", "2"}, c.Options("ddlDepart").Select(Function(o) o(0)))
        Assert.Contains(c.Options("ddlIssueCat"), Function(o) o(1) = "Billing question")
        Assert.Equal("Customer Serv - Included", c.Value("ddlCategory"))
        Assert.Equal("5", c.Value("txtTimeExpend"))
    End Sub

    <Fact>
    Public Sub ChoosingOrTypingACustomerFillsContactsManagerAndLastCall()
        Dim chosen = WithCustomer("ACME")
        Dim typed = SiteClient.SignedIn()
        typed.Get("/Default.aspx")
        typed.Change("txtCustomerID", "acme")
        Assert.Equal("ACME", typed.Value("ddlCustomerName"))
        For Each c In {chosen, typed}
            Assert.Equal("ACME", c.Value("txtCustomerID"))
            Assert.Equal({"Select", "Other", "Pat Boss", "Road Runner", "Wile Coyote"}, c.Options("ddlContact").Select(Function(o) o(1)))
            Assert.Equal("Pat Boss", c.Value("txtManager"))
            Assert.Equal("pat.boss@acme.example", c.Value("txtManagerEmail"))
            Assert.Equal({"ann.agent@company.example", "", "pat.boss@acme.example", "", "amy.aide@acme.example"},
                         Enumerable.Range(0, 5).Select(Function(i) c.BoxValue("chkLstEmails$" & i)))
            Assert.Matches("href=""[^""]*Log.aspx\?CompID=ACME"">\d+/\d+/\d{4} ", c.Html)
        Next

        chosen.Change("ddlCustomerName", "1")
        Assert.True(chosen.Shows("txtOtherCustomerID"))
        Assert.Equal("", chosen.Value("txtManager"))
    End Sub

    <Fact>
    Public Sub ChoosingAContactFillsClientEmailOrAsksForOtherContact()
        Dim c = WithCustomer("ACME")
        c.Change("ddlContact", "wcoyote")
        Assert.Equal("wile.coyote@acme.example", c.Value("txtEmailClient"))
        Assert.False(c.Shows("txtOtherContact"))
        c.Change("ddlContact", "1")
        Assert.Equal("", c.Value("txtEmailClient"))
        Assert.True(c.Shows("txtOtherContact"))
    End Sub

    <Fact>
    Public Sub EditsOfEmailsAndServiceByUpdateTheirSlots()
        Dim c = WithCustomer("ACME")
        c.Change("txtEmailClient", "client@acme.example")
        c.Change("txtManagerEmail", "boss@acme.example")
        c.Change("ddlServiceby", "Bob Builder")
        Assert.Equal("bob.builder@company.example", c.BoxValue("chkLstEmails$0"))
        Assert.Equal("client@acme.example", c.BoxValue("chkLstEmails$1"))
        Assert.Equal("boss@acme.example", c.BoxValue("chkLstEmails$2"))
    End Sub

    <Fact>
    Public Sub TransferSetsEmailDepartmentSolutionAndComments()
        Dim c = WithCustomer("GLOBEX")
        c.Change("txtReason", "Wants a quote")
        c.Change("ddlTransfer", "jane.sample@company.example")
        Assert.Equal("jane.sample@company.example", c.Value("txtZenbeviaEmail"))
        Assert.Equal("1", c.Value("ddlDepart"))
        Assert.Equal("Transfer", c.Value("txtSolution"))
        Assert.Equal("Comments:" & vbLf & " Reason: Wants a quote" & vbLf & " Solution: Transfer", c.Value("txtComments"))
    End Sub

    <Fact>
    Public Sub EditsOfReasonAndSolutionRebuildTheCommentsAndKeepTheUsersText()
        Dim c = WithCustomer("ACME")
        c.Change("txtReason", "Printer jams")
        Assert.Equal("Comments:" & vbLf & " Reason: Printer jams" & vbLf & " Solution: ", c.Value("txtComments"))
        c.Fields(c.Name("txtComments")) = c.Value("txtComments").Replace("Comments:", "Customer angry")
        c.Change("txtSolution", "Cleaned the roller")
        Assert.Equal("Comments: Customer angry" & vbLf & " Reason: Printer jams" & vbLf & " Solution: Cleaned the roller", c.Value("txtComments"))

        Dim typedFirst = WithCustomer("ACME")
        typedFirst.Fields(typedFirst.Name("txtComments")) = "Customer angry"
        typedFirst.Change("txtReason", "Printer jams")
        Assert.Equal("Comments: Customer angry" & vbLf & " Reason: Printer jams" & vbLf & " Solution: ", typedFirst.Value("txtComments"))
    End Sub

    <Fact>
    Public Sub AutoPostbackFocusesTheFieldTabbedTo()
        Dim c = WithCustomer("ACME")
        Dim issueCat = Regex.Match(c.Html, "\bid=""([^""]*_ddlIssueCat)""").Groups(1).Value
        Assert.Matches("id=""" & issueCat & """[^>]*onfocus=""[^""]*__LASTFOCUS", c.Html)
        c.Fields("__LASTFOCUS") = issueCat
        c.Change("txtReason", "Printer jams")
        Assert.Contains("document.getElementById('" & issueCat & "').focus();", c.Html)
    End Sub

    <Fact>
    Public Sub OptionTwoShowsTheNewRequestPanel()
        Dim c = WithCustomer("ACME")
        c.Change("txtReason", "Needs a report")
        Assert.False(c.Shows("txtDateRequested"))
        c.Change("rdBtnTaskLst", "2")
        Assert.True(c.Shows("txtDateRequested"))
        Assert.Equal("Needs a report", c.Value("txtDescription"))
        Assert.Equal({"Ann Agent", "Bob Builder", "Jane Sample"}, c.Options("ddlRequested").Select(Function(o) o(0)))
        Assert.Equal(CLng(Scalar("BPO", "SELECT COUNT(*) FROM tblGSUserSetup WHERE CompID = 'ZENBEVIA'")), c.Options("ddlAssignedTo").Count)
        c.Change("rdBtnTaskLst", "1")
        Assert.False(c.Shows("txtDateRequested"))
    End Sub

    <Fact>
    Public Sub LoggingACallStoresItAndMailsTheCallNumber()
        Dim before = Stored.Count("BPO", "tblSrvCallLog")
        Dim notify = Guid.NewGuid().ToString("N") & "@watch.example"
        Dim c = LogCall("ACME", "Call only " & Guid.NewGuid().ToString("N"), notify)
        Assert.Equal(before + 1, Stored.Count("BPO", "tblSrvCallLog"))
        Dim id = CLng(Scalar("BPO", "SELECT MAX(ID) FROM tblSrvCallLog"))
        Assert.Equal("Road Runner", Scalar("BPO", "SELECT Contact FROM tblSrvCallLog WHERE ID = $0", id))
        Assert.Equal("agent1", Scalar("BPO", "SELECT [User] FROM tblSrvCallLog WHERE ID = $0", id))
        Assert.True(c.Shows("lblCompletedEmail"))
        Assert.Equal("", c.Value("txtReason"))
        Assert.Equal("0", c.Value("ddlCustomerName"))
        Assert.NotNull(WaitForMail("Customer Service Call #" & id, "road.runner@acme.example"))
        Assert.NotNull(WaitForMail("Customer Service Call #" & id, notify))
    End Sub

    <Fact>
    Public Sub OptionOneAddsADetailToTheIncludedTaskAndLogsTheCall()
        Dim before = Stored.Count("AC30", "TblZenbeviaTaskDetail WHERE TaskId = '5000'")
        Dim c = FillCall("ACME", "Included " & Guid.NewGuid().ToString("N"))
        c.Post("Button1", {"txtDueDate", Date.Today.ToString("yyyy-MM-dd")})
        Assert.True(c.Shows("lblCompletedEmail"))
        Assert.Equal(before + 1, Stored.Count("AC30", "TblZenbeviaTaskDetail WHERE TaskId = '5000'"))
        Assert.Equal("5000", Scalar("BPO", "SELECT TaskID FROM tblSrvCallLog ORDER BY ID DESC LIMIT 1"))

        c.Change("ddlCustomerName", "ACME")
        c.Change("ddlContact", c.Options("ddlContact")(3)(0))
        c.Post("btnSubmit")
        Assert.Equal("", Scalar("BPO", "SELECT TaskID FROM tblSrvCallLog ORDER BY ID DESC LIMIT 1"))
    End Sub

    <Fact>
    Public Sub OptionTwoAddsRequestTaskAndDetail()
        Dim requests = Stored.Count("AC30", "TblZenbeviaTaskRequest")
        Dim c = FillCall("GLOBEX", "New request " & Guid.NewGuid().ToString("N"))
        c.Change("rdBtnTaskLst", "2")
        c.Post("Button1", {"txtDateRequested", Date.Today.ToString("yyyy-MM-dd")}, {"txtDueDate", Date.Today.AddDays(3).ToString("yyyy-MM-dd")},
               {"ddlRequested", "Bob Builder"}, {"ddlAssignedTo", "Jane Sample"})
        Assert.True(c.Shows("lblCompletedEmail"))
        Assert.Equal(requests + 1, Stored.Count("AC30", "TblZenbeviaTaskRequest"))
        Dim task = CStr(Scalar("BPO", "SELECT TaskID FROM tblSrvCallLog ORDER BY ID DESC LIMIT 1"))
        Dim request = CStr(Scalar("AC30", "SELECT TaskRequestId FROM TblZenbeviaTask WHERE TaskId = $0", task))
        Assert.Equal("GLOBEX", Scalar("AC30", "SELECT CompId FROM TblZenbeviaTaskRequest WHERE TaskId = $0", request))
        Assert.Equal(1L, Stored.Count("AC30", "TblZenbeviaTaskDetail WHERE TaskId = '" & task & "'"))
    End Sub

    ''' <summary>Each rule of the save refuses with its label and stores nothing.</summary>
    <Theory>
    <InlineData("ACME", "1", "5", 1, 0, "lblShowInvalidCompleteDate")>
    <InlineData("ACME", "1", "1", -1, 0, "lblDateCompletedSetWithNostatus")>
    <InlineData("ACME", "2", "1", 0, -2, "lblInvalidTaskDates")>
    <InlineData("GLOBEX", "1", "1", 0, 0, "lblShowNoCustomerServIncTask")>
    Public Sub SaveRulesRefuseWithTheirLabel(compId As String, taskOption As String, status As String, completedInDays As Integer, dueInDays As Integer, label As String)
        Dim calls = Stored.Count("BPO", "tblSrvCallLog"), details = Stored.Count("AC30", "TblZenbeviaTaskDetail")
        Dim c = FillCall(compId, "Refused")
        If taskOption = "2" Then c.Change("rdBtnTaskLst", "2")
        c.Post("Button1", {"ddlStatus", status}, {"txtDateRequested", Date.Today.ToString("yyyy-MM-dd")},
               {"txtDateComplete", If(completedInDays = 0, "", Date.Today.AddDays(completedInDays).ToString("yyyy-MM-dd"))},
               {"txtDueDate", Date.Today.AddDays(dueInDays).ToString("yyyy-MM-dd")})
        Assert.True(c.Shows(label))
        Assert.DoesNotContain("disabled", Regex.Match(c.Html, "<input[^>]*\$Button1""[^>]*>").Value)
        Assert.False(c.Shows("lblCompletedEmail"))
        Assert.Equal(calls, Stored.Count("BPO", "tblSrvCallLog"))
        Assert.Equal(details, Stored.Count("AC30", "TblZenbeviaTaskDetail"))
    End Sub
End Class
