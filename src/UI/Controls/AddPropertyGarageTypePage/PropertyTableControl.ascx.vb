Imports ZaldaLin.UI
Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

Namespace UI.Controls.AddPropertyGarageTypePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' PersistChildren(True) makes the designer keep nested markup as child controls. The ID lookups
''' below need those children to be present.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class PropertyTableControl
    Inherits ZaldaLin.UI.BaseApplicationTableControl

        ''' <summary>
        ''' This runs in the constructor, before any child controls declared in markup are added. A
        ''' hookup placed in AddSpecialEventHookUps therefore cannot reach them through the lookup
        ''' properties below.
        ''' </summary>
        Public Sub New()
            ' Visual Basic runs the parameterless constructor of BaseApplicationTableControl
            ' before this statement, so the base part of the object is already built when the
            ' hookup method runs. AddSpecialEventHookUps is Public, so other code can call it
            ' again after construction, and anything its body adds would then be added a second
            ' time on the same instance.
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The body is empty, so construction hooks up nothing extra. Anything added here runs once
        ''' per instance, at construction time.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()

        End Sub


        ''' <summary>
        ''' Every property from here down to ActiveLabel follows one pattern. A read-only getter
        ''' searches from Me for a child whose ID is a string literal spelled exactly like the
        ''' property's own name, then casts what it finds. The compiler does not link the literal to
        ''' the name, so renaming only the property or only the markup ID still compiles. The
        ''' mismatch then shows up only at run time, as Nothing or as a cast failure.
        ''' </summary>
        Public ReadOnly Property PropertyTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Each get runs the recursive search again, and nothing is cached here, so keep
                ' the result in a local when a method uses it more than once. The ID string must
                ' match the control's ID in the markup exactly. If the search yields Nothing,
                ' CType passes Nothing through; if it yields a control of another type, CType
                ' throws InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' The target type is the BaseClasses Literal, not System.Web.UI.WebControls.Literal. A
        ''' plain ASP.NET Literal left under this ID would therefore fail the cast rather than come
        ''' back as Nothing. A caller that sets the title text must still check for Nothing, because
        ''' a missing control is passed through unchecked.
        ''' </summary>
        Public ReadOnly Property PropertyTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' PropertyTotalItems is fetched as a PagingControl, so the control under this ID must be
        ''' of that type or derive from it.
        ''' </summary>
        Public ReadOnly Property PropertyTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                ' The total-items control is fetched as the concrete PagingControl class, while
                ' PropertyPagination further down is fetched as the IPagination interface. The two
                ' getters ask different things of their markup, and neither can stand in for the
                ' other through these properties.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The search box is typed SearchTextControl rather than a plain text box, so the markup
        ''' under this ID must be that control or derive from it. The box and PropertySearchButton
        ''' are found by two separate lookups, and a result from one says nothing about whether the
        ''' other exists.
        ''' </summary>
        Public ReadOnly Property PropertySearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' Because the property returns the interface, callers can reach only the members
        ''' IThemeButton declares. Code that needs members of the concrete button class has to cast
        ''' the result again, and that second cast can fail even when this one succeeds.
        ''' </summary>
        Public ReadOnly Property PropertySearchButton() As ZaldaLin.UI.IThemeButton
            Get
                ' The control found under this ID must implement IThemeButton; the cast is to the
                ' interface, not to a concrete button class.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), ZaldaLin.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' DescriptionLabel, DescriptionFilter and DescriptionFilterDropDownList form one group
        ''' that shares the Description prefix. The same three-part grouping appears again for
        ''' PropertyTypeId below, with the suffixes Label, Filter and FilterDropDownList in the same
        ''' order.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property DescriptionFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                ' The filter control and its drop-down list are found under separate IDs. Code
                ' that uses one cannot assume the other exists.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        ''' <summary>
        ''' The list is cast to the BaseClasses DropDownList type, so the rule for the Literals
        ''' above applies here too. A standard ASP.NET DropDownList under this ID throws
        ''' InvalidCastException rather than yielding Nothing, and only an absent control is passed
        ''' through as Nothing.
        ''' </summary>
        Public ReadOnly Property DescriptionFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property PropertyTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' This filter and its drop-down list mirror the Description pair one for one. Nothing in
        ''' this class derives one filter property from another, so each filter needs its own getter
        ''' and its own markup ID.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property PropertyTypeIdFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                ' This getter does not go through PropertyTypeIdFilter to reach its list. It
                ' searches from Me by the list's own ID, so its result does not depend on what
                ' PropertyTypeIdFilter returns.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        ''' The add, delete and export buttons are exposed only as IThemeButton. This class attaches
        ''' no handler to any of them; their getters only locate the controls and cast them.
        ''' </summary>
        Public ReadOnly Property PropertyAddButton() As ZaldaLin.UI.IThemeButton
            Get
                ' Because the cast is to the interface, the markup under this ID can be replaced
                ' by any other control that implements IThemeButton, and this getter keeps working
                ' without a code change.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyAddButton"), ZaldaLin.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyDeleteButton() As ZaldaLin.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDeleteButton"), ZaldaLin.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyExportButton() As ZaldaLin.UI.IThemeButton
            Get
                ' The three action buttons share no cached state. Reading all three in one method
                ' performs three separate recursive searches, and reading any one of them twice
                ' performs its search twice.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyExportButton"), ZaldaLin.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' As with the buttons, the cast is to the IPagination interface, so any control under this
        ''' ID must implement it.
        ''' </summary>
        Public ReadOnly Property PropertyPagination() As ZaldaLin.UI.IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPagination"), ZaldaLin.UI.IPagination)
            End Get
        End Property

        ''' <summary>
        ''' This is the sortable header for the description column, a FieldSortControl.
        ''' DescriptionLabel is a separate Literal whose ID differs only by the trailing 1, so the
        ''' two must not be swapped in markup or code.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the neighbouring column properties, this one is typed Literal, so it exposes no
        ''' sort control for its column.
        ''' </summary>
        Public ReadOnly Property LongDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Every property from DateLabel down to ActiveLabel is cast to FieldSortControl, so each
        ''' of those markup IDs must name that type or a subtype. A Literal left under any of these
        ''' IDs throws on first access instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' PropertyTypeIdLabel1 is a FieldSortControl, distinct from the Literal
        ''' PropertyTypeIdLabel; the IDs differ only by the trailing 1.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' No AddressLineLabel property exists, so the digit here belongs to the field name itself.
        ''' It does not set apart a second control with the same base name, as the trailing 1 does
        ''' for DescriptionLabel1 and PropertyTypeIdLabel1.
        ''' </summary>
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
                ' CityLabel, StateLabel and ZipLabel carry no prefix, and they sit with
                ' AddressLine1Label and AddressLine2Label. The Seller and Agent groups below use
                ' Address1 and Address2 rather than AddressLine1 and AddressLine2, so their IDs
                ' cannot be produced just by adding a prefix to these.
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
        ''' The Seller group runs from SellerIDLabel to SellerWebPageLabel, and the Agent group
        ''' repeats it field for field. Both have the same thirteen suffixes in the same order: ID,
        ''' Title, Address1, Address2, City, State, Zip, Country, Telephone, Telephone2, Fax, Email
        ''' and WebPage.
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

        ''' <summary>
        ''' SellerTelephoneLabel has no digit, and the next property is SellerTelephone2Label; no
        ''' SellerTelephone1Label exists. Code that builds these IDs from a number must treat the
        ''' first telephone as a special case, and the same holds for the Agent pair.
        ''' </summary>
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
        ''' ID is upper case here and in SellerIDLabel, but mixed case in PropertyTypeIdLabel. Each
        ''' literal matches its own property name exactly, casing included, so the markup IDs have
        ''' to follow these spellings as written.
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
        ''' CurrencyLabel and the price columns after it are independent lookups with no shared
        ''' logic. Each one depends only on its own literal ID and the FieldSortControl cast.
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

        ''' <summary>
        ''' From HeatLabel to WasherSoftenerLabel the getters differ only in their literal. None
        ''' adds any logic of its own, so the FieldSortControl cast rule is all that governs them.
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
        ''' ActiveLabel is the last column lookup. The members after it work with row controls and
        ''' the hosting page rather than with header or toolbar controls found by ID.
        ''' </summary>
        Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


    ''' <summary>
    ''' Returns the record behind the selected row, or Nothing when no row is selected. It relies on
    ''' GetSelectedRecordControl, so the same cast rule applies.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As PropertyRecord
        
        ' The selection is not stored in this class. It is read through GetSelectedRecordControl,
        ' which asks GetSelectedRecordComponent in turn, so the chain runs from the selected
        ' component to the row control to the record.
        Dim selectedRecordControl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
        ' Having no selected row is not an error. Nothing flows back to the caller, which must
        ' check for it before using the record.
        If selectedRecordControl Is Nothing Then
            Return Nothing
        End If
        ' readWrite is passed through unchanged; what it changes about the returned record is
        ' decided by the record control.
        Return selectedRecordControl.GetRecord(readWrite)
        
    End Function

    ''' <summary>
    ''' Returns Nothing when nothing is selected, and otherwise the selected component seen as this
    ''' table's row control type.
    ''' </summary>
    Public Function GetSelectedRecordControl() As PropertyTableControlRecordControl
    
        ' GetSelectedRecordComponent is reached through Me and returns the general
        ' IRecordComponent type. This method narrows that result to the row control type used by
        ' this table.
        Dim selectedRecordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If selectedRecordComponent Is Nothing Then
            Return Nothing
        End If
        ' CType throws InvalidCastException if the selected component is of another type; only the
        ' Nothing case above is handled quietly.
        Return CType(selectedRecordComponent, PropertyTableControlRecordControl)
        
    End Function

    ''' <summary>
    ''' GetSelectedRecordControl yields one row or Nothing. This function instead returns every
    ''' child record component as a row control, keeping the order that GetChildRecordComponents
    ''' gives, so index i of the result is index i of that list.
    ''' </summary>
    Public Function GetRecordControls() As PropertyTableControlRecordControl()
    
        ' The search for row components starts from Me. The next line reads Length from this
        ' result straight away, so the method relies on getting back an array rather than Nothing.
        Dim recordControlList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' The upper bound is Length - 1, so the array has exactly one slot per child record
        ' component. With 3 components it is declared recordList(2) and holds indices 0 to 2. With
        ' no components the bound is -1, which Visual Basic accepts as an empty array, so callers
        ' get a zero-length array rather than Nothing.
        Dim recordList(recordControlList.Length - 1) As PropertyTableControlRecordControl
        Dim i As Integer
        ' The loop runs Length times, over indices 0 to Length - 1. With 3 components it fills
        ' indices 0, 1 and 2. With 0 components the range is 0 To -1, the body never runs, and the
        ' empty array from the declaration is returned unchanged.
        For i = 0 To recordControlList.Length - 1
            ' Every child record component must be a PropertyTableControlRecordControl. CType
            ' throws InvalidCastException at the first one that is not, and no partial array is
            ' returned.
            recordList(i) = CType(recordControlList(i), PropertyTableControlRecordControl)
        Next
        ' The array is created anew on each call, so reordering or clearing it has no effect on
        ' the control tree. Its elements are the row controls themselves, because CType on a
        ' reference type does not make a new object.
        Return recordList
        
    End Function

    ''' <summary>
    ''' Shadows hides the base Page only for code that holds this object as a PropertyTableControl.
    ''' Through a base-class reference the untyped Page member is used instead. CType throws if the
    ''' hosting page does not derive from BasePage, and yields Nothing while the control is not yet
    ''' on a page.
    ''' </summary>
    Public Shadows ReadOnly Property [Page]() As BaseClasses.Web.UI.BasePage
        Get
            ' The cast runs again on every read and nothing is stored. The result therefore always
            ' follows what MyBase.Page reports at that moment, including Nothing before the
            ' control has been placed on a page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class


#End Region

End Namespace
