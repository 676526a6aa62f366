<%@ Page Title="Setup" Language="VB" MasterPageFile="~/Public.Master" AutoEventWireup="false" CodeBehind="setup.aspx.vb" Inherits="CustomerServiceLog.setup" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Issue Categories</h2>
<asp:SqlDataSource ID="tblsrvissuecategoryDS" runat="server" ConnectionString="<%$ ConnectionStrings:BPOConnectionString %>" SelectCommand="SELECT IssueID, IssueName, IssueDescription FROM tblSrvIssueCategory" />
<asp:GridView ID="GridView1" runat="server" DataSourceID="tblsrvissuecategoryDS" AutoGenerateColumns="true" />
<p><asp:Button ID="btnInsertRowLinkButton" runat="server" Text="Add category" CausesValidation="false" /></p>
<p><asp:Label ID="lblnewcatname" runat="server" Text="Name" Visible="false" /><br />
<asp:TextBox ID="txtNewCatname" runat="server" MaxLength="50" Visible="false" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator15" runat="server" ControlToValidate="txtNewCatname" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Label ID="lblnewdesc" runat="server" Text="Description" Visible="false" /><br />
<asp:TextBox ID="txtnewCatDesc" runat="server" MaxLength="200" Visible="false" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="txtnewCatDesc" ErrorMessage="Required" Display="Dynamic" ForeColor="Red" Enabled="false" /></p>
<p><asp:Button ID="btnSave" runat="server" Text="Save" Visible="false" /></p>
</asp:Content>
