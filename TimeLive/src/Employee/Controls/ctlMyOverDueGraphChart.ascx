<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlMyOverDueGraphChart" %>
<%@ Register Assembly="System.Web.DataVisualization" Namespace="System.Web.UI.DataVisualization.Charting" TagPrefix="asp" %>
<asp:Literal ID="Literal2" runat="server" Text="Chart type: " />
<asp:DropDownList ID="DropDownList1" runat="server" AutoPostBack="True">
    <asp:ListItem>Column</asp:ListItem>
    <asp:ListItem>Pie</asp:ListItem>
    <asp:ListItem>Bubble</asp:ListItem>
    <asp:ListItem>Doughnut</asp:ListItem>
    <asp:ListItem>Area</asp:ListItem>
    <asp:ListItem>Bar</asp:ListItem>
</asp:DropDownList>
<asp:Chart ID="Chart1" runat="server" DataSourceID="ObjectDataSource1">
    <Series><asp:Series Name="Default" XValueMember="ProjectName" YValueMembers="OverdueTasks" ChartType="Column" /></Series>
    <Legends><asp:Legend Name="Default" /></Legends>
    <ChartAreas><asp:ChartArea Name="ChartArea1" /></ChartAreas>
</asp:Chart>
<asp:Label ID="LabelGC" runat="server" Text="Overdue tasks per project" />
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountProjectTaskBLL"
    SelectMethod="GetAssignedOverdueAccountProjectTasksByAccountEmployeeIdForChart">
    <SelectParameters>
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
