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
    ''' Clicks the control and returns the text of each message box that it shows. The answers are
    ''' taken in turn: a DialogResult answers a message box (OK once they run out), a path picks that
    ''' file in a file dialog.
    ''' </summary>
    Public Function Click(form As Form, controlName As String, ParamArray answers() As Object) As List(Of String)
        Return ClickOn(Find(Of Control)(form, controlName), answers)
    End Function

    Public Function ClickOn(target As Control, ParamArray answers() As Object) As List(Of String)
        Dim seen As New List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.Modal).ToList()
                    Dim answer = If(pending.Count > 0, pending.Dequeue(), DialogResult.OK)
                    If dialog.GetType().Name = "MessageBoxForm" Then
                        seen.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                        dialog.DialogResult = DirectCast(answer, DialogResult)
                    Else
                        Dim label = dialog.Controls.OfType(Of Label)().Single(Function(l) l.Text = "File name:")
                        dialog.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First().Text = CStr(answer)
                        dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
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

    ''' <summary>Clicks the row of the grid whose first cell holds the value, as a user would.</summary>
    Public Sub ClickRow(form As Form, gridName As String, value As String)
        Dim grid = Find(Of DataGridView)(form, gridName)
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = value)
        Dim cell = grid.GetCellDisplayRectangle(0, row.Index, False)
        Dim press As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
        For Each handler In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {press})
        Next
    End Sub

    ''' <summary>The rows of the grid, each as its cells' text joined by |.</summary>
    Public Function Rows(form As Form, gridName As String) As List(Of String)
        Return Find(Of DataGridView)(form, gridName).Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))).ToList()
    End Function

    ''' <summary>Lets the forms handle their events and timers for a while.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Lets the forms work until the condition holds, ten seconds at the most.</summary>
    Public Sub PumpUntil(condition As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < until
            Pump(20)
        End While
    End Sub

    ''' <summary>A picture file of the given size and colour.</summary>
    Public Function PictureFile(width As Integer, height As Integer, color As Color) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), NewId() & ".png")
        Using image As New Bitmap(width, height), g = Graphics.FromImage(image)
            g.Clear(color)
            image.Save(path, Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    ''' <summary>The size of a stored picture.</summary>
    Public Function StoredSize(data As Object) As Size
        Using image = Drawing.Image.FromStream(New IO.MemoryStream(DirectCast(data, Byte())))
            Return image.Size
        End Using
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
