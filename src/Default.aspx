<%@ Page Title="Call Log" Language="VB" MasterPageFile="~/Public.Master" AutoEventWireup="false" CodeBehind="_Default.aspx.vb" Inherits="CustomerServiceLog._Default" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<asp:UpdatePanel ID="mainUpdatePanel" runat="server" RenderMode="Inline"><ContentTemplate>
<h2>Call Log</h2>
<div style="float:left;width:48%">
<p><asp:Label ID="lblCustomerName" runat="server" Text="Customer Name" /><br />
<asp:DropDownList ID="ddlCustomerName" runat="server" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="ddlCustomerName" InitialValue="0" ErrorMessage="Choose a customer" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblCustomerID" runat="server" Text="Customer ID" /><br />
<asp:TextBox ID="txtCustomerID" runat="server" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="txtCustomerID" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblOtherCustomer" runat="server" Text="Other Customer" Visible="false" /><br />
<asp:TextBox ID="txtOtherCustomerID" runat="server" Visible="false" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator5" runat="server" ControlToValidate="txtOtherCustomerID" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Label ID="lblContact" runat="server" Text="Contact" /><br />
<asp:DropDownList ID="ddlContact" runat="server" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator6" runat="server" ControlToValidate="ddlContact" InitialValue="0" ErrorMessage="Choose a contact" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblEmailClient" runat="server" Text="Client Email" /><br />
<asp:TextBox ID="txtEmailClient" runat="server" AutoPostBack="true" /></p>
<p><asp:Label ID="lblOtherContact" runat="server" Text="Other Contact" Visible="false" /><br />
<asp:TextBox ID="txtOtherContact" runat="server" Visible="false" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator7" runat="server" ControlToValidate="txtOtherContact" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Label ID="lblManager" runat="server" Text="Manager" /><br />
<asp:TextBox ID="txtManager" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="txtManager" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblManagerEmail" runat="server" Text="Manager Email" /><br />
<asp:TextBox ID="txtManagerEmail" runat="server" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator4" runat="server" ControlToValidate="txtManagerEmail" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblTransfer" runat="server" Text="Transfer To" /><br />
<asp:DropDownList ID="ddlTransfer" runat="server" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator8" runat="server" ControlToValidate="ddlTransfer" InitialValue="0" ErrorMessage="Choose an employee" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Label ID="lblZenbeviaEmail" runat="server" Text="Corp Email" /><br />
<asp:TextBox ID="txtZenbeviaEmail" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator15" runat="server" ControlToValidate="txtZenbeviaEmail" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Label ID="lblDepart" runat="server" Text="Department" /><br />
<asp:DropDownList ID="ddlDepart" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator14" runat="server" ControlToValidate="ddlDepart" InitialValue="0" ErrorMessage="Choose a department" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Label ID="lblReason" runat="server" Text="Reason" /><br />
<asp:TextBox ID="txtReason" runat="server" TextMode="MultiLine" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator10" runat="server" ControlToValidate="txtReason" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblIssueCat" runat="server" Text="Issue Category" /><br />
<asp:DropDownList ID="ddlIssueCat" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator12" runat="server" ControlToValidate="ddlIssueCat" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblCategory" runat="server" Text="Task Category" /><br />
<asp:DropDownList ID="ddlCategory" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator11" runat="server" ControlToValidate="ddlCategory" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblSolution" runat="server" Text="Solution" /><br />
<asp:TextBox ID="txtSolution" runat="server" TextMode="MultiLine" AutoPostBack="true" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator13" runat="server" ControlToValidate="txtSolution" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" /></p>
<p><asp:Label ID="lblNotifyEmail" runat="server" Text="Notify Email" /><br />
<asp:TextBox ID="txtNotifyEmail" runat="server" />
<asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="txtNotifyEmail" ValidationExpression="\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*" ErrorMessage="Invalid email" Display="Dynamic" ForeColor="Red" /></p>
<asp:HiddenField ID="startTime" runat="server" />
<asp:HiddenField ID="currentTaskID" runat="server" />
<asp:HiddenField ID="currentCallID" runat="server" />
<p>Last call: <a id="lnklog" runat="server"></a></p>
</div>
<div style="float:left;width:48%">
<asp:RadioButtonList ID="rdBtnTaskLst" runat="server" AutoPostBack="true" RepeatDirection="Horizontal">
<asp:ListItem Value="1" Selected="True">Included service task</asp:ListItem>
<asp:ListItem Value="2">New request</asp:ListItem>
</asp:RadioButtonList>
<div id="divNewTask" runat="server" visible="false">
<p><asp:Label ID="lblRequested" runat="server" Text="Requested By" /><br />
<asp:DropDownList ID="ddlRequested" runat="server" /></p>
<p><asp:Label ID="lblAssignedTo" runat="server" Text="Assigned To" /><br />
<asp:DropDownList ID="ddlAssignedTo" runat="server" /></p>
<p><asp:Label ID="lblDateRequested" runat="server" Text="Date Requested" /><br />
<asp:TextBox ID="txtDateRequested" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidatorDateRequested" runat="server" ControlToValidate="txtDateRequested" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" ValidationGroup="Task" /></p>
<p><asp:Label ID="lblDescription" runat="server" Text="Description" /><br />
<asp:TextBox ID="txtDescription" runat="server" TextMode="MultiLine" />
<asp:RequiredFieldValidator ID="RequiredFieldValidatortaskdescription" runat="server" ControlToValidate="txtDescription" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" ValidationGroup="Task" /></p>
</div>
<asp:Label ID="lblInvalidTaskDates" runat="server" Visible="false" ForeColor="Red" Text="Invalid task dates: the due date may not precede the requested date, nor the requested date lie after today." />
<p><asp:Label ID="lblServiceBy" runat="server" Text="Service By" /><br />
<asp:DropDownList ID="ddlServiceby" runat="server" AutoPostBack="true" /></p>
<p><asp:Label ID="lblStatus" runat="server" Text="Status" /><br />
<asp:DropDownList ID="ddlStatus" runat="server">
<asp:ListItem Value="1" Selected="True">Open</asp:ListItem>
<asp:ListItem Value="5">Closed</asp:ListItem>
</asp:DropDownList></p>
<p><asp:Label ID="lblDueDate" runat="server" Text="Due Date" /><br />
<asp:TextBox ID="txtDueDate" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidatorDueDate" runat="server" ControlToValidate="txtDueDate" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" ValidationGroup="Task" /></p>
<p><asp:Label ID="lblDateComplete" runat="server" Text="Date Completed" /><br />
<asp:TextBox ID="txtDateComplete" runat="server" /></p>
<p><asp:Label ID="lblTimeExpend" runat="server" Text="Time Spent (minutes)" /><br />
<asp:TextBox ID="txtTimeExpend" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidatorTime" runat="server" ControlToValidate="txtTimeExpend" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" ValidationGroup="Task" />
<asp:RangeValidator ID="RangeValidator1" runat="server" ControlToValidate="txtTimeExpend" Type="Integer" MinimumValue="0" MaximumValue="99999" ErrorMessage="Whole minutes" Display="Dynamic" ForeColor="Red" ValidationGroup="Task" /></p>
<p><asp:Label ID="lblComments" runat="server" Text="Comments" /><br />
<asp:TextBox ID="txtComments" runat="server" TextMode="MultiLine" Rows="5" />
<asp:RequiredFieldValidator ID="RequiredFieldValidatorComments" runat="server" ControlToValidate="txtComments" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" ValidationGroup="Task" /></p>
<p>Send email to:</p>
<asp:CheckBoxList ID="chkLstEmails" runat="server">
<asp:ListItem Text="Service by" Value="" />
<asp:ListItem Text="Client" Value="" />
<asp:ListItem Text="Manager" Value="" />
<asp:ListItem Text="Transfer" Value="" />
<asp:ListItem Text="Assistant" Value="" />
<asp:ListItem Text="Assigned to" Value="" />
</asp:CheckBoxList>
<p><asp:Button ID="btnSubmit" runat="server" Text="Log Call Only" />
<asp:Button ID="Button1" runat="server" Text="Save Task and Log Call" ValidationGroup="Task" OnClientClick="if(typeof(Page_ClientValidate)=='function'&&!Page_ClientValidate(''))return false;" /></p>
<asp:Label ID="lblCompletedEmail" runat="server" Visible="false" Text="The call was logged and the email sent." />
<asp:Label ID="lblShowNoCustomerServIncTask" runat="server" Visible="false" ForeColor="Red" Text="This customer has no included-service task." />
<asp:Label ID="lblShowInvalidCompleteDate" runat="server" Visible="false" ForeColor="Red" Text="Invalid completion date (not after today) or time spent (whole minutes)." />
<asp:Label ID="lblDateCompletedSetWithNostatus" runat="server" Visible="false" ForeColor="Red" Text="A completion date needs the status Closed." />
<asp:Label ID="lblCouldnotInsertDetail" runat="server" Visible="false" ForeColor="Red" Text="Could not save the task detail (check the due date)." />
<asp:Label ID="lblCouldnotInsertTask" runat="server" Visible="false" ForeColor="Red" Text="Could not save the task (check the dates)." />
</div>
</ContentTemplate></asp:UpdatePanel>
</asp:Content>
