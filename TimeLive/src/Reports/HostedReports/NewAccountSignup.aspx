<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Masters/MasterPageReport.master" Inherits="Reports_HostedReports_NewAccountSignup" Title="Sign up" %>
<%@ Register Src="~/Reports/ControlsReports/ctlNewAccountSignup.ascx" TagName="ctlNewAccountSignup" TagPrefix="uc1" %>
<asp:Content ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlNewAccountSignup ID="CtlNewAccountSignup1" runat="server" />
</asp:Content>
