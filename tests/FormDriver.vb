Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Drives the program's forms as a user would: finds controls by name, clicks buttons and reads and
''' answers the message boxes that a click shows.
''' </summary>
Public Module FormDriver

    Public Const ConnectionString As String = "server=localhost;port=3306;username=root;password=;database=phinmaui_eportfolio"

    Private counter As Integer

    ''' <summary>A student id that no other test uses.</summary>
    Public Function NewId() As String
        counter += 1
        Return "T" & (Date.Now.Ticks Mod 100000000).ToString() & counter
    End Function

    ''' <summary>Closes every form left open by an earlier test.</summary>
    Public Sub CloseAll()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The form of that type that is showing now.</summary>
    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Clicks the control and returns the text of each message box that it shows, answering them in
    ''' turn with the given results and OK after those.
    ''' </summary>
    Public Function Click(form As Form, controlName As String, ParamArray answers() As DialogResult) As List(Of String)
        Dim seen As New List(Of String)
        Dim pending As New Queue(Of DialogResult)(answers)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
                    seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = If(pending.Count > 0, pending.Dequeue(), DialogResult.OK)
                Next
            End Sub
        timer.Start()
        Try
            Dim target = Find(Of Control)(form, controlName)
            If TypeOf target Is Button Then
                DirectCast(target, Button).PerformClick()
            Else
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
            End If
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    Public Function Show(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Return form
    End Function

    ''' <summary>Registers a student through the sign-in form's Register button.</summary>
    Public Function Register(id As String, Optional yearLevel As Integer = 0) As List(Of String)
        Dim sign = Show(Of studentForm)()
        Click(sign, "registerBtn")
        Dim form = Shown(Of registration)()
        Find(Of TextBox)(form, "firstnameTxt").Text = "Ana"
        Find(Of TextBox)(form, "lastnameTxt").Text = "Reyes"
        Find(Of TextBox)(form, "idTxt").Text = id
        Find(Of TextBox)(form, "passwordTxt").Text = "pw1"
        Find(Of ComboBox)(form, "yearLevelCombo").SelectedIndex = yearLevel
        Find(Of ComboBox)(form, "courseCombo").SelectedIndex = 0
        Return Click(form, "registerBtn")
    End Function

    ''' <summary>Signs in through the sign-in form that is showing, or a new one.</summary>
    Public Function SignIn(id As String, password As String) As List(Of String)
        Dim sign = If(Shown(Of studentForm)(), Show(Of studentForm)())
        Find(Of TextBox)(sign, "idTxt").Text = id
        Find(Of TextBox)(sign, "passwordTxt").Text = password
        Return Click(sign, "signInBtn")
    End Function

    ''' <summary>Registers a new student and signs in to the panel; returns the student's id.</summary>
    Public Function SignedInStudent() As String
        Dim id = NewId()
        Register(id)
        SignIn(id, "pw1")
        Return id
    End Function

    Public Function Query(sql As String, ParamArray values() As Object) As DataTable
        Using connection As New MySqlConnection(ConnectionString), command As New MySqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable
            Using adapter As New MySqlDataAdapter(command)
                adapter.Fill(table)
            End Using
            Return table
        End Using
    End Function

End Module
