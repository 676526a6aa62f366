<%@ Page Title="Log in" Language="VB" MasterPageFile="~/Public.Master" AutoEventWireup="false" CodeBehind="Login.aspx.vb" Inherits="CustomerServiceLog.Account.Login" %>
<asp:Content runat="server" ContentPlaceHolderID="MainContent">
    <h2>Log in</h2>
    <asp:Label runat="server" AssociatedControlID="txtUserName">User name</asp:Label>
    <asp:TextBox runat="server" ID="txtUserName" /><br />
    <asp:Label runat="server" AssociatedControlID="txtPassword">Password</asp:Label>
    <asp:TextBox runat="server" ID="txtPassword" TextMode="Password" /><br />
    <asp:Button runat="server" ID="btnLogin" Text="Log in" />
    <asp:Label runat="server" ID="lblFailure" CssClass="error" Visible="false" Text="The user name or password is incorrect." />
</asp:Content>
