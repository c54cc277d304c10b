' A form for editing a student's profile and picture, backed by the MySQL tables
' student_basic_info, student_logs_update and pictures. The caller fills the public fields before
' showing it. On Load, the connection is set up and those fields are copied into the controls.
' Saving checks the cell number and email, updates the basic-info row, writes a log row, and then
' inserts or updates the picture before returning to myProfile. Every query shares the conn, pst
' and rs objects, so each method closes conn before the next one opens it.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Globalization
Public Class updateStudentInfo
    'parameter variables
    Public id, firstname, lastname As String
    Public middleinitial, birthdate, cellno As String
    Public email, facebook, yearlevel, exp_grad_date, status As String
    Public streetBrgy, cityTown, province As String
    Public course As String
    Public tertiary, secondary, primary As String
    Public objective As String

    'temporary variables
    Dim stat As String = ""

    ''' <summary>
    ''' Returns whether Regex.Match finds the pattern anywhere in the text; because the pattern has
    ''' no ^ or $ anchors, extra text around an address does not stop a match.
    ''' </summary>
    Public Function validateEmail(ByVal emailAddress) As Boolean
        Const pattern As String = "([\w-+]+(?:\.[\w-+]+)*@(?:[\w-]+\.)+[a-zA-Z]{2,7})"
        Dim emailAddressMatch As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(CStr(emailAddress), pattern)
        If emailAddressMatch.Success Then
            Return True
        Else
            Return False
        End If
    End Function

    'Function for updating the student logs information
    Private Sub updateLogsForStudentInfo()
        ' Reads the names back from the stored row instead of the text boxes, so the log records
        ' what was actually saved.
        Try
            conn.Open()
            Dim query = "SELECT id , firstname , lastname FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", id)
            rs = pst.ExecuteReader
            If rs.Read Then
                ' These locals shadow the class fields of the same names, so the form's own id,
                ' firstname and lastname are left untouched.
                Dim id, firstname, lastname As String
                id = rs.GetString("id")
                firstname = rs.GetString("firstname")
                lastname = rs.GetString("lastname")
                Dim details As String = rs.GetString("firstname") & " updated his profile information."
                ' Closing conn also ends the open reader, which has to happen before the same
                ' connection can run the INSERT.
                conn.Close()
                ' The inner Try reports an INSERT error on its own, so control still reaches the
                ' outer conn.Close.
                Try
                    conn.Open()
                    Dim query_logs = "INSERT INTO student_logs_update (id,firstname,lastname,details,date_updated) VALUES (@id " + _
                        ", @firstname , @lastname , " + _
                        "@details , @date_updated)"
                    pst = New MySqlCommand(query_logs, conn)
                    pst.Parameters.AddWithValue("@id", id)
                    pst.Parameters.AddWithValue("@firstname", firstname)
                    pst.Parameters.AddWithValue("@lastname", lastname)
                    pst.Parameters.AddWithValue("@details", details)
                    ' CStr(Date.Now) formats the time with the current culture, so the stored text
                    ' follows the machine's regional settings.
                    pst.Parameters.AddWithValue("@date_updated", CStr(Date.Now))
                    pst.ExecuteReader()
                    conn.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
            ' Reached as well when no row matched and conn is still open; closing an already
            ' closed MySqlConnection does nothing.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub    'Function for updating the student logs information

    'fox for load of informations
    Private Sub loadInfo()
        Try
            conn.Open()
            Dim query = "SELECT status,exp_grad_date , yearlevel FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", id)
            rs = pst.ExecuteReader
            If rs.Read Then
                stat = rs.GetString("status")
            End If
            ' A "Student" keeps the passed-in values, while an "Alumni" takes the graduation date
            ' from the row that is still open and gets the fixed year-level text.
            If stat = "Student" Then
                exp_grad_date_combo.Text = exp_grad_date
                yearLevelCombo.Text = yearlevel
            ElseIf stat = "Alumni" Then
                exp_grad_date_combo.Text = rs.GetString("exp_grad_date")
                yearLevelCombo.Text = "Already Graduated"
            End If
            conn.Close()

            ' The prefix is 11 characters long and Mid is 1-based, so the text starts at position
            ' 12; for example "Objective: To learn" shows as "To learn", and text without the
            ' prefix is shown as it is.
            objectiveTxt.Text = If(Strings.Left(objective, 11) = "Objective: ", Mid(objective, 12), objective)
            tertiaryTxt.Text = tertiary
            secondaryTxt.Text = secondary
            primaryTxt.Text = primary
            courseCombo.Text = course
            streetBrgyTxt.Text = streetBrgy
            cityTownTxt.Text = cityTown
            provinceTxt.Text = province
            fnametxt.Text = firstname
            lnametxt.Text = lastname
            middleInitialTxt.Text = middleinitial
            ' These two assignments run after the status branch, so the combos end up showing the
            ' passed-in yearlevel and exp_grad_date.
            yearLevelCombo.Text = yearlevel
            exp_grad_date_combo.Text = exp_grad_date
            ' An empty birthdate falls back to a fixed default date. Any other value must be
            ' exactly yyyy-MM-dd, or ParseExact throws and the Catch shows the message with the
            ' remaining boxes left unfilled.
            If birthdate = "" Then
                birthdatepicker.Value = New Date(1996, 2, 22)
            Else
                birthdatepicker.Value = DateTime.ParseExact(birthdate, "yyyy-MM-dd", CultureInfo.InvariantCulture)
            End If
            cellNoTxt.Text = cellno
            facebookTxt.Text = facebook
            emailTxt.Text = email

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub   'fox for load of informations


  Private Sub updateStudentInformation()
        Dim exp_grad_date As String = ""
        Dim yearLevelText As String = ""
        Try
            ' Reads the status once more, so the Student/Alumni choice is based on the current
            ' database value.
            conn.Open()
            Dim query = "SELECT status , exp_grad_date FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", id)
            rs = pst.ExecuteReader
            If rs.Read Then
                stat = rs.GetString("status")
                If stat = "Student" Then
                    exp_grad_date = exp_grad_date_combo.Text
                    yearLevelText = yearLevelCombo.Text
                ElseIf stat = "Alumni" Then
                    exp_grad_date = rs.GetString("exp_grad_date")
                    yearLevelText = "Already Graduated"
                End If
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try


        Try
            ' An empty box is accepted, but any other entry needs at least 9 characters: 8 digits
            ' is rejected, while 0 or 11 digits passes. And evaluates both sides, which is
            ' harmless here.
            If cellNoTxt.TextLength < 9 And cellNoTxt.TextLength <> 0 Then
                MessageBox.Show("Invalid cell no.")
            Else
                ' An empty email box finds no match, so an email is effectively required before
                ' anything is written.
                If validateEmail(emailTxt.Text) Then

                    conn.Open()
                    Dim query_insert_personalInfo = "UPDATE student_basic_info SET objectives=@objectives , pri = @pri , sec = @sec , ter=@ter," + _
                    " firstname = @firstname , lastname = @lastname " + _
                     " , middleinitial = @middleinitial , birthdate = @birthdate " + _
                    " , cellno = @cellno,facebook = @facebook ,email = @email , " & _
                      "course=@course , street_brgy = @street_brgy , city_town = @city_town, " & _
                      "province = @province  WHERE id = @id"

                        pst = New MySqlCommand(query_insert_personalInfo, conn)
                        ' The prefix is added on every save; Load takes it off the box again.
                        pst.Parameters.AddWithValue("@objectives", "Objective: " & objectiveTxt.Text)
                        pst.Parameters.AddWithValue("@pri", primaryTxt.Text)
                        pst.Parameters.AddWithValue("@sec", secondaryTxt.Text)
                        pst.Parameters.AddWithValue("@ter", tertiaryTxt.Text)
                        pst.Parameters.AddWithValue("@firstname", fnametxt.Text)
                        pst.Parameters.AddWithValue("@lastname", lnametxt.Text)
                        pst.Parameters.AddWithValue("@middleinitial", middleInitialTxt.Text)
                        ' Sends the picker's Text, so the stored birthdate string follows the
                        ' picker's display format.
                        pst.Parameters.AddWithValue("@birthdate", birthdatepicker.Text)
                        pst.Parameters.AddWithValue("@cellno", cellNoTxt.Text)
                        pst.Parameters.AddWithValue("@facebook", facebookTxt.Text)
                        pst.Parameters.AddWithValue("@email", emailTxt.Text)
                        pst.Parameters.AddWithValue("@course", courseCombo.Text)
                        pst.Parameters.AddWithValue("@street_brgy", streetBrgyTxt.Text)
                        pst.Parameters.AddWithValue("@city_town", cityTownTxt.Text)
                        pst.Parameters.AddWithValue("@province", provinceTxt.Text)
                        pst.Parameters.AddWithValue("@id", studentIdIn)
                        pst.ExecuteReader()
                        MessageBox.Show("Account has been successfully updated", "Updated", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        conn.Close()

                        ' The log is written after the UPDATE so it reads the saved names; the
                        ' picture is saved next, and then the form hands the same status back to
                        ' myProfile.
                        updateLogsForStudentInfo()

                        ' The picture is written on every save, whether or not it changed. The
                        ' insert and update helpers encode the image outside their own Try, so an
                        ' error there lands in this method's Catch.
                        checkIfUserHaveAlreadyPicture()

                        Dim myProfile As New myProfile
                        myProfile.status = status
                        Me.Hide()
                        myProfile.Show()


                Else
                    MsgBox("Email is not Valid")
                End If
            End If

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Re-encodes whatever the PictureBox currently shows as JPEG bytes in memory and passes them
    ''' as a parameter to the photo column.
    ''' </summary>
    Private Sub insertPictureOfStudent()
        Dim stream As New IO.MemoryStream
        profilePicture.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)

        Dim arrImage() As Byte = stream.ToArray

        Try
            conn.Open()
            Dim query = "INSERT INTO pictures (id,photo) VALUES (@id , @Photo)"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", id)
            pst.Parameters.AddWithValue("@Photo", arrImage)
            pst.ExecuteReader()
            conn.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same JPEG encoding as insertPictureOfStudent but overwrites the existing row for
    ''' id.
    ''' </summary>
    Private Sub updatePictureOfStudent()
        Dim stream As New IO.MemoryStream
        profilePicture.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)

        Dim arrImage() As Byte = stream.ToArray


        Try
            conn.Open()
            Dim query = "UPDATE pictures SET photo = @Photo where id  = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@Photo", arrImage)
            pst.Parameters.AddWithValue("@id", id)
            pst.ExecuteReader()
            conn.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Picks insert or update depending on whether a pictures row exists for id; conn is closed
    ''' first because both helpers open it themselves.
    ''' </summary>
    Private Sub checkIfUserHaveAlreadyPicture()
        Try
            conn.Open()
            Dim query = "SELECT id FROM pictures WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", id)
            rs = pst.ExecuteReader
            If rs.Read Then
                conn.Close()
                updatePictureOfStudent()

            Else
                conn.Close()
                insertPictureOfStudent()
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' establishedConnection has to run before loadInfo, because loadInfo opens conn straight away.
    ''' </summary>
    Private Sub updateStudentInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
        loadInfo()
    End Sub

    Private Sub saveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.Click
        updateStudentInformation()
    End Sub

    ''' <summary>
    ''' Leaves without saving, so edits made on this form are dropped; status is passed back so
    ''' myProfile opens in the same state.
    ''' </summary>
    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        Dim myProfile As New myProfile
        myProfile.status = status
        Me.Hide()
        myProfile.Show()
    End Sub

    ''' <summary>
    ''' Copies the current control values rather than the original fields, so unsaved edits and the
    ''' shown picture go to entryCamera. The objective is passed without its prefix, and the
    ''' entryCameraOrUpdateProfilePicture marker is set to "myProfile".
    ''' </summary>
    Private Sub cameraBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cameraBtn.Click
        Dim entryCamera As New entryCamera
        entryCamera.status = status
        entryCamera.firstname = fnametxt.Text
        entryCamera.lastname = lnametxt.Text
        entryCamera.middleinitial = middleInitialTxt.Text
        entryCamera.birthdate = birthdatepicker.Text
        entryCamera.cellno = cellNoTxt.Text
        entryCamera.facebook = facebookTxt.Text
        entryCamera.yearlevel = yearLevelCombo.Text
        entryCamera.email = emailTxt.Text
        entryCamera.exp_grad_date = exp_grad_date_combo.Text
        entryCamera.id = id
        entryCamera.course = courseCombo.Text
        entryCamera.streetBrgy = streetBrgyTxt.Text
        entryCamera.cityTown = cityTownTxt.Text
        entryCamera.province = provinceTxt.Text
        entryCamera.objective = objectiveTxt.Text
        entryCamera.tertiary = tertiaryTxt.Text
        entryCamera.secondary = secondaryTxt.Text
        entryCamera.primary = primaryTxt.Text
        entryCamera.temporaryPicture.Image = profilePicture.Image
        entryCamera.entryCameraOrUpdateProfilePicture = "myProfile"
        Me.Hide()
        entryCamera.Show()
    End Sub

    Private Sub browseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browseBtn.Click
        ' FileName is cleared first so a cancelled dialog leaves it empty; VB treats an empty
        ' string as equal to Nothing, so the picture then stays unchanged.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()
        If Not (OpenFileDialog1.FileName = Nothing) Then
            ' Setting ImageLocation makes the PictureBox load the chosen file, and that image is
            ' what the next save encodes.
            profilePicture.ImageLocation() = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub cellNoTxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cellNoTxt.KeyPress
        ' Only digits and control characters such as Backspace get through; every other key is
        ' swallowed by setting Handled.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
End Class
