<%@ Control Language="C#" Inherits="ZaldaLin.UI.Menu_Item_Highlighted" %><BaseClasses:LinkButton ID="_Button" runat="server" CssClass="menu-item current" CommandName="Redirect" />
