Option Strict Off
Option Explicit On

Imports BaseClasses.Utils
Imports BaseClasses
Imports BaseClasses.Web
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Configuration

Imports ZaldaLin.Business

Namespace UI

  Public Class SignIn_Control
    Inherits BaseApplicationUserControl
    Implements BaseClasses.IEventConsumer, ISignIn_Control

    Protected Const ERR_INVALID_LOGIN_INFO As String = "Invalid login information.<br>Please enter a valid user name and password."
    Protected Const ERR_INTERNAL_ERROR As String = "Login failed due to an internal error."
    Private Const INVALID_USER_INFO As Int32 = -2147467259

    Public Delegate Sub LoginFailedHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub LoginSucceededHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ' following part can be re-written in the derived class
    Public Event LoginSucceeded As LoginSucceededHandler
    Public Event LoginFailed As LoginFailedHandler

    Protected LoginMsg As BaseClasses.Web.UI.WebControls.Label
    Protected UserName As BaseClasses.Web.UI.WebControls.TextBox
    Protected RequiredFieldValidator1 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected Password As BaseClasses.Web.UI.WebControls.TextBox
    Protected RequiredFieldValidator2 As System.Web.UI.WebControls.RequiredFieldValidator

    ' user can set the Success URL
    Private _successURL As String

    Public Property SuccessURL() As String
      Get
        Return _successURL
      End Get
      Set(ByVal value As String)
        _successURL = value
      End Set
    End Property

    ' user can pass the name of a parameter that will contain the URL to go to on success
    Private _successURLParm As String

    Public Property SuccessURLParam() As String
      Get
        Return _successURLParm
      End Get
      Set(ByVal value As String)
        _successURLParm = value
      End Set
    End Property

    Public Overridable Sub OnApplicationEvent(ByVal args As ApplicationEventArgs) Implements BaseClasses.IEventConsumer.OnApplicationEvent
      Select Case args.EventType
        Case ApplicationEventArgs.EventTypes.CustomEvent
            Select Case StringUtils.InvariantUCase(args.CustomEventName)
                Case "LOGIN"
                ' don't use button's CausesValidation property, because when there are other
                ' ValidationSummary on the page, it would cause the sign-in fail.
                If Not args.RedirectUrl Is Nothing AndAlso args.RedirectUrl <> "" Then
                    'redirect to success page is different from  current page
                    Login(False)
                Else
                    Login(True)
                End If
            End Select

        Case ApplicationEventArgs.EventTypes.ClearDataContent
          Reset()
      End Select
    End Sub

    ' we need to pass the current app viewstate values to their counterparts in the runtime state
    Protected Overrides Sub LoadViewState(ByVal savedState As Object)
      MyBase.LoadViewState(savedState)
      SuccessURL = ViewState("SuccessURL")
      SuccessURLParam = ViewState("SuccessURLParam")
    End Sub

    Protected Overrides Function SaveViewState() As Object
      ViewState("SuccessURL") = SuccessURL
      ViewState("SuccessURLParam") = SuccessURLParam
      Return MyBase.SaveViewState()
    End Function

    Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
      MyBase.OnDataBinding(e)

      Dim errMsg As String = Request.QueryString("Message")
      UserName.Text = Request.QueryString("UserName")
      ' only show the 'success url' if there is no error message
      If Not SuccessURLParam Is Nothing AndAlso Not SuccessURLParam.Trim().Length = 0 Then
        SuccessURL = Request.QueryString(SuccessURLParam.Trim())
        If Not SuccessURL Is Nothing Then
          SuccessURL = SuccessURL.Trim()
        End If
      End If
      If errMsg <> "" Then
        LoginMsg.Text = Server.HtmlEncode(errMsg).Replace("&lt;br&gt;", "<br>")
      ElseIf SuccessURL <> "" Then 'no error means auto-login
        LoginMsg.Text = "You do not have a valid session.<br> Please sign in to continue."
      Else 'no error means auto-login fail
        LoginMsg.Text = "Enter your user name and password to sign in."
      End If
    End Sub


    Protected Overridable Sub Login(ByVal bRedirectOnSuccess As Boolean)
      Dim loginName As String = Me.UserName.Text
      Dim loginPassword As String = Me.Password.Text
      Dim message As String = ""

      If loginName = "" OrElse loginPassword = "" Then
        ProcessLoginFailed(ERR_INVALID_LOGIN_INFO, loginName)
      End If

      Dim clientAddress As String = Request.ServerVariables("REMOTE_ADDR") & " (HTML)"
      ' initialize successful to false
      Dim success As Boolean = False

      Try
        success = SystemUtils.SetLoginInfo(loginName, loginPassword, message)
      Catch exc As System.Threading.ThreadAbortException
        Throw
      Catch
        ProcessLoginFailed(ERR_INTERNAL_ERROR, "")
      End Try

      If success Then
        'event is raised only when login is successful
        RaiseEvent LoginSucceeded(Me, New EventArgs)

        If bRedirectOnSuccess Then
          RedirectOnSuccess()
        End If
      Else
        ' if there is a message, use it.
        If Not (message Is Nothing OrElse message = "") Then
          ProcessLoginFailed(message, loginName)
        Else
          ' User not found
          ProcessLoginFailed(ERR_INVALID_LOGIN_INFO, loginName)
        End If
      End If
    End Sub

    Protected Overridable Sub RedirectOnSuccess()
      If Not SuccessURL Is Nothing AndAlso SuccessURL.Trim().Length > 0 AndAlso IsLocalUrl(SuccessURL.Trim()) Then
        Response.Redirect(SuccessURL)
      Else
        DirectCast(Page, BaseClasses.Web.UI.BasePage).RedirectBack(True)
      End If
    End Sub

    Private Function IsLocalUrl(ByVal url As String) As Boolean
      Dim target As Uri = Nothing
      If Not Uri.TryCreate(url, UriKind.RelativeOrAbsolute, target) Then
        Return False
      End If
      If target.IsAbsoluteUri Then
        Return (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) AndAlso _
          String.Equals(target.Authority, Request.Url.Authority, StringComparison.OrdinalIgnoreCase)
      End If
      Return Not (url.StartsWith("//") OrElse url.StartsWith("/\") OrElse url.StartsWith("\"))
    End Function

    Private Sub Reset()
    End Sub

    Protected Sub ProcessLoginFailed(ByVal message As String, ByVal loginName As String)
      RaiseEvent LoginFailed(Me, New EventArgs)
      Dim url As String = BaseClasses.Configuration.ApplicationSettings.Current.SignInPageUrl() & "?message=" & _
      Server.UrlEncode(message)

      If Not SuccessURLParam Is Nothing AndAlso Not SuccessURLParam.Trim().Length = 0 Then
        url = url & "&" & SuccessURLParam & "=" & Server.UrlEncode(SuccessURL)
      End If

      'add user name for convenient
      If (Not loginName Is Nothing) AndAlso loginName.Trim() <> "" Then
        url &= "&UserName=" & Server.UrlEncode(loginName.Trim())
      End If

      'use current mode
      url = url & "&mode=yes"

      'rollback the current transaction
      SystemUtils.shouldRollBackTransaction = True

      'remove current page request record from the navigation history
      DirectCast(Page, BaseClasses.Web.UI.BasePage).RemoveCurrentRequestFromSessionNavigationHistory()

      ' redirect the browser to the login page
      Response.Redirect(url)

      ' finished with the current request, so do not execute anything after this.
      Response.End()
    End Sub

    Public Sub New()
      MyBase.New()
    End Sub

  End Class

End Namespace
