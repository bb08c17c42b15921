' Stand-in for the data-bound control framework that ZaldaLin is written on: the base of the
' application class.
Public Class [Global]
    Inherits System.Web.HttpApplication
End Class
