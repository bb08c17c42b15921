Namespace UI

''' <summary>
''' The page's controls are those of UI.Controls.ShowPropertyPage, declared in its markup.
''' </summary>
Public Class ShowPropertyPage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

End Class
End Namespace
