<%@ Control Language="C#" AutoEventWireup="false" Inherits="AccountAdmin_Controls_ctlAccountEMailNotificationPreferenceList" %>
<asp:GridView ID="GridView1" runat="server" DataSourceID="ObjectDataSource1" DataKeyNames="AccountEMailNotificationPreferenceId"
    AutoGenerateColumns="False" EmptyDataText="No e-mail notifications.">
    <Columns>
        <asp:TemplateField HeaderText="Notification">
            <ItemTemplate>
                <asp:DropDownList ID="ddlSystemEMailNotification" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="SystemEMailNotification" DataValueField="SystemEMailNotificationId" SelectedValue='<%# Eval("SystemEMailNotificationId") %>' />
            </ItemTemplate>
            <EditItemTemplate>
                <asp:DropDownList ID="ddlSystemEMailNotification" runat="server" DataSourceID="ObjectDataSource2" Enabled="False"
                    DataTextField="SystemEMailNotification" DataValueField="SystemEMailNotificationId" SelectedValue='<%# Eval("SystemEMailNotificationId") %>' />
                <asp:HiddenField ID="hdnSystemEMailNotificationId" runat="server" Value='<%# Bind("SystemEMailNotificationId") %>' />
                <asp:HiddenField ID="hdnSystemEMailNotificationTypeId" runat="server" Value='<%# Bind("SystemEMailNotificationTypeId") %>' />
            </EditItemTemplate>
        </asp:TemplateField>
        <asp:CheckBoxField DataField="Enabled" HeaderText="Enabled" />
        <asp:CheckBoxField DataField="Monday" HeaderText="Monday" />
        <asp:CheckBoxField DataField="Tuesday" HeaderText="Tuesday" />
        <asp:CheckBoxField DataField="Wednesday" HeaderText="Wednesday" />
        <asp:CheckBoxField DataField="Thursday" HeaderText="Thursday" />
        <asp:CheckBoxField DataField="Friday" HeaderText="Friday" />
        <asp:CheckBoxField DataField="Saturday" HeaderText="Saturday" />
        <asp:CheckBoxField DataField="Sunday" HeaderText="Sunday" />
        <asp:CommandField ShowEditButton="True" ShowDeleteButton="True" />
    </Columns>
</asp:GridView>
<asp:DetailsView ID="DetailsView1" runat="server" DataSourceID="ObjectDataSource1" DefaultMode="Insert" AutoGenerateRows="False">
    <Fields>
        <asp:CommandField ShowInsertButton="True" ShowCancelButton="False" InsertText="Add the missing notifications" />
    </Fields>
</asp:DetailsView>
<asp:ObjectDataSource ID="ObjectDataSource1" runat="server" TypeName="TimeLiveDataSetTableAdapters.AccountEMailNotificationPreferenceTableAdapter"
    SelectMethod="GetDataByAccountId" InsertMethod="InsertDefaultAccountEMailNotificationPreference" UpdateMethod="Update"
    DeleteMethod="Delete" OldValuesParameterFormatString="original_{0}">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
    <InsertParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </InsertParameters>
    <UpdateParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
        <asp:Parameter Name="AccountProjectId" Type="Int32" />
        <asp:Parameter Name="AccountEmployeeId" Type="Int32" />
        <asp:Parameter Name="AccountEmailNotificationPreferenceTemplateId" Type="Int32" />
    </UpdateParameters>
</asp:ObjectDataSource>
<asp:ObjectDataSource ID="ObjectDataSource2" runat="server" TypeName="TimeLiveDataSetTableAdapters.vueAccountEMailNotificationPreferenceTableAdapter"
    SelectMethod="GetDataByAccountId">
    <SelectParameters>
        <asp:SessionParameter Name="AccountId" SessionField="AccountId" Type="Int32" />
    </SelectParameters>
</asp:ObjectDataSource>
