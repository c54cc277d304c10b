''' <summary>My works: portfolio entries, their pictures, preview, update, delete and camera.</summary>
Public Class WorkTests

    Public Sub New()
        ' Called before every test, as xUnit creates one instance per Fact.
        CloseAll()
    End Sub

    ''' <summary>Signs in a new student and opens My works; returns the student's id.</summary>
    Private Shared Function OpenWork() As String
        Dim student = SignedInStudent()
        Click(Shown(Of student_panel)(), "myWorksPicture")
        Return student
    End Function

    ''' <summary>Opens My works and adds the entry Poster with a 30x20 picture; returns the student's id.</summary>
    Private Shared Function OpenWorkWithPoster() As String
        Dim student = OpenWork()
        AddEntry("Poster", New Size(30, 20))
        Return student
    End Function

    ''' <summary>
    ''' The category is always set to Technology, so every entry these tests add has that category.
    ''' </summary>
    Private Shared Sub Fill(form As addEntry, title As String, description As String)
        Find(Of TextBox)(form, "titleTxt").Text = title
        Find(Of RichTextBox)(form, "descriptionTxt").Text = description
        Find(Of ComboBox)(form, "categoryCombo").SelectedItem = "Technology"
    End Sub

    ''' <summary>Adds an entry with a picture from a file through addEntry and returns to myWork.</summary>
    Private Shared Function AddEntry(title As String, picture As Size) As List(Of String)
        ' The third argument to Click supplies the picture file made by PictureFile for browseBtn.
        ' PumpUntil waits until the picture box shows an image of the requested size before
        ' saving, so the save sees the chosen picture.
        Click(Shown(Of myWork)(), "addEntryBtn")
        Dim form = Shown(Of addEntry)()
        Fill(form, title, title & " described")
        Click(form, "browseBtn", PictureFile(picture.Width, picture.Height, Color.Blue))
        PumpUntil(Function() Find(Of PictureBox)(form, "entryPicture").Image.Size = picture)
        Return Click(form, "saveBtn")
    End Function

    Private Shared Function Pictures(work As myWork) As List(Of PictureBox)
        ' Each child of the flow panel is one entry, and its single PictureBox is taken in the
        ' panel's own order.
        Return Find(Of FlowLayoutPanel)(work, "workFlowLayoutPanel").Controls.Cast(Of Control).Select(Function(p) p.Controls.OfType(Of PictureBox)().Single()).ToList()
    End Function

    Private Shared Function Entry(student As String) As DataRow
        ' Single makes the test fail unless the student has exactly one portfolio row.
        Return Query("SELECT * FROM portfolio WHERE id = @p0", student).Rows.Cast(Of DataRow).Single()
    End Function

    Private Shared Function Logs(student As String) As String()
        Return Query("SELECT details FROM student_logs_update WHERE id = @p0", student).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    ''' <summary>Opens the camera, takes a frame and presses Done; returns the frame.</summary>
    Private Shared Function TakeFrame() As Image
        ' The image is read from cameraPicture after captureBtn and before saveBtn; callers then
        ' check that this very object reaches the entry form.
        Dim camera = Shown(Of entryCamera)()
        Pump(150)
        Click(camera, "captureBtn")
        Dim frame = Find(Of PictureBox)(camera, "cameraPicture").Image
        Click(camera, "saveBtn")
        Return frame
    End Function

    <Fact>
    Public Sub AddedEntryIsListedWithItsPictureAndLogged()
        Dim student = OpenWork()
        ' The success message includes the entry's title.
        Assert.Equal({"Poster entry has been successfully added"}, AddEntry("Poster", New Size(30, 20)))
        Dim work = Shown(Of myWork)()
        Assert.Equal(New Size(30, 20), Pictures(work).Single().Image.Size)
        Dim row = Entry(student)
        Assert.Equal("Ana Reyes", row("publishedby"))
        Assert.Equal("Technology", row("category"))
        ' The log line uses the student's first name.
        Assert.Contains("Ana added an entry.", Logs(student))
        Click(work, "backBtn")
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

    <Fact>
    Public Sub AddEntryRefusesMissingFieldsAndADuplicateDescription()
        Dim student = OpenWorkWithPoster()
        Click(Shown(Of myWork)(), "addEntryBtn")
        Dim form = Shown(Of addEntry)()
        ' The description matches the existing Poster's while the title differs, so the later
        ' refusal comes from the description. The category is cleared first to get the
        ' missing-field message.
        Fill(form, "Again", "Poster described")
        Find(Of ComboBox)(form, "categoryCombo").SelectedIndex = -1
        Assert.StartsWith("Some required information is missing", Click(form, "saveBtn").Single())
        Find(Of ComboBox)(form, "categoryCombo").SelectedIndex = 0
        Assert.StartsWith("This entry is already exist", Click(form, "saveBtn").Single())
        ' Entry's Single also proves that no second row was saved.
        Assert.Equal("Poster", Entry(student)("title"))
        Click(form, "Cancel")
        Assert.NotNull(Shown(Of myWork)())
    End Sub

    <Fact>
    Public Sub AddEntryWithATooLongTitleSavesNothingAndTheNextSaveWorks()
        Dim student = OpenWork()
        Click(Shown(Of myWork)(), "addEntryBtn")
        Dim form = Shown(Of addEntry)()
        ' A 300-character title makes the save fail; nothing is logged, and the same form then
        ' saves a short title.
        Fill(form, New String("x"c, 300), "Long")
        Assert.StartsWith("Data too long", Click(form, "saveBtn").Single())
        Assert.Empty(Logs(student))
        Fill(form, "Short", "Long")
        Assert.Equal({"Short entry has been successfully added"}, Click(form, "saveBtn"))
        Assert.Equal("Short", Entry(student)("title"))
    End Sub

    <Fact>
    Public Sub EachEntryIsUpdatedAndDeletedAloneAndPicturesStayWithTheirStudent()
        ' The first student keeps a 30x20 Poster. The second student adds a Poster with the same
        ' description and a Flyer, and both saves must go through, so the duplicate check does not
        ' span students.
        Dim other = OpenWorkWithPoster()
        Click(Shown(Of myWork)(), "backBtn")
        Click(Shown(Of student_panel)(), "logoutBtn")
        Dim student = OpenWork()
        AddEntry("Poster", New Size(40, 10))
        AddEntry("Flyer", New Size(20, 20))
        Assert.Equal(New Size(30, 20), StoredSize(Entry(other)("picture")))
        Dim work = Shown(Of myWork)()
        ' Index 1 is the second picture in the panel, the Flyer, as the title check in updateEntry
        ' confirms.
        ClickOn(Pictures(work)(1))
        Click(work, "updateBtn")
        Dim form = Shown(Of updateEntry)()
        Assert.Equal("Flyer", Find(Of TextBox)(form, "titleTxt").Text)
        Find(Of TextBox)(form, "titleTxt").Text = "Leaflet"
        Click(form, "updateEntryBtn")
        work = Shown(Of myWork)()
        ClickOn(Pictures(work)(1))
        Click(work, "deleteEntryBtn", DialogResult.Yes)
        ' After renaming and deleting the second entry, only the Poster row and its 40x10 picture
        ' remain.
        Assert.Equal("Poster", Entry(student)("title"))
        Assert.Equal(New Size(40, 10), Pictures(work).Single().Image.Size)
    End Sub

    <Fact>
    Public Sub ViewEntryShowsTheStoredEntry()
        Dim student = OpenWorkWithPoster()
        Dim work = Shown(Of myWork)()
        ' The view button is the single Button in the same parent as the entry's picture.
        ClickOn(Pictures(work).Single().Parent.Controls.OfType(Of Button)().Single())
        Dim preview = Shown(Of entryPreview)()
        Assert.Equal("Poster", Find(Of TextBox)(preview, "titleTxt").Text)
        Assert.Equal("Poster described", Find(Of RichTextBox)(preview, "descriptionTxt").Text)
        Assert.Equal("Technology", Find(Of ComboBox)(preview, "categoryCombo").Text)
        Assert.Equal("Ana Reyes", Find(Of Label)(preview, "publishedbyLbl").Text)
        ' The date label shows the stored published value as is.
        Assert.Equal(Entry(student)("published"), Find(Of Label)(preview, "publisheddateLbl").Text)
        Assert.Equal(New Size(30, 20), Find(Of PictureBox)(preview, "entryImagePreview").Image.Size)
        Click(preview, "closePreview")
        Assert.NotNull(Shown(Of myWork)())
    End Sub

    <Fact>
    Public Sub UpdateEntrySavesTextAndPictureAndLogs()
        Dim student = OpenWorkWithPoster()
        Dim work = Shown(Of myWork)()
        ClickOn(Pictures(work).Single())
        Click(work, "updateBtn")
        Dim form = Shown(Of updateEntry)()
        Assert.Equal("Poster", Find(Of TextBox)(form, "titleTxt").Text)
        Find(Of TextBox)(form, "titleTxt").Text = "Banner"
        Click(form, "browseBtn", PictureFile(40, 10, Color.Green))
        ' Waits for the 40-pixel-wide picture before updating, so the update stores the new
        ' picture.
        PumpUntil(Function() Find(Of PictureBox)(form, "entryImageUpdate").Image.Width = 40)
        Assert.Equal({"Entry has been updated successfully"}, Click(form, "updateEntryBtn"))
        Assert.Equal("Banner", Entry(student)("title"))
        Assert.Equal(New Size(40, 10), StoredSize(Entry(student)("picture")))
        ' The expected log text has two dots at the end.
        Assert.Contains("Ana updated an entry..", Logs(student))
        Assert.Equal(New Size(40, 10), Pictures(Shown(Of myWork)()).Single().Image.Size)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheEntryAndLogs()
        Dim student = OpenWorkWithPoster()
        Dim work = Shown(Of myWork)()
        ClickOn(Pictures(work).Single())
        Assert.Equal({"Are you sure do you want to delete this entry?", "Entry has been successfully deleted"},
                     Click(work, "deleteEntryBtn", DialogResult.Yes))
        Assert.Empty(Pictures(work))
        Assert.Equal(0, Query("SELECT title FROM portfolio WHERE id = @p0", student).Rows.Count)
        Assert.Contains("Ana deleted an entry.", Logs(student))
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteNeedAClickedPicture()
        OpenWorkWithPoster()
        Dim work = Shown(Of myWork)()
        ' No picture has been clicked on this form, so update and delete both refuse, and the
        ' entry stays.
        Assert.Equal({"Please choose an entry"}, Click(work, "updateBtn"))
        Assert.Equal({"Please click a picture entry to delete"}, Click(work, "deleteEntryBtn"))
        Assert.Single(Pictures(work))
    End Sub

    <Fact>
    Public Sub CameraFrameBecomesTheNewEntrysPicture()
        Dim student = OpenWork()
        Click(Shown(Of myWork)(), "addEntryBtn")
        ' The camera is opened, cancelled back to addEntry, and then opened again to take a frame.
        Click(Shown(Of addEntry)(), "startCameraBtn")
        Click(Shown(Of entryCamera)(), "cancelBtn")
        Click(Shown(Of addEntry)(), "startCameraBtn")
        Dim frame = TakeFrame()
        Dim form = Shown(Of addEntry)()
        ' Assert.Same requires the very Image object that was captured to be shown.
        Assert.Same(frame, Find(Of PictureBox)(form, "entryPicture").Image)
        Fill(form, "Snap", "Snap described")
        Click(form, "saveBtn")
        ' The stored picture has the frame's size.
        Assert.Equal(frame.Size, StoredSize(Entry(student)("picture")))
    End Sub

    <Fact>
    Public Sub CameraFromUpdateEntryKeepsTheFrameTheEditsAndTheKey()
        Dim student = OpenWorkWithPoster()
        ClickOn(Pictures(Shown(Of myWork)()).Single())
        Click(Shown(Of myWork)(), "updateBtn")
        Click(Shown(Of updateEntry)(), "startCameraBtn")
        Click(Shown(Of entryCamera)(), "cancelBtn")
        Dim form = Shown(Of updateEntry)()
        ' itemClicked holds the entry's portfolio_id as text and must survive the round trip
        ' through the camera, as must the loaded title.
        Assert.Equal(CStr(Entry(student)("portfolio_id")), form.itemClicked)
        Assert.Equal("Poster", Find(Of TextBox)(form, "titleTxt").Text)

        Find(Of TextBox)(form, "titleTxt").Text = "Edited"
        ' The edited title must also survive a camera trip that ends with a taken frame, and both
        ' the title and the frame are saved.
        Click(form, "startCameraBtn")
        Dim frame = TakeFrame()
        form = Shown(Of updateEntry)()
        Assert.Same(frame, Find(Of PictureBox)(form, "entryImageUpdate").Image)
        Assert.Equal("Edited", Find(Of TextBox)(form, "titleTxt").Text)
        Click(form, "updateEntryBtn")
        Assert.Equal("Edited", Entry(student)("title"))
        Assert.Equal(frame.Size, StoredSize(Entry(student)("picture")))
    End Sub

End Class
