<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployeeNoAjax.master" AutoEventWireup="false" Inherits="AccountAdmin_Default" %>
<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolderBody" runat="server">
    <h2><asp:Literal ID="Literal1" runat="server" Text="Administration" /></h2>
    <table>
        <tr>
            <td><asp:HyperLink ID="HyperLinkLocations" runat="server" Text="Locations" /></td>
            <td><asp:HyperLink ID="TextHyperlinkLocation" runat="server" Text="Locations" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLink2" runat="server" NavigateUrl="~/WebForms/frmAccountDepartments.aspx" Text="Departments" /></td>
            <td><asp:HyperLink ID="TextHyperlinkDepartment" runat="server" NavigateUrl="~/WebForms/frmAccountDepartments.aspx" Text="Departments" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkRoles" runat="server" NavigateUrl="~/AccountAdmin/Controls/frmAccountRoles.aspx" Text="Roles" /></td>
            <td><asp:HyperLink ID="TextHyperlinkRoles" runat="server" NavigateUrl="~/AccountAdmin/Controls/frmAccountRoles.aspx" Text="Roles" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkWorkingDays" runat="server" NavigateUrl="~/Employee/frmAccountWorkingDay.aspx" Text="Working Days" /></td>
            <td><asp:HyperLink ID="TextHyperlinkWorkingDays" runat="server" NavigateUrl="~/Employee/frmAccountWorkingDay.aspx" Text="Working Days" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkTaskTypes" runat="server" NavigateUrl="~/AccountAdmin/AccountTaskTypes.aspx" Text="Task Types" /></td>
            <td><asp:HyperLink ID="TextHyperlinkTaskTypes" runat="server" NavigateUrl="~/AccountAdmin/AccountTaskTypes.aspx" Text="Task Types" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkProjectMilestone" runat="server" Text="Project Milestones" /></td>
            <td><asp:HyperLink ID="HyperLink3" runat="server" Text="Project Milestones" /></td>
        </tr>
    </table>
    <h2><asp:Literal ID="Literal2" runat="server" Text="Setup" /></h2>
    <table>
        <tr>
            <td><asp:HyperLink ID="HyperLinkBillingTypes" runat="server" NavigateUrl="~/AccountAdmin/frmAccountBillingTypes.aspx" Text="Billing Types" /></td>
            <td><asp:HyperLink ID="TextHyperlinkBillingTypes" runat="server" NavigateUrl="~/AccountAdmin/frmAccountBillingTypes.aspx" Text="Billing Types" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkAbsenceType" runat="server" NavigateUrl="~/AccountAdmin/AccountTimeOffTypes.aspx" Text="Time Off Types" /></td>
            <td><asp:HyperLink ID="TextHyperlinkAbsenceType" runat="server" NavigateUrl="~/AccountAdmin/AccountTimeOffTypes.aspx" Text="Time Off Types" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkProjectTypes" runat="server" Text="Project Types" /></td>
            <td><asp:HyperLink ID="TextHyperLinkProjectTypes" runat="server" Text="Project Types" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLink1" runat="server" Text="Status Types" /></td>
            <td><asp:HyperLink ID="TextHyperlinkStatusTypes" runat="server" Text="Status Types" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperlinkAccountPreferences" runat="server" NavigateUrl="~/AccountAdmin/AccountPreferences.aspx" Text="Preferences" /></td>
            <td><asp:HyperLink ID="TextHyperlinkAccountPreferences" runat="server" NavigateUrl="~/AccountAdmin/AccountPreferences.aspx" Text="Preferences" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkExpenseType" runat="server" NavigateUrl="~/AccountAdmin/AccountExpenseType.aspx" Text="Expense Types" /></td>
            <td><asp:HyperLink ID="TextHyperlinkAccountExpenseType" runat="server" NavigateUrl="~/AccountAdmin/AccountExpenseType.aspx" Text="Expense Types" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLinkExpense" runat="server" NavigateUrl="~/AccountAdmin/AccountExpense.aspx" Text="Expenses" /></td>
            <td><asp:HyperLink ID="TextHyperlinkAccountExpense" runat="server" NavigateUrl="~/AccountAdmin/AccountExpense.aspx" Text="Expenses" /></td>
        </tr>
        <tr>
            <td><asp:HyperLink ID="HyperLink4" runat="server" NavigateUrl="~/AccountAdmin/AccountPriorities.aspx" Text="Priorities" /></td>
            <td><asp:HyperLink ID="HyperLink5" runat="server" NavigateUrl="~/AccountAdmin/AccountPriorities.aspx" Text="Priorities" /></td>
        </tr>
    </table>
</asp:Content>
