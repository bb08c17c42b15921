' Code-behind for a page section listing PropertyType rows. PropertyTypeTableControl is the grid
' with its search, filter, sort, paging and action buttons, and
' PropertyTypeTableControlRecordControl is one row with its buttons, selection radio and field
' values. Every control property searches the control tree by ID on each access, so the IDs must
' match the markup. The grid reaches rows through the record components under it, and reads the
' selected row's record through that row's GetRecord.
Imports System
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Web
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils
Imports BaseClasses.Data

Imports ZaldaLin.Business
Imports ZaldaLin.UI


Namespace UI.Controls.ShowPropertyTypeTablePage

''' <summary>
''' Table-level control whose behaviour comes mostly from BaseApplicationTableControl; this class
''' adds typed control accessors and row helpers.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:PropertyTypeTableControl runat=server></{0}:PropertyTypeTableControl>")> _
Public Class PropertyTypeTableControl
	Inherits ZaldaLin.UI.BaseApplicationTableControl

	Public Sub New()
		' AddSpecialEventHookUps is empty, so construction adds no handlers; code put there runs
		' on every construction, before the control joins the page.
		Me.AddSpecialEventHookUps()
	End Sub

	#Region "Event Handlers"
	' This section contains event handlers for your own use

	Public Sub AddSpecialEventHookUps ()

	End Sub

	#End Region

	#Region "Controls"

	Public ReadOnly Property PropertyTypeTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			' FindControlRecursively runs again on every read and nothing is cached, so repeated
			' use in a loop is better held in a local. The CType throws InvalidCastException if a
			' control with this ID has another type.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeSearchButton() As IThemeButton
		Get
			' Buttons are typed by the IThemeButton interface, so any button class implementing it
			' may carry this ID.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeSearchButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property IdFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property IdFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property TypeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property TypeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeNewButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeNewButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeEditButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeEditButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeDeleteButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeDeleteButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeExportButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeExportButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTypePagination() As IPagination
		Get
			' Pagination is typed as IPagination, so the paging control is used only through that
			' interface.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypePagination"), IPagination)
		End Get
	End Property

	Public ReadOnly Property IdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			' IdLabel1 and TypeLabel1 are sort controls, distinct from the plain IdLabel and
			' TypeLabel literals.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property TypeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	#End Region

	#Region "Helper Functions"

	Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyTypeRecord
		' Returns Nothing when no row is selected; otherwise the row's GetRecord loads the record,
		' with readWrite passed through.
		Dim recCtl As PropertyTypeTableControlRecordControl = Me.GetSelectedRecordControl()
		If recCtl Is Nothing Then
			Return Nothing
		End If
		Return recCtl.GetRecord(readWrite)
	End Function

	Public Function GetSelectedRecordControl() As PropertyTypeTableControlRecordControl
		Dim selectedComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
		If selectedComponent Is Nothing Then
			Return Nothing
		End If
		' The cast throws if the selected component is a record control of another class.
		Return CType(selectedComponent, PropertyTypeTableControlRecordControl)
	End Function

	Public Function GetRecordControls() As PropertyTypeTableControlRecordControl()
		' Child record components are collected from under this control, and each is cast to the
		' row class below.
		Dim recComponents() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
		' VB sizes an array by its upper bound, so Length - 1 gives exactly Length slots. For
		' example, 3 components give indexes 0 to 2, and 0 components give an upper bound of -1,
		' which is an empty array.
		Dim recControls(recComponents.Length - 1) As PropertyTypeTableControlRecordControl
		For i As Integer = 0 To recComponents.Length - 1
			recControls(i) = CType(recComponents(i), PropertyTypeTableControlRecordControl)
		Next
		Return recControls
	End Function

	''' <summary>
	''' Shadows hides the base Page only for callers typed as this class, and the CType throws if
	''' the hosting page is not a BasePage.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

	#End Region

End Class

''' <summary>
''' One row in the grid, whose record comes from the inherited GetRecordData.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:PropertyTypeTableControlRecordControl runat=server></{0}:PropertyTypeTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class PropertyTypeTableControlRecordControl
	Inherits ZaldaLin.UI.BaseApplicationRecordControl

	Public Sub New()
		' As in the grid class, the hook-up method is empty, so nothing is wired at construction.
		Me.AddSpecialEventHookUps()
	End Sub

	#Region "Event Handlers"
	' This section contains event handlers for your own use

	Public Sub AddSpecialEventHookUps ()

	End Sub

	#End Region

	#Region "Controls"

	Public ReadOnly Property PropertyTypeRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			' Lookups start at this row, so each row finds its own copy of these buttons and
			' fields, and the search is repeated on every read.
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTypeRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
		End Get
	End Property

	Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	''' <summary>
	''' Brackets are needed because Type is a VB keyword; the control ID searched is plain "Type".
	''' </summary>
	Public ReadOnly Property [Type]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	#End Region

	#Region "Helper Functions"

	Public Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyTypeRecord
		' Returns Nothing when the row has no record data, otherwise casts it; the cast throws if
		' the data is another record class.
		Dim rec As BaseClasses.IRecord = Me.GetRecordData(readWrite)
		If rec Is Nothing Then
			Return Nothing
		End If
		Return CType(rec, ZaldaLin.Business.PropertyTypeRecord)
	End Function

	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' Same shadowing and cast rule as the grid's Page property.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

	#End Region

End Class

End Namespace
