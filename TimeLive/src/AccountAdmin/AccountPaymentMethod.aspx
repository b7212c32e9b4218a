<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountPaymentMethod" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountPaymentMethodList.ascx" TagName="ctlAccountPaymentMethodList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountPaymentMethodList ID="CtlAccountPaymentMethodList1" runat="server" />
</asp:Content>
