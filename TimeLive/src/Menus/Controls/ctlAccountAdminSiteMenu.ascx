<%@ Control Language="C#" AutoEventWireup="false" Inherits="Menus_Controls_ctlAccountAdminSiteMenu" %>
<ul>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/Default.aspx" Text="Administration" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/frmAccountEmployees.aspx" Text="Employees" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/Controls/frmAccountRoles.aspx" Text="Roles" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountPagePermission.aspx" Text="Page permissions" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountEmployeeType.aspx" Text="Employee types" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/ExternalUsers.aspx" Text="External users" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountPartyContacts.aspx" Text="Party contacts" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/frmAccountBillingTypes.aspx" Text="Billing types" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountTaskTypes.aspx" Text="Task types" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountPriorities.aspx" Text="Priorities" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountExpenseType.aspx" Text="Expense types" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountExpense.aspx" Text="Expenses" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountTaxZone.aspx" Text="Tax zones" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountPaymentMethod.aspx" Text="Payment methods" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountTimeOffTypes.aspx" Text="Time off types" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountTimeOffPolicies.aspx" Text="Time off policies" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountHolidayTypeDetail.aspx" Text="Holiday type details" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountCustomField.aspx" Text="Custom fields" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountCustomFieldManage.aspx" Text="Custom field values" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountTerminology.aspx" Text="Terminology" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountApproval.aspx" Text="Approvals" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountEMailNotificationPreferences.aspx" Text="E-mail notifications" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/PayPeriodList.aspx" Text="Pay periods" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/TimeEntryArchive.aspx" Text="Time entry archive" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountPreferences.aspx" Text="Preferences" /></li>
    <li><asp:HyperLink runat="server" NavigateUrl="~/AccountAdmin/AccountDisable.aspx" Text="Disable account" /></li>
</ul>
