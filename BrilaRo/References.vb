' Shows the references stored for the student in studentIdIn and lets the user delete one. Load
' calls establishedConnection before loadReferences, which fills the grid from the `references`
' table. A cell click stores the row's first cell, the name, in the shared itemClicked, and Delete
' removes rows matching that name and the student id, then reloads. conn, pst and rs are shared,
' so each query opens conn and closes it on success or failure.
Imports MySql.Data.MySqlClient

Public Class References

    Public Sub loadReferences()
        Try

            ' Opening a connection that is already open throws, so every path below closes conn
            ' again.
            conn.Open()
            Dim sql As String = "SELECT `name`, `relationship`, `company`, `position`, `phone`, `email` FROM `references` WHERE id=@id"

            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader

            ' Clearing first lets the post-delete reload replace the rows instead of appending
            ' duplicates.
            referencesTable.ClearSelection()
            referencesTable.Rows.Clear()

            While rs.Read
                referencesTable.Rows.Add(rs("name"), rs("relationship"), rs("company"), rs("position"), rs("phone"), rs("email"))
            End While

            conn.Close()


        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub References_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
        ' The selection is shared with the other forms, so a new form starts with none.
        itemClicked = ""
        loadReferences()
    End Sub

    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        Hide()
        student_panel.Show()
    End Sub

    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click
        Hide()
        AddReference.Show()
    End Sub

    Private Sub deleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteBtn.Click
        If itemClicked = "" Then
            MessageBox.Show("Please select an item to delete", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else
            Dim result As Integer = MessageBox.Show("Are you sure you want to delete this item?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = vbYes Then
                Try
                    conn.Open()

                    ' Matching by name means every reference of this student with the same name is
                    ' removed together.
                    Dim sql As String = "DELETE FROM `references` WHERE name=@name AND id=@id"
                    pst = New MySqlCommand(sql, conn)
                    pst.Parameters.AddWithValue("@name", itemClicked)
                    pst.Parameters.AddWithValue("@id", studentIdIn)

                    pst.ExecuteReader()
                    ' Must close before loadReferences, which opens conn itself.
                    conn.Close()

                    loadReferences()
                    MessageBox.Show("Item has been deleted successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    ' Cleared so a further delete needs a fresh row click.
                    itemClicked = ""

                Catch ex As Exception
                    conn.Close()
                    MessageBox.Show(ex.Message)
                End Try
            ElseIf result = vbNo Then

            End If
        End If
    End Sub

    Private Sub referencesTable_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles referencesTable.CellClick
        ' A header click has RowIndex -1, matches no row, and leaves itemClicked unchanged.
        For i As Integer = 0 To referencesTable.Rows.Count - 1
            ' The clicked row's Name cell becomes itemClicked.
            If i = e.RowIndex Then
                itemClicked = referencesTable.Rows(i).Cells(0).Value.ToString()
            End If
        Next
    End Sub
End Class
