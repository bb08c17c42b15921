''' <summary>The property task list, show, add and edit pages, through the running site.</summary>
Public Class TaskPagesTests
    Private ReadOnly _web As New WebSession()
    Private ReadOnly _house As Integer
    Private ReadOnly _paint As KeyValue

    ''' <summary>
    ''' The field initializers run before this body. WebSession's constructor has already pointed
    ''' DataDirectory at the running site's database, so these rows are the ones the pages will
    ''' read.
    ''' </summary>
    Public Sub New()
        ' Deletion goes from tasks to properties to types, the reverse of how the rows below refer
        ' to one another.
        PropertyTaskTable.DeleteRecords("Id > 0")
        PropertyTable.DeleteRecords("Id > 0")
        PropertyTypeTable.DeleteRecords("Id > 0")
        PropertyTypeTable.Instance.NewRecord("51", "Townhouse")
        Dim rec As PropertyRecord = CType(PropertyTable.Instance.CreateRecord(), PropertyRecord)
        rec.Description = "Corner house"
        rec.PropertyTypeId = 51
        rec.Save()
        ' Id0 is read after Save, so it holds the id the database assigned.
        _house = rec.Id0
        ' _paint keeps the task's composite key. Its ToString form is what appears in the show and
        ' edit URLs.
        _paint = PropertyTaskTable.Instance.NewRecord(_house.ToString(), "Paint the door", "2025-04-01")
        ' An empty date gives a task with no date.
        PropertyTaskTable.Instance.NewRecord(_house.ToString(), "Mow the lawn", "")
    End Sub

    <Fact>
    Public Sub ListShowsTasksByTheirPropertyAndTheMenuReachesIt()
        _web.Get("/UI/ShowPropertyTablePage.aspx").Post("Menu$_Menu4MenuItem$_Button")
        Assert.Equal("/UI/Show_Property_Task_Table.aspx", _web.Location)
        ' The drop-down posts itself, with its new value as the filter. The page should then end
        ' with the one matching row's property and task, followed by the footer.
        _web.Follow().Post("TaskDescriptionFilterDropDownList", New Dictionary(Of String, String) From {{"TaskDescriptionFilterDropDownList", "Mow the lawn"}})
        Assert.EndsWith("Corner house Mow the lawn © ZaldaLin", _web.Text().Trim())
    End Sub

    <Fact>
    Public Sub CompositeKeyGoesFromTheRowThroughTheUrlToTheRecord()
        ' image:=True posts the row's view button as an image click, with .x/.y coordinates and an
        ' empty event target.
        _web.Get("/UI/Show_Property_Task_Table.aspx").Post(_web.RowFormName("Paint the door", "PropertyTaskRecordRowViewButton"), image:=True)
        ' The redirect location is escaped, so it is unescaped before being compared with the
        ' key's text.
        Assert.Equal("/UI/Show_Property_Task.aspx?PropertyTask=" & _paint.ToString(), Uri.UnescapeDataString(_web.Location))
        _web.Follow()
        ' The date stored as 2025-04-01 is shown as 4/1/2025.
        Assert.Contains("ID Corner house Task Description Paint the door Date 4/1/2025", _web.Text())
        _web.Post("OKButton$_Button")
        Assert.Equal("/UI/Show_Property_Task_Table.aspx", _web.Location)
    End Sub

    <Fact>
    Public Sub AddPageCreatesATaskWhoseTaskIdComesFromTheDatabase()
        _web.Get("/UI/Add_Property_Task.aspx").Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"Id1", _house.ToString()}, {"TaskDescription", "Fix the gate"}, {"Date1", "6/7/2025"}})
        ' A 302 means the save went through and redirected. A validation error would return the
        ' page with status 200.
        Assert.Equal(302, _web.Status)
        Dim task As PropertyTaskRecord = PropertyTaskTable.GetRecord("TaskDescription = 'Fix the gate'")
        Assert.Equal(New DateTime(2025, 6, 7), task.Date0)
        ' The new TaskId exceeds the seeded one, so it was generated by the database rather than
        ' taken from the form.
        Assert.True(task.TaskId > CInt(_paint.GetColumnValue("TaskId")))
    End Sub

    <Fact>
    Public Sub EditPageUpdatesTheTask()
        _web.Get("/UI/Edit_Property_Task.aspx?PropertyTask=" & Uri.EscapeDataString(_paint.ToString()))
        Assert.Equal("Paint the door", _web.Fields()("TaskDescription"))
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"TaskDescription", "Paint the door red"}, {"Date1", "bad date"}})
        Assert.Contains("Date: invalid date.", _web.Text())
        _web.Post("SaveButton$_Button", New Dictionary(Of String, String) From {{"TaskDescription", "Paint the door red"}, {"Date1", ""}})
        Assert.Equal(302, _web.Status)
        Dim task As PropertyTaskRecord = PropertyTaskTable.Instance.GetRecord(_paint, False)
        Assert.Equal("Paint the door red", task.TaskDescription)
        Assert.True(task.GetDate0Value().IsNull)
    End Sub
End Class
