Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.ShowPropertyPage, declared in its markup.
''' </summary>
Public Class ShowPropertyPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class
End Namespace
