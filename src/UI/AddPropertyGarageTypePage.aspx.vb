Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.AddPropertyGarageTypePage, declared in its markup.
''' </summary>
Public Class AddPropertyGarageTypePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState
End Class
End Namespace
