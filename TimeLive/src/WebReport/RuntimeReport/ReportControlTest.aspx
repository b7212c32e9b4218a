<%@ Page Language="C#" AutoEventWireup="false" Inherits="WebReport_RuntimeReport_ReportControlTest" %>
<%@ Register Src="~/WebReport/RuntimeReport/Controls/ReportControl.ascx" TagName="ReportControl" TagPrefix="uc1" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Report</title>
</head>
<body>
    <form id="form1" runat="server">
        <uc1:ReportControl ID="ReportControl1" runat="server" />
    </form>
</body>
</html>
