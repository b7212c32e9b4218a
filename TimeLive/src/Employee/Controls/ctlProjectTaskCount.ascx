<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlProjectTaskCount" %>
<%@ Register Assembly="System.Web.DataVisualization" Namespace="System.Web.UI.DataVisualization.Charting" TagPrefix="asp" %>
<asp:Chart ID="Chart1" runat="server" DataSourceID="ObjectDataSource1">
    <Series>
        <asp:Series Name="Default" XValueMember="TaskStatus" YValueMembers="StatusCount" ChartType="Pie" />
    </Series>
    <Legends>
        <asp:Legend Name="Default" />
    </Legends>
    <ChartAreas>
        <asp:ChartArea Name="ChartArea1" />
    </ChartAreas>
</asp:Chart>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="ProjectTaskCountByGraphTableAdapters.vueAccountProjectTaskTableAdapter"
    SelectMethod="GetTaskCountByProjectTaskStatus">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
