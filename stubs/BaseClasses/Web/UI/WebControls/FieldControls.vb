' Stand-in for the data-bound control framework that ZaldaLin is written on: the controls that show or
' edit one column of the record of the record control around them, and the controls of a table's
' header (sort, filter, search, paging). A field control's column is named by ColumnName, or else by
' its ID.
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace Web.UI.WebControls

    ''' <summary>A control whose text the record control saves into its column.</summary>
    Public Interface IFieldInput
        ReadOnly Property Column() As BaseColumn
        ReadOnly Property InputText() As String
    End Interface

    Friend Module FieldBinding
        Friend Function ColumnOf(ByVal field As Control, ByVal columnName As String) As BaseColumn
            Dim rc As RecordControl = MiscUtils.FindAncestor(Of RecordControl)(field)
            Return rc.GetTable().TableDefinition.ColumnList.GetByAnyName(If(String.IsNullOrEmpty(columnName), field.ID, columnName))
        End Function

        Friend Function ValueOf(ByVal field As Control, ByVal column As BaseColumn) As ColumnValue
            Return MiscUtils.FindAncestor(Of RecordControl)(field).GetRecordData(False).GetValue(column)
        End Function

        ''' <summary>The row that a foreign key value points at, or Nothing.</summary>
        Private Function ForeignRecord(ByVal column As BaseColumn, ByVal value As ColumnValue) As IRecord
            Dim table As BaseTable = BaseTable.CreateInstance(column.ForeignKeyTable)
            Dim keyColumn As BaseColumn = table.TableDefinition.ColumnList.GetByAnyName(column.ForeignKeyColumn)
            Dim rows As ArrayList = table.GetRecordList(SqlFilter.ColumnEquals(keyColumn, value.Value), Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            Return If(rows.Count = 0, Nothing, CType(rows(0), IRecord))
        End Function

        ''' <summary>The value as the user reads it; a foreign key shows the display column of its row.</summary>
        Friend Function DisplayText(ByVal column As BaseColumn, ByVal value As ColumnValue) As String
            If value.IsNull Then Return ""
            If column.IsForeignKey Then
                Dim row As IRecord = ForeignRecord(column, value)
                If row IsNot Nothing Then
                    Dim display As BaseColumn = row.TableAccess.TableDefinition.ColumnList.GetByAnyName(column.ForeignKeyDisplayColumn)
                    Return display.ToDisplayString(row.GetValue(display))
                End If
            End If
            Return column.ToDisplayString(value)
        End Function

        ''' <summary>The display text of the field's column in its record, encoded for HTML.</summary>
        Friend Function EncodedDisplayText(ByVal field As Control, ByVal columnName As String) As String
            Dim column As BaseColumn = ColumnOf(field, columnName)
            Return HttpUtility.HtmlEncode(DisplayText(column, ValueOf(field, column)))
        End Function

        ''' <summary>
        ''' The choices of a column as (text, value): with no table, the rows that its foreign key may
        ''' point at; else the values present in the table's rows that the filter selects.
        ''' </summary>
        Friend Function Choices(ByVal column As BaseColumn, ByVal table As BaseTable, ByVal filter As SqlFilter) As List(Of KeyValuePair(Of String, String))
            Dim list As New List(Of KeyValuePair(Of String, String))
            If table Is Nothing Then
                Dim fkTable As BaseTable = BaseTable.CreateInstance(column.ForeignKeyTable)
                Dim keyColumn As BaseColumn = fkTable.TableDefinition.ColumnList.GetByAnyName(column.ForeignKeyColumn)
                Dim display As BaseColumn = fkTable.TableDefinition.ColumnList.GetByAnyName(column.ForeignKeyDisplayColumn)
                Dim order As New SqlBuilderSortOrder()
                order.Add(display, True)
                For Each row As IRecord In fkTable.GetRecordList(Nothing, order, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
                    list.Add(New KeyValuePair(Of String, String)(display.ToDisplayString(row.GetValue(display)), row.GetString(keyColumn)))
                Next
                Return list
            End If
            For Each v As ColumnValue In table.GetColumnValues(column, filter)
                If Not v.IsNull Then list.Add(New KeyValuePair(Of String, String)(DisplayText(column, v), v.ToString()))
            Next
            Return list.OrderBy(Function(p) p.Key, StringComparer.CurrentCultureIgnoreCase).ToList()
        End Function

        Friend Sub Fill(ByVal list As System.Web.UI.WebControls.ListControl, ByVal firstText As String, ByVal choices As List(Of KeyValuePair(Of String, String)), ByVal selected As String)
            list.Items.Clear()
            list.Items.Add(New System.Web.UI.WebControls.ListItem(firstText, ""))
            For Each c As KeyValuePair(Of String, String) In choices
                list.Items.Add(New System.Web.UI.WebControls.ListItem(c.Key, c.Value))
            Next
            If list.Items.FindByValue(If(selected, "")) IsNot Nothing Then list.SelectedValue = selected
        End Sub
    End Module

    Public Class FieldValueLiteral
        Inherits Literal

        Public Property ColumnName As String

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Text = EncodedDisplayText(Me, ColumnName)
        End Sub
    End Class

    Public Class FieldValueLabel
        Inherits Label

        Public Property ColumnName As String

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Text = EncodedDisplayText(Me, ColumnName)
        End Sub
    End Class

    Public Class FieldValueTextBox
        Inherits TextBox
        Implements IFieldInput

        Public Property ColumnName As String

        Public ReadOnly Property Column() As BaseColumn Implements IFieldInput.Column
            Get
                Return ColumnOf(Me, ColumnName)
            End Get
        End Property

        Public ReadOnly Property InputText() As String Implements IFieldInput.InputText
            Get
                Return Text
            End Get
        End Property

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim c As BaseColumn = Column
            Dim value As ColumnValue = ValueOf(Me, c)
            Text = If(TypeOf c Is DateColumn OrElse TypeOf c Is BooleanColumn, c.ToDisplayString(value), value.ToString())
        End Sub
    End Class

    ''' <summary>A drop-down of the rows a foreign key may point at, of the states, or of the values present.</summary>
    Public Class FieldValueDropDown
        Inherits DropDownList
        Implements IFieldInput

        Public Property ColumnName As String

        Public ReadOnly Property Column() As BaseColumn Implements IFieldInput.Column
            Get
                Return ColumnOf(Me, ColumnName)
            End Get
        End Property

        Public ReadOnly Property InputText() As String Implements IFieldInput.InputText
            Get
                Return SelectedValue
            End Get
        End Property

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim table As BaseTable = If(Column.IsForeignKey, Nothing, MiscUtils.FindAncestor(Of RecordControl)(Me).GetTable())
            Dim list As List(Of KeyValuePair(Of String, String)) = If(TypeOf Column Is UsaStateColumn, _
                UsaStateColumn.States.Split(" "c).Select(Function(s) New KeyValuePair(Of String, String)(s, s)).ToList(), Choices(Column, table, Nothing))
            Fill(Me, "Please Select", list, ValueOf(Me, Column).ToString())
        End Sub
    End Class

    Public Class FieldValueCheckBox
        Inherits System.Web.UI.WebControls.CheckBox
        Implements IFieldInput

        Public Property ColumnName As String

        Public ReadOnly Property Column() As BaseColumn Implements IFieldInput.Column
            Get
                Return ColumnOf(Me, ColumnName)
            End Get
        End Property

        Public ReadOnly Property InputText() As String Implements IFieldInput.InputText
            Get
                Return Checked.ToString()
            End Get
        End Property

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Checked = ValueOf(Me, Column).ToBoolean()
        End Sub
    End Class

    ''' <summary>Shows the picture that an image column holds, from its stored bytes.</summary>
    Public Class FieldValueImage
        Inherits Image

        Public Property ColumnName As String

        Public Sub New()
            EnableViewState = False
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            Dim bytes As Byte() = ValueOf(Me, ColumnOf(Me, ColumnName)).ToBinary()
            Visible = bytes IsNot Nothing AndAlso bytes.Length > 0
            If Visible Then ImageUrl = "data:" & MimeType(bytes) & ";base64," & Convert.ToBase64String(bytes)
        End Sub

        Private Shared Function MimeType(ByVal bytes As Byte()) As String
            If bytes.Length > 3 AndAlso bytes(0) = &H89 AndAlso bytes(1) = &H50 Then Return "image/png"
            If bytes.Length > 3 AndAlso bytes(0) = &H47 AndAlso bytes(1) = &H49 Then Return "image/gif"
            If bytes.Length > 3 AndAlso bytes(0) = &H42 AndAlso bytes(1) = &H4D Then Return "image/bmp"
            Return "image/jpeg"
        End Function
    End Class

    ''' <summary>A column header; the sort button inside it sorts the table by its column.</summary>
    Public Class FieldSortControl
        Inherits System.Web.UI.WebControls.PlaceHolder

        Public Property ColumnName As String
    End Class

    ''' <summary>A drop-down of the values present in a column; choosing one narrows the table.</summary>
    Public Class FieldValueFilterControl
        Inherits System.Web.UI.WebControls.PlaceHolder

        Public Property ColumnName As String

        Private ReadOnly Property DropDown() As System.Web.UI.WebControls.DropDownList
            Get
                Return MiscUtils.FindControls(Of System.Web.UI.WebControls.DropDownList, Control)(Me).First()
            End Get
        End Property

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            DropDown.AutoPostBack = True
            AddHandler DropDown.SelectedIndexChanged, Sub() Call New ApplicationEventArgs(ApplicationEventArgs.EventTypes.Search, Me).Raise()
        End Sub

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim tableControl As TableControl = MiscUtils.FindAncestor(Of TableControl)(Me)
            Dim table As BaseTable = tableControl.GetTable()
            Fill(DropDown, "All", Choices(table.TableDefinition.ColumnList.GetByAnyName(ColumnName), table, tableControl.ParentFilter()), DropDown.SelectedValue)
        End Sub

        Public Function GetFilter(ByVal table As BaseTable) As SqlFilter
            If DropDown.SelectedValue = "" Then Return Nothing
            Dim column As BaseColumn = table.TableDefinition.ColumnList.GetByAnyName(ColumnName)
            Return SqlFilter.ColumnEquals(column, column.Parse(DropDown.SelectedValue).Value)
        End Function
    End Class

    ''' <summary>A search box: its text narrows the table to rows whose columns contain it, or start with it.</summary>
    Public Class SearchTextControl
        Inherits System.Web.UI.WebControls.PlaceHolder

        ''' <summary>The columns searched, by name, separated by commas; all text columns when empty.</summary>
        Public Property SearchColumns As String
            Get
                Return CStr(ViewState("SearchColumns"))
            End Get
            Set(ByVal value As String)
                ViewState("SearchColumns") = value
            End Set
        End Property

        Public Property StartsWith As Boolean

        Private ReadOnly Property Box() As System.Web.UI.WebControls.TextBox
            Get
                Return MiscUtils.FindControls(Of System.Web.UI.WebControls.TextBox, Control)(Me).First()
            End Get
        End Property

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            AddHandler Box.TextChanged, Sub() Call New ApplicationEventArgs(ApplicationEventArgs.EventTypes.Search, Me).Raise()
        End Sub

        Public Function GetFilter(ByVal table As BaseTable) As SqlFilter
            Dim text As String = Box.Text.Trim()
            If text = "" Then Return Nothing
            Dim columns As IEnumerable(Of BaseColumn) = If(String.IsNullOrEmpty(SearchColumns), _
                table.TableDefinition.ColumnList.Where(Function(c) TypeOf c Is StringColumn), _
                SearchColumns.Split(","c).Select(Function(n) table.TableDefinition.ColumnList.GetByAnyName(n.Trim())))
            Return SqlFilter.Matches(columns, text, StartsWith)
        End Function
    End Class

    ''' <summary>One part of a table's paging: its Kind (TotalItems, CurrentPage, TotalPages, PageSize...) says which.</summary>
    Public Class PagingControl
        Inherits System.Web.UI.WebControls.PlaceHolder

        Public Property Kind As String
    End Class

End Namespace
