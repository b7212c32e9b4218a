<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountDisable" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountDisableList.ascx" TagName="ctlAccountDisableList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountDisableList ID="CtlAccountDisableList1" runat="server" />
</asp:Content>
