''' <summary>The property type list page, through the running site.</summary>
Public Class PropertyTypeListTests
    Private ReadOnly _web As New WebSession()
    Private Const Page As String = "/UI/ShowPropertyTypeTablePage.aspx"

    ''' <summary>
    ''' Clears the table and inserts ids 11 to 13, so every test sees exactly these three types.
    ''' </summary>
    Public Sub New()
        PropertyTypeTable.DeleteRecords("Id > 0")
        For Each t As String() In {New String() {"11", "Igloo"}, New String() {"12", "Yurt"}, New String() {"13", "Treehouse"}}
            PropertyTypeTable.Instance.NewRecord(t(0), t(1))
        Next
    End Sub

    ''' <summary>
    ''' Returns the text after the "ID Type " header (8 characters) with the footer removed, leaving
    ''' id and type pairs.
    ''' </summary>
    Private Function Rows() As String
        Dim t As String = _web.Text()
        Return t.Substring(t.IndexOf("ID Type ") + 8).Replace(" © ZaldaLin", "").Trim()
    End Function

    <Fact>
    Public Sub ListShowsRowsSearchNarrowsThemAndDeleteRemovesTheSelectedOne()
        _web.Get(Page)
        Assert.Equal("11 Igloo 12 Yurt 13 Treehouse", Rows())
        ' The search matches "r" anywhere in Type: Yurt and Treehouse, but not Igloo.
        _web.Post(Nothing, New Dictionary(Of String, String) From {{"PropertyTypeSearchAreaTextBox", "r"}})
        Assert.Equal("12 Yurt 13 Treehouse", Rows())
        ' Delete removes only the ticked row. The search stays in force afterwards, which leaves
        ' only Treehouse on the page.
        _web.Post("PropertyTypeDeleteButton$_Button", New Dictionary(Of String, String) From {{_web.RowFormName("Yurt", "PropertyTypeRecordRowSelection"), "PropertyTypeRecordRowSelection"}})
        Assert.Equal("13 Treehouse", Rows())
        ' The database confirms that only Yurt went.
        Assert.Equal({"Igloo", "Treehouse"}, PropertyTypeTable.GetRecords("").Select(Function(r) r.Type))
    End Sub

    <Fact>
    Public Sub FilterNarrowsToTheChosenValueAndAnEmptySearchShowsEveryRow()
        _web.Get(Page).Post("TypeFilterDropDownList", New Dictionary(Of String, String) From {{"TypeFilterDropDownList", "Yurt"}})
        Assert.Equal("12 Yurt", Rows())
        ' A search of only spaces counts as no search, so every row is back.
        _web.Post("TypeFilterDropDownList", New Dictionary(Of String, String) From {{"TypeFilterDropDownList", ""}, {"PropertyTypeSearchAreaTextBox", "  "}})
        Assert.Equal("11 Igloo 12 Yurt 13 Treehouse", Rows())
    End Sub

    <Fact>
    Public Sub HeaderSortsAscendingThenDescending()
        _web.Get(Page).Post("TypeLabel1Button")
        Assert.Equal("11 Igloo 13 Treehouse 12 Yurt", Rows())
        _web.Post("TypeLabel1Button")
        Assert.Equal("12 Yurt 13 Treehouse 11 Igloo", Rows())
    End Sub

    <Fact>
    Public Sub PagingStopsAtTheLastPageAndRefusesABadPageSize()
        ' With a page size of 2 the three rows fill two pages.
        _web.Get(Page).Post("PropertyTypePagination$PageSizeButton$_Button", New Dictionary(Of String, String) From {{"PropertyTypePagination$PageSizeTextBox", "2"}})
        Assert.Contains("Page 1 of 2", _web.Text())
        ' Clicking Last again on the last page stays on page 2.
        _web.Post("PropertyTypePagination$LastButton", image:=True).Post("PropertyTypePagination$LastButton", image:=True)
        Assert.Contains("Page 2 of 2", _web.Text())
        Assert.Equal("13 Treehouse", Rows())
        ' A page size of 0 is refused with a message, and the current page is kept.
        _web.Post("PropertyTypePagination$PageSizeButton$_Button", New Dictionary(Of String, String) From {{"PropertyTypePagination$PageSizeTextBox", "0"}})
        Assert.Contains("Page 2 of 2", _web.Text())
        Assert.Contains("Page size must be a whole number greater than zero.", _web.Text())
    End Sub

    <Fact>
    Public Sub ExportGivesTheRowsAsCsvAndRowButtonsGoToTheirPagesWithTheKey()
        _web.Get(Page).Post("PropertyTypeExportButton$_Button")
        Assert.Equal("text/csv", _web.ContentType)
        ' Removing carriage returns makes the check independent of line endings. The header uses
        ' the label "ID".
        Assert.Equal("ID,Type" & vbLf & "11,Igloo" & vbLf & "12,Yurt" & vbLf & "13,Treehouse" & vbLf, _web.Body.Replace(vbCr, ""))
        ' A fresh Get resets the state the export post left behind before the row button is
        ' clicked.
        _web.Get(Page).Post(_web.RowFormName("Yurt", "PropertyTypeRecordRowEditButton"), image:=True)
        Assert.Equal("/UI/EditPropertyTypePage.aspx?PropertyType=12", _web.Location)
        _web.Get(Page).Post("PropertyTypeNewButton$_Button")
        Assert.Equal("/UI/AddPropertyTypePage.aspx", _web.Location)
    End Sub
End Class
