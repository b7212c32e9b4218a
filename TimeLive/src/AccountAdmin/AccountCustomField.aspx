<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountCustomField" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountCustomFields.ascx" TagName="ctlAccountCustomFields" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountCustomFields ID="ctlAccountCustomFields1" runat="server" />
</asp:Content>
