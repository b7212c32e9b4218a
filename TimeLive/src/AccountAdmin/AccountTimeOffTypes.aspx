<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountTimeOffTypes" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountTimeOffTypeList.ascx" TagName="ctlAccountTimeOffTypeList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountTimeOffTypeList ID="CtlAccountTimeOffTypeList1" runat="server" />
</asp:Content>
