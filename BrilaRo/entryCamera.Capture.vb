Partial Public Class entryCamera
    ''' <summary>
    ''' Selects where Done and Cancel return to: "myProfile", "myWork" or "UpdateEntry". It must be
    ''' set before the form is shown. Any other value, including the default "", makes both buttons
    ''' only stop the camera.
    ''' </summary>
    Public entryCameraOrUpdateProfilePicture As String = ""
    ''' <summary>
    ''' The capture device opens when the form is constructed, before Load runs, and is released
    ''' by Done or Cancel, after which this form is not shown again.
    ''' </summary>
    Dim cap As Emgu.CV.Capture = New Emgu.CV.Capture
    Public firstname As String
    Public lastname As String
    Public middleinitial As String
    Public age As Integer
    Public gender As String
    Public birthdate As String
    Public email As String
    Public cellno As String
    Public facebook As String
    Public permanentAdd As String
    Public presentAdd As String
    Public yearlevel As String
    Public department As String
    Public major As String
    Public exp_grad_date As String
    Public status As String
    Public title As String
    Public description As String
    Public category As String
    Public titleTemp As String
    Public descTemp As String
    Public categoryTemp As String
    ''' <summary>The key of the entry that the update form opened this form for.</summary>
    Public itemClicked As String
    Public id, course, streetBrgy, cityTown, province, objective, tertiary, secondary, primary As String

    ''' <summary>
    ''' Hands the profile values that only the update form holds on to the update form that Done or
    ''' Cancel opens, so that its save keeps them.
    ''' </summary>
    Private Sub handOnProfile(form As updateStudentInfo)
        form.id = id
        form.course = course
        form.streetBrgy = streetBrgy
        form.cityTown = cityTown
        form.province = province
        form.objective = objective
        form.tertiary = tertiary
        form.secondary = secondary
        form.primary = primary
    End Sub

    Private Sub entryCamera_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myFunctions.establishedConnection()
        Me.cameratimer.Start()
    End Sub

    Private Sub cameratimer_Tick(sender As Object, e As EventArgs) Handles cameratimer.Tick
        ' The timer is enabled in the designer with a 1 ms interval, so it pulls a new frame on
        ' every tick, replaces the shown image and releases the one before.
        Dim previousFrame = cameraPicture.Image
        cameraPicture.Image = cap.QueryFrame().ToBitmap()
        If previousFrame IsNot Nothing Then previousFrame.Dispose()
    End Sub

    Private Sub captureBtn_Click(sender As Object, e As EventArgs) Handles captureBtn.Click
        ' Stopping the timer freezes the last frame in cameraPicture. Done passes on that frozen
        ' frame.
        cameratimer.Stop()
    End Sub

    Private Sub newBtn_Click(sender As Object, e As EventArgs) Handles newBtn.Click
        cameratimer.Start()
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs) Handles cancelBtn.Click
        cameratimer.Stop()
        cap.Dispose()
        If entryCameraOrUpdateProfilePicture = "myProfile" Then
            Dim updateStudentInfoCamera As updateStudentInfo = New updateStudentInfo
            updateStudentInfoCamera.firstname = firstname
            updateStudentInfoCamera.lastname = lastname
            updateStudentInfoCamera.middleinitial = middleinitial
            updateStudentInfoCamera.birthdate = birthdate
            updateStudentInfoCamera.email = email
            updateStudentInfoCamera.cellno = cellno
            updateStudentInfoCamera.facebook = facebook
            updateStudentInfoCamera.yearlevel = yearlevel
            updateStudentInfoCamera.status = status
            updateStudentInfoCamera.exp_grad_date = exp_grad_date
            handOnProfile(updateStudentInfoCamera)
            ' Cancel hands back whatever temporaryPicture holds, not the camera frame.
            updateStudentInfoCamera.profilePicture.Image = temporaryPicture.Image
            Me.Hide()
            updateStudentInfoCamera.Show()

        ElseIf entryCameraOrUpdateProfilePicture = "myWork" Then
            Dim addEntryCamera As addEntry = New addEntry
            Me.Hide()
            addEntryCamera.Show()
        ElseIf entryCameraOrUpdateProfilePicture = "UpdateEntry" Then
            Dim updateEntryCamera As updateEntry = New updateEntry
            updateEntryCamera.itemClicked = itemClicked
            Me.Hide()
            updateEntryCamera.Show()
        End If

    End Sub

    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        cameratimer.Stop()
        cap.Dispose()
        If entryCameraOrUpdateProfilePicture = "myProfile" Then
            Dim updateStudentInfoCamera As updateStudentInfo = New updateStudentInfo
            updateStudentInfoCamera.firstname = firstname
            updateStudentInfoCamera.lastname = lastname
            updateStudentInfoCamera.middleinitial = middleinitial
            updateStudentInfoCamera.birthdate = birthdate
            updateStudentInfoCamera.email = email
            updateStudentInfoCamera.cellno = cellno
            updateStudentInfoCamera.facebook = facebook
            updateStudentInfoCamera.yearlevel = yearlevel
            updateStudentInfoCamera.exp_grad_date = exp_grad_date
            updateStudentInfoCamera.status = status
            handOnProfile(updateStudentInfoCamera)
            ' If Done is pressed without Capture, this is simply the latest live frame.
            updateStudentInfoCamera.profilePicture.Image = cameraPicture.Image
            Me.Hide()
            updateStudentInfoCamera.Show()
        ElseIf entryCameraOrUpdateProfilePicture = "myWork" Then
            Dim addEntryCamera As addEntry = New addEntry
            addEntryCamera.entryPicture.Image = cameraPicture.Image
            Me.Hide()
            addEntryCamera.Show()
        ElseIf entryCameraOrUpdateProfilePicture = "UpdateEntry" Then
            Dim updateEntryCamera As updateEntry = New updateEntry
            updateEntryCamera.itemClicked = itemClicked
            Me.Hide()
            ' Shown first: its Load reloads the stored entry, which the frame and the edits then replace.
            updateEntryCamera.Show()
            updateEntryCamera.entryImageUpdate.Image = cameraPicture.Image
            updateEntryCamera.titleTxt.Text = title
            updateEntryCamera.descriptionTxt.Text = description
            updateEntryCamera.categoryCombo.Text = category
            updateEntryCamera.titleTemp = titleTemp
            updateEntryCamera.descTemp = descTemp
        End If
    End Sub
End Class
