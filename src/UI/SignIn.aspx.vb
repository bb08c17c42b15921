Namespace UI

''' <summary>
''' The sign-in page: it holds the SignIn_Control, which signs the user in and goes on to the page
''' named by the ReturnUrl parameter, or back.
''' </summary>
Public Class SignIn
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class
End Namespace
