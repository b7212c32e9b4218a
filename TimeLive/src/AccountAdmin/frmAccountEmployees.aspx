<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_frmAccountEmployees" %>
<%@ Register Src="~/Controls/ctlAccountEmployeeList.ascx" TagName="ctlAccountEmployeeList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountEmployeeList ID="CtlAccountEmployeeForm1" runat="server" />
</asp:Content>
