''' <summary>The panel's My resume tile and the report it shows.</summary>
Public Class ResumeTests

    ''' <summary>
    ''' Called before every test, as xUnit creates one instance per Fact.
    ''' </summary>
    Public Sub New()
        CloseAll()
    End Sub

    <Fact>
    Public Sub MyResumeShowsTheSignedInStudentsValues()
        Dim id = SignedInStudent()
        ' Sets the fields this test checks on the report. The names, major and year level are not
        ' set here and must already be on the signed-in student's record.
        Query("UPDATE student_basic_info SET birthdate = '2001-05-06', cellno = '123456789', street_brgy = 'Rizal St', city_town = 'Iloilo', province = 'Panay' WHERE id = @p0", id)
        Click(Shown(Of student_panel)(), "myResumePicture")
        Dim report = Find(Of Control)(Shown(Of myResume)(), "CrystalReportViewer1").Text
        ' The graduation year is expected four years after the current one, and "Age: " directly
        ' followed by a line break means the age shows empty.
        For Each expected In {"ID: " & id, "Firstname: Ana", "Lastname: Reyes", "Birthdate: 2001-05-06", "Cell No.: 123456789",
                              "Permanent Address: Rizal St, Iloilo, Panay", "Major: Information Technology", "Year Level: 1st Year",
                              "EXP_GRAD_DATE: " & (Date.Now.Year + 4), "Age: " & Environment.NewLine}
            Assert.Contains(expected, report)
        Next
        Click(Shown(Of myResume)(), "backBtn")
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

End Class
