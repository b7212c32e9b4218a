<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountDisableList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountId" AutoGenerateColumns="False">
    <Columns>
        <asp:BoundField DataField="AccountName" HeaderText="Account" />
        <asp:BoundField DataField="EMailAddress" HeaderText="E-Mail" />
        <asp:BoundField DataField="CreatedOn" HeaderText="Created On" DataFormatString="{0:d}" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
    </Columns>
</asp:GridView>
<asp:Button ID="btnDisable" runat="server" Text="Disable this account"
    OnClientClick="return confirm('Disable this account? Nobody of it can sign in afterwards.');" />
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
