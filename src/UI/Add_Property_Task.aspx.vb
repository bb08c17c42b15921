' Code-behind for a page that enters one property task through three inputs, a drop-down for Id1
' and text boxes for TaskDescription and Date1, each with its own validators, plus Save and Cancel
' buttons. The class adds no data logic: BaseApplicationPage data-binds the page on the first,
' non-postback request. The constructor calls AddSpecialEventHookUps, and two read-only properties
' give typed access to the request's profile and application object.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.Business

Imports ZaldaLin.UI.Controls.AddPropertyTaskPage

#End Region

Namespace UI

''' <summary>
''' IRequiresSessionState gives this handler read and write session access. Through
''' BaseApplicationPage, DataBind runs only while IsPostBack is False.
''' </summary>
Public Class AddPropertyTaskPage
        Inherits BaseApplicationPage
	  Implements System.Web.SessionState.IRequiresSessionState

      ''' <summary>
      ''' ASP.NET assigns each protected field the markup control whose ID matches the field name;
      ''' if an ID is renamed or removed in the markup, that field stays Nothing.
      ''' </summary>
      Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
	  Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
      Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
      Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
      Protected PageHeader As Header
	  Protected Menu As Menu
      Protected PropertyTaskDialogIcon As BaseClasses.Web.UI.WebControls.Image
	  Protected PropertyTaskDialogTitle As BaseClasses.Web.UI.WebControls.Literal
      Protected IdLabel As BaseClasses.Web.UI.WebControls.Literal
      Protected Id1 As BaseClasses.Web.UI.WebControls.FieldValueDropDown
      Protected Id1RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Protected Id1FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Protected Id1RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Protected Id1CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
      Protected Id1FvLlsHyperLink As FvLlsHyperLink
      Protected TaskDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
      Protected TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Protected TaskDescriptionRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Protected TaskDescriptionTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Protected TaskDescriptionFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Protected TaskDescriptionRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Protected TaskDescriptionCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
      Protected DateLabel As BaseClasses.Web.UI.WebControls.Literal
      Protected Date1 As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Protected Date1RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Protected Date1TextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Protected Date1FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Protected Date1RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Protected Date1CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
      Protected Date1FvDsHyperLink As FvDsHyperLink
	  ''' <summary>
	  ''' The AddPropertyTaskPage controls namespace imported above supplies this type, not the edit
	  ''' or show variant that shares its class name.
	  ''' </summary>
	  Protected PropertyTaskRecordControl As ZaldaLin.UI.Controls.AddPropertyTaskPage.PropertyTaskRecordControl
	  Protected SaveButton As ThemeButton
	  Protected CancelButton As ThemeButton
	  Protected PageFooter As Footer
	  Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	  Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
	  Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


    #Region "Construction and Pre_Initialization"

	  ''' <summary>
	  ''' Runs before Init, so anything AddSpecialEventHookUps attaches is in place before the first
	  ''' page event fires.
	  ''' </summary>
	  Public Sub New()
        MyBase.New()
        Me.AddSpecialEventHookUps()
    End Sub


    #End Region

#Region "Postback and Data Binding handlers"

    #Region "Page Population, Paging, Sorting"

    #End Region

    #Region "Overridden Methods"

        #Region "InitializeComponent"

    #End Region

        #Region "GetSQLCommentString"

    #End Region

        #Region "ApplyDisplaySettings"

    #End Region
		
        #Region "CreateValidators"

    #End Region

        #Region "ReadRequestParams"

    #End Region

        #Region "HasParentRecord"

    #End Region


        #Region "BeforeApplyDisplaySettings"

    #End Region

        #Region "AfterApplyDisplaySettings"

    #End Region

    #End Region

    #End Region

    Public Sub AddSpecialEventHookUps()
    End Sub


    ''' <summary>
    ''' CType throws InvalidCastException if the request's profile object is not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
      Get
        Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
      End Get
    End Property

    ''' <summary>
    ''' ASP.global_asax is the class ASP.NET builds from Global.asax; the cast throws
    ''' InvalidCastException if the running application object is of another type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
      Get
        Return CType(Context.ApplicationInstance, ASP.global_asax)
      End Get
    End Property

End Class
End Namespace
