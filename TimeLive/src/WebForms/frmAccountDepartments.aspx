<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="WebForms_frmAccountDepartments" %>
<%@ Register Src="~/Controls/ctlAccountDepartmentList.ascx" TagName="ctlAccountDepartmentList" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlAccountDepartmentList ID="CtlAccountDepartmentList1" runat="server" />
</asp:Content>
