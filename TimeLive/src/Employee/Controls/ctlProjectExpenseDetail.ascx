<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlProjectExpenseDetail" %>
<%@ Register Assembly="ControlExtenders" Namespace="ControlExtenders" TagPrefix="ce" %>
<asp:Label ID="Label2" runat="server" Text="Project" AssociatedControlID="DropDownList1" />
<asp:DropDownList ID="DropDownList1" runat="server" DataSourceID="dsAccountProjectObject" DataTextField="ProjectName"
    DataValueField="AccountProjectId" AutoPostBack="True" />
<ce:GridView ID="PPGVU" runat="server" DataSourceID="dsAccountProjectObjectGridView" AutoGenerateColumns="False"
    EmptyDataText="No expenses on this project.">
    <Columns>
        <asp:BoundField DataField="AccountExpenseEntryDate" HeaderText="Date" DataFormatString="{0:d}" HtmlEncode="False" />
        <asp:BoundField DataField="EmployeeName" HeaderText="Employee" />
        <asp:BoundField DataField="AccountExpenseName" HeaderText="Expense" />
        <asp:BoundField DataField="Description" HeaderText="Description" />
        <asp:BoundField DataField="Amount" HeaderText="Amount" />
        <asp:BoundField DataField="TaxAmount" HeaderText="Tax" />
        <asp:BoundField DataField="NetAmount" HeaderText="Net Amount" />
        <asp:BoundField DataField="ApprovalStatus" HeaderText="Status" />
    </Columns>
</ce:GridView>
<asp:ObjectDataSource ID="dsAccountProjectObjectGridView" runat="server" TypeName="AccountProjectTableAdapters.DataTable1TableAdapter"
    SelectMethod="GetDataByAccountIdAndAccountProjectIdForGraph">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="AccountProjectId" ControlID="DropDownList1" PropertyName="SelectedValue" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="dsAccountProjectObject" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountProjectTableAdapter"
    SelectMethod="GetDataByAccountIdWithoutDeleted">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
