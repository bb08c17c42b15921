' Stand-in for the data-bound control framework that ZaldaLin is written on: the base of every page
' and user control. A page keeps the session's navigation history, saves its record controls, and
' goes back where the user came from.
Imports System.Web.UI
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls

Namespace Web.UI

    Public Class BaseUserControl
        Inherits System.Web.UI.UserControl
    End Class

    Public Class BasePage
        Inherits System.Web.UI.Page
        Implements IEventConsumer

        ''' <summary>The table that a table or record control works on: the one its markup names.</summary>
        Public Overridable Function GetTable(ByVal requester As IRecordComponent) As BaseTable
            Return BaseTable.CreateInstance(requester.TableName)
        End Function

        Private ReadOnly Property NavigationHistory() As List(Of String)
            Get
                If Session("NavigationHistory") Is Nothing Then Session("NavigationHistory") = New List(Of String)
                Return CType(Session("NavigationHistory"), List(Of String))
            End Get
        End Property

        Private Function IsCurrentPage(ByVal url As String) As Boolean
            Return String.Equals(url.Split("?"c)(0), Request.Path, StringComparison.OrdinalIgnoreCase)
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If Not IsPostBack Then UpdateSessionNavigationHistory()
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Adds this request's URL to the history, unless it is the last one there.</summary>
        Protected Overridable Sub UpdateSessionNavigationHistory()
            Dim history As List(Of String) = NavigationHistory
            If history.Count > 0 AndAlso history(history.Count - 1) = Request.RawUrl Then Return
            history.Add(Request.RawUrl)
        End Sub

        Public Sub RemoveCurrentRequestFromSessionNavigationHistory()
            Dim history As List(Of String) = NavigationHistory
            While history.Count > 0 AndAlso IsCurrentPage(history(history.Count - 1))
                history.RemoveAt(history.Count - 1)
            End While
        End Sub

        ''' <summary>Goes to the page the user came to this one from, or to the start page.</summary>
        Public Sub RedirectBack(ByVal endResponse As Boolean)
            RemoveCurrentRequestFromSessionNavigationHistory()
            Dim history As List(Of String) = NavigationHistory
            Response.Redirect(If(history.Count > 0, history(history.Count - 1), "~/"), endResponse)
        End Sub

        Public Overridable Sub OnApplicationEvent(ByVal args As ApplicationEventArgs) Implements IEventConsumer.OnApplicationEvent
            Select Case args.EventType
                Case ApplicationEventArgs.EventTypes.Save
                    SaveData()
                Case ApplicationEventArgs.EventTypes.Cancel, ApplicationEventArgs.EventTypes.Back
                    RedirectBack(False)
                Case ApplicationEventArgs.EventTypes.Redirect
                    Response.Redirect(args.RedirectUrl, False)
            End Select
        End Sub

        ''' <summary>
        ''' Validates the page, then saves its record controls, and the rows of their tables, in one
        ''' transaction, and goes back. A failure shows its message and saves nothing.
        ''' </summary>
        Protected Overridable Sub SaveData()
            Validate()
            If Not IsValid Then Return
            Dim recordControls As List(Of RecordControl) = MiscUtils.FindControls(Of RecordControl, RecordControl)(Me)
            If recordControls.Count = 0 Then Return
            SystemUtils.shouldRollBackTransaction = False
            recordControls(0).GetTable().DataAdapter.BeginTransaction()
            Try
                For Each rc As RecordControl In recordControls
                    rc.SaveData()
                Next
            Catch ex As Exception
                SystemUtils.shouldRollBackTransaction = True
                ShowError(ex.Message)
            Finally
                MicrosoftDynamicSQLAdapter.EndTransaction(Not SystemUtils.shouldRollBackTransaction)
            End Try
            If Not SystemUtils.shouldRollBackTransaction Then RedirectBack(False)
        End Sub

        ''' <summary>Shows the message in the page's validation summary.</summary>
        Public Sub ShowError(ByVal message As String)
            Validators.Add(New System.Web.UI.WebControls.CustomValidator With {.IsValid = False, .ErrorMessage = message})
        End Sub
    End Class

End Namespace
