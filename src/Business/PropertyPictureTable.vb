' Singleton table object for property pictures: the private constructor allows only the shared
' Instance to exist. Serialization is redirected so that a deserialized copy resolves back to that
' same Instance instead of creating a second table.
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Resources
Namespace Business
 _
<System.Serializable()>  _
Public Class PropertyPictureTable
    Inherits BasePropertyPictureTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton
    
    #Region "Member variables and Special Properties"
    Private Sub ISerializable_GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Only the helper type is written, with no field data; on deserialization the formatter
        ' builds the helper and calls its GetRealObject.
        info.SetType(GetType(PropertyPictureTable.PropertyPictureTable_SerializationHelper))
    End Sub
    
    <System.Serializable()>  _
    Private Class PropertyPictureTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference
        
        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            ' Returning the existing singleton means every deserialized reference ends up pointing
            ' at the one live table.
            Return PropertyPictureTable.Instance
        End Function
        
    End Class
    #End Region
    ' Create our singleton instance
    Public Shared ReadOnly Instance As PropertyPictureTable = New PropertyPictureTable
    
    #Region "Constructors"
    Private Sub New()
        MyBase.New
    End Sub
    
    #End Region
End Class
End Namespace
