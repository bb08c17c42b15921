<%@ Control Language="C#" Inherits="ZaldaLin.UI.Footer" %>
<div class="footer"><BaseClasses:Literal ID="_Copyright" runat="server" Text="&copy; ZaldaLin" /></div>
