<%@ Page Language="C#" Inherits="ZaldaLin.UI.ShowPropertyTaskPage" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.ShowPropertyTaskPage" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Property Task</title><link rel="stylesheet" href="../Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<ZaldaLin:Header ID="PageHeader" runat="server" />
<ZaldaLin:Menu ID="Menu" runat="server" />
<div class="page"><a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sel:PropertyTaskRecordControl ID="PropertyTaskRecordControl" runat="server" TableName="ZaldaLin.Business.PropertyTaskTable, App_Code">
<p class="dialog-title"><BaseClasses:Image ID="PropertyTaskDialogIcon" runat="server" ImageUrl="~/Images/logo.svg" /> <BaseClasses:Literal ID="PropertyTaskDialogTitle" runat="server" Text="Property Task" /></p>
<table class="record">
<tr><th><BaseClasses:Literal ID="IdLabel" runat="server" Text="ID" /></th><td><BaseClasses:FieldValueLiteral ID="Id1" runat="server" ColumnName="Id" /></td></tr>
<tr><th><BaseClasses:Literal ID="TaskDescriptionLabel" runat="server" Text="Task Description" /></th><td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="DateLabel" runat="server" Text="Date" /></th><td><BaseClasses:FieldValueLiteral ID="Date1" runat="server" ColumnName="Date" /></td></tr>
</table>
</Sel:PropertyTaskRecordControl>
<p><ZaldaLin:ThemeButton ID="OKButton" runat="server" Button-Text="OK" Button-CommandName="Back" /></p>
</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
