Namespace ASP
''' <summary>
''' The application class that Global.asax names; its behaviour is that of Global.
''' </summary>
Public Class global_asax
    Inherits [Global]
End Class
End Namespace
