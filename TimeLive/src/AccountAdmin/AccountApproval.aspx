<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountApproval" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountApprovalForm.ascx" TagName="ctlAccountApprovalForm" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountApprovalForm ID="CtlAccountApprovalForm1" runat="server" />
</asp:Content>
