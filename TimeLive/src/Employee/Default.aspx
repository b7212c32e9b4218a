<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/MasterPageEmployeeTimeEntry.master" Inherits="Employee_Default" Title="Home" %>
<asp:Content ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <h1>Home</h1>
    <p>Welcome to TimeLive.</p>
</asp:Content>
