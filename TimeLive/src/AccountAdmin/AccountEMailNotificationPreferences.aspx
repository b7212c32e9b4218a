<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountEMailNotificationPreferences" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountEMailNotificationPreferenceList.ascx" TagName="ctlAccountEMailNotificationPreferenceList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountEMailNotificationPreferenceList ID="CtlAccountEMailNotificationPreferenceList1" runat="server" />
</asp:Content>
