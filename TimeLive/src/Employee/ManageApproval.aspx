<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_ManageApproval" Title="Manage Approvals" %>
<%@ Register Src="~/Employee/Controls/ctlManageApprovals.ascx" TagName="ctlManageApprovals" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlManageApprovals ID="ctlManageApprovals1" runat="server" />
</asp:Content>
