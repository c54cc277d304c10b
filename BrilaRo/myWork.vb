' Lists the signed-in student's portfolio entries as tiles built at run time, and lets the user
' preview, update or delete one. loadMyEntries reads the student's portfolio rows through the
' shared conn, pst and rs, and adds a panel with a picture and a button for each row. A picture
' click stores that entry's portfolio_id in itemClicked, which the delete and update buttons need
' first. Each database routine opens and closes the shared connection itself, so one must finish
' before the next starts.
Imports MySql.Data.MySqlClient
Public Class myWork
    Dim title As String
    Dim desc As String
    Dim category As String
    ''' <summary>
    ''' Made once with this form. showDateAndPublisher fills the date and publisher labels on both
    ''' of these instances.
    ''' </summary>
    Dim showEntryPreview As New entryPreview
    Dim showUpdateEntry As New updateEntry
    Dim sda As New MySqlDataAdapter
    Dim dt As New DataTable
    Dim bsource As New BindingSource
    Dim updateOrPreview As String = ""
    Dim traceAction As String
    ''' <summary>
    ''' Holds the portfolio_id of the last clicked picture. In VB a Nothing string equals "", so the
    ''' empty checks also catch the state before any click. It is reset to "" after a delete.
    ''' </summary>
    Dim itemClicked As String

    Private Sub loadMyEntries()
        ' Clears the old tiles first, so a reload after a delete does not show entries twice.
        workFlowLayoutPanel.Controls.Clear()
        Try
            conn.Open()
            Dim searchEntry As String = "SELECT * FROM portfolio WHERE id = @id"
            pst = New MySqlCommand(searchEntry, conn)
            ' Filters on the portfolio's id column, which holds the student id, so only this
            ' student's entries load.
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            Dim images() As Byte
            Dim mstream As System.IO.MemoryStream

            While rs.Read
                ' The picture column is read as raw bytes. A NULL picture fails the cast, the
                ' catch shows the message, and any tiles already added stay on screen.
                images = rs("picture")
                ' The stream is left open because Image.FromStream needs its stream to stay alive
                ' for as long as the image is used.
                mstream = New System.IO.MemoryStream(images)

                Dim entryPanel As New Panel
                With entryPanel
                    .Location = New Point(3, 3)
                    ' The panel, picture and button all take portfolio_id as their Name. This lets
                    ' the click handlers recover the entry from sender alone.
                    .Name = rs.GetString("portfolio_id")
                    .Size = New Size(240, 288)
                    .TabIndex = 0
                    .BackColor = Color.WhiteSmoke
                End With

                Dim pictureadd As New PictureBox
                With pictureadd
                    .Image = Image.FromStream(mstream)
                    .Location = New Point(12, 13)
                    .Name = rs.GetString("portfolio_id")
                    .Size = New Size(215, 212)
                    .SizeMode = PictureBoxSizeMode.StretchImage
                    .TabIndex = 1
                    .TabStop = False
                End With
                AddHandler pictureadd.Click, AddressOf pic_Click

                Dim viewEntry As New Button()
                With viewEntry
                    .BackColor = Color.DarkOrange
                    .FlatAppearance.BorderColor = Color.Gray
                    .FlatStyle = FlatStyle.Flat
                    .Font = New Font("Segoe UI Light", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    .ForeColor = Color.White
                    .Location = New Point(35, 239)
                    .Name = rs.GetString("portfolio_id")
                    .Size = New Size(169, 37)
                    .TabIndex = 2
                    .Text = "View Entry"
                    .UseVisualStyleBackColor = False
                End With
                AddHandler viewEntry.Click, AddressOf viewEntryBtn_Click_1

                ' The FlowLayoutPanel places each tile in sequence, so the fixed Location of (3,3)
                ' does not stack the tiles on top of each other.
                workFlowLayoutPanel.Controls.Add(entryPanel)
                entryPanel.Controls.Add(pictureadd)
                entryPanel.Controls.Add(viewEntry)
            End While
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes an audit row after a delete. It first reads the student's id and names, then inserts
    ''' them with a short message.
    ''' </summary>
    Private Sub updateLogsForDeleteEntry()
        Try
            conn.Open()
            Dim getstudentDetails As String = "SELECT id , firstname , lastname FROM student_basic_info WHERE id = @studentId"
            pst = New MySqlCommand(getstudentDetails, conn)
            pst.Parameters.AddWithValue("@studentId", studentIdIn)
            rs = pst.ExecuteReader
            Dim studentID_logs As String
            Dim studentFirst As String
            Dim studentLast As String
            If rs.Read = True Then
                studentID_logs = rs.GetString("id")
                studentFirst = rs.GetString("firstname")
                studentLast = rs.GetString("lastname")
                Dim logs As String = rs.GetString("firstname") & " deleted an entry."
                ' The connection is closed before the INSERT to release the open reader. A
                ' MySqlConnection allows only one active reader, so reusing conn with it still
                ' open would fail.
                conn.Close()
                Try
                    conn.Open()
                    Dim updateLogs As String = "INSERT INTO student_logs_update (id,firstname,lastname,details,date_updated) VALUES (@id , @firstname , @lastname , @details , @dateUpdated)"
                    pst = New MySqlCommand(updateLogs, conn)
                    pst.Parameters.AddWithValue("@id", studentID_logs)
                    pst.Parameters.AddWithValue("@firstname", studentFirst)
                    pst.Parameters.AddWithValue("@lastname", studentLast)
                    pst.Parameters.AddWithValue("@details", logs)
                    ' The timestamp is stored as text from CStr, so its format follows the current
                    ' culture settings.
                    pst.Parameters.AddWithValue("@dateUpdated", CStr(Date.Now))
                    pst.ExecuteReader()
                    conn.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
            ' This is reached whether or not the student row was found. Closing an already closed
            ' connection does nothing.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub deleteEntry()
        ' Deleting needs a picture to have been clicked first.
        If itemClicked = "" Then
            MessageBox.Show(Me, "Please click a picture entry to delete", "No selected", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim answer As Integer = MessageBox.Show(Me, "Are you sure do you want to delete this entry?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If answer = DialogResult.Yes Then
                Try
                    conn.Open()
                    Dim deleteQuery As String = "DELETE FROM portfolio WHERE portfolio_id = @portfolioId"
                    pst = New MySqlCommand(deleteQuery, conn)
                    pst.Parameters.AddWithValue("@portfolioId", itemClicked)
                    pst.ExecuteReader()
                    traceAction = "DELETE"
                    MessageBox.Show("Entry has been successfully deleted", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The connection is closed before the next two calls because both open conn
                    ' themselves. Opening a connection that is already open throws.
                    conn.Close()
                    ' The tiles are reloaded before logging, so the deleted entry disappears even
                    ' if writing the log fails. Both routines catch their own errors.
                    loadMyEntries()
                    updateLogsForDeleteEntry()
                    ' Clears the selection so the next delete needs a fresh picture click.
                    itemClicked = ""
                Catch ex As Exception
                    conn.Close()
                    MessageBox.Show(ex.Message)
                End Try

            ElseIf answer = DialogResult.No Then

            End If
        End If
    End Sub

    Private Sub showDateAndPublisher()
        Try
            conn.Open()
            ' Finds the row by matching title and description rather than portfolio_id. If two
            ' entries share both values, the first row read is used.
            Dim sql As String = "SELECT published , publishedby FROM portfolio WHERE title = @title AND description = @description"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@title", title)
            pst.Parameters.AddWithValue("@description", desc)
            rs = pst.ExecuteReader
            If rs.Read Then
                Dim thedate As String = rs.GetString("published")
                Dim thePublisher As String = rs.GetString("publishedby")
                showEntryPreview.publisheddateLbl.Text = thedate
                showEntryPreview.publishedbyLbl.Text = thePublisher
                showUpdateEntry.publisheddateLbl.Text = thedate
                showUpdateEntry.publishedbyLbl.Text = thePublisher
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub addEntryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addEntryBtn.Click
        Dim showAddEntry As New addEntry
        ' This form is only hidden, not closed, when the add form opens. The same applies to the
        ' other navigation handlers.
        Me.Hide()
        showAddEntry.Show()
    End Sub

    Private Sub myWork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets up the connection before loadMyEntries, which depends on conn.
        establishedConnection()
        loadMyEntries()
    End Sub

    Private Sub backBtn_Click(sender As System.Object, e As System.EventArgs) Handles backBtn.Click
        Dim showStudentPanel As New student_panel
        Me.Hide()
        showStudentPanel.Show()
    End Sub

    Private Sub deleteEntryBtn_Click(sender As System.Object, e As System.EventArgs) Handles deleteEntryBtn.Click
        deleteEntry()
    End Sub

    Private Sub viewEntryBtn_Click(sender As Object, e As EventArgs)
        updateOrPreview = "Preview"
        showEntryPreview.descriptionTxt.Text = desc
        showEntryPreview.titleTxt.Text = title
        showEntryPreview.categoryCombo.Text = category
        showDateAndPublisher()
        Me.Hide()
        showEntryPreview.Show()
    End Sub

    Private Sub updateBtn_Click(sender As System.Object, e As System.EventArgs) Handles updateBtn.Click
        Try
            ' Updating needs a selected entry, the same as deleting.
            If itemClicked = "" Then
                MessageBox.Show("Please choose an entry")
            Else

                updateOrPreview = "Update"
                Dim showUpdateEntry As New updateEntry
                ' Passes the selected portfolio_id to the update form. The Temp fields hold the
                ' starting title and description alongside the editable text boxes.
                showUpdateEntry.itemClicked = itemClicked
                showUpdateEntry.titleTxt.Text = title
                showUpdateEntry.titleTemp = title
                showUpdateEntry.descriptionTxt.Text = desc
                showUpdateEntry.descTemp = desc
                showUpdateEntry.categoryCombo.Text = category
                showDateAndPublisher()
                Me.Hide()
                showUpdateEntry.Show()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub pic_Click(sender As System.Object, e As System.EventArgs)
        ' The picture's Name holds its portfolio_id, so this records which entry was chosen.
        itemClicked = CType(sender, PictureBox).Name
    End Sub

    Private Sub viewEntryBtn_Click_1(sender As System.Object, e As System.EventArgs)
        ' The button's Name holds the portfolio_id. Each click creates a new preview form and
        ' passes it that id through portfolioID.
        Dim entryID As String = CType(sender, Button).Name
        Dim previewEntry As New entryPreview
        previewEntry.portfolioID = entryID
        Me.Hide()
        previewEntry.Show()
    End Sub
End Class
