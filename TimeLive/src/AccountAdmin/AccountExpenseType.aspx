<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountExpenseType" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountExpenseTypeList.ascx" TagName="ctlAccountExpenseTypeList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountExpenseTypeList ID="CtlAccountExpenseTypeList1" runat="server" />
</asp:Content>
