''' <summary>
''' A form that shows, adds and deletes one student's skills and languages, each kept in a database
''' table and shown in its own grid, with every query filtered by studentIdIn. On load it fills both
''' grids. An add button first looks for a row with the same id and name; only when none is found
''' does it insert, reload that grid and clear the inputs. Clicking a grid row copies its values
''' into the inputs and stores the name that the matching delete button uses as its key. Each group
''' of five check boxes stands for one rating from 1 to 5, or 0 when none is ticked. Every database
''' method opens the shared conn, reuses the shared pst and rs, and closes conn before another
''' method opens it again.
''' </summary>
Public Class mySkills
#Region "Variables"
    ''' <summary>
    ''' Hold the name from the last clicked row of the languages grid and of the skills grid. Each
    ''' delete button uses its own as the key, not the text boxes.
    ''' </summary>
    Private itemClicked As String = ""
    Private skillClicked As String
    ''' <summary>
    ''' Rating from 1 to 5 worked out from the skill boxes, or 0 when none is ticked. insertSkill
    ''' resets it at the start of each insert, so no value carries over from an earlier add.
    ''' </summary>
    Dim prof As Integer = 0
    ''' <summary>
    ''' Written and spoken ratings for a language, worked out the same way as prof. insertLanguage
    ''' resets both before each insert.
    ''' </summary>
    Dim writtenProf As Integer = 0
    Dim spokenProf As Integer = 0

#End Region

#Region "General function"
    ''' <summary>
    ''' Resets the skill inputs after an add or delete. A box that was checked raises its
    ''' CheckedChanged, which clears nothing for an unchecked box.
    ''' </summary>
    Private Sub clearFields()
        ' Unticking all five boxes means the next insert stores a rating of 0 unless the user
        ' ticks one again.
        skillTxt.Text = ""
        yearOfExperienceSkillTxt.Text = ""
        skillPro1.Checked = False
        skillPro2.Checked = False
        skillPro3.Checked = False
        skillPro4.Checked = False
        skillPro5.Checked = False
    End Sub
    Private Sub clearFieldsForLanguage()
        ' Clears both rating groups, so a language added next without ticks is stored with written
        ' 0 and spoken 0.
        languageTxt.Text = ""
        writPro1.Checked = False
        writPro2.Checked = False
        writPro3.Checked = False
        writPro4.Checked = False
        writPro5.Checked = False
        spoPro1.Checked = False
        spoPro2.Checked = False
        spoPro3.Checked = False
        spoPro4.Checked = False
        spoPro5.Checked = False
    End Sub
    ''' <summary>
    ''' Rebuilds the skills grid from every skills_list row for the current student. The columns are
    ''' added in the order skill, years, proficiency, which are the Cells(0), Cells(1) and Cells(2)
    ''' that skillsTable_CellClick reads back.
    ''' </summary>
    Private Sub loadSkills()
        Try
            conn.Open()
            Dim qstat = "SELECT skill,years_of_experience,proficiency FROM skills_list WHERE id=@id"
            pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader()
            ' The selection is cleared before the rows are removed, and the grid is then refilled
            ' from scratch, so a reload never keeps stale rows.
            skillsTable.ClearSelection()
            skillsTable.Rows.Clear()
            Do While rs.Read = True
                With skillsTable.Rows
                    .Add(rs.Item(0), rs.Item(1), rs.Item(2))
                End With
            Loop
            ' The connection stays open until the loop has read the last row, because the reader
            ' pulls rows over that open connection.
            conn.Close()

        Catch ex As Exception
            ' Closing here as well means the next method's conn.Open does not find the connection
            ' still open after a failed query.
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Load the form"
    Private Sub mySkills_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs before both loads, since each of them opens conn.
        establishedConnection()
        ' The skills grid is filled first and the languages grid second, and each load reports its
        ' own error without stopping the other.
        loadSkills()
        loadLanguages()
    End Sub
#End Region

#Region "Insert function"
    ''' <summary>
    ''' Called only from checkIfSkillsExist, after the duplicate check. Both text boxes must be
    ''' non-empty; the rating may be 0.
    ''' </summary>
    Private Sub insertSkill()
        If skillTxt.Text = "" Or yearOfExperienceSkillTxt.Text = "" Then
            MessageBox.Show("Please fill up all the required fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The first ticked box in the order 1 to 5 sets the rating. For example, with only
            ' skillPro3 ticked, prof becomes 3 and is sent as the string "3"; with no box ticked
            ' it stays 0.
            prof = 0
            If skillPro1.Checked = True Then
                prof = 1
            ElseIf skillPro2.Checked = True Then
                prof = 2
            ElseIf skillPro3.Checked = True Then
                prof = 3
            ElseIf skillPro4.Checked = True Then
                prof = 4
            ElseIf skillPro5.Checked = True Then
                prof = 5
            End If
            Try
                conn.Open()
                Dim qstat = "INSERT INTO skills_list (id,skill,years_of_experience,proficiency) VALUES (@id,@skill,@years,@prof)"
                pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@skill", skillTxt.Text)
                pst.Parameters.AddWithValue("@years", yearOfExperienceSkillTxt.Text)
                pst.Parameters.AddWithValue("@prof", CStr(prof))
                pst.ExecuteReader()
                ' Closed before loadSkills, because loadSkills opens the same connection itself.
                conn.Close()
                loadSkills()
                MessageBox.Show("Skill has been added successfully", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The inputs are cleared only after the success message is dismissed, and only
                ' when the insert did not throw. A failed insert leaves them as typed so the user
                ' can retry.
                clearFields()
            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
#End Region

#Region "Checker function"
    ''' <summary>
    ''' Looks for a row with this student's id and the typed skill text. Any match stops the add
    ''' with a duplicate message; no match hands over to insertSkill.
    ''' </summary>
    Private Sub checkIfSkillsExist()
        Try
            conn.Open()
            Dim qstat As String = "SELECT skill FROM skills_list WHERE id = @id AND skill = @skill"
            pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.Parameters.AddWithValue("@skill", skillTxt.Text)
            rs = pst.ExecuteReader
            If rs.Read Then
                ' Each branch closes conn before going on, since insertSkill opens the same
                ' connection again.
                conn.Close()
                MessageBox.Show("Skill already exist in the list", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conn.Close()
                insertSkill()
            End If
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Add Skills"
    Private Sub addBtn_Click(sender As System.Object, e As System.EventArgs) Handles addSkillBtn.Click
        ' Entry point for adding a skill. The duplicate check runs first and calls the insert
        ' itself.
        checkIfSkillsExist()
    End Sub
#End Region

#Region "Cancel Skills"
    Private Sub cancelBtn_Click(sender As System.Object, e As System.EventArgs) Handles cancelBtn.Click
        ' The form is hidden rather than closed, so it remains in memory while student_panel is
        ' shown.
        Me.Hide()
        student_panel.Show()
    End Sub
#End Region

#Region "Checkbox event"
    ''' <summary>
    ''' Ticking a box clears the other four boxes so the group acts as a single choice. Unchecking
    ''' a box, by hand or from another handler, clears nothing and leaves no box checked.
    ''' </summary>
    Private Sub skillPro1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles skillPro1.CheckedChanged
        ' Setting the other boxes to False raises their handlers too. Each one exits here at once
        ' because its box is now unchecked, so the chain stops after one level.
        If skillPro1.Checked = False Then Exit Sub
        skillPro2.Checked = False
        skillPro3.Checked = False
        skillPro4.Checked = False
        skillPro5.Checked = False
    End Sub

    ''' <summary>
    ''' Same one-of-five rule for box 2. The handlers for boxes 3, 4 and 5 follow the same pattern.
    ''' </summary>
    Private Sub skillPro2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles skillPro2.CheckedChanged
        If skillPro2.Checked = False Then Exit Sub
        skillPro1.Checked = False
        skillPro3.Checked = False
        skillPro4.Checked = False
        skillPro5.Checked = False
    End Sub

    Private Sub skillPro3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles skillPro3.CheckedChanged
        If skillPro3.Checked = False Then Exit Sub
        skillPro2.Checked = False
        skillPro1.Checked = False
        skillPro4.Checked = False
        skillPro5.Checked = False
    End Sub

    Private Sub skillPro4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles skillPro4.CheckedChanged
        If skillPro4.Checked = False Then Exit Sub
        skillPro2.Checked = False
        skillPro3.Checked = False
        skillPro1.Checked = False
        skillPro5.Checked = False
    End Sub

    Private Sub skillPro5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles skillPro5.CheckedChanged
        If skillPro5.Checked = False Then Exit Sub
        skillPro2.Checked = False
        skillPro3.Checked = False
        skillPro4.Checked = False
        skillPro1.Checked = False
    End Sub
#End Region

#Region "Add Languages"
    Private Sub addLanguageBtn_Click(sender As System.Object, e As System.EventArgs) Handles addLanguageBtn.Click
        ' Entry point for adding a language. The duplicate check runs first and calls
        ' insertLanguage itself.
        checkIfLanguageAlreadyExist()
    End Sub
    ''' <summary>
    ''' Called only from checkIfLanguageAlreadyExist. Only the language name is required; either
    ''' rating may be left at 0.
    ''' </summary>
    Private Sub insertLanguage()
        If languageTxt.Text = "" Then
            MessageBox.Show("Please fill up all the required fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try
                ' The written and spoken ratings are worked out separately. For example, with
                ' writPro2 and spoPro5 ticked, the row is stored with written "2" and spoken "5".
                writtenProf = 0
                If writPro1.Checked = True Then
                    writtenProf = 1
                ElseIf writPro2.Checked = True Then
                    writtenProf = 2
                ElseIf writPro3.Checked = True Then
                    writtenProf = 3
                ElseIf writPro4.Checked = True Then
                    writtenProf = 4
                ElseIf writPro5.Checked = True Then
                    writtenProf = 5
                End If

                spokenProf = 0
                If spoPro1.Checked = True Then
                    spokenProf = 1
                ElseIf spoPro2.Checked = True Then
                    spokenProf = 2
                ElseIf spoPro3.Checked = True Then
                    spokenProf = 3
                ElseIf spoPro4.Checked = True Then
                    spokenProf = 4
                ElseIf spoPro5.Checked = True Then
                    spokenProf = 5
                End If

                conn.Open()
                Dim qstat = "INSERT INTO languages (id,language,written_proficiency,spoken_proficiency) VALUES (@id,@language,@written,@spoken)"
                pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@language", languageTxt.Text)
                pst.Parameters.AddWithValue("@written", CStr(writtenProf))
                pst.Parameters.AddWithValue("@spoken", CStr(spokenProf))
                pst.ExecuteReader()
                ' Closed before loadLanguages, which opens the connection itself.
                conn.Close()
                loadLanguages()
                MessageBox.Show("Language has been added successfully", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The language inputs are cleared only after a successful insert and after the
                ' message is dismissed.
                clearFieldsForLanguage()
            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same check as checkIfSkillsExist, against the languages table: a match on both id and name
    ''' blocks the insert.
    ''' </summary>
    Private Sub checkIfLanguageAlreadyExist()
        Try
            conn.Open()
            Dim qstat As String = "SELECT language FROM languages WHERE id = @id AND language = @language"
            pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.Parameters.AddWithValue("@language", languageTxt.Text)
            rs = pst.ExecuteReader
            ' conn is closed on both branches before going on, so insertLanguage can open it
            ' again.
            If rs.Read Then
                conn.Close()
                MessageBox.Show("Language already exist in the list", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conn.Close()
                insertLanguage()
            End If
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the languages grid in the order language, written, spoken, which matches Cells(0),
    ''' Cells(1) and Cells(2) in languagesTable_CellClick.
    ''' </summary>
    Private Sub loadLanguages()
        Try
            conn.Open()
            Dim qstat = "SELECT language , written_proficiency,spoken_proficiency FROM languages WHERE id = @id"
            pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader()
            languagesTable.ClearSelection()
            languagesTable.Rows.Clear()
            Do While rs.Read = True
                With languagesTable.Rows
                    .Add(rs.Item(0), rs.Item(1), rs.Item(2))
                End With
            Loop
            conn.Close()

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Language Checkboxes"
    ''' <summary>
    ''' The written group keeps the same one-of-five rule, separately from the spoken group. Ticking
    ''' a written box never changes a spoken box.
    ''' </summary>
    Private Sub writPro1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles writPro1.CheckedChanged
        If writPro1.Checked = False Then Exit Sub
        writPro2.Checked = False
        writPro3.Checked = False
        writPro4.Checked = False
        writPro5.Checked = False
    End Sub

    Private Sub writPro2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles writPro2.CheckedChanged
        If writPro2.Checked = False Then Exit Sub
        writPro1.Checked = False
        writPro3.Checked = False
        writPro4.Checked = False
        writPro5.Checked = False
    End Sub

    Private Sub writPro3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles writPro3.CheckedChanged
        If writPro3.Checked = False Then Exit Sub
        writPro2.Checked = False
        writPro1.Checked = False
        writPro4.Checked = False
        writPro5.Checked = False
    End Sub

    Private Sub writPro4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles writPro4.CheckedChanged
        If writPro4.Checked = False Then Exit Sub
        writPro2.Checked = False
        writPro3.Checked = False
        writPro1.Checked = False
        writPro5.Checked = False
    End Sub

    Private Sub writPro5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles writPro5.CheckedChanged
        If writPro5.Checked = False Then Exit Sub
        writPro2.Checked = False
        writPro3.Checked = False
        writPro4.Checked = False
        writPro1.Checked = False
    End Sub

    ''' <summary>
    ''' The spoken group works the same way, with its own five boxes.
    ''' </summary>
    Private Sub spoPro1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles spoPro1.CheckedChanged
        If spoPro1.Checked = False Then Exit Sub
        spoPro2.Checked = False
        spoPro3.Checked = False
        spoPro4.Checked = False
        spoPro5.Checked = False
    End Sub

    Private Sub spoPro2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles spoPro2.CheckedChanged
        If spoPro2.Checked = False Then Exit Sub
        spoPro1.Checked = False
        spoPro3.Checked = False
        spoPro4.Checked = False
        spoPro5.Checked = False
    End Sub

    Private Sub spoPro3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles spoPro3.CheckedChanged
        If spoPro3.Checked = False Then Exit Sub
        spoPro2.Checked = False
        spoPro1.Checked = False
        spoPro4.Checked = False
        spoPro5.Checked = False
    End Sub

    Private Sub spoPro4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles spoPro4.CheckedChanged
        If spoPro4.Checked = False Then Exit Sub
        spoPro2.Checked = False
        spoPro3.Checked = False
        spoPro1.Checked = False
        spoPro5.Checked = False
    End Sub

    Private Sub spoPro5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles spoPro5.CheckedChanged
        If spoPro5.Checked = False Then Exit Sub
        spoPro2.Checked = False
        spoPro3.Checked = False
        spoPro4.Checked = False
        spoPro1.Checked = False
    End Sub
#End Region

#Region "Select a row event"
    ''' <summary>
    ''' Copies the clicked row into the inputs. The loop scans for the row that e names, which may
    ''' not be selected yet when CellClick is raised.
    ''' </summary>
    Private Sub skillsTable_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles skillsTable.CellClick
        ' Parsed from the grid's third column with CInt. A stored 0, from an insert with no box
        ' ticked, matches no branch below, so the skill boxes keep whatever ticks they had before.
        Dim proficiency As Integer
        ' Only the row whose index equals e.RowIndex is copied. A click on the column header gives
        ' a RowIndex of -1, which matches no row, so nothing changes.
        For i = 0 To skillsTable.Rows.Count - 1
            If i = e.RowIndex Then
                ' The delete key is taken from the grid cell, not from skillTxt, so editing the
                ' text box afterwards does not change which row is deleted.
                skillClicked = skillsTable.Rows(i).Cells(0).Value.ToString
                skillTxt.Text = skillsTable.Rows(i).Cells(0).Value.ToString
                yearOfExperienceSkillTxt.Text = skillsTable.Rows(i).Cells(1).Value.ToString
                proficiency = CInt(skillsTable.Rows(i).Cells(2).Value.ToString)
                If proficiency = 1 Then
                    skillPro1.Checked = True
                    skillPro2.Checked = False
                    skillPro3.Checked = False
                    skillPro4.Checked = False
                    skillPro5.Checked = False
                ElseIf proficiency = 2 Then
                    skillPro1.Checked = False
                    skillPro2.Checked = True
                    skillPro3.Checked = False
                    skillPro4.Checked = False
                    skillPro5.Checked = False
                ElseIf proficiency = 3 Then
                    skillPro1.Checked = False
                    skillPro2.Checked = False
                    skillPro3.Checked = True
                    skillPro4.Checked = False
                    skillPro5.Checked = False
                ElseIf proficiency = 4 Then
                    skillPro1.Checked = False
                    skillPro2.Checked = False
                    skillPro3.Checked = False
                    skillPro4.Checked = True
                    skillPro5.Checked = False
                ElseIf proficiency = 5 Then
                    skillPro1.Checked = False
                    skillPro2.Checked = False
                    skillPro3.Checked = False
                    skillPro4.Checked = False
                    skillPro5.Checked = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The guard and the delete both use skillClicked, the skill row clicked last.
    ''' </summary>
    Private Sub deleteSkillBtn_Click(sender As System.Object, e As System.EventArgs) Handles deleteSkillBtn.Click
        ' skillClicked starts as Nothing, and VB's = treats Nothing as equal to "", so this guard
        ' also holds before any row has been clicked.
        If skillClicked = "" Then
            MessageBox.Show("Please select an item to delete", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim ans As Integer
            ' The dialog result is stored as an Integer and compared with DialogResult values.
            ' Answering No leaves everything unchanged.
            ans = MessageBox.Show("Are you sure you want to delete this item?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = DialogResult.Yes Then
                Try
                    conn.Open()
                    ' The delete matches on both skill name and student id, so it removes this
                    ' student's rows with that name and leaves other students' rows in place.
                    Dim qstat As String = "DELETE FROM skills_list WHERE skill=@skill AND id=@id"
                    pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
                    pst.Parameters.AddWithValue("@skill", skillClicked)
                    pst.Parameters.AddWithValue("@id", studentIdIn)
                    pst.ExecuteReader()
                    conn.Close()
                    loadSkills()
                    MessageBox.Show("Item has been deleted successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    clearFields()
                    ' Reset after a successful delete, so pressing delete again asks for a new
                    ' selection instead of reusing the removed name.
                    skillClicked = ""
                Catch ex As Exception
                    conn.Close()
                    MessageBox.Show(ex.Message)
                End Try
            ElseIf ans = DialogResult.No Then
            End If
        End If
    End Sub
#End Region

#Region "Select a row event"
    ''' <summary>
    ''' Works like skillsTable_CellClick, keeping the language in itemClicked.
    ''' </summary>
    Private Sub languagesTable_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles languagesTable.CellClick
        ' Both ratings are read from the row before any box is set. A value of 0 in either column
        ' matches no branch, so that group keeps its earlier ticks.
        Dim writprof, sproficiency As Integer
        For i = 0 To languagesTable.Rows.Count - 1
            If i = e.RowIndex Then
                ' Stored for deleteLanguageBtn_Click, which deletes by this name rather than by
                ' languageTxt.
                itemClicked = languagesTable.Rows(i).Cells(0).Value.ToString
                languageTxt.Text = languagesTable.Rows(i).Cells(0).Value.ToString
                writprof = CInt(languagesTable.Rows(i).Cells(1).Value.ToString)
                sproficiency = CInt(languagesTable.Rows(i).Cells(2).Value.ToString)
                If writprof = 1 Then
                    writPro1.Checked = True
                    writPro2.Checked = False
                    writPro3.Checked = False
                    writPro4.Checked = False
                    writPro5.Checked = False
                ElseIf writprof = 2 Then
                    writPro1.Checked = False
                    writPro2.Checked = True
                    writPro3.Checked = False
                    writPro4.Checked = False
                    writPro5.Checked = False
                ElseIf writprof = 3 Then
                    writPro1.Checked = False
                    writPro2.Checked = False
                    writPro3.Checked = True
                    writPro4.Checked = False
                    writPro5.Checked = False
                ElseIf writprof = 4 Then
                    writPro1.Checked = False
                    writPro2.Checked = False
                    writPro3.Checked = False
                    writPro4.Checked = True
                    writPro5.Checked = False
                ElseIf writprof = 5 Then
                    writPro1.Checked = False
                    writPro2.Checked = False
                    writPro3.Checked = False
                    writPro4.Checked = False
                    writPro5.Checked = True
                End If
                ' The spoken group is set independently of the written group from the third
                ' column.
                If sproficiency = 1 Then
                    spoPro1.Checked = True
                    spoPro2.Checked = False
                    spoPro3.Checked = False
                    spoPro4.Checked = False
                    spoPro5.Checked = False
                ElseIf sproficiency = 2 Then
                    spoPro1.Checked = False
                    spoPro2.Checked = True
                    spoPro3.Checked = False
                    spoPro4.Checked = False
                    spoPro5.Checked = False
                ElseIf sproficiency = 3 Then
                    spoPro1.Checked = False
                    spoPro2.Checked = False
                    spoPro3.Checked = True
                    spoPro4.Checked = False
                    spoPro5.Checked = False
                ElseIf sproficiency = 4 Then
                    spoPro1.Checked = False
                    spoPro2.Checked = False
                    spoPro3.Checked = False
                    spoPro4.Checked = True
                    spoPro5.Checked = False
                ElseIf sproficiency = 5 Then
                    spoPro1.Checked = False
                    spoPro2.Checked = False
                    spoPro3.Checked = False
                    spoPro4.Checked = False
                    spoPro5.Checked = True
                End If
            End If
        Next
    End Sub

    Private Sub deleteLanguageBtn_Click(sender As System.Object, e As System.EventArgs) Handles deleteLanguageBtn.Click
        ' itemClicked starts as "", so this guard stops a delete before any language row has been
        ' clicked.
        If itemClicked = "" Then
            MessageBox.Show("Please select an item to delete", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim ans As Integer
            ans = MessageBox.Show("Are you sure you want to delete this item?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = DialogResult.Yes Then
                Try
                    conn.Open()
                    ' Removes this student's rows for that language only; other students' rows
                    ' with the same language stay.
                    Dim qstat As String = "DELETE FROM languages WHERE language=@language AND id=@id"
                    pst = New MySql.Data.MySqlClient.MySqlCommand(qstat, conn)
                    pst.Parameters.AddWithValue("@language", itemClicked)
                    pst.Parameters.AddWithValue("@id", studentIdIn)
                    pst.ExecuteReader()
                    conn.Close()
                    loadLanguages()
                    MessageBox.Show("Item has been deleted successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    clearFieldsForLanguage()
                    ' Cleared after a successful delete, so the next delete needs a fresh row
                    ' click.
                    itemClicked = ""
                Catch ex As Exception
                    conn.Close()
                    MessageBox.Show(ex.Message)
                End Try
            ElseIf ans = DialogResult.No Then
            End If
        End If
    End Sub
#End Region

End Class
