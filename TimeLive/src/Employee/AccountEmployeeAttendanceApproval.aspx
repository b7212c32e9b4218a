<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_AccountEmployeeAttendanceApproval" Title="Attendance Approval" %>
<%@ Register Src="~/Employee/Controls/ctlAccountEmployeeAttendanceApproval.ascx" TagName="ctlAccountEmployeeAttendanceApproval" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlAccountEmployeeAttendanceApproval ID="ctlAccountEmployeeAttendanceApproval1" runat="server" />
</asp:Content>
