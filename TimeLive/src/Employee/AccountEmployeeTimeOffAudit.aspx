<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_AccountEmployeeTimeOffAudit" Title="Time Off Audit" %>
<%@ Register Src="~/Employee/Controls/ctlAccountEmployeeTimeOffAudit.ascx" TagName="ctlAccountEmployeeTimeOffAudit" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlAccountEmployeeTimeOffAudit ID="ctlAccountEmployeeTimeOffAudit1" runat="server" />
</asp:Content>
