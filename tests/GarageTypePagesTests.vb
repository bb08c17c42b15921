''' <summary>The garage type list, show, add and edit pages, through the running site.</summary>
Public Class GarageTypePagesTests
    ''' <summary>
    ''' Each test instance has its own WebSession. Its Location, Text, Html and Status describe the
    ''' latest response, so calls chain from page to page.
    ''' </summary>
    Private ReadOnly _web As New WebSession()
    Private ReadOnly _carport As Integer

    Public Sub New()
        ' Properties are deleted before the garage and property types they reference, so those
        ' references never block the deletes.
        PropertyTable.DeleteRecords("Id > 0")
        PropertyGarageTypeTable.DeleteRecords("Id > 0")
        PropertyTypeTable.DeleteRecords("Id > 0")
        PropertyTypeTable.Instance.NewRecord("31", "Farmhouse")
        ' A single generated key's string form is the integer id.
        _carport = CInt(PropertyGarageTypeTable.Instance.NewRecord("Carport").ToString())
        PropertyGarageTypeTable.Instance.NewRecord("Underground")
        Dim rec As PropertyRecord = CType(PropertyTable.Instance.CreateRecord(), PropertyRecord)
        rec.Description = "Old barn"
        rec.PropertyTypeId = 31
        rec.GarageTypeId = _carport
        rec.Save()
    End Sub

    <Fact>
    Public Sub ListShowsTheTypesAndTheMenuReachesIt()
        ' Post with a control name posts the page back as if that button were clicked. A redirect
        ' shows up in Location.
        _web.Get("/UI/ShowPropertyTypeTablePage.aspx").Post("Menu$_Menu3MenuItem$_Button")
        Assert.Equal("/UI/ShowPropertyGarageTypeTablePage.aspx", _web.Location)
        ' Post with Nothing submits the form without a button. The lower-case search "under" still
        ' finds Underground.
        _web.Follow().Post(Nothing, New Dictionary(Of String, String) From {{"PropertyGarageTypeSearchAreaTextBox", "under"}})
        Assert.EndsWith("Type Underground © ZaldaLin", _web.Text().Trim())
        ' RowFormName gives the form name of the named control in the grid row containing the
        ' text. image:=True posts it as an image button click.
        _web.Post(_web.RowFormName("Underground", "PropertyGarageTypeRecordRowViewButton"), image:=True)
        Assert.Equal("/UI/ShowPropertyGarageTypePage.aspx?PropertyGarageType=" & (_carport + 1), _web.Location)
    End Sub

    <Fact>
    Public Sub ShowPageListsTheTypesProperties()
        _web.Get("/UI/ShowPropertyGarageTypePage.aspx?PropertyGarageType=" & _carport)
        Assert.Contains("Type Carport", _web.Text())
        ' Cutting at the property grid's header makes sure "Old barn" is found in the grid and not
        ' elsewhere on the page.
        Assert.Contains("Old barn", _web.Text().Substring(_web.Text().IndexOf("Washer Softener Active")))
    End Sub

    <Fact>
    Public Sub AddPageGivesItsNewRowsTheKeyThatTheDatabaseGaveTheType()
        ' The add button puts an empty property row into the child grid before the save.
        _web.Get("/UI/AddPropertyGarageTypePage.aspx").Post("PropertyAddButton$_Button")
        ' The content type must be UTF-8, because the "Café" text posted next has to come through
        ' intact.
        Assert.Equal("text/html; charset=utf-8", _web.ContentType.ToLowerInvariant())
        ' RowFields gives the input names of a child-grid column in row order. Index 0 is the row
        ' just added.
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {
            {"Type", "Café garage"}, {_web.RowFields("Description")(0), "Long house"}, {_web.RowFields("PropertyTypeId")(0), "31"}})
        ' A 302 redirect is what a successful save returns.
        Assert.Equal(302, _web.Status)
        Dim cafe As PropertyGarageTypeRecord = PropertyGarageTypeTable.GetRecord("Type = 'Café garage'")
        ' The new property row holds the id the database generated for the new type, so the page
        ' must insert the type before its rows.
        Assert.Equal(cafe.Id0, PropertyTable.GetRecord("Description = 'Long house'").GarageTypeId)
        Assert.EndsWith("Underground Café garage © ZaldaLin", _web.Get("/UI/ShowPropertyGarageTypeTablePage.aspx").Text().Trim())
    End Sub

    <Fact>
    Public Sub EditPageUpdatesTheTypeAndItsRows()
        _web.Get("/UI/EditPropertyGarageTypePage.aspx?PropertyGarageType=" & _carport)
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"Type", "Open carport"}, {_web.RowFields("Description")(0), "Restored barn"}})
        Assert.Equal(302, _web.Status)
        Assert.Equal("Open carport", PropertyGarageTypeTable.Instance.GetRecord(_carport.ToString(), False).Type)
        Assert.Equal(_carport, PropertyTable.GetRecord("Description = 'Restored barn'").GarageTypeId)
    End Sub
End Class
