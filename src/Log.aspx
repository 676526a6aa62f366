<%@ Page Title="Call History" Language="VB" MasterPageFile="~/Public.Master" AutoEventWireup="false" CodeBehind="Log.aspx.vb" Inherits="CustomerServiceLog.Log" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>Call History</h2>
<p>Company: <asp:TextBox ID="txtCompID" runat="server" ReadOnly="true" />
<asp:HiddenField ID="hidCompID" runat="server" />
<asp:LinkButton ID="lblExport" runat="server" Text="Export to CSV" /></p>
<asp:SqlDataSource ID="tblsrvcallLogDS" runat="server" ConnectionString="<%$ ConnectionStrings:BPOConnectionString %>"><SelectParameters></SelectParameters></asp:SqlDataSource>
<asp:GridView ID="grdLog" runat="server" DataSourceID="tblsrvcallLogDS" AutoGenerateColumns="true" EmptyDataText="No calls." />
</asp:Content>
