' Adds a portfolio entry with a picture for the student in studentIdIn and logs the addition. On
' load it reads the student's full name into publisher. Save checks the three text fields and
' rejects a row with the same id and description. It then inserts the text columns, writes the
' JPEG picture into that row with a separate UPDATE, and appends a log row. Every query uses the
' shared conn, pst and rs, and each step opens and closes conn itself, so conn must be closed
' before the next step runs.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.IO

Public Class addEntry
    ''' <summary>
    ''' Holds "firstname lastname", read on load and stored as publishedby.
    ''' </summary>
    Dim publisher As String
    ''' <summary>
    ''' Written to the skill column as is, so it stays empty unless set before Save.
    ''' </summary>
    Public skillProved As String = ""
    ''' <summary>
    ''' "mySkill" returns to mySkills after saving or cancelling; any other value, including the
    ''' default empty string, returns to myWork.
    ''' </summary>
    Public mySkillOrMyWork As String = ""

    ''' <summary>
    ''' Copies the student's id and names into a student_logs_update row with the details text
    ''' "&lt;firstname&gt; added an entry." and the current time as a string. If no student row
    ''' matches, no log row is written.
    ''' </summary>
    Private Sub updateLogsForAddEntry()
        Try
            conn.Open()
            Dim selectQuery As String = "SELECT id , firstname , lastname FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(selectQuery, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            If rs.Read Then
                Dim DBId As String = rs.GetString("id")
                Dim DBName As String = rs.GetString("firstname")
                Dim DBLName As String = rs.GetString("lastname")
                Dim details As String = rs.GetString("firstname") & " added an entry."
                ' Closed before the insert because opening a connection that is already open
                ' throws.
                conn.Close()

                Try
                    conn.Open()
                    Dim insertQuery As String = "INSERT INTO student_logs_update (id,firstname,lastname,details,date_updated) VALUES (@id , @firstname , @lastname , @details , @date_updated)"
                    pst = New MySqlCommand(insertQuery, conn)
                    pst.Parameters.AddWithValue("@id", DBId)
                    pst.Parameters.AddWithValue("@firstname", DBName)
                    pst.Parameters.AddWithValue("@lastname", DBLName)
                    pst.Parameters.AddWithValue("@details", details)
                    pst.Parameters.AddWithValue("@date_updated", CStr(Date.Now))
                    pst.ExecuteReader()
                    conn.Close()

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try


            End If
            ' Closes conn when no row was read, since the inner Close is then skipped.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the picture into the entry that was just inserted, logs the addition, and switches to
    ''' the list form chosen by mySkillOrMyWork.
    ''' </summary>
    Private Sub updatePictureBaseOnEntryInserted()
        Dim memStream As New IO.MemoryStream
        ' Whatever image entryPicture holds, from a file or the camera form, is stored as JPEG
        ' bytes.
        entryPicture.Image.Save(memStream, Imaging.ImageFormat.Jpeg)
        Dim imageData As Byte() = memStream.ToArray

        Try
            conn.Open()
            ' Matching on title, description and id finds the row insertEntry wrote, because that
            ' insert leaves picture unset.
            Dim sql As String = "UPDATE portfolio SET picture = @Photo where title  = @title and description = @description and id = @id"
            pst = New MySqlCommand(sql, conn)

            pst.Parameters.AddWithValue("@Photo", imageData)
            pst.Parameters.AddWithValue("@title", titleTxt.Text)
            pst.Parameters.AddWithValue("@description", descriptionTxt.Text)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.ExecuteReader()
            conn.Close()

            ' Called only after conn is closed, because it opens conn itself.
            updateLogsForAddEntry()

            MessageBox.Show(titleTxt.Text & " entry has been successfully added", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If mySkillOrMyWork = "mySkill" Then
                Dim mySkills1 As mySkills

                mySkills1 = New mySkills
                Me.Hide()
                mySkills1.Show()


            Else
                Dim myWork1 As myWork

                myWork1 = New myWork
                Me.Hide()
                myWork1.Show()

            End If


        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Stores the entry's text fields under the current student; the picture is added afterwards by
    ''' updatePictureBaseOnEntryInserted.
    ''' </summary>
    Private Sub insertEntry()
        Try
            conn.Open()

            Dim insertQuery As String = "INSERT INTO portfolio (id,title,description,category,published,publishedby,skill) VALUES (@id , @title,@description,@category , @published , @publishedby , @skill)"
            pst = New MySqlCommand(insertQuery, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.Parameters.AddWithValue("@title", titleTxt.Text)
            pst.Parameters.AddWithValue("@description", descriptionTxt.Text)
            pst.Parameters.AddWithValue("@category", categoryCombo.Text)
            ' Stored as text in the current culture's date format.
            pst.Parameters.AddWithValue("@published", DateTime.Now.ToString())
            pst.Parameters.AddWithValue("@publishedby", publisher)
            pst.Parameters.AddWithValue("@skill", skillProved)
            pst.ExecuteReader()

            conn.Close()


        Catch ex As Exception
            ' The caller shows the error and closes the connection, and saves no picture or log
            ' for an entry that was not stored.
            Throw
        End Try
    End Sub

    Private Sub checkIfEntryAlreadyExist()
        ' With Or, all three fields are tested, and a blank title, description or category stops
        ' the save before any query runs.
        If titleTxt.Text = "" Or descriptionTxt.Text = "" Or categoryCombo.Text = "" Then
            MessageBox.Show("Some required information is missing or incomplete. Please correct your entries and try again", "Incomplete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            Try
                conn.Open()
                ' A duplicate is the same student with the same description. Title and category
                ' are not compared, so an equal title with a new description is accepted.
                Dim str As String = "SELECT id, title , description FROM portfolio WHERE  id = @id AND description = @description"
                pst = New MySqlCommand(str, conn)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@description", descriptionTxt.Text)
                rs = pst.ExecuteReader


                If rs.Read Then

                    MessageBox.Show("This entry is already exist in your portfolio , please add different entry")
                    rs.Close()
                    conn.Close()

                Else
                    ' Closed here because insertEntry opens conn again. If insertEntry throws, the
                    ' Catch below handles it and the picture step is skipped.
                    conn.Close()
                    insertEntry()
                    updatePictureBaseOnEntryInserted()
                End If
            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Sets publisher from the student's name row; if no row matches, publisher keeps its earlier
    ''' value.
    ''' </summary>
    Private Sub getPublisherName()
        Try
            conn.Open()
            Dim str As String = "SELECT firstname,lastname FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(str, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            If rs.Read Then

                publisher = rs.GetString("firstname") & " " & rs.GetString("lastname")
            End If
            conn.Close()

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub startCameraBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startCameraBtn.Click
        Dim entryCamera1 As entryCamera
        entryCamera1 = New entryCamera
        ' Always tags the camera form with "myWork", even when this form was opened from mySkills.
        entryCamera1.entryCameraOrUpdateProfilePicture = "myWork"

        Me.Hide()
        entryCamera1.Show()
    End Sub

    Private Sub saveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.Click
        checkIfEntryAlreadyExist()
    End Sub

    Private Sub addEntry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs first, so conn is ready when getPublisherName opens it.
        establishedConnection()
        getPublisherName()
    End Sub

    Private Sub Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Cancel.Click
        If mySkillOrMyWork = "mySkill" Then
            Dim mySkills1 As mySkills

            mySkills1 = New mySkills
            Me.Hide()
            mySkills1.Show()


        Else
            Dim myWork1 As myWork

            myWork1 = New myWork
            Me.Hide()
            myWork1.Show()

        End If
    End Sub

    Private Sub browseBtn_Click(sender As System.Object, e As System.EventArgs) Handles browseBtn.Click
        ' Cleared first, so closing the dialog without choosing leaves FileName empty and the
        ' current picture unchanged.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> Nothing Then
            entryPicture.ImageLocation = OpenFileDialog1.FileName
        End If

    End Sub
End Class
