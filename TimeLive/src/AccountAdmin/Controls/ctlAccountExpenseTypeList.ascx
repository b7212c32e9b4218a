<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountExpenseTypeList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountExpenseTypeId"
    AutoGenerateColumns="False" EmptyDataText="No expense types.">
    <Columns>
        <asp:TemplateField HeaderText="Expense Type">
            <ItemTemplate>
                <asp:Label ID="lblExpenseType" runat="server" Text='<%# Eval("ExpenseType") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtExpenseType" runat="server" Text='<%# Bind("ExpenseType") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
                <asp:HiddenField ID="hdnMasterAccountExpenseTypeId" runat="server" Value='<%# Bind("MasterAccountExpenseTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsQuantityField" HeaderText="Quantity Field" />
        <asp:BoundField DataField="QuantityFieldCaption" HeaderText="Quantity Caption" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Expense Type">
    <Fields>
        <asp:BoundField DataField="ExpenseType" HeaderText="Expense Type" />
        <asp:CheckBoxField DataField="IsQuantityField" HeaderText="Quantity Field" />
        <asp:BoundField DataField="QuantityFieldCaption" HeaderText="Quantity Caption" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountExpenseTypeTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountExpenseTypeId" Type="Int16" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="CreatedByEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterAccountExpenseTypeId" Type="Int16" />
    </UpdateParameters>
</asp:ObjectDataSource>
