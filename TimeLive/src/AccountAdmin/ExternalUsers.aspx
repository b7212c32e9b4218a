<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_ExternalUsers" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlExternalUserList.ascx" TagName="ctlExternalUserList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlExternalUserList ID="CtlExternalUserList1" runat="server" />
</asp:Content>
