' Gives typed access to the profile and application object of a page that lists property types;
' its constructor calls an empty method, so construction attaches no extra event handlers.
Namespace UI

Partial Public Class ShowPropertyTypeTablePage
  Inherits ZaldaLin.UI.BaseApplicationPage

#Region "Section 1: Do not modify this section."
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property
#End Region

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Overloads Sub AddSpecialEventHookUps()

    End Sub

End Class
End Namespace
