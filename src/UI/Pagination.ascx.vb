Imports BaseClasses.Web.UI.WebControls

Namespace UI
	''' <summary>
	''' The paging bar of a table control: first, previous, next and last page, the current page of
	''' the total, the page size and the total of rows.
	''' </summary>
	Public Class Pagination
		Inherits BaseApplicationUserControl
		Implements IPagination

		''' <summary>
		''' Every property here runs a recursive search from this control for its ID on each get; no
		''' result is cached. A property read in a loop repeats the search each time. The ID string
		''' must match the markup exactly. CType throws InvalidCastException if the control found
		''' under that ID is of another type.
		''' </summary>
		Public ReadOnly Property FirstPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.FirstPage
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstPage"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		''' <summary>
		''' The first-page action uses two separately named controls, FirstPage and FirstButton.
		''' Renaming one in the markup breaks only the property whose string is not updated.
		''' </summary>
		Public ReadOnly Property FirstButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.FirstButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FirstButton"), BaseClasses.Web.UI.WebControls.ImageButton)
			End Get
		End Property

		''' <summary>
		''' The same pairing applies here: PreviousPage and PreviousButton are looked up by their
		''' own IDs.
		''' </summary>
		Public ReadOnly Property PreviousPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PreviousPage
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreviousPage"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property PreviousButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.PreviousButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PreviousButton"), BaseClasses.Web.UI.WebControls.ImageButton)
			End Get
		End Property

		''' <summary>
		''' The current page has two controls, a PagingControl and a Label, each found under its own
		''' ID.
		''' </summary>
		Public ReadOnly Property CurrentPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.CurrentPage
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPage"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property CurrentPageLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.CurrentPageLabel
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrentPageLabel"), BaseClasses.Web.UI.WebControls.Label)
			End Get
		End Property

		''' <summary>
		''' TotalPages and TotalPagesLabel follow the same pattern as the current-page pair above.
		''' </summary>
		Public ReadOnly Property TotalPages() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalPages
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalPages"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property TotalPagesLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalPagesLabel
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalPagesLabel"), BaseClasses.Web.UI.WebControls.Label)
			End Get
		End Property

		''' <summary>
		''' NextPage and NextButton pair the same way as the first and previous actions.
		''' </summary>
		Public ReadOnly Property NextPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.NextPage
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextPage"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property NextButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.NextButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NextButton"), BaseClasses.Web.UI.WebControls.ImageButton)
			End Get
		End Property

		''' <summary>
		''' LastPage and LastButton complete the four navigation pairs.
		''' </summary>
		Public ReadOnly Property LastPage() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.LastPage
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastPage"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property LastButton() As BaseClasses.Web.UI.WebControls.ImageButton Implements IPagination.LastButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LastButton"), BaseClasses.Web.UI.WebControls.ImageButton)
			End Get
		End Property

		''' <summary>
		''' The page size is set through a PagingControl, a text box and two validators, each found
		''' by its own ID.
		''' </summary>
		Public ReadOnly Property PageSize() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.PageSize
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PageSize"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property PageSizeTextBox() As BaseClasses.Web.UI.WebControls.TextBox Implements IPagination.PageSizeTextBox
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PageSizeTextBox"), BaseClasses.Web.UI.WebControls.TextBox)
			End Get
		End Property

		''' <summary>
		''' This validator and the number validator below both belong to PageSizeTextBox. They are
		''' returned as found, and no check here ties them to that box.
		''' </summary>
		Public ReadOnly Property PageSizeTextBoxRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator Implements IPagination.PageSizeTextBoxRequiredFieldValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PageSizeTextBoxRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
			End Get
		End Property

		Public ReadOnly Property PageSizeTextBoxNumberValidator() As BaseClasses.Web.UI.WebControls.NumberValidator Implements IPagination.PageSizeTextBoxNumberValidator
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PageSizeTextBoxNumberValidator"), BaseClasses.Web.UI.WebControls.NumberValidator)
			End Get
		End Property

		''' <summary>
		''' Unlike the other properties, this one casts to an interface. The control under this ID
		''' may be of any class that implements IThemeButton.
		''' </summary>
		Public ReadOnly Property PageSizeButton() As IThemeButton Implements IPagination.PageSizeButton
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PageSizeButton"), IThemeButton)
			End Get
		End Property

		''' <summary>
		''' The row total uses a PagingControl and a Label, each found under its own ID, like the
		''' page-count pair.
		''' </summary>
		Public ReadOnly Property TotalItems() As BaseClasses.Web.UI.WebControls.PagingControl Implements IPagination.TotalItems
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
			End Get
		End Property

		Public ReadOnly Property TotalItemsLabel() As BaseClasses.Web.UI.WebControls.Label Implements IPagination.TotalItemsLabel
			Get
				Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TotalItemsLabel"), BaseClasses.Web.UI.WebControls.Label)
			End Get
		End Property

	End Class
End Namespace
