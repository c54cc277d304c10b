' Stand-in for Microsoft.VisualBasic.PowerPacks (not to be had here): the shape container and the
' line shapes that the forms' designers set, drawn on the form.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Draws its shapes on its parent's surface, beneath the parent's other controls; the container
    ''' itself stays hidden so that it covers nothing.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf DrawShapes
        End Sub

        ''' <summary>Moves the shapes with the controls when the form scales them.</summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each shape In Shapes
                shape.Scale(factor)
            Next
        End Sub

        Private Sub DrawShapes(sender As Object, e As PaintEventArgs)
            e.Graphics.TranslateTransform(Left, Top)
            For Each shape In Shapes
                If shape.Visible Then shape.Draw(e.Graphics)
            Next
            e.Graphics.ResetTransform()
        End Sub
    End Class

    Public MustInherit Class Shape
        Inherits Component

        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property SelectionColor As Color = SystemColors.Highlight
        Public Property Visible As Boolean = True

        Friend MustOverride Sub Draw(graphics As Graphics)
        Friend MustOverride Sub Scale(factor As SizeF)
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

        Friend Overrides Sub Scale(factor As SizeF)
            X1 = CInt(X1 * factor.Width)
            X2 = CInt(X2 * factor.Width)
            Y1 = CInt(Y1 * factor.Height)
            Y2 = CInt(Y2 * factor.Height)
        End Sub
    End Class

End Namespace
