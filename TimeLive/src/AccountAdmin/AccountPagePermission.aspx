<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountPagePermission" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountPagePermissionList.ascx" TagName="ctlAccountPagePermissionList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountPagePermissionList ID="CtlAccountPagePermissionList1" runat="server" />
</asp:Content>
