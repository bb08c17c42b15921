' Typed accessors for one row of the garage-type table: an integer Id0 key and a Type string. Each
' getter and setter finds its column on the shared TableUtils table object and reads or writes
' through the inherited GetValue and SetValue. Column lookup is left to the table, so this class
' never depends on column positions. Id0 can only be read here, while Type can be read and
' written. PropertyGarageTypeRecord is the concrete serializable type with a public constructor.
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Resources
Namespace Business
 _
Public Class BasePropertyGarageTypeRecord
    Inherits BaseClasses.Data.PrimaryKeyRecord
    
    ''' <summary>
    ''' Shared by every record instance, and handed to the base in both constructors, so each record
    ''' and each accessor works against the same table definition and its column objects.
    ''' </summary>
    Public Shared ReadOnly TableUtils As PropertyGarageTypeTable = PropertyGarageTypeTable.Instance
    
    Protected Sub New()
        ' PropertyGarageTypeRecord.TableUtils is the shared field inherited from this class, so
        ' both spellings reach the same object.
        MyBase.New(PropertyGarageTypeRecord.TableUtils)
    End Sub
    
    Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
        MyBase.New(record, PropertyGarageTypeRecord.TableUtils)
    End Sub
    
    #Region "Convenience methods to get/set values of fields"
    Public Overloads Function GetId0Value() As BaseClasses.Data.ColumnValue
        Dim column As BaseColumn = TableUtils.Id0Column
        Return Me.GetValue(column)
    End Function
    
    Public Overloads Function GetId0FieldValue() As Integer
        Dim column As BaseColumn = TableUtils.Id0Column
        ' Converts through ColumnValue.ToInt32; use GetId0Value when the raw column value is
        ' needed instead of a plain Integer.
        Return Me.GetValue(column).ToInt32
    End Function
    
    Public Overloads Function GetTypeValue() As BaseClasses.Data.ColumnValue
        Dim column As BaseColumn = TableUtils.TypeColumn
        Return Me.GetValue(column)
    End Function
    
    Public Overloads Function GetTypeFieldValue() As String
        Dim column As BaseColumn = TableUtils.TypeColumn
        Return Me.GetValue(column).ToString
    End Function
    
    Public Overloads Sub SetTypeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Dim column As BaseColumn = TableUtils.TypeColumn
        Me.SetValue(val, column)
    End Sub
    
    Public Overloads Sub SetTypeFieldValue(ByVal val As String)
        Dim column As BaseColumn = TableUtils.TypeColumn
        Dim colVal As ColumnValue = New ColumnValue(val)
        Me.SetValue(colVal, column)
    End Sub
    #End Region
    
    #Region "Convenience methods to get field names"
    ''' <summary>
    ''' No setter is offered, so callers cannot change the key through this record's accessors.
    ''' </summary>
    Public ReadOnly Property Id0() As Integer
        Get
            Dim column As BaseColumn = TableUtils.Id0Column
            Return Me.GetValue(column).ToInt32
        End Get
    End Property
    
    Public Property Type() As String
        Get
            Dim column As BaseColumn = TableUtils.TypeColumn
            Return Me.GetValue(column).ToString
        End Get
        Set
            Dim column As BaseColumn = TableUtils.TypeColumn
            Dim colVal As ColumnValue = New ColumnValue(value)
            Me.SetValue(colVal, column)
        End Set
    End Property
    #End Region
End Class

<System.Serializable()>  _
Public Class PropertyGarageTypeRecord
    Inherits BasePropertyGarageTypeRecord
    
    Public Sub New()
        MyBase.New
    End Sub
End Class
End Namespace
