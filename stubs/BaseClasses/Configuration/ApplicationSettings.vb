' Stand-in for the data-bound control framework that ZaldaLin is written on: the application's
' settings.
Imports System.Web.Security

Namespace Configuration

    Public Class ApplicationSettings
        Public Shared ReadOnly Property Current As New ApplicationSettings()

        ''' <summary>The sign-in page: the login URL of the forms authentication settings.</summary>
        Public Function SignInPageUrl() As String
            Return FormsAuthentication.LoginUrl
        End Function
    End Class

End Namespace
