<%@ Control Language="C#" AutoEventWireup="false" Inherits="Reports_ControlsFilter_fltProjectListReport" %>
<asp:UpdatePanel ID="UpdatePanel1" runat="server">
    <ContentTemplate>
        <table>
            <tr><th colspan="2"><asp:Literal ID="Literal3" runat="server" Text="Project list" /></th></tr>
            <tr><td colspan="2"><asp:Literal ID="Literal1" runat="server" Text="Choose the projects to list." /></td></tr>
            <tr>
                <td><asp:Literal ID="Literal2" runat="server" Text="Client" /></td>
                <td>
                    <asp:DropDownList ID="ddlClientName" runat="server" DataSourceID="dsAccountClientObject"
                        DataTextField="PartyName" DataValueField="AccountPartyId" AppendDataBoundItems="True">
                        <asp:ListItem Value="0" Text="All" />
                    </asp:DropDownList>
                </td>
            </tr>
            <tr>
                <td><asp:Literal ID="Literal4" runat="server" Text="Active" /></td>
                <td>
                    <asp:DropDownList ID="ddlActiveStatus" runat="server">
                        <asp:ListItem Value="True" Text="Active" />
                        <asp:ListItem Value="False" Text="Inactive" />
                    </asp:DropDownList>
                </td>
            </tr>
            <tr>
                <td><asp:Literal ID="Literal5" runat="server" Text="Status" /></td>
                <td>
                    <asp:DropDownList ID="ddlProjectStatus" runat="server" DataSourceID="dsProjectStatusObject"
                        DataTextField="Status" DataValueField="AccountStatusId" AppendDataBoundItems="True">
                        <asp:ListItem Value="0" Text="All" />
                    </asp:DropDownList>
                </td>
            </tr>
        </table>
        <asp:Button ID="btnShow" runat="server" Text="Show" OnClick="btnShow_Click" />
    </ContentTemplate>
</asp:UpdatePanel>
<asp:ObjectDataSource ID="dsProjectStatusObject" runat="server"
    TypeName="TimeLiveDataSetTableAdapters.AccountStatusTableAdapter" SelectMethod="GetDataByStatusTypeId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="StatusTypeId" DefaultValue="3" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="dsAccountClientObject" runat="server"
    TypeName="TimeLiveDataSetTableAdapters.AccountPartyTableAdapter" SelectMethod="GetDataByAccountId">
    <SelectParameters><asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" /></SelectParameters>
</asp:ObjectDataSource>
