''' <summary>Sign-in and registration through studentForm and registration.</summary>
Public Class SignInTests

    Public Sub New()
        ' Called before every test, as xUnit creates one instance per Fact.
        CloseAll()
    End Sub

    <Fact>
    Public Sub RegisterStoresAStudentAndReturnsToSignIn()
        Dim id = NewId()
        ' yearLevel 1 is stored as "2nd Year" with graduation in the current year plus 3; the
        ' resume test's "1st Year" student expects plus 4.
        Dim messages = Register(id, yearLevel:=1)
        Assert.Contains("Welcome", messages.Single())
        Dim row = Query("SELECT * FROM student_basic_info WHERE id = @p0", id).Rows.Cast(Of DataRow).Single()
        Assert.Equal("Student", row("status"))
        Assert.Equal("2nd Year", row("yearlevel"))
        Assert.Equal(CStr(Date.Now.Year + 3), row("exp_grad_date"))
        Assert.Equal("Information Technology", row("course"))
        Assert.NotNull(Shown(Of studentForm)())
    End Sub

    <Fact>
    Public Sub RegisterRefusesATakenIdAndAnEmptyField()
        Dim id = NewId()
        Register(id)
        ' The second registration with the same id is refused, and the registration form stays
        ' shown for the next step.
        Assert.Contains("already registered", Register(id).Single())
        Dim form = Shown(Of registration)()
        Find(Of TextBox)(form, "firstnameTxt").Text = ""
        ' A new id is given, so the refusal below comes from the empty first name, not from a
        ' taken id.
        Find(Of TextBox)(form, "idTxt").Text = NewId()
        Assert.Equal("Please fill up all the fields", Click(form, "registerBtn").Single())
        ' The refused attempts must leave exactly one row for the id.
        Assert.Equal(1, Query("SELECT id FROM student_basic_info WHERE id = @p0", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub StudentSignsInToThePanelAndLogsOutToEmptyBoxes()
        Dim id = NewId()
        Register(id)
        ' An empty result means sign-in showed no message.
        Assert.Empty(SignIn(id, "pw1"))
        Assert.NotNull(Shown(Of student_panel)())
        Assert.Null(Shown(Of studentForm)())
        Click(Shown(Of student_panel)(), "logoutBtn")
        ' Signing in a second time after logout must work the same as the first.
        Assert.Empty(SignIn(id, "pw1"))
        Click(Shown(Of student_panel)(), "logoutBtn")
        Dim form = Shown(Of studentForm)()
        Assert.Equal("", Find(Of TextBox)(form, "idTxt").Text)
        Assert.Equal("", Find(Of TextBox)(form, "passwordTxt").Text)
    End Sub

    <Fact>
    Public Sub AlumnusSignsInToTheProfile()
        Dim id = NewId()
        Register(id)
        ' An Alumni status sends sign-in to myProfile instead of the panel, and backBtn there
        ' returns to the sign-in form.
        Query("UPDATE student_basic_info SET status = 'Alumni' WHERE id = @p0", id)
        Assert.Empty(SignIn(id, "pw1"))
        Dim profile = Shown(Of myProfile)()
        Assert.Equal("Alumni", profile.status)
        Assert.Equal(id, Find(Of Label)(profile, "idLbl").Text)
        Assert.Null(Shown(Of student_panel)())
        Click(profile, "backBtn")
        Assert.NotNull(Shown(Of studentForm)())
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyBoxStaysOnSignIn()
        Dim id = NewId()
        Register(id)
        Assert.Contains("Invalid", SignIn(id, "wrong").Single())
        Assert.Equal("Please fill up all the fields", SignIn(id, "").Single())
        Assert.NotNull(Shown(Of studentForm)())
        Assert.Null(Shown(Of student_panel)())
    End Sub

End Class
