<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_AccountEmployeeTimeEntryWeekViewTemplate" Title="Week View" %>
<%@ Register Src="~/Employee/Controls/ctlAccountEmployeeTimeEntryWeekViewTemplate.ascx" TagName="ctlAccountEmployeeTimeEntryWeekViewTemplate" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlAccountEmployeeTimeEntryWeekViewTemplate ID="ctlAccountEmployeeTimeEntryWeekViewTemplate1" runat="server" />
</asp:Content>
