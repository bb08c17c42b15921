Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.EditPropertyGarageTypePage, declared in its markup.
''' </summary>
Public Class EditPropertyGarageTypePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class
End Namespace
