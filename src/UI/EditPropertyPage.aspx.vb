Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.EditPropertyPage, declared in its markup.
''' </summary>
Public Class EditPropertyPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class
End Namespace
