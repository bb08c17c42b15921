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

#Region "BasePropertyPictureTable Class"

''' <summary>
''' The generated superclass for the <see cref="PropertyPictureTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, use the 
''' <see cref="PropertyPictureTable.Instance">PropertyPictureTable.Instance</see> property.
''' </remarks>
''' <seealso cref="PropertyPictureTable"></seealso>

<Serializable()> _
Public Class BasePropertyPictureTable
    Inherits BaseClasses.Data.PrimaryKeyTable


	''' <summary>
	''' The XML column schema information for this table.
	''' </summary>
    Private ReadOnly TableDefinitionString As String = PropertyPictureDefinition.GetXMLString()

    ''' <summary>
    ''' Initialize is overridable and is called from here. An override therefore runs before the
    ''' field initializers and constructor body of any derived class, and must not rely on them.
    ''' </summary>
    Protected Sub New() 
        MyBase.New()
        ' TableDefinitionString is set by this class's field initializer, which runs as soon as
        ' MyBase.New returns. It is already filled when Initialize reads it.
        Initialize()
    End Sub

	''' <summary>
	''' This method is called by the constructor.
	''' </summary>
	''' <remarks>
	''' Override this method to provide custom initialization. <b>Do not</b> provide shared (static) methods
	''' that return instances of this class. Shared methods can be added to the corresponding shared class, 
	''' <see cref="PropertyPictureTable"></see>.
	''' </remarks>
    Protected Overridable Sub Initialize()
        ' To customize, override this method in the derived class.
        Dim tableDef As New XmlTableDefinition(Me.TableDefinitionString)
        ' Every column accessor below indexes this TableDefinition. It must be created and filled
        ' before any of them is used.
        Me.TableDefinition = New TableDefinition()
        ' CreateQualifiedName joins the type name and the assembly name, giving
        ' "ZaldaLin.Business.PropertyPictureTable, App_Code".
        Me.TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName ("App_Code", "ZaldaLin.Business.PropertyPictureTable")
        ' Fills the column list from the XML. The indices used by the column properties follow the
        ' column order in that XML.
        tableDef.InitializeTableDefinition(Me.TableDefinition)

        ' Read after InitializeTableDefinition and before the adapter is built, because the
        ' adapter is given this same name.
        Me.ConnectionName = tableDef.GetConnectionName()

        ' Same form as the table class name, e.g. "ZaldaLin.Business.PropertyPictureRecord,
        ' App_Code".
        Me.RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyPictureRecord")

        Me.ApplicationName = "App_Code"

        ' The adapter's parameterless constructor picks its default connection. The next line
        ' replaces it so that the table and the adapter use one connection.
        Me.DataAdapter = New PropertyPictureSqlTable()
		DirectCast(Me.DataAdapter, PropertyPictureSqlTable).ConnectionName = Me.ConnectionName

        ' Must follow the adapter assignment, since the metadata is taken from the adapter just
        ' created.
        Me.TableDefinition.AdapterMetaData = Me.DataAdapter.AdapterMetaData
    End Sub

#Region "Column Properties"

    ''' <summary>
    ''' Index 0 is id0 in the order of the XML definition. Reordering columns there shifts every
    ''' index in this region. A column of another type at an index makes DirectCast throw
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Id0Column() As NumberColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(0), NumberColumn)
        End Get
    End Property

    ''' <summary>
    ''' Shared, so it reads the column from PropertyPictureTable.Instance, not from the instance it
    ''' is called on.
    ''' </summary>
    Public Shared ReadOnly Property Id0Name() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(0), BaseColumn).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' Indices 1 to 5 hold picture1 to picture5, in that order.
    ''' </summary>
    Public ReadOnly Property Picture1Column() As ImageColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(1), ImageColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Picture1Name() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(1), BaseColumn).UniqueName
        End Get
    End Property

    Public ReadOnly Property Picture2Column() As ImageColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(2), ImageColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Picture2Name() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(2), BaseColumn).UniqueName
        End Get
    End Property

    Public ReadOnly Property Picture3Column() As ImageColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(3), ImageColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Picture3Name() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(3), BaseColumn).UniqueName
        End Get
    End Property

    Public ReadOnly Property Picture4Column() As ImageColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(4), ImageColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Picture4Name() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(4), BaseColumn).UniqueName
        End Get
    End Property

    Public ReadOnly Property Picture5Column() As ImageColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(5), ImageColumn)
        End Get
    End Property

    Public Shared ReadOnly Property Picture5Name() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(5), BaseColumn).UniqueName
        End Get
    End Property

    ''' <summary>
    ''' Index 6, after the five picture columns.
    ''' </summary>
    Public ReadOnly Property AddressColumn() As ImageColumn
        Get
            Return DirectCast(Me.TableDefinition.ColumnList(6), ImageColumn)
        End Get
    End Property

    Public Shared ReadOnly Property AddressName() As String
        Get
            Return DirectCast(PropertyPictureTable.Instance.TableDefinition.ColumnList(6), BaseColumn).UniqueName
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
    Public Overloads Function GetRecord(ByVal id As String, ByVal bMutable As Boolean) As PropertyPictureRecord
        
        ' If GetRecordData returns Nothing, DirectCast passes it through rather than throwing, so
        ' callers must check the result.
        Return DirectCast(MyBase.GetRecordData(id, bMutable), PropertyPictureRecord)


    End Function

	''' <summary>
	''' Gets a single record by primary key from the database.
	''' </summary>
    ''' <param name="id">Identifies the record to retrieve.</param>
	''' <param name="bMutable">
	''' Pass in <c>True</c> if you need to update or delete the returned record.
	''' </param>
    ''' <returns>The record populated if found or <c>Nothing</c> if not found.</returns>
    Public Overloads Function GetRecord(ByVal id As KeyValue, ByVal bMutable As Boolean) As PropertyPictureRecord
        
        ' Same as the string overload, but takes a KeyValue that is already built.
        Return DirectCast(MyBase.GetRecordData(id, bMutable), PropertyPictureRecord)

    End Function


    ''' <summary>
    ''' Creates a new record in the database.
    ''' </summary>
    ''' <param name="Id0Value">Stores the value for the id0 column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    ''' <param name="Picture1Value">Stores the value for the picture1 column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    ''' <param name="Picture2Value">Stores the value for the picture2 column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    ''' <param name="Picture3Value">Stores the value for the picture3 column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    ''' <param name="Picture4Value">Stores the value for the picture4 column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    ''' <param name="Picture5Value">Stores the value for the picture5 column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    ''' <param name="AddressValue">Stores the value for the address column. A value of <c>Nothing</c> will assert a NULL database field value.</param>
    Public Function NewRecord( _
    ByVal Id0Value As String, _
    ByVal Picture1Value As String, _
    ByVal Picture2Value As String, _
    ByVal Picture3Value As String, _
    ByVal Picture4Value As String, _
    ByVal Picture5Value As String, _
    ByVal AddressValue As String) As KeyValue
        ' The record is filled column by column below; Create is called only once every value is
        ' set.
        Dim newRec As IPrimaryKeyRecord = CType(Me.CreateRecord(), IPrimaryKeyRecord)

        ' Here the id0 value comes from the caller, whereas the garage type table's NewRecord sets
        ' no id.
        newRec.SetString(Id0Value,Id0Column)
        newRec.SetString(Picture1Value,Picture1Column)
        newRec.SetString(Picture2Value,Picture2Column)
        newRec.SetString(Picture3Value,Picture3Column)
        newRec.SetString(Picture4Value,Picture4Column)
        newRec.SetString(Picture5Value,Picture5Column)
        newRec.SetString(AddressValue,AddressColumn)
        ' Must come after all the SetString calls, so that the stored row carries every value
        ' passed in.
        newRec.Create()


        ' Read after Create, so the key returned is the one of the row just stored.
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
    Public Shared Function GetRecords(ByVal [where] As String) As PropertyPictureRecord()
        ' Reads page MIN_PAGE_NUMBER with MAX_BATCH_SIZE rows. At most MAX_BATCH_SIZE records come
        ' back even when more match; use the paged overload to read further.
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
    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As PropertyPictureRecord()
    	' Same cap as the one-argument overload. The sort order is applied before the page is
    	' taken.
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
    Public Shared Function GetRecords(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As PropertyPictureRecord()
        ' Nothing means no filter, which selects every row up to the page size.
        Dim whereFilter As SqlFilter = Nothing

        ' A where of Nothing, "" or only spaces such as "   " counts as no filter. Any other text
        ' is passed on untrimmed.
        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If

        Dim _recArrayList As ArrayList = PropertyPictureTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)

        ' ToArray with the record type yields a PropertyPictureRecord array, which the DirectCast
        ' needs; an Object array would fail the cast. The type name has no assembly part, so
        ' Type.GetType resolves it only from the calling assembly or mscorlib, and returns Nothing
        ' otherwise.
        Return DirectCast(_recArrayList.ToArray(Type.GetType("ZaldaLin.Business.PropertyPictureRecord")), PropertyPictureRecord())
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

        ' The count is not paged. It can exceed the number of records GetRecords returns for the
        ' same filter.
        Return PropertyPictureTable.Instance.GetRecordListCount (whereFilter, Nothing)
    End Function

    ''' <summary>
    ''' Gets a single record from the database.
    ''' </summary>
    ''' <param name="where">
    ''' A filter to qualify the record to retrieve. Should filter result in more than one record, the first is returned.
    ''' </param>
    ''' <returns>The record populated if found or <c>Nothing</c> if not found.</returns>
    ''' <seealso cref="GetRecords"></seealso> 
    Public Shared Overloads Function GetRecord(ByVal [where] As String) As PropertyPictureRecord

        Dim orderBy As SqlBuilderSortOrder = Nothing

        ' With no sort order, the database server decides which row comes first when several
        ' match.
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
    Public Shared Overloads Function GetRecord(ByVal [where] As String, ByVal orderBy As SqlBuilderSortOrder) As PropertyPictureRecord
        Dim whereFilter As SqlFilter = Nothing

        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If

        ' Asks for MIN_BATCH_SIZE rows from the first page; only the first of them is used.
        Dim _recArrayList As ArrayList = PropertyPictureTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)

        Dim record As PropertyPictureRecord = Nothing

        ' No match gives an empty list and a Nothing result, not an exception.
        If _recArrayList.Count > 0 Then
            record = DirectCast(_recArrayList(0), PropertyPictureRecord)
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
        ' Inherits the MAX_BATCH_SIZE cap of GetRecords, so the table holds at most that many
        ' rows.
        Dim recs() As PropertyPictureRecord = GetRecords(where)

        Return PropertyPictureTable.Instance.CreateDataTable(recs, Nothing)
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
        Dim recs() As PropertyPictureRecord = GetRecords(where, orderBy)

        Return PropertyPictureTable.Instance.CreateDataTable(recs, Nothing)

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
        ' Paging is applied before the DataTable is built, so the table holds one page only.
        Dim recs() As PropertyPictureRecord = GetRecords(where, orderBy, pageIndex, pageSize)

        Return PropertyPictureTable.Instance.CreateDataTable(recs, Nothing)
    End Function

 
    ''' <summary>
    ''' Deletes a set of records from the database that matches a filter.
    ''' </summary>
    ''' <param name="where">
    ''' Filter condition for the selection of records to be deleted. Passing <c>Nothing</c> or an empty filter deletes nothing.
    ''' </param>
    ''' <remarks>
    ''' Executes a SQL DELETE command. See <see cref="DeleteRecord"></see> for the instance method which deletes a <see cref="PropertyPictureRecord"></see>
    ''' which has already been instantiated.
    ''' </remarks>
    Public Shared Overloads Sub DeleteRecords(ByVal [where] As String)
        
        ' Unlike the read methods, a blank filter returns without deleting anything. An empty
        ' where can never delete the whole table.
        If [where] Is Nothing OrElse [where].Trim() = "" Then
            Return
        End If

        ' The filter text is used as given, untrimmed.
        Dim whereFilter As New SqlFilter ([where])

        PropertyPictureTable.Instance.DeleteRecordList (whereFilter)

    End Sub


	''' <summary>
	''' Returns a string containing the contents of the table.
	''' </summary>
	''' <param name="where">
    '''	A filter to qualify the records to export.
	''' </param>
	Public Shared Function Export(ByVal [where] As String) As String
		' A blank filter becomes Nothing, the same way the read methods treat it.
		Dim whereFilter As SqlFilter = Nothing

        If [where] IsNot Nothing AndAlso [where].Trim() <> "" Then
            whereFilter = New SqlFilter([where])
        End If
		
		Return PropertyPictureTable.Instance.ExportRecordData(whereFilter)
    End Function
#End Region


End Class
#End Region

End Namespace
