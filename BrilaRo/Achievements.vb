''' <summary>
''' Lets the user view, add and delete achievements (a description and a year) for the student whose
''' id is held in studentIdIn, listed in achievementsTable. Every database step reuses the shared
''' conn, pst and rs objects, and closes the connection before calling another method that opens it
''' again. Adding goes through a duplicate check for that student before the insert. Each successful
''' write reloads the grid and clears the inputs. A grid click copies the row into the inputs and
''' into the shared itemClicked, which delete uses as its key and then resets.
''' </summary>
Public Class Achievements

#Region "Load Achievements"

    Private Sub Achievements_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs before loadAchievements, which opens conn.
        establishedConnection()
        ' The selection is shared with the other forms, so a new form starts with none.
        itemClicked = ""
        loadAchievements()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch by clearing its rows and selection, then adding one row per
    ''' record with the description in column 0 and the year in column 1, which CellClick relies on.
    ''' </summary>
    Private Sub loadAchievements()

        Try

            conn.Open()

            Dim sql As String
            sql = "SELECT descriptions , year_taken FROM achievements WHERE id = @id"

            pst = New MySql.Data.MySqlClient.MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader()

            achievementsTable.Rows.Clear()
            achievementsTable.ClearSelection()

            While rs.Read = True
                achievementsTable.Rows.Add(rs.Item(0), rs.Item(1))
            End While

            ' The Catch closes the connection too, so a failed read does not leave conn open for
            ' the next Open call.
            conn.Close()

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub
#End Region

#Region "Insert Achievements"

    Private Sub clearFields()

        achievementsTxt.Text = ""
        yearTakenCombo.Text = ""

    End Sub

    Private Sub insertAchievements()

        ' Both inputs must be non-empty; a year typed into the combo counts as well as one picked
        ' from it.
        If achievementsTxt.Text = "" Or yearTakenCombo.Text = "" Then

            'Cannot insert to database

            MessageBox.Show("Please fill up all the required fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            'Save Changes
            Try

                conn.Open()
                Dim sql As String
                sql = "INSERT INTO achievements (id,descriptions,year_taken) VALUES (@id,@descriptions,@year_taken)"
                pst = New MySql.Data.MySqlClient.MySqlCommand(sql, conn)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@descriptions", achievementsTxt.Text)
                pst.Parameters.AddWithValue("@year_taken", yearTakenCombo.Text)
                pst.ExecuteReader()
                conn.Close()

                ' The connection is already closed here because loadAchievements opens it itself.
                loadAchievements()
                MessageBox.Show("Achievements has been added successfully", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)

                clearFields()

            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' A duplicate is the same description for the same student id; the year is not compared, so
    ''' "Math award" for 2019 blocks "Math award" for 2020.
    ''' </summary>
    Private Sub checkIfAchievementsExist()

        Try

            conn.Open()
            Dim sql As String
            sql = "SELECT descriptions FROM achievements WHERE id= @id AND descriptions = @descriptions"
            pst = New MySql.Data.MySqlClient.MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.Parameters.AddWithValue("@descriptions", achievementsTxt.Text)
            rs = pst.ExecuteReader()


            If rs.Read() = True Then

                ' Closed in both branches before anything else runs, since insertAchievements
                ' opens conn again.
                conn.Close()
                MessageBox.Show("Achievement already exist in the list", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Else

                conn.Close()
                insertAchievements()

            End If

        Catch ex As Exception
            conn.Close()

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub addBtn_Click(sender As System.Object, e As System.EventArgs) Handles addBtn.Click

        checkIfAchievementsExist()

    End Sub
#End Region

    
#Region "Cancel Achievements"
    ''' <summary>
    ''' Hides the form instead of closing it, so its instance and field values remain.
    ''' </summary>
    Private Sub cancelBtn_Click(sender As System.Object, e As System.EventArgs) Handles cancelBtn.Click

        Me.Hide()
        student_panel.Show()

    End Sub

#End Region

#Region "Achievements table"

    Private Sub achievementsTable_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles achievementsTable.CellClick

        Dim i As Integer
        i = 0

        ' Every row is visited but only the one at e.RowIndex is copied; a header click gives
        ' RowIndex -1, matching no row, so the inputs stay unchanged.
        While i <= achievementsTable.Rows.Count - 1
            ' The clicked row, which may not be selected yet when CellClick is raised.
            If i = e.RowIndex Then
                itemClicked = achievementsTable.Rows(i).Cells(0).Value.ToString
                achievementsTxt.Text = achievementsTable.Rows(i).Cells(0).Value.ToString
                yearTakenCombo.Text = achievementsTable.Rows(i).Cells(1).Value.ToString
            End If

            i = i + 1

        End While

    End Sub

#End Region


#Region "Delete Achievements"
    Private Sub deleteBtn_Click(sender As System.Object, e As System.EventArgs) Handles deleteBtn.Click
        Dim msgAns As Integer

        ' An empty itemClicked means no row was clicked since the form loaded or since the last
        ' delete.
        If itemClicked = "" Then

            MessageBox.Show("Please select an item to delete", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else


            msgAns = MessageBox.Show("Are you sure you want to delete this item?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If msgAns = DialogResult.Yes Then
                Try
                    conn.Open()
                    Dim sql As String
                    ' Removes every row with this description for the student; the duplicate check
                    ' on insert normally keeps that to one.
                    sql = "DELETE FROM achievements WHERE descriptions=@descriptions AND id=@id"

                    pst = New MySql.Data.MySqlClient.MySqlCommand(sql, conn)
                    pst.Parameters.AddWithValue("@descriptions", itemClicked)
                    pst.Parameters.AddWithValue("@id", studentIdIn)
                    pst.ExecuteReader()

                    conn.Close()

                    loadAchievements()
                    MessageBox.Show("Item has been deleted successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    clearFields()
                    ' Reset so that a second delete needs a fresh row click.
                    itemClicked = ""

                Catch ex As Exception
                    conn.Close()
                    MessageBox.Show(ex.Message)
                End Try
            ElseIf msgAns = DialogResult.No Then

            End If


        End If

    End Sub
#End Region


End Class
