<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlExternalUserList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountEmployeeId"
    AutoGenerateColumns="False" EmptyDataText="No external users.">
    <Columns>
        <asp:BoundField DataField="FirstName" HeaderText="First Name" />
        <asp:BoundField DataField="LastName" HeaderText="Last Name" />
        <asp:BoundField DataField="EMailAddress" HeaderText="E-Mail" />
        <asp:BoundField DataField="Username" HeaderText="Username" />
        <asp:TemplateField HeaderText="Client">
            <ItemTemplate>
                <asp:DropDownList ID="ddlExternalUserClient" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="PartyName" DataValueField="AccountPartyId" AppendDataBoundItems="True"
                    SelectedValue='<%# Eval("ExternalUserClientId") %>'>
                    <asp:ListItem Value="" />
                </asp:DropDownList>
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlExternalUserClient" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="PartyName" DataValueField="AccountPartyId" AppendDataBoundItems="True"
                    SelectedValue='<%# Bind("ExternalUserClientId") %>'>
                    <asp:ListItem Value="" />
                </asp:DropDownList>
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add External User">
    <Fields>
        <asp:BoundField DataField="FirstName" HeaderText="First Name" />
        <asp:BoundField DataField="LastName" HeaderText="Last Name" />
        <asp:BoundField DataField="EMailAddress" HeaderText="E-Mail" />
        <asp:BoundField DataField="Username" HeaderText="Username" />
        <asp:TemplateField HeaderText="Password">
            <InsertItemTemplate>
                <asp:TextBox ID="txtPassword" runat="server" TextMode="Password" Text='<%# Bind("Password") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Client">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlExternalUserClient" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="PartyName" DataValueField="AccountPartyId" SelectedValue='<%# Bind("ExternalUserClientId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeTableAdapters.AccountEmployeeTableAdapter"
    SelectMethod="GetDataByAccountID" FilterExpression="EmployeeTypeId = 2" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountID" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountPartyTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
