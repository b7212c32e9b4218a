<%@ Page Language="C#" AutoEventWireup="false" Inherits="Employee_AccountProjectTaskCommentsPopup" %>
<%@ Register Src="~/Employee/Controls/ctlAccountProjectTaskCommentsPopup.ascx" TagName="ctlAccountProjectTaskCommentsPopup" TagPrefix="uc1" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Task Comments</title>
</head>
<body>
    <form id="form1" runat="server">
        <asp:ScriptManager ID="ScriptManager2" runat="server" />
        <uc1:ctlAccountProjectTaskCommentsPopup ID="CtlTimerControl2" runat="server" />
    </form>
</body>
</html>
