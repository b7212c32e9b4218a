<%@ Control Language="C#" AutoEventWireup="false" Inherits="TimeLive.ctlAccountForm" %>
<asp:FormView ID="FormView1" runat="server" DataSourceID="dsAccountPreferencesObject">
    <ItemTemplate>
        <table>
            <tr><td>Culture</td><td><%# Eval("CultureInfoName") %></td></tr>
            <tr><td>Currency symbol</td><td><%# Eval("CurrencySymbol") %></td></tr>
            <tr><td>Time entry format</td><td><%# Eval("TimeEntryFormat") %></td></tr>
            <tr><td>Week start day</td><td><%# Eval("WeekStartDay") %></td></tr>
            <tr><td>Rows per page</td><td><%# Eval("PageSize") %></td></tr>
            <tr><td>Session timeout (minutes)</td><td><%# Eval("AccountSessionTimeout") %></td></tr>
            <tr><td>E-mail sender name</td><td><%# Eval("FromEmailAddressDisplayName") %></td></tr>
            <tr><td>E-mail sender address</td><td><%# Eval("FromEmailAddress") %></td></tr>
        </table>
        <asp:Button ID="EditButton" runat="server" CommandName="Edit" Text="Edit" />
    </ItemTemplate>
    <EditItemTemplate>
        <table>
            <tr><td>Culture</td><td><asp:TextBox ID="CultureInfoName" runat="server" Text='<%# Bind("CultureInfoName") %>' /></td></tr>
            <tr><td>Currency symbol</td><td><asp:TextBox ID="CurrencySymbol" runat="server" Text='<%# Bind("CurrencySymbol") %>' /></td></tr>
            <tr><td>Time entry format</td><td><asp:TextBox ID="TimeEntryFormat" runat="server" Text='<%# Bind("TimeEntryFormat") %>' /></td></tr>
            <tr><td>Week start day</td><td><asp:TextBox ID="WeekStartDay" runat="server" Text='<%# Bind("WeekStartDay") %>' /></td></tr>
            <tr><td>Rows per page</td><td><asp:TextBox ID="PageSize" runat="server" Text='<%# Bind("PageSize") %>' /></td></tr>
            <tr><td>Session timeout (minutes)</td><td><asp:TextBox ID="AccountSessionTimeout" runat="server" Text='<%# Bind("AccountSessionTimeout") %>' /></td></tr>
            <tr><td>E-mail sender name</td><td><asp:TextBox ID="FromEmailAddressDisplayName" runat="server" Text='<%# Bind("FromEmailAddressDisplayName") %>' /></td></tr>
            <tr><td>E-mail sender address</td><td><asp:TextBox ID="FromEmailAddress" runat="server" Text='<%# Bind("FromEmailAddress") %>' /></td></tr>
        </table>
        <asp:Button ID="UpdateButton" runat="server" CommandName="Update" Text="Save" />
        <asp:Button ID="CancelButton" runat="server" CommandName="Cancel" Text="Cancel" CausesValidation="False" />
    </EditItemTemplate>
</asp:FormView>
<asp:ObjectDataSource ID="dsAccountPreferencesObject" runat="server"
    TypeName="AccountPreferencesTableAdapters.AccountPreferencesTableAdapter"
    SelectMethod="GetDataByAccountId" UpdateMethod="Update">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <UpdateParameters>
        <asp:Parameter Name="WeekStartDay" Type="Byte" />
        <asp:Parameter Name="PageSize" Type="Int32" />
        <asp:Parameter Name="AccountSessionTimeout" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
