' Wraps one database table as a business object: Initialize loads the column layout from the XML
' text returned by PropertyTaskDefinition, then sets the connection name, the record class and the
' SQL adapter. The column accessors pick columns by their position in that layout, so they depend
' on the XML column order. The shared query, count, delete and export helpers turn a where string
' into a SqlFilter. They then run against the PropertyTaskTable.Instance singleton rather than any
' particular object.
Namespace Business
#Region "Table Business Object"

'
' This object represents the properties and methods of a single
' table in your database.
'
<System.Serializable()> Public Class BasePropertyTaskTable
    Inherits BaseClasses.Data.PrimaryKeyTable

    ''' <summary>
    ''' VB runs instance field initializers after the base constructor and before the constructor
    ''' body, so this text is ready when New calls Initialize.
    ''' </summary>
    Private ReadOnly TableDefinitionString As String = PropertyTaskDefinition.GetXMLString()

    Protected Sub New()
        ' Initialize is Overridable and called from the constructor, so an override in a subclass
        ' runs before that subclass's own field initializers have run.
        Me.Initialize()
    End Sub

    Protected Overridable Sub Initialize()
        Dim configurator As New BaseClasses.Data.XmlTableDefinition(TableDefinitionString)
        ' A fresh TableDefinition is created and given the derived table class name before the
        ' configurator copies the columns and table settings from the XML into it.
        Me.TableDefinition = New BaseClasses.Data.TableDefinition()
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyTaskTable") 
        configurator.InitializeTableDefinition(Me.TableDefinition)

        ' The connection name comes from the same XML text and is then pushed into the adapter, so
        ' the table and adapter share one connection name.
        Me.ConnectionName = configurator.GetConnectionName()
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyTaskRecord")
        Me.ApplicationName = "App_Code"
        Me.DataAdapter = New ZaldaLin.Data.PropertyTaskSqlTable()
        ' CType throws InvalidCastException if the adapter is not a MicrosoftDynamicSQLAdapter, so
        ' using another adapter class means changing this line too.
        CType(Me.DataAdapter,BaseClasses.Data.SqlProvider.MicrosoftDynamicSQLAdapter).ConnectionName = Me.ConnectionName
        ' Must follow the adapter assignment, since the metadata is read from the adapter just
        ' created.
        TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
    End Sub

    ''' <summary>
    ''' Each column accessor is tied to a fixed index in ColumnList, here 0 for the first XML
    ''' column. Reordering or inserting columns in the definition shifts what these return, and
    ''' CType fails if the type at that index changes.
    ''' </summary>
    Public ReadOnly Property Id0Column() As BaseClasses.Data.NumberColumn
        Get	
            Return CType(Me.TableDefinition.ColumnList(0), BaseClasses.Data.NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Shared name accessors read the singleton's definition, so they work without an instance but
    ''' create PropertyTaskTable.Instance on first use.
    ''' </summary>
    Public Shared ReadOnly Property Id0Name() As String
        Get
            Return PropertyTaskTable.Instance.TableDefinition.ColumnList(0).UniqueName
        End Get
    End Property

    Public ReadOnly Property TaskIdColumn() As BaseClasses.Data.NumberColumn
        Get	
            Return CType(Me.TableDefinition.ColumnList(1), BaseClasses.Data.NumberColumn)
        End Get
    End Property

    Public Shared ReadOnly Property TaskIdName() As String
        Get
            Return PropertyTaskTable.Instance.TableDefinition.ColumnList(1).UniqueName
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionColumn() As BaseClasses.Data.StringColumn
        Get	
            Return CType(Me.TableDefinition.ColumnList(2), BaseClasses.Data.StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property TaskDescriptionName() As String
        Get
            Return PropertyTaskTable.Instance.TableDefinition.ColumnList(2).UniqueName
        End Get
    End Property

    Public ReadOnly Property Date0Column() As BaseClasses.Data.DateColumn
        Get	
            Return CType(Me.TableDefinition.ColumnList(3), BaseClasses.Data.DateColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Date0Name() As String
        Get
            Return PropertyTaskTable.Instance.TableDefinition.ColumnList(3).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' Both overloads hand the key to GetRecordData and cast its result, with bMutable passed
    ''' through unchanged.
    ''' </summary>
    Public Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As PropertyTaskRecord
        Return CType(GetRecordData(id, bMutable),PropertyTaskRecord)
    End Function

    Public Function GetRecord(ByVal id As BaseClasses.Data.KeyValue, ByVal bMutable As Boolean) As PropertyTaskRecord
        Return CType(GetRecordData(id, bMutable),PropertyTaskRecord)
    End Function

    ''' <summary>
    ''' Builds a record through CreateRecord and assigns the three values as strings, so each column
    ''' does its own conversion. It then saves the record with Create and returns the key the new
    ''' record ends up with.
    ''' </summary>
    Public Function [NewRecord](ByVal Id0Value As String, ByVal TaskDescriptionValue As String, ByVal Date0Value As String) As BaseClasses.Data.KeyValue
        Dim rec As BaseClasses.IPrimaryKeyRecord = CType(Me.CreateRecord(),BaseClasses.IPrimaryKeyRecord)
        rec.SetString(Id0Value, Id0Column)
        rec.SetString(TaskDescriptionValue, TaskDescriptionColumn)
        rec.SetString(Date0Value, Date0Column)
        rec.Create()
        return rec.GetID()
    End Function

    Public Shared Function GetRecords(ByVal where As String) As PropertyTaskRecord()

        ' Defaults to no sort order, the first page and the largest batch size.
        Return GetRecords(where, Nothing, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As PropertyTaskRecord()

        Return GetRecords(where, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MAX_BATCH_SIZE)
    End Function

    Public Shared Function GetRecords(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As PropertyTaskRecord()

        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        ' A where string that is Nothing, empty or only spaces gives no filter at all; for example
        ' "  " trims to "" and whereClause stays Nothing.
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If
        
        Dim recList As ArrayList = PropertyTaskTable.Instance.GetRecordList(whereClause, orderBy, pageIndex, pageSize)
        
        ' Type.GetType with a name lacking an assembly searches only the calling assembly and the
        ' core library; if it finds nothing, ToArray receives Nothing and throws.
        Return CType(recList.ToArray(Type.GetType("ZaldaLin.Business.PropertyTaskRecord")),PropertyTaskRecord())
    End Function

    Public Shared Function GetRecordCount(ByVal where As String) As Long
                
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If
        
        Return PropertyTaskTable.Instance.GetRecordListCount(whereClause, Nothing)
    End Function

    Public Shared Function GetRecord(ByVal where As String) As PropertyTaskRecord

        Dim orderBy As BaseClasses.Data.SqlBuilderSortOrder = Nothing
        ' The typed local makes the call pick the overload taking a sort order rather than the one
        ' taking a Boolean.
        Return GetRecord(where, orderBy)
    End Function

    Public Shared Function GetRecord(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As PropertyTaskRecord

        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If

        ' Only the first page at the smallest batch size is fetched; the first row is returned, or
        ' Nothing when no row matches.
        Dim recList As ArrayList = PropertyTaskTable.Instance.GetRecordList(whereClause, orderBy, BaseClasses.Data.BaseTable.MIN_PAGE_NUMBER, BaseClasses.Data.BaseTable.MIN_BATCH_SIZE)
        Dim rec As PropertyTaskRecord = Nothing
        If recList.Count > 0 Then			
            rec = CType(recList(0), PropertyTaskRecord)
        End If

        Return rec
    End Function

    Public Shared Function GetDataTable(ByVal where As String) As DataTable

        Dim recList() As PropertyTaskRecord = GetRecords(where)
        ' The record array becomes a DataTable through the singleton, and every GetDataTable
        ' overload passes Nothing as the second argument.
        Return PropertyTaskTable.Instance.CreateDataTable(recList, Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder) As DataTable

        Dim recList() As PropertyTaskRecord = GetRecords(where, orderBy)
        Return PropertyTaskTable.Instance.CreateDataTable(recList, Nothing)
    End Function

    Public Shared Function GetDataTable(ByVal where As String, ByVal orderBy As BaseClasses.Data.SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable

        Dim recList() As PropertyTaskRecord = GetRecords(where, orderBy, pageIndex, pageSize)
        Return PropertyTaskTable.Instance.CreateDataTable(recList, Nothing)
    End Function

    Public Shared Sub DeleteRecords(ByVal where As String)
        ' Unlike the other helpers, a blank where string makes this return at once instead of
        ' running without a filter, so blank input never reaches DeleteRecordList.
        If where Is Nothing OrElse where.Trim = "" Then
            Return
        End If

        Dim whereClause As BaseClasses.Data.SqlFilter = New BaseClasses.Data.SqlFilter(where)
        PropertyTaskTable.Instance.DeleteRecordList(whereClause)
    End Sub

    Public Shared Function Export(ByVal where As String) As String
                
        Dim whereClause As BaseClasses.Data.SqlFilter = Nothing
        If where IsNot Nothing AndAlso where.Trim <> "" Then
            whereClause = New BaseClasses.Data.SqlFilter(where)
        End If
        
        ' Returns the text from ExportRecordData for the rows matching the filter, or with no
        ' filter when where is blank.
        Return PropertyTaskTable.Instance.ExportRecordData(whereClause)
    End Function

End Class
#End Region
End Namespace
