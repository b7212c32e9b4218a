<%@ Control Language="C#" AutoEventWireup="false" Inherits="Controls_ctlAccountEmployeeList" %>
<%@ Register Src="~/Employee/Controls/ctlAccountEmployeeProject.ascx" TagName="ctlAccountEmployeeProject" TagPrefix="uc1" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountEmployeeId"
    AutoGenerateColumns="False" EmptyDataText="No employees.">
    <Columns>
        <asp:BoundField DataField="FirstName" HeaderText="First Name" />
        <asp:BoundField DataField="LastName" HeaderText="Last Name" />
        <asp:BoundField DataField="EMailAddress" HeaderText="E-Mail" />
        <asp:BoundField DataField="Username" HeaderText="Username" />
        <asp:TemplateField HeaderText="Role">
            <ItemTemplate>
                <asp:DropDownList ID="ddlAccountRole" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="Role" DataValueField="AccountRoleId" SelectedValue='<%# Eval("AccountRoleId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlAccountRole" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="Role" DataValueField="AccountRoleId" SelectedValue='<%# Bind("AccountRoleId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:TemplateField>
            <ItemTemplate>
                <asp:HyperLink ID="lnkProjects" runat="server" Text="Projects"
                    NavigateUrl='<%# Eval("AccountEmployeeId", "~/AccountAdmin/frmAccountEmployees.aspx?AccountEmployeeId={0}") %>' />
            </ItemTemplate>
        </asp:TemplateField>
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<uc1:ctlAccountEmployeeProject ID="CtlAccountEmployeeProject1" runat="server" />
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Employee">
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
        <asp:TemplateField HeaderText="Role">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlAccountRole" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="Role" DataValueField="AccountRoleId" SelectedValue='<%# Bind("AccountRoleId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeTableAdapters.AccountEmployeeTableAdapter"
    SelectMethod="GetDataByAccountID" FilterExpression="EmployeeTypeId IS NULL OR EmployeeTypeId = 1" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountID" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountRoleTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
