<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountPaymentMethodList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountPaymentMethodId"
    AutoGenerateColumns="False" EmptyDataText="No payment methods.">
    <Columns>
        <asp:BoundField DataField="PaymentMethod" HeaderText="Payment Method" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Payment Method">
    <Fields>
        <asp:BoundField DataField="PaymentMethod" HeaderText="Payment Method" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountPaymentMethodTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
