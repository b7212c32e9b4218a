<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountTerminology" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountTerminologyList.ascx" TagName="ctlAccountTerminologyList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountTerminologyList ID="CtlAccountTerminologyList1" runat="server" />
</asp:Content>
