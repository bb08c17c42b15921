' Holds the single shared table object for the garage type table and keeps it single across
' serialization. Instead of its own data, it writes a helper type that resolves back to Instance
' when read.
Namespace Business

<System.Serializable()> _
Public Class PropertyGarageTypeTable
	Inherits BasePropertyGarageTypeTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

    '
    ' Use this class to add methods and properties specific to
    ' this table.
    '


    '
    '  You should use PropertyGarageTypeTable.Instance to access the PropertyGarageTypeTable singleton
    '
    Public Shared ReadOnly Instance As PropertyGarageTypeTable = New PropertyGarageTypeTable()
	
	#Region "Serialization"
	
	Private Sub PropertyGarageTypeTable_SerializeObject(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Only the type is recorded, so deserializing yields the helper, whose GetRealObject swaps
        ' in the existing Instance.
        info.SetType(GetType(PropertyGarageTypeTable.PropertyGarageTypeTable_SerializationHelper))

    End Sub

    <Serializable()> _
    Private class PropertyGarageTypeTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return PropertyGarageTypeTable.Instance
        End Function
    End Class

    ''' <summary>
    ''' Private, so Instance is the only object this class creates.
    ''' </summary>
    Private Sub New()
		MyBase.New
	End Sub

	#End Region
	
End Class

End Namespace
