<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlLoginStatus" %>
<div>
    <asp:Label ID="lblEmployeeName" runat="server" />
    <asp:LinkButton ID="lnkSignOut" runat="server" Text="Sign out" CausesValidation="false" />
    <asp:HyperLink ID="lnkSignIn" runat="server" Text="Sign in" />
</div>
