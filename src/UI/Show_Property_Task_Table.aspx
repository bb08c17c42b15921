<%@ Page Language="C#" Inherits="ZaldaLin.UI.ShowPropertyTaskTablePage" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.ShowPropertyTaskTablePage" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Property Tasks</title><link rel="stylesheet" href="../Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<ZaldaLin:Header ID="PageHeader" runat="server" />
<ZaldaLin:Menu ID="Menu" runat="server" />
<div class="page"><a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sel:PropertyTaskTableControl ID="PropertyTaskTableControl" runat="server" TableName="ZaldaLin.Business.PropertyTaskTable, App_Code">
<p class="dialog-title"><BaseClasses:Image ID="PropertyTaskTableIcon" runat="server" ImageUrl="~/Images/logo.svg" /> <BaseClasses:Literal ID="PropertyTaskTableTitle" runat="server" Text="Property Tasks" /> (<BaseClasses:PagingControl ID="PropertyTaskTotalItems" runat="server" Kind="TotalItems"><BaseClasses:Label ID="PropertyTaskTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> items)</p>
<p><BaseClasses:SearchTextControl ID="PropertyTaskSearchArea" runat="server"><BaseClasses:TextBox ID="PropertyTaskSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl> <ZaldaLin:ThemeButton ID="PropertyTaskSearchButton" runat="server" Button-Text="Search" Button-CommandName="Search" /></p>
<p><BaseClasses:Literal ID="IdLabel" runat="server" Text="ID" /> <BaseClasses:FieldValueFilterControl ID="IdFilter" runat="server" ColumnName="Id"><BaseClasses:DropDownList ID="IdFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl> <BaseClasses:Literal ID="TaskDescriptionLabel" runat="server" Text="Task Description" /> <BaseClasses:FieldValueFilterControl ID="TaskDescriptionFilter" runat="server" ColumnName="TaskDescription"><BaseClasses:DropDownList ID="TaskDescriptionFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></p>
<p><ZaldaLin:ThemeButton ID="PropertyTaskNewButton" runat="server" Button-Text="New" Button-CommandName="Redirect" Button-RedirectUrl="Add_Property_Task.aspx" /> <ZaldaLin:ThemeButton ID="PropertyTaskEditButton" runat="server" Button-Text="Edit" Button-CommandName="Redirect" Button-RedirectUrl="Edit_Property_Task.aspx?PropertyTask={0}" /> <ZaldaLin:ThemeButton ID="PropertyTaskDeleteButton" runat="server" Button-Text="Delete" Button-CommandName="DeleteSelected" /> <ZaldaLin:ThemeButton ID="PropertyTaskExportButton" runat="server" Button-Text="Export" Button-CommandName="Export" /> <ZaldaLin:Pagination ID="PropertyTaskPagination" runat="server" /></p>
<table class="rows">
<tr><th></th><th><BaseClasses:FieldSortControl ID="IdLabel1" runat="server" ColumnName="Id"><BaseClasses:LinkButton ID="IdLabel1Button" runat="server" Text="ID" CommandName="Sort" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="TaskDescriptionLabel1" runat="server" ColumnName="TaskDescription"><BaseClasses:LinkButton ID="TaskDescriptionLabel1Button" runat="server" Text="Task Description" CommandName="Sort" /></BaseClasses:FieldSortControl></th><th><BaseClasses:FieldSortControl ID="DateLabel" runat="server" ColumnName="Date"><BaseClasses:LinkButton ID="DateLabelButton" runat="server" Text="Date" CommandName="Sort" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="PropertyTaskTableControlRecordRepeater0" runat="server"><ItemTemplate>
<Sel:PropertyTaskTableControlRecordControl ID="PropertyTaskTableControlRecordControl" runat="server">
<tr><td><BaseClasses:ImageButton ID="PropertyTaskRecordRowEditButton" runat="server" ImageUrl="~/Images/edit.svg" AlternateText="Edit" CommandName="Redirect" RedirectUrl="Edit_Property_Task.aspx?PropertyTask={0}" /> <BaseClasses:ImageButton ID="PropertyTaskRecordRowViewButton" runat="server" ImageUrl="~/Images/view.svg" AlternateText="View" CommandName="Redirect" RedirectUrl="Show_Property_Task.aspx?PropertyTask={0}" /> <BaseClasses:TableControlRadioButton ID="PropertyTaskRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Id1" runat="server" ColumnName="Id" /></td><td><BaseClasses:FieldValueLiteral ID="TaskDescription" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Date1" runat="server" ColumnName="Date" /></td></tr>
</Sel:PropertyTaskTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</Sel:PropertyTaskTableControl>

</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
