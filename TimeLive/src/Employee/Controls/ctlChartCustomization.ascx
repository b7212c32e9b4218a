<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlChartCustomization" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountChartId"
    AutoGenerateColumns="False" EmptyDataText="No charts.">
    <Columns>
        <asp:BoundField DataField="SystemChartName" HeaderText="Chart" />
        <asp:BoundField DataField="AccountChartName" HeaderText="Title" />
        <asp:BoundField DataField="SystemChartTypeName" HeaderText="Type" />
        <asp:CheckBoxField DataField="IsShowLegend" HeaderText="Legend" />
        <asp:CheckBoxField DataField="IsShowas3D" HeaderText="3D" />
        <asp:CommandField ShowSelectButton="True" SelectText="Customize" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource2" DataKeyNames="AccountChartId"
    DefaultMode="Edit" AutoGenerateRows="False" HeaderText="Customize Chart">
    <Fields>
        <asp:BoundField DataField="AccountChartName" HeaderText="Title" />
        <asp:CheckBoxField DataField="IsShowLegend" HeaderText="Show Legend" />
        <asp:CheckBoxField DataField="IsShowas3D" HeaderText="Show as 3D" />
        <asp:CheckBoxField DataField="IsShowExploded" HeaderText="Show Exploded" />
        <asp:BoundField DataField="DrawingStyle" HeaderText="Drawing Style" />
        <asp:BoundField DataField="LabelStyle" HeaderText="Label Style" />
        <asp:BoundField DataField="StandardPalette" HeaderText="Palette" />
        <asp:CommandField ShowEditButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountEmployeeChartTableAdapters.VueAccountEmployeeChartTableAdapter"
    SelectMethod="GetDataByAccountIdAndAccountEmployeeId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:SessionParameter Name="AccountEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="AccountEmployeeChartTableAdapters.AccountEmployeeChartsTableAdapter"
    SelectMethod="GetDataByAccountChartId" UpdateMethod="Update" OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:ControlParameter Name="AccountChartId" ControlID="GridView1" PropertyName="SelectedValue" />
    </SelectParameters>
    <UpdateParameters>
        <asp:Parameter Name="SystemChartTypeId" />
        <asp:Parameter Name="AccountId" />
        <asp:Parameter Name="AccountEmployeeId" />
        <asp:Parameter Name="CreatedOn" />
        <asp:Parameter Name="CreatedByEmployeeId" />
        <asp:Parameter Name="SystemChartId" />
        <asp:Parameter Name="IsCollectPieSlices" />
        <asp:Parameter Name="CollectedThreshold" />
        <asp:Parameter Name="CollectedColor" />
        <asp:Parameter Name="CollectedLabel" />
        <asp:Parameter Name="CollectedLegendText" />
        <asp:Parameter Name="DoughnutRadius" />
        <asp:Parameter Name="PointWidth" />
        <asp:Parameter Name="RotationAngle" />
        <asp:Parameter Name="PointsGap" />
        <asp:Parameter Name="LabelsPlacement" />
        <asp:Parameter Name="MinPointHeight" />
        <asp:Parameter Name="CustomPalette" />
        <asp:Parameter Name="IsHideSupplementalChart" />
        <asp:Parameter Name="CollectedPercentage" />
        <asp:Parameter Name="SupplementalChartSize" />
        <asp:Parameter Name="IsCollectSmallSegments" />
        <asp:Parameter Name="ModifiedOn" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
