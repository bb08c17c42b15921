' Declares the controls of a page that lists property records in a table, with a search box,
' drop-down value filters, sortable column headers, paging controls and a footer. The class adds
' no behaviour beyond construction. Each field is a Protected control reference that ASP.NET fills
' by control ID when it builds the page's control tree. The constructor's only step is the hook-up
' call, which runs before any of those fields is set.
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.UI
Namespace UI

	''' <summary>
	''' IRequiresSessionState is a marker interface with no members; implementing it gives the page
	''' read and write access to session state on each request, and removing it would make the page
	''' run without session state.
	''' </summary>
	Public Class ShowPropertyTablePage
		Inherits BaseApplicationPage
		Implements System.Web.SessionState.IRequiresSessionState

		''' <summary>
		''' None of these fields is set until ASP.NET builds the control tree, so they are Nothing
		''' in the constructor and should be used only from later page events.
		''' </summary>
		Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
		Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
		Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
		Protected PropertyTableIcon As BaseClasses.Web.UI.WebControls.Image
		Protected PropertyTableTitle As BaseClasses.Web.UI.WebControls.Literal
		''' <summary>
		''' The PagingControl and its Label are separate from the PropertyPagination control
		''' declared further down.
		''' </summary>
		Protected PropertyTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
		Protected PropertyTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
		Protected PropertySearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
		Protected PropertySearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
		Protected PropertySearchButton As ThemeButton
		''' <summary>
		''' Each filter uses three fields in the same order: a Literal caption, a
		''' FieldValueFilterControl and its DropDownList. The Active1, City1 and State1 triples end
		''' in 1, which keeps them distinct from the ActiveLabel, CityLabel and StateLabel sort
		''' headers below.
		''' </summary>
		Protected PropertyTypeIdLabel As BaseClasses.Web.UI.WebControls.Literal
		Protected PropertyTypeIdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected PropertyTypeIdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected Active1Label As BaseClasses.Web.UI.WebControls.Literal
		Protected Active1Filter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected Active1FilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected City1Label As BaseClasses.Web.UI.WebControls.Literal
		Protected City1Filter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected City1FilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected State1Label As BaseClasses.Web.UI.WebControls.Literal
		Protected State1Filter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected State1FilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected PropertyPagination As Pagination
		''' <summary>
		''' Each sortable column header is a FieldSortControl plus a LinkButton whose name adds
		''' Button to the header's name, for example IdLabel and IdLabelButton.
		''' </summary>
		Protected IdLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected IdLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected DescriptionLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		''' <summary>
		''' This column's sort header is PropertyTypeIdLabel1, which is distinct from the Literal
		''' PropertyTypeIdLabel grouped with the PropertyTypeIdFilter fields, so a rename must keep
		''' the two apart.
		''' </summary>
		Protected PropertyTypeIdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected PropertyTypeIdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
		Protected SquareFeetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected SquareFeetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected YearBuiltLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected YearBuiltLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected ListPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected ListPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected AddressLine1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected AddressLine1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		''' <summary>
		''' SellerTitle, AgentTitle, Rooms, Bathrooms, Bedrooms and Pool each carry a
		''' FieldValueFilterControl and DropDownList beside their sort header. Id through State,
		''' GarageTypeIdLabel1 and ActiveLabel have sort controls only.
		''' </summary>
		Protected SellerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected SellerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected SellerTitleFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected SellerTitleFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected AgentTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected AgentTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected AgentTitleFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected AgentTitleFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected RoomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected RoomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected RoomsFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected RoomsFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected BathroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected BathroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected BathroomsFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected BathroomsFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected BedroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected BedroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected BedroomsFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected BedroomsFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected GarageTypeIdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected GarageTypeIdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
		Protected PoolLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected PoolLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected PoolFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Protected PoolFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
		Protected ActiveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
		Protected ActiveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
		Protected PropertyTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
		Protected PropertyTableControl As ZaldaLin.UI.Controls.ShowPropertyTablePage.PropertyTableControl
		Protected PageFooter As Footer
		Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
		Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
		Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

		''' <summary>
		''' The only step is the call to AddSpecialEventHookUps, so any wiring placed there runs
		''' before ASP.NET assigns the control fields.
		''' </summary>
		Public Sub New()
			Me.AddSpecialEventHookUps()
		End Sub

		' There are no user accessible properties below this line.

#Region "Helper Methods"

		''' <summary>
		''' The body is empty, so constructing the page wires nothing extra. Code added here may
		''' attach to page-level events but must not touch the control fields, which are still
		''' Nothing when the constructor calls it.
		''' </summary>
		Public Sub AddSpecialEventHookUps()
		End Sub

#End Region

	End Class

End Namespace
