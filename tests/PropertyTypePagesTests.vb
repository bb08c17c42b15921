''' <summary>Show, add and edit a property type with its property rows, through the running site.</summary>
Public Class PropertyTypePagesTests
    Private ReadOnly _web As New WebSession()

    Public Sub New()
        ' Properties are cleared before the types they reference. The seed gives type 21 two
        ' properties and type 22 one.
        PropertyTable.DeleteRecords("Id > 0")
        PropertyTypeTable.DeleteRecords("Id > 0")
        PropertyGarageTypeTable.DeleteRecords("Id > 0")
        PropertyTypeTable.Instance.NewRecord("21", "Chalet")
        PropertyTypeTable.Instance.NewRecord("22", "Bungalow")
        PropertyGarageTypeTable.Instance.NewRecord("Single")
        PropertyGarageTypeTable.Instance.NewRecord("Attached")
        NewProperty("Alpine view", 21)
        NewProperty("Ski lodge", 21)
        NewProperty("Beach hut", 22)
    End Sub

    Private Shared Sub NewProperty(ByVal description As String, ByVal typeId As Integer)
        Dim rec As PropertyRecord = CType(PropertyTable.Instance.CreateRecord(), PropertyRecord)
        rec.Description = description
        rec.PropertyTypeId = typeId
        rec.Save()
    End Sub

    ''' <summary>
    ''' Sorted so that the assertions do not depend on the order of rows in the database.
    ''' </summary>
    Private Function Descriptions(ByVal typeId As Integer) As String()
        Return PropertyTable.GetRecords("PropertyTypeId = " & typeId).Select(Function(r) r.Description).OrderBy(Function(d) d).ToArray()
    End Function

    <Fact>
    Public Sub ShowPageListsTheTypesPropertiesAndOkGoesBack()
        _web.Get("/UI/ShowPropertyTypeTablePage.aspx").Get("/UI/ShowPropertyTypePage.aspx?PropertyType=21")
        Dim text As String = _web.Text()
        Assert.Contains("ID 21 Type Chalet", text)
        Assert.Contains("Alpine view", text)
        Assert.Contains("Ski lodge", text)
        Assert.DoesNotContain("Beach hut", text)
        ' On the show page the search narrows only the child property grid.
        _web.Post(Nothing, New Dictionary(Of String, String) From {{"PropertySearchAreaTextBox", "lodge"}})
        ' Cutting at the property grid's header keeps the page's other text out of the check.
        Dim rows As String = _web.Text().Substring(_web.Text().IndexOf("Washer Softener Active"))
        Assert.Contains("Ski lodge", rows)
        Assert.DoesNotContain("Alpine view", rows)
        _web.Post("OKButton$_Button")
        Assert.Equal("/UI/ShowPropertyTypeTablePage.aspx", _web.Location)
    End Sub

    <Fact>
    Public Sub AddPageSavesTheTypeAndItsNewPropertyRowsTogether()
        ' Clicking Add twice gives two blank property rows.
        _web.Get("/UI/AddPropertyTypePage.aspx").Post("PropertyAddButton$_Button").Post("PropertyAddButton$_Button")
        Dim rows As List(Of String) = _web.RowFields("Description")
        ' Id1 is the type's ID input. Only the second row gets a garage type, read from the
        ' database because its key was generated.
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {
            {"Id1", "23"}, {"Type", "Castle"}, {rows(0), "Keep"}, {rows(1), "Tower"}, {_web.RowFields("GarageTypeId")(1), PropertyGarageTypeTable.GetRecord("Type = 'Attached'").Id0.ToString()}})
        Assert.Equal(302, _web.Status)
        Assert.Equal("Castle", PropertyTypeTable.Instance.GetRecord("23", False).Type)
        ' Both new rows are saved under type 23, a key typed in the same post as the rows.
        Assert.Equal({"Keep", "Tower"}, Descriptions(23))
        Assert.Equal("Attached", PropertyGarageTypeTable.Instance.GetRecord(PropertyTable.GetRecord("Description = 'Tower'").GarageTypeId.ToString(), False).Type)
    End Sub

    <Fact>
    Public Sub EditPageChangesTheTypeRemovesADeletedRowAndCreatesAnAddedOne()
        _web.Get("/UI/EditPropertyTypePage.aspx?PropertyType=21")
        Assert.Equal("Chalet", _web.Fields()("Type"))
        Assert.Equal("Alpine view", _web.Fields()(_web.RowFields("Description")(0)))
        ' With the first row ticked, Delete drops it from the grid at once, leaving one row.
        _web.Post("PropertyDeleteButton$_Button", New Dictionary(Of String, String) From {{"PropertyTableControlRecordRepeater0$ctl00$PropertyRecordRowSelection", "PropertyRecordRowSelection"}})
        Assert.Single(_web.RowFields("Description"))
        _web.Post("PropertyAddButton$_Button")
        ' After the delete and the add, index 0 is Ski lodge and index 1 is the new blank row.
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"Type", "Mountain chalet"}, {_web.RowFields("Description")(1), "Cabin in the woods"}})
        Assert.Equal(302, _web.Status)
        Assert.Equal("Mountain chalet", PropertyTypeTable.Instance.GetRecord("21", False).Type)
        ' The deleted Alpine view is gone from the database, and the added row is saved under type
        ' 21.
        Assert.Equal({"Cabin in the woods", "Ski lodge"}, Descriptions(21))
    End Sub

    <Fact>
    Public Sub SaveRefusesARequiredFieldLeftEmptyATextTooLongAndANumberThatIsNotOne()
        ' An empty Id1 fails the required check.
        _web.Get("/UI/AddPropertyTypePage.aspx").Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"Id1", ""}, {"Type", "Manor"}})
        Assert.Contains("ID is required.", _web.Text())
        ' Both errors come back in one response. 81 characters is one over the 80 allowed.
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"Id1", "abc"}, {"Type", New String("x"c, 81)}})
        Assert.Contains("ID: invalid number.", _web.Text())
        Assert.Contains("Type must be at most 80 characters.", _web.Text())
        ' Cancel redirects without saving, even with a valid ID, so the count stays at the two
        ' seeded types.
        _web.Post("CancelButton$_Button", New Dictionary(Of String, String) From {{"Id1", "24"}})
        Assert.Equal(302, _web.Status)
        Assert.Equal(2L, PropertyTypeTable.GetRecordCount(""))
    End Sub

    <Fact>
    Public Sub ForeignKeyDropDownOffersEveryRowOfItsTableByDisplayValue()
        _web.Get("/UI/EditPropertyTypePage.aspx?PropertyType=21")
        ' Takes the first child row's garage drop-down, splits it on "<option", and keeps each
        ' option's text between ">" and the next "<".
        Dim options As String() = System.Text.RegularExpressions.Regex.Matches(_web.Html, "(?s)name=""PropertyTableControlRecordRepeater0\$ctl00\$GarageTypeId"".*?</select>")(0).Value _
            .Split({"<option"}, StringSplitOptions.None).Skip(1).Select(Function(o) o.Substring(o.IndexOf(">") + 1).Split("<"c)(0).Trim()).ToArray()
        ' "Please Select" comes first, then every garage type sorted by its display text.
        Assert.Equal({"Please Select", "Attached", "Single"}, options)
    End Sub
End Class
