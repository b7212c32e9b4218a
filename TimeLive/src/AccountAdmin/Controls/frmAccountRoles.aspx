<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_Controls_frmAccountRoles" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountRoleList.ascx" TagName="ctlAccountRoleList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountRoleList ID="CtlAccountRoleList1" runat="server" />
</asp:Content>
