<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_MyTasksbyStatusCountChart" Title="My Tasks By Status" %>
<%@ Register Src="~/Employee/Controls/ctlProjectTaskCount.ascx" TagName="ctlProjectTaskCount" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlProjectTaskCount ID="ctlProjectTaskCount" runat="server" />
</asp:Content>
