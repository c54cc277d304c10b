' A form that lists, adds and deletes the certification rows kept in a MySQL table for the student
' whose id is in studentIdIn. Adding runs from addBtn through checkIfCertificateExist to
' insertCertificate and then loadCertificates, so a description the student already has is refused
' before any insert. Clicking a grid row copies its values into the inputs and into itemClicked,
' which deleting uses as its key along with the student id. Every database method reuses conn, pst
' and rs and closes conn on success and in its Catch, so the next method can open it again.
Imports MySql.Data.MySqlClient

Public Class Certifications

    Private Sub clearFields()
        certificateTxt.Text = ""
        yearTakenCombo.Text = ""
    End Sub

    ''' <summary>
    ''' Runs before the empty-field check, so a blank description is looked up first and is only
    ''' rejected later in insertCertificate.
    ''' </summary>
    Private Sub checkIfCertificateExist()
        Try
            Dim q As String
            conn.Open()
            q = "SELECT descriptions FROM certifications WHERE id= @id and descriptions = @descriptions"
            pst = New MySqlCommand(q, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.Parameters.AddWithValue("@descriptions", certificateTxt.Text)
            rs = pst.ExecuteReader

            ' Any returned row means this student already has that exact description.
            If rs.Read Then
                conn.Close()
                MessageBox.Show("Certificate already exist in the list", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                ' The connection is closed first because insertCertificate opens conn itself.
                conn.Close()
                insertCertificate()

            End If

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub loadCertificates()
        Try
            conn.Open()
            Dim q As String

            q = "SELECT descriptions, year_taken FROM certifications WHERE id=@id"

            pst = New MySqlCommand(q, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader

            ' The grid is emptied before refilling, so reloading after an add or delete does not
            ' repeat earlier rows.
            certificatesTable.ClearSelection()
            certificatesTable.Rows.Clear()

            While rs.Read
                With certificatesTable.Rows
                    ' Column 0 holds the description and column 1 the year, in SELECT order.
                    ' certificatesTable_CellClick reads the same indexes.
                    .Add(New Object() {rs(0), rs(1)})
                End With
            End While
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Certifications_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before loadCertificates, which opens conn.
        establishedConnection()
        ' The selection is shared with the other forms, so a new form starts with none.
        itemClicked = ""
        loadCertificates()
    End Sub

    Private Sub insertCertificate()
        ' Both inputs are required; either one empty stops the insert.
        If certificateTxt.Text = "" Or yearTakenCombo.Text = "" Then
            MessageBox.Show("Please fill up all the required fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try
                conn.Open()
                Dim q As String
                q = "INSERT INTO certifications(id,descriptions,year_taken) VALUES (@id , @descriptions , @year_taken)"
                pst = New MySqlCommand(q, conn)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@descriptions", certificateTxt.Text)
                pst.Parameters.AddWithValue("@year_taken", yearTakenCombo.Text)
                pst.ExecuteReader()

                conn.Close()
                MessageBox.Show("Certificate has been added successfully!", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The inputs are cleared and the grid reloaded so the new row shows at once.
                clearFields()
                loadCertificates()

            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Private Sub addBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBtn.Click

        checkIfCertificateExist()

    End Sub

    Private Sub yearTakenCombo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles yearTakenCombo.KeyPress
        ' Digits and control keys such as Backspace pass. Any other key is marked handled and
        ' never reaches the box, so typing "2a" leaves "2".
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        Me.Hide()
        student_panel.Show()
    End Sub

    Private Sub certificatesTable_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles certificatesTable.CellClick
        ' Only the row that the click names matches.
        For i = 0 To certificatesTable.Rows.Count - 1
            ' A header click gives e.RowIndex -1, which no i matches, so the earlier selection
            ' stays.
            If i = e.RowIndex Then
                ' The description becomes the key deleteBtn_Click deletes by.
                itemClicked = certificatesTable.Rows(i).Cells(0).Value.ToString
                certificateTxt.Text = certificatesTable.Rows(i).Cells(0).Value.ToString
                yearTakenCombo.Text = certificatesTable.Rows(i).Cells(1).Value.ToString
            End If
        Next
    End Sub

    Private Sub deleteBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles deleteBtn.Click
        ' Empty means no row has been picked since the form loaded or since the last delete.
        If itemClicked = "" Then
            MessageBox.Show("Please select an item to delete", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim answer As Integer
        answer = MessageBox.Show("Are you sure you want to delete this item?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Only Yes deletes; No leaves everything as it is.
        If answer = vbYes Then
            Try
                conn.Open()
                Dim q As String
                ' Removes every row of this student whose description equals the selected one.
                q = "DELETE FROM certifications WHERE descriptions=@descriptions AND id=@id"
                pst = New MySqlCommand(q, conn)
                pst.Parameters.AddWithValue("@descriptions", itemClicked)
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.ExecuteReader()
                conn.Close()
                loadCertificates()
                MessageBox.Show("Item has been deleted successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                clearFields()
                ' Resetting the selection means a second Delete click asks for a new row instead
                ' of reusing the deleted one.
                itemClicked = ""
            Catch ex As Exception
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try

        ElseIf answer = vbNo Then

        End If
    End Sub
End Class
