Imports MySql.Data.MySqlClient
''' <summary>
''' Form that lets a student change the password and email in the student_basic_info row whose id is
''' studentIdIn, and shows the current email when it loads. A password change runs as a chain: the
''' empty-field check, then a query confirming the current password, then the new/confirm
''' comparison, then the UPDATE. Each step calls the next only if its check passes, and shows a
''' message box otherwise. Every query method shares conn, pst and rs, and opens conn itself, so
''' conn must be closed before the next step in the chain opens it.
''' </summary>
Public Class mySettings
    Private Sub checkIfTheFieldIsEmpty()
        Try
            ' Any one empty box stops the change; all three must hold text before the database is
            ' queried.
            If currentPass.Text = "" Or newPass.Text = "" Or confirmNewPass.Text = "" Then
                MessageBox.Show("Please fill up all the fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                fetchCurrentPassword()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub beginChangingThePassword()
        checkIfTheFieldIsEmpty()
    End Sub

    Private Sub fetchCurrentPassword()
        Try
            conn.Open()
            ' A row comes back only when the typed password equals the stored one for this id, so
            ' the selected value itself is never read.
            Dim query As String = "SELECT password FROM student_basic_info WHERE password = @currentPass AND id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@currentPass", currentPass.Text)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader()
            If rs.Read() Then
                ' Closed here, before continuing, because changeThePassword opens conn again.
                conn.Close()
                checkIfTheConfirmMatches()
            Else
                MessageBox.Show("Current Password don't match", "Don't match", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reached on the no-match path too, where conn is still open.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub changeThePassword()
        Try
            conn.Open()
            ' Only reached after the current password was verified and the new and confirm boxes
            ' agreed.
            Dim query As String = "UPDATE student_basic_info SET password = @newPass WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@newPass", newPass.Text)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            pst.ExecuteReader()
            MessageBox.Show("Password has been change successfully", "Password changed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub checkIfTheConfirmMatches()
        ' Typing "abc" and "abc" proceeds; "abc" and "abd" shows the mismatch message and nothing
        ' is written.
        If newPass.Text = confirmNewPass.Text Then
            changeThePassword()
        Else
            MessageBox.Show("New password and Confirm new password don't match", "Don't match", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub loadCurrentEmail()
        Try
            conn.Open()
            Dim query As String = "SELECT email FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(query, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader()
            If rs.Read() Then
                currentEmailTxt.Text = rs.GetString("email")
                conn.Close()
            Else
                ' With no row for the id, "N/A" becomes the value that the email update later
                ' matches against.
                currentEmailTxt.Text = "N/A"
                conn.Close()
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub mySettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs first so conn is ready before loadCurrentEmail opens it.
        Call establishedConnection()
        loadCurrentEmail()
    End Sub

    Private Sub changeBtn_Click(sender As System.Object, e As System.EventArgs) Handles changeBtn.Click
        beginChangingThePassword()
    End Sub

    Private Sub logoutBtn_Click(sender As System.Object, e As System.EventArgs) Handles logoutBtn.Click
        ' A fresh student_panel is created on each click, while this form is only hidden.
        Dim secondForm As New student_panel
        Me.Hide()
        secondForm.Show()
    End Sub

    Private Sub changeEmailBtn_Click(sender As System.Object, e As System.EventArgs) Handles changeEmailBtn.Click
        ' Both new-email boxes must be filled before they are compared.
        If newEmailTxt.Text = "" Or confirmNewEmailTxt.Text = "" Then
            MessageBox.Show("Please fill up all the required fields to update", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If newEmailTxt.Text = confirmNewEmailTxt.Text Then
                ' MessageBox.Show returns a DialogResult, whose Yes and No values coincide with
                ' MsgBoxResult's, so the comparisons below hold.
                Dim answer As Microsoft.VisualBasic.MsgBoxResult = MessageBox.Show("Are you sure you want to update this email", "Email", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If answer = MsgBoxResult.Yes Then
                    Try
                        conn.Open()
                        ' The email condition ties the update to the address shown in
                        ' currentEmailTxt, so a changed stored email makes the WHERE match
                        ' nothing.
                        Dim query As String = "UPDATE student_basic_info SET email = @newEmail WHERE id = @id and email = @currentEmail"
                        pst = New MySqlCommand(query, conn)
                        pst.Parameters.AddWithValue("@newEmail", newEmailTxt.Text)
                        pst.Parameters.AddWithValue("@id", studentIdIn)
                        pst.Parameters.AddWithValue("@currentEmail", currentEmailTxt.Text)
                        pst.ExecuteReader()
                        conn.Close()
                        ' Called after conn is closed, since loadCurrentEmail opens it again, and
                        ' refreshes the shown current email.
                        loadCurrentEmail()
                        MessageBox.Show("Email has been updated successfully", "Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Catch ex As Exception
                        conn.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                ElseIf answer = MsgBoxResult.No Then

                End If
            Else
                MessageBox.Show("Email dont match", "No match", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub
End Class
