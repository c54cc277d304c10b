' Stand-in for the Emgu.CV camera capture (no package is served here, and a camera is a device):
' each frame that Capture gives is drawn afresh and differs from the one before it.

Namespace Emgu.CV

    Public Class Capture
        Implements IDisposable
        Private frameNumber As Integer

        ''' <summary>No device is held: the frames are drawn.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public Function QueryFrame() As [Structure].Frame
            frameNumber += 1
            Return New [Structure].Frame(frameNumber)
        End Function
    End Class

End Namespace

Namespace Emgu.CV.[Structure]

    Public Class Frame
        Private ReadOnly number As Integer

        Friend Sub New(number As Integer)
            Me.number = number
        End Sub

        Public Function ToBitmap() As Bitmap
            Dim width As Integer = CvEnum.FrameSize.Width, height As Integer = CvEnum.FrameSize.Height
            Dim image As New Bitmap(width, height)
            Using g = Graphics.FromImage(image), font As New Font(FontFamily.GenericSansSerif, 12)
                g.Clear(Color.FromArgb((number * 7) Mod 256, (number * 3) Mod 256, 160))
                g.FillRectangle(Brushes.White, (number * 4) Mod width, 0, 8, height)
                g.DrawString("frame " & number, font, Brushes.Black, 8, 8)
            End Using
            Return image
        End Function
    End Class

End Namespace

Namespace Emgu.CV.CvEnum

    Public Enum FrameSize
        Width = 160
        Height = 120
    End Enum

End Namespace
