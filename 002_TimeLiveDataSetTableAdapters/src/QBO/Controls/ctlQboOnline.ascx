<%@ Control Language="C#" AutoEventWireup="false" Inherits="QBO_Controls_ctlQboOnline" %>
<h2><asp:Literal ID="Literal9" runat="server" Text="QuickBooks Online" /></h2>
<p><asp:Literal ID="Literal1" runat="server" Text="Choose whether to send data to QuickBooks Online or to bring data from it." /></p>
<asp:RadioButton ID="radExport" runat="server" GroupName="QboDirection" Text="Export to QuickBooks Online" Checked="True" />
<asp:RadioButton ID="radImport" runat="server" GroupName="QboDirection" Text="Import from QuickBooks Online" />
