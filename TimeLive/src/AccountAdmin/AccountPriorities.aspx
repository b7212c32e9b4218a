<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountPriorities" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountPriorityList.ascx" TagName="ctlAccountPriorityList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountPriorityList ID="CtlAccountPriorityList1" runat="server" />
</asp:Content>
