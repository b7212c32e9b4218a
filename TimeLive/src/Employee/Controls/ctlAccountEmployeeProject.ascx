<%@ Control Language="C#" AutoEventWireup="false" Inherits="Employee_Controls_ctlAccountEmployeeProject" %>
<%@ Register Assembly="ControlExtenders" Namespace="ControlExtenders" TagPrefix="ce" %>
<script type="text/javascript">
    // CheckBoxIDs comes from the control's DataBound; Mono's ScriptManager writes it only on a page that has one,
    // so without it the row boxes are found by their ID.
    function ChangeAllCheckBoxStates(checkState) {
        var boxes = typeof CheckBoxIDs == "undefined" ? document.querySelectorAll("input[id$='chkSelect']") : CheckBoxIDs;
        for (var i = 0; i < boxes.length; i++) {
            var box = typeof boxes[i] == "string" ? document.getElementById(boxes[i]) : boxes[i];
            if (box) box.checked = checkState;
        }
    }
</script>
<ce:GridView ID="GridView1" runat="server" AutoGenerateColumns="False" AllowPaging="True" PageSize="20"
    DataSourceID="dsAccountProjectEmployee" DataKeyNames="AccountProjectId,AccountProjectEmployeeId"
    OnDataBound="GridView1_DataBound" OnRowDataBound="GridView1_RowDataBound" EmptyDataText="The account has no projects.">
    <Columns>
        <asp:TemplateField>
            <HeaderTemplate><asp:CheckBox ID="chkCheckAll" runat="server" /></HeaderTemplate>
            <ItemTemplate><asp:CheckBox ID="chkSelect" runat="server" Checked='<%# !(Eval("AccountProjectEmployeeId") is System.DBNull) %>' /></ItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="ProjectName" HeaderText="Project" />
        <asp:BoundField DataField="PartyName" HeaderText="Client" />
    </Columns>
</ce:GridView>
<asp:Button ID="Update" runat="server" Text="Update" />
<asp:ObjectDataSource ID="dsAccountProjectEmployee" runat="server" TypeName="AccountProjectEmployeeBLL"
    SelectMethod="GetAccountProjectsByAccountEmployeeId" OnInserting="dsAccountProjectEmployee_Inserting">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:QueryStringParameter Name="AccountEmployeeId" QueryStringField="AccountEmployeeId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="dsFilledAccountProjectEmployee" runat="server"
    TypeName="TimeLiveDataSetTableAdapters.AccountProjectEmployeeTableAdapter" SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="dsAccountCurrencyObject" runat="server"
    TypeName="AccountCurrencyTableAdapters.AccountCurrencyTableAdapter" SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
