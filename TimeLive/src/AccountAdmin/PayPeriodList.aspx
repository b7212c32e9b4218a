<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_PayPeriodList" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlPayPeriodList.ascx" TagName="ctlPayPeriodList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlPayPeriodList ID="CtlPayPeriodList1" runat="server" />
</asp:Content>
