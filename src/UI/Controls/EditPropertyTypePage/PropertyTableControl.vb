' Exposes the child controls of a table control on the property-type edit page as typed
' properties, and converts its selected or child record components into
' PropertyTableControlRecordControl instances and PropertyRecord objects. Each property getter
' searches the control subtree for a fixed ID string on every call and casts the match to the
' declared type. Nothing is cached, so a renamed or retyped child in the markup only surfaces when
' its getter runs. GetSelectedRecord builds on GetSelectedRecordControl, which casts whatever
' record component GetSelectedRecordComponent reports as selected. The Page property narrows the
' inherited Page to BaseClasses.Web.UI.BasePage so callers get the typed page without casting.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System
Imports System.Data.SqlClient

Imports ZaldaLin.Business
Imports BaseClasses.Web.UI.WebControls

#End Region


Namespace UI.Controls.EditPropertyTypePage
	
#Region "Section 1: Do not modify this section."

''' <summary>
''' ToolboxData gives the tag markup a designer inserts, with {0} standing for the registered tag
''' prefix. PersistChildren(True) makes the designer persist nested content as child controls rather
''' than as properties.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
  System.Web.UI.PersistChildren(True)> _
Public Class PropertyTableControl
	Inherits BaseApplicationTableControl
	
	''' <summary>
	''' The constructor's only work is calling AddSpecialEventHookUps, so any wiring added there
	''' runs at construction time, before the control has a parent or a page.
	''' </summary>
	Public Sub New()
		AddSpecialEventHookUps()
	End Sub
	
	''' <summary>
	''' Empty hook called from the constructor. Code placed here must not assume Page is set,
	''' because a newly constructed control has not yet been added to a page.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	
	End Sub

#Region "Helper Properties"
	
	''' <summary>
	''' Every helper property follows this pattern: a fresh recursive search of this control's
	''' subtree for the given ID, then a CType to the declared type. If the search yields Nothing,
	''' CType passes Nothing through, so callers must null-check. If it finds a control of another
	''' type, CType throws InvalidCastException.
	''' </summary>
	Public ReadOnly Property PropertyTableIcon() As Image
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), Image)
		End Get
	End Property

	Public ReadOnly Property PropertyTableTitle() As Literal
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), Literal)
		End Get
	End Property

	''' <summary>
	''' Typed as PagingControl, so the child with this ID must be that class or derive from it, or
	''' the getter throws.
	''' </summary>
	Public ReadOnly Property PropertyTotalItems() As PagingControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), PagingControl)
		End Get
	End Property

	Public ReadOnly Property PropertySearchArea() As SearchTextControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), SearchTextControl)
		End Get
	End Property

	''' <summary>
	''' Cast to the IThemeButton interface rather than a concrete class, so any control implementing
	''' that interface can carry this ID. The same holds for the add, edit, delete, save and export
	''' buttons below.
	''' </summary>
	Public ReadOnly Property PropertySearchButton() As IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), IThemeButton)
		End Get
	End Property

	''' <summary>
	''' DescriptionLabel, DescriptionFilter and DescriptionFilterDropDownList are three separate
	''' IDs. The lookup is by string, so a mismatch with the markup only shows up at run time as a
	''' Nothing result.
	''' </summary>
	Public ReadOnly Property DescriptionLabel() As Literal
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), Literal)
		End Get
	End Property

	Public ReadOnly Property DescriptionFilter() As FieldValueFilterControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), FieldValueFilterControl)
		End Get
	End Property

	''' <summary>
	''' Looked up independently of DescriptionFilter above, so one of the two can be found while the
	''' other is missing.
	''' </summary>
	Public ReadOnly Property DescriptionFilterDropDownList() As DropDownList
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), DropDownList)
		End Get
	End Property

	Public ReadOnly Property GarageTypeIdLabel() As Literal
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel"), Literal)
		End Get
	End Property

	Public ReadOnly Property GarageTypeIdFilter() As FieldValueFilterControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "GarageTypeIdFilter"), FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property GarageTypeIdFilterDropDownList() As DropDownList
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "GarageTypeIdFilterDropDownList"), DropDownList)
		End Get
	End Property

	Public ReadOnly Property PropertyAddButton() As IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyAddButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyEditButton() As IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyEditButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyDeleteButton() As IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyDeleteButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertySaveButton() As IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertySaveButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyExportButton() As IThemeButton
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyExportButton"), IThemeButton)
		End Get
	End Property

	''' <summary>
	''' Cast to the IPagination interface, so the pager can be any control type that implements it.
	''' </summary>
	Public ReadOnly Property PropertyPagination() As IPagination
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PropertyPagination"), IPagination)
		End Get
	End Property

	''' <summary>
	''' This is a different control from the Literal DescriptionLabel above. Its ID ends in 1 and it
	''' is typed as FieldSortControl, so swapping the two properties would make both casts fail.
	''' </summary>
	Public ReadOnly Property DescriptionLabel1() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' The only Literal in this run of FieldSortControl properties. If the markup turns this child
	''' into a FieldSortControl, the getter fails its cast.
	''' </summary>
	Public ReadOnly Property LongDescriptionLabel() As Literal
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), Literal)
		End Get
	End Property

	Public ReadOnly Property DateLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DateLabel"), FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' Same split as the description pair: GarageTypeIdLabel is a Literal and GarageTypeIdLabel1 is
	''' a FieldSortControl, each with its own ID.
	''' </summary>
	Public ReadOnly Property GarageTypeIdLabel1() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel1"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AddressLine1Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AddressLine2Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AddressLine2Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property CityLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "CityLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property StateLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "StateLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property ZipLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "ZipLabel"), FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' The seller getters run from SellerIDLabel to SellerWebPageLabel, and the agent getters from
	''' AgentIDLabel mirror them field for field. Each is an independent lookup, so adding a column
	''' in the markup needs a matching getter with the exact ID.
	''' </summary>
	Public ReadOnly Property SellerIDLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerIDLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerTitleLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerAddress1Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerAddress1Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerAddress2Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerAddress2Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerCityLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerCityLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerStateLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerStateLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerZipLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerZipLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerCountryLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerCountryLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerTelephoneLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerTelephoneLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerTelephone2Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerTelephone2Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerFaxLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerFaxLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerEmailLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerEmailLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SellerWebPageLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SellerWebPageLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentIDLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentIDLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentTitleLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentAddress1Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentAddress1Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentAddress2Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentAddress2Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentCityLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentCityLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentStateLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentStateLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentZipLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentZipLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentCountryLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentCountryLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentTelephoneLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentTelephoneLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentTelephone2Label() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentTelephone2Label"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentFaxLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentFaxLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentEmailLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentEmailLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AgentWebPageLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AgentWebPageLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property CurrencyLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property ListPriceLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property RepairCostsLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "RepairCostsLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SalesPriceLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SalesPriceLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property StyleLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "StyleLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SiteViewLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SiteViewLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property SquareFeetLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property RoomsLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "RoomsLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property BathroomsLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property BedroomsLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property YearBuiltLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property HeatLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "HeatLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property PoolLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "PoolLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property AirConditioningLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "AirConditioningLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property CompactorTrashLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "CompactorTrashLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property DishwasherLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DishwasherLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property DisposalLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DisposalLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property DryerLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "DryerLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property FireplaceLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "FireplaceLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property FreezerLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "FreezerLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property IntercomLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "IntercomLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property MicrowaveLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "MicrowaveLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property OvenRangeLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "OvenRangeLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property RefrigeratorLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "RefrigeratorLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property StorageRoomLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "StorageRoomLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property TVCableDishLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "TVCableDishLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property WasherLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "WasherLabel"), FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property WasherSoftenerLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "WasherSoftenerLabel"), FieldSortControl)
		End Get
	End Property

	''' <summary>
	''' This is the last lookup property. Like the others, each access costs a full subtree search,
	''' so code that reads it repeatedly should keep the result in a local variable.
	''' </summary>
	Public ReadOnly Property ActiveLabel() As FieldSortControl
		Get
			Return CType(MiscUtils.FindControlRecursively(Me, "ActiveLabel"), FieldSortControl)
		End Get
	End Property

#End Region

#Region "Helper Functions"
	
	''' <summary>
	''' Overloads lets this typed version sit beside base-class members of the same name and return
	''' a PropertyRecord directly. It returns Nothing when no record control is selected. Otherwise
	''' readWrite is passed unchanged to the row control's GetRecord.
	''' </summary>
	Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As PropertyRecord
		Dim recControl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
		' This guard makes callers get Nothing instead of a NullReferenceException from the
		' GetRecord call below.
		If recControl Is Nothing Then
			Return Nothing
		End If
		
		return recControl.GetRecord(readWrite)
	End Function

   ''' <summary>
   ''' Narrows the selected IRecordComponent to this table's row control type.
   ''' </summary>
   Public Function GetSelectedRecordControl() As PropertyTableControlRecordControl
		Dim selectedControl As IRecordComponent = GetSelectedRecordComponent()
		' CType would pass Nothing through anyway, so this check only makes the no-selection
		' result explicit.
		If selectedControl Is Nothing Then
			Return Nothing
		End If
        
        ' Throws InvalidCastException if the selected component is an IRecordComponent of any
        ' other type.
        Return CType(selectedControl, PropertyTableControlRecordControl)
  	End Function

 	''' <summary>
 	''' Returns every child record component as a PropertyTableControlRecordControl, in the order
 	''' MiscUtils.GetChildRecordComponents supplies them.
 	''' </summary>
 	Public Function GetRecordControls() As PropertyTableControlRecordControl()
		Dim recCtls() As IRecordComponent = MiscUtils.GetChildRecordComponents(Me)
		
		' VB array sizes are upper bounds, so Length - 1 gives exactly Length slots. For 3
		' components the bound is 2 and indices 0 to 2 are filled. With zero components the bound
		' is -1, which yields an empty array, and the loop below does not run.
		Dim recControls( recCtls.Length - 1 ) As PropertyTableControlRecordControl
		Dim i As Integer
		For i = 0 To recCtls.Length - 1
			' Each element is cast separately. One component of a different type makes the whole
			' call throw InvalidCastException rather than return a partial array.
			recControls(i) = CType(recCtls(i), PropertyTableControlRecordControl)
		Next i
		
		Return recControls
    End Function

#End Region

#Region "Exposed Public Properties"

	' To provide access to the derived class
	' we need to shadow the Page property and cast it
	' to the correct type. Control developers
	' can access this property as PropertyTableControl.Page
	' with the proper type information, property info, etc.

	Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' MyBase.Page is Nothing until the control is added to a page, and CType passes that
			' Nothing through. A hosting page that is not a BasePage makes this getter throw
			' InvalidCastException.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

#End Region

End Class

#End Region

End Namespace
