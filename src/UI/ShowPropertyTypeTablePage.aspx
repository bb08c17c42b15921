<%@ Page Language="C#" Inherits="ZaldaLin.UI.ShowPropertyTypeTablePage" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.ShowPropertyTypeTablePage" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Property Types</title><link rel="stylesheet" href="../Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<ZaldaLin:Header ID="PageHeader" runat="server" />
<ZaldaLin:Menu ID="Menu" runat="server" />
<div class="page"><a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sel:PropertyTypeTableControl ID="PropertyTypeTableControl" runat="server" TableName="ZaldaLin.Business.PropertyTypeTable, App_Code">
<p class="dialog-title"><BaseClasses:Image ID="PropertyTypeTableIcon" runat="server" ImageUrl="~/Images/logo.svg" />
<BaseClasses:Literal ID="PropertyTypeTableTitle" runat="server" Text="Property Types" />
(<BaseClasses:PagingControl ID="PropertyTypeTotalItems" runat="server" Kind="TotalItems"><BaseClasses:Label ID="PropertyTypeTotalItemsLabel" runat="server" /></BaseClasses:PagingControl> items)</p>
<p><BaseClasses:SearchTextControl ID="PropertyTypeSearchArea" runat="server"><BaseClasses:TextBox ID="PropertyTypeSearchAreaTextBox" runat="server" /></BaseClasses:SearchTextControl>
<ZaldaLin:ThemeButton ID="PropertyTypeSearchButton" runat="server" Button-Text="Search" Button-CommandName="Search" /></p>
<p><BaseClasses:Literal ID="IdLabel" runat="server" Text="ID" />
<BaseClasses:FieldValueFilterControl ID="IdFilter" runat="server" ColumnName="Id"><BaseClasses:DropDownList ID="IdFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl>
<BaseClasses:Literal ID="TypeLabel" runat="server" Text="Type" />
<BaseClasses:FieldValueFilterControl ID="TypeFilter" runat="server" ColumnName="Type"><BaseClasses:DropDownList ID="TypeFilterDropDownList" runat="server" /></BaseClasses:FieldValueFilterControl></p>
<p><ZaldaLin:ThemeButton ID="PropertyTypeNewButton" runat="server" Button-Text="New" Button-CommandName="Redirect" Button-RedirectUrl="AddPropertyTypePage.aspx" />
<ZaldaLin:ThemeButton ID="PropertyTypeEditButton" runat="server" Button-Text="Edit" Button-CommandName="Redirect" Button-RedirectUrl="EditPropertyTypePage.aspx?PropertyType={0}" />
<ZaldaLin:ThemeButton ID="PropertyTypeDeleteButton" runat="server" Button-Text="Delete" Button-CommandName="DeleteSelected" />
<ZaldaLin:ThemeButton ID="PropertyTypeExportButton" runat="server" Button-Text="Export" Button-CommandName="Export" />
<ZaldaLin:Pagination ID="PropertyTypePagination" runat="server" /></p>
<table class="rows">
<tr><th></th><th></th>
<th><BaseClasses:FieldSortControl ID="IdLabel1" runat="server" ColumnName="Id"><BaseClasses:LinkButton ID="IdLabel1Button" runat="server" Text="ID" CommandName="Sort" /></BaseClasses:FieldSortControl></th>
<th><BaseClasses:FieldSortControl ID="TypeLabel1" runat="server" ColumnName="Type"><BaseClasses:LinkButton ID="TypeLabel1Button" runat="server" Text="Type" CommandName="Sort" /></BaseClasses:FieldSortControl></th></tr>
<BaseClasses:RecordRepeater ID="PropertyTypeTableControlRecordRepeater0" runat="server"><ItemTemplate>
<Sel:PropertyTypeTableControlRecordControl ID="PropertyTypeTableControlRecordControl" runat="server">
<tr><td><BaseClasses:TableControlRadioButton ID="PropertyTypeRecordRowSelection" runat="server" /></td>
<td><BaseClasses:ImageButton ID="PropertyTypeRecordRowViewButton" runat="server" ImageUrl="~/Images/view.svg" AlternateText="View" CommandName="Redirect" RedirectUrl="ShowPropertyTypePage.aspx?PropertyType={0}" />
<BaseClasses:ImageButton ID="PropertyTypeRecordRowEditButton" runat="server" ImageUrl="~/Images/edit.svg" AlternateText="Edit" CommandName="Redirect" RedirectUrl="EditPropertyTypePage.aspx?PropertyType={0}" /></td>
<td><BaseClasses:FieldValueLiteral ID="Id1" runat="server" ColumnName="Id" /></td>
<td><BaseClasses:FieldValueLiteral ID="Type" runat="server" /></td></tr>
</Sel:PropertyTypeTableControlRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
</Sel:PropertyTypeTableControl>
</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
