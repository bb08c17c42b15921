<%@ Page Language="C#" Inherits="ZaldaLin.UI.EditPropertyTaskPage" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.EditPropertyTaskPage" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Edit Property Task</title><link rel="stylesheet" href="../Styles.css" /></head>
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
<p class="dialog-title"><BaseClasses:Image ID="PropertyTaskDialogIcon" runat="server" ImageUrl="~/Images/logo.svg" /> <BaseClasses:Literal ID="PropertyTaskDialogTitle" runat="server" Text="Edit Property Task" /></p>
<table class="record">
<tr><th><BaseClasses:Literal ID="IdLabel" runat="server" Text="ID" /></th><td><BaseClasses:FieldValueDropDown ID="Id1" runat="server" ColumnName="Id" /> <BaseClasses:RequiredFieldValidator ID="Id1RequiredFieldValidator" runat="server" ControlToValidate="Id1" Text="*" /> <UI:FvLlsHyperLink ID="Id1FvLlsHyperLink" runat="server" ControlToUpdate="Id1" Text="Choose" /></td></tr>
<tr><th><BaseClasses:Literal ID="TaskDescriptionLabel" runat="server" Text="Task Description" /></th><td><BaseClasses:FieldValueTextBox ID="TaskDescription" runat="server" Columns="25" /> <BaseClasses:TextBoxMaxLengthValidator ID="TaskDescriptionTextBoxMaxLengthValidator" runat="server" ControlToValidate="TaskDescription" Text="*" /></td></tr>
<tr><th><BaseClasses:Literal ID="DateLabel" runat="server" Text="Date" /></th><td><BaseClasses:FieldValueTextBox ID="Date1" runat="server" ColumnName="Date" Columns="10" /> <BaseClasses:FieldValueValidator ID="Date1FieldValueValidator" runat="server" ControlToValidate="Date1" Text="*" /> <UI:FvDsHyperLink ID="Date1FvDsHyperLink" runat="server" ControlToUpdate="Date1" Text="Pick" /></td></tr>
</table>
</Sel:PropertyTaskRecordControl>
<p><ZaldaLin:ThemeButton ID="SaveButton" runat="server" Button-Text="Save" Button-CommandName="Save" /> <ZaldaLin:ThemeButton ID="CancelButton" runat="server" Button-Text="Cancel" Button-CommandName="Cancel" /></p>
</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
