<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_frmAccountBillingTypes" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountBillingTypes.ascx" TagName="ctlAccountBillingTypes" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountBillingTypes ID="CtlAccountBillingTypeList1" runat="server" />
</asp:Content>
