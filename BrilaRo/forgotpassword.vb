Imports MySql.Data.MySqlClient
Imports System.Net.Mail

''' <summary>
''' Lets a student recover a password by email, using the shared conn, pst and rs fields. Loading
''' the form calls establishedConnection, and the recover button then looks up the typed address in
''' student_basic_info. If a row is found, the stored password is mailed back to that same address
''' over SMTP, logging in with the typed address and emailPassTxt.
''' </summary>
Public Class forgotpassword


    Private Sub checkIfEmailAddressExist()
        Try


            conn.Open()
            Dim qGetData As String
            qGetData = "SELECT  firstname , lastname ,password, email FROM student_basic_info WHERE email = @email"
            pst = New MySqlCommand(qGetData, conn)
            ' The typed address is bound as a parameter, so it is matched as a value and not run
            ' as SQL text.
            pst.Parameters.AddWithValue("@email", emailTxt.Text)
            rs = pst.ExecuteReader
            If rs.Read Then


                Dim email As New System.Net.Mail.MailMessage()
                Try

                    Dim SmtpServer As New SmtpClient()
                    Dim e As New MailMessage()
                    SmtpServer.UseDefaultCredentials = False
                    ' The SMTP login is the user's own address and password, so wrong credentials
                    ' go to the send-error message.
                    SmtpServer.Credentials = New Net.NetworkCredential(emailTxt.Text, emailPassTxt.Text)

                    SmtpServer.Port = 587
                    SmtpServer.EnableSsl = True
                    SmtpServer.Host = My.Settings.SmtpHost

                    e = New MailMessage()
                    e.From = New MailAddress(emailTxt.Text)
                    e.To.Add(emailTxt.Text)
                    e.Subject = "ZALLAREX UI Career Center"
                    e.IsBodyHtml = False
                    ' Reads from the still-open reader, so conn must stay open until the message
                    ' is built.
                    e.Body = "Hi, this is from ZALLAREX-UI Career Center, Your password is " + rs.GetString("password")
                    e.Headers.Add("Disposition-Notification-To", emailTxt.Text)
                    SmtpServer.Send(e)

                    conn.Close()
                    MessageBox.Show("Your password has been sent to your email. see your email and comback again", "Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Hide()

                Catch Excep As Exception

                    MessageBox.Show("There is an error sending an email, please check your username/password or internet connection and try again", "Sent Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            Else

                MessageBox.Show("This email address is not found in database, please goto ZALLAREX-UI Career Center and ask for help.", "No found", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
            conn.Close()
        Catch ex As Exception
            ' Closing here as well lets a later click reopen conn after a failed query.
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs) Handles cancelBtn.Click
        Me.Hide()
    End Sub

    Private Sub recoverBtn_Click(sender As Object, e As EventArgs) Handles recoverBtn.Click
        checkIfEmailAddressExist()
    End Sub

    Private Sub forgotpassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        establishedConnection()
    End Sub
End Class
