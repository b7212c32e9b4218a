<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountHolidayTypeDetail" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSourceHolidayTypes" AutoGenerateColumns="False">
    <Columns>
        <asp:HyperLinkField DataTextField="AccountHolidayType" HeaderText="Holiday Types" DataNavigateUrlFields="AccountHolidayTypeId"
            DataNavigateUrlFormatString="~/AccountAdmin/AccountHolidayTypeDetail.aspx?AccountHolidayTypeId={0}" />
    </Columns>
</asp:GridView>
<asp:HyperLink ID="HyperLinkNew" runat="server" NavigateUrl="~/AccountAdmin/AccountHolidayTypeDetail.aspx" Text="New holiday type" />
<asp:FormView ID="FormView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountHolidayTypeId" DefaultMode="Edit">
    <EditItemTemplate>
        Holiday Type:
        <asp:TextBox ID="txtAccountHolidayType" runat="server" Text='<%# Bind("AccountHolidayType") %>' />
        <asp:CheckBox ID="chkIsDisabled" runat="server" Text="Disabled" Checked='<%# Bind("IsDisabled") %>' />
        <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
        <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
        <asp:HiddenField ID="hdnMasterHolidayTypeId" runat="server" Value='<%# Bind("MasterHolidayTypeId") %>' />
        <asp:Button ID="btnUpdate" runat="server" CommandName="Update" Text="Save" />
    </EditItemTemplate>
    <InsertItemTemplate>
        Holiday Type:
        <asp:TextBox ID="txtAccountHolidayType" runat="server" Text='<%# Bind("AccountHolidayType") %>' />
        <asp:CheckBox ID="chkIsDisabled" runat="server" Text="Disabled" Checked='<%# Bind("IsDisabled") %>' />
        <asp:Button ID="btnInsert" runat="server" CommandName="Insert" Text="Save" />
    </InsertItemTemplate>
</asp:FormView>
<asp:Panel ID="PanelHolidays" runat="server">
    <asp:GridView ID="GridView2" runat="server" DataSourceID="ObjectDataSource2" DataKeyNames="AccountHolidayTypeDetailId"
        AutoGenerateColumns="False" EmptyDataText="No holidays.">
        <Columns>
            <asp:TemplateField HeaderText="Holiday">
                <ItemTemplate>
                    <asp:Label ID="lblHolidayName" runat="server" Text='<%# Eval("HolidayName") %>' />
                </ItemTemplate>
                <EditItemTemplate>
                    <asp:TextBox ID="txtHolidayName" runat="server" Text='<%# Bind("HolidayName") %>' />
                    <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                    <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
                    <asp:HiddenField ID="hdnMasterHolidayTypeDetailId" runat="server" Value='<%# Bind("MasterHolidayTypeDetailId") %>' />
                </EditItemTemplate>
            </asp:TemplateField>
            <asp:BoundField DataField="HolidayDate" HeaderText="Date" DataFormatString="{0:d}" ApplyFormatInEditMode="True" />
            <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
        </Columns>
    </asp:GridView>
    <asp:DetailsView ID="DetailsView2" runat="server" DataSourceID="ObjectDataSource2" DefaultMode="Insert"
        AutoGenerateRows="False" HeaderText="Add Holiday">
        <Fields>
            <asp:BoundField DataField="HolidayName" HeaderText="Holiday" />
            <asp:BoundField DataField="HolidayDate" HeaderText="Date" />
            <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
        </Fields>
    </asp:DetailsView>
</asp:Panel>
<asp:ObjectDataSource ID="ObjectDataSourceHolidayTypes" runat="server" TypeName="AccountHolidayTypeTableAdapters.vueAccountHolidayTypeTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountHolidayTypeTableAdapters.AccountHolidayTypeTableAdapter"
    SelectMethod="GetDataByAccountHolidayTypeId" InsertMethod="Insert" UpdateMethod="Update"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:QueryStringParameter Name="AccountHolidayTypeId" QueryStringField="AccountHolidayTypeId" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="AccountHolidayTypeId" />
        <asp:Parameter Name="MasterHolidayTypeId" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="MasterHolidayTypeId" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:Parameter Name="CreatedByEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="AccountHolidayTypeTableAdapters.AccountHolidayTypeDetailTableAdapter"
    SelectMethod="GetDataByAccountIdandAccountHolidayTypeId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:QueryStringParameter Name="AccountHolidayTypeId" QueryStringField="AccountHolidayTypeId" />
    </SelectParameters>
    <InsertParameters>
        <asp:Parameter Name="AccountHolidayTypeDetailId" />
        <asp:QueryStringParameter Name="AccountHolidayTypeId" QueryStringField="AccountHolidayTypeId" />
        <asp:Parameter Name="MasterHolidayTypeDetailId" />
        <asp:Parameter Name="HolidayDate" Type="DateTime" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:QueryStringParameter Name="AccountHolidayTypeId" QueryStringField="AccountHolidayTypeId" />
        <asp:Parameter Name="MasterHolidayTypeDetailId" />
        <asp:Parameter Name="HolidayDate" Type="DateTime" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:Parameter Name="CreatedByEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
