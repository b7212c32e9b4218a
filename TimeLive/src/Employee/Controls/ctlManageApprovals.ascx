<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlManageApprovals" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="TimeSheetApprovalId"
    AutoGenerateColumns="False" EmptyDataText="No timesheet is waiting for your approval.">
    <Columns>
        <asp:BoundField DataField="AccountEmployeeTimeEntryId" HeaderText="Time Entry" ReadOnly="True" />
        <asp:BoundField DataField="AccountProjectId" HeaderText="Project" ReadOnly="True" />
        <asp:BoundField DataField="Comments" HeaderText="Comments" />
        <asp:CheckBoxField DataField="IsApproved" HeaderText="Approved" />
        <asp:CheckBoxField DataField="IsReject" HeaderText="Rejected" />
        <asp:CommandField ShowEditButton="True" EditText="Approve / Reject" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountEmployeeTimeEntryApprovalTableAdapter"
    SelectMethod="GetData" UpdateMethod="Update" OldValuesParameterFormatString="original_{0}"
    FilterExpression="ApprovedByEmployeeId = {0} AND IsApproved = False AND IsReject = False">
    <FilterParameters>
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </FilterParameters>
    <UpdateParameters>
        <asp:Parameter Name="AccountEmployeeTimeEntryId" />
        <asp:Parameter Name="TimeSheetApprovalTypeId" />
        <asp:Parameter Name="TimeSheetApprovalPathId" />
        <asp:Parameter Name="ApprovedByEmployeeId" />
        <asp:Parameter Name="AccountEmployeeTimeEntryPeriodId" />
        <asp:Parameter Name="AccountProjectId" />
        <asp:Parameter Name="PreviousStatus" />
        <asp:Parameter Name="BatchId" />
        <asp:Parameter Name="ApprovalPathSequence" />
        <asp:Parameter Name="ApprovedOn" />
    </UpdateParameters>
</asp:ObjectDataSource>
