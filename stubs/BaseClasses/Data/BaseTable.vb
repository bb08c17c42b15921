' Stand-in for the data-bound control framework that ZaldaLin is written on: where clauses, sort
' orders, tables and records. Tables build their SQL from the definition's columns; values always
' travel as parameters. A where string handed in by a caller is used as it is written.
Imports System.Data
Imports System.Globalization
Imports System.Text
Imports System.Threading
Imports BaseClasses.Data.SqlProvider

Namespace Data

    ''' <summary>A where clause with the values of its parameters.</summary>
    Public Class SqlFilter
        Private Shared _counter As Integer
        Public ReadOnly Property Text As String
        Public ReadOnly Property Parameters As New List(Of KeyValuePair(Of String, Object))

        Public Sub New(ByVal where As String)
            Text = where
        End Sub

        Friend Function AddParameter(ByVal value As Object) As String
            Dim name As String = "@p" & Interlocked.Increment(_counter).ToString(CultureInfo.InvariantCulture)
            Parameters.Add(New KeyValuePair(Of String, Object)(name, value))
            Return name
        End Function

        ''' <summary>column = value, or column IS NULL for a null value.</summary>
        Public Shared Function ColumnEquals(ByVal column As BaseColumn, ByVal value As Object) As SqlFilter
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return New SqlFilter("[" & column.Name & "] IS NULL")
            Dim f As New SqlFilter("")
            f._Text = "[" & column.Name & "] = " & f.AddParameter(value)
            Return f
        End Function

        ''' <summary>Any of the columns contains the text, or starts with it.</summary>
        Public Shared Function Matches(ByVal columns As IEnumerable(Of BaseColumn), ByVal text As String, ByVal startsWith As Boolean) As SqlFilter
            Dim f As New SqlFilter("")
            Dim pattern As String = f.AddParameter(If(startsWith, "", "%") & text & "%")
            f._Text = String.Join(" OR ", columns.Select(Function(c) "[" & c.Name & "] LIKE " & pattern))
            Return f
        End Function

        ''' <summary>Both filters; either may be Nothing.</summary>
        Public Shared Function [And](ByVal a As SqlFilter, ByVal b As SqlFilter) As SqlFilter
            If a Is Nothing OrElse String.IsNullOrEmpty(a.Text) Then Return b
            If b Is Nothing OrElse String.IsNullOrEmpty(b.Text) Then Return a
            Dim f As New SqlFilter("(" & a.Text & ") AND (" & b.Text & ")")
            f.Parameters.AddRange(a.Parameters)
            f.Parameters.AddRange(b.Parameters)
            Return f
        End Function

        Friend Function WhereClause() As String
            Return If(String.IsNullOrEmpty(Text), "", " WHERE " & Text)
        End Function
    End Class

    ''' <summary>The columns to sort by, each ascending or descending.</summary>
    <Serializable()> _
    Public Class SqlBuilderSortOrder
        Private ReadOnly _items As New List(Of KeyValuePair(Of String, Boolean))

        Public Sub Add(ByVal column As BaseColumn, ByVal ascending As Boolean)
            _items.Add(New KeyValuePair(Of String, Boolean)(column.Name, ascending))
        End Sub

        Friend Function OrderByClause() As String
            If _items.Count = 0 Then Return ""
            Return " ORDER BY " & String.Join(", ", _items.Select(Function(i) "[" & i.Key & "]" & If(i.Value, " ASC", " DESC")))
        End Function
    End Class

    ''' <summary>A table: its definition, its adapter and the work on its rows.</summary>
    Public Class BaseTable
        Public Const MIN_PAGE_NUMBER As Integer = 0
        Public Const MIN_BATCH_SIZE As Integer = 1
        Public Const MAX_BATCH_SIZE As Integer = 10000

        Public Property TableDefinition As TableDefinition
        Public Property ConnectionName As String
        Public Property RecordClassName As String
        Public Property ApplicationName As String
        Public Property DataAdapter As MicrosoftDynamicSQLAdapter

        ''' <summary>The table class that an assembly-qualified name names: its Instance, or a new one. No other type is made.</summary>
        Public Shared Function CreateInstance(ByVal className As String) As BaseTable
            Dim t As Type = Type.GetType(className, True, True)
            If Not GetType(BaseTable).IsAssignableFrom(t) Then Throw New InvalidCastException(className & " is not a table class.")
            Dim instance As Reflection.FieldInfo = t.GetField("Instance", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            If instance IsNot Nothing Then Return CType(instance.GetValue(Nothing), BaseTable)
            Return CType(Activator.CreateInstance(t, True), BaseTable)
        End Function

        Private Function ColumnNames() As String
            Return String.Join(", ", TableDefinition.ColumnList.Select(Function(c) "[" & c.Name & "]"))
        End Function

        Private Function From() As String
            Return " FROM [" & TableDefinition.TableName & "]"
        End Function

        Private Shared Function Params(ByVal filter As SqlFilter) As List(Of KeyValuePair(Of String, Object))
            Return If(filter Is Nothing, New List(Of KeyValuePair(Of String, Object)), New List(Of KeyValuePair(Of String, Object))(filter.Parameters))
        End Function

        ''' <summary>One page of the rows that the filter selects, in the sort order, as records.</summary>
        Public Function GetRecordList(ByVal filter As SqlFilter, ByVal sort As SqlBuilderSortOrder, ByVal pageIndex As Integer, ByVal pageSize As Integer) As ArrayList
            Dim sql As String = "SELECT " & ColumnNames() & From() & If(filter Is Nothing, "", filter.WhereClause()) & _
                If(sort Is Nothing, "", sort.OrderByClause()) & _
                String.Format(CultureInfo.InvariantCulture, " LIMIT {0} OFFSET {1}", Math.Max(pageSize, MIN_BATCH_SIZE), Math.Max(pageIndex, MIN_PAGE_NUMBER) * CLng(Math.Max(pageSize, MIN_BATCH_SIZE)))
            Dim list As New ArrayList()
            For Each row As Object() In DataAdapter.Query(sql, Params(filter))
                Dim rec As PrimaryKeyRecord = CreateRecord()
                rec.Load(row)
                list.Add(rec)
            Next
            Return list
        End Function

        Public Function GetRecordListCount(ByVal filter As SqlFilter, ByVal sort As SqlBuilderSortOrder) As Long
            Return Convert.ToInt64(DataAdapter.ExecuteScalar("SELECT COUNT(*)" & From() & If(filter Is Nothing, "", filter.WhereClause()), Params(filter)))
        End Function

        ''' <summary>The distinct values of a column among the rows that the filter selects, in order.</summary>
        Public Function GetColumnValues(ByVal column As BaseColumn, ByVal filter As SqlFilter) As List(Of ColumnValue)
            Dim sql As String = "SELECT DISTINCT [" & column.Name & "]" & From() & If(filter Is Nothing, "", filter.WhereClause()) & " ORDER BY 1"
            Return DataAdapter.Query(sql, Params(filter)).Select(Function(r) New ColumnValue(r(0))).ToList()
        End Function

        ''' <summary>A new, unsaved record of this table's record class.</summary>
        Public Function CreateRecord() As PrimaryKeyRecord
            Return CType(Activator.CreateInstance(Type.GetType(RecordClassName, True, True), True), PrimaryKeyRecord)
        End Function

        Public Sub DeleteRecordList(ByVal filter As SqlFilter)
            DataAdapter.Execute("DELETE" & From() & If(filter Is Nothing, "", filter.WhereClause()), Params(filter))
        End Sub

        ''' <summary>The selected rows as CSV text: a header of column names, then one line a row.</summary>
        Public Function ExportRecordData(ByVal filter As SqlFilter) As String
            Dim columns As List(Of BaseColumn) = TableDefinition.ColumnList.Where(Function(c) Not TypeOf c Is ImageColumn).ToList()
            Dim csv As New StringBuilder()
            csv.AppendLine(String.Join(",", columns.Select(Function(c) CsvField(c.UIName))))
            For Each rec As PrimaryKeyRecord In GetRecordList(filter, Nothing, MIN_PAGE_NUMBER, MAX_BATCH_SIZE)
                csv.AppendLine(String.Join(",", columns.Select(Function(c) CsvField(c.ToDisplayString(rec.GetValue(c))))))
            Next
            Return csv.ToString()
        End Function

        Private Shared Function CsvField(ByVal text As String) As String
            If text.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return text
            Return """" & text.Replace("""", """""") & """"
        End Function

        ''' <summary>The records as a DataTable with one column for each of the given columns, or all.</summary>
        Public Function CreateDataTable(ByVal records As IRecord(), ByVal columns As BaseColumn()) As DataTable
            Dim cols As IEnumerable(Of BaseColumn) = If(columns, TableDefinition.ColumnList.ToArray())
            Dim table As New DataTable(TableDefinition.TableName)
            For Each c As BaseColumn In cols
                table.Columns.Add(c.Name, If(TypeOf c Is NumberColumn, GetType(Decimal), If(TypeOf c Is BooleanColumn, GetType(Boolean), _
                    If(TypeOf c Is DateColumn, GetType(DateTime), If(TypeOf c Is ImageColumn, GetType(Byte()), GetType(String))))))
            Next
            For Each rec As IRecord In records
                Dim row As DataRow = table.NewRow()
                For Each c As BaseColumn In cols
                    Dim v As ColumnValue = rec.GetValue(c)
                    If Not v.IsNull Then row(c.Name) = If(table.Columns(c.Name).DataType Is GetType(Decimal), v.ToDecimal(), _
                        If(table.Columns(c.Name).DataType Is GetType(String), v.ToString(), v.Value))
                Next
                table.Rows.Add(row)
            Next
            Return table
        End Function

        ''' <summary>The columns that an insert or update writes: not identity, not read-only.</summary>
        Private Function WritableColumns() As IEnumerable(Of BaseColumn)
            Return TableDefinition.ColumnList.Where(Function(col) Not col.IsIdentity AndAlso Not col.IsReadOnly)
        End Function

        Friend Sub Insert(ByVal rec As PrimaryKeyRecord)
            Dim f As New SqlFilter("")
            Dim names As New List(Of String), values As New List(Of String)
            For Each c As BaseColumn In WritableColumns()
                names.Add("[" & c.Name & "]")
                values.Add(f.AddParameter(rec.GetValue(c).Value))
            Next
            Dim rowId As Long = DataAdapter.Execute("INSERT INTO [" & TableDefinition.TableName & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", values) & ")", f.Parameters)
            For Each c As BaseColumn In TableDefinition.ColumnList.Where(Function(col) col.IsIdentity)
                rec.SetValue(New ColumnValue(CInt(rowId)), c)
            Next
        End Sub

        Friend Sub Update(ByVal rec As PrimaryKeyRecord, ByVal key As KeyValue)
            Dim f As New SqlFilter("")
            Dim sets As New List(Of String)
            For Each c As BaseColumn In WritableColumns()
                sets.Add("[" & c.Name & "] = " & f.AddParameter(rec.GetValue(c).Value))
            Next
            If sets.Count = 0 Then Return
            Dim where As SqlFilter = KeyFilter(key)
            f.Parameters.AddRange(where.Parameters)
            DataAdapter.Execute("UPDATE [" & TableDefinition.TableName & "] SET " & String.Join(", ", sets) & where.WhereClause(), f.Parameters)
        End Sub

        ''' <summary>The filter that selects the row with this key.</summary>
        Public Function KeyFilter(ByVal key As KeyValue) As SqlFilter
            Dim f As SqlFilter = Nothing
            For Each c As BaseColumn In TableDefinition.PrimaryKeyColumns
                f = SqlFilter.And(f, SqlFilter.ColumnEquals(c, key.GetColumnValue(c.Name)))
            Next
            Return f
        End Function

        ''' <summary>The key that the text form (the key values joined by commas) stands for.</summary>
        Public Function ParseKey(ByVal id As String) As KeyValue
            Dim keyColumns As List(Of BaseColumn) = TableDefinition.PrimaryKeyColumns
            Dim parts As String() = If(id, "").Split(New Char() {","c}, keyColumns.Count)
            If parts.Length <> keyColumns.Count Then Throw New ArgumentException("Not a key of " & TableDefinition.TableName & ": " & id)
            Dim key As New KeyValue()
            For i As Integer = 0 To keyColumns.Count - 1
                key.AddElement(keyColumns(i).Name, keyColumns(i).Parse(parts(i)).Value)
            Next
            Return key
        End Function
    End Class

    ''' <summary>A table whose rows are found by their primary key.</summary>
    Public Class PrimaryKeyTable
        Inherits BaseTable

        ''' <summary>The record with this key, or Nothing.</summary>
        Public Function GetRecordData(ByVal id As KeyValue, ByVal bMutable As Boolean) As PrimaryKeyRecord
            Dim list As ArrayList = GetRecordList(KeyFilter(id), Nothing, MIN_PAGE_NUMBER, MIN_BATCH_SIZE)
            Return If(list.Count = 0, Nothing, CType(list(0), PrimaryKeyRecord))
        End Function

        Public Function GetRecordData(ByVal id As String, ByVal bMutable As Boolean) As PrimaryKeyRecord
            Return GetRecordData(ParseKey(id), bMutable)
        End Function
    End Class

    ''' <summary>One row: its column values, read from or written to its table.</summary>
    Public Class PrimaryKeyRecord
        Implements IPrimaryKeyRecord

        Private ReadOnly _table As BaseTable
        Private ReadOnly _values As ColumnValue()
        Private _savedKey As KeyValue

        Protected Sub New(ByVal table As BaseTable)
            _table = table
            ReDim _values(table.TableDefinition.ColumnList.Count - 1)
        End Sub

        Protected Sub New(ByVal record As PrimaryKeyRecord, ByVal table As BaseTable)
            Me.New(table)
            record._values.CopyTo(_values, 0)
            _savedKey = record._savedKey
        End Sub

        Public ReadOnly Property TableAccess() As BaseTable Implements IRecord.TableAccess
            Get
                Return _table
            End Get
        End Property

        ''' <summary>True until the record has been read from or written to the database.</summary>
        Public ReadOnly Property IsNewRecord() As Boolean
            Get
                Return _savedKey Is Nothing
            End Get
        End Property

        Friend Sub Load(ByVal row As Object())
            For i As Integer = 0 To _values.Length - 1
                _values(i) = New ColumnValue(row(i))
            Next
            _savedKey = GetID()
        End Sub

        Public Function GetValue(ByVal column As BaseColumn) As ColumnValue Implements IRecord.GetValue
            Return If(_values(column.Index), New ColumnValue())
        End Function

        Public Sub SetValue(ByVal value As ColumnValue, ByVal column As BaseColumn) Implements IRecord.SetValue
            _values(column.Index) = value
        End Sub

        Public Function GetString(ByVal column As BaseColumn) As String Implements IRecord.GetString
            Return GetValue(column).ToString()
        End Function

        ''' <summary>Converts the text to the column's kind; throws FormatException when it does not fit.</summary>
        Public Sub SetString(ByVal text As String, ByVal column As BaseColumn) Implements IRecord.SetString
            SetValue(column.Parse(text), column)
        End Sub

        ''' <summary>Inserts the record; identity columns take the values the database gives.</summary>
        Public Sub Create() Implements IPrimaryKeyRecord.Create
            _table.Insert(Me)
            _savedKey = GetID()
        End Sub

        Public Sub Save() Implements IRecord.Save
            If IsNewRecord Then
                Create()
            Else
                _table.Update(Me, _savedKey)
                _savedKey = GetID()
            End If
        End Sub

        Public Sub Delete() Implements IRecord.Delete
            _table.DeleteRecordList(_table.KeyFilter(If(_savedKey, GetID())))
        End Sub

        Public Function GetID() As KeyValue Implements IPrimaryKeyRecord.GetID
            Dim key As New KeyValue()
            For Each c As BaseColumn In _table.TableDefinition.PrimaryKeyColumns
                key.AddElement(c.Name, GetValue(c).Value)
            Next
            Return key
        End Function
    End Class

End Namespace
