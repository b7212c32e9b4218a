<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_MyProjectsByStatusCountChart" Title="My Projects By Status" %>
<%@ Register Src="~/Employee/ctlMyProjectsGraphChart.ascx" TagName="ctlMyProjectsGraphChart" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlMyProjectsGraphChart ID="ctlMyProjectsGraphChart" runat="server" />
</asp:Content>
