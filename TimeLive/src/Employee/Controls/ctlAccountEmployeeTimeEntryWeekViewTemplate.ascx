<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountEmployeeTimeEntryWeekViewTemplate" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" AutoGenerateColumns="False"
    Caption="This week's time">
    <Columns>
        <asp:BoundField DataField="WeekDayName" HeaderText="Day" />
        <asp:BoundField DataField="TimeEntryWeekDate" HeaderText="Date" DataFormatString="{0:d}" HtmlEncode="False" />
        <asp:BoundField DataField="SumTotalMinutes" HeaderText="Minutes" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.sumAccountEmployeeTimeEntryWeekSummaryTableAdapter"
    SelectMethod="GetDataByAccountEmployeeIdAndTimeEntryDateRange">
    <SelectParameters>
        <asp:Parameter Name="TimeEntryStartDate" Type="DateTime" />
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="TimeEntryEndDate" Type="DateTime" />
    </SelectParameters>
</asp:ObjectDataSource>
