' Stand-in for the data-bound control framework that ZaldaLin is written on: the SQL adapter. It runs
' the statements that the tables build on SQLite through Mono.Data.Sqlite, always with parameters,
' over the connection string that the configuration file names.
Imports System.Configuration
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Data.SqlProvider

    Public Class MicrosoftDynamicSQLAdapter
        Public Property ConnectionName As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            Me.ConnectionName = connectionName
        End Sub

        ''' <summary>The kind of database this adapter speaks to.</summary>
        Public ReadOnly Property AdapterMetaData() As Object
            Get
                Return "SQLite"
            End Get
        End Property

        Public Function OpenConnection() As DbConnection
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(ConnectionName)
            If setting Is Nothing Then Throw New ConfigurationErrorsException("No connection string named " & ConnectionName & ".")
            Dim text As String = setting.ConnectionString
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If dataDirectory IsNot Nothing Then text = text.Replace("|DataDirectory|", dataDirectory)
            Dim connection As New SqliteConnection(text)
            connection.Open()
            Return connection
        End Function

        Private Function CreateCommand(ByVal connection As DbConnection, ByVal sql As String, ByVal parameters As IEnumerable(Of KeyValuePair(Of String, Object))) As DbCommand
            Dim command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            If parameters IsNot Nothing Then
                For Each p As KeyValuePair(Of String, Object) In parameters
                    Dim parameter As DbParameter = command.CreateParameter()
                    parameter.ParameterName = p.Key
                    parameter.Value = If(p.Value, DBNull.Value)
                    command.Parameters.Add(parameter)
                Next
            End If
            Return command
        End Function

        <ThreadStatic()> Private Shared _transaction As DbTransaction

        ''' <summary>Until EndTransaction, every statement of this thread runs in one transaction.</summary>
        Public Sub BeginTransaction()
            If _transaction Is Nothing Then _transaction = OpenConnection().BeginTransaction()
        End Sub

        Public Shared Sub EndTransaction(ByVal commit As Boolean)
            If _transaction Is Nothing Then Return
            Dim connection As DbConnection = _transaction.Connection
            If commit Then _transaction.Commit() Else _transaction.Rollback()
            connection.Dispose()
            _transaction = Nothing
        End Sub

        Private Function Run(Of T)(ByVal sql As String, ByVal parameters As IEnumerable(Of KeyValuePair(Of String, Object)), ByVal work As Func(Of DbCommand, T)) As T
            If _transaction IsNot Nothing Then
                Using command As DbCommand = CreateCommand(_transaction.Connection, sql, parameters)
                    command.Transaction = _transaction
                    Return work(command)
                End Using
            End If
            Using connection As DbConnection = OpenConnection(), command As DbCommand = CreateCommand(connection, sql, parameters)
                Return work(command)
            End Using
        End Function

        ''' <summary>Runs a query and returns its rows, each as the values of its columns.</summary>
        Public Function Query(ByVal sql As String, ByVal parameters As IEnumerable(Of KeyValuePair(Of String, Object))) As List(Of Object())
            Return Run(sql, parameters, Function(command)
                                            Dim rows As New List(Of Object())
                                            Using reader As DbDataReader = command.ExecuteReader()
                                                While reader.Read()
                                                    Dim row(reader.FieldCount - 1) As Object
                                                    reader.GetValues(row)
                                                    rows.Add(row)
                                                End While
                                            End Using
                                            Return rows
                                        End Function)
        End Function

        Public Function ExecuteScalar(ByVal sql As String, ByVal parameters As IEnumerable(Of KeyValuePair(Of String, Object))) As Object
            Return Run(sql, parameters, Function(command) command.ExecuteScalar())
        End Function

        ''' <summary>Runs a statement; for an insert, returns the row id that the database gave it.</summary>
        Public Function Execute(ByVal sql As String, ByVal parameters As IEnumerable(Of KeyValuePair(Of String, Object))) As Long
            Return Run(sql, parameters, Function(command)
                                            command.ExecuteNonQuery()
                                            command.CommandText = "SELECT last_insert_rowid()"
                                            command.Parameters.Clear()
                                            Return Convert.ToInt64(command.ExecuteScalar())
                                        End Function)
        End Function
    End Class

    ''' <summary>
    ''' Like its base, this stub adds no behavior and opens SQLite connections through
    ''' Mono.Data.Sqlite, whereas an adapter named for SQL Server would speak to SQL Server.
    ''' </summary>
    Public Class DynamicSQLServerAdapter
        Inherits MicrosoftDynamicSQLAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionName As String)
            MyBase.New(connectionName)
        End Sub
    End Class

End Namespace
