Imports MySql.Data.MySqlClient
''' <summary>
''' Shows the resume of the student in studentIdIn through the library's studentResume report.
''' </summary>
Public Class myResume

    ''' <summary>
    ''' Builds a fresh report dataset with at most one row, the student_basic_info row whose id is
    ''' studentIdIn, and binds it to the studentResume report shown in the viewer. If no row
    ''' matches, the report still gets the empty dataset and shows no student. Both the normal path
    ''' and the Catch close the shared conn.
    ''' </summary>
    Private Sub loadResume()
        Dim data As New Main_E_Portfolio.dsStudentReport
        Try
            conn.Open()
            Dim sql As String = "SELECT * FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", studentIdIn)
            rs = pst.ExecuteReader
            If rs.Read Then
                ' Age, gender, present address and department are stored nowhere, so they stay empty.
                Dim row As Main_E_Portfolio.dsStudentReport.dsReportRow = data.dsReport.NewdsReportRow
                row.ID = rs.GetString("id")
                row.Firstname = rs.GetString("firstname")
                row.Lastname = rs.GetString("lastname")
                row.Birthdate = rs.GetString("birthdate")
                row._Cell_No_ = rs.GetString("cellno")
                ' Empty parts are dropped before joining, so "Rizal St", "" and "Panay" give
                ' "Rizal St, Panay", and three empty parts give "".
                row.Permanent_Address = String.Join(", ", {rs.GetString("street_brgy"), rs.GetString("city_town"), rs.GetString("province")}.Where(Function(part) part <> ""))
                row.Major = rs.GetString("course")
                row.Year_Level = rs.GetString("yearlevel")
                row.EXP_GRAD_DATE = rs.GetString("exp_grad_date")
                data.dsReport.AdddsReportRow(row)
            End If
            ' Closing the connection also ends the reader rs, which is never closed on its own.
            conn.Close()
            Dim report As New Main_E_Portfolio.studentResume
            report.SetDataSource(data)
            CrystalReportViewer1.ReportSource = report
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' loadResume opens conn, so establishedConnection is called first.
    ''' </summary>
    Private Sub myResume_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
        loadResume()
    End Sub

    Private Sub backBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backBtn.Click
        Me.Hide()
        student_panel.Show()
    End Sub
End Class
