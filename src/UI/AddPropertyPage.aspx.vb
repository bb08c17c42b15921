Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.AddPropertyPage, declared in its markup.
''' </summary>
Public Class AddPropertyPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

End Class
End Namespace
