<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_TimeEntryArchive" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlTimeEntryArchive.ascx" TagName="ctlTimeEntryArchive" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <uc1:ctlTimeEntryArchive ID="CtlTimeEntryArchive1" runat="server" />
</asp:Content>
