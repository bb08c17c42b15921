' Stand-in for the data-bound control framework that ZaldaLin is written on: the events that buttons
' and search boxes raise, and their delivery to the controls that consume them.
Imports System.Web
Imports System.Web.UI

Public Delegate Sub ApplicationEventHandler(ByVal args As ApplicationEventArgs)

''' <summary>
''' An event of the application. It goes first to the consumers registered for its source, then up
''' the source's ancestors that consume events, until one of them marks it handled.
''' </summary>
Public Class ApplicationEventArgs
    Inherits EventArgs

    Public Enum EventTypes
        None
        CustomEvent
        ClearDataContent
        Save
        Cancel
        Back
        Redirect
        AddRecord
        DeleteSelected
        Export
        Search
        Sort
        FirstPage
        PreviousPage
        NextPage
        LastPage
        PageSize
    End Enum

    Public Property EventType As EventTypes
    Public Property CustomEventName As String
    Public Property RedirectUrl As String
    Public Property EventSource As Control
    Public Property Handled As Boolean

    Public Sub New(ByVal eventType As EventTypes, ByVal source As Control)
        Me.EventType = eventType
        EventSource = source
    End Sub

    Private Class Registration
        Public Consumer As IEventConsumer
        Public Source As Control
        Public Bubble As Boolean
    End Class

    Private Shared Function Registrations() As List(Of Registration)
        Dim items As IDictionary = HttpContext.Current.Items
        If items("ApplicationEventConsumers") Is Nothing Then items("ApplicationEventConsumers") = New List(Of Registration)
        Return CType(items("ApplicationEventConsumers"), List(Of Registration))
    End Function

    ''' <summary>For this request, the consumer gets the events that the source raises.</summary>
    Public Shared Sub RegisterEventConsumer(ByVal consumer As IEventConsumer, ByVal source As Control, ByVal bubble As Boolean)
        Registrations().Add(New Registration With {.Consumer = consumer, .Source = source, .Bubble = bubble})
    End Sub

    ''' <summary>The controls whose events the consumer has been registered for.</summary>
    Public Shared Function GetRegisteredSources(ByVal consumer As IEventConsumer) As List(Of Control)
        Return Registrations().Where(Function(r) r.Consumer Is consumer).Select(Function(r) r.Source).ToList()
    End Function

    ''' <summary>Delivers the event to its registered consumers, then up the source's ancestors.</summary>
    Public Sub Raise()
        For Each r As Registration In Registrations().Where(Function(reg) reg.Source Is EventSource).ToList()
            r.Consumer.OnApplicationEvent(Me)
            If Not r.Bubble Then Handled = True
        Next
        Dim c As Control = EventSource.Parent
        While c IsNot Nothing AndAlso Not Handled
            If TypeOf c Is IEventConsumer Then CType(c, IEventConsumer).OnApplicationEvent(Me)
            c = c.Parent
        End While
    End Sub
End Class
