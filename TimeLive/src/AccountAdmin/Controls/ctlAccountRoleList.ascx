<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountRoleList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountRoleId"
    AutoGenerateColumns="False" EmptyDataText="No roles.">
    <Columns>
        <asp:TemplateField HeaderText="Role">
            <ItemTemplate>
                <asp:Label ID="lblRole" runat="server" Text='<%# Eval("Role") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtRole" runat="server" Text='<%# Bind("Role") %>' />
                <asp:HiddenField ID="hdnIsDisabled" runat="server" Value='<%# Bind("IsDisabled") %>' />
                <asp:HiddenField ID="hdnIsDeleted" runat="server" Value='<%# Bind("IsDeleted") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
                <asp:HiddenField ID="hdnMasterAccountRoleId" runat="server" Value='<%# Bind("MasterAccountRoleId") %>' />
                <asp:HiddenField ID="hdnDefaultAccountPageId" runat="server" Value='<%# Bind("DefaultAccountPageId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="LDAPRole" HeaderText="LDAP Role" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Role">
    <Fields>
        <asp:BoundField DataField="Role" HeaderText="Role" />
        <asp:BoundField DataField="LDAPRole" HeaderText="LDAP Role" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountRoleTableAdapter"
    SelectMethod="GetDataByAccountIdandIsDisabled" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="IsDisabled" Type="Boolean" DefaultValue="False" />
        <asp:Parameter Name="IsDeleted" Type="Boolean" DefaultValue="False" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountRoleId" Type="Int16" />
        <asp:Parameter Name="DefaultAccountPageId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="IsDisabled" Type="Boolean" DefaultValue="False" />
        <asp:Parameter Name="IsDeleted" Type="Boolean" DefaultValue="False" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountRoleId" Type="Int16" />
        <asp:Parameter Name="DefaultAccountPageId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
