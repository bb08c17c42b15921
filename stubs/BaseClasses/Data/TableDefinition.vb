' Stand-in for the data-bound control framework that ZaldaLin is written on: a table's definition
' and the parser of the XML definition strings that the business classes hold.
Imports System.Globalization
Imports System.Xml

Namespace Data

    ''' <summary>What a table is: its name, class, connection and columns.</summary>
    Public Class TableDefinition
        Public Property TableName As String
        Public Property TableCodeName As String
        Public Property TableClassName As String
        Public Property AdapterMetaData As Object
        Public ReadOnly Property ColumnList As New ColumnList()

        Public ReadOnly Property PrimaryKeyColumns() As List(Of BaseColumn)
            Get
                Return ColumnList.Where(Function(c) c.IsPrimaryKey).ToList()
            End Get
        End Property
    End Class

    ''' <summary>Reads an XMLDefinition string into a TableDefinition.</summary>
    Public Class XmlTableDefinition
        Private ReadOnly _doc As New XmlDocument()

        Public Sub New(ByVal definition As String)
            _doc.LoadXml(definition)
        End Sub

        Private Shared Function Text(ByVal node As XmlNode, ByVal name As String) As String
            Dim child As XmlNode = node.SelectSingleNode(name)
            Return If(child Is Nothing, "", child.InnerText.Trim())
        End Function

        Public Function GetConnectionName() As String
            Return Text(_doc.DocumentElement, "ConnectionName")
        End Function

        Public Sub InitializeTableDefinition(ByVal td As TableDefinition)
            Dim root As XmlElement = _doc.DocumentElement
            td.TableName = Text(root, "TableName")
            td.TableCodeName = Text(root, "TableCodeName")
            For Each node As XmlNode In root.SelectNodes("ColumnDefinition/Column")
                Dim col As BaseColumn = CreateColumn(Text(node, "columnType"))
                col.Name = Text(node, "columnName")
                col.UIName = Text(node, "columnUIName")
                col.InternalName = node.Attributes("InternalName").Value
                col.Index = td.ColumnList.Count
                col.DBType = Text(node, "columnDBType")
                Dim length As Double
                Double.TryParse(Text(node, "columnLengthSet"), NumberStyles.Float, CultureInfo.InvariantCulture, length)
                col.Length = CInt(Math.Floor(length))
                col.IsPrimaryKey = Text(node, "columnPK") = "Y"
                col.IsIdentity = Text(node, "columnIdentity") = "Y"
                col.IsRequired = Text(node, "columnRequired") = "Y"
                col.IsReadOnly = Text(node, "columnReadOnly") = "Y" OrElse Text(node, "columnComputed") = "Y"
                col.ForeignKeyTable = Text(node, "foreignKey/columnFKTable")
                col.ForeignKeyColumn = Text(node, "foreignKey/columnFKColumn")
                col.ForeignKeyDisplayColumn = Text(node, "foreignKey/columnFKColumnDisplay")
                td.ColumnList.Add(col)
            Next
        End Sub

        Private Shared Function CreateColumn(ByVal columnType As String) As BaseColumn
            Select Case columnType
                Case "Number" : Return New NumberColumn()
                Case "Boolean" : Return New BooleanColumn()
                Case "Date" : Return New DateColumn()
                Case "Image" : Return New ImageColumn()
                Case "Clob" : Return New ClobColumn()
                Case "Email" : Return New EmailColumn()
                Case "Url" : Return New UrlColumn()
                Case "UsaZipCode" : Return New UsaZipCodeColumn()
                Case "UsaState" : Return New UsaStateColumn()
            End Select
            Return New StringColumn()
        End Function
    End Class

End Namespace
