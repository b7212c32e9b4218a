<%@ Control Language="C#" AutoEventWireup="false" Inherits="Reports_ControlsReports_ctlNewAccountSignup" %>
<h1>Sign up</h1>
<table>
    <tr><td><asp:Label runat="server" AssociatedControlID="txtAccountName" Text="Company" /></td><td><asp:TextBox ID="txtAccountName" runat="server" /></td></tr>
    <tr><td><asp:Label runat="server" AssociatedControlID="txtFirstName" Text="First name" /></td><td><asp:TextBox ID="txtFirstName" runat="server" /></td></tr>
    <tr><td><asp:Label runat="server" AssociatedControlID="txtLastName" Text="Last name" /></td><td><asp:TextBox ID="txtLastName" runat="server" /></td></tr>
    <tr><td><asp:Label runat="server" AssociatedControlID="txtEMailAddress" Text="E-mail address" /></td><td><asp:TextBox ID="txtEMailAddress" runat="server" /></td></tr>
    <tr><td><asp:Label runat="server" AssociatedControlID="txtUsername" Text="User name" /></td><td><asp:TextBox ID="txtUsername" runat="server" /></td></tr>
    <tr><td><asp:Label runat="server" AssociatedControlID="txtPassword" Text="Password" /></td><td><asp:TextBox ID="txtPassword" runat="server" TextMode="Password" /></td></tr>
</table>
<asp:Button ID="btnSignup" runat="server" Text="Sign up" />
<asp:Label ID="lblMessage" runat="server" EnableViewState="false" ForeColor="Red" />
