' Lets a student list, add and delete seminar records held in a MySQL seminars table, keyed by
' studentIdIn. Each action opens the shared conn, runs one parameterized command through pst
' (reading through rs where needed), and closes conn before any follow-up call, because
' loadSeminars and insertSeminar open it themselves. Adding runs addBtn → checkIfSeminarExist →
' insertSeminar → loadSeminars. Deleting uses the description stored in itemClicked, which a grid
' click sets. After each change the grid is rebuilt from the database rather than edited in place.
Imports MySql.Data.MySqlClient
Public Class Seminars
    ''' <summary>
    ''' Rebuilds the grid from scratch. Clearing the selection and rows first keeps repeated calls
    ''' from stacking duplicate rows. Cells are filled in query order: description, then year.
    ''' </summary>
    Private Sub loadSeminars()
        Try
            conn.Open()
            Dim sql As String
            sql = "SELECT descriptions , year_attended FROM seminars WHERE id=@id"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader

            seminarsTable.ClearSelection()
            seminarsTable.Rows.Clear()

            While rs.Read
                seminarsTable.Rows.Add(rs(0), rs(1))
            End While

            ' conn is closed on both the success and error paths, because the next action calls
            ' Open on it again.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub clearFields()
        seminarTxt.Text = ""
        yearTakenCombo.Text = ""
    End Sub
    Private Sub insertSeminar()
        ' Or evaluates both sides, so either empty field blocks the insert, and no database work
        ' is done.
        If seminarTxt.Text = "" Or yearTakenCombo.Text = "" Then
            MessageBox.Show("Please fill up all the required fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try
                conn.Open()
                Dim sql As String
                sql = "INSERT INTO seminars (id,descriptions,year_attended) VALUES (@id, @descriptions, @year_attended)"
                pst = New MySqlCommand(sql, conn)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@descriptions", seminarTxt.Text)
                pst.Parameters.AddWithValue("@year_attended", yearTakenCombo.Text)
                pst.ExecuteReader()
                ' The connection is closed before loadSeminars, which opens it again for its own
                ' query.
                conn.Close()
                clearFields()
                loadSeminars()
                MessageBox.Show("Seminar has been added successfully", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Duplicates are matched on this student's id and the exact description text only. A seminar
    ''' with the same description but a different year is still refused.
    ''' </summary>
    Private Sub checkIfSeminarExist()
        Try
            conn.Open()
            Dim sql As String
            sql = "SELECT descriptions FROM seminars WHERE id = @id AND descriptions = @descriptions"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.Parameters.AddWithValue("@descriptions", seminarTxt.Text)
            rs = pst.ExecuteReader

            If rs.Read Then
                ' conn is closed before the message or insertSeminar, since insertSeminar reopens
                ' it.
                conn.Close()
                MessageBox.Show("Seminar already exist in the list", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                conn.Close()
                insertSeminar()
            End If

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Seminars_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
        ' The selection is shared with the other forms, so a new form starts with none.
        itemClicked = ""
        loadSeminars()
    End Sub

    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click
        checkIfSeminarExist()
    End Sub

    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        Me.Hide()
        My.Forms.student_panel.Show()
    End Sub

    Private Sub seminarsTable_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles seminarsTable.CellClick
        ' Only the row whose index equals e.RowIndex is copied into the fields. A header click
        ' gives -1, which matches no row, so nothing changes.
        For i As Integer = 0 To seminarsTable.Rows.Count - 1
            If i = e.RowIndex Then
                itemClicked = seminarsTable.Rows(i).Cells(0).Value.ToString
                seminarTxt.Text = seminarsTable.Rows(i).Cells(0).Value.ToString
                yearTakenCombo.Text = seminarsTable.Rows(i).Cells(1).Value.ToString
            End If
        Next
    End Sub

    Private Sub deleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteBtn.Click
        ' An empty itemClicked means no row has been clicked since the form loaded or since the
        ' last delete.
        If itemClicked = "" Then
            MessageBox.Show("Please select an item to delete", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim result As Integer = MessageBox.Show("Are you sure you want to delete this item?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Try
                    conn.Open()
                    Dim sql As String
                    ' Removes every row for this student with that description. The add path
                    ' refuses duplicates, so this is normally a single row.
                    sql = "DELETE FROM seminars WHERE descriptions=@descriptions AND id=@id"
                    pst = New MySqlCommand(sql, conn)
                    pst.Parameters.AddWithValue("@descriptions", itemClicked)
                    pst.Parameters.AddWithValue("@id", studentIdIn)
                    pst.ExecuteReader()
                    conn.Close()
                    loadSeminars()
                    MessageBox.Show("Item has been deleted successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    clearFields()
                    ' Reset so that a second Delete click does not target the row that was just
                    ' removed.
                    itemClicked = ""
                Catch ex As Exception
                    conn.Close()
                    MessageBox.Show(ex.Message)
                End Try
            End If
        End If
    End Sub
End Class
