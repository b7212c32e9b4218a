<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountProjectTaskCommentsPopup" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountProjectTaskCommentsId"
    AutoGenerateColumns="False" EmptyDataText="No comments on this task.">
    <Columns>
        <asp:TemplateField HeaderText="Title">
            <ItemTemplate>
                <asp:Label ID="lblCommentsTitle" runat="server" Text='<%# Eval("CommentsTitle") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:TextBox ID="txtCommentsTitle" runat="server" Text='<%# Bind("CommentsTitle") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="Comments" HeaderText="Comments" />
        <asp:BoundField DataField="CreatedOn" HeaderText="Added On" ReadOnly="True" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Comment">
    <Fields>
        <asp:BoundField DataField="CommentsTitle" HeaderText="Title" />
        <asp:BoundField DataField="Comments" HeaderText="Comments" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountProjectTaskCommentsTableAdapter"
    SelectMethod="GetDataByAccountProjectTaskId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:QueryStringParameter Name="AccountProjectTaskId" QueryStringField="AccountProjectTaskId" Type="Int64" />
    </SelectParameters>
    <InsertParameters>
        <asp:QueryStringParameter Name="AccountProjectTaskId" QueryStringField="AccountProjectTaskId" Type="Int64" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:QueryStringParameter Name="AccountProjectTaskId" QueryStringField="AccountProjectTaskId" Type="Int64" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:Parameter Name="CreatedByEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
