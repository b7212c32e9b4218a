<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountWorkingDayList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountWorkingDayTypeId"
    AutoGenerateColumns="False" EmptyDataText="No working day types.">
    <Columns>
        <asp:BoundField DataField="AccountWorkingDayType" HeaderText="Working Day Type" />
        <asp:BoundField DataField="WeekStartDay" HeaderText="Week Start Day" />
        <asp:BoundField DataField="HoursPerDay" HeaderText="Hours Per Day" />
        <asp:BoundField DataField="MinimumHoursPerDay" HeaderText="Min Hours Per Day" />
        <asp:BoundField DataField="MaximumHoursPerDay" HeaderText="Max Hours Per Day" />
        <asp:BoundField DataField="MinimumHoursPerWeek" HeaderText="Min Hours Per Week" />
        <asp:BoundField DataField="MaximumHoursPerWeek" HeaderText="Max Hours Per Week" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Working Day Type">
    <Fields>
        <asp:BoundField DataField="AccountWorkingDayType" HeaderText="Working Day Type" />
        <asp:BoundField DataField="WeekStartDay" HeaderText="Week Start Day" />
        <asp:BoundField DataField="HoursPerDay" HeaderText="Hours Per Day" />
        <asp:BoundField DataField="MinimumHoursPerDay" HeaderText="Min Hours Per Day" />
        <asp:BoundField DataField="MaximumHoursPerDay" HeaderText="Max Hours Per Day" />
        <asp:BoundField DataField="MinimumHoursPerWeek" HeaderText="Min Hours Per Week" />
        <asp:BoundField DataField="MaximumHoursPerWeek" HeaderText="Max Hours Per Week" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountWorkingDayTypeTableAdapters.AccountWorkingDayTypeTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:Parameter Name="AccountWorkingDayTypeId" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:Parameter Name="MasterWorkingDayTypeId" />
        <asp:Parameter Name="AccountTimesheetPeriodTypeId" />
        <asp:Parameter Name="TimesheetOverdueAfterDays" />
        <asp:Parameter Name="MinimumPercentagePerDay" />
        <asp:Parameter Name="MaximumPercentagePerDay" />
        <asp:Parameter Name="MinimumPercentagePerWeek" />
        <asp:Parameter Name="MaximumPercentagePerWeek" />
        <asp:Parameter Name="LockAllPreviousTimesheets" />
        <asp:Parameter Name="LockAllFutureTimesheets" />
        <asp:Parameter Name="LockPreviousTimesheetPeriods" />
        <asp:Parameter Name="LockFutureTimsheetPeriods" />
        <asp:Parameter Name="LockPreviousNextMonthTimesheetOn" />
        <asp:Parameter Name="EnableBalanceValidationForTimeOff" />
        <asp:Parameter Name="LockAllPeriodExceptPrevious" />
        <asp:Parameter Name="LockAllPeriodExceptNext" />
    </InsertParameters>
    <UpdateParameters>
        <asp:Parameter Name="AccountId" />
        <asp:Parameter Name="CreatedByEmployeeId" />
        <asp:Parameter Name="CreatedOn" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" />
        <asp:Parameter Name="MasterWorkingDayTypeId" />
        <asp:Parameter Name="AccountTimesheetPeriodTypeId" />
        <asp:Parameter Name="TimesheetOverdueAfterDays" />
        <asp:Parameter Name="MinimumPercentagePerDay" />
        <asp:Parameter Name="MaximumPercentagePerDay" />
        <asp:Parameter Name="MinimumPercentagePerWeek" />
        <asp:Parameter Name="MaximumPercentagePerWeek" />
        <asp:Parameter Name="LockAllPreviousTimesheets" />
        <asp:Parameter Name="LockAllFutureTimesheets" />
        <asp:Parameter Name="LockPreviousTimesheetPeriods" />
        <asp:Parameter Name="LockFutureTimsheetPeriods" />
        <asp:Parameter Name="LockPreviousNextMonthTimesheetOn" />
        <asp:Parameter Name="EnableBalanceValidationForTimeOff" />
        <asp:Parameter Name="LockAllPeriodExceptPrevious" />
        <asp:Parameter Name="LockAllPeriodExceptNext" />
    </UpdateParameters>
</asp:ObjectDataSource>
