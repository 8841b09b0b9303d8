' Stand-in for the PowerPacks shapes (not available on these machines), written from the program's callers.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A straight line from (X1, Y1) to (X2, Y2), in the container's coordinates.</summary>
    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(value As Integer)
                _x1 = value
                Invalidate()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(value As Integer)
                _y1 = value
                Invalidate()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(value As Integer)
                _x2 = value
                Invalidate()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(value As Integer)
                _y2 = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Using p = MakeBorderPen()
                g.DrawLine(p, _x1, _y1, _x2, _y2)
            End Using
        End Sub

        ' A click counts when it falls within a few pixels of the line.
        Friend Overrides Function HitTest(pt As Point) As Boolean
            Dim dx As Double = _x2 - _x1, dy As Double = _y2 - _y1
            Dim len2 As Double = dx * dx + dy * dy
            Dim t As Double = 0
            If len2 > 0 Then t = Math.Max(0, Math.Min(1, ((pt.X - _x1) * dx + (pt.Y - _y1) * dy) / len2))
            Dim ex As Double = pt.X - (_x1 + t * dx), ey As Double = pt.Y - (_y1 + t * dy)
            Return Math.Sqrt(ex * ex + ey * ey) <= BorderWidth / 2.0 + 3
        End Function

    End Class

End Namespace
