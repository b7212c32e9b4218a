<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/MasterPageWithoutLeftNavigation.master" Inherits="Employee_NoPermission" Title="No permission" %>
<asp:Content ContentPlaceHolderID="C" runat="server">
    <h1>No permission</h1>
    <p>Your role has no permission to open that page.</p>
</asp:Content>
