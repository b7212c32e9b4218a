<%@ Page Language="C#" AutoEventWireup="false" Inherits="Cron" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Cron</title>
</head>
<body>
    <form id="form1" runat="server">
    </form>
</body>
</html>
