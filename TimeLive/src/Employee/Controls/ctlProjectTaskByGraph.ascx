<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlProjectTaskByGraph" %>
<%@ Register Assembly="System.Web.DataVisualization" Namespace="System.Web.UI.DataVisualization.Charting" TagPrefix="asp" %>
<asp:Label ID="LabelGC" runat="server" Text="Completed percent of my open tasks" />
<asp:Chart ID="Chart1" runat="server" DataSourceID="ObjectDataSource1">
    <Series><asp:Series Name="Default" XValueMember="TaskName" YValueMembers="CompletedPercent" ChartType="Pie" /></Series>
    <Legends><asp:Legend Name="Default" /></Legends>
    <ChartAreas><asp:ChartArea Name="ChartArea1" /></ChartAreas>
</asp:Chart>
<asp:Label ID="lblerror" runat="server" Visible="False" Text="None of your open tasks has any completed percent yet." />
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountProjectTaskBLL"
    SelectMethod="GetAssignedOpenAccountProjectTasksByAccountEmployeeIdForChart">
    <SelectParameters>
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
