' Defines a read-only contract for a pager control, pairing paging parts with the buttons, labels
' and inputs that display them.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls


Namespace UI

Public Interface IPagination

	''' <summary>
	''' First, previous, next and last each pair a paging part with an image button.
	''' </summary>
	Readonly Property FirstPage() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property FirstButton() As BaseClasses.Web.UI.WebControls.ImageButton
	Readonly Property PreviousPage() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property PreviousButton() As BaseClasses.Web.UI.WebControls.ImageButton
	''' <summary>
	''' Current page, total pages and total items each pair a paging part with a label.
	''' </summary>
	Readonly Property CurrentPage() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property CurrentPageLabel() As BaseClasses.Web.UI.WebControls.Label
	Readonly Property TotalPages() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property TotalPagesLabel() As BaseClasses.Web.UI.WebControls.Label
	Readonly Property NextPage() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property NextButton() As BaseClasses.Web.UI.WebControls.ImageButton
	Readonly Property LastPage() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property LastButton() As BaseClasses.Web.UI.WebControls.ImageButton
	''' <summary>
	''' The page size part has a text box checked by a required-field validator and a number
	''' validator.
	''' </summary>
	Readonly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox
	Readonly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
	Readonly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator
	''' <summary>
	''' This button is typed through the theme button interface rather than as a link button
	''' directly.
	''' </summary>
	Readonly Property PageSizeButton() As IThemeButton
	Readonly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
	Readonly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label

End Interface
End Namespace
