' Adds no behavior to DynamicSQLServerAdapter: the parameterless constructor keeps the base
' defaults, and the other passes the connection name through unchanged.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlTypes

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

  
Namespace Data

#Region "BasePropertyGarageTypeSqlTable class"

Class BasePropertyGarageTypeSqlTable
    Inherits DynamicSQLServerAdapter
  
#Region "Constructors"
  
    Public Sub New()
        MyBase.New()
    End Sub
  
    Public Sub New(ByVal connectionName As String)
        MyBase.New(connectionName)
    End Sub

#End Region

  
End Class

#End Region

End Namespace
