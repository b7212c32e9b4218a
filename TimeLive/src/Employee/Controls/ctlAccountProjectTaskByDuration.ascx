<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountProjectTaskByDuration" %>
<%@ Register Assembly="System.Web.DataVisualization" Namespace="System.Web.UI.DataVisualization.Charting" TagPrefix="asp" %>
<asp:Chart ID="Chart1" runat="server" DataSourceID="ObjectDataSource1">
    <Series>
        <asp:Series Name="Default" XValueMember="TaskName" YValueMembers="Duration" ChartType="Bar" />
    </Series>
    <Legends>
        <asp:Legend Name="Default" />
    </Legends>
    <ChartAreas>
        <asp:ChartArea Name="ChartArea1" />
    </ChartAreas>
</asp:Chart>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeChartTableAdapters.vueAccountProjectTaskTableAdapter"
    SelectMethod="GetAssignedAccountProjectTasksForDurationChart">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
