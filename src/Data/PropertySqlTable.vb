Namespace Data

''' <summary>
''' The SQL Server data adapter for the properties table.
''' </summary>
Public Class PropertySqlTable
    Inherits BasePropertySqlTable

    ''' <summary>
    ''' This is the only constructor exposed here. To use another connection, set ConnectionName
    ''' after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

End Class

End Namespace
