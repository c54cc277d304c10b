Imports System.Reflection

''' <summary>Certifications, achievements, seminars and references.</summary>
Public Class RecordsTests

    ''' <summary>
    ''' The constructor runs once per Fact, because xUnit creates a fresh instance of the class for
    ''' each test, so CloseAll is called before every test here.
    ''' </summary>
    Public Sub New()
        CloseAll()
    End Sub

    ''' <summary>
    ''' Signs in a student, clicks the named tile on the student_panel that is then shown, and
    ''' returns the shown form of type T. The tile and T must match or Shown finds nothing of that
    ''' type.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(tile As String) As T
        SignedInStudent()
        Click(Shown(Of student_panel)(), tile)
        Return Shown(Of T)()
    End Function

    ''' <summary>
    ''' Fills the given text box and the year box, then clicks addBtn and returns Click's list,
    ''' which the tests compare with expected message texts. The year box is always yearTakenCombo,
    ''' so only forms that have that box can use this.
    ''' </summary>
    Private Shared Function Add(form As Form, textBox As String, text As String, year As String) As List(Of String)
        Find(Of TextBox)(form, textBox).Text = text
        Find(Of ComboBox)(form, "yearTakenCombo").Text = year
        Return Click(form, "addBtn")
    End Function

    ''' <summary>Adds two items, lists them, clicks one then the other, deletes it and goes back to the panel.</summary>
    Private Shared Sub ListAddSelectDelete(Of T As Form)(tile As String, textBox As String, grid As String, added As String)
        ' Open is called once, so both adds and the later clicks all act on the same form and the
        ' same student.
        Dim form = Open(Of T)(tile)
        Assert.Equal({added}, Add(form, textBox, "Alpha", "2020"))
        ' This add's result is not checked, but it must succeed for the two-row check below to
        ' hold.
        Add(form, textBox, "Beta", "2021")
        ' Each row is compared as its cells joined by "|", in the order added, so Alpha taken in
        ' 2020 reads Alpha|2020.
        Assert.Equal({"Alpha|2020", "Beta|2021"}, Rows(form, grid))
        ' Clicking Alpha and then Beta checks that the later click replaces the earlier one; the
        ' boxes must show Beta and 2021, and only Beta is deleted.
        ClickRow(form, grid, "Alpha")
        ClickRow(form, grid, "Beta")
        Assert.Equal("Beta", Find(Of TextBox)(form, textBox).Text)
        Assert.Equal("2021", Find(Of ComboBox)(form, "yearTakenCombo").Text)
        ' DialogResult.Yes answers the confirmation, so the click yields the question and then the
        ' success message, in that order.
        Assert.Equal({"Are you sure you want to delete this item?", "Item has been deleted successfully"},
                     Click(form, "deleteBtn", DialogResult.Yes))
        Assert.Equal({"Alpha|2020"}, Rows(form, grid))
        ' cancelBtn must lead back to a shown student_panel.
        Click(form, "cancelBtn")
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

    ''' <summary>A duplicate, an empty text or year, and a delete with no row clicked are refused.</summary>
    Private Shared Function Refusals(Of T As Form)(tile As String, textBox As String, grid As String, duplicate As String) As T
        ' Alpha taken in 2020 is the only row meant to survive; each later add breaks exactly one
        ' rule.
        Dim form = Open(Of T)(tile)
        Add(form, textBox, "Alpha", "2020")
        ' Same text with a different year still counts as a duplicate, so the duplicate check
        ' looks at the text, not the year.
        Assert.Equal({duplicate}, Add(form, textBox, "Alpha", "2021"))
        Assert.Equal({"Please fill up all the required fields"}, Add(form, textBox, "", "2021"))
        Assert.Equal({"Please fill up all the required fields"}, Add(form, textBox, "Gamma", ""))
        ' No row has been clicked on this form, so delete must refuse even though a row exists.
        Assert.Equal({"Please select an item to delete"}, Click(form, "deleteBtn"))
        Assert.Equal({"Alpha|2020"}, Rows(form, grid))
        ' The form is returned so a caller can keep checking it, as the certification test does
        ' with the year box.
        Return form
    End Function

    <Fact>
    Public Sub CertificationIsAddedListedSelectedAndDeleted()
        ListAddSelectDelete(Of Certifications)("certificationsPanel", "certificateTxt", "certificatesTable", "Certificate has been added successfully!")
    End Sub

    <Fact>
    Public Sub CertificationRefusalsAndDigitsOnlyYear()
        Dim form = Refusals(Of Certifications)("certificationsPanel", "certificateTxt", "certificatesTable", "Certificate already exist in the list")
        Dim year = Find(Of ComboBox)(form, "yearTakenCombo")
        ' OnKeyPress is protected on Control, so reflection raises a key press on the year box as
        ' if typed. A handler that sets Handled to True has refused the key.
        Dim press = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim letter As New KeyPressEventArgs("x"c), digit As New KeyPressEventArgs("7"c)
        press.Invoke(year, {letter})
        press.Invoke(year, {digit})
        Assert.True(letter.Handled)
        Assert.False(digit.Handled)
    End Sub

    <Fact>
    Public Sub AchievementIsAddedListedSelectedAndDeleted()
        ListAddSelectDelete(Of Achievements)("achievementsPanel", "achievementsTxt", "achievementsTable", "Achievements has been added successfully")
    End Sub

    <Fact>
    Public Sub AchievementRefusals()
        Refusals(Of Achievements)("achievementsPanel", "achievementsTxt", "achievementsTable", "Achievement already exist in the list")
    End Sub

    <Fact>
    Public Sub SeminarIsAddedListedSelectedAndDeleted()
        ListAddSelectDelete(Of Seminars)("seminarsPanel", "seminarTxt", "seminarsTable", "Seminar has been added successfully")
    End Sub

    <Fact>
    Public Sub SeminarRefusals()
        Refusals(Of Seminars)("seminarsPanel", "seminarTxt", "seminarsTable", "Seminar already exist in the list")
    End Sub

    <Fact>
    Public Sub RowClickedInAnotherFormIsNoSelection()
        ' A certification row is clicked and the form left; the achievements form opened next must
        ' still refuse to delete, so a row clicked in one form is no selection in another.
        Dim certifications = Open(Of Certifications)("certificationsPanel")
        Add(certifications, "certificateTxt", "Alpha", "2020")
        ClickRow(certifications, "certificatesTable", "Alpha")
        Click(certifications, "cancelBtn")
        Click(Shown(Of student_panel)(), "achievementsPanel")
        Assert.Equal({"Please select an item to delete"}, Click(Shown(Of Achievements)(), "deleteBtn"))
    End Sub

    ''' <summary>
    ''' Expects a References form to be shown. Every box but the name gets its own name without
    ''' "Txt", so phoneTxt gets "phone".
    ''' </summary>
    Private Shared Function FillReference(name As String) As AddReference
        Click(Shown(Of References)(), "addBtn")
        Dim form = Shown(Of AddReference)()
        For Each box In {"nameTxt", "relationshipTxt", "companyTxt", "positionTxt", "phoneTxt", "emailTxt"}
            Find(Of TextBox)(form, box).Text = If(box = "nameTxt", name, box.Replace("Txt", ""))
        Next
        Return form
    End Function

    <Fact>
    Public Sub ReferenceIsAddedListedSelectedAndDeleted()
        ' A reference row under another id is inserted; its name must not appear in the signed-in
        ' student's list.
        Dim others = NewId()
        Query("INSERT INTO `references` (id, name) VALUES ('someone else', @p0)", others)
        Open(Of References)("referencesPanel")
        Assert.DoesNotContain(others, String.Join(",", Rows(Shown(Of References)(), "referencesTable")))
        Dim name = NewId()
        Assert.Equal({"Reference added successfully"}, Click(FillReference(name), "addBtn"))
        Dim list = Shown(Of References)()
        ' The expected row is the name followed by the five box names from FillReference, in box
        ' order.
        Assert.Contains(name & "|relationship|company|position|phone|email", Rows(list, "referencesTable"))
        ClickRow(list, "referencesTable", name)
        Click(list, "deleteBtn", DialogResult.Yes)
        Assert.DoesNotContain(name, String.Join(",", Rows(list, "referencesTable")))
        Click(list, "cancelBtn")
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

    <Fact>
    Public Sub ReferenceNeedsAllSixFieldsAndDeleteNeedsARow()
        ' Only phoneTxt is blanked, leaving five filled boxes, so the refusal shows that all six
        ' are required.
        Open(Of References)("referencesPanel")
        Dim name = NewId()
        Dim form = FillReference(name)
        Find(Of TextBox)(form, "phoneTxt").Text = ""
        Assert.Equal({"Please fill up all the required fields"}, Click(form, "addBtn"))
        Click(form, "cancelBtn")
        Dim list = Shown(Of References)()
        ' After the refused add and the cancel, the name must not be listed, so the refused click
        ' saved nothing.
        Assert.DoesNotContain(name, String.Join(",", Rows(list, "referencesTable")))
        Assert.Equal({"Please select an item to delete"}, Click(list, "deleteBtn"))
    End Sub

End Class
