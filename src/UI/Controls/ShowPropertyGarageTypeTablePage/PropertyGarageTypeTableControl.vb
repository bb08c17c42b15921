' Represents a table of garage type rows together with its title, search, filter, sort, toolbar
' and paging controls. Helper properties locate each child by ID on every read, casting buttons to
' IThemeButton and pagination to IPagination so that any control implementing those interfaces
' fits. The helper functions turn the base class's untyped record components into
' PropertyGarageTypeTableControlRecordControl rows. GetSelectedRecord goes through
' GetSelectedRecordControl, and GetRecordControls converts every child record component. Each
' conversion assumes that every record component under this table is of that row type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls


Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region

  
Namespace UI.Controls.ShowPropertyGarageTypeTablePage

#Region "Class PropertyGarageTypeTableControl"

<ToolboxData("<{0}:PropertyGarageTypeTableControl runat=server></{0}:PropertyGarageTypeTableControl>"), _
 Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class PropertyGarageTypeTableControl
        Inherits BaseApplicationTableControl

#Region "Constructors"

    ''' <summary>
    ''' The hook-up routine is empty and runs before any child controls exist, so code added there
    ''' cannot use the helper properties below.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#End Region
  
#Region "Event Handlers"

    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

  
#Region "Helper Properties"
  
    public ReadOnly Property PropertyGarageTypeTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    ''' <summary>
    ''' Cast to IThemeButton rather than to a concrete class, so the markup may use any button
    ''' control that implements the interface; a control that does not implement it makes the cast
    ''' throw.
    ''' </summary>
    public ReadOnly Property PropertyGarageTypeSearchButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeSearchButton"), IThemeButton)
        End Get
    End Property

    public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' TypeFilter and TypeFilterDropDownList are separate lookups with different IDs and types;
    ''' neither is obtained from the other here.
    ''' </summary>
    public ReadOnly Property TypeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    public ReadOnly Property TypeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
             Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeNewButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeNewButton"), IThemeButton)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeEditButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeEditButton"), IThemeButton)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeDeleteButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDeleteButton"), IThemeButton)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeExportButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeExportButton"), IThemeButton)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypePagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypePagination"), IPagination)
        End Get
    End Property


    ''' <summary>
    ''' Despite its label-like name, TypeLabel1 is cast to FieldSortControl, so the markup control
    ''' with this ID must be a sort control.
    ''' </summary>
    public ReadOnly Property TypeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


#End Region

  
#Region "Helper Functions"
  
    ''' <summary>
    ''' Chains GetSelectedRecordControl and the row's GetRecord, returning Nothing when no row is
    ''' selected; readWrite is passed to the row unchanged.
    ''' </summary>
    Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As PropertyGarageTypeRecord
            
        Dim selectedRecordControl As PropertyGarageTypeTableControlRecordControl = Me.GetSelectedRecordControl()
        If selectedRecordControl Is Nothing Then
            Return Nothing
        Else
            Return selectedRecordControl.GetRecord(readWrite)
        End If
    End Function

    
    Public Overloads Function GetSelectedRecordControl() As PropertyGarageTypeTableControlRecordControl
        Dim selectedComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If selectedComponent Is Nothing Then
            Return Nothing
        Else
            ' Throws an InvalidCastException if the selected component is not a row of this type.
            Return CType(selectedComponent, PropertyGarageTypeTableControlRecordControl)
        End If
    End Function

    Public Overloads Function GetRecordControls() As PropertyGarageTypeTableControlRecordControl()
        ' The collected child record components keep their order in the returned array.
        Dim recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB arrays are declared by upper bound, hence Length - 1. With 3 components, recs(2)
        ' gives indices 0 to 2; with 0 components, recs(-1) gives an empty array, the loop is
        ' skipped and an empty array is returned.
        Dim recs(recControls.Length - 1) As PropertyGarageTypeTableControlRecordControl
        Dim i As Integer = 0
        While (i < recControls.Length)
            ' Each element is cast on its own, so a single component of another type makes the
            ' whole call throw rather than being skipped.
            recs(i) = CType(recControls(i), PropertyGarageTypeTableControlRecordControl)
            i = i + 1
        End While

        Return recs
    End Function

    
#End Region

  
    ''' <summary>
    ''' Narrows Page to BasePage the same way the row controls do; it throws when the page is some
    ''' other type and yields Nothing before the control is placed on a page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


End Class

#End Region

End Namespace
