<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountCustomFieldManage" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountCustomFieldManage.ascx" TagName="ctlAccountCustomFieldManage" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountCustomFieldManage ID="AccountCustomFieldManage" runat="server" />
</asp:Content>
