<%@ Page Language="C#" MasterPageFile="~/MasterPageEmployee.master" AutoEventWireup="false" Inherits="Employee_ChartCustomization" Title="Chart Customization" %>
<%@ Register Src="~/Employee/Controls/ctlChartCustomization.ascx" TagName="ctlChartCustomization" TagPrefix="uc1" %>
<asp:Content ID="Content1" ContentPlaceHolderID="C" runat="server">
    <uc1:ctlChartCustomization ID="ctlChartCustomization" runat="server" />
</asp:Content>
