<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlTimeEntryArchive" %>
From <asp:TextBox ID="txtStartDate" runat="server" />
To <asp:TextBox ID="txtEndDate" runat="server" />
<asp:Button ID="btnShow" runat="server" Text="Show" />
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" AutoGenerateColumns="False"
    AllowPaging="True" PageSize="50" EmptyDataText="No time entries.">
    <Columns>
        <asp:BoundField DataField="TimeEntryDate" HeaderText="Date" DataFormatString="{0:d}" />
        <asp:BoundField DataField="EmployeeName" HeaderText="Employee" />
        <asp:BoundField DataField="PartyName" HeaderText="Client" />
        <asp:BoundField DataField="ProjectName" HeaderText="Project" />
        <asp:BoundField DataField="TaskName" HeaderText="Task" />
        <asp:BoundField DataField="Description" HeaderText="Description" />
        <asp:BoundField DataField="TotalTime" HeaderText="Time" />
        <asp:CheckBoxField DataField="IsBillable" HeaderText="Billable" />
        <asp:CheckBoxField DataField="Submitted" HeaderText="Submitted" />
        <asp:CheckBoxField DataField="Approved" HeaderText="Approved" />
        <asp:CheckBoxField DataField="Rejected" HeaderText="Rejected" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveFileHelperTableAdapters.AccountEmployeeTimeEntryExportTableAdapter"
    SelectMethod="GetDataByAll">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="StartDate" ControlID="txtStartDate" PropertyName="Text" Type="DateTime" DefaultValue="1900-01-01" />
        <asp:ControlParameter Name="EndDate" ControlID="txtEndDate" PropertyName="Text" Type="DateTime" DefaultValue="9999-12-31" />
    </SelectParameters>
</asp:ObjectDataSource>
