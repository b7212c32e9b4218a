<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountTaskTypes" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountTaskTypeList.ascx" TagName="ctlAccountTaskTypeList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountTaskTypeList ID="CtlAccountTaskTypeList1" runat="server" />
</asp:Content>
