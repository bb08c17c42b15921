' SQL Server adapter base for property types; both constructors pass straight to
' DynamicSQLServerAdapter, optionally with a connection name.
Imports System
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Namespace Data
 _
Public Class BasePropertyTypeSqlTable
    Inherits DynamicSQLServerAdapter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub
End Class
End Namespace
