<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountEmployeeTimeOffRequestApprovalDetailsReadOnly" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" AutoGenerateColumns="False"
    EmptyDataText="No approval details for this request.">
    <Columns>
        <asp:BoundField DataField="FullName" HeaderText="Employee" />
        <asp:BoundField DataField="AccountTimeOffType" HeaderText="Time Off Type" />
        <asp:BoundField DataField="StartDate" HeaderText="From" DataFormatString="{0:d}" HtmlEncode="False" />
        <asp:BoundField DataField="EndDate" HeaderText="To" DataFormatString="{0:d}" HtmlEncode="False" />
        <asp:BoundField DataField="HoursOff" HeaderText="Hours" />
        <asp:BoundField DataField="SystemApproverType" HeaderText="Approver Type" />
        <asp:BoundField DataField="ApproverName" HeaderText="Approver" />
        <asp:CheckBoxField DataField="IsApproved" HeaderText="Approved" />
        <asp:CheckBoxField DataField="IsRejected" HeaderText="Rejected" />
        <asp:BoundField DataField="ApprovedOnApproval" HeaderText="On" />
        <asp:BoundField DataField="Comments" HeaderText="Comments" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeTimeOffRequestTableAdapters.vueAccountEmployeeTimeOffRequestApprovalDetailTableAdapter"
    SelectMethod="GetDataByAccountEmployeeTimeOffRequestId">
    <SelectParameters>
        <asp:QueryStringParameter Name="AccountEmployeeTimeOffRequestId" QueryStringField="AccountEmployeeTimeOffRequestId" />
    </SelectParameters>
</asp:ObjectDataSource>
