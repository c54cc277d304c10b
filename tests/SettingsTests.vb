''' <summary>My settings (password and email) and the forgotten password sent by mail.</summary>
Public Class SettingsTests

    Public Sub New()
        CloseAll()
        ' The program's SmtpHost setting points at the SMTP stand-in on this machine.
        Dim settings = GetType(studentForm).Assembly.GetType("BrilaRo.My.MySettings")
        ' The program's settings class is reached by reflection through its assembly, and SmtpHost
        ' is written through the ApplicationSettingsBase indexer on the Default instance, changing
        ' the value for this process without saving it.
        DirectCast(settings.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)("SmtpHost") = "localhost"
    End Sub

    Private Shared Function OpenSettings(id As String) As mySettings
        ' Gives the student a known email, which the email test then expects in the current-email
        ' box.
        Query("UPDATE student_basic_info SET email = 'ana@example.com' WHERE id = @p0", id)
        Click(Shown(Of student_panel)(), "mySettingsPicture")
        Return Shown(Of mySettings)()
    End Function

    ''' <summary>
    ''' Fills the three password boxes and clicks changeBtn. Single makes the test fail unless the
    ''' click produced exactly one message.
    ''' </summary>
    Private Shared Function ChangePassword(form As mySettings, current As String, [new] As String, confirm As String) As String
        Find(Of TextBox)(form, "currentPass").Text = current
        Find(Of TextBox)(form, "newPass").Text = [new]
        Find(Of TextBox)(form, "confirmNewPass").Text = confirm
        Return Click(form, "changeBtn").Single()
    End Function

    <Fact>
    Public Sub ChangedPasswordSignsIn()
        Dim id = SignedInStudent()
        Dim form = OpenSettings(id)
        ' pw1 is the password the student signs in with, as the later sign-ins confirm.
        Assert.Equal("Password has been change successfully", ChangePassword(form, "pw1", "pw2", "pw2"))
        ' Logs out from the settings form and then from the panel, so the sign-ins below start
        ' from the sign-in form.
        Click(form, "logoutBtn")
        Click(Shown(Of student_panel)(), "logoutBtn")
        Assert.Contains("Invalid", SignIn(id, "pw1").Single())
        ' An empty result means the new password signed in with no message at all.
        Assert.Empty(SignIn(id, "pw2"))
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

    <Fact>
    Public Sub PasswordChangeRefusesEmptyWrongOrDifferingBoxes()
        Dim id = SignedInStudent()
        Dim form = OpenSettings(id)
        Assert.Equal("Please fill up all the fields", ChangePassword(form, "pw1", "", "pw2"))
        Assert.Equal("Current Password don't match", ChangePassword(form, "nope", "pw2", "pw2"))
        Assert.Equal("New password and Confirm new password don't match", ChangePassword(form, "pw1", "pw2", "pw3"))
        ' After all three refusals the stored password must still be pw1.
        Assert.Equal("pw1", Query("SELECT password FROM student_basic_info WHERE id = @p0", id).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub EmailChangeSavesOnYesAndRefusesEmptyOrMismatch()
        Dim id = SignedInStudent()
        Dim form = OpenSettings(id)
        Dim current = Find(Of TextBox)(form, "currentEmailTxt")
        Assert.Equal("ana@example.com", current.Text)
        Find(Of TextBox)(form, "newEmailTxt").Text = "new@example.com"
        ' The confirm box is still empty, so the refusal is for a missing field, not a mismatch.
        Assert.Equal({"Please fill up all the required fields to update"}, Click(form, "changeEmailBtn"))
        Find(Of TextBox)(form, "confirmNewEmailTxt").Text = "other@example.com"
        Assert.Equal({"Email dont match"}, Click(form, "changeEmailBtn"))
        Find(Of TextBox)(form, "confirmNewEmailTxt").Text = "new@example.com"
        Assert.Equal({"Are you sure you want to update this email", "Email has been updated successfully"},
                     Click(form, "changeEmailBtn", DialogResult.Yes))
        ' The current-email box is refreshed from the saved value after a confirmed change.
        Assert.Equal("new@example.com", current.Text)
        Assert.Equal("new@example.com", Query("SELECT email FROM student_basic_info WHERE id = @p0", id).Rows(0)(0))
    End Sub

    ''' <summary>The messages that the SMTP stand-in has stored.</summary>
    Private Shared Function Mail() As String()
        ' Each stored message is a file in this directory; listing it before and after a recovery
        ' isolates the new ones.
        Return IO.Directory.GetFiles("/tmp/brilaro-mail/new")
    End Function

    Private Shared Function Recover(email As String, password As String) As String
        ' Show opens a new sign-in form, which is where the forgotten-password form is reached
        ' from.
        Dim sign = Show(Of studentForm)()
        Click(sign, "forgotPasswordBtn")
        Dim form = Shown(Of forgotpassword)()
        Find(Of TextBox)(form, "emailTxt").Text = email
        Find(Of TextBox)(form, "emailPassTxt").Text = password
        Return Click(form, "recoverBtn").Single()
    End Function

    <Fact>
    Public Sub ForgottenPasswordIsMailedToTheStudent()
        ' Clears this address from every other student first, so the lookup by email can only find
        ' the student registered below.
        Query("UPDATE student_basic_info SET email = '' WHERE email = 'student@example.com'")
        Dim id = NewId()
        Register(id)
        Query("UPDATE student_basic_info SET email = 'student@example.com' WHERE id = @p0", id)
        Dim before = Mail()
        Assert.StartsWith("Your password has been sent", Recover("student@example.com", "mailpass"))
        ' Except(before).Single requires exactly one new message file, and it must contain the
        ' student's pw1.
        Assert.Contains("Your password is pw1", IO.File.ReadAllText(Mail().Except(before).Single()))
        Assert.Null(Shown(Of forgotpassword)())
    End Sub

    <Fact>
    Public Sub ForgottenPasswordRefusesAnUnknownEmailOrWrongMailPassword()
        Query("UPDATE student_basic_info SET email = '' WHERE email = 'student@example.com'")
        Dim id = NewId()
        Register(id)
        Query("UPDATE student_basic_info SET email = 'student@example.com' WHERE id = @p0", id)
        Dim before = Mail()
        Assert.StartsWith("This email address is not found", Recover("nobody@example.com", "mailpass"))
        Assert.StartsWith("There is an error sending an email", Recover("student@example.com", "wrong"))
        ' Neither refused recovery may leave a new message file.
        Assert.Empty(Mail().Except(before))
    End Sub

End Class
