<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlPayPeriodList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountTimesheetPeriodTypeId"
    AutoGenerateColumns="False" EmptyDataText="No pay periods.">
    <Columns>
        <asp:TemplateField HeaderText="Pay Period">
            <ItemTemplate>
                <asp:DropDownList ID="ddlSystemTimesheetPeriodType" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="SystemTimesheetPeriodType" DataValueField="SystemTimesheetPeriodTypeId" SelectedValue='<%# Eval("SystemTimesheetPeriodTypeId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlSystemTimesheetPeriodType" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="SystemTimesheetPeriodType" DataValueField="SystemTimesheetPeriodTypeId" SelectedValue='<%# Eval("SystemTimesheetPeriodTypeId") %>' />
                <asp:HiddenField ID="hdnSystemTimesheetPeriodTypeId" runat="server" Value='<%# Bind("SystemTimesheetPeriodTypeId") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
                <asp:HiddenField ID="hdnMasterTimesheetPeriodTypeId" runat="server" Value='<%# Bind("MasterTimesheetPeriodTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Period Starts">
            <ItemTemplate>
                <asp:DropDownList ID="ddlSystemInitialDaysOfThePeriod" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="SystemInitialDaysOfThePeriod" DataValueField="SystemInitialDaysOfThePeriodId" AppendDataBoundItems="True"
                    SelectedValue='<%# Eval("SystemInitialDaysOfThePeriodId") %>'>
                    <asp:ListItem Value="" />
                </asp:DropDownList>
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlSystemInitialDaysOfThePeriod" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="SystemInitialDaysOfThePeriod" DataValueField="SystemInitialDaysOfThePeriodId" AppendDataBoundItems="True"
                    SelectedValue='<%# Bind("SystemInitialDaysOfThePeriodId") %>'>
                    <asp:ListItem Value="" />
                </asp:DropDownList>
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="InitialDayOfTheMonth" HeaderText="Initial Day of the Month" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Pay Period">
    <Fields>
        <asp:TemplateField HeaderText="Pay Period">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlSystemTimesheetPeriodType" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="SystemTimesheetPeriodType" DataValueField="SystemTimesheetPeriodTypeId" SelectedValue='<%# Bind("SystemTimesheetPeriodTypeId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:TemplateField HeaderText="Period Starts">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlSystemInitialDaysOfThePeriod" runat="server" DataSourceID="ObjectDataSource2"
                    DataTextField="SystemInitialDaysOfThePeriod" DataValueField="SystemInitialDaysOfThePeriodId" AppendDataBoundItems="True"
                    SelectedValue='<%# Bind("SystemInitialDaysOfThePeriodId") %>'>
                    <asp:ListItem Value="" />
                </asp:DropDownList>
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="InitialDayOfTheMonth" HeaderText="Initial Day of the Month" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountTimesheetPeriodTypeTableAdapters.AccountTimesheetPeriodTypeTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:Parameter Name="AccountTimesheetPeriodTypeId" Type="Object" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="MasterTimesheetPeriodTypeId" Type="Int16" DefaultValue="0" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="SystemInitialDaysOfThePeriodId" Type="Int16" />
        <asp:Parameter Name="InitialDayOfTheMonth" Type="Int16" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="AccountTimesheetPeriodTypeTableAdapters.vueAccountTimesheetPeriodTypeTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
