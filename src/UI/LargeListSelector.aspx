<%@ Page Language="C#" Inherits="ZaldaLin.UI.LargeListSelector" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.LargeListSelector" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Select</title><link rel="stylesheet" href="../Styles.css" />
<script type="text/javascript">
// Sets the chosen key and text into the opener's drop-down that the Target parameter names, then closes.
function updateTarget(value, text) {
  var list = window.opener && !window.opener.closed ? window.opener.document.getElementById(new URLSearchParams(location.search).get('Target')) : null;
  if (list) {
    var i = 0;
    while (i < list.options.length && list.options[i].value != value) i++;
    if (i == list.options.length) list.options[i] = new Option(text, value);
    list.selectedIndex = i;
  }
  window.close();
}
</script></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<div class="page">
<p>Starts with <BaseClasses:SearchTextControl ID="StartsWithCtl" runat="server" StartsWith="True" SearchColumns="<%# GetSearchFields() %>"><BaseClasses:TextBox ID="StartsWithTextBoxCtl" runat="server" Columns="3" AutoPostBack="True" /></BaseClasses:SearchTextControl></p>
<Sel:ItemsTable ID="ItemsTable" runat="server" SortColumn="<%# DisplayFieldName %>">
<p><BaseClasses:SearchTextControl ID="SearchTextBoxCtl" runat="server" SearchColumns="<%# GetSearchFields() %>"><BaseClasses:TextBox ID="SearchTextBoxTextBoxCtl" runat="server" /></BaseClasses:SearchTextControl>
<ZaldaLin:ThemeButton ID="SearchButtonCtl" runat="server" Button-Text="Search" Button-CommandName="Search" /></p>
<table class="rows">
<BaseClasses:RecordRepeater ID="ItemsTableRecordRepeater0" runat="server"><ItemTemplate>
<Sel:ItemsTableRecordControl ID="ItemsTableRecordControl" runat="server">
<tr><td><BaseClasses:LinkButton ID="SelectButtonCtl" runat="server" Text="Select" CommandName="CustomEvent" CustomEventName="selectvalue" OnApplicationEvent="SenderButton_ApplicationEvent" /></td>
<td><BaseClasses:FieldValueLabel ID="ItemTextCtl" runat="server" ColumnName="<%# DisplayFieldName %>" /></td></tr>
</Sel:ItemsTableRecordControl>
</ItemTemplate></BaseClasses:RecordRepeater>
</table>
<ZaldaLin:Pagination ID="Pagination" runat="server" />
</Sel:ItemsTable>
</div>
</form>
</body>
</html>
