Imports MySql.Data.MySqlClient
''' <summary>
''' The sign-in form, the program's main form. It also opens registration and forgotpassword.
''' </summary>
Public Class studentForm

    ''' <summary>
    ''' Checks both fields, then looks for a row whose id and password both match. On a match it
    ''' stores the id in studentIdIn, which later forms such as myResume query by, and opens a form
    ''' chosen by the row's status. On no match or an error it only shows a message and stays on
    ''' this form.
    ''' </summary>
    Private Sub signIn()
        ' Both fields must be non-empty. A field holding only spaces counts as filled and goes to
        ' the query.
        If idTxt.Text = "" Or passwordTxt.Text = "" Then
            MessageBox.Show("Please fill up all the fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            conn.Open()
            Dim sql As String = "SELECT id, status FROM student_basic_info WHERE id = @id AND password = @password"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", idTxt.Text)
            pst.Parameters.AddWithValue("@password", passwordTxt.Text)
            rs = pst.ExecuteReader
            If rs.Read Then
                studentIdIn = rs.GetString("id")
                ' status is read before conn.Close, because closing the connection also ends the
                ' reader.
                Dim status As String = rs.GetString("status")
                conn.Close()
                Me.Hide()
                ' Cleared so that the form shown again at Logout holds no one's ID or password.
                idTxt.Text = ""
                passwordTxt.Text = ""
                ' An alumnus gets the profile; its Back returns here because of the status.
                If status = "Alumni" Then
                    Dim form As New myProfile
                    form.status = "Alumni"
                    form.Show()
                Else
                    student_panel.Show()
                End If
            Else
                conn.Close()
                MessageBox.Show("Invalid ID or password", "Sign in", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' signIn opens conn, so the connection is set up once when the form loads.
    ''' </summary>
    Private Sub studentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
    End Sub

    Private Sub signInBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles signInBtn.Click
        signIn()
    End Sub

    Private Sub registerBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles registerBtn.Click
        Dim form As New registration
        Me.Hide()
        form.Show()
    End Sub

    Private Sub forgotPasswordBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forgotPasswordBtn.Click
        ' Unlike Register, this does not hide the sign-in form, so it stays open behind
        ' forgotpassword.
        Dim form As New forgotpassword
        form.Show()
    End Sub
End Class
