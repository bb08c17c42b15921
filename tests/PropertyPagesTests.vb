''' <summary>The property list, show, add and edit pages, through the running site.</summary>
Public Class PropertyPagesTests
    Private ReadOnly _web As New WebSession()
    ''' <summary>
    ''' Image bytes stored both as a picture row and as a small image, and later compared byte for
    ''' byte.
    ''' </summary>
    Private Shared ReadOnly Png As Byte() = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAADUlEQVR42mP8z8BQDwAEhQGAhKmMIQAAAABJRU5ErkJggg==")
    Private ReadOnly _lake As Integer

    Public Sub New()
        ' Pictures and properties are deleted before the types they reference.
        PropertyPictureTable.DeleteRecords("Id > 0")
        PropertyTable.DeleteRecords("Id > 0")
        PropertyTypeTable.DeleteRecords("Id > 0")
        PropertyGarageTypeTable.DeleteRecords("Id > 0")
        PropertyTypeTable.Instance.NewRecord("41", "Cottage")
        Dim garage As Integer = CInt(PropertyGarageTypeTable.Instance.NewRecord("Detached").ToString())
        _lake = NewProperty("Lake cottage", True, "TX", garage)
        NewProperty("Town cottage", False, "CA", garage)
        Dim picture As PropertyPictureRecord = CType(PropertyPictureTable.Instance.CreateRecord(), PropertyPictureRecord)
        picture.Id0 = _lake
        picture.Picture2 = Png
        picture.Save()
    End Sub

    ''' <summary>
    ''' Creates a property of type 41 and returns its generated id. Only pool properties get a small
    ''' image, so exactly one row shows a thumbnail.
    ''' </summary>
    Private Shared Function NewProperty(ByVal description As String, ByVal pool As Boolean, ByVal state As String, ByVal garage As Integer) As Integer
        Dim rec As PropertyRecord = CType(PropertyTable.Instance.CreateRecord(), PropertyRecord)
        rec.Description = description
        rec.PropertyTypeId = 41
        rec.GarageTypeId = garage
        rec.Pool = pool
        rec.State = state
        rec.SmallImage = If(pool, Png, Nothing)
        rec.Save()
        Return rec.Id0
    End Function

    ''' <summary>
    ''' Returns the page text after the grid header that ends in "Pool Active", 11 characters long,
    ''' leaving only the rows.
    ''' </summary>
    Private Function Rows() As String
        Return _web.Text().Substring(_web.Text().IndexOf("Pool Active") + 11)
    End Function

    <Fact>
    Public Sub StartPageListsPropertiesFiltersThemAndViewsOne()
        _web.Get("/")
        ' "/" redirects to the property list. This Location is absolute, built on
        ' TestSite.BaseUrl.
        Assert.Equal(TestSite.BaseUrl & "/UI/ShowPropertyTablePage.aspx", _web.Location)
        _web.Get("/UI/ShowPropertyTablePage.aspx")
        Assert.Contains("Lake cottage", Rows())
        Assert.Contains("Town cottage", Rows())
        ' The small image is inlined as a base64 data URI.
        Assert.Contains("src=""data:image/png;base64," & Convert.ToBase64String(Png), _web.Html)
        ' The "False" pool filter hides the lake cottage, which has a pool.
        _web.Post("PoolFilterDropDownList", New Dictionary(Of String, String) From {{"PoolFilterDropDownList", "False"}})
        Assert.DoesNotContain("Lake cottage", Rows())
        ' Both filters are posted each time. Pool goes back to blank (no filter) while State is
        ' set to TX.
        _web.Post("PoolFilterDropDownList", New Dictionary(Of String, String) From {{"PoolFilterDropDownList", ""}, {"State1FilterDropDownList", "TX"}})
        Assert.DoesNotContain("Town cottage", Rows())
        _web.Post(_web.RowFormName("Lake cottage", "PropertyRecordRowViewButton"), image:=True)
        Assert.Equal("/UI/ShowPropertyPage.aspx?Property=" & _lake, _web.Location)
    End Sub

    <Fact>
    Public Sub FilterDropDownsOfferTheValuesPresent()
        _web.Get("/UI/ShowPropertyTablePage.aspx")
        Dim states As String = System.Text.RegularExpressions.Regex.Match(_web.Html, "(?s)name=""State1FilterDropDownList"".*?</select>").Value
        ' The state drop-down offers a blank entry for no filter, then each distinct stored value
        ' in sorted order.
        Assert.Equal({"", "CA", "TX"}, System.Text.RegularExpressions.Regex.Matches(states, "value=""([^""]*)""").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value))
    End Sub

    <Fact>
    Public Sub ShowPageShowsForeignKeysByTheirDisplayValueFlagsAndImages()
        _web.Get("/UI/ShowPropertyPage.aspx?Property=" & _lake)
        Dim text As String = _web.Text()
        Assert.Contains("Description Lake cottage", text)
        Assert.Contains("Property Type Cottage", text)
        Assert.Contains("Garage Type Detached", text)
        ' The two patterns accept the attributes in either order.
        Assert.Matches("id=""Pool""[^>]*checked=""checked""|checked=""checked""[^>]*id=""Pool""", _web.Html)
    End Sub

    <Fact>
    Public Sub AddPageRefusesValuesOfTheWrongKindAndSavesGoodOnes()
        ' Every bad field gets its own message in one response, so validation does not stop at the
        ' first failure. PropertyTypeId is not posted, which produces the required message.
        _web.Get("/UI/AddPropertyPage.aspx").Post("SaveButton$_Button", New Dictionary(Of String, String) From {
            {"Description", "Hill cottage"}, {"SellerEmail", "seller.example.com"}, {"SellerWebPage", "not a url"}, {"Zip", "7870"}, {"Rooms", "many"}, {"Date1", "13/45/2024"}})
        Dim text As String = _web.Text()
        For Each message As String In {"Seller Email: invalid email address.", "Seller Web Page: invalid URL.", "ZIP: invalid ZIP code.", "Rooms: invalid number.", "Date: invalid date.", "Property Type is required."}
            Assert.Contains(message, text)
        Next
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {
            {"Description", "Hill cottage"}, {"PropertyTypeId", "41"}, {"SellerEmail", "seller@example.com"}, {"SellerWebPage", "www.example.com"}, {"Zip", "78701"}, {"Rooms", "5"}, {"Date1", "2/3/2024"}, {"State", "NM"}})
        Assert.Equal(302, _web.Status)
        Dim saved As PropertyRecord = PropertyTable.GetRecord("Description = 'Hill cottage'")
        Assert.Equal(New DateTime(2024, 2, 3), saved.Date0)
        Assert.Equal({"NM", "78701", "seller@example.com"}, {saved.State, saved.Zip, saved.SellerEmail})
        Assert.Equal(CShort(5), saved.Rooms)
    End Sub

    <Fact>
    Public Sub EditPageShowsThePicturesAndSavesChanges()
        _web.Get("/UI/EditPropertyPage.aspx?Property=" & _lake)
        Assert.Equal("Lake cottage", _web.Fields()("Description"))
        Assert.Contains("Pictures ( 1 items)", _web.Text())
        ' Posting Pool as Nothing sends the checkbox unchecked, so the saved Pool is False.
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"City", "Austin"}, {"Pool", Nothing}})
        Assert.Equal(302, _web.Status)
        Dim saved As PropertyRecord = PropertyTable.Instance.GetRecord(_lake.ToString(), False)
        Assert.Equal("Austin", saved.City)
        Assert.False(saved.Pool)
        ' Saving the property leaves its picture row unchanged.
        Assert.Equal(Png, PropertyPictureTable.Instance.GetRecord(_lake.ToString(), False).Picture2)
    End Sub

    <Fact>
    Public Sub TypePagesReachThePropertyPagesWithTheKey()
        _web.Get("/UI/ShowPropertyTypePage.aspx?PropertyType=41")
        ' Ticking the first row's selection box (ctl00) before Edit makes the edit page open that
        ' row's property, the lake cottage.
        _web.Post("PropertyEditButton$_Button", New Dictionary(Of String, String) From {{"PropertyTableControlRecordRepeater0$ctl00$PropertyRecordRowSelection", "PropertyRecordRowSelection"}})
        Assert.Equal("/UI/EditPropertyPage.aspx?Property=" & _lake, _web.Location)
        _web.Get("/UI/ShowPropertyTypePage.aspx?PropertyType=41").Post("PropertyNewButton$_Button")
        Assert.Equal("/UI/AddPropertyPage.aspx", _web.Location)
    End Sub
End Class
