<%@ Control Language="C#" AutoEventWireup="false" Inherits="Reports_ControlsReports_fltEmployeeListReport" %>
<asp:UpdatePanel ID="UpdatePanel1" runat="server">
    <ContentTemplate>
        <table>
            <tr><th colspan="2"><asp:Literal ID="Literal3" runat="server" Text="Employee list" /></th></tr>
            <tr><td colspan="2"><asp:Literal ID="Literal1" runat="server" Text="Choose the employees to list." /></td></tr>
            <tr>
                <td><asp:Literal ID="Literal2" runat="server" Text="Location" /></td>
                <td>
                    <asp:DropDownList ID="ddlLocation" runat="server" DataSourceID="dsLocationObject"
                        DataTextField="AccountLocation" DataValueField="AccountLocationId" AppendDataBoundItems="True">
                        <asp:ListItem Value="0" Text="All" />
                    </asp:DropDownList>
                </td>
            </tr>
            <tr>
                <td><asp:Literal ID="Literal4" runat="server" Text="Department" /></td>
                <td>
                    <asp:DropDownList ID="ddlDepartment" runat="server" DataSourceID="dsDepartmentObject"
                        DataTextField="DepartmentName" DataValueField="AccountDepartmentId" AppendDataBoundItems="True">
                        <asp:ListItem Value="0" Text="All" />
                    </asp:DropDownList>
                </td>
            </tr>
            <tr>
                <td><asp:Literal ID="Literal5" runat="server" Text="Role" /></td>
                <td>
                    <asp:DropDownList ID="ddlRole" runat="server" DataSourceID="dsRole"
                        DataTextField="Role" DataValueField="AccountRoleId" AppendDataBoundItems="True">
                        <asp:ListItem Value="0" Text="All" />
                    </asp:DropDownList>
                </td>
            </tr>
        </table>
        <asp:Button ID="Show" runat="server" Text="Show" OnClick="Show_Click" />
    </ContentTemplate>
</asp:UpdatePanel>
<asp:ObjectDataSource ID="dsLocationObject" runat="server"
    TypeName="TimeLiveDataSetTableAdapters.AccountLocationTableAdapter" SelectMethod="GetDataByAccountId">
    <SelectParameters><asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" /></SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="dsDepartmentObject" runat="server"
    TypeName="TimeLiveDataSetTableAdapters.AccountDepartmentTableAdapter" SelectMethod="GetDepartmentByAccountId">
    <SelectParameters><asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" /></SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="dsRole" runat="server"
    TypeName="TimeLiveDataSetTableAdapters.AccountRoleTableAdapter" SelectMethod="GetDataByAccountId">
    <SelectParameters><asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" /></SelectParameters>
</asp:ObjectDataSource>
