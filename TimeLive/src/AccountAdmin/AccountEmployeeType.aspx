<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountEmployeeType" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountEmployeeTypeList.ascx" TagName="ctlAccountEmployeeTypeList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountEmployeeTypeList ID="CtlAccountEmployeeTypeList1" runat="server" />
</asp:Content>
