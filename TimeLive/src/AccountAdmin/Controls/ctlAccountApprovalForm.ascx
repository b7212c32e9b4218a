<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountApprovalForm" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountApprovalTypeId"
    AutoGenerateColumns="False" SelectedIndex="0" EmptyDataText="No approval types.">
    <Columns>
        <asp:TemplateField HeaderText="Approval Type">
            <ItemTemplate>
                <asp:Label ID="lblApprovalTypeName" runat="server" Text='<%# Eval("ApprovalTypeName") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtApprovalTypeName" runat="server" Text='<%# Bind("ApprovalTypeName") %>' />
                <asp:HiddenField ID="hdnMasterAccountApprovalTypeId" runat="server" Value='<%# Bind("MasterAccountApprovalTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="IsTimeOffApprovalTypes" HeaderText="Time Off" />
        <asp:CommandField ShowSelectButton="True" ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
    <SelectedRowStyle Font-Bold="True" />
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Approval Type">
    <Fields>
        <asp:BoundField DataField="ApprovalTypeName" HeaderText="Approval Type" />
        <asp:CheckBoxField DataField="IsTimeOffApprovalTypes" HeaderText="Time Off" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:GridView ID="GridView2" runat="server" DataSourceID="ObjectDataSource2" DataKeyNames="AccountApprovalPathId"
    AutoGenerateColumns="False" EmptyDataText="No approvers for this approval type.">
    <Columns>
        <asp:BoundField DataField="ApprovalPathSequence" HeaderText="Sequence" />
        <asp:TemplateField HeaderText="Approver">
            <ItemTemplate>
                <asp:DropDownList ID="ddlSystemApproverType" runat="server" Enabled="False" SelectedValue='<%# Eval("SystemApproverTypeId") %>'>
                    <asp:ListItem Value="1" Text="Team Lead" />
                    <asp:ListItem Value="2" Text="Project Manager" />
                    <asp:ListItem Value="3" Text="Specific Employee" />
                    <asp:ListItem Value="4" Text="External User" />
                    <asp:ListItem Value="5" Text="Employee Manager" />
                </asp:DropDownList>
            </ItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Employee">
            <ItemTemplate>
                <asp:DropDownList ID="ddlAccountEmployee" runat="server" Enabled="False" DataSourceID="ObjectDataSourceEmployee"
                    DataTextField="FullName" DataValueField="AccountEmployeeId" AppendDataBoundItems="True"
                    SelectedValue='<%# Eval("AccountEmployeeId") %>'>
                    <asp:ListItem Value="" Text="" />
                </asp:DropDownList>
            </ItemTemplate>
        </asp:TemplateField>
        <asp:CommandField ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView2" runat="server" DataSourceID="ObjectDataSource2" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Approver">
    <Fields>
        <asp:BoundField DataField="ApprovalPathSequence" HeaderText="Sequence" />
        <asp:TemplateField HeaderText="Approver">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlSystemApproverType" runat="server" SelectedValue='<%# Bind("SystemApproverTypeId") %>'>
                    <asp:ListItem Value="1" Text="Team Lead" />
                    <asp:ListItem Value="2" Text="Project Manager" />
                    <asp:ListItem Value="3" Text="Specific Employee" />
                    <asp:ListItem Value="4" Text="External User" />
                    <asp:ListItem Value="5" Text="Employee Manager" />
                </asp:DropDownList>
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Employee">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlAccountEmployee" runat="server" DataSourceID="ObjectDataSourceEmployee"
                    DataTextField="FullName" DataValueField="AccountEmployeeId" AppendDataBoundItems="True"
                    SelectedValue='<%# Bind("AccountEmployeeId") %>'>
                    <asp:ListItem Value="" Text="" />
                </asp:DropDownList>
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountApprovalTypeTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="MasterAccountApprovalTypeId" Type="Int16" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="MasterAccountApprovalTypeId" Type="Int16" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountApprovalPathTableAdapter"
    SelectMethod="GetDataByAccountApprovalTypeIdAndAccountId" InsertMethod="Insert" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:ControlParameter Name="AccountApprovalTypeId" ControlID="GridView1" PropertyName="SelectedValue" Type="Int32" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="AccountApprovalTypeId" ControlID="GridView1" PropertyName="SelectedValue" Type="Int32" />
        <asp:Parameter Name="SystemApproverTypeId" Type="Int16" />
        <asp:Parameter Name="AccountExternalUserId" Type="Int32" />
        <asp:Parameter Name="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ApprovalPathSequence" Type="Byte" DefaultValue="1" />
        <asp:Parameter Name="MasterAccountApprovalPathId" Type="Int16" />
    </InsertParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSourceEmployee" runat="server" TypeName="AccountEmployeeTableAdapters.AccountEmployeeTableAdapter"
    SelectMethod="GetDataByAccountID">
    <SelectParameters>
        <asp:SessionParameter Name="AccountID" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
