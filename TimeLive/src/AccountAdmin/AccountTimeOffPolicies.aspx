<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountTimeOffPolicies" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountTimeOffPoliciesList.ascx" TagName="ctlAccountTimeOffPoliciesList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountTimeOffPoliciesList ID="CtlAccountTimeOffPoliciesList1" runat="server" />
</asp:Content>
