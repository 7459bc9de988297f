' Stand-in for the Visual Basic PowerPacks shapes (ShapeContainer, OvalShape, LineShape), which
' cannot be had here. It holds only the members that the form designers use: it draws the shapes
' and raises an oval's Click when the container is clicked inside it.

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String

        Friend MustOverride Sub Draw(ByVal g As Graphics)

        ''' <summary>
        ''' A shape that does not override this is never hit, so a LineShape in this stub never gets
        ''' a click, unlike PowerPacks, where LineShape has its own Click event.
        ''' </summary>
        Friend Overridable Function HitTest(ByVal p As Point) As Boolean
            Return False
        End Function

        Friend Overridable Sub OnClick(ByVal e As EventArgs)
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape

        Public Property FillColor As Color
        Public Property FillStyle As FillStyle
        Public Property Location As Point
        Public Property Size As Size

        Public Event Click As EventHandler

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Dim bounds As New Rectangle(Location, Size)
            If FillStyle = FillStyle.Solid Then
                Using brush As New SolidBrush(FillColor)
                    g.FillEllipse(brush, bounds)
                End Using
            End If
            g.DrawEllipse(Pens.Black, bounds)
        End Sub

        Friend Overrides Function HitTest(ByVal p As Point) As Boolean
            Dim rx As Double = Size.Width / 2, ry As Double = Size.Height / 2
            Dim dx As Double = (p.X - Location.X - rx) / rx, dy As Double = (p.Y - Location.Y - ry) / ry
            Return dx * dx + dy * dy <= 1
        End Function

        Friend Overrides Sub OnClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each s As Shape In Shapes
                If s.HitTest(e.Location) Then s.OnClick(e)
            Next
        End Sub
    End Class
End Namespace
