<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountCustomFields" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountCustomFieldId"
    AutoGenerateColumns="False" EmptyDataText="No custom fields.">
    <Columns>
        <asp:TemplateField HeaderText="Entity">
            <ItemTemplate>
                <asp:DropDownList ID="ddlMasterEntityType" runat="server" Enabled="False" DataSourceID="SqlDataSourceEntityType"
                    DataTextField="MasterEntityTypeName" DataValueField="MasterEntityTypeId" SelectedValue='<%# Eval("MasterEntityTypeId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlMasterEntityType" runat="server" DataSourceID="SqlDataSourceEntityType"
                    DataTextField="MasterEntityTypeName" DataValueField="MasterEntityTypeId" SelectedValue='<%# Bind("MasterEntityTypeId") %>' />
                <asp:HiddenField ID="hdnCreatedOn" runat="server" Value='<%# Bind("CreatedOn") %>' />
                <asp:HiddenField ID="hdnCreatedByEmployeeId" runat="server" Value='<%# Bind("CreatedByEmployeeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="DatabaseFieldName" HeaderText="Field" />
        <asp:BoundField DataField="CustomFieldName" HeaderText="Name" />
        <asp:BoundField DataField="CustomFieldCaption" HeaderText="Caption" />
        <asp:TemplateField HeaderText="Data Type">
            <ItemTemplate>
                <asp:DropDownList ID="ddlMasterCustomDataType" runat="server" Enabled="False" DataSourceID="SqlDataSourceDataType"
                    DataTextField="MasterCustomDataTypeName" DataValueField="MasterCustomDataTypeId" SelectedValue='<%# Eval("MasterCustomDataTypeId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlMasterCustomDataType" runat="server" DataSourceID="SqlDataSourceDataType"
                    DataTextField="MasterCustomDataTypeName" DataValueField="MasterCustomDataTypeId" SelectedValue='<%# Bind("MasterCustomDataTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="DefaultValue" HeaderText="Default Value" />
        <asp:BoundField DataField="MaximumLength" HeaderText="Maximum Length" />
        <asp:BoundField DataField="MinimumValue" HeaderText="Minimum Value" />
        <asp:BoundField DataField="MaximumValue" HeaderText="Maximum Value" />
        <asp:BoundField DataField="DropDownOptions" HeaderText="Drop Down Options" />
        <asp:CheckBoxField DataField="IsRequired" HeaderText="Required" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert"
    AutoGenerateRows="False" HeaderText="Add Custom Field">
    <Fields>
        <asp:TemplateField HeaderText="Entity">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlMasterEntityType" runat="server" DataSourceID="SqlDataSourceEntityType"
                    DataTextField="MasterEntityTypeName" DataValueField="MasterEntityTypeId" SelectedValue='<%# Bind("MasterEntityTypeId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="DatabaseFieldName" HeaderText="Field" />
        <asp:BoundField DataField="CustomFieldName" HeaderText="Name" />
        <asp:BoundField DataField="CustomFieldCaption" HeaderText="Caption" />
        <asp:TemplateField HeaderText="Data Type">
            <InsertItemTemplate>
                <asp:DropDownList ID="ddlMasterCustomDataType" runat="server" DataSourceID="SqlDataSourceDataType"
                    DataTextField="MasterCustomDataTypeName" DataValueField="MasterCustomDataTypeId" SelectedValue='<%# Bind("MasterCustomDataTypeId") %>' />
            </InsertItemTemplate>
        </asp:TemplateField>
        <asp:BoundField DataField="DefaultValue" HeaderText="Default Value" />
        <asp:BoundField DataField="MaximumLength" HeaderText="Maximum Length" />
        <asp:BoundField DataField="MinimumValue" HeaderText="Minimum Value" />
        <asp:BoundField DataField="MaximumValue" HeaderText="Maximum Value" />
        <asp:BoundField DataField="DropDownOptions" HeaderText="Drop Down Options" />
        <asp:CheckBoxField DataField="IsRequired" HeaderText="Required" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountCustomFieldTableAdapters.AccountCustomFieldTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="Insert" UpdateMethod="Update" DeleteMethod="Delete"
    OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:Parameter Name="AccountCustomFieldId" />
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="MaximumLength" Type="Int32" />
        <asp:Parameter Name="MinimumValue" Type="Int32" />
        <asp:Parameter Name="MaximumValue" Type="Int32" />
        <asp:Parameter Name="CreatedOn" Type="DateTime" />
        <asp:SessionParameter Name="CreatedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="MaximumLength" Type="Int32" />
        <asp:Parameter Name="MinimumValue" Type="Int32" />
        <asp:Parameter Name="MaximumValue" Type="Int32" />
        <asp:Parameter Name="ModifiedOn" Type="DateTime" />
        <asp:SessionParameter Name="ModifiedByEmployeeId" SessionField="AccountEmployeeId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:SqlDataSource ID="SqlDataSourceEntityType" runat="server" ConnectionString="<%$ ConnectionStrings:LiveConnectionString %>"
    SelectCommand="SELECT MasterEntityTypeId, MasterEntityTypeName FROM MasterEntityType ORDER BY MasterEntityTypeName" />
<asp:SqlDataSource ID="SqlDataSourceDataType" runat="server" ConnectionString="<%$ ConnectionStrings:LiveConnectionString %>"
    SelectCommand="SELECT MasterCustomDataTypeId, MasterCustomDataTypeName FROM MasterCustomDataType ORDER BY MasterCustomDataTypeName" />
