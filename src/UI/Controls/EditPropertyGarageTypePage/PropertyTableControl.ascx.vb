' Exposes a table of property records together with the controls around it. GetRecordControls
' collects the table's child record components and casts each one to
' PropertyTableControlRecordControl. GetSelectedRecord goes from the table to its selected row,
' then to that row's own GetRecord. The read-only properties find the header, search box, filters,
' action buttons, pager and column sort headers by ID on every read. Nothing is stored in this
' class, so every call reflects the control tree as it stands at that moment.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports BaseClasses
Imports BaseClasses.Utils
#End Region

  
Namespace UI.Controls.EditPropertyGarageTypePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' The attributes only describe the control to design-time tooling. The overloads below narrow
''' base-class results to this table's row and record types.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class PropertyTableControl
        Inherits BaseApplicationTableControl
        
        ''' <summary>
        ''' Runs the hook once per instance, before the control is in a page's control tree. Code
        ''' placed in the hook cannot rely on Page or on the accessors below.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub
        
        ''' <summary>
        ''' The body is empty, so construction wires no handlers. The method is Public, so any later
        ''' caller would run whatever is put here a second time.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

  
#Region "Section 2: Do not modify this section."

        ' Return the associated business object.
        Public Overloads Function GetSelectedRecord(readWrite As Boolean) As PropertyRecord
    
            ' The base class decides which row is selected. When none is, the cast in
            ' GetSelectedRecordControl passes Nothing through and the result lands here.
            Dim recControl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
            ' Returning Nothing here, instead of calling through, keeps an absent selection from
            ' raising NullReferenceException. Callers still have to test the result for Nothing.
            If recControl Is Nothing Then
                Return Nothing
            End If
            ' The row fetches its own record, and readWrite reaches the row's GetRecord unchanged.
            ' The caller gets whatever record that row is bound to.
            Return recControl.GetRecord(readWrite)
            
        End Function
    
        Public Overloads Function GetSelectedRecordControl() As PropertyTableControlRecordControl
    
            ' DirectCast returns Nothing when no component is selected. It throws
            ' InvalidCastException if the selected component is not a
            ' PropertyTableControlRecordControl.
            Return DirectCast(Me.GetSelectedRecordComponent(), PropertyTableControlRecordControl)
            
        End Function
    
        Public Overloads Function GetRecordControls() As PropertyTableControlRecordControl()
        
            ' Builds a typed copy of the child record components. For example, with three rows the
            ' source has Length 3, ctls is dimensioned (2), i runs 0 to 2, and each slot keeps the
            ' source's order.
            Dim recControls() As IRecordComponent = Nothing
            ' The count and the order of the result both come from what GetChildRecordComponents
            ' returns. No filtering is applied afterwards.
            recControls = MiscUtils.GetChildRecordComponents(Me)
            ' VB array bounds are upper indexes, hence Length - 1. With no child components this
            ' becomes Dim ctls(-1), which is a valid empty array, so the loop never runs and an
            ' empty array is returned.
            Dim ctls(recControls.Length - 1) As PropertyTableControlRecordControl
            Dim i As Integer
            For  i = 0 To recControls.Length - 1
                ' A single child of any other type makes the whole call throw
                ' InvalidCastException. The table's record components must therefore all be rows
                ' of this type.
                ctls(i) = DirectCast(recControls(i), PropertyTableControlRecordControl)
            Next i
            ' The array is allocated anew on each call, so callers may reorder or clear it without
            ' touching the table. Its elements are the live row controls themselves, not copies.
            Return ctls
            
        End Function
        
#End Region

#Region "Section 3: Do not modify this section."

        ' Return the page that contains this record control.
        Public ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        
            Get
                ' Declared without Overrides, so it shadows Control.Page only for references typed
                ' as this class. It is Nothing before the control is added to a page, and it
                ' throws InvalidCastException if the page is not a BasePage.
                Return DirectCast(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
            End Get
            
        End Property
    
#End Region

#Region "Section 4: Do not modify this section."

        ''' <summary>
        ''' From here to the end, every property searches for its quoted ID starting from Me on each
        ''' read and then casts the result. None of them caches, so inside loops hold the result in
        ''' a local rather than re-reading the property.
        ''' </summary>
        Public ReadOnly Property PropertyTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        ''' <summary>
        ''' If a control is renamed in the markup, this string goes stale. The compiler cannot catch
        ''' the mismatch because the link between the two is only a string literal.
        ''' </summary>
        Public ReadOnly Property PropertyTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Typed as the concrete PagingControl, whereas PropertyPagination below is reached through
        ''' the IPagination interface. The two are separate controls with separate IDs.
        ''' </summary>
        Public ReadOnly Property PropertyTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The search text control and its button are looked up independently. One accessor finding
        ''' its control says nothing about whether the other exists.
        ''' </summary>
        Public ReadOnly Property PropertySearchArea() As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), Global.BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' Cast to the IThemeButton interface rather than to a class, so the markup may use any
        ''' button that implements it. A control without that interface makes the cast throw.
        ''' </summary>
        Public ReadOnly Property PropertySearchButton() As IThemeButton
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Plain Literal caption for the Description filter. The sortable column header for the
        ''' same field is DescriptionLabel1, typed FieldSortControl, so these two IDs must not be
        ''' swapped in the markup.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each filter has two accessors with separate IDs: the FieldValueFilterControl and a
        ''' DropDownList. Both are located independently, and either can be read without the other.
        ''' </summary>
        Public ReadOnly Property DescriptionFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property DescriptionFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
    
            Get
                ' Typed as the BaseClasses DropDownList, not the System.Web one. The markup
                ' control must be that class or a subclass of it for the cast to succeed.
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        ''' Same split between caption and sort header as Description: this Literal and
        ''' PropertyTypeIdLabel1 further down are different controls.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PropertyTypeIdFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors the Description filter pair for the property-type column, again with the filter
        ''' control and its list under separate IDs.
        ''' </summary>
        Public ReadOnly Property PropertyTypeIdFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        ''' The Add, Edit, Delete, Save and Export buttons all share the IThemeButton cast. Without
        ''' a further cast, callers can use only the members that interface declares.
        ''' </summary>
        Public ReadOnly Property PropertyAddButton() As IThemeButton
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyAddButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyEditButton() As IThemeButton
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyEditButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyDeleteButton() As IThemeButton
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyDeleteButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertySaveButton() As IThemeButton
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertySaveButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyExportButton() As IThemeButton
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Any control that implements IPagination satisfies this cast. Unlike PropertyTotalItems,
        ''' code reading it sees only that interface's members.
        ''' </summary>
        Public ReadOnly Property PropertyPagination() As IPagination
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' Column sort headers start here. Every accessor from this one to ActiveLabel is typed
        ''' FieldSortControl except LongDescriptionLabel. Changing a header's control type in the
        ''' markup needs the matching change here, or the cast throws.
        ''' </summary>
        Public ReadOnly Property DescriptionLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The only Literal among the column headers, so this column cannot be handled like the
        ''' sort headers around it; a cast to FieldSortControl would fail.
        ''' </summary>
        Public ReadOnly Property LongDescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Casting to a class type also accepts subclasses, so a control derived from
        ''' FieldSortControl in the markup still satisfies this accessor.
        ''' </summary>
        Public ReadOnly Property DateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PropertyTypeIdLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The property address headers run from AddressLine1Label through ZipLabel. Each ID ends
        ''' in Label yet names a sort control, not a text label.
        ''' </summary>
        Public ReadOnly Property AddressLine1Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AddressLine2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AddressLine2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "CityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "StateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "ZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The seller headers run from SellerIDLabel through SellerWebPageLabel, thirteen
        ''' accessors. Property names match the ID strings one for one, so a rename must change
        ''' both.
        ''' </summary>
        Public ReadOnly Property SellerIDLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerIDLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerAddress1Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerAddress1Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerAddress2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerAddress2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerCityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerCityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerStateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerStateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerCountryLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerCountryLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerTelephoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerTelephoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerTelephone2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerTelephone2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerFaxLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerFaxLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerEmailLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerEmailLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SellerWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The agent headers mirror the seller set field for field, thirteen accessors from
        ''' AgentIDLabel to AgentWebPageLabel. Each lookup is independent, so changing one header
        ''' affects only its own accessor.
        ''' </summary>
        Public ReadOnly Property AgentIDLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentIDLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentAddress1Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentAddress1Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentAddress2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentAddress2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentCityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentCityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentStateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentStateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentCountryLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentCountryLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentTelephoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentTelephoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentTelephone2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentTelephone2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentFaxLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentFaxLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentEmailLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentEmailLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AgentWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' CurrencyLabel, ListPriceLabel, RepairCostsLabel and SalesPriceLabel only locate header
        ''' controls. No value formatting or arithmetic happens in these accessors.
        ''' </summary>
        Public ReadOnly Property CurrencyLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ListPriceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RepairCostsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "RepairCostsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesPriceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SalesPriceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The descriptive headers run from StyleLabel to YearBuiltLabel, and the amenity headers
        ''' run from HeatLabel onward. All are resolved in the same way, by ID search and a
        ''' FieldSortControl cast.
        ''' </summary>
        Public ReadOnly Property StyleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "StyleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SiteViewLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SiteViewLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SquareFeetLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RoomsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "RoomsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BathroomsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BedroomsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property YearBuiltLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property HeatLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "HeatLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PoolLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PoolLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AirConditioningLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "AirConditioningLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CompactorTrashLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "CompactorTrashLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DishwasherLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DishwasherLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DisposalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DisposalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DryerLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "DryerLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FireplaceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "FireplaceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FreezerLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "FreezerLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property IntercomLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "IntercomLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property MicrowaveLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "MicrowaveLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OvenRangeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "OvenRangeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RefrigeratorLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "RefrigeratorLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StorageRoomLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "StorageRoomLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TVCableDishLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TVCableDishLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WasherLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "WasherLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WasherSoftenerLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "WasherSoftenerLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' This is the last header accessor. A new column added to the table's markup needs a
        ''' property of the same shape here, using that markup's ID and control type, before code
        ''' can reach it by name.
        ''' </summary>
        Public ReadOnly Property ActiveLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "ActiveLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


#End Region

  
End Class
  
#End Region

End Namespace
