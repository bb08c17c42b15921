Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.SessionState
Imports BaseClasses
Imports BaseClasses.Web
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Imports ZaldaLin.Business
Imports ZaldaLin.Data

#Region "Section 1: Do NOT change this section."

Namespace UI

  ''' <summary>
  ''' Declares the page's control fields and a construction-time hook, and holds no data-access
  ''' logic of its own. Implementing IRequiresSessionState tells ASP.NET to give the page read and
  ''' write access to session state, so code here or in the base class can use Session. Removing the
  ''' interface would leave Session unavailable during the request.
  ''' </summary>
  Public Class ShowPropertyGarageTypePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' The fields are Protected rather than Private so that the page class ASP.NET generates from
    ''' the markup, which derives from this class, can assign each field to the control whose ID
    ''' matches its name. Renaming a field without also renaming the control ID leaves the field
    ''' Nothing at run time.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' Header, Menu, Pagination and Footer are user controls resolved by name inside the UI
    ''' namespace, not BaseClasses types, so renaming those classes means changing these
    ''' declarations as well.
    ''' </summary>
    Protected PageHeader As Header
    Protected Menu As Menu
    ''' <summary>
    ''' Icon, title, caption and value for the single-record panel; the value is a
    ''' FieldValueLiteral, while the caption beside it is a plain Literal.
    ''' </summary>
    Protected PropertyGarageTypeDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected PropertyGarageTypeDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' The brackets are required because Type is a reserved word in Visual Basic; other code must
    ''' also write [Type], or write Me.Type, where a keyword is allowed after the dot.
    ''' </summary>
    Protected [Type] As BaseClasses.Web.UI.WebControls.FieldValueLiteral
    ''' <summary>
    ''' Typed by a class in a namespace named after this page, so each page gets its own record and
    ''' table control classes; renaming the page does not rename these types.
    ''' </summary>
    Protected PropertyGarageTypeRecordControl As ZaldaLin.UI.Controls.ShowPropertyGarageTypePage.PropertyGarageTypeRecordControl
    Protected PropertyTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected PropertyTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' These fields make up the header area of the related property table: a total-items paging
    ''' control with its label, a search box built from a SearchTextControl, its TextBox and a
    ''' search button, and two dropdown filters.
    ''' </summary>
    Protected PropertyTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected PropertyTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected PropertySearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected PropertySearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Search and action buttons are ThemeButton user controls, and handlers reach the underlying
    ''' link through ThemeButton.Button, since ThemeButton declares no click event of its own.
    ''' </summary>
    Protected PropertySearchButton As ThemeButton
    ''' <summary>
    ''' These are the filter-area captions. DescriptionLabel and PropertyTypeIdLabel are Literals
    ''' here, while the column headers further down reuse the same base names with a 1 suffix. The
    ''' suffix keeps the two sets of IDs and field names distinct.
    ''' </summary>
    Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Each FieldValueFilterControl is declared together with the DropDownList that follows it, one
    ''' pair per filterable field.
    ''' </summary>
    Protected DescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected DescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected PropertyTypeIdLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected PropertyTypeIdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected PropertyTypeIdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' New, Edit, Delete and Export actions for the table are also ThemeButtons, so their links are
    ''' likewise reached through the Button property.
    ''' </summary>
    Protected PropertyNewButton As ThemeButton
    Protected PropertyEditButton As ThemeButton
    Protected PropertyDeleteButton As ThemeButton
    Protected PropertyExportButton As ThemeButton
    Protected PropertyPagination As Pagination
    ''' <summary>
    ''' From here down, each column header is a FieldSortControl followed by a LinkButton whose name
    ''' is the header's name plus Button. Keep both the pairing and the naming pattern when adding a
    ''' column, so that the header and its button stay matched to their markup IDs.
    ''' </summary>
    Protected DescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' LongDescriptionLabel is the one plain Literal among the headers, so that column has no sort
    ''' control or button field.
    ''' </summary>
    Protected LongDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PropertyTypeIdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PropertyTypeIdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The address, seller and agent columns repeat the same header pattern; seller and agent each
    ''' have the same thirteen sub-fields, from ID through WebPage.
    ''' </summary>
    Protected AddressLine1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AddressLine1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AddressLine2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AddressLine2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The currency, price and cost columns come next, followed by the physical-description and
    ''' amenity columns, all using the same sort-control and button pair.
    ''' </summary>
    Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ListPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ListPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RepairCostsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RepairCostsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SalesPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SalesPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StyleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StyleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SiteViewLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SiteViewLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SquareFeetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SquareFeetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RoomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RoomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BathroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BathroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BedroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BedroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected YearBuiltLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected YearBuiltLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected HeatLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected HeatLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PoolLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PoolLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AirConditioningLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AirConditioningLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CompactorTrashLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CompactorTrashLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DishwasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DishwasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DisposalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DisposalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DryerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DryerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected FireplaceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected FireplaceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected FreezerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected FreezerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected IntercomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected IntercomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected MicrowaveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected MicrowaveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected OvenRangeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected OvenRangeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RefrigeratorLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RefrigeratorLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StorageRoomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StorageRoomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected TVCableDishLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TVCableDishLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WasherSoftenerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WasherSoftenerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' ActiveLabel is the last header pair before the repeater.
    ''' </summary>
    Protected ActiveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ActiveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' This is the record repeater for the table's rows. The 0 suffix is part of the name, so code
    ''' and markup must both use PropertyTableControlRecordRepeater0 exactly.
    ''' </summary>
    Protected PropertyTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' Container for the whole property table, typed, like the record control above, by a class in
    ''' the page-specific Controls namespace.
    ''' </summary>
    Protected PropertyTableControl As ZaldaLin.UI.Controls.ShowPropertyGarageTypePage.PropertyTableControl
    ''' <summary>
    ''' The OK button is also a ThemeButton.
    ''' </summary>
    Protected OKButton As ThemeButton
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Form1 and Body1 give the code-behind access to the page's form and body elements.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' The constructor only calls AddSpecialEventHookUps, and ASP.NET creates a new page instance
    ''' for each request, so any wiring placed there runs once per request.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' This runs during construction, before the control tree is built, so the control fields above
    ''' are still Nothing here and only the page's own events can be hooked. Touching a control
    ''' field here would throw a NullReferenceException.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Event Handlers"

#Region "Search Parameters Handling"

#End Region

#End Region


  End Class

End Namespace
