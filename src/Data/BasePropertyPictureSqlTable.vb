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

#Region "BasePropertyPictureSqlTable Class"

''' <summary>
''' The generated superclass for the <see cref="PropertyPictureSqlTable"></see> class.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use the methods of the <see cref="PropertyPictureSqlTable"></see> class.
''' </remarks>
''' <seealso cref="PropertyPictureSqlTable"></seealso>

Public Class BasePropertyPictureSqlTable
     Inherits DynamicSQLServerAdapter



#Region "Constructor"

    ''' <summary>
    ''' Creates an instance of the <see cref="BasePropertyPictureSqlTable"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' Initializes a new instance of the <see cref="BasePropertyPictureSqlTable"></see> class.
    ''' </remarks>
    Public Sub New()
        ' Starts on the adapter's default connection. The business table later overwrites
        ' ConnectionName with the name read from its table definition.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Creates an instance of the <see cref="BasePropertyPictureSqlTable"></see> class using a connection name other than the default. 
    ''' </summary>
    ''' <remarks>
    ''' Initializes a new instance of the <see cref="BasePropertyPictureSqlTable"></see> class.
    ''' </remarks>
    Public Sub New(connectionName As String)
        ' Passes the name through unchanged. PropertyPictureSqlTable does not expose this
        ' overload, so the named connection is reached through this class or another subclass.
        MyBase.New(connectionName)
    End Sub

#End Region

End Class

#End Region

End Namespace
