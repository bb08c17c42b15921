<%@ Control Language="C#" Inherits="ZaldaLin.UI.Header" %>
<div class="header"><BaseClasses:Image ID="_Logo" runat="server" ImageUrl="~/Images/logo.svg" AlternateText="ZaldaLin" /> ZaldaLin</div>
