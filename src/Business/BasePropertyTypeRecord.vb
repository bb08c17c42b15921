' Typed accessors for one row of the property-type table: an integer Id0 key and a Type string.
' Each accessor looks up its column on the shared TableUtils object and reads or writes through
' the inherited GetValue, SetValue or SetString. Unlike the garage-type record, Id0 here is
' writable, with overloads for ColumnValue, String, Double, Decimal and Long as well as the
' Integer property. PropertyTypeRecord is the concrete serializable class that the property-type
' table names as its record class and casts its results to.
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Resources
Namespace Business
 _
Public Class BasePropertyTypeRecord
    Inherits BaseClasses.Data.PrimaryKeyRecord
    
    ''' <summary>
    ''' One table object for all instances; the accessors below take their column objects from it,
    ''' so a record and the table always agree on which column is which.
    ''' </summary>
    Public Shared ReadOnly TableUtils As PropertyTypeTable = PropertyTypeTable.Instance
    
    Protected Sub New()
        MyBase.New(PropertyTypeRecord.TableUtils)
    End Sub
    
    Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
        MyBase.New(record, PropertyTypeRecord.TableUtils)
    End Sub
    
    #Region "Convenience methods to get/set values of fields"
    Public Overloads Function GetId0Value() As BaseClasses.Data.ColumnValue
        Dim column As BaseColumn = TableUtils.Id0Column
        Return Me.GetValue(column)
    End Function
    
    Public Overloads Function GetId0FieldValue() As Integer
        Dim column As BaseColumn = TableUtils.Id0Column
        Return Me.GetValue(column).ToInt32
    End Function
    
    Public Overloads Sub SetId0FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
        Dim column As BaseColumn = TableUtils.Id0Column
        Me.SetValue(val, column)
    End Sub
    
    ''' <summary>
    ''' The text goes to the inherited SetString unchanged, leaving any conversion to the base
    ''' class, whereas the numeric overloads wrap their value in a ColumnValue first.
    ''' </summary>
    Public Overloads Sub SetId0FieldValue(ByVal val As String)
        Dim column As BaseColumn = TableUtils.Id0Column
        Me.SetString(val, column)
    End Sub
    
    ''' <summary>
    ''' Double, Decimal and Long each have their own overload, so a caller's numeric value is
    ''' wrapped in a ColumnValue without an implicit conversion to another numeric type first.
    ''' </summary>
    Public Overloads Sub SetId0FieldValue(ByVal val As Double)
        Dim column As BaseColumn = TableUtils.Id0Column
        Dim colVal As ColumnValue = New ColumnValue(val)
        Me.SetValue(colVal, column)
    End Sub
    
    Public Overloads Sub SetId0FieldValue(ByVal val As Decimal)
        Dim column As BaseColumn = TableUtils.Id0Column
        Dim colVal As ColumnValue = New ColumnValue(val)
        Me.SetValue(colVal, column)
    End Sub
    
    Public Overloads Sub SetId0FieldValue(ByVal val As Long)
        Dim column As BaseColumn = TableUtils.Id0Column
        Dim colVal As ColumnValue = New ColumnValue(val)
        Me.SetValue(colVal, column)
    End Sub
    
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
    ''' The getter goes through ColumnValue.ToInt32, and the setter wraps the Integer in a new
    ''' ColumnValue before storing it in the Id0 column.
    ''' </summary>
    Public Property Id0() As Integer
        Get
            Dim column As BaseColumn = TableUtils.Id0Column
            Return Me.GetValue(column).ToInt32
        End Get
        Set
            Dim column As BaseColumn = TableUtils.Id0Column
            Dim colVal As ColumnValue = New ColumnValue(value)
            Me.SetValue(colVal, column)
        End Set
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

''' <summary>
''' Marked serializable so that record instances can be serialized, and it exposes the protected
''' base constructor as a public parameterless one.
''' </summary>
<System.Serializable()>  _
Public Class PropertyTypeRecord
    Inherits BasePropertyTypeRecord
    
    Public Sub New()
        MyBase.New
    End Sub
End Class
End Namespace
