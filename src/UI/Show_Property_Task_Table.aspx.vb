' Code-behind for a page that lists property tasks in a PropertyTaskTableControl. Rows come from a
' RecordRepeater and are paged by a PagingControl and Pagination. They can be narrowed by a search
' text control and by filter drop-downs on Id and TaskDescription. Sort controls sit on three
' column headers, and New, Edit, Delete and Export buttons act on the table. BaseApplicationPage
' data-binds everything on the first request.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.Business

Imports ZaldaLin.UI.Controls.ShowPropertyTaskTablePage

#End Region

Namespace UI

Public Class ShowPropertyTaskTablePage
        Inherits BaseApplicationPage
	  Implements System.Web.SessionState.IRequiresSessionState

      Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
	  Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
      Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
      Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
      Protected PageHeader As Header
	  Protected Menu As Menu
      Protected PropertyTaskTableIcon As BaseClasses.Web.UI.WebControls.Image
	  Protected PropertyTaskTableTitle As BaseClasses.Web.UI.WebControls.Literal
	  ''' <summary>
	  ''' The paging control is paired with a label for the item count.
	  ''' </summary>
	  Protected PropertyTaskTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
      Protected PropertyTaskTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
	  ''' <summary>
	  ''' The search control and its text box are separate fields, and the search button stands
	  ''' beside them.
	  ''' </summary>
	  Protected PropertyTaskSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
      Protected PropertyTaskSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
	  Protected PropertyTaskSearchButton As ThemeButton
      Protected IdLabel As BaseClasses.Web.UI.WebControls.Literal
	  ''' <summary>
	  ''' Each filter control owns a DropDownList field; only Id and TaskDescription have filters,
	  ''' Date has none.
	  ''' </summary>
	  Protected IdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Protected IdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
      Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
	  Protected TaskDescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Protected TaskDescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
	  Protected PropertyTaskNewButton As ThemeButton
	  Protected PropertyTaskEditButton As ThemeButton
	  Protected PropertyTaskDeleteButton As ThemeButton
	  Protected PropertyTaskExportButton As ThemeButton
	  Protected PropertyTaskPagination As Pagination
      ''' <summary>
      ''' Each FieldSortControl is paired with a LinkButton for Id, TaskDescription and Date. Here
      ''' DateLabel is a sort control, not a plain label as on the record pages.
      ''' </summary>
      Protected IdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
      Protected IdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
      Protected TaskDescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
      Protected TaskDescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
      Protected DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
      Protected DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
      ''' <summary>
      ''' The repeater renders the table's rows; its control ID must match this field name for the
      ''' field to be set.
      ''' </summary>
      Protected PropertyTaskTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
	  ''' <summary>
	  ''' Typed from the ShowPropertyTaskTablePage controls namespace imported above.
	  ''' </summary>
	  Protected PropertyTaskTableControl As ZaldaLin.UI.Controls.ShowPropertyTaskTablePage.PropertyTaskTableControl
	  Protected PageFooter As Footer
	  Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	  Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
	  Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


    #Region "Construction and Pre_Initialization"

	  ''' <summary>
	  ''' Runs once per request, before Init.
	  ''' </summary>
	  Public Sub New()
        MyBase.New()
        Me.AddSpecialEventHookUps()
    End Sub


    #End Region

    Public Sub AddSpecialEventHookUps()
    End Sub


    ''' <summary>
    ''' Throws InvalidCastException if the profile is not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
      Get
        Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
      End Get
    End Property

    ''' <summary>
    ''' Throws InvalidCastException if the application object is not the Global.asax class.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
      Get
        Return CType(Context.ApplicationInstance, ASP.global_asax)
      End Get
    End Property

End Class
End Namespace
