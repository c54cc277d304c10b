Imports Emgu.CV
Imports Emgu.CV.Structure
Imports Emgu.CV.CvEnum
Partial Public Class entryCamera


    Private VideoSource As IVideoSource
    Private MotionDetector As IMotionDetector
    Private notAlive As System.Exception

    Private Sub camera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cameraPicture.Click

    End Sub
    Delegate Sub ShowErrorDelegate(ByVal message As String)
    Private Sub ShowError(ByVal message As String)
        ' if we're called from another thread - sync the request to the main thread
        If Me.InvokeRequired Then
            Dim d As New ShowErrorDelegate(AddressOf ShowError)
            ' Invoke is synchronous, so the calling thread stays blocked until the user closes the
            ' message box on the UI thread.
            Me.Invoke(d, message)
        Else
            ' "MessageBox.Show" is main-thread-only routine, so we have to sync the request
            MessageBox.Show(message)
        End If
    End Sub
    ''' <summary>
    ''' This handler may be raised from any thread because ShowError marshals the message itself.
    ''' </summary>
    Private Sub VideoSource_Error(sender As Object, ex As VideoSourceErrorEventArgs)
        Me.ShowError(ex.Description)
    End Sub

End Class
