<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountPartyContactList" %>
Client:
<asp:DropDownList ID="ddlAccountParty" runat="server" DataSourceID="ObjectDataSource2" DataTextField="PartyName"
    DataValueField="AccountPartyId" AutoPostBack="True" />
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountPartyContactId"
    AutoGenerateColumns="False" EmptyDataText="No contacts.">
    <Columns>
        <asp:TemplateField HeaderText="First Name">
            <ItemTemplate>
                <asp:Label ID="lblFirstName" runat="server" Text='<%# Eval("FirstName") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtFirstName" runat="server" Text='<%# Bind("FirstName") %>' />
                <asp:HiddenField ID="hdnCountryId" runat="server" Value='<%# Bind("CountryId") %>' />
                <asp:HiddenField ID="hdnAccountPartyDepartmentId" runat="server" Value='<%# Bind("AccountPartyDepartmentId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="LastName" HeaderText="Last Name" />
        <asp:BoundField DataField="EMailAddress" HeaderText="E-Mail" />
        <asp:BoundField DataField="Telephone1" HeaderText="Telephone" />
        <asp:BoundField DataField="Telephone2" HeaderText="Telephone 2" />
        <asp:BoundField DataField="Fax" HeaderText="Fax" />
        <asp:BoundField DataField="Address1" HeaderText="Address" />
        <asp:BoundField DataField="Address2" HeaderText="Address 2" />
        <asp:BoundField DataField="City" HeaderText="City" />
        <asp:BoundField DataField="State" HeaderText="State" />
        <asp:BoundField DataField="Zip" HeaderText="Zip" />
        <asp:BoundField DataField="Location" HeaderText="Location" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Contact">
    <Fields>
        <asp:BoundField DataField="FirstName" HeaderText="First Name" />
        <asp:BoundField DataField="LastName" HeaderText="Last Name" />
        <asp:BoundField DataField="EMailAddress" HeaderText="E-Mail" />
        <asp:BoundField DataField="Telephone1" HeaderText="Telephone" />
        <asp:BoundField DataField="Telephone2" HeaderText="Telephone 2" />
        <asp:BoundField DataField="Fax" HeaderText="Fax" />
        <asp:BoundField DataField="Address1" HeaderText="Address" />
        <asp:BoundField DataField="Address2" HeaderText="Address 2" />
        <asp:BoundField DataField="City" HeaderText="City" />
        <asp:BoundField DataField="State" HeaderText="State" />
        <asp:BoundField DataField="Zip" HeaderText="Zip" />
        <asp:BoundField DataField="Location" HeaderText="Location" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountPartyContactTableAdapter"
    SelectMethod="GetDataByAccountPartyId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:ControlParameter Name="AccountPartyId" ControlID="ddlAccountParty" PropertyName="SelectedValue" Type="Int32" DefaultValue="0" />
    </SelectParameters>
    <InsertParameters>
        <asp:ControlParameter Name="AccountPartyId" ControlID="ddlAccountParty" PropertyName="SelectedValue" Type="Int32" DefaultValue="0" />
        <asp:Parameter Name="CountryId" Type="Int16" />
        <asp:Parameter Name="AccountPartyDepartmentId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:ControlParameter Name="AccountPartyId" ControlID="ddlAccountParty" PropertyName="SelectedValue" Type="Int32" DefaultValue="0" />
        <asp:Parameter Name="CountryId" Type="Int16" />
        <asp:Parameter Name="AccountPartyDepartmentId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountPartyTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
