' Gives typed, by-ID access to the child controls of a table control that lists property records,
' and adds helpers for reaching the selected row and all row controls. Each accessor looks up its
' child by string ID through BaseClasses.Utils.MiscUtils.FindControlRecursively every time it is
' read, and casts the result to the expected control type. No results are cached. The selection
' helpers are layered: GetSelectedRecord relies on GetSelectedRecordControl, which relies on the
' inherited GetSelectedRecordComponent. GetRecordControls gathers every child record component and
' casts each one to the row control type. The Page property re-exposes the hosting page as a
' BasePage.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports ZaldaLin.Business
Imports ZaldaLin.UI

Imports BaseClasses.Web.UI.WebControls

Imports System
Imports System.Web
Imports System.Web.UI

#End Region

  
Namespace UI.Controls.ShowPropertyGarageTypePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' PersistChildren(True) keeps nested markup as child controls, which the ID lookups below depend
''' on. In the ToolboxData template, {0} is replaced by the registered tag prefix when the control
''' is dropped onto a page. The Designer attribute lets the control's contents be edited at design
''' time.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class PropertyTableControl
        Inherits ZaldaLin.UI.BaseApplicationTableControl

#End Region

#Region "Event Handlers"
	
	''' <summary>
	''' The constructor only runs the hook-up routine. Anything wired in AddSpecialEventHookUps is
	''' therefore attached when the object is created, before any page lifecycle event reaches the
	''' control.
	''' </summary>
	Public Sub New()

        ' Because this call comes from the constructor, code placed in AddSpecialEventHookUps must
        ' not rely on Page, child controls or view state. None of these are available yet when the
        ' object is being constructed.
        AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' This is the place to attach extra event handlers. It is public, so it can also be called
    ''' again later, and calling it twice would attach any handlers it adds twice.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub
	
#End Region

  
#Region "Section 2: Do not modify this section."

    ''' <summary>
    ''' This accessor and all the ones after it follow one pattern. The child is found by a literal
    ''' ID, so the string must match the ID in the markup exactly. If the ID is renamed in the
    ''' markup but not here, the lookup finds nothing, the property returns Nothing, and the caller
    ''' fails later with a null reference.
    ''' </summary>
    Public ReadOnly Property PropertyTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' CType on Nothing yields Nothing under Option Strict. If a control with this ID
            ' exists but is of another type, CType throws InvalidCastException. Because each read
            ' repeats the lookup, callers that use the control several times in a loop should
            ' store it in a local first.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' The title is a Literal, so it renders only the text it is given, with no element of its own.
    ''' Styling must come from the surrounding markup.
    ''' </summary>
    Public ReadOnly Property PropertyTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The total-items display is typed as a PagingControl, not a Literal, so the value it shows
    ''' comes from the paging control itself rather than from text set here.
    ''' </summary>
    Public ReadOnly Property PropertyTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    ''' <summary>
    ''' The search box and the search button are found separately. The search text is read from this
    ''' control, while the button only triggers the search, so renaming either ID breaks searching
    ''' independently of the other.
    ''' </summary>
    Public ReadOnly Property PropertySearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    ''' <summary>
    ''' The search button, like the other buttons here, is cast to the IThemeButton interface rather
    ''' than to a concrete class. Any control with this ID that implements the interface is
    ''' accepted, and one that does not throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property PropertySearchButton() As ZaldaLin.UI.IThemeButton
        Get
            ' Casting to an interface keeps callers independent of how the themed button is drawn;
            ' only the members of IThemeButton are reachable through this property.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), ZaldaLin.UI.IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' DescriptionLabel is the Literal caption beside the description filter. It is a different
    ''' control from DescriptionLabel1 further down, which is a FieldSortControl, and the two IDs
    ''' must not be swapped.
    ''' </summary>
    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The filter control and its drop-down list below are looked up under two separate IDs. Both
    ''' must be present in the markup for code that uses the pair to work.
    ''' </summary>
    Public ReadOnly Property DescriptionFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    ''' <summary>
    ''' The drop-down list is exposed on its own so its items and selected value can be read or
    ''' filled directly, without going through the filter control.
    ''' </summary>
    Public ReadOnly Property DescriptionFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    ''' <summary>
    ''' These three accessors repeat the caption, filter and drop-down pattern for the property type
    ''' ID, with the same rule that all three IDs must exist together.
    ''' </summary>
    Public ReadOnly Property PropertyTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' This is the filter control for the property type ID; its matching list is
    ''' PropertyTypeIdFilterDropDownList.
    ''' </summary>
    Public ReadOnly Property PropertyTypeIdFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    ''' <summary>
    ''' Code that needs the selected type value reads it from this list, which is found by its own
    ''' ID, separate from the filter control above.
    ''' </summary>
    Public ReadOnly Property PropertyTypeIdFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    ''' <summary>
    ''' The new, edit, delete and export buttons are four separate IThemeButton lookups. Each
    ''' resolves to Nothing independently if its ID is missing from the markup.
    ''' </summary>
    Public ReadOnly Property PropertyNewButton() As ZaldaLin.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyNewButton"), ZaldaLin.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property PropertyEditButton() As ZaldaLin.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyEditButton"), ZaldaLin.UI.IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' The delete button is reached only through this lookup; the row it acts on comes from the
    ''' selection helpers near the end of the class.
    ''' </summary>
    Public ReadOnly Property PropertyDeleteButton() As ZaldaLin.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDeleteButton"), ZaldaLin.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property PropertyExportButton() As ZaldaLin.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyExportButton"), ZaldaLin.UI.IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' Pagination is cast to the IPagination interface, so whatever control carries this ID must
    ''' implement that interface or the cast throws.
    ''' </summary>
    Public ReadOnly Property PropertyPagination() As ZaldaLin.UI.IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPagination"), ZaldaLin.UI.IPagination)
        End Get
    End Property

    ''' <summary>
    ''' The trailing 1 separates this sortable FieldSortControl from the Literal DescriptionLabel
    ''' above. Both exist at once and are told apart only by their ID strings.
    ''' </summary>
    Public ReadOnly Property DescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Unlike its neighbours, LongDescriptionLabel is a Literal, so this column header is reached
    ''' as plain text rather than as a sort control.
    ''' </summary>
    Public ReadOnly Property LongDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' DateLabel and the header accessors after it are all FieldSortControl lookups that differ
    ''' only in ID. A header whose markup control is a Literal instead would throw
    ''' InvalidCastException here.
    ''' </summary>
    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' As with DescriptionLabel1, the trailing 1 separates this sort header from the Literal
    ''' PropertyTypeIdLabel used as the filter caption.
    ''' </summary>
    Public ReadOnly Property PropertyTypeIdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AddressLine1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AddressLine2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' The seller header accessors run from here through SellerWebPageLabel. Each is an independent
    ''' lookup, so removing one seller column from the markup only affects its own accessor.
    ''' </summary>
    Public ReadOnly Property SellerIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerAddress1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerAddress2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerCityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerStateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerCountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerTelephoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerTelephone2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerFaxLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerEmailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SellerWebPageLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' The agent header accessors mirror the seller block one-for-one and follow the same lookup
    ''' and cast rules.
    ''' </summary>
    Public ReadOnly Property AgentIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentAddress1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentAddress2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentCityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentStateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentCountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentTelephoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentTelephone2Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentFaxLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentEmailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AgentWebPageLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Currency and the price-related headers that follow are sort controls like the rest. Whatever
    ''' the column holds, the accessor type is FieldSortControl.
    ''' </summary>
    Public ReadOnly Property CurrencyLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ListPriceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property RepairCostsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SalesPriceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Feature and amenity headers start here and continue to ActiveLabel, all with the same by-ID
    ''' FieldSortControl lookup.
    ''' </summary>
    Public ReadOnly Property StyleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StyleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SiteViewLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SquareFeetLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property RoomsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property BathroomsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property BedroomsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property YearBuiltLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' As with every accessor in this class, reading a header property runs the search again, so
    ''' iterating over many headers costs one search per read.
    ''' </summary>
    Public ReadOnly Property HeatLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property PoolLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AirConditioningLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CompactorTrashLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property DishwasherLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property DisposalLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property DryerLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property FireplaceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property FreezerLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property IntercomLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property MicrowaveLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property OvenRangeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property RefrigeratorLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property StorageRoomLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property TVCableDishLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property WasherLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property WasherSoftenerLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' ActiveLabel is the last sort header accessor. The remaining members work on record rows
    ''' rather than on fixed child controls.
    ''' </summary>
    Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' If no control with this ID exists, this returns Nothing rather than throwing, so
            ' callers must check before using it.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


 
    ''' <summary>
    ''' The selected row's record is obtained in two steps: first the selected row control is found,
    ''' then its GetRecord method is asked for the record. The readWrite flag is passed through
    ''' unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord
        ' The inherited selection lookup is reached through GetSelectedRecordControl, which also
        ' casts the result to the row control type.
        Dim ctl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
        ' When no row is selected, Nothing is returned instead of throwing. Edit and delete
        ' handlers must therefore test the result before using it.
        If ctl Is Nothing Then
            Return Nothing
        End If
        ' What readWrite changes is decided by the row control's GetRecord; this method adds
        ' nothing beyond the null check.
        Return ctl.GetRecord(readWrite)
    End Function
	
    ''' <summary>
    ''' This narrows the base class's generic selected record component to the concrete row control
    ''' type used by this table.
    ''' </summary>
    Public Function GetSelectedRecordControl() As PropertyTableControlRecordControl
        ' The selection itself is decided by the inherited GetSelectedRecordComponent; this method
        ' only converts its result.
        Dim ctl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If ctl Is Nothing Then
            Return Nothing
        End If
        ' This cast throws InvalidCastException if the selected component is not a
        ' PropertyTableControlRecordControl. The rows inside this table are therefore expected to
        ' be of that type.
        Return CType(ctl, PropertyTableControlRecordControl)
    End Function

    ''' <summary>
    ''' This returns every row control as a typed array, in the order the helper reports the child
    ''' record components.
    ''' </summary>
    Public Function GetRecordControls() As PropertyTableControlRecordControl()
        ' The children come from a helper that works on the control tree under this table, not
        ' from the data source. Only rows that currently exist as controls are included.
        Dim ctls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB array bounds are upper indexes, hence Length - 1. For 3 components, recordList(2)
        ' gives indexes 0 to 2. For 0 components, recordList(-1) gives an empty array, so an empty
        ' table returns an empty array rather than Nothing.
        Dim recordList(ctls.Length - 1) As PropertyTableControlRecordControl
        Dim i As Integer
        ' With an empty array the range 0 To -1 is empty and the loop body never runs.
        For i = 0 To ctls.Length - 1
            ' Each element is cast on its own. A single child record component of another type
            ' makes the whole call throw InvalidCastException, and no partial array is returned.
            recordList(i) = CType(ctls(i), PropertyTableControlRecordControl)
        Next i
        ' The array is newly built on each call, so changing its elements does not change the
        ' control tree.
        Return recordList
    End Function

    ''' <summary>
    ''' Shadows hides the base Page property rather than overriding it. Code that holds this control
    ''' through a base-class reference still gets the base version, not this typed one.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Before the control is added to a page, MyBase.Page is Nothing and so is the result.
            ' On a page that is not a BasePage, the cast throws InvalidCastException.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

  
End Class

End Namespace
