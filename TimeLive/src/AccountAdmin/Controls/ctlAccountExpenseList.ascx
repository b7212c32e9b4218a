<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountExpenseList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountExpenseId"
    AutoGenerateColumns="False" EmptyDataText="No expenses.">
    <Columns>
        <asp:TemplateField HeaderText="Expense">
            <ItemTemplate>
                <asp:Label ID="lblAccountExpenseName" runat="server" Text='<%# Eval("AccountExpenseName") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtAccountExpenseName" runat="server" Text='<%# Bind("AccountExpenseName") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Expense Type">
            <ItemTemplate>
                <asp:DropDownList ID="ddlAccountExpenseType" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="ExpenseType" DataValueField="AccountExpenseTypeId" SelectedValue='<%# Eval("AccountExpenseTypeId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlAccountExpenseType" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="ExpenseType" DataValueField="AccountExpenseTypeId" SelectedValue='<%# Bind("AccountExpenseTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="DefaultExpenseRate" HeaderText="Default Rate" />
        <asp:CheckBoxField DataField="DisabledEditingOfRate" HeaderText="Rate Not Editable" />
        <asp:CheckBoxField DataField="IsBillable" HeaderText="Billable" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Expense">
    <Fields>
        <asp:BoundField DataField="AccountExpenseName" HeaderText="Expense" />
        <asp:TemplateField HeaderText="Expense Type">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlAccountExpenseType" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="ExpenseType" DataValueField="AccountExpenseTypeId" SelectedValue='<%# Bind("AccountExpenseTypeId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="DefaultExpenseRate" HeaderText="Default Rate" />
        <asp:CheckBoxField DataField="DisabledEditingOfRate" HeaderText="Rate Not Editable" />
        <asp:CheckBoxField DataField="IsBillable" HeaderText="Billable" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountExpenseTableAdapter"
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
        <asp:Parameter Name="MasterAccountExpenseId" Type="Int16" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountExpenseId" Type="Int16" />
        <asp:Parameter Name="DefaultExpenseRate" Type="Double" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountExpenseTypeTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
