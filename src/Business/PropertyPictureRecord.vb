' Public, serializable record type for the property-picture table; its parameterless constructor
' exposes the protected base constructor.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports System
Imports System.Web
Imports System.Web.SessionState
Imports BaseClasses.Data


#End Region

Namespace Business
    							

<Serializable()> _
Public Class PropertyPictureRecord
    Inherits BasePropertyPictureRecord
        
#Region "Class Methods."

        Public Sub New()
            MyBase.New()
        End Sub

#End Region

End Class

End Namespace
