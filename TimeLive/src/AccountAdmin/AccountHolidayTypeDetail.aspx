<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_AccountHolidayTypeDetail" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountHolidayTypeDetail.ascx" TagName="ctlAccountHolidayTypeDetail" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlAccountHolidayTypeDetail ID="ctlAccountHolidayTypeDetail1" runat="server" />
</asp:Content>
