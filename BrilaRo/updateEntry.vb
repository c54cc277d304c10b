' Edits one portfolio entry. On load it opens the shared connection and fills the picture, title,
' description, category and publisher labels from the portfolio row keyed by itemClicked. Saving
' re-encodes the shown picture as JPEG and writes it, with the edited text, back to that row. It
' then adds a log row for the student in studentIdIn and returns to a new myWork form. Every
' database step opens and closes the same shared conn and reuses pst and rs, so the steps must run
' one after another, each closing the connection before the next opens it.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text
Public Class updateEntry

    ''' <summary>
    ''' If no row matches itemClicked, the controls keep their designer values. The picture column
    ''' is cast to a byte array and decoded through a MemoryStream into the picture box.
    ''' </summary>
    Sub loadUpdateEntry()
        Try
            conn.Open()
            Dim sql = "SELECT * FROM portfolio WHERE portfolio_id = @portfolio_id"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@portfolio_id", itemClicked)
            rs = pst.ExecuteReader
            If rs.Read = True Then
                Dim array = CType(rs("picture"), Byte())
                Dim msLoadImage As New MemoryStream(array)
                entryImageUpdate.Image = Image.FromStream(msLoadImage)
                titleTxt.Text = rs.GetString("title")
                descriptionTxt.Text = rs.GetString("description")
                categoryCombo.Text = rs.GetString("category")
                publishedbyLbl.Text = rs.GetString("publishedby")
                publisheddateLbl.Text = rs.GetString("published")
            End If
            ' Closed on both the success and catch paths because conn is shared, and opening an
            ' already open connection throws.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the student's id and names into student_logs_update, with details set to the first
    ''' name followed by " updated an entry..". Nothing is logged when studentIdIn matches no
    ''' student.
    ''' </summary>
    Sub updateLogsForStudentEntry()
        Try
            Dim studentId As String
            Dim studentFname As String
            Dim studentLname As String
            Dim description As String
            Dim query As String
            Dim insertQuery As String
            conn.Open()
            query = "SELECT id , firstname , lastname FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            If rs.Read Then
                studentId = rs.GetString("id")
                studentFname = rs.GetString("firstname")
                studentLname = rs.GetString("lastname")
                description = rs.GetString("firstname") & " updated an entry.."
                ' Closing here also closes the reader still bound to conn, so the insert can
                ' reopen the connection.
                conn.Close()
                Try
                    conn.Open()
                    insertQuery = "INSERT INTO student_logs_update (id,firstname,lastname,details,date_updated) VALUES (@id , @firstname , @lastname , @details , @date_updated)"
                    pst = New MySqlCommand(insertQuery, conn)
                    pst.Parameters.AddWithValue("@id", studentId)
                    pst.Parameters.AddWithValue("@firstname", studentFname)
                    pst.Parameters.AddWithValue("@lastname", studentLname)
                    pst.Parameters.AddWithValue("@details", description)
                    ' The timestamp is stored as text in the current culture's date format,
                    ' because CStr formats it.
                    pst.Parameters.AddWithValue("@date_updated", CStr(Date.Now))
                    pst.ExecuteReader()
                    conn.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub updateEntryFx()
        Dim stream As New MemoryStream
        ' Saved as JPEG whatever the source file's format, so the stored bytes are always JPEG.
        entryImageUpdate.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
        Dim pic As Byte() = stream.ToArray

        Try
            'updating portfolio items
            conn.Open()
            Dim sql = "UPDATE portfolio SET picture=@photo , title = @title , description = @description , category = @category WHERE portfolio_id = @portfolio_id"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@Photo", pic)
            pst.Parameters.AddWithValue("@title", titleTxt.Text)
            pst.Parameters.AddWithValue("@description", descriptionTxt.Text)
            pst.Parameters.AddWithValue("@category", categoryCombo.Text)
            pst.Parameters.AddWithValue("@portfolio_id", itemClicked)
            pst.ExecuteReader()
            conn.Close()

            'update student logs
            updateLogsForStudentEntry()

            MessageBox.Show("Entry has been updated successfully", "Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Dim frmMyWork As New myWork
            ' This form is only hidden, not closed, and a fresh myWork instance is shown each
            ' time.
            Me.Hide()
            frmMyWork.Show()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    'buttons
    Private Sub browseBtn_Click(sender As System.Object, e As System.EventArgs) Handles browseBtn.Click
        ' Cleared first so that cancelling the dialog leaves FileName empty and the check below
        ' skips the assignment.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> Nothing Then
            ' Loads the file into the picture box, whose Image updateEntryFx later re-encodes.
            entryImageUpdate.ImageLocation = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub updateEntryBtn_Click(sender As System.Object, e As System.EventArgs) Handles updateEntryBtn.Click
        updateEntryFx()
    End Sub
    Private Sub updateEntry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Must run before loadUpdateEntry, which opens conn.
        establishedConnection()
        loadUpdateEntry()
    End Sub
    Private Sub cancelBtn_Click(sender As System.Object, e As System.EventArgs) Handles cancelBtn.Click
        Dim frmMyWork As New myWork
        Me.Hide()
        frmMyWork.Show()
    End Sub
    Public titleTemp As String
    Public descTemp As String
    ''' <summary>
    ''' The portfolio_id that keys both the load and the update. It must be set before the form is
    ''' shown, because Load reads it.
    ''' </summary>
    Public itemClicked As String
    Private Sub startCameraBtn_Click(sender As System.Object, e As System.EventArgs) Handles startCameraBtn.Click
        Dim frmCam As New entryCamera
        ' Passes the entry id and the current, unsaved field values, in both plain and Temp
        ' copies, to the camera form.
        frmCam.entryCameraOrUpdateProfilePicture = "UpdateEntry"
        frmCam.itemClicked = itemClicked
        frmCam.title = titleTxt.Text
        frmCam.description = descriptionTxt.Text
        frmCam.category = categoryCombo.Text
        frmCam.titleTemp = titleTxt.Text
        frmCam.descTemp = descriptionTxt.Text
        frmCam.categoryTemp = categoryCombo.Text
        Me.Hide()
        frmCam.Show()
    End Sub
    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click

    End Sub
    Private Sub descriptionTxt_TextChanged(sender As System.Object, e As System.EventArgs) Handles descriptionTxt.TextChanged

    End Sub
    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click

    End Sub
    Private Sub categoryCombo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles categoryCombo.SelectedIndexChanged

    End Sub
End Class
