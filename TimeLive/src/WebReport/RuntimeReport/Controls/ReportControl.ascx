<%@ Control Language="C#" AutoEventWireup="false" Inherits="WebReport_RuntimeReport_Controls_ReportControl" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" AutoGenerateColumns="False"
    Caption="Report Groups" EmptyDataText="The report has no groups.">
    <Columns>
        <asp:BoundField DataField="ReportName" HeaderText="Report" />
        <asp:BoundField DataField="ReportGroupFieldOrder" HeaderText="Order" />
        <asp:BoundField DataField="ReportGroupFieldLabel" HeaderText="Group" />
        <asp:BoundField DataField="SystemReportDataSourceFieldCaption" HeaderText="Field" />
        <asp:BoundField DataField="ReportDataSourceName" HeaderText="Data Source" />
    </Columns>
</asp:GridView>
<asp:GridView ID="GridView2" runat="server" DataSourceID="ObjectDataSource2" AutoGenerateColumns="False"
    Caption="Report Summaries" EmptyDataText="The report has no summaries.">
    <Columns>
        <asp:BoundField DataField="ReportGroupFieldLabel" HeaderText="Group" />
        <asp:BoundField DataField="Caption" HeaderText="Column" />
        <asp:BoundField DataField="CalculationType" HeaderText="Calculation" />
        <asp:BoundField DataField="SummaryCaption" HeaderText="Summary" />
        <asp:CheckBoxField DataField="IsShowGroupTotal" HeaderText="Group Total" />
        <asp:CheckBoxField DataField="IsShowGrandTotal" HeaderText="Grand Total" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="dsReportControlTableAdapters.vueAccountReportGroupTableAdapter"
    SelectMethod="GetReportGroupsByReportId">
    <SelectParameters>
        <asp:QueryStringParameter Name="AccountReportId" QueryStringField="AccountReportId" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="dsReportControlTableAdapters.vueAccountReportSummaryTableAdapter"
    SelectMethod="GetDataForSummary">
    <SelectParameters>
        <asp:QueryStringParameter Name="AccountReportId" QueryStringField="AccountReportId" />
    </SelectParameters>
</asp:ObjectDataSource>
