<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountPreferences" Title="Account preferences" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountForm.ascx" TagName="ctlAccountForm" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountForm ID="Ctlaccountform1" runat="server" />
</asp:Content>
