Imports MySql.Data.MySqlClient
Public Class registration
    ''' <summary>
    ''' Holds "Male" or "Female" as set by the two radio handlers at the end of the class; it stays
    ''' empty until one of them runs.
    ''' </summary>
    Dim gender As String = ""
    ''' <summary>
    ''' Resets the name, id, password and year-level inputs, while the course selection is left as
    ''' it was.
    ''' </summary>
    Private Sub clearFields()
        firstnameTxt.Text = ""
        lastnameTxt.Text = ""
        idTxt.Text = ""
        passwordTxt.Text = ""
        yearLevelCombo.Text = ""
    End Sub

    ''' <summary>
    ''' Works out the expected graduation year from the year-level position, inserts the student
    ''' with status "Student", then hides this form and opens studentForm whether or not a row was
    ''' reported as inserted.
    ''' </summary>
    Private Sub insertStudents()
        Try
            ' If no list entry is selected (SelectedIndex is -1), no branch matches and GradDate
            ' keeps its default of 0.
            Dim GradDate As Integer
            ' The offset shrinks as the level rises: index 0 gives the current year + 4, and index
            ' 3 gives the current year + 1.
            If yearLevelCombo.SelectedIndex = 0 Then
                GradDate = Date.Now.Year + 4
            ElseIf yearLevelCombo.SelectedIndex = 1 Then
                GradDate = Date.Now.Year + 3
            ElseIf yearLevelCombo.SelectedIndex = 2 Then
                GradDate = Date.Now.Year + 2
            ElseIf yearLevelCombo.SelectedIndex = 3 Then
                GradDate = Date.Now.Year + 1
            End If
            ' checkIfUserAlreadyExist closes conn before calling here, so this Open does not fail
            ' on an already open connection.
            conn.Open()
            Dim sql As String = "INSERT INTO `student_basic_info`( `id`, `firstname`, `lastname`, `yearlevel`, `password`, `course` , exp_grad_date , status) VALUES (@id, @firstname, @lastname, @yearlevel, @password, @course, @exp_grad_date,@status)"
            With pst
                .Connection = conn
                .CommandText = sql
                ' The same pst was built with @id during the duplicate check, so its parameters
                ' are cleared before being added again.
                .Parameters.Clear()
                .Parameters.AddWithValue("@id", idTxt.Text)
                .Parameters.AddWithValue("@firstname", firstnameTxt.Text)
                .Parameters.AddWithValue("@lastname", lastnameTxt.Text)
                .Parameters.AddWithValue("@yearlevel", yearLevelCombo.Text)
                .Parameters.AddWithValue("@password", passwordTxt.Text)
                .Parameters.AddWithValue("@course", courseCombo.Text)
                .Parameters.AddWithValue("@exp_grad_date", GradDate)
                .Parameters.AddWithValue("@status", "Student")
                ' ExecuteNonQuery returns the affected row count, and 0 means nothing was stored.
                result = pst.ExecuteNonQuery
            End With
            If result = 0 Then
                conn.Close()
                MessageBox.Show("Register error")
            Else
                conn.Close()
                MessageBox.Show("Welcome to ZALLAREX-UI E-Portfolio " & firstnameTxt.Text & lastnameTxt.Text, "Registerd", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' These steps run after both branches, so even a failed insert clears the form and
            ' moves on.
            clearFields()
            Dim MyForm As New studentForm
            Me.Hide()
            MyForm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Queries for an existing row with the typed id and registers only when none is found.
    ''' </summary>
    Private Sub checkIfUserAlreadyExist()
        Try
            conn.Open()
            Dim sql As String = "SELECT id FROM student_basic_info WHERE id = @id"
            pst = New MySqlCommand(sql, conn)
            pst.Parameters.AddWithValue("@id", idTxt.Text)
            rs = pst.ExecuteReader()
            If rs.Read Then
                MessageBox.Show("This account  already registered , access denied", "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Information)
                clearFields()
            Else
                ' Closing here also releases the open reader, which lets insertStudents reopen
                ' conn and run its own command.
                conn.Close()
                insertStudents()
            End If
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub checkIfEmpty()
        ' The course selection is not part of this check.
        If firstnameTxt.Text = "" Or lastnameTxt.Text = "" Or idTxt.Text = "" Or passwordTxt.Text = "" Or yearLevelCombo.Text = "" Then
            MessageBox.Show("Please fill up all the fields", "Empty", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else 'if not empty then
            checkIfUserAlreadyExist()
        End If
    End Sub
    ''' <summary>
    ''' Registration runs as a chain: the empty-field check, then the duplicate-id check, then the
    ''' insert.
    ''' </summary>
    Private Sub registerBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles registerBtn.Click
        checkIfEmpty()
    End Sub

    ''' <summary>
    ''' Runs on load, before either button can issue queries through conn.
    ''' </summary>
    Private Sub registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        establishedConnection()
    End Sub

    ''' <summary>
    ''' Leaves without saving anything and shows studentForm.
    ''' </summary>
    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        Dim MyForm As New studentForm
        Me.Hide()
        MyForm.Show()
    End Sub

    Private Sub maleRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gender = "Male"
    End Sub

    Private Sub femaleRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gender = "Female"
    End Sub

End Class
