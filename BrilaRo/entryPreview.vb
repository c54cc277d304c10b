' Looks up one portfolio row by portfolioID and fills the preview controls with its picture,
' title, description, category, publisher and date. portfolioID must be set before the form loads,
' because the load handler queries with it. The close button hides this form and shows a new
' myWork form.
Imports MySql.Data.MySqlClient
Imports System
Imports System.IO
Imports System.IO.Stream

Public Class entryPreview
    Public idGet As String
    Public portfolioID As String
    Private Sub closePreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closePreview.Click
        Dim next_form As New myWork
        ' Hide keeps this form instance alive instead of disposing it.
        Me.Hide()
        next_form.Show()
    End Sub

    Private Sub entryPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()

        Try
            conn.Open()
            Dim query As String
            query = "SELECT * FROM portfolio WHERE portfolio_id=@portfolio_id"
            pst = New MySqlCommand(query, conn)
            ' The id is bound as a parameter rather than concatenated into the SQL text.
            pst.Parameters.AddWithValue("@portfolio_id", portfolioID)
            rs = pst.ExecuteReader
            ' Only the first matching row is read; with no match the controls keep their existing
            ' values.
            If rs.Read() Then
                Dim img() As Byte
                ' A NULL picture fails this cast and ends in the message box below.
                img = CType(rs("picture"), Byte())
                ' Image.FromStream needs its stream to stay open while the image is in use, so ms
                ' is not disposed here.
                Dim ms As New MemoryStream(img)
                entryImagePreview.Image = Image.FromStream(ms)
                titleTxt.Text = rs.GetString("title")
                descriptionTxt.Text = rs.GetString("description")
                categoryCombo.Text = rs.GetString("category")
                publishedbyLbl.Text = rs.GetString("publishedby")
                publisheddateLbl.Text = rs.GetString("published")
            End If

            conn.Close()
        Catch ex As Exception
            ' The connection is also closed on failure so that the next conn.Open can succeed.
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
