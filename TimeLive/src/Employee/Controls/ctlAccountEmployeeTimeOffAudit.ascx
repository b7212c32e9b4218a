<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountEmployeeTimeOffAudit" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" AutoGenerateColumns="False"
    EmptyDataText="No time off changes yet.">
    <Columns>
        <asp:BoundField DataField="TimeOffType" HeaderText="Time Off Type" />
        <asp:BoundField DataField="TimeOffPolicy" HeaderText="Policy" />
        <asp:BoundField DataField="AuditAction" HeaderText="Action" />
        <asp:BoundField DataField="AuditSource" HeaderText="Source" />
        <asp:BoundField DataField="EffectiveDate" HeaderText="Effective Date" DataFormatString="{0:d}" HtmlEncode="False" />
        <asp:BoundField DataField="EarnedHours" HeaderText="Earned" />
        <asp:BoundField DataField="ConsumeHours" HeaderText="Consumed" />
        <asp:BoundField DataField="CarryForward" HeaderText="Carry Forward" />
        <asp:BoundField DataField="AvailableHours" HeaderText="Available" />
        <asp:BoundField DataField="ExecutedDate" HeaderText="Executed On" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeTimeOffTableAdapters.vueAccountEmployeeTimeOffAuditTableAdapter"
    SelectMethod="GetvueAccountEmployeeTimeOffAuditDataByAccountEmployeeId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
