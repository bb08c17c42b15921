' Gives a table control typed access to the header, filter, search, button, pagination and
' column-sort controls declared in its markup, and to the row controls that hold its records.
' Every helper property finds its control on demand by searching the child tree from this control
' by an ID string. Nothing is cached, so each read repeats the search. The record helpers go from
' the base class's selected record component down to a PropertyTableControlRecordControl and then
' to its PropertyRecord, returning Nothing at the first empty step. The constructor runs the
' hook-up method before the control has a page or parsed children, and that method is the only
' setup the class performs.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports ZaldaLin.Business

#End Region

  
Namespace UI.Controls.AddPropertyTypePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' PersistChildren(True) tells the designer to keep nested markup as child controls rather than as
''' properties. ReadWriteControlDesigner lets those children be edited on the design surface. The
''' ToolboxData string is the tag inserted from the toolbox, with {0} replaced by the registered tag
''' prefix.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>")> _
Public Class PropertyTableControl
        Inherits BaseApplicationTableControl
#End Region

#Region "Section 2: You may safely modify the code in this section."

        ''' <summary>
        ''' Runs during construction, so anything added to AddSpecialEventHookUps executes before
        ''' the page parser adds the child controls and before Page is set. At that point the
        ''' lookups below cannot yet find the named controls.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        
        ''' <summary>
        ''' Left empty, so constructing the table attaches no extra handlers. It is public and can
        ''' be called again, and any handler added here would be attached once per call.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        
        End Sub
#Region "Event Handlers"

        
#End Region

#Region "Helper Properties"
        
        ''' <summary>
        ''' Every helper property uses the same pattern: a recursive search from this control for
        ''' the given ID, then CType to the expected type. With Option Strict on, a control found
        ''' under that ID but of another type raises InvalidCastException. A Nothing result passes
        ''' through CType unchanged.
        ''' </summary>
        Public ReadOnly Property PropertyTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The string literal is the only link to the markup ID. Renaming the control in
                ' the .ascx without changing this string breaks the lookup, and the compiler
                ' cannot catch the mismatch.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        
        Public ReadOnly Property PropertyTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        
        ''' <summary>
        ''' Returned as PagingControl, so the markup element with this ID must be that class or
        ''' derive from it, whatever it displays.
        ''' </summary>
        Public ReadOnly Property PropertyTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        
        ''' <summary>
        ''' CType here accepts only a SearchTextControl or a subclass; a plain text box under this
        ''' ID fails the cast.
        ''' </summary>
        Public ReadOnly Property PropertySearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        
        ''' <summary>
        ''' Cast to the IThemeButton interface rather than to a class, so any control that
        ''' implements the interface satisfies the lookup whatever its concrete type. The add,
        ''' delete and export buttons below follow the same rule.
        ''' </summary>
        Public ReadOnly Property PropertySearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), IThemeButton)
            End Get
        End Property

        
        Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        
        ''' <summary>
        ''' The filter control and its drop-down list below are looked up separately by their own
        ''' IDs. Each property therefore returns its own control wherever it sits in the subtree,
        ''' independent of the other.
        ''' </summary>
        Public ReadOnly Property DescriptionFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        
        ''' <summary>
        ''' The drop-down is returned as the BaseClasses DropDownList, not the
        ''' System.Web.UI.WebControls one. A plain ASP.NET DropDownList with this ID fails the cast.
        ''' </summary>
        Public ReadOnly Property DescriptionFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        
        ''' <summary>
        ''' GarageTypeIdLabel is a Literal, while GarageTypeIdLabel1 further down is a
        ''' FieldSortControl. The two IDs name different controls, and swapping the strings between
        ''' the properties produces an InvalidCastException.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        
        ''' <summary>
        ''' Same shape as the Description filter: a FieldValueFilterControl whose drop-down is
        ''' exposed as its own property right after it.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        
        ''' <summary>
        ''' As with the Description drop-down, only the BaseClasses DropDownList type or a subclass
        ''' passes this cast.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        
        ''' <summary>
        ''' Add, delete and export buttons come back as IThemeButton. The shown class attaches no
        ''' click handlers to them, since AddSpecialEventHookUps is empty.
        ''' </summary>
        Public ReadOnly Property PropertyAddButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyAddButton"), IThemeButton)
            End Get
        End Property

        
        Public ReadOnly Property PropertyDeleteButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDeleteButton"), IThemeButton)
            End Get
        End Property

        
        Public ReadOnly Property PropertyExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyExportButton"), IThemeButton)
            End Get
        End Property

        
        ''' <summary>
        ''' Returned through the IPagination interface, so the paging control's concrete class can
        ''' change in markup as long as it still implements IPagination.
        ''' </summary>
        Public ReadOnly Property PropertyPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPagination"), IPagination)
            End Get
        End Property

        
        ''' <summary>
        ''' DescriptionLabel1 is a FieldSortControl, unlike the Literal returned by
        ''' DescriptionLabel. The numeric suffix is the only thing keeping the two IDs distinct.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        
        ''' <summary>
        ''' LongDescriptionLabel is the one column heading in this run returned as a Literal instead
        ''' of a FieldSortControl. Code that treats every heading as sortable has to leave it out.
        ''' </summary>
        Public ReadOnly Property LongDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        
        ''' <summary>
        ''' From here to ActiveLabel every heading is a FieldSortControl, each found by its own
        ''' recursive search. Reading all of them costs one search per property read.
        ''' </summary>
        Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        
        ''' <summary>
        ''' Pairs with GarageTypeIdLabel above; this one is the sortable column heading, the other
        ''' is a Literal.
        ''' </summary>
        Public ReadOnly Property GarageTypeIdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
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
        ''' The seller headings from SellerIDLabel to SellerWebPageLabel are one property per column
        ''' ID. The agent headings starting at AgentIDLabel repeat the same field set with an Agent
        ''' prefix.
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
        ''' First of the agent headings; like the seller block, each ID string must match its markup
        ''' element exactly.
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
        ''' Currency and the price-related headings are sort controls like the others. Nothing in
        ''' this class formats or converts the values shown beneath them.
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

        
        ''' <summary>
        ''' The amenity headings from here on follow the same lookup pattern; adding a column means
        ''' adding a matching ID in markup and, if code needs the control by type, a property here.
        ''' </summary>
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
        ''' ActiveLabel is the last column heading exposed; any column without a property here can
        ''' still be reached through FindControlRecursively directly.
        ''' </summary>
        Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


#End Region

#Region "Helper Methods"

        
        ''' <summary>
        ''' Returns the PropertyRecord behind the selected row, or Nothing when no row is selected.
        ''' readWrite is handed unchanged to the row control's GetRecord, which decides what the
        ''' flag does.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As PropertyRecord

            ' Delegates row selection to GetSelectedRecordControl so the narrowing to the row type
            ' lives in one place.
            Dim recControl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
            ' Stops here when there is no selection, so GetRecord is never called on Nothing.
            If recControl Is Nothing Then
                Return Nothing
            End If

            Return recControl.GetRecord(readWrite)

        End Function

        
        ''' <summary>
        ''' Asks the inherited GetSelectedRecordComponent for the selected row and narrows it to
        ''' this table's row type.
        ''' </summary>
        Public Function GetSelectedRecordControl() As PropertyTableControlRecordControl

            Dim recComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            ' No selection yields Nothing here, and that Nothing flows up through
            ' GetSelectedRecord to its caller.
            If recComponent Is Nothing Then
                Return Nothing
            End If

            ' DirectCast requires the component to be a PropertyTableControlRecordControl or
            ' derived from it. Any other IRecordComponent raises InvalidCastException instead of
            ' returning Nothing.
            Return DirectCast(recComponent, PropertyTableControlRecordControl)

        End Function

        
        ''' <summary>
        ''' Collects the row controls beneath this table as a strongly typed array, in the order
        ''' GetChildRecordComponents returns them.
        ''' </summary>
        Public Function GetRecordControls() As PropertyTableControlRecordControl()

            Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' VB array declarations take the upper bound, not the length, so Length - 1 is needed.
            ' For 3 components the bound is 2 and the array holds indices 0 to 2. With no
            ' components the bound is -1, which makes an empty array.
            Dim recControls(recComponents.Length - 1) As PropertyTableControlRecordControl
            ' As long as GetChildRecordComponents returns an array, an empty table runs this loop
            ' zero times, and callers receive an empty array rather than Nothing.
            For index As Integer = 0 To recComponents.Length - 1
                ' If any child component is of a different row type, DirectCast throws and no
                ' array is returned, so a mixed set of rows is never partly converted.
                recControls(index) = DirectCast(recComponents(index), PropertyTableControlRecordControl)
            Next index

            ' A new array is built on each call, so replacing its elements does not alter the
            ' table's own child controls.
            Return recControls
        End Function

#End Region

#Region "Helper Properties"

        
        ''' <summary>
        ''' Shadows hides Control.Page only when the member is reached through a
        ''' PropertyTableControl reference; through a base-type reference the ordinary Page is
        ''' returned.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' DirectCast throws InvalidCastException if the hosting page does not derive from
                ' BasePage. Before the control is placed on a page, MyBase.Page is Nothing, and
                ' Nothing is returned.
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

End Class

#End Region

  
End Namespace
