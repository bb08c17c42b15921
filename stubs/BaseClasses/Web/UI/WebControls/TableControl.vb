' Stand-in for the data-bound control framework that ZaldaLin is written on: the control that lists
' the records of a table, a page at a time, in the record controls of its RecordRepeater. Inside a
' record control it lists the rows whose foreign key points at that record. Its filters, search boxes,
' sort headers and paging controls narrow, order and page the rows; its buttons delete, export, add
' rows and go to other pages with a row's key. Rows with field inputs are edited in place: their
' changes, additions and deletions are saved with the page.
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace Web.UI.WebControls

    Public Class TableControl
        Inherits System.Web.UI.WebControls.PlaceHolder
        Implements IRecordComponent, IEventConsumer

        Private _rebind As Boolean
        Private _rows As ArrayList

        Public Property TableName As String Implements IRecordComponent.TableName

        Public Property PageSize As Integer
            Get
                Return If(ViewState("PageSize") Is Nothing, 10, CInt(ViewState("PageSize")))
            End Get
            Set(ByVal value As Integer)
                ViewState("PageSize") = value
            End Set
        End Property

        Public Property PageIndex As Integer
            Get
                Return CInt(ViewState("PageIndex"))
            End Get
            Set(ByVal value As Integer)
                ViewState("PageIndex") = value
            End Set
        End Property

        ''' <summary>The column the rows are sorted by; none when empty.</summary>
        Public Property SortColumn As String
            Get
                Return If(CStr(ViewState("SortColumn")), "")
            End Get
            Set(ByVal value As String)
                ViewState("SortColumn") = value
            End Set
        End Property

        Public Property SortAscending As Boolean
            Get
                Return ViewState("SortAscending") Is Nothing OrElse CBool(ViewState("SortAscending"))
            End Get
            Set(ByVal value As Boolean)
                ViewState("SortAscending") = value
            End Set
        End Property

        Private ReadOnly Property DeletedKeys As List(Of String)
            Get
                If ViewState("DeletedKeys") Is Nothing Then ViewState("DeletedKeys") = New List(Of String)
                Return CType(ViewState("DeletedKeys"), List(Of String))
            End Get
        End Property

        Public Function GetTable() As BaseTable
            Return CType(Page, BasePage).GetTable(Me)
        End Function

        Private Function Rows() As List(Of RecordControl)
            Return MiscUtils.FindControls(Of RecordControl, IRecordComponent)(Me)
        End Function

        Private Function SelectedRows() As List(Of RecordControl)
            Return Rows().Where(Function(r) MiscUtils.FindControls(Of TableControlRadioButton, IRecordComponent)(r).Any(Function(b) b.Checked)).ToList()
        End Function

        Public Function GetSelectedRecordComponent() As IRecordComponent
            Return SelectedRows().FirstOrDefault()
        End Function

        ''' <summary>The rows that point at the record of the record control around the table.</summary>
        Public Function ParentFilter() As SqlFilter
            Dim parent As RecordControl = MiscUtils.FindAncestor(Of RecordControl)(Me)
            If parent Is Nothing Then Return Nothing
            Dim record As IRecord = parent.GetRecordData(False)
            If TryCast(record, PrimaryKeyRecord)?.IsNewRecord Then Return New SqlFilter("1 = 0")
            Dim link As BaseColumn = ForeignKeyTo(parent.GetTable())
            Return SqlFilter.ColumnEquals(link, record.GetValue(record.TableAccess.TableDefinition.ColumnList.GetByAnyName(link.ForeignKeyColumn)).Value)
        End Function

        Private Function ForeignKeyTo(ByVal parent As BaseTable) As BaseColumn
            Return GetTable().TableDefinition.ColumnList.First(Function(c) c.IsForeignKey AndAlso BaseTable.CreateInstance(c.ForeignKeyTable) Is parent)
        End Function

        ''' <summary>The filter of the rows shown: the parent's, the filter drop-downs' and the search boxes'.</summary>
        Public Function CurrentFilter() As SqlFilter
            Dim table As BaseTable = GetTable()
            Dim filter As SqlFilter = ParentFilter()
            For Each f As FieldValueFilterControl In MiscUtils.FindControls(Of FieldValueFilterControl, IRecordComponent)(Me)
                filter = SqlFilter.And(filter, f.GetFilter(table))
            Next
            Dim searches As List(Of SearchTextControl) = MiscUtils.FindControls(Of SearchTextControl, IRecordComponent)(Me)
            searches.AddRange(ApplicationEventArgs.GetRegisteredSources(Me).OfType(Of SearchTextControl)())
            For Each s As SearchTextControl In searches
                filter = SqlFilter.And(filter, s.GetFilter(table))
            Next
            Return filter
        End Function

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim table As BaseTable = GetTable()
            Dim total As Long = 0
            Dim records As ArrayList = _rows
            If records Is Nothing Then
                Dim filter As SqlFilter = CurrentFilter()
                total = table.GetRecordListCount(filter, Nothing)
                PageIndex = CInt(Math.Max(0, Math.Min(PageIndex, (total - 1) \ PageSize)))
                Dim order As SqlBuilderSortOrder = Nothing
                If SortColumn <> "" Then
                    order = New SqlBuilderSortOrder()
                    order.Add(table.TableDefinition.ColumnList.GetByAnyName(SortColumn), SortAscending)
                End If
                records = table.GetRecordList(filter, order, PageIndex, PageSize)
                For Each deleted As PrimaryKeyRecord In records.ToArray().Cast(Of PrimaryKeyRecord)().Where(Function(r) DeletedKeys.Contains(r.GetID().ToString())).ToList()
                    records.Remove(deleted)
                Next
            Else
                total = records.Count
            End If
            _rows = Nothing
            MiscUtils.FindControls(Of RecordRepeater, IRecordComponent)(Me).First().DataSource = records
            ShowPaging(total)
        End Sub

        Private Sub ShowPaging(ByVal total As Long)
            Dim pages As Long = Math.Max(1, (total + PageSize - 1) \ PageSize)
            For Each p As PagingControl In MiscUtils.FindControls(Of PagingControl, IRecordComponent)(Me)
                Dim label As System.Web.UI.WebControls.Label = MiscUtils.FindControls(Of System.Web.UI.WebControls.Label, Control)(p).FirstOrDefault()
                Select Case p.Kind
                    Case "TotalItems" : label.Text = total.ToString()
                    Case "CurrentPage" : label.Text = (PageIndex + 1).ToString()
                    Case "TotalPages" : label.Text = pages.ToString()
                    Case "PageSize" : MiscUtils.FindControls(Of System.Web.UI.WebControls.TextBox, Control)(p).First().Text = PageSize.ToString()
                    Case "FirstPage", "PreviousPage" : p.Visible = PageIndex > 0
                    Case "NextPage", "LastPage" : p.Visible = PageIndex < pages - 1
                End Select
            Next
        End Sub

        ''' <summary>The rows as records holding what the user typed, for showing them again.</summary>
        Private Function EditedRows(ByVal keep As Func(Of RecordControl, Boolean)) As ArrayList
            Dim list As New ArrayList()
            For Each row As RecordControl In Rows().Where(keep)
                Dim record As IRecord = row.GetRecordData(True)
                Try
                    row.ApplyInputs(record)
                Catch ex As FormatException
                End Try
                list.Add(record)
            Next
            Return list
        End Function

        Public Overridable Sub OnApplicationEvent(ByVal args As ApplicationEventArgs) Implements IEventConsumer.OnApplicationEvent
            args.Handled = True
            Select Case args.EventType
                Case ApplicationEventArgs.EventTypes.Search
                    PageIndex = 0
                Case ApplicationEventArgs.EventTypes.Sort
                    Dim column As String = MiscUtils.FindAncestor(Of FieldSortControl)(args.EventSource).ColumnName
                    SortAscending = SortColumn <> column OrElse Not SortAscending
                    SortColumn = column
                Case ApplicationEventArgs.EventTypes.FirstPage
                    PageIndex = 0
                Case ApplicationEventArgs.EventTypes.PreviousPage
                    PageIndex -= 1
                Case ApplicationEventArgs.EventTypes.NextPage
                    PageIndex += 1
                Case ApplicationEventArgs.EventTypes.LastPage
                    PageIndex = Integer.MaxValue
                Case ApplicationEventArgs.EventTypes.PageSize
                    Dim paging As PagingControl = MiscUtils.FindAncestor(Of PagingControl)(args.EventSource)
                    For Each v As System.Web.UI.WebControls.BaseValidator In MiscUtils.FindControls(Of System.Web.UI.WebControls.BaseValidator, Control)(paging)
                        v.Validate()
                        If Not v.IsValid Then Return
                    Next
                    PageSize = Integer.Parse(MiscUtils.FindControls(Of System.Web.UI.WebControls.TextBox, Control)(paging).First().Text)
                    PageIndex = 0
                Case ApplicationEventArgs.EventTypes.AddRecord
                    _rows = EditedRows(Function(r) True)
                    _rows.Add(GetTable().CreateRecord())
                Case ApplicationEventArgs.EventTypes.DeleteSelected
                    Dim selected As List(Of RecordControl) = SelectedRows()
                    If Rows().Any(Function(r) r.GetInputs().Count > 0) Then
                        DeletedKeys.AddRange(selected.Select(Function(r) r.RecordKey).Where(Function(k) k <> ""))
                        _rows = EditedRows(Function(r) Not selected.Contains(r))
                    Else
                        For Each row As RecordControl In selected
                            row.GetRecordData(True).Delete()
                        Next
                    End If
                Case ApplicationEventArgs.EventTypes.Export
                    Dim response As HttpResponse = Page.Response
                    Dim table As BaseTable = GetTable()
                    response.Clear()
                    response.ContentType = "text/csv"
                    response.AddHeader("Content-Disposition", "attachment; filename=" & table.TableDefinition.TableName & ".csv")
                    response.Write(table.ExportRecordData(CurrentFilter()))
                    response.End()
                Case ApplicationEventArgs.EventTypes.Redirect
                    Dim selected As RecordControl = CType(GetSelectedRecordComponent(), RecordControl)
                    If Not args.RedirectUrl.Contains("{0}") Then
                        args.Handled = False
                    ElseIf selected Is Nothing Then
                        CType(Page, BasePage).ShowError("Please select a record.")
                    Else
                        Page.Response.Redirect(String.Format(args.RedirectUrl, HttpUtility.UrlEncode(selected.RecordKey)), False)
                    End If
                    Return
                Case Else
                    args.Handled = False
                    Return
            End Select
            _rebind = True
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            If _rebind Then DataBind()
            MyBase.OnPreRender(e)
        End Sub

        ''' <summary>Saves the rows into the parent record: deletions, changes and new rows.</summary>
        Public Sub SaveData(ByVal parent As RecordControl)
            Dim table As BaseTable = GetTable()
            For Each key As String In DeletedKeys
                table.DeleteRecordList(table.KeyFilter(table.ParseKey(key)))
            Next
            DeletedKeys.Clear()
            Dim parentRecord As IRecord = parent.GetRecordData(True)
            Dim link As BaseColumn = ForeignKeyTo(parent.GetTable())
            For Each row As RecordControl In Rows().Where(Function(r) r.GetInputs().Count > 0 OrElse r.RecordKey = "")
                row.GetRecordData(True).SetValue(parentRecord.GetValue(parentRecord.TableAccess.TableDefinition.ColumnList.GetByAnyName(link.ForeignKeyColumn)), link)
                row.SaveData()
            Next
        End Sub
    End Class

End Namespace
