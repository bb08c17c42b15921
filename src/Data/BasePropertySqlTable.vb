#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Imports System
Imports System.Data.SqlClient

#End Region

  
Namespace Data

#Region "BasePropertySqlTable Class"

''' <summary>
''' The generated superclass for the <see cref="PropertySqlTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="PropertySqlTable"></see> class.
''' </remarks>
''' <seealso cref="PropertySqlTable"></seealso>

Public Class BasePropertySqlTable
     Inherits DynamicSQLServerAdapter



#Region "Constructor"

    ''' <summary>
    ''' Creates an instance of the <see cref="BasePropertySqlTable"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' Initializes a new instance of the <see cref="BasePropertySqlTable"></see> class.
    ''' </remarks>
    Public Sub New()
        ' Starts on the default connection. A caller can set ConnectionName afterwards, as the
        ' business tables do with their own adapters.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Creates an instance of the <see cref="BasePropertySqlTable"></see> class using a connection name other than the default. 
    ''' </summary>
    ''' <remarks>
    ''' Initializes a new instance of the <see cref="BasePropertySqlTable"></see> class.
    ''' </remarks>
    Public Sub New(connectionName As String)
        ' Passes the name through unchanged. PropertySqlTable does not expose this overload, so
        ' the named connection is reached through this class or another subclass.
        MyBase.New(connectionName)
    End Sub

#End Region

End Class

#End Region

End Namespace
