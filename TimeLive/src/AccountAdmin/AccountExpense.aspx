<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountExpense" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountExpenseList.ascx" TagName="ctlAccountExpenseList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountExpenseList ID="CtlAccountExpenseList1" runat="server" />
</asp:Content>
