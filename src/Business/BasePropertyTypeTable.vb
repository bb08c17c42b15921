' Table class for property types that ties an XML table definition, a record class and a SQL
' Server data adapter together. Initialize builds the definition, records the connection name,
' then creates the adapter and copies that name to it, in that order. The column properties read
' the definition's ColumnList by position. The shared helpers turn a where string into a SqlFilter
' only when it is not blank, and then delegate to the PropertyTypeTable singleton. Instance
' methods fetch or create single records.
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Namespace Business
 _
<System.Serializable()>  _
Public Class BasePropertyTypeTable
    Inherits PrimaryKeyTable
    
    ''' <summary>
    ''' Set by a field initializer, which in VB runs before the rest of the constructor, so the text
    ''' is ready when the constructor calls Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = PropertyTypeDefinition.GetXMLString
    
    #Region "Member variables and Special Properties"
    #End Region
    
    #Region "Constructors"
    Protected Sub New()
        Initialize
    End Sub
    
    Protected Overridable Sub Initialize()
        Dim tableDef As XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)
        Me.TableDefinition = New TableDefinition
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyTypeTable")
        ' Fills TableDefinition from the XML; the column properties below index this definition's
        ' ColumnList, so column order in the definition decides which column is Id0 and which is
        ' Type.
        tableDef.InitializeTableDefinition(Me.TableDefinition)
        Me.ConnectionName = tableDef.GetConnectionName
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyTypeRecord")
        Me.ApplicationName = "App_Code"
        ' ConnectionName was set just above, so the new adapter gets the same connection name; the
        ' cast reaches ConnectionName on the concrete adapter type before its metadata is attached
        ' to the definition.
        Me.DataAdapter = New ZaldaLin.Data.PropertyTypeSqlTable
        CType(Me.DataAdapter,  _
                ZaldaLin.Data.PropertyTypeSqlTable).ConnectionName = Me.ConnectionName
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub
    
    #End Region
    
    #Region "Convenience methods to get field names"
    Public ReadOnly Property Id0Column() As NumberColumn
        Get
            ' CType on a reference throws InvalidCastException if the first column in the list is
            ' not a NumberColumn; TypeColumn makes the same check for StringColumn at position 1.
            Return (CType(Me.TableDefinition.ColumnList(0),NumberColumn))
        End Get
    End Property
    
    ''' <summary>
    ''' Shared, so it resolves the name through the singleton and no table instance is needed.
    ''' </summary>
    Public Shared ReadOnly Property Id0Name() As String
        Get
            Return PropertyTypeTable.Instance.Id0Column.UniqueName
        End Get
    End Property
    
    Public ReadOnly Property TypeColumn() As StringColumn
        Get
            Return (CType(Me.TableDefinition.ColumnList(1),StringColumn))
        End Get
    End Property
    
    Public Shared ReadOnly Property TypeName() As String
        Get
            Return PropertyTypeTable.Instance.TypeColumn.UniqueName
        End Get
    End Property
    
    #End Region
    
    
    #Region "GetRecord methods"
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As PropertyTypeRecord
        Return CType(Me.GetRecordData(id, bMutable),PropertyTypeRecord)
    End Function
    
    Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As PropertyTypeRecord
        Return CType(Me.GetRecordData(id, bMutable),PropertyTypeRecord)
    End Function
    
    ''' <summary>
    ''' Both values are passed as strings to SetString, and Create is called before GetID so the
    ''' returned key belongs to the created record.
    ''' </summary>
    Public Function NewRecord(ByVal Id0Value As String, ByVal TypeValue As String) As KeyValue 
               Dim newRec As PropertyTypeRecord = CType(Me.CreateRecord,PropertyTypeRecord)
        newRec.SetString(Id0Value, Id0Column)
        newRec.SetString(TypeValue, TypeColumn)
        newRec.Create
        Return newRec.GetID
    End Function
    
    #End Region
    
    #Region "Convenience methods to get records by querying on any/all columns"
    Public Shared Function GetRecords(ByVal where As String) As PropertyTypeRecord()
        ' Defaults to no sort order, the first page and the largest batch size.
        Return PropertyTypeTable.GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As PropertyTypeRecord()
        Return PropertyTypeTable.GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    
    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As PropertyTypeRecord()
        Dim whereFilter As SqlFilter = Nothing
        ' A null or whitespace-only where, such as "  ", leaves whereFilter as Nothing, so no
        ' filter is passed to the query.
        If (Not (where) Is Nothing AndAlso Not (where.Trim = String.Empty)) Then
            whereFilter = New SqlFilter(where)
        End If
        Dim recList As ArrayList = PropertyTypeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
        ' Converts the untyped ArrayList into a PropertyTypeRecord array so callers get a typed
        ' result; no matches give an empty array.
        Return CType(recList.ToArray(Type.GetType("ZaldaLin.Business.PropertyTypeRecord")),PropertyTypeRecord())
    End Function
    
    Public Shared Function GetRecordCount(ByVal where As String) As Long
        Dim whereFilter As SqlFilter = Nothing
        If (Not (where) Is Nothing AndAlso Not (where.Trim = String.Empty)) Then
            whereFilter = New SqlFilter(where)
        End If
        Dim count As Long = PropertyTypeTable.Instance.GetRecordListCount(whereFilter, Nothing)
        Return count
    End Function
    
    Public Shared Function GetRecord(ByVal where As String) As PropertyTypeRecord
        Dim sortNothing As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        Return GetRecord(where, sortNothing)
    End Function
    
    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As PropertyTypeRecord
        Dim whereFilter As SqlFilter = Nothing
        If (Not (where) Is Nothing AndAlso Not (where.Trim = String.Empty)) Then
            whereFilter = New SqlFilter(where)
        End If
        ' Asks for the smallest batch on the first page, since only the first record is used; with
        ' no match the result is Nothing rather than an exception.
        Dim recList As ArrayList = PropertyTypeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
        Dim retRec As PropertyTypeRecord = Nothing
        If (recList.Count > 0) Then
            retRec = CType(recList(0),PropertyTypeRecord)
        End If
        Return retRec
    End Function
    
    Public Shared Function GetDataTable(ByVal where As String) As System.Data.DataTable
        Dim recs() As PropertyTypeRecord = PropertyTypeTable.GetRecords(where)
        ' Loads the records through GetRecords first, so blank where and default paging behave
        ' exactly as they do there.
        Return PropertyTypeTable.Instance.CreateDataTable(recs, Nothing)
    End Function
    
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As System.Data.DataTable
        Dim recs() As PropertyTypeRecord = PropertyTypeTable.GetRecords(where, orderBy)
        Return PropertyTypeTable.Instance.CreateDataTable(recs, Nothing)
    End Function
    
    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As System.Data.DataTable
        Dim recs() As PropertyTypeRecord = PropertyTypeTable.GetRecords(where, orderBy, pageIndex, pageSize)
           Return PropertyTypeTable.Instance.CreateDataTable(recs, Nothing)
    End Function
    
    Public Shared Sub DeleteRecords(ByVal where As String)
        ' Unlike the query helpers, a blank where here does nothing at all; it is never treated as
        ' an unfiltered request.
        If (Not (where) Is Nothing AndAlso Not (where.Trim = String.Empty)) Then
            Dim whereFilter As SqlFilter = New SqlFilter(where)
            PropertyTypeTable.Instance.DeleteRecordList(whereFilter)
        End If
    End Sub
    
    Public Shared Function Export(ByVal where As String) As String
        Dim whereFilter As SqlFilter = Nothing
        If (Not (where) Is Nothing AndAlso Not (where.Trim = String.Empty)) Then
            whereFilter = New SqlFilter(where)
        End If
        ' The same blank-where rule as the queries applies, so a blank where exports with no
        ' filter passed.
        Return PropertyTypeTable.Instance.ExportRecordData(whereFilter)
    End Function
    
    #End Region
    
End Class

End Namespace
