<%@ Control Language="C#" AutoEventWireup="false" Inherits="WebReport_Reports_Controls_ctlExpenseAttachmentReport" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" AutoGenerateColumns="False"
    Caption="Expense Attachments" EmptyDataText="The expense has no attachments.">
    <Columns>
        <asp:BoundField DataField="AttachmentName" HeaderText="Attachment" />
        <asp:BoundField DataField="AttachmentLocalPath" HeaderText="File" />
        <asp:BoundField DataField="CreatedOn" HeaderText="Attached On" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountAttachmentsTableAdapter"
    SelectMethod="GetDataByAccountExpenseEntryId">
    <SelectParameters>
        <asp:QueryStringParameter Name="AccountExpenseEntryId" QueryStringField="AccountExpenseEntryId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
