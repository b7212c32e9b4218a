<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountBillingTypes" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountBillingTypeId"
    AutoGenerateColumns="False" EmptyDataText="No billing types.">
    <Columns>
        <asp:TemplateField HeaderText="Billing Type">
            <ItemTemplate>
                <asp:Label ID="lblBillingType" runat="server" Text='<%# Eval("BillingType") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtBillingType" runat="server" Text='<%# Bind("BillingType") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
                <asp:HiddenField ID="hdnMasterAccountBillingTypeId" runat="server" Value='<%# Bind("MasterAccountBillingTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Category">
            <ItemTemplate>
                <asp:DropDownList ID="ddlBillingCategory" runat="server" Enabled="False" SelectedValue='<%# Eval("BillingCategoryId") %>'>
                    <asp:ListItem Value="1" Text="Project Billing" />
                    <asp:ListItem Value="2" Text="Billing Rate" />
                </asp:DropDownList>
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlBillingCategory" runat="server" SelectedValue='<%# Bind("BillingCategoryId") %>'>
                    <asp:ListItem Value="1" Text="Project Billing" />
                    <asp:ListItem Value="2" Text="Billing Rate" />
                </asp:DropDownList>
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Billing Type">
    <Fields>
        <asp:BoundField DataField="BillingType" HeaderText="Billing Type" />
        <asp:TemplateField HeaderText="Category">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlBillingCategory" runat="server" SelectedValue='<%# Bind("BillingCategoryId") %>'>
                    <asp:ListItem Value="1" Text="Project Billing" />
                    <asp:ListItem Value="2" Text="Billing Rate" />
                </asp:DropDownList>
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountBillingTypeTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountBillingTypeId" Type="Int16" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountBillingTypeId" Type="Int16" />
    </UpdateParameters>
</asp:ObjectDataSource>
