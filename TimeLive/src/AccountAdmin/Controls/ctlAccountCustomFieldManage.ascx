<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountCustomFieldManage" %>
<asp:DropDownList ID="ddlMasterEntityType" runat="server" AutoPostBack="True" DataSourceID="SqlDataSourceEntityType"
    DataTextField="MasterEntityTypeName" DataValueField="MasterEntityTypeId" />
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountCustomFieldId"
    AutoGenerateColumns="False" EmptyDataText="No custom fields for this entity.">
    <Columns>
        <asp:BoundField DataField="DatabaseFieldName" HeaderText="Field" />
        <asp:BoundField DataField="CustomFieldName" HeaderText="Name" />
        <asp:BoundField DataField="CustomFieldCaption" HeaderText="Caption" />
        <asp:BoundField DataField="MasterCustomDataTypeName" HeaderText="Data Type" />
        <asp:BoundField DataField="DefaultValue" HeaderText="Default Value" />
        <asp:BoundField DataField="DropDownOptions" HeaderText="Drop Down Options" />
        <asp:CheckBoxField DataField="IsRequired" HeaderText="Required" />
        <asp:CheckBoxField DataField="IsDisabled" HeaderText="Disabled" />
    </Columns>
</asp:GridView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="AccountCustomFieldTableAdapters.vueAccountCustomFieldManageTableAdapter"
    SelectMethod="GetDataByAccountIdandMasterEntityTypeId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:ControlParameter Name="MasterEntityTypeId" ControlID="ddlMasterEntityType" PropertyName="SelectedValue" />
    </SelectParameters>
</asp:ObjectDataSource>
<asp:SqlDataSource ID="SqlDataSourceEntityType" runat="server" ConnectionString="<%$ ConnectionStrings:LiveConnectionString %>"
    SelectCommand="SELECT MasterEntityTypeId, MasterEntityTypeName FROM MasterEntityType ORDER BY MasterEntityTypeName" />
