<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountAttachments" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountAttachmentId"
    AutoGenerateColumns="False" EmptyDataText="No attachments.">
    <Columns>
        <asp:BoundField DataField="AttachmentName" HeaderText="Attachment" />
        <asp:BoundField DataField="CreatedOn" HeaderText="Added On" />
        <asp:CommandField ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Attachment">
    <Fields>
        <asp:TemplateField HeaderText="File">
            <InsertItemTemplate>
                <asp:FileUpload ID="FileUpload1" runat="server" />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountAttachmentsTableAdapter"
    SelectMethod="GetDataByAccountExpenseEntryId" InsertMethod="Insert" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:QueryStringParameter Name="AccountExpenseEntryId" QueryStringField="AccountExpenseEntryId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:Parameter Name="AccountAttachmentTypeId" Type="Int32" DefaultValue="1" />
        <asp:QueryStringParameter Name="AccountExpenseEntryId" QueryStringField="AccountExpenseEntryId" Type="Int32" />
        <asp:Parameter Name="AttachmentName" Type="String" />
        <asp:Parameter Name="AttachmentLocalPath" Type="String" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </InsertParameters>
</asp:ObjectDataSource>
