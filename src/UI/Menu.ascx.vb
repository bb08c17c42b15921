Imports BaseClasses.Web.UI.WebControls

Namespace UI
	''' <summary>
	''' Five slots, each a plain item and a highlighted item with the same link. A slot whose item
	''' links no page stays hidden; the slot of the page being shown is highlighted.
	''' </summary>
	Public Class Menu
		Inherits BaseApplicationUserControl
		Implements IMenu

		''' <summary>
		''' Each of the five slots has a plain field and a highlighted field; OnPreRender makes at
		''' most one of each pair visible. No shown code assigns these fields.
		''' </summary>
		Protected _Menu1MenuItem As Menu_Item
		Protected _Menu1MenuItemHilited As Menu_Item_Highlighted
		Protected _Menu2MenuItem As Menu_Item
		Protected _Menu2MenuItemHilited As Menu_Item_Highlighted
		Protected _Menu3MenuItem As Menu_Item
		Protected _Menu3MenuItemHilited As Menu_Item_Highlighted
		Protected _Menu4MenuItem As Menu_Item
		Protected _Menu4MenuItemHilited As Menu_Item_Highlighted
		Protected _Menu5MenuItem As Menu_Item
		Protected _Menu5MenuItemHilited As Menu_Item_Highlighted

		''' <summary>
		''' Each property returns its field as the IMenu interface type. Outside code reaches the
		''' items only through IMenu_Item and IMenu_Item_Highlighted.
		''' </summary>
		Public ReadOnly Property Menu1MenuItem() As IMenu_Item Implements IMenu.Menu1MenuItem
			Get
				Return _Menu1MenuItem
			End Get
		End Property

		Public ReadOnly Property Menu1MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu1MenuItemHilited
			Get
				Return _Menu1MenuItemHilited
			End Get
		End Property

		Public ReadOnly Property Menu2MenuItem() As IMenu_Item Implements IMenu.Menu2MenuItem
			Get
				Return _Menu2MenuItem
			End Get
		End Property

		Public ReadOnly Property Menu2MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu2MenuItemHilited
			Get
				Return _Menu2MenuItemHilited
			End Get
		End Property

		Public ReadOnly Property Menu3MenuItem() As IMenu_Item Implements IMenu.Menu3MenuItem
			Get
				Return _Menu3MenuItem
			End Get
		End Property

		Public ReadOnly Property Menu3MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu3MenuItemHilited
			Get
				Return _Menu3MenuItemHilited
			End Get
		End Property

		Public ReadOnly Property Menu4MenuItem() As IMenu_Item Implements IMenu.Menu4MenuItem
			Get
				Return _Menu4MenuItem
			End Get
		End Property

		Public ReadOnly Property Menu4MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu4MenuItemHilited
			Get
				Return _Menu4MenuItemHilited
			End Get
		End Property

		Public ReadOnly Property Menu5MenuItem() As IMenu_Item Implements IMenu.Menu5MenuItem
			Get
				Return _Menu5MenuItem
			End Get
		End Property

		Public ReadOnly Property Menu5MenuItemHilited() As IMenu_Item_Highlighted Implements IMenu.Menu5MenuItemHilited
			Get
				Return _Menu5MenuItemHilited
			End Get
		End Property

		''' <summary>
		''' The base pre-render runs first, so RedirectUrl values set up to that point are counted.
		''' Only the plain item's button link is read for each slot; the highlighted item's own link
		''' is never consulted.
		''' </summary>
		Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
			MyBase.OnPreRender(e)
			' The two arrays are in slot order, and index i of one pairs with index i of the
			' other. A new slot must be added to both arrays, to the fields and to IMenu.
			Dim slots As IMenu_Item() = {Menu1MenuItem, Menu2MenuItem, Menu3MenuItem, Menu4MenuItem, Menu5MenuItem}
			Dim hilited As IMenu_Item_Highlighted() = {Menu1MenuItemHilited, Menu2MenuItemHilited, Menu3MenuItemHilited, Menu4MenuItemHilited, Menu5MenuItemHilited}
			For i As Integer = 0 To slots.Length - 1
				Dim url As String = slots(i).Button.RedirectUrl
				' Current holds only for a non-empty URL whose resolved form equals Request.Path,
				' ignoring case. For example, in an application at /App,
				' ~/UI/ShowPropertyPage.aspx resolves to /App/UI/ShowPropertyPage.aspx and matches
				' a request for /app/ui/showpropertypage.aspx. A URL with a query string never
				' matches, because Request.Path has none.
				Dim current As Boolean = Not String.IsNullOrEmpty(url) AndAlso String.Equals(ResolveUrl(url), Request.Path, System.StringComparison.OrdinalIgnoreCase)
				' The plain item shows only for a linked slot that is not current. An empty link
				' also makes current false, so both items of that slot are hidden.
				CType(slots(i), System.Web.UI.Control).Visible = Not String.IsNullOrEmpty(url) AndAlso Not current
				' The highlighted item replaces the plain one on the current page. Both casts
				' throw if an item does not derive from Control.
				CType(hilited(i), System.Web.UI.Control).Visible = current
			Next
		End Sub

	End Class
End Namespace
