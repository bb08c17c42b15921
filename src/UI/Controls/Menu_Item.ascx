<%@ Control Language="C#" Inherits="ZaldaLin.UI.Menu_Item" %><BaseClasses:LinkButton ID="_Button" runat="server" CssClass="menu-item" CommandName="Redirect" />
