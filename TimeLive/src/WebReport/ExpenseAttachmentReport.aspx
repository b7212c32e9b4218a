<%@ Page Language="C#" AutoEventWireup="false" Inherits="WebReport_ExpenseAttachmentReport" %>
<%@ Register Src="~/WebReport/Reports/Controls/ctlExpenseAttachmentReport.ascx" TagName="ctlExpenseAttachmentReport" TagPrefix="uc1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Expense Attachments</title>
</head>
<body>
    <form id="form1" runat="server">
        <uc1:ctlExpenseAttachmentReport ID="ctlExpenseAttachmentReport1" runat="server" />
    </form>
</body>
</html>
