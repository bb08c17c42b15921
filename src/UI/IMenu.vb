' Defines read-only contracts for a five-slot menu, where each slot pairs a plain item with a
' highlighted item.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Namespace UI
	
	''' <summary>
	''' Both item interfaces expose the same link button member, so either kind is reached the same
	''' way.
	''' </summary>
	Public Interface IMenu_Item
        
		Readonly Property [Button]() As BaseClasses.Web.UI.WebControls.LinkButton
	End Interface
	
	Public Interface IMenu_Item_Highlighted
        
		Readonly Property [Button]() As BaseClasses.Web.UI.WebControls.LinkButton
	End Interface
	
	
''' <summary>
''' Slots one to five each have a plain item and a highlighted item, giving ten members.
''' </summary>
Public Interface IMenu

		Readonly Property Menu1MenuItem() As IMenu_Item
		Readonly Property Menu1MenuItemHilited() As IMenu_Item_Highlighted		
		Readonly Property Menu2MenuItem() As IMenu_Item
		Readonly Property Menu2MenuItemHilited() As IMenu_Item_Highlighted		
		Readonly Property Menu3MenuItem() As IMenu_Item
		Readonly Property Menu3MenuItemHilited() As IMenu_Item_Highlighted		
		Readonly Property Menu4MenuItem() As IMenu_Item
		Readonly Property Menu4MenuItemHilited() As IMenu_Item_Highlighted		
		Readonly Property Menu5MenuItem() As IMenu_Item
		Readonly Property Menu5MenuItemHilited() As IMenu_Item_Highlighted

End Interface
End Namespace
