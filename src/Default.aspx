<%@ Page %>
<%@ Register TagPrefix="uc" TagName="Menu" Src="menu.ascx" %>
<head runat="server" />
<form runat="server"><uc:Menu runat="server" /></form>
