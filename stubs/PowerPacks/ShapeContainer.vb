' Stand-in for the PowerPacks ShapeContainer, which can't be had here: a control that draws the
' lines of the LineShapes it holds, in its ForeColor.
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
