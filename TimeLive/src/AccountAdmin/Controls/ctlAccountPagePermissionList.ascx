<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountPagePermissionList" %>
<asp:DropDownList ID="ddlAccountRole" runat="server" AutoPostBack="True" DataSourceID="ObjectDataSourceRole"
    DataTextField="Role" DataValueField="AccountRoleId" />
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountPagePermissionId"
    AutoGenerateColumns="False" EmptyDataText="No page permissions for this role.">
    <Columns>
        <asp:TemplateField HeaderText="Page">
            <ItemTemplate>
                <asp:DropDownList ID="ddlPage" runat="server" Enabled="False" DataSourceID="ObjectDataSourcePage"
                    DataTextField="SystemCategoryPageDescription" DataValueField="SystemSecurityCategoryPageId"
                    SelectedValue='<%# Eval("SystemSecurityCategoryPageId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlPage" runat="server" DataSourceID="ObjectDataSourcePage"
                    DataTextField="SystemCategoryPageDescription" DataValueField="SystemSecurityCategoryPageId"
                    SelectedValue='<%# Bind("SystemSecurityCategoryPageId") %>' />
                <asp:HiddenField ID="hdnTillDate" runat="server" Value='<%# Bind("TillDate") %>' />
                <asp:HiddenField ID="hdnTillHours" runat="server" Value='<%# Bind("TillHours") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Permission">
            <ItemTemplate>
                <asp:DropDownList ID="ddlPermission" runat="server" Enabled="False" SelectedValue='<%# Eval("SystemPermissionId") %>'>
                    <asp:ListItem Value="" Text="" />
                    <asp:ListItem Value="1" Text="View" />
                    <asp:ListItem Value="2" Text="Add" />
                    <asp:ListItem Value="3" Text="Edit" />
                    <asp:ListItem Value="4" Text="Delete" />
                </asp:DropDownList>
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlPermission" runat="server" SelectedValue='<%# Bind("SystemPermissionId") %>'>
                    <asp:ListItem Value="" Text="" />
                    <asp:ListItem Value="1" Text="View" />
                    <asp:ListItem Value="2" Text="Add" />
                    <asp:ListItem Value="3" Text="Edit" />
                    <asp:ListItem Value="4" Text="Delete" />
                </asp:DropDownList>
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="ShowAllData" HeaderText="All Data" />
        <asp:CheckBoxField DataField="ShowMyData" HeaderText="My Data" />
        <asp:CheckBoxField DataField="ShowMyProjectsData" HeaderText="My Projects" />
        <asp:CheckBoxField DataField="ShowMyTeamsData" HeaderText="My Teams" />
        <asp:CheckBoxField DataField="ShowMySubOrdinatesData" HeaderText="My Subordinates" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Page Permission">
    <Fields>
        <asp:TemplateField HeaderText="Page">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlPage" runat="server" DataSourceID="ObjectDataSourcePage"
                    DataTextField="SystemCategoryPageDescription" DataValueField="SystemSecurityCategoryPageId"
                    SelectedValue='<%# Bind("SystemSecurityCategoryPageId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Permission">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlPermission" runat="server" SelectedValue='<%# Bind("SystemPermissionId") %>'>
                    <asp:ListItem Value="" Text="" />
                    <asp:ListItem Value="1" Text="View" />
                    <asp:ListItem Value="2" Text="Add" />
                    <asp:ListItem Value="3" Text="Edit" />
                    <asp:ListItem Value="4" Text="Delete" />
                </asp:DropDownList>
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="ShowAllData" HeaderText="All Data" />
        <asp:CheckBoxField DataField="ShowMyData" HeaderText="My Data" />
        <asp:CheckBoxField DataField="ShowMyProjectsData" HeaderText="My Projects" />
        <asp:CheckBoxField DataField="ShowMyTeamsData" HeaderText="My Teams" />
        <asp:CheckBoxField DataField="ShowMySubOrdinatesData" HeaderText="My Subordinates" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountPagePermissionTableAdapter"
    SelectMethod="GetDataByAccountIdAndAccountRoleId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="AccountRoleId" ControlID="ddlAccountRole" PropertyName="SelectedValue" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="AccountRoleId" ControlID="ddlAccountRole" PropertyName="SelectedValue" Type="Int32" />
        <asp:Parameter Name="SystemSecurityCategoryPageId" Type="Int32" />
        <asp:Parameter Name="SystemPermissionId" Type="Int32" />
        <asp:Parameter Name="TillDate" Type="DateTime" />
        <asp:Parameter Name="TillHours" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="AccountRoleId" ControlID="ddlAccountRole" PropertyName="SelectedValue" Type="Int32" />
        <asp:Parameter Name="SystemSecurityCategoryPageId" Type="Int32" />
        <asp:Parameter Name="SystemPermissionId" Type="Int32" />
        <asp:Parameter Name="TillDate" Type="DateTime" />
        <asp:Parameter Name="TillHours" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSourceRole" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountRoleTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSourcePage" runat="server" TypeName="TimeLiveDataSetTableAdapters.SystemSecurityCategoryPageTableAdapter"
    SelectMethod="GetData" />
