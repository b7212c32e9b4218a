<%@ Page Language="C#" AutoEventWireup="false" Inherits="GridViewTest" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title>Grid View Test</title>
</head>
<body>
    <form id="form1" runat="server">
        <asp:GridView ID="GridView1" runat="server" DataSourceID="dsgv" AutoGenerateColumns="False"
            EmptyDataText="No departments.">
            <Columns>
                <asp:BoundField DataField="DepartmentCode" HeaderText="Code" />
                <asp:BoundField DataField="DepartmentName" HeaderText="Department" />
                <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
            </Columns>
        </asp:GridView>
        <asp:ObjectDataSource ID="dsgv" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountDepartmentTableAdapter"
            SelectMethod="GetDepartmentByAccountId">
            <SelectParameters>
                <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
            </SelectParameters>
        </asp:ObjectDataSource>
    </form>
</body>
</html>
