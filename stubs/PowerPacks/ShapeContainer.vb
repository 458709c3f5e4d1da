' Stand-in for the PowerPacks ShapeContainer, which can't be had here: a control that draws the
' lines of the LineShapes it holds, in its ForeColor, scaled with the form.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of LineShape)()

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(ForeColor)
                For Each shape As LineShape In Shapes
                    e.Graphics.DrawLine(pen, shape.X1, shape.Y1, shape.X2, shape.Y2)
                Next
            End Using
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each shape As LineShape In Shapes
                shape.X1 = CInt(shape.X1 * factor.Width)
                shape.X2 = CInt(shape.X2 * factor.Width)
                shape.Y1 = CInt(shape.Y1 * factor.Height)
                shape.Y2 = CInt(shape.Y2 * factor.Height)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A line from (X1, Y1) to (X2, Y2) in its ShapeContainer.
    ''' </summary>
    Public Class LineShape
        Public Property Name As String = ""
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
    End Class

End Namespace
