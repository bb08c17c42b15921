' Serves as the code-behind for a searchable, filterable and paginated table page of garage type
' records, with new, edit, delete and export buttons. Its protected fields give code access to the
' controls declared in the page markup. The constructor runs an event hook-up routine. Two
' read-only properties return the request's profile and application objects cast to their concrete
' types.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Imports ZaldaLin.UI
Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region


Namespace UI

#Region "Section 1: Do not modify this section."

''' <summary>
''' Implementing IRequiresSessionState gives this page read-write session state on every request.
''' </summary>
Public Class ShowPropertyGarageTypeTablePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' ASP.NET assigns each of these fields to the markup control with the same ID, so renaming a
    ''' control requires renaming its field to match.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    Protected PageHeader As Header
    Protected Menu As Menu
    Protected PropertyGarageTypeTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected PropertyGarageTypeTableTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected PropertyGarageTypeTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected PropertyGarageTypeTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    Protected PropertyGarageTypeSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected PropertyGarageTypeSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected PropertyGarageTypeSearchButton As ThemeButton
    Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected TypeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected TypeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected PropertyGarageTypeNewButton As ThemeButton
    Protected PropertyGarageTypeEditButton As ThemeButton
    Protected PropertyGarageTypeDeleteButton As ThemeButton
    Protected PropertyGarageTypeExportButton As ThemeButton
    Protected PropertyGarageTypePagination As Pagination
    Protected TypeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TypeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PropertyGarageTypeTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' The table control comes from a namespace named after this page, so it is specific to this
    ''' page.
    ''' </summary>
    Protected PropertyGarageTypeTableControl As ZaldaLin.UI.Controls.ShowPropertyGarageTypeTablePage.PropertyGarageTypeTableControl
    Protected PageFooter As Footer
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' The hook-up call runs during construction, before any page lifecycle event fires.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' The body is empty, so no extra handlers are attached.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' CType throws InvalidCastException if the configured profile is not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Casts to ASP.global_asax, the class ASP.NET compiles from Global.asax, so that class's
    ''' members can be reached with typed access.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

End Class

#End Region

End Namespace
