''' <summary>The business layer's public calls, through the project's own table classes.</summary>
Public Class BusinessLayerTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so Reset followed by these inserts gives each
    ''' test the same three rows: ids 1, 2 and 3 with types House, Condo and Cabin.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
        For Each t As String() In {New String() {"1", "House"}, New String() {"2", "Condo"}, New String() {"3", "Cabin"}}
            PropertyTypeTable.Instance.NewRecord(t(0), t(1))
        Next
    End Sub

    <Fact>
    Public Sub NewRecordComesBackByItsKeyAndThroughGetRecords()
        ' NewRecord takes the column values as strings in column order and returns the key of the
        ' new row. The id "9" is supplied here, so the key is known before the call.
        Dim key As KeyValue = PropertyTypeTable.Instance.NewRecord("9", "Farm")
        Assert.Equal("Farm", PropertyTypeTable.Instance.GetRecord(key, False).Type)
        ' GetRecord takes the key either as a KeyValue or as its string form. The string "9" reads
        ' back as the Integer 9 in Id0.
        Assert.Equal(9, PropertyTypeTable.Instance.GetRecord("9", False).Id0)
        ' The where text names the database column Id, while the record exposes the same value as
        ' Id0.
        Assert.Equal({"Farm"}, PropertyTypeTable.GetRecords("Id = 9").Select(Function(r) r.Type))
    End Sub

    <Fact>
    Public Sub GetRecordsFiltersSortsAndPages()
        Dim order As New SqlBuilderSortOrder()
        ' True sorts ascending by Type. Insertion order would put House first, so the expected
        ' order shows that the sort was applied.
        order.Add(PropertyTypeTable.Instance.TypeColumn, True)
        Assert.Equal({"Cabin", "Condo", "House"}, PropertyTypeTable.GetRecords("", order).Select(Function(r) r.Type))
        ' The last two arguments are page index and page size, and the index is zero-based. "Id >
        ' 1" sorted by Type gives Cabin, Condo, and page 1 of size 1 is Condo.
        Assert.Equal({"Condo"}, PropertyTypeTable.GetRecords("Id > 1", order, 1, 1).Select(Function(r) r.Type))
        ' Page 2 of size 1 lies past the two matching rows, so an empty list comes back rather
        ' than an error.
        Assert.Empty(PropertyTypeTable.GetRecords("Id > 1", order, 2, 1))
    End Sub

    <Fact>
    Public Sub GetRecordCountCountsTheMatchingRows()
        Assert.Equal(3L, PropertyTypeTable.GetRecordCount(Nothing))
        ' Lower-case 'c%' matches both Condo and Cabin, so the database compares without regard to
        ' case. Excluding Id 3 leaves Condo, a count of 1.
        Assert.Equal(1L, PropertyTypeTable.GetRecordCount("Type LIKE 'c%' AND Id <> 3"))
    End Sub

    <Fact>
    Public Sub GetRecordByWhereGivesTheFirstRowOrNothing()
        Dim order As New SqlBuilderSortOrder()
        ' False sorts Id descending. Among ids 2 and 3 the first row is then Cabin, not Condo.
        order.Add(PropertyTypeTable.Instance.Id0Column, False)
        Assert.Equal("Cabin", PropertyTypeTable.GetRecord("Id >= 2", order).Type)
        ' When no row matches, the result is Nothing rather than an exception.
        Assert.Null(PropertyTypeTable.GetRecord("Id = 42"))
    End Sub

    <Fact>
    Public Sub GetDataTableHasAColumnForEachColumnAndARowForEachRecord()
        Dim table As System.Data.DataTable = PropertyTypeTable.GetDataTable("Id <= 2")
        Assert.Equal({"Id", "Type"}, table.Columns.Cast(Of System.Data.DataColumn)().Select(Function(c) c.ColumnName))
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal("Condo", table.Select("Id = 2")(0)("Type"))
    End Sub

    <Fact>
    Public Sub DeleteRecordsDeletesTheMatchingRowsAndNothingForABlankWhere()
        ' A where made only of blanks deletes nothing, rather than deleting every row.
        PropertyTypeTable.DeleteRecords(" ")
        Assert.Equal(3L, PropertyTypeTable.GetRecordCount(""))
        PropertyTypeTable.DeleteRecords("Type = 'Condo'")
        ' Without a sort order the rows come back in insertion order here, House before Cabin.
        Assert.Equal({"House", "Cabin"}, PropertyTypeTable.GetRecords("").Select(Function(r) r.Type))
    End Sub

    <Fact>
    Public Sub ExportWritesCsvWithAHeaderAndQuotedFields()
        ' The value contains both a comma and quotes, so the export has to quote it.
        PropertyTypeTable.Instance.NewRecord("4", "Loft, ""big""")
        ' TrimEnd drops the newline after the last row, so the split yields exactly three lines.
        Dim lines As String() = PropertyTypeTable.Export("Id IN (1, 4)").TrimEnd().Split({Environment.NewLine}, StringSplitOptions.None)
        ' A field with a comma or a quote is wrapped in quotes, and each inner quote is doubled:
        ' Loft, "big" becomes "Loft, ""big""".
        Assert.Equal({"ID,Type", "1,House", "4,""Loft, """"big"""""""}, lines)
    End Sub

    <Fact>
    Public Sub SavedRecordKeepsTheKindsOfItsValues()
        ' The garage type table takes only Type, so the database generates the key. Its string
        ' form is what the foreign key setter below accepts.
        Dim garage As KeyValue = PropertyGarageTypeTable.Instance.NewRecord("Carport")
        Dim rec As PropertyRecord = CType(PropertyTable.Instance.CreateRecord(), PropertyRecord)
        rec.Description = "Lake house"
        rec.SetDate0FieldValue("2024-03-05")
        rec.SetPropertyTypeIdFieldValue("2")
        rec.SetGarageTypeIdFieldValue(garage.ToString())
        rec.SetListPriceFieldValue("125000.50")
        rec.SetRoomsFieldValue("6")
        rec.SetPoolFieldValue("true")
        rec.Save()

        ' GetID after Save returns the key, including the id the database generated.
        Dim back As PropertyRecord = PropertyTable.Instance.GetRecord(rec.GetID(), False)
        Assert.Equal(New DateTime(2024, 3, 5), back.Date0)
        Assert.Equal(125000.5, back.ListPrice)
        Assert.Equal(CShort(6), back.Rooms)
        Assert.True(back.Pool)
        ' Fields never set read back as defaults: Active is False, SellerID is null and City is an
        ' empty string.
        Assert.False(back.Active)
        Assert.Equal(2, back.PropertyTypeId)
        Assert.Equal("Carport", PropertyGarageTypeTable.Instance.GetRecord(back.GetGarageTypeIdValue().ToString(), False).Type)
        Assert.True(back.GetSellerIDValue().IsNull)
        Assert.Equal("", back.City)
        Assert.Throws(Of FormatException)(Sub() back.SetRoomsFieldValue("six"))
    End Sub

    <Fact>
    Public Sub TaskKeyJoinsThePropertyAndTheTaskIdThatTheDatabaseGives()
        Dim prop As PropertyRecord = CType(PropertyTable.Instance.CreateRecord(), PropertyRecord)
        prop.Description = "Barn"
        prop.PropertyTypeId = 1
        prop.Save()
        Dim first As KeyValue = PropertyTaskTable.Instance.NewRecord(prop.Id0.ToString(), "Paint", "2025-01-02")
        Dim second As KeyValue = PropertyTaskTable.Instance.NewRecord(prop.Id0.ToString(), "Fix roof", "")
        ' The task key is composite: the property id, then the task id the database assigned,
        ' which is 2 for the second task.
        Assert.Equal(prop.Id0 & ",2", second.ToString())
        Assert.Equal("Fix roof", PropertyTaskTable.Instance.GetRecord(second.ToString(), False).TaskDescription)
        Assert.Equal(New DateTime(2025, 1, 2), PropertyTaskTable.Instance.GetRecord(first, False).Date0)
    End Sub
End Class
