<%@ Control Language="C#" AutoEventWireup="false" Inherits="Home_Controls_ctlProductsDetail" %>
<table>
    <tr>
        <td><asp:Image ID="Image8" runat="server" AlternateText="Hosted" /></td>
        <td><asp:Image ID="Image1" runat="server" AlternateText="Hosted" /></td>
        <td><h3>Hosted</h3>Use it online: nothing to install, the data is kept for you.
            <asp:HyperLink ID="HyperLink1" runat="server" NavigateUrl="~/Default.aspx" Text="Details" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image5" runat="server" AlternateText="Installed" /></td>
        <td><asp:Image ID="Image2" runat="server" AlternateText="Installed" /></td>
        <td><h3>Installed</h3>Install it on your own server and keep the data in your own database.
            <asp:HyperLink ID="HyperLink2" runat="server" NavigateUrl="~/Default.aspx" Text="Details" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image4" runat="server" AlternateText="Mobile" /></td>
        <td><asp:Image ID="Image7" runat="server" AlternateText="Mobile" /></td>
        <td><h3>Mobile</h3>Enter time and expenses from a phone.
            <asp:HyperLink ID="HyperLink3" runat="server" NavigateUrl="~/Default.aspx" Text="Details" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image6" runat="server" AlternateText="QuickBooks Online" /></td>
        <td><asp:Image ID="Image3" runat="server" AlternateText="QuickBooks Online" /></td>
        <td><h3>QuickBooks Online</h3>Send time entries to QuickBooks Online.
            <asp:HyperLink ID="HyperLink4" runat="server" NavigateUrl="~/Default.aspx" Text="Details" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image10" runat="server" AlternateText="Reports" /></td>
        <td><asp:Image ID="Image9" runat="server" AlternateText="Reports" /></td>
        <td><h3>Reports</h3>Design the reports your team needs.
            <asp:HyperLink ID="HyperLink5" runat="server" NavigateUrl="~/Default.aspx" Text="Details" /></td>
    </tr>
</table>
