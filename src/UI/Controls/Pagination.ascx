<%@ Control Language="C#" Inherits="ZaldaLin.UI.Pagination" %>
<%@ Register TagPrefix="ZaldaLin" TagName="ThemeButton" Src="ThemeButton.ascx" %>
<span class="pagination">
<BaseClasses:PagingControl ID="FirstPage" runat="server" Kind="FirstPage"><BaseClasses:ImageButton ID="FirstButton" runat="server" CommandName="FirstPage" ImageUrl="~/Images/first.svg" AlternateText="First" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="PreviousPage" runat="server" Kind="PreviousPage"><BaseClasses:ImageButton ID="PreviousButton" runat="server" CommandName="PreviousPage" ImageUrl="~/Images/previous.svg" AlternateText="Previous" /></BaseClasses:PagingControl>
Page <BaseClasses:PagingControl ID="CurrentPage" runat="server" Kind="CurrentPage"><BaseClasses:Label ID="CurrentPageLabel" runat="server" /></BaseClasses:PagingControl>
of <BaseClasses:PagingControl ID="TotalPages" runat="server" Kind="TotalPages"><BaseClasses:Label ID="TotalPagesLabel" runat="server" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="NextPage" runat="server" Kind="NextPage"><BaseClasses:ImageButton ID="NextButton" runat="server" CommandName="NextPage" ImageUrl="~/Images/next.svg" AlternateText="Next" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="LastPage" runat="server" Kind="LastPage"><BaseClasses:ImageButton ID="LastButton" runat="server" CommandName="LastPage" ImageUrl="~/Images/last.svg" AlternateText="Last" /></BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="PageSize" runat="server" Kind="PageSize">
Page size <BaseClasses:TextBox ID="PageSizeTextBox" runat="server" Columns="3" />
<BaseClasses:RequiredFieldValidator ID="PageSizeTextBoxRequiredFieldValidator" runat="server" ControlToValidate="PageSizeTextBox" Text="*" ErrorMessage="Page size is required." />
<BaseClasses:NumberValidator ID="PageSizeTextBoxNumberValidator" runat="server" ControlToValidate="PageSizeTextBox" Text="*" ErrorMessage="Page size must be a whole number greater than zero." />
<ZaldaLin:ThemeButton ID="PageSizeButton" runat="server" Button-Text="Go" Button-CommandName="PageSize" />
</BaseClasses:PagingControl>
<BaseClasses:PagingControl ID="TotalItems" runat="server" Kind="TotalItems"><BaseClasses:Label ID="TotalItemsLabel" runat="server" /> items</BaseClasses:PagingControl>
</span>
