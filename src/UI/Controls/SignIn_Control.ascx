<%@ Control Language="C#" Inherits="ZaldaLin.UI.SignIn_Control" %>
<%@ Register TagPrefix="ZaldaLin" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<p><BaseClasses:Label ID="LoginMsg" runat="server" /></p>
<table class="record">
<tr><th>User name</th><td><BaseClasses:TextBox ID="UserName" runat="server" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="UserName" Text="*" ErrorMessage="User name is required." EnableClientScript="False" /></td></tr>
<tr><th>Password</th><td><BaseClasses:TextBox ID="Password" runat="server" TextMode="Password" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="Password" Text="*" ErrorMessage="Password is required." EnableClientScript="False" /></td></tr>
</table>
<p><ZaldaLin:ThemeButton ID="SignInButton" runat="server" Button-Text="Sign In" Button-CommandName="CustomEvent" Button-CustomEventName="LOGIN" /></p>
