<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountPartyContacts" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountPartyContactList.ascx" TagName="ctlAccountPartyContactList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountPartyContactList ID="CtlAccountPartyContactList1" runat="server" />
</asp:Content>
