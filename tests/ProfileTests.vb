''' <summary>My profile, its update form and the profile photo from a file or the camera.</summary>
Public Class ProfileTests

    Public Sub New()
        ' Each test gets a new instance, so this closes forms that an earlier test left open
        ' before the next test starts.
        CloseAll()
    End Sub

    ''' <summary>
    ''' Fills the columns that registration leaves empty directly in the database. It then goes from
    ''' the panel through myProfile to the update form, so that form loads them. A signed-in student
    ''' panel must be showing when this is called.
    ''' </summary>
    Private Shared Function OpenUpdate(id As String) As updateStudentInfo
        Query("UPDATE student_basic_info SET course = 'Information Technology', street_brgy = 'Rizal St', city_town = 'Iloilo', province = 'Panay', " &
              "objectives = 'Grow', ter = 'CPU', sec = 'ISHS', pri = 'IES', email = 'ana@example.com' WHERE id = @p0", id)
        Click(Shown(Of student_panel)(), "myProfilePicture")
        Click(Shown(Of myProfile)(), "updateBtn")
        Return Shown(Of updateStudentInfo)()
    End Function

    Private Shared Function Student(id As String) As DataRow
        Return Query("SELECT * FROM student_basic_info WHERE id = @p0", id).Rows(0)
    End Function

    <Fact>
    Public Sub UpdateSavesTheProfileLogAndPhotoFromAFile()
        Dim id = SignedInStudent()
        Dim form = OpenUpdate(id)
        Assert.Equal("Rizal St", Find(Of TextBox)(form, "streetBrgyTxt").Text)
        Find(Of TextBox)(form, "fnametxt").Text = "Anna"
        Find(Of TextBox)(form, "cellNoTxt").Text = "912345678"
        ' The path is typed into the file dialog that browseBtn opens.
        Click(form, "browseBtn", PictureFile(50, 40, Color.Red))
        ' Waits until the chosen 50 by 40 picture is in the box before saving.
        PumpUntil(Function() Find(Of PictureBox)(form, "profilePicture").Image.Width = 50)
        Assert.Equal({"Account has been successfully updated"}, Click(form, "saveBtn"))

        Dim row = Student(id)
        Assert.Equal("Anna", row("firstname"))
        Assert.Equal("912345678", row("cellno"))
        Assert.Equal("Rizal St", row("street_brgy"))
        Assert.Equal("Anna updated his profile information.", Query("SELECT details FROM student_logs_update WHERE id = @p0", id).Rows(0)(0))
        Assert.Equal(New Size(50, 40), StoredSize(Query("SELECT photo FROM pictures WHERE id = @p0", id).Rows(0)(0)))

        Dim profile = Shown(Of myProfile)()
        Assert.Equal("Anna", Find(Of Label)(profile, "firstnameLbl").Text)
        Assert.Equal(New Size(50, 40), Find(Of PictureBox)(profile, "profilePicture").Image.Size)
        Click(profile, "backBtn")
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

    <Fact>
    Public Sub UpdateRefusesABadCellNumberEmailOrTooLongName()
        Dim id = SignedInStudent()
        Dim form = OpenUpdate(id)
        Find(Of TextBox)(form, "fnametxt").Text = "Changed"
        Find(Of TextBox)(form, "cellNoTxt").Text = "12345678"
        Assert.Equal({"Invalid cell no."}, Click(form, "saveBtn"))
        Find(Of TextBox)(form, "cellNoTxt").Text = ""
        Find(Of TextBox)(form, "emailTxt").Text = "ana@nowhere"
        Assert.Equal({"Email is not Valid"}, Click(form, "saveBtn"))
        Assert.Equal("Ana", Student(id)("firstname"))
        Find(Of TextBox)(form, "emailTxt").Text = "ana@example.com"
        Find(Of TextBox)(form, "fnametxt").Text = New String("x"c, 300)
        ' Saving twice checks that a failed save can be tried again and gives the same single
        ' message each time.
        For Each attempt In {1, 2}
            Assert.StartsWith("Data too long", Click(form, "saveBtn").Single())
        Next
        ' None of the refused saves wrote a photo row.
        Assert.Equal(0, Query("SELECT id FROM pictures WHERE id = @p0", id).Rows.Count)
        Click(form, "cancelBtn")
        Assert.NotNull(Shown(Of myProfile)())
    End Sub

    <Fact>
    Public Sub CameraPhotoKeepsEveryFieldAndReplacesTheStoredPhoto()
        Dim id = SignedInStudent()
        ' The first save stores the filled values, with the objective as "Objective: Grow", before
        ' the camera round trip is tested.
        Click(OpenUpdate(id), "saveBtn")
        Click(Shown(Of myProfile)(), "updateBtn")
        Find(Of TextBox)(Shown(Of updateStudentInfo)(), "provinceTxt").Text = "Guimaras"
        Click(Shown(Of updateStudentInfo)(), "cameraBtn")

        Dim camera = Shown(Of entryCamera)()
        Dim view = Find(Of PictureBox)(camera, "cameraPicture")
        ' The camera timer replaces the frame while pumping. The replaced frame is disposed, so
        ' reading its Width throws ArgumentException.
        Pump(200)
        Dim first = view.Image
        Pump(200)
        Assert.NotSame(first, view.Image)
        Assert.Throws(Of ArgumentException)(Function() first.Width)
        ' Capture stops the timer, so the shown frame stays the same object.
        Click(camera, "captureBtn")
        Dim frozen = view.Image
        Pump(200)
        Assert.Same(frozen, view.Image)
        ' Done opens a new update form that gets the frozen frame and, through handOnProfile, the
        ' fields the camera form was given.
        Click(camera, "saveBtn")

        Dim form = Shown(Of updateStudentInfo)()
        Assert.Same(frozen, Find(Of PictureBox)(form, "profilePicture").Image)
        ' The text box shows Grow, while the stored value and the profile label read "Objective:
        ' Grow".
        Assert.Equal("Grow", Find(Of TextBox)(form, "objectiveTxt").Text)
        Click(form, "saveBtn")
        Dim row = Student(id)
        ' Province keeps the edit made before the camera was opened. The other fields keep what
        ' OpenUpdate stored.
        For Each pair In {({"course", "Information Technology"}), ({"street_brgy", "Rizal St"}), ({"city_town", "Iloilo"}), ({"province", "Guimaras"}),
                          ({"ter", "CPU"}), ({"sec", "ISHS"}), ({"pri", "IES"}), ({"email", "ana@example.com"})}
            Assert.Equal(pair(1), row(pair(0)))
        Next
        Assert.Equal("Objective: Grow", row("objectives"))
        Assert.Equal("Objective: Grow", Find(Of Label)(Shown(Of myProfile)(), "objectiveLbl").Text)
        Dim photos = Query("SELECT photo FROM pictures WHERE id = @p0", id)
        ' Saving a second photo leaves one row, not two.
        Assert.Equal(1, photos.Rows.Count)
        Assert.Equal(frozen.Size, StoredSize(photos.Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub CameraCancelGivesBackThePhotoAndTheFields()
        Dim id = SignedInStudent()
        Dim form = OpenUpdate(id)
        Dim photo = Find(Of PictureBox)(form, "profilePicture").Image
        Click(form, "cameraBtn")
        Pump(100)
        Dim camera = Shown(Of entryCamera)()
        Click(camera, "cancelBtn")
        ' The camera form is only hidden, so its last frame can still be read and stays the same,
        ' because Cancel stopped the timer.
        Dim lastFrame = Find(Of PictureBox)(camera, "cameraPicture").Image
        Pump(100)
        Assert.Same(lastFrame, Find(Of PictureBox)(camera, "cameraPicture").Image)
        form = Shown(Of updateStudentInfo)()
        ' Cancel hands back the photo from the camera form's temporaryPicture, which here is the
        ' original photo object.
        Assert.Same(photo, Find(Of PictureBox)(form, "profilePicture").Image)
        Assert.Equal("Panay", Find(Of TextBox)(form, "provinceTxt").Text)
        Click(form, "saveBtn")
        Assert.Equal("Iloilo", Student(id)("city_town"))
        Assert.Equal(1, Query("SELECT id FROM pictures WHERE id = @p0", id).Rows.Count)
    End Sub

End Class
