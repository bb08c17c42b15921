<%@ Page Language="C#" Inherits="ZaldaLin.UI.SignIn" ValidateRequest="false" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Sign In</title><link rel="stylesheet" href="../Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<ZaldaLin:Header ID="PageHeader" runat="server" />
<ZaldaLin:Menu ID="Menu" runat="server" />
<div class="page">
<p class="dialog-title">Sign In</p>
<ZaldaLin:SignIn_Control ID="SignInControl" runat="server" SuccessURLParam="ReturnUrl" />
</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
