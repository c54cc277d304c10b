''' <summary>Skills and languages (mySkills).</summary>
Public Class SkillsTests

    Public Sub New()
        ' Called before every test, as xUnit creates one instance per Fact.
        CloseAll()
    End Sub

    Private Shared Function OpenSkills() As mySkills
        SignedInStudent()
        Click(Shown(Of student_panel)(), "mySkillsPicture")
        Return Shown(Of mySkills)()
    End Function

    Private Shared Function Checked(form As Form, prefix As String) As String
        ' Returns the numbers 1 to 5 of the checked boxes named prefix plus number, joined by
        ' commas; only skillPro4 checked gives "4", and none checked gives "".
        Return String.Join(",", Enumerable.Range(1, 5).Where(Function(i) Find(Of CheckBox)(form, prefix & i).Checked))
    End Function

    ''' <summary>
    ''' Only the chosen proficiency box is set to checked; the other boxes are left as they are.
    ''' </summary>
    Private Shared Function AddSkill(form As mySkills, skill As String, years As String, proficiency As Integer) As List(Of String)
        Find(Of TextBox)(form, "skillTxt").Text = skill
        Find(Of TextBox)(form, "yearOfExperienceSkillTxt").Text = years
        Find(Of CheckBox)(form, "skillPro" & proficiency).Checked = True
        Return Click(form, "addSkillBtn")
    End Function

    <Fact>
    Public Sub SkillIsAddedListedSelectedAndDeleted()
        Dim form = OpenSkills()
        Assert.Equal({"Skill has been added successfully"}, AddSkill(form, "VB", "3", 4))
        AddSkill(form, "SQL", "1", 2)
        ' Skill rows read skill, years and proficiency number joined by "|".
        Assert.Equal({"VB|3|4", "SQL|1|2"}, Rows(form, "skillsTable"))
        Assert.Equal("", Find(Of TextBox)(form, "skillTxt").Text)
        ClickRow(form, "skillsTable", "VB")
        ' Clicking a row checks only the box matching its stored proficiency.
        Assert.Equal("4", Checked(form, "skillPro"))
        ClickRow(form, "skillsTable", "SQL")
        Assert.Equal("1", Find(Of TextBox)(form, "yearOfExperienceSkillTxt").Text)
        Assert.Equal("2", Checked(form, "skillPro"))
        ' A language is added and its row clicked last, yet deleteSkillBtn then removes SQL, the
        ' last clicked skill row, and leaves the language.
        Find(Of TextBox)(form, "languageTxt").Text = "Filipino"
        Click(form, "addLanguageBtn")
        ClickRow(form, "languagesTable", "Filipino")
        Assert.Equal({"Are you sure you want to delete this item?", "Item has been deleted successfully"},
                     Click(form, "deleteSkillBtn", DialogResult.Yes))
        Assert.Equal({"VB|3|4"}, Rows(form, "skillsTable"))
        ' A language added with no proficiency boxes checked is stored as 0 for both.
        Assert.Equal({"Filipino|0|0"}, Rows(form, "languagesTable"))
        Click(form, "cancelBtn")
        Assert.NotNull(Shown(Of student_panel)())
    End Sub

    <Fact>
    Public Sub SkillRulesRefuseDuplicateEmptyAndDeleteWithoutARowClicked()
        Dim form = OpenSkills()
        AddSkill(form, "VB", "3", 2)
        Assert.Equal({"Skill already exist in the list"}, AddSkill(form, "VB", "5", 5))
        Assert.Equal({"Please fill up all the required fields"}, AddSkill(form, "SQL", "", 1))
        ' skillPro1 and skillPro5 were already checked by earlier adds, and checking skillPro3
        ' leaves only 3, so checking one box clears the others; unchecking it leaves none.
        Find(Of CheckBox)(form, "skillPro1").Checked = True
        Find(Of CheckBox)(form, "skillPro3").Checked = True
        Assert.Equal("3", Checked(form, "skillPro"))
        Find(Of CheckBox)(form, "skillPro3").Checked = False
        Assert.Equal("", Checked(form, "skillPro"))
        Find(Of TextBox)(form, "skillTxt").Text = "Excel"
        Find(Of TextBox)(form, "yearOfExperienceSkillTxt").Text = "1"
        ' Excel is added with no proficiency box checked and is listed with 0.
        Click(form, "addSkillBtn")
        ' Typing a listed skill's name is not a row click, so delete still refuses.
        Find(Of TextBox)(form, "skillTxt").Text = "VB"
        Assert.Equal({"Please select an item to delete"}, Click(form, "deleteSkillBtn"))
        Assert.Equal({"VB|3|2", "Excel|1|0"}, Rows(form, "skillsTable"))
    End Sub

    <Fact>
    Public Sub LanguageIsAddedWithBothProficienciesSelectedAndDeleted()
        Dim form = OpenSkills()
        Find(Of TextBox)(form, "languageTxt").Text = "Filipino"
        Find(Of CheckBox)(form, "writPro2").Checked = True
        Find(Of CheckBox)(form, "spoPro5").Checked = True
        Assert.Equal({"Language has been added successfully"}, Click(form, "addLanguageBtn"))
        Assert.Equal({"Filipino|2|5"}, Rows(form, "languagesTable"))
        ClickRow(form, "languagesTable", "Filipino")
        Assert.Equal("Filipino", Find(Of TextBox)(form, "languageTxt").Text)
        Assert.Equal("2", Checked(form, "writPro"))
        Assert.Equal("5", Checked(form, "spoPro"))
        Click(form, "deleteLanguageBtn", DialogResult.Yes)
        Assert.Empty(Rows(form, "languagesTable"))
    End Sub

    <Fact>
    Public Sub LanguageNeedsOnlyItsNameAndRefusesADuplicate()
        Dim form = OpenSkills()
        ' With nothing typed, the language add is refused.
        Assert.Equal({"Please fill up all the required fields"}, Click(form, "addLanguageBtn"))
        Find(Of TextBox)(form, "languageTxt").Text = "English"
        Click(form, "addLanguageBtn")
        Find(Of TextBox)(form, "languageTxt").Text = "English"
        Assert.Equal({"Language already exist in the list"}, Click(form, "addLanguageBtn"))
        Assert.Equal({"English|0|0"}, Rows(form, "languagesTable"))
        ' Typing an existing language is not a selection either.
        Find(Of TextBox)(form, "languageTxt").Text = "English"
        Assert.Equal({"Please select an item to delete"}, Click(form, "deleteLanguageBtn"))
    End Sub

End Class
