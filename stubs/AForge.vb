' Stand-in for AForge.Video and AForge.Vision.Motion (not served here): the types that entryCamera
' declares.

Namespace AForge.Video

    Public Interface IVideoSource
    End Interface

    Public Class VideoSourceErrorEventArgs
        Inherits EventArgs

        Public Sub New(description As String)
            Me.Description = description
        End Sub

        Public ReadOnly Property Description As String
    End Class

End Namespace

Namespace AForge.Vision.Motion

    Public Interface IMotionDetector
    End Interface

End Namespace
