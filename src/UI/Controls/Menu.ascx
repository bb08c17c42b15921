<%@ Control Language="C#" Inherits="ZaldaLin.UI.Menu" %>
<%@ Register TagPrefix="ZaldaLin" TagName="Menu_Item" Src="Menu_Item.ascx" %>
<%@ Register TagPrefix="ZaldaLin" TagName="Menu_Item_Highlighted" Src="Menu_Item_Highlighted.ascx" %>
<div class="menu">
<ZaldaLin:Menu_Item ID="_Menu1MenuItem" runat="server" Button-Text="Properties" Button-RedirectUrl="~/UI/ShowPropertyTablePage.aspx" /><ZaldaLin:Menu_Item_Highlighted ID="_Menu1MenuItemHilited" runat="server" Button-Text="Properties" Button-RedirectUrl="~/UI/ShowPropertyTablePage.aspx" />
<ZaldaLin:Menu_Item ID="_Menu2MenuItem" runat="server" Button-Text="Property Types" Button-RedirectUrl="~/UI/ShowPropertyTypeTablePage.aspx" /><ZaldaLin:Menu_Item_Highlighted ID="_Menu2MenuItemHilited" runat="server" Button-Text="Property Types" Button-RedirectUrl="~/UI/ShowPropertyTypeTablePage.aspx" />
<ZaldaLin:Menu_Item ID="_Menu3MenuItem" runat="server" Button-Text="Garage Types" Button-RedirectUrl="~/UI/ShowPropertyGarageTypeTablePage.aspx" /><ZaldaLin:Menu_Item_Highlighted ID="_Menu3MenuItemHilited" runat="server" Button-Text="Garage Types" Button-RedirectUrl="~/UI/ShowPropertyGarageTypeTablePage.aspx" />
<ZaldaLin:Menu_Item ID="_Menu4MenuItem" runat="server" Button-Text="Tasks" Button-RedirectUrl="~/UI/Show_Property_Task_Table.aspx" /><ZaldaLin:Menu_Item_Highlighted ID="_Menu4MenuItemHilited" runat="server" Button-Text="Tasks" Button-RedirectUrl="~/UI/Show_Property_Task_Table.aspx" />
<ZaldaLin:Menu_Item ID="_Menu5MenuItem" runat="server" Button-Text="Sign In" Button-RedirectUrl="~/UI/SignIn.aspx" /><ZaldaLin:Menu_Item_Highlighted ID="_Menu5MenuItemHilited" runat="server" Button-Text="Sign In" Button-RedirectUrl="~/UI/SignIn.aspx" />
</div>
