<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_MyTasksByDuration_Chart_" Title="My Tasks By Duration" %>
<%@ Register Src="~/Employee/Controls/ctlAccountProjectTaskByDuration.ascx" TagName="ctlAccountProjectTaskByDuration" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlAccountProjectTaskByDuration ID="ctlAccountProjectTaskByDuration" runat="server" />
</asp:Content>
