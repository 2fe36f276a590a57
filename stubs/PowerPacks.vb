' Stand-in for the PowerPacks line shapes, which are not to be had here: only what
' Form1.Designer.vb uses. ShapeContainer is a control that paints each LineShape and scales
' the lines with itself, so that they stay under the boxes when the form auto-scales.
Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public MustInherit Class Shape
        Public Property Name As String
        Friend MustOverride Sub Draw(ByVal g As System.Drawing.Graphics)
        Friend MustOverride Sub Scale(ByVal factor As System.Drawing.SizeF)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As System.Drawing.Graphics)
            g.DrawLine(System.Drawing.SystemPens.WindowText, X1, Y1, X2, Y2)
        End Sub

        Friend Overrides Sub Scale(ByVal factor As System.Drawing.SizeF)
            X1 = CInt(X1 * factor.Width)
            X2 = CInt(X2 * factor.Width)
            Y1 = CInt(Y1 * factor.Height)
            Y2 = CInt(Y2 * factor.Height)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control
        Public ReadOnly Property Shapes As New System.Collections.Generic.List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub ScaleControl(ByVal factor As System.Drawing.SizeF, ByVal specified As System.Windows.Forms.BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In Shapes
                s.Scale(factor)
            Next
            Invalidate()
        End Sub
    End Class
End Namespace
