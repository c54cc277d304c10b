''' <summary>
''' Routes a student from this menu to each section form: every click handler builds a new instance
''' of its section form, hides this panel and shows that form, while logout returns to studentForm
''' instead. The handlers share no state, so adding a section means adding one more handler with the
''' same three steps.
''' </summary>
Public Class student_panel

    Private Sub myProfilePicture_Click(sender As System.Object, e As System.EventArgs) Handles myProfilePicture.Click
        ' A new form is constructed on every click, so opening the same section twice gives two
        ' separate instances, and nothing here keeps a reference to the earlier one.
        Dim panelForm As New myProfile
        ' Hide rather than Close leaves this panel instance alive and undisposed while the section
        ' form is shown.
        Me.Hide()
        panelForm.Show()
    End Sub

    Private Sub mySkillsPicture_Click(sender As System.Object, e As System.EventArgs) Handles mySkillsPicture.Click
        Dim panelForm As New mySkills
        Me.Hide()
        panelForm.Show()
    End Sub

    Private Sub myWorksPicture_Click(sender As System.Object, e As System.EventArgs) Handles myWorksPicture.Click
        Dim panelForm As New myWork
        Me.Hide()
        panelForm.Show()
    End Sub

    ''' <summary>
    ''' Logout only hides this panel and shows the existing studentForm rather than a new one, so
    ''' the sign-in screen keeps its state; it emptied its boxes when the sign-in succeeded.
    ''' </summary>
    Private Sub logoutBtn_Click(sender As System.Object, e As System.EventArgs) Handles logoutBtn.Click
        Me.Hide()
        studentForm.Show()
    End Sub

    Private Sub myResumePicture_Click(sender As System.Object, e As System.EventArgs) Handles myResumePicture.Click
        Dim panelForm As New myResume
        Me.Hide()
        panelForm.Show()
    End Sub

    Private Sub mySettingsPicture_Click(sender As System.Object, e As System.EventArgs) Handles mySettingsPicture.Click
        Dim panelForm As New mySettings
        Me.Hide()
        panelForm.Show()
    End Sub

    ''' <summary>
    ''' These lower sections open from panel clicks rather than pictures, but they follow the same
    ''' create, hide and show steps.
    ''' </summary>
    Private Sub certificationsPanel_Click(sender As System.Object, e As System.EventArgs) Handles certificationsPanel.Click
        Dim panelForm As New Certifications
        Me.Hide()
        panelForm.Show()
    End Sub

    Private Sub achievementsPanel_Click(sender As System.Object, e As System.EventArgs) Handles achievementsPanel.Click
        Dim panelForm As New Achievements
        Me.Hide()
        panelForm.Show()
    End Sub

    Private Sub referencesPanel_Click(sender As System.Object, e As System.EventArgs) Handles referencesPanel.Click
        Dim panelForm As New References
        Me.Hide()
        panelForm.Show()
    End Sub

    Private Sub seminarsPanel_Click(sender As System.Object, e As System.EventArgs) Handles seminarsPanel.Click
        Dim panelForm As New Seminars
        Me.Hide()
        panelForm.Show()
    End Sub

End Class
