<%@ Control AutoEventWireup="false" Inherits="Controls_Menu" %>
<asp:Menu ID="navigationMenu" runat="server" DataSourceID="SiteMapDataSource1" />
<asp:SiteMapDataSource ID="SiteMapDataSource1" runat="server" />
