<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountEmployeeAttendanceApproval" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountEmployeeAttendanceApprovalId"
    AutoGenerateColumns="False" EmptyDataText="No attendance is waiting for your approval.">
    <Columns>
        <asp:TemplateField HeaderText="Attendance">
            <ItemTemplate>
                <asp:Label ID="lblAccountEmployeeAttendanceId" runat="server" Text='<%# Eval("AccountEmployeeAttendanceId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:Label ID="lblAccountEmployeeAttendanceId" runat="server" Text='<%# Eval("AccountEmployeeAttendanceId") %>' />
                <asp:HiddenField ID="hdnAccountEmployeeAttendanceId" runat="server" Value='<%# Bind("AccountEmployeeAttendanceId") %>' />
                <asp:HiddenField ID="hdnAttendanceApprovalTypeId" runat="server" Value='<%# Bind("AttendanceApprovalTypeId") %>' />
                <asp:HiddenField ID="hdnAttendanceApprovalPathId" runat="server" Value='<%# Bind("AttendanceApprovalPathId") %>' />
                <asp:HiddenField ID="hdnApprovedByEmployeeId" runat="server" Value='<%# Bind("ApprovedByEmployeeId") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="CreatedOn" HeaderText="Submitted On" ReadOnly="True" />
        <asp:BoundField DataField="Comments" HeaderText="Comments" />
        <asp:CheckBoxField DataField="IsApproved" HeaderText="Approved" />
        <asp:CheckBoxField DataField="IsRejected" HeaderText="Rejected" />
        <asp:CommandField ShowEditButton="True" EditText="Approve / Reject" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeAttendanceTableAdapters.AccountEmployeeAttendanceApprovalTableAdapter"
    SelectMethod="GetData" UpdateMethod="Update" OldValuesParameterFormatString="original_{0}"
    FilterExpression="ApprovedByEmployeeId = {0} AND IsApproved = False AND IsRejected = False">
    <FilterParameters>
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </FilterParameters>
    <UpdateParameters>
        <asp:Parameter Name="ApprovedOn" Type="DateTime" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:Parameter Name="CreatedByEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
