<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" Title="Administration" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <h2>Administration</h2>
</asp:Content>
