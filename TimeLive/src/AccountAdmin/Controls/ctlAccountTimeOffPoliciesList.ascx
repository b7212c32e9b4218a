<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountTimeOffPoliciesList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountTimeOffPolicyId"
    AutoGenerateColumns="False" EmptyDataText="No time off policies.">
    <Columns>
        <asp:TemplateField HeaderText="Time Off Policy">
            <ItemTemplate>
                <asp:Label ID="lblAccountTimeOffPolicy" runat="server" Text='<%# Eval("AccountTimeOffPolicy") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtAccountTimeOffPolicy" runat="server" Text='<%# Bind("AccountTimeOffPolicy") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
                <asp:HiddenField ID="hdnMasterTimeOffPolicyId" runat="server" Value='<%# Bind("MasterTimeOffPolicyId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Time Off Policy">
    <Fields>
        <asp:BoundField DataField="AccountTimeOffPolicy" HeaderText="Time Off Policy" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountTimeOffPolicyTableAdapters.AccountTimeOffPolicyTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:Parameter Name="AccountTimeOffPolicyId" Type="Object" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="MasterTimeOffPolicyId" Type="Object" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:Parameter Name="MasterTimeOffPolicyId" />
    </UpdateParameters>
</asp:ObjectDataSource>
