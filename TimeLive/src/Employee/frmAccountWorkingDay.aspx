<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_frmAccountWorkingDay" Title="Working Days" %>
<%@ Register Src="~/Employee/Controls/ctlAccountWorkingDayList.ascx" TagName="ctlAccountWorkingDayList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlAccountWorkingDayList ID="CtlAccountWorkingDayList1" runat="server" />
</asp:Content>
