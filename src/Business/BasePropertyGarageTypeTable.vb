#Region " Option Strict "

Option Strict On
Imports Microsoft.VisualBasic

#End Region

#Region " Imports "

Imports System
Imports System.Data
Imports System.Collections

Imports BaseClasses
Imports BaseClasses.Data

Imports ZaldaLin.Data
Imports ZaldaLin.Business

#End Region

 
Namespace Business

#Region "BasePropertyGarageTypeTable Class"

''' <summary>
''' The generated superclass for the <see cref="PropertyGarageTypeTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use the 
''' <see cref="PropertyGarageTypeTable.Instance">PropertyGarageTypeTable.Instance</see> property.
''' </remarks>
''' <seealso cref="PropertyGarageTypeTable"></seealso>

<Serializable()> _
Public Class BasePropertyGarageTypeTable
    Inherits BaseClasses.Data.PrimaryKeyTable


	''' <summary>
	''' The XML column schema information for this table.
	''' </summary>
    Private ReadOnly TableDefinitionString As String = PropertyGarageTypeDefinition.GetXMLString()

    ''' <summary>
    ''' Initialize is overridable and is called from here. An override runs before the field
    ''' initializers and constructor body of any derived class, and must not rely on them.
    ''' </summary>
    Protected Sub New() 
        MyBase.New()
        ' TableDefinitionString is set by this class's field initializer, which runs right after
        ' MyBase.New. It is ready when Initialize reads it.
        Initialize()
    End Sub

	''' <summary>
	''' This method is called by the constructor.
	''' </summary>
	''' <remarks>
	''' Override this method to provide custom initialization. <b>Do not</b> provide shared (static) methods
	''' that return instances of this class. Shared methods can be added to the corresponding shared class, 
	''' <see cref="PropertyGarageTypeTable"></see>.
	''' </remarks>
    Protected Overridable Sub Initialize()
        ' To customize, override this method in the derived class.
        Dim tableDef As New XmlTableDefinition(Me.TableDefinitionString)
        ' The column accessors index this definition, so it must be created and filled first.
        Me.TableDefinition = New TableDefinition()
        ' Gives "ZaldaLin.Business.PropertyGarageTypeTable, App_Code": the type name, then the
        ' assembly name.
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName ("App_Code", "ZaldaLin.Business.PropertyGarageTypeTable")
        ' Column order in the XML fixes the indices used by the column properties.
        tableDef.InitializeTableDefinition(Me.TableDefinition)

        ' Taken from the definition before the adapter is built, so the adapter can be given the
        ' same name.
        Me.ConnectionName = tableDef.GetConnectionName()

        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyGarageTypeRecord")

        Me.ApplicationName = "App_Code"

        ' Starts on the adapter's default connection. The next line switches it to the table's
        ' connection.
        Me.DataAdapter = New PropertyGarageTypeSqlTable()
		DirectCast(Me.DataAdapter, PropertyGarageTypeSqlTable).ConnectionName = Me.ConnectionName

        ' Must follow the adapter assignment, because the metadata is read from that adapter.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

#Region "Column Properties"

    ''' <summary>
    ''' Index 0 is id0 and index 1 is type, in the XML's order. If a column is moved, or its type
    ''' changes, DirectCast throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Id0Column() As NumberColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Shared, so it reads from PropertyGarageTypeTable.Instance, not from the instance it is
    ''' called on.
    ''' </summary>
    Public Shared ReadOnly Property Id0Name() As String
        Get
            Return DirectCast(PropertyGarageTypeTable.Instance.TableDefinition.ColumnList(0), BaseColumn).UniqueName
        End Get
    End Property

    Public ReadOnly Property TypeColumn() As StringColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(1), StringColumn)
        End Get
    End Property

    Public Shared ReadOnly Property TypeName() As String
        Get
            Return DirectCast(PropertyGarageTypeTable.Instance.TableDefinition.ColumnList(1), BaseColumn).UniqueName
        End Get
    End Property
#End Region

#Region "Shared Methods"

	''' <summary>
	''' Gets a single record by primary key from the database.
	''' </summary>
    ''' <param name="id">Identifies the record to retrieve.</param>
	''' <param name="bMutable">
	''' Pass in <c>True</c> if you need to update or delete the returned record.
	''' </param>
    ''' <returns>The record populated if found or <c>Nothing</c> if not found.</returns>
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As PropertyGarageTypeRecord
        
        ' DirectCast passes a Nothing result through rather than throwing, so callers must check
        ' it.
        Return DirectCast(MyBase.GetRecordData(id, bMutable), PropertyGarageTypeRecord)


    End Function

	''' <summary>
	''' Gets a single record by primary key from the database.
	''' </summary>
    ''' <param name="id">Identifies the record to retrieve.</param>
	''' <param name="bMutable">
	''' Pass in <c>True</c> if you need to update or delete the returned record.
	''' </param>
    ''' <returns>The record populated if found or <c>Nothing</c> if not found.</returns>
    Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As PropertyGarageTypeRecord
        
        Return DirectCast(MyBase.GetRecordData(id, bMutable), PropertyGarageTypeRecord)

    End Function


    ''' <summary>
    ''' Creates a new record in the database.
    ''' </summary>
    ''' <param name="TypeValue">Stores the value for the type column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    Public Function NewRecord( _
    ByVal TypeValue As String) As KeyValue
        ' Only the type column is set. No id is assigned here, and the key is read back after
        ' Create.
        Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

        newRec.SetString(TypeValue,TypeColumn)
        ' Runs after the value is set, so the stored row includes it.
        newRec.Create()


        ' Read after Create, so the key belongs to the row just stored.
        Return newRec.GetID()
    End Function

    
    ''' <summary>
    ''' Gets a list of records from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. You may pass <c>Nothing</c> to retrieve all rows from the table.
    ''' </param>
    ''' <returns>An array containing the records.</returns>
    ''' <seealso cref="GetRecordCount"></seealso>
    ''' <seealso cref="GetRecord"></seealso> 
    ''' <remarks>
    ''' This method will retrieve default page size number of records as defined by the number <c>BaseTable.MAX_BATCH_SIZE</c>.
    '''	To retrieve a specific number of records, use the overridden version of this method that takes in a page size argument.
    ''' To retrieve a specific page of records, use the overridden version of this method that takes in both a page index and a page
    ''' size arguments.
    ''' </remarks>
    Public Shared Function GetRecords(ByVal [where] As String) As PropertyGarageTypeRecord()
        ' Capped at MAX_BATCH_SIZE rows from page MIN_PAGE_NUMBER. Use the paged overload to read
        ' more.
        Return GetRecords([where], Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    
    ''' <summary>
    ''' Gets a list of records from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. You may pass <c>Nothing</c> to retrieve all rows from the table.
    ''' </param>
    ''' <param name="orderBy">
    ''' Sort order to be applied to the returned records. Pass <c>Nothing</c> to ignore sort order and return query using database
    ''' server's default.
    ''' </param>
    ''' <returns>An array containing the records.</returns>
    ''' <seealso cref="GetRecordCount"></seealso>
    ''' <seealso cref="GetRecord"></seealso>
    ''' <remarks>
    ''' This method will retrieve default page size number of records as defined by the number <c>BaseTable.MAX_BATCH_SIZE</c>.
    '''	To retrieve a specific number of records, use the overridden version of this method that takes in a page size argument.
    ''' To retrieve a specific page of records, use the overridden version of this method that takes in both a page index and a page
    ''' size arguments.
    ''' </remarks>
    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As PropertyGarageTypeRecord()
    	' Same cap; the sort is applied before the page is cut.
    	Return GetRecords([where], orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
    End Function
    
    ''' <summary>
    ''' Gets a list of records from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. You may pass <c>Nothing</c> to retrieve all rows from the table.
    ''' </param>
    ''' <param name="orderBy">
    ''' Sort order to be applied to the returned records. Pass <c>Nothing</c> to ignore sort order and return query using database
    ''' server's default.
    ''' </param>
    ''' <param name="pageIndex">Specifies the index of the page to retrieve.</param>
    ''' <param name="pageSize">Specifies the number of records to retrieve.</param>
    ''' <returns>An array containing the records.</returns>
    ''' <seealso cref="GetRecordCount"></seealso>
    ''' <seealso cref="GetRecord"></seealso> 
    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As PropertyGarageTypeRecord()
        Dim whereFilter As SqlFilter = Nothing

        ' Nothing, "" or whitespace such as "  " means no filter, which selects every row up to
        ' the page size.
        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If

        Dim _recArrayList As ArrayList = PropertyGarageTypeTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)

        ' The typed ToArray is what lets the DirectCast to PropertyGarageTypeRecord() succeed. The
        ' type name is not assembly-qualified, so Type.GetType looks only in the calling assembly
        ' and mscorlib.
        Return DirectCast(_recArrayList.ToArray(Type.GetType("ZaldaLin.Business.PropertyGarageTypeRecord")), PropertyGarageTypeRecord())
    End Function



    ''' <summary>
    ''' Gets the total number of records in the table.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the records counted. You may pass <c>Nothing</c> to count all records in the table.</param>
    ''' <returns>The total number of records.</returns>
    ''' <seealso cref="GetRecords"></seealso>
    Public Shared Function GetRecordCount(ByVal [where] As String) As Long
        Dim whereFilter As SqlFilter = Nothing

        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If

        ' Counts all matching rows, not a page, so it can be larger than a GetRecords result.
        Return PropertyGarageTypeTable.Instance.GetRecordListCount (whereFilter, Nothing)
    End Function

    ''' <summary>
    ''' Gets a single record from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. Should filter result in more than one record, the first is returned.
    ''' </param>
    ''' <returns>The record populated if found or <c>Nothing</c> if not found.</returns>
    ''' <seealso cref="GetRecords"></seealso> 
    Public Shared Overloads Function GetRecord(ByVal [where] As String) As PropertyGarageTypeRecord

        Dim orderBy As SqlBuilderSortOrder = Nothing

        ' With no sort order, the database server decides which matching row comes first.
        Return GetRecord([where], orderBy)
    End Function

    ''' <summary>
    ''' Gets a single record from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. Should filter result in more than one record, the first is returned.
    ''' </param>
    ''' <param name="orderBy">
    ''' Sort order to be applied before selecting the first record to be returned. Pass <c>Nothing</c> to ignore sort order.
    ''' </param>
    ''' <returns>The record populated if found or <c>Nothing</c> if not found.</returns>
    ''' <seealso cref="GetRecords"></seealso>
    Public Shared Overloads Function GetRecord(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As PropertyGarageTypeRecord
        Dim whereFilter As SqlFilter = Nothing

        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If

        ' Requests MIN_BATCH_SIZE rows; only element 0 is returned.
        Dim _recArrayList As ArrayList = PropertyGarageTypeTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

        Dim record As PropertyGarageTypeRecord = Nothing

        ' An empty list yields Nothing.
        If _recArrayList.Count > 0 Then
            record = DirectCast(_recArrayList(0), PropertyGarageTypeRecord)
        End If

        Return record

    End Function
    
    ''' <summary>
    ''' Gets a list of records from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. You may pass <c>Nothing</c> to retrieve all rows from the table.
    ''' </param>
    ''' <returns>A <see cref="System.Data.DataTable">DataTable</see>containing the records.</returns>
    ''' <seealso cref="GetRecordCount"></seealso>
	''' <seealso cref="GetRecord"></seealso>
	''' <remarks>
    ''' This method will retrieve default page size number of records as defined by the number <c>BaseTable.MAX_BATCH_SIZE</c>.
    '''	To retrieve a specific number of records, use the overridden version of this method that takes in a page size argument.
    ''' To retrieve a specific page of records, use the overridden version of this method that takes in both a page index and a page
    ''' size arguments.
    ''' </remarks>
    Public Shared Function GetDataTable(ByVal where As String) As DataTable
        ' Limited to MAX_BATCH_SIZE rows, like GetRecords.
        Dim recs() As PropertyGarageTypeRecord = GetRecords(where)

        Return PropertyGarageTypeTable.Instance.CreateDataTable(recs, Nothing)
    End Function
    
    ''' <summary>
    ''' Gets a list of records from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. You may pass <c>Nothing</c> to retrieve all rows from the table.
    ''' </param>
    ''' <param name="orderBy">
    ''' Sort order to be applied to the returned records. Pass <c>Nothing</c> to ignore sort order and return query using database
    ''' server's default.
    ''' </param>
    ''' <returns>A <see cref="System.Data.DataTable">DataTable</see>containing the records.</returns>
    ''' <seealso cref="GetRecordCount"></seealso>
	''' <seealso cref="GetRecord"></seealso> 
	''' <remarks>
    ''' This method will retrieve default page size number of records as defined by the number <c>BaseTable.MAX_BATCH_SIZE</c>.
    '''	To retrieve a specific number of records, use the overridden version of this method that takes in a page size argument.
    ''' To retrieve a specific page of records, use the overridden version of this method that takes in both a page index and a page
    ''' size arguments.
    ''' </remarks>
    Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As DataTable
        Dim recs() As PropertyGarageTypeRecord = GetRecords(where, orderBy)

        Return PropertyGarageTypeTable.Instance.CreateDataTable(recs, Nothing)

    End Function
    
    ''' <summary>
    ''' Gets a list of records from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. You may pass <c>Nothing</c> to retrieve all rows from the table.
    ''' </param>
    ''' <param name="orderBy">
    ''' Sort order to be applied to the returned records. Pass <c>Nothing</c> to ignore sort order and return query using database
    ''' server's default.
    ''' </param>
    ''' <param name="pageIndex">Specifies the index of the page to retrieve.</param>
    ''' <param name="pageSize">Specifies the number of records to retrieve.</param>
    ''' <returns>A <see cref="System.Data.DataTable">DataTable</see>containing the records.</returns>
    ''' <seealso cref="GetRecordCount"></seealso>
	''' <seealso cref="GetRecord"></seealso> 
    Public Shared Function GetDataTable(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As DataTable
        Dim recs() As PropertyGarageTypeRecord = GetRecords(where, orderBy, pageIndex, pageSize)

        Return PropertyGarageTypeTable.Instance.CreateDataTable(recs, Nothing)
    End Function

 
    ''' <summary>
    ''' Deletes a set of records from the database that matches a filter.
    ''' </summary>
    ''' <param name="where">
    ''' Filter condition for the selection of records to be deleted. Passing <c>Nothing</c> or an empty filter deletes nothing.
    ''' </param>
    ''' <remarks>
    ''' Executes a SQL DELETE command. See <see cref="DeleteRecord"></see> for the instance method which deletes a <see cref="PropertyGarageTypeRecord"></see>
    ''' which has already been instantiated.
    ''' </remarks>
    Public Shared Overloads Sub DeleteRecords(ByVal [where] As String)
        
        ' A blank filter deletes nothing, unlike the read methods where it means all rows.
        If [where] Is Nothing OrElse [where].Trim() = "" Then
            Return
        End If

        ' Used exactly as given, untrimmed.
        Dim whereFilter As New SqlFilter ([where])

        PropertyGarageTypeTable.Instance.DeleteRecordList (whereFilter)

    End Sub


	''' <summary>
	''' Returns a string containing the contents of the table.
	''' </summary>
	''' <param name="where">
    '''	A filter to qualify the records to export.
	''' </param>
	Public Shared Function Export(ByVal [where] As String) As String
		Dim whereFilter As SqlFilter = Nothing

        ' A blank filter becomes Nothing, as in the read methods.
        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If
		
		Return PropertyGarageTypeTable.Instance.ExportRecordData(whereFilter)
    End Function
#End Region


End Class
#End Region

End Namespace
