<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Masters/MasterPageNoAjax.master" Inherits="_Default" Title="Sign in" %>
<asp:Content ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <h1>Sign in</h1>
    <p>
        <asp:Label runat="server" AssociatedControlID="txtUsername" Text="User name" />
        <asp:TextBox ID="txtUsername" runat="server" />
    </p>
    <p>
        <asp:Label runat="server" AssociatedControlID="txtPassword" Text="Password" />
        <asp:TextBox ID="txtPassword" runat="server" TextMode="Password" />
    </p>
    <p>
        <asp:Button ID="btnLogin" runat="server" Text="Sign in" />
        <asp:Label ID="lblMessage" runat="server" EnableViewState="false" ForeColor="Red" />
    </p>
    <p>
        <asp:HyperLink runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Sign up for a new account" />
    </p>
</asp:Content>
