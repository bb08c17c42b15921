' Keeps PropertyTypeTable a single instance even across serialization. The object writes a helper
' type in its own place, and on deserialization that helper resolves back to the shared Instance.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports System
Imports System.Web
Imports System.Web.SessionState
Imports System.Runtime.Serialization
Imports BaseClasses.Data


#End Region

Namespace Business
    							

<Serializable()> _
Public Class PropertyTypeTable
    Inherits BasePropertyTypeTable
    Implements ISerializable, BaseClasses.ISingleton
    Private Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
        ' Records only the helper type and no field data, so none of this object's state is
        ' serialized.
        info.SetType(GetType(PropertyTypeTable_SerializationHelper))
    End Sub

    <Serializable()> _
    Private Class PropertyTypeTable_SerializationHelper
        Implements IObjectReference

        ''' <summary>
        ''' The formatter calls this after deserializing, so every deserialized reference becomes
        ''' the existing Instance.
        ''' </summary>
        Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
            Return Instance
        End Function
    End Class

    ' Prevent the creation of additional instances.
    Private Sub New()
        MyBase.New()
    End Sub
    ' Make a shared variable that contain an instance of PropertyTypeTable.
    Public Shared ReadOnly Instance As PropertyTypeTable = New PropertyTypeTable()
    
End Class

End Namespace
