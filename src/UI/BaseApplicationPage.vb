Option Strict On
Imports System
Imports System.Web
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.Business

Namespace UI

''' <summary>
''' All Pages in this Application extend this BaseApplicationPage, which extends the BasePage class.
''' </summary>
''' <remarks>
''' Add your application-wide methods to this class.  You can override the Page methods here.
''' </remarks>
Public Class BaseApplicationPage
    Inherits BasePage

    ''' <summary>
    ''' This is the Page_Load method.  The page is data bound on its first load.
    ''' </summary>
    ''' <param name="sender">Normal .NET event sender</param>
    ''' <param name="e">Normal .NET event arguments</param>
    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binding only on the first request keeps the values restored from view state on postback;
        ' rebinding then would overwrite what the user entered.
        If Not (Me.IsPostBack) Then
            Me.DataBind()
        End If
    End Sub

End Class

End Namespace
