' Makes PropertyTable a singleton that survives serialization. The private constructor leaves the
' shared Instance as the only object built here. Serializing writes a helper type in its place,
' and the helper hands back that existing Instance on deserialization.
Option Strict On
Imports System.Data.SqlClient
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Data

Imports ZaldaLin.Business

Namespace Business
<Serializable()> _
Public Class PropertyTable
    Inherits BasePropertyTable
    Implements System.Runtime.Serialization.ISerializable
	Implements BaseClasses.ISingleton

    #Region "Singleton Behavior"
    Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Only the helper type is recorded and no fields are stored; the formatter then asks the
        ' helper for the real object.
        info.SetType(GetType(PropertyTable_SerializationHelper))
    End Sub


    Private Sub New()

    End Sub

    Public Shared ReadOnly Instance As New PropertyTable


    <Serializable()> _
    Private Class PropertyTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return Instance
        End Function
    End Class
    #End Region
End Class
End Namespace
