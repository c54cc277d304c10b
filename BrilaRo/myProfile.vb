' Shows one student's profile. On load it prepares the shared connection, fills the value labels
' from the student_basic_info row whose id is studentIdIn, then loads that student's photo from
' the pictures table. The back button picks its destination from status. The update button copies
' every label's text, the photo and status into a new updateStudentInfo form and closes this one.
Imports MySql.Data.MySqlClient
Public Class myProfile
    Public status As String
    Public Sub loadProfileImage()
        Try
            ' The Catch also closes conn, so a failed read does not leave it open for the next
            ' method that calls conn.Open.
            conn.Open()
            Dim sqlQuery As String = "SELECT * FROM pictures WHERE id = @id"
            pst = New MySqlCommand(sqlQuery, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            ' Only the first matching row is used; with no row the picture box keeps whatever
            ' image it already had.
            If rs.Read Then
                ' A NULL photo column cannot be cast to Byte() and throws, which the Catch reports
                ' as a message.
                Dim data As Byte() = DirectCast(rs("photo"), Byte())
                ' The stream is left open because Image.FromStream needs it for as long as the
                ' image is in use.
                Dim ms As New System.IO.MemoryStream(data)
                profilePicture.Image = System.Drawing.Image.FromStream(ms)
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub loadInfo()
        Try
            conn.Open()
            Dim sqlQuery As String = "SELECT * FROM student_basic_info WHERE id=@id"
            pst = New MySqlCommand(sqlQuery, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            ' If several rows share the id, the last row's values win; with none, the labels keep
            ' their designer text.
            While rs.Read
                ' GetString throws on a NULL column, so one empty field stops the remaining labels
                ' from being filled.
                idLbl.Text = rs.GetString("id")
                firstnameLbl.Text = rs.GetString("firstname")
                lastnameLbl.Text = rs.GetString("lastname")
                middleinitialLbl.Text = rs.GetString("middleinitial")
                courseLbl.Text = rs.GetString("course")
                birthdateLbl.Text = rs.GetString("birthdate")
                cellnoLbl.Text = rs.GetString("cellno")
                facebookLbl.Text = rs.GetString("facebook")
                streetBrgyLbl.Text = rs.GetString("street_brgy")
                cityTownLbl.Text = rs.GetString("city_town")
                provinceLbl.Text = rs.GetString("province")
                yearlevelLbl.Text = rs.GetString("yearlevel")
                emailAddLbl.Text = rs.GetString("email")
                tertiaryLbl.Text = rs.GetString("ter")
                secondaryLbl.Text = rs.GetString("sec")
                primaryLbl.Text = rs.GetString("pri")
                objectiveLbl.Text = rs.GetString("objectives")
                exp_grad_dateLbl.Text = rs.GetString("exp_grad_date")
            End While
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This runs on success too, after Close, and on failure, where no Close is called.
            conn.Dispose()
        End Try

    End Sub
    Private Sub myProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
        loadInfo()
        loadProfileImage()
        ' Under Mono, labels beside an empty one can stay stacked behind GroupBox3; raise them.
        For Each valueLabel In Controls.OfType(Of Label)().ToList()
            valueLabel.BringToFront()
        Next
    End Sub

    Private Sub backBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backBtn.Click
        ' "Alumni" returns to studentForm and clears status; any other value, empty included,
        ' returns to student_panel.
        If status = "Alumni" Then
            Dim form As New studentForm
            status = ""
            Me.Hide()
            form.Show()
        Else
            Dim form As New student_panel
            Me.Hide()
            form.Show()
        End If

    End Sub

    Private Sub updateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateBtn.Click
        Dim form As New updateStudentInfo
        form.id = idLbl.Text
        form.firstname = firstnameLbl.Text
        form.middleinitial = middleinitialLbl.Text
        form.lastname = lastnameLbl.Text
        form.birthdate = birthdateLbl.Text
        form.objective = objectiveLbl.Text
        form.cellno = cellnoLbl.Text
        form.streetBrgy = streetBrgyLbl.Text
        form.cityTown = cityTownLbl.Text
        form.province = provinceLbl.Text
        form.course = courseLbl.Text
        form.facebook = facebookLbl.Text
        form.email = emailAddLbl.Text
        form.yearlevel = yearlevelLbl.Text
        form.status = status
        form.exp_grad_date = exp_grad_dateLbl.Text

        ' The same Image object is handed over, not a copy made here.
        form.profilePicture.Image = profilePicture.Image
        form.tertiary = tertiaryLbl.Text
        form.secondary = secondaryLbl.Text
        form.primary = primaryLbl.Text
        ' The new form is already built and filled, so closing this one first does not lose the
        ' copied values.
        Me.Close()
        form.Show()
    End Sub
End Class
