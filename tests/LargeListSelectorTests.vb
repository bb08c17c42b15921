''' <summary>The large list selector and the links that open the pickers, through the running site.</summary>
Public Class LargeListSelectorTests
    Private ReadOnly _web As New WebSession()
    ''' <summary>
    ''' Table is a type name followed by an assembly name, URL-encoded (%2c is the comma, + a
    ''' space). Field is the key column, DisplayField the text shown and Target the opener's input.
    ''' </summary>
    Private Const Selector As String = "/UI/LargeListSelector.aspx?Table=ZaldaLin.Business.PropertyGarageTypeTable%2c+App_Code&Field=Id&DisplayField=Type&Target=GarageTypeId"

    Public Sub New()
        PropertyTable.DeleteRecords("Id > 0")
        PropertyGarageTypeTable.DeleteRecords("Id > 0")
        For Each t As String In {"Carport", "Basement", "Barn", "Shed"}
            PropertyGarageTypeTable.Instance.NewRecord(t)
        Next
    End Sub

    ''' <summary>
    ''' Returns the page text between "Search " and " Page ", the 7 being the length of "Search ".
    ''' That span is the item list, each item shown as "Select" and its text.
    ''' </summary>
    Private Function Items() As String
        Dim t As String = _web.Text()
        Return t.Substring(t.IndexOf("Search ") + 7, t.IndexOf(" Page ") - t.IndexOf("Search ") - 7)
    End Function

    <Fact>
    Public Sub SelectorListsByTheDisplayFieldAndNarrowsBySearchAndStartsWith()
        _web.Get(Selector)
        ' Items are sorted by the display field, not in insertion order.
        Assert.Equal("Select Barn Select Basement Select Carport Select Shed", Items())
        ' Posting back from the starts-with box applies it as a prefix filter. The lower-case "b"
        ' keeps Barn and Basement.
        _web.Post("StartsWithTextBoxCtl", New Dictionary(Of String, String) From {{"StartsWithTextBoxCtl", "b"}})
        Assert.Equal("Select Barn Select Basement", Items())
        ' The prefix is cleared so the search works alone, and "ar" matches anywhere in the text:
        ' Barn and Carport.
        _web.Post("SearchButtonCtl$_Button", New Dictionary(Of String, String) From {{"StartsWithTextBoxCtl", ""}, {"SearchTextBoxTextBoxCtl", "ar"}})
        Assert.Equal("Select Barn Select Carport", Items())
    End Sub

    <Fact>
    Public Sub SelectReturnsTheScriptThatSetsTheKeyAndTextInTheOpener()
        ' ctl03 is the fourth row of the sorted list, which is Shed.
        _web.Get(Selector).Post("ItemsTableRecordRepeater0$ctl03$SelectButtonCtl")
        ' Shed's id comes from the database, because the key was generated.
        Dim shed As String = PropertyGarageTypeTable.GetRecord("Type = 'Shed'").Id0.ToString()
        Assert.Contains("updateTarget('" & shed & "', 'Shed');", _web.Html)
    End Sub

    <Fact>
    Public Sub SelectorWithoutAParameterSaysWhichIsMissing()
        _web.Get("/UI/LargeListSelector.aspx?Table=ZaldaLin.Business.PropertyGarageTypeTable%2c+App_Code&Field=Id&Target=GarageTypeId")
        ' A missing parameter gives an error status, and the body names the parameter.
        Assert.True(_web.Status >= 400)
        Assert.Contains("The URL parameter DisplayField is missing.", _web.Body)
    End Sub

    <Fact>
    Public Sub LinksBesideAForeignKeyAndADateOpenTheirPickersForThatField()
        _web.Get("/UI/AddPropertyPage.aspx")
        ' In the HTML each & of the link's query appears as &amp;.
        Assert.Contains("LargeListSelector.aspx?Table=ZaldaLin.Business.PropertyGarageTypeTable%2c+App_Code&amp;Field=Id&amp;DisplayField=Type&amp;Target=GarageTypeId", _web.Html)
        ' The date picker's script writes into the element with id Date1. &#39; is the encoded
        ' apostrophe.
        Assert.Matches("id=""Date1FvDsHyperLink"" onclick=""[^""]*getElementById\(&#39;Date1&#39;\)\.value=", _web.Html)
    End Sub
End Class
