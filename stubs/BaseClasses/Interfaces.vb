' Stand-in for the data-bound control framework that ZaldaLin is written on: the shared interfaces.
Imports BaseClasses.Data

''' <summary>Marks a table class that is reached through its one shared Instance.</summary>
Public Interface ISingleton
End Interface

''' <summary>One row of a table, read and written through its columns.</summary>
Public Interface IRecord
    ReadOnly Property TableAccess() As BaseTable
    Function GetValue(ByVal column As BaseColumn) As ColumnValue
    Sub SetValue(ByVal value As ColumnValue, ByVal column As BaseColumn)
    Function GetString(ByVal column As BaseColumn) As String
    Sub SetString(ByVal text As String, ByVal column As BaseColumn)
    Sub Save()
    Sub Delete()
End Interface

''' <summary>A record that has a primary key.</summary>
Public Interface IPrimaryKeyRecord
    Inherits IRecord
    Sub Create()
    Function GetID() As KeyValue
End Interface

''' <summary>A control that shows or edits records of one table.</summary>
Public Interface IRecordComponent
    ReadOnly Property TableName() As String
End Interface

''' <summary>A control that can hand over the record it shows.</summary>
Public Interface IRecordSource
    Function GetRecordData(ByVal readWrite As Boolean) As IRecord
End Interface

''' <summary>A control that acts on the events that buttons and other controls raise.</summary>
Public Interface IEventConsumer
    Sub OnApplicationEvent(ByVal args As ApplicationEventArgs)
End Interface
