' Declares the server controls of a page for adding a property type, and gives typed access to the
' request's profile and application object. The page has an entry form with two validated text
' boxes, a searchable, filterable, paged property grid with sortable column headers, and save and
' cancel buttons. ASP.NET assigns each Protected field to the markup control whose ID matches the
' field name when it builds the control tree. Because every field is declared WithEvents,
' assigning it re-attaches any handler that uses a Handles clause on it, so those handlers stay
' wired to the live control.
Namespace UI
Partial Public Class AddPropertyTypePage
  Inherits ZaldaLin.UI.BaseApplicationPage

  ''' <summary>
  ''' Renaming any field here without changing the matching control ID breaks the binding: the field
  ''' then stays Nothing, and any code that reads it fails with a NullReferenceException.
  ''' </summary>
  Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
  Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
  Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
  Protected WithEvents SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
  ''' <summary>
  ''' The header and menu come from the application's own control classes rather than the
  ''' BaseClasses library, so their events and members are whatever those classes expose.
  ''' </summary>
  Protected WithEvents PageHeader As ZaldaLin.UI.Header
  Protected WithEvents Menu As ZaldaLin.UI.Menu
  Protected WithEvents PropertyTypeDialogIcon As BaseClasses.Web.UI.WebControls.Image
  Protected WithEvents PropertyTypeDialogTitle As BaseClasses.Web.UI.WebControls.Literal
  ''' <summary>
  ''' Each edited field follows the same pattern: a literal caption, a FieldValueTextBox for input,
  ''' then five validators that check that input. ASP.NET reports the page valid only when every
  ''' enabled validator in the group being checked passes, so any one of the five can block a save.
  ''' </summary>
  Protected WithEvents IdLabel As BaseClasses.Web.UI.WebControls.Literal
  Protected WithEvents Id1 As BaseClasses.Web.UI.WebControls.FieldValueTextBox
  Protected WithEvents Id1RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
  Protected WithEvents Id1TextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
  Protected WithEvents Id1FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
  Protected WithEvents Id1RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
  ''' <summary>
  ''' The RecordControlCustomValidator and CustomValidator on each field are separate instances.
  ''' Removing one leaves the other four checks in force.
  ''' </summary>
  Protected WithEvents Id1CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
  Protected WithEvents TypeLabel As BaseClasses.Web.UI.WebControls.Literal
  ''' <summary>
  ''' A second input uses the same caption, text box and five-validator layout as the one above. Any
  ''' handler that must react to it should name this field, not the caption literal before it.
  ''' </summary>
  Protected WithEvents Type As BaseClasses.Web.UI.WebControls.FieldValueTextBox
  Protected WithEvents TypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
  Protected WithEvents TypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
  Protected WithEvents TypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
  Protected WithEvents TypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
  Protected WithEvents TypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
  ''' <summary>
  ''' The record control is declared separately from the text boxes above, but ASP.NET still binds
  ''' all of them to the page by ID, so page code can reach the inputs directly or through this
  ''' control.
  ''' </summary>
  Protected WithEvents PropertyTypeRecordControl As ZaldaLin.UI.Controls.AddPropertyTypePage.PropertyTypeRecordControl
  Protected WithEvents PropertyTableIcon As BaseClasses.Web.UI.WebControls.Image
  Protected WithEvents PropertyTableTitle As BaseClasses.Web.UI.WebControls.Literal
  ''' <summary>
  ''' The total-items paging control and its label sit above the property grid. PropertyPagination,
  ''' further down, is a separate control.
  ''' </summary>
  Protected WithEvents PropertyTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
  Protected WithEvents PropertyTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
  ''' <summary>
  ''' Search text entered in the text box takes effect only when something posts back, for example
  ''' the search button that follows.
  ''' </summary>
  Protected WithEvents PropertySearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
  Protected WithEvents PropertySearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
  Protected WithEvents PropertySearchButton As ZaldaLin.UI.ThemeButton
  Protected WithEvents DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
  ''' <summary>
  ''' Each filter pairs a FieldValueFilterControl with the drop-down list that holds its choices.
  ''' The list and its filter are separate fields, so code that changes the selected value must use
  ''' the DropDownList field.
  ''' </summary>
  Protected WithEvents DescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
  Protected WithEvents DescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
  Protected WithEvents GarageTypeIdLabel As BaseClasses.Web.UI.WebControls.Literal
  Protected WithEvents GarageTypeIdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
  Protected WithEvents GarageTypeIdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
  ''' <summary>
  ''' The add, delete and export buttons use the application's ThemeButton class, as do the search,
  ''' save and cancel buttons. Their click handling depends on that class's events.
  ''' </summary>
  Protected WithEvents PropertyAddButton As ZaldaLin.UI.ThemeButton
  Protected WithEvents PropertyDeleteButton As ZaldaLin.UI.ThemeButton
  Protected WithEvents PropertyExportButton As ZaldaLin.UI.ThemeButton
  Protected WithEvents PropertyPagination As ZaldaLin.UI.Pagination
  ''' <summary>
  ''' Each sortable grid column is declared as a pair: a FieldSortControl for the header and a
  ''' LinkButton that posts back the sort request. Adding a sortable column needs both fields, each
  ''' with an ID that matches its markup control.
  ''' </summary>
  Protected WithEvents DescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents DescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
  ''' <summary>
  ''' This column header is a plain Literal with no LinkButton, so it cannot trigger sorting. It is
  ''' the one header in the grid that breaks the pairing.
  ''' </summary>
  Protected WithEvents LongDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
  Protected WithEvents DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents GarageTypeIdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents GarageTypeIdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AddressLine1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AddressLine1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AddressLine2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AddressLine2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SellerWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SellerWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  ''' <summary>
  ''' The agent columns repeat the seller columns one for one, from ID and title through web page.
  ''' Keep the two blocks in step when adding a contact column.
  ''' </summary>
  Protected WithEvents AgentIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AgentWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AgentWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents CurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents ListPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents ListPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents RepairCostsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents RepairCostsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SalesPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SalesPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents StyleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents StyleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SiteViewLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SiteViewLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents SquareFeetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents SquareFeetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents RoomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents RoomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents BathroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents BathroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents BedroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents BedroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents YearBuiltLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents YearBuiltLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents HeatLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents HeatLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  ''' <summary>
  ''' The amenity columns from here to the washer softener column follow the same header-and-button
  ''' pairing. Their order matches the order of the sort fields in the markup, not any alphabetical
  ''' rule.
  ''' </summary>
  Protected WithEvents PoolLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents PoolLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents AirConditioningLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents AirConditioningLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents CompactorTrashLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents CompactorTrashLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents DishwasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents DishwasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents DisposalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents DisposalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents DryerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents DryerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents FireplaceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents FireplaceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents FreezerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents FreezerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents IntercomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents IntercomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents MicrowaveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents MicrowaveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents OvenRangeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents OvenRangeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents RefrigeratorLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents RefrigeratorLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents StorageRoomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents StorageRoomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents TVCableDishLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents TVCableDishLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents WasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents WasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents WasherSoftenerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents WasherSoftenerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  Protected WithEvents ActiveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
  Protected WithEvents ActiveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
  ''' <summary>
  ''' The repeater produces one set of row controls per record for the property grid. The table
  ''' control that follows is the typed wrapper the page uses to work with the grid.
  ''' </summary>
  Protected WithEvents PropertyTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
  Protected WithEvents PropertyTableControl As ZaldaLin.UI.Controls.AddPropertyTypePage.PropertyTableControl
  ''' <summary>
  ''' Save and cancel apply to the whole page. Validation runs on postback, so the five-validator
  ''' groups above decide whether a save can go ahead.
  ''' </summary>
  Protected WithEvents SaveButton As ZaldaLin.UI.ThemeButton
  Protected WithEvents CancelButton As ZaldaLin.UI.ThemeButton
  Protected WithEvents PageFooter As ZaldaLin.UI.Footer
  ''' <summary>
  ''' The summary gathers the error messages of every failing validator on the page into one
  ''' display.
  ''' </summary>
  Protected WithEvents ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
  ''' <summary>
  ''' ASP.NET requires postback controls such as the buttons and link buttons above to be inside a
  ''' server-side form. Removing the form or moving a control out of it makes that control fail at
  ''' render time.
  ''' </summary>
  Protected WithEvents Form1 As System.Web.UI.HtmlControls.HtmlForm
  Protected WithEvents Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


#Region "Section 1: Do not modify this section."
    ''' <summary>
    ''' The constructor runs before any page lifecycle event. Handlers wired in
    ''' AddSpecialEventHookUps are therefore attached once per page instance, and attached again for
    ''' every request, because ASP.NET creates a new page object each time.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Overloads hides any base-class member with the same signature, so the call in the
    ''' constructor binds to this version. Its body is empty, so construction attaches no extra
    ''' handlers.
    ''' </summary>
    Public Overloads Sub AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' CType throws an InvalidCastException if the context profile is not a DefaultProfile. If the
    ''' profile is Nothing, CType returns Nothing, and callers must check for that before use.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    ''' <summary>
    ''' The cast succeeds only when the running HttpApplication is the type compiled from
    ''' Global.asax. If it is another type, reading this property throws an InvalidCastException.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
#End Region


End Class
End Namespace
