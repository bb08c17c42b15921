Namespace Data

''' <summary>
''' The SQL Server data adapter for the property pictures table.
''' </summary>
Public Class PropertyPictureSqlTable
    Inherits BasePropertyPictureSqlTable

    ''' <summary>
    ''' This is the only constructor exposed here. To use another connection, set ConnectionName
    ''' after construction, as the business table does.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

End Class

End Namespace
