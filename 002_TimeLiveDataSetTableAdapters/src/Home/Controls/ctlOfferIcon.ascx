<%@ Control Language="C#" AutoEventWireup="false" Inherits="Home_Controls_ctlOfferIcon" %>
<table>
    <tr>
        <td><asp:Image ID="Image12" runat="server" AlternateText="Timesheets" /></td>
        <td><h3><asp:Literal ID="Literal15" runat="server" Text="Timesheets" /></h3>
            <asp:Literal ID="Literal1" runat="server" Text="Enter time by day or by week and submit it for approval." />
            <asp:HyperLink ID="HyperLink1" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image14" runat="server" AlternateText="Expenses" /></td>
        <td><h3><asp:Literal ID="Literal16" runat="server" Text="Expenses" /></h3>
            <asp:Literal ID="Literal2" runat="server" Text="Record expenses with receipts and send them for approval." />
            <asp:HyperLink ID="HyperLink14" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image15" runat="server" AlternateText="Time Off" /></td>
        <td><h3><asp:Literal ID="Literal17" runat="server" Text="Time Off" /></h3>
            <asp:Literal ID="Literal3" runat="server" Text="Request time off and follow the balance of each time off type." />
            <asp:HyperLink ID="HyperLink15" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image16" runat="server" AlternateText="Attendance" /></td>
        <td><h3><asp:Literal ID="Literal18" runat="server" Text="Attendance" /></h3>
            <asp:Literal ID="Literal4" runat="server" Text="Keep the in and out times of every working day." />
            <asp:HyperLink ID="HyperLink16" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image1" runat="server" AlternateText="Projects" /></td>
        <td><h3><asp:Literal ID="Literal19" runat="server" Text="Projects" /></h3>
            <asp:Literal ID="Literal5" runat="server" Text="Plan projects, milestones and the team that works on them." />
            <asp:HyperLink ID="HyperLink12" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image2" runat="server" AlternateText="Tasks" /></td>
        <td><h3><asp:Literal ID="Literal20" runat="server" Text="Tasks" /></h3>
            <asp:Literal ID="Literal6" runat="server" Text="Assign tasks, follow their status and their completion." />
            <asp:HyperLink ID="HyperLink2" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image3" runat="server" AlternateText="Approvals" /></td>
        <td><h3><asp:Literal ID="Literal21" runat="server" Text="Approvals" /></h3>
            <asp:Literal ID="Literal7" runat="server" Text="Approve timesheets, expenses and time off along approval paths." />
            <asp:HyperLink ID="HyperLink3" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image4" runat="server" AlternateText="Billing" /></td>
        <td><h3><asp:Literal ID="Literal22" runat="server" Text="Billing" /></h3>
            <asp:Literal ID="Literal8" runat="server" Text="Turn approved time and expenses into billing." />
            <asp:HyperLink ID="HyperLink4" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image5" runat="server" AlternateText="Reports" /></td>
        <td><h3><asp:Literal ID="Literal23" runat="server" Text="Reports" /></h3>
            <asp:Literal ID="Literal9" runat="server" Text="Report on time, expenses, projects and employees." />
            <asp:HyperLink ID="HyperLink5" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image6" runat="server" AlternateText="Charts" /></td>
        <td><h3><asp:Literal ID="Literal24" runat="server" Text="Charts" /></h3>
            <asp:Literal ID="Literal10" runat="server" Text="See projects and tasks at a glance on the dashboard charts." />
            <asp:HyperLink ID="HyperLink6" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image8" runat="server" AlternateText="Import and Export" /></td>
        <td><h3><asp:Literal ID="Literal25" runat="server" Text="Import and Export" /></h3>
            <asp:Literal ID="Literal11" runat="server" Text="Move employees, clients, projects and tasks in and out in files." />
            <asp:HyperLink ID="HyperLink8" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image9" runat="server" AlternateText="QuickBooks Online" /></td>
        <td><h3><asp:Literal ID="Literal26" runat="server" Text="QuickBooks Online" /></h3>
            <asp:Literal ID="Literal12" runat="server" Text="Exchange time entries with QuickBooks Online." />
            <asp:HyperLink ID="HyperLink9" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image10" runat="server" AlternateText="Security" /></td>
        <td><h3><asp:Literal ID="Literal27" runat="server" Text="Security" /></h3>
            <asp:Literal ID="Literal13" runat="server" Text="Give each role the pages and the data it may use." />
            <asp:HyperLink ID="HyperLink10" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
    <tr>
        <td><asp:Image ID="Image11" runat="server" AlternateText="Notifications" /></td>
        <td><h3><asp:Literal ID="Literal28" runat="server" Text="Notifications" /></h3>
            <asp:Literal ID="Literal14" runat="server" Text="Send e-mail when entries wait for approval or are approved." />
            <asp:HyperLink ID="HyperLink11" runat="server" NavigateUrl="~/Reports/HostedReports/NewAccountSignup.aspx" Text="Start now" /></td>
    </tr>
</table>
