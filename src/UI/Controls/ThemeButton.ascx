<%@ Control Language="C#" Inherits="ZaldaLin.UI.ThemeButton" %><BaseClasses:LinkButton ID="_Button" runat="server" CssClass="button" />
