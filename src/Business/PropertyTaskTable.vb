' Supplies PropertyTaskTable.Instance, the singleton that the shared helpers in
' BasePropertyTaskTable query, and makes serialization hand back that same object rather than a
' copy.
Namespace Business

<System.Serializable()> _
Public Class PropertyTaskTable
	Inherits BasePropertyTaskTable
    Implements System.Runtime.Serialization.ISerializable, BaseClasses.ISingleton

    '
    ' Use this class to add methods and properties specific to
    ' this table.
    '


    '
    '  You should use PropertyTaskTable.Instance to access the PropertyTaskTable singleton
    '
    Public Shared ReadOnly Instance As PropertyTaskTable = New PropertyTaskTable()
	
	#Region "Serialization"
	
	Private Sub PropertyTaskTable_SerializeObject(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        ' Writing only the helper type means a deserialized stream carries no table state;
        ' GetRealObject then returns Instance.
        info.SetType(GetType(PropertyTaskTable.PropertyTaskTable_SerializationHelper))

    End Sub

    <Serializable()> _
    Private class PropertyTaskTable_SerializationHelper
        Implements System.Runtime.Serialization.IObjectReference

        Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
            Return PropertyTaskTable.Instance
        End Function
    End Class

    ''' <summary>
    ''' The private constructor runs the base Initialize, so the column layout is loaded when
    ''' Instance is created.
    ''' </summary>
    Private Sub New()
		MyBase.New
	End Sub

	#End Region
	
End Class

End Namespace
