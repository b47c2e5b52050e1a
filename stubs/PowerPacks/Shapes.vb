' Stand-in for the PowerPacks library, which is not available here: only the members that
' D8SL3 uses. A ShapeContainer is a control that draws the shapes it holds.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Friend MustOverride Sub Draw(ByVal g As Graphics)
        Friend MustOverride Sub Scale(ByVal factor As SizeF)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub

        Friend Overrides Sub Scale(ByVal factor As SizeF)
            X1 = CInt(X1 * factor.Width)
            X2 = CInt(X2 * factor.Width)
            Y1 = CInt(Y1 * factor.Height)
            Y2 = CInt(Y2 * factor.Height)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New List(Of Shape)

        ' Transparent, so that the controls and the frame behind it show.
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub

        ' The shapes move with the controls when the form scales to its font.
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each item As Shape In Shapes
                item.Scale(factor)
            Next
        End Sub
    End Class

End Namespace
