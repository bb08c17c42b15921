' Code-behind for a page that changes one property task, with the same three inputs and validator
' groups as the add page: Id1 as a drop-down, TaskDescription and Date1 as text boxes. Save and
' Cancel buttons sit around a PropertyTaskRecordControl. Binding happens once, on the first
' request, through BaseApplicationPage. The class itself only wires construction and exposes the
' profile and application object.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.Business

Imports ZaldaLin.UI.Controls.EditPropertyTaskPage

#End Region

Namespace UI

''' <summary>
''' Session state stays writable for this page because of IRequiresSessionState.
''' </summary>
Public Class EditPropertyTaskPage
        Inherits BaseApplicationPage
	  Implements System.Web.SessionState.IRequiresSessionState

      ''' <summary>
      ''' Markup controls fill these fields by matching ID, so field names and control IDs must
      ''' change together.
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
      ''' <summary>
      ''' Only the two free-text inputs, TaskDescription and Date1, get a TextBoxMaxLengthValidator;
      ''' Id1 takes its value from a list.
      ''' </summary>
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
	  ''' This type comes from the EditPropertyTaskPage controls namespace imported above, so it is
	  ''' a different class from the add page's same-named control.
	  ''' </summary>
	  Protected PropertyTaskRecordControl As ZaldaLin.UI.Controls.EditPropertyTaskPage.PropertyTaskRecordControl
	  Protected SaveButton As ThemeButton
	  Protected CancelButton As ThemeButton
	  Protected PageFooter As Footer
	  Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
	  Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
	  Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl


#Region "Construction and Pre_Initialization"

   ''' <summary>
   ''' ASP.NET builds a new page object for each request, so this constructor and its hook-up call
   ''' run once per request.
   ''' </summary>
   Public Sub New()
    MyBase.New()
    Me.AddSpecialEventHookUps()
   End Sub


#End Region

    Public Sub AddSpecialEventHookUps()
    End Sub


    ''' <summary>
    ''' The cast fails with InvalidCastException when the current profile is not a DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
      Get
        Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
      End Get
    End Property

    ''' <summary>
    ''' This gives typed access to the Global.asax class; the cast throws if the application object
    ''' is of another type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
      Get
        Return CType(Context.ApplicationInstance, ASP.global_asax)
      End Get
    End Property

End Class
End Namespace
