<%@ Page Language="C#" Inherits="ZaldaLin.UI.ShowPropertyGarageTypeTablePage" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.ShowPropertyGarageTypeTablePage" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Garage Types</title><link rel="stylesheet" href="../Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<ZaldaLin:Header ID="PageHeader" runat="server" />
<ZaldaLin:Menu ID="Menu" runat="server" />
<div class="page"><a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sel:PropertyGarageTypeTableControl ID="PropertyGarageTypeTableControl" runat="server" TableName="ZaldaLin.Business.PropertyGarageTypeTable, App_Code">
<p class="dialog-title"><BaseClasses:Image ID="PropertyGarageTypeTableIcon" runat="server" ImageUrl="~/Images/logo.svg" /> <BaseClasses:Literal ID="PropertyGarageTypeTableTitle" runat="server" Text="Garage Types" /> (<BaseClasses:PagingControl ID="PropertyGarageTypeTotalItems" runat="server" Kind="TotalItems"><BaseClasses:Label ID="PropertyGarageTypeTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> items)</p>
<p><BaseClasses:SearchTextControl ID="PropertyGarageTypeSearchArea" runat="server"><BaseClasses:TextBox ID="PropertyGarageTypeSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl> <ZaldaLin:ThemeButton ID="PropertyGarageTypeSearchButton" runat="server" Button-Text="Search" Button-CommandName="Search" /></p>
<p><BaseClasses:Literal ID="TypeLabel" runat="server" Text="Type" /> <BaseClasses:FieldValueFilterControl ID="TypeFilter" runat="server" ColumnName="Type"><BaseClasses:DropDownList ID="TypeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></p>
<p><ZaldaLin:ThemeButton ID="PropertyGarageTypeNewButton" runat="server" Button-Text="New" Button-CommandName="Redirect" Button-RedirectUrl="AddPropertyGarageTypePage.aspx" /> <ZaldaLin:ThemeButton ID="PropertyGarageTypeEditButton" runat="server" Button-Text="Edit" Button-CommandName="Redirect" Button-RedirectUrl="EditPropertyGarageTypePage.aspx?PropertyGarageType={0}" /> <ZaldaLin:ThemeButton ID="PropertyGarageTypeDeleteButton" runat="server" Button-Text="Delete" Button-CommandName="DeleteSelected" /> <ZaldaLin:ThemeButton ID="PropertyGarageTypeExportButton" runat="server" Button-Text="Export" Button-CommandName="Export" /> <ZaldaLin:Pagination ID="PropertyGarageTypePagination" runat="server" /></p>
<table class="rows">
<tr><th></th><th><BaseClasses:FieldSortControl ID="TypeLabel1" runat="server" ColumnName="Type"><BaseClasses:LinkButton ID="TypeLabel1Button" runat="server" Text="Type" CommandName="Sort" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="PropertyGarageTypeTableControlRecordRepeater0" runat="server"><ItemTemplate>
<Sel:PropertyGarageTypeTableControlRecordControl ID="PropertyGarageTypeTableControlRecordControl" runat="server">
<tr><td><BaseClasses:ImageButton ID="PropertyGarageTypeRecordRowEditButton" runat="server" ImageUrl="~/Images/edit.svg" AlternateText="Edit" CommandName="Redirect" RedirectUrl="EditPropertyGarageTypePage.aspx?PropertyGarageType={0}" /> <BaseClasses:ImageButton ID="PropertyGarageTypeRecordRowViewButton" runat="server" ImageUrl="~/Images/view.svg" AlternateText="View" CommandName="Redirect" RedirectUrl="ShowPropertyGarageTypePage.aspx?PropertyGarageType={0}" /> <BaseClasses:TableControlRadioButton ID="PropertyGarageTypeRecordRowSelection" runat="server" /></td><td><BaseClasses:FieldValueLiteral ID="Type" runat="server" /></td></tr>
</Sel:PropertyGarageTypeTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</Sel:PropertyGarageTypeTableControl>

</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
