<%@ Page Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_AccountAttachmentsPopUp" %>
<%@ Register Src="~/AccountAdmin/Controls/ctlAccountAttachments.ascx" TagName="ctlAccountAttachments" TagPrefix="uc1" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Attachments</title>
</head>
<body>
    <form id="form1" runat="server">
        <asp:ScriptManager ID="ScriptManager2" runat="server" />
        <uc1:ctlAccountAttachments ID="CtlAccountAttachments1" runat="server" />
    </form>
</body>
</html>
