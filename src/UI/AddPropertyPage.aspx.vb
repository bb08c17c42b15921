Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.AddPropertyPage, declared in its markup.
''' </summary>
Public Class AddPropertyPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class
End Namespace
