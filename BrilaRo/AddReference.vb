' Collects six reference details, inserts them as one row in the references table tied to
' studentIdIn, and then returns to a new References form. The Load handler calls
' establishedConnection before either button can be clicked, and the add handler then opens and
' closes conn itself around the parameterized insert.
Imports MySql.Data.MySqlClient

Public Class AddReference

    Private Sub addBtn_Click(sender As Object, e As EventArgs) Handles addBtn.Click
        ' Every field is required, so one empty box stops the insert; text of only spaces still
        ' passes this check.
        If nameTxt.Text = "" Or relationshipTxt.Text = "" Or companyTxt.Text = "" Or positionTxt.Text = "" Or phoneTxt.Text = "" Or emailTxt.Text = "" Then
            MessageBox.Show("Please fill up all the required fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try
                conn.Open()
                Dim addQry As String = "INSERT INTO `references`( `id`, `name`, `relationship`, `company`, `position`, `phone`, `email`) VALUES (@id,@name,@relationship,@company,@position,@phone,@email)"
                pst = New MySqlCommand(addQry, conn)
                ' The id column gets studentIdIn rather than a new key, which links this reference
                ' to that value.
                pst.Parameters.AddWithValue("@id", studentIdIn)
                pst.Parameters.AddWithValue("@name", nameTxt.Text)
                pst.Parameters.AddWithValue("@relationship", relationshipTxt.Text)
                pst.Parameters.AddWithValue("@company", companyTxt.Text)
                pst.Parameters.AddWithValue("@position", positionTxt.Text)
                pst.Parameters.AddWithValue("@phone", phoneTxt.Text)
                pst.Parameters.AddWithValue("@email", emailTxt.Text)
                pst.ExecuteReader()
                conn.Close()
                MessageBox.Show("Reference added successfully", "Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim referenceFrm As New References
                ' The form is hidden, not closed, and a fresh References form is built each time.
                Me.Hide()
                referenceFrm.Show()
            Catch ex As Exception
                ' The connection is closed on failure too, so a later click can open it again.
                conn.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub AddReference_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        establishedConnection()
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs) Handles cancelBtn.Click
        Dim referencesFrm As New References
        Me.Hide()
        referencesFrm.Show()
    End Sub

End Class
