<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountTaxZone" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountTaxZoneList.ascx" TagName="ctlAccountTaxZoneList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountTaxZoneList ID="CtlAccountTaxZoneList1" runat="server" />
</asp:Content>
