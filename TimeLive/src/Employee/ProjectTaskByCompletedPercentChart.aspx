<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_ProjectTaskByCompletedPercentChart" Title="Completed percent of my tasks" %>
<%@ Register Src="~/Employee/Controls/ctlProjectTaskByGraph.ascx" TagName="ctlProjectTaskByGraph" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlProjectTaskByGraph ID="ctlProjectTaskByCompletedPercent" runat="server" />
</asp:Content>
