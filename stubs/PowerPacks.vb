' Stand-in for Microsoft.VisualBasic.PowerPacks (not to be had here): the shape container and the
' line shapes that the forms' designers set, drawn on the form.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each shape In Shapes
                If shape.Visible Then shape.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Inherits Component

        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property SelectionColor As Color = SystemColors.Highlight
        Public Property Visible As Boolean = True

        Friend MustOverride Sub Draw(graphics As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(graphics As Graphics)
            Using pen As New Pen(BorderColor)
                graphics.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
