<%@ Page Language="C#" AutoEventWireup="false" Inherits="Employee_DemoFeatureSelection" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Feature selection</title>
</head>
<body>
    <form id="form1" runat="server">
        <asp:Image ID="HI" runat="server" AlternateText="Feature selection" />
        <table>
            <tr id="spanThankyou" runat="server">
                <td colspan="2">Thank you for signing up. Choose the modules you want to use.</td>
            </tr>
            <tr><td><input type="checkbox" id="chkTimesheet" runat="server" /></td><td><label for="chkTimesheet">Timesheet</label></td></tr>
            <tr><td><input type="checkbox" id="chkExpense" runat="server" /></td><td><label for="chkExpense">Expense</label></td></tr>
            <tr><td><input type="checkbox" id="chkTimeOff" runat="server" /></td><td><label for="chkTimeOff">Time off</label></td></tr>
            <tr><td><input type="checkbox" id="chkBilling" runat="server" /></td><td><label for="chkBilling">Billing</label></td></tr>
            <tr><td><input type="checkbox" id="chkProject" runat="server" /></td><td><label for="chkProject">Project</label></td></tr>
            <tr><td><input type="checkbox" id="chkAttendance" runat="server" /></td><td><label for="chkAttendance">Attendance</label></td></tr>
            <tr>
                <td colspan="2">
                    <input type="submit" id="btnST" runat="server" value="Start" />
                    <input type="submit" id="btnCancel" runat="server" value="Cancel" />
                </td>
            </tr>
        </table>
    </form>
</body>
</html>
