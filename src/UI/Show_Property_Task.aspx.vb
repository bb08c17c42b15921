' Code-behind for a read-only page showing one property task. Id1, TaskDescription and Date1
' appear as FieldValueLiteral controls inside a PropertyTaskRecordControl, with no validators, and
' a single OK button closes the page. BaseApplicationPage binds the page on its first request.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.Business

Imports ZaldaLin.UI.Controls.ShowPropertyTaskPage

#End Region

Namespace UI

Public Class ShowPropertyTaskPage
        Inherits BaseApplicationPage
	  Implements System.Web.SessionState.IRequiresSessionState

      Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
	  Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
      Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
      Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
      Protected PageHeader As Header
	  Protected Menu As Menu
      Protected PropertyTaskDialogIcon As BaseClasses.Web.UI.WebControls.Image
	  Protected PropertyTaskDialogTitle As BaseClasses.Web.UI.WebControls.Literal
      Protected IdLabel As BaseClasses.Web.UI.WebControls.Literal
      ''' <summary>
      ''' Each value is shown as a literal, not an input, so this page offers nothing to edit or
      ''' validate.
      ''' </summary>
      Protected Id1 As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
      Protected TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Protected DateLabel As BaseClasses.Web.UI.WebControls.Literal
      Protected Date1 As BaseClasses.Web.UI.WebControls.FieldValueLiteral
	  ''' <summary>
	  ''' Typed from the ShowPropertyTaskPage controls namespace imported above.
	  ''' </summary>
	  Protected PropertyTaskRecordControl As ZaldaLin.UI.Controls.ShowPropertyTaskPage.PropertyTaskRecordControl
	  Protected OKButton As ThemeButton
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
