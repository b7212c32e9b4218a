<%@ Page Language="C#" AutoEventWireup="false" Inherits="Employee_AccountEmployeeTimeOffRequestApprovalDetailsReadOnly" %>
<%@ Register Src="~/Employee/Controls/ctlAccountEmployeeTimeOffRequestApprovalDetailsReadOnly.ascx" TagName="ctlAccountEmployeeTimeOffRequestApprovalDetailsReadOnly" TagPrefix="uc1" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Time Off Request Approval Details</title>
</head>
<body>
    <form id="form1" runat="server">
        <uc1:ctlAccountEmployeeTimeOffRequestApprovalDetailsReadOnly ID="ctlAccountEmployeeTimeOffRequestApprovalDetailsReadOnly1" runat="server" />
    </form>
</body>
</html>
