' Stand-in for the data-bound control framework that ZaldaLin is written on: the control that shows or
' edits one record. A row of a table control gets its record from the table; any other record control
' reads its key from the URL parameter named after its table (Property, PropertyType...), and without
' one it holds a new record. The key stays in view state across postbacks.
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace Web.UI.WebControls

    Public Class RecordControl
        Inherits System.Web.UI.WebControls.PlaceHolder
        Implements IRecordComponent, IRecordSource, IEventConsumer

        Private _tableName As String
        Private _record As IRecord

        ''' <summary>The table class; a row of a table control takes its table's.</summary>
        Public Property TableName() As String Implements IRecordComponent.TableName
            Get
                If Not String.IsNullOrEmpty(_tableName) Then Return _tableName
                Dim table As TableControl = MiscUtils.FindAncestor(Of TableControl)(Me)
                Return If(table Is Nothing, Nothing, table.TableName)
            End Get
            Set(ByVal value As String)
                _tableName = value
            End Set
        End Property

        ''' <summary>The text form of the record's key; empty for a new record.</summary>
        Public Property RecordKey() As String
            Get
                Return If(CStr(ViewState("Key")), "")
            End Get
            Set(ByVal value As String)
                ViewState("Key") = value
            End Set
        End Property

        Public Function FindControlRecursively(ByVal id As String) As Control
            Return MiscUtils.FindControlRecursively(Me, id)
        End Function

        Public Function GetTable() As BaseTable
            Return CType(Page, BasePage).GetTable(Me)
        End Function

        ''' <summary>The record: the one with the key, or a new one.</summary>
        Public Function GetRecordData(ByVal readWrite As Boolean) As IRecord Implements IRecordSource.GetRecordData
            If _record Is Nothing AndAlso RecordKey <> "" Then _record = CType(GetTable(), PrimaryKeyTable).GetRecordData(RecordKey, readWrite)
            If _record Is Nothing Then _record = GetTable().CreateRecord()
            Return _record
        End Function

        Friend Sub SetRecord(ByVal record As IRecord)
            _record = record
            Dim pk As PrimaryKeyRecord = TryCast(record, PrimaryKeyRecord)
            RecordKey = If(pk Is Nothing OrElse pk.IsNewRecord, "", pk.GetID().ToString())
        End Sub

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            Dim item As System.Web.UI.WebControls.RepeaterItem = TryCast(NamingContainer, System.Web.UI.WebControls.RepeaterItem)
            If item IsNot Nothing AndAlso TypeOf item.DataItem Is IRecord Then
                SetRecord(CType(item.DataItem, IRecord))
            Else
                _record = Nothing
                RecordKey = If(Page.Request.QueryString(GetTable().TableDefinition.TableCodeName), "")
                SetRecord(GetRecordData(False))
            End If
            MyBase.OnDataBinding(e)
        End Sub

        ''' <summary>The field controls of this record, not those of the rows of a table inside it.</summary>
        Public Function GetInputs() As List(Of IFieldInput)
            Return MiscUtils.FindControls(Of IFieldInput, IRecordComponent)(Me)
        End Function

        ''' <summary>Puts what the user typed into the record.</summary>
        Public Sub ApplyInputs(ByVal record As IRecord)
            For Each input As IFieldInput In GetInputs()
                If Not input.Column.IsReadOnly Then record.SetString(input.InputText, input.Column)
            Next
        End Sub

        ''' <summary>Saves what the user typed into the record, then the rows of the tables inside it.</summary>
        Public Overridable Sub SaveData()
            Dim record As IRecord = GetRecordData(True)
            If GetInputs().Count > 0 OrElse RecordKey = "" Then
                ApplyInputs(record)
                record.Save()
                SetRecord(record)
            End If
            For Each table As TableControl In MiscUtils.FindControls(Of TableControl, IRecordComponent)(Me)
                table.SaveData(Me)
            Next
        End Sub

        ''' <summary>A redirect whose URL holds {0} goes there with this record's key.</summary>
        Public Overridable Sub OnApplicationEvent(ByVal args As ApplicationEventArgs) Implements IEventConsumer.OnApplicationEvent
            If args.EventType = ApplicationEventArgs.EventTypes.Redirect AndAlso args.RedirectUrl.Contains("{0}") AndAlso RecordKey <> "" Then
                args.Handled = True
                Page.Response.Redirect(String.Format(args.RedirectUrl, HttpUtility.UrlEncode(RecordKey)), False)
            End If
        End Sub
    End Class

End Namespace
