' Stand-in for the PowerPacks shapes (not available on these machines), written from the program's callers.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A rectangle, optionally with rounded corners, a background and a fill.</summary>
    Public Class RectangleShape
        Inherits Shape

        Private _bounds As Rectangle
        Private _backColor As Color = SystemColors.Control
        Private _backStyle As BackStyle = BackStyle.Transparent
        Private _fillColor As Color = Color.Black
        Private _fillStyle As FillStyle = FillStyle.Transparent
        Private _cornerRadius As Integer

        Public Property Location As Point
            Get
                Return _bounds.Location
            End Get
            Set(value As Point)
                _bounds.Location = value
                Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _bounds.Size
            End Get
            Set(value As Size)
                _bounds.Size = value
                Invalidate()
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return _bounds.X
            End Get
            Set(value As Integer)
                _bounds.X = value
                Invalidate()
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return _bounds.Y
            End Get
            Set(value As Integer)
                _bounds.Y = value
                Invalidate()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _bounds.Width
            End Get
            Set(value As Integer)
                _bounds.Width = value
                Invalidate()
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return _bounds.Height
            End Get
            Set(value As Integer)
                _bounds.Height = value
                Invalidate()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Invalidate()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _backStyle
            End Get
            Set(value As BackStyle)
                _backStyle = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                _fillStyle = value
                Invalidate()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set(value As Integer)
                _cornerRadius = Math.Max(0, value)
                Invalidate()
            End Set
        End Property

        ' The bounds with a negative width or height turned round.
        Private Function DrawBounds() As Rectangle
            Dim r = _bounds
            If r.Width < 0 Then r.X += r.Width : r.Width = -r.Width
            If r.Height < 0 Then r.Y += r.Height : r.Height = -r.Height
            Return r
        End Function

        Private Function MakePath(r As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(2 * _cornerRadius, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                ' A polygon, so that a rectangle of no width or height still draws its border as a line.
                path.AddPolygon(New Point() {r.Location, New Point(r.Right, r.Y), New Point(r.Right, r.Bottom), New Point(r.X, r.Bottom)})
            Else
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function

        Friend Overrides Sub Draw(g As Graphics)
            Dim r = DrawBounds()
            Using path = MakePath(r)
                If r.Width > 0 AndAlso r.Height > 0 Then
                    If _backStyle = BackStyle.Opaque Then
                        Using b As New SolidBrush(_backColor)
                            g.FillPath(b, path)
                        End Using
                    End If
                    ' Only solid and the two diagonal hatches are drawn here, because this stub's
                    ' FillStyle has just four values; the PowerPacks FillStyle also offers many
                    ' other hatch patterns, such as Cross.
                    Select Case _fillStyle
                        Case FillStyle.Solid
                            Using b As New SolidBrush(_fillColor)
                                g.FillPath(b, path)
                            End Using
                        Case FillStyle.ForwardDiagonal, FillStyle.BackwardDiagonal
                            Dim hs = If(_fillStyle = FillStyle.ForwardDiagonal, HatchStyle.ForwardDiagonal, HatchStyle.BackwardDiagonal)
                            Using b As New HatchBrush(hs, _fillColor, Color.Transparent)
                                g.FillPath(b, path)
                            End Using
                    End Select
                End If
                Using p = MakeBorderPen()
                    g.DrawPath(p, path)
                End Using
            End Using
        End Sub

        Friend Overrides Function HitTest(pt As Point) As Boolean
            Dim r = DrawBounds()
            r.Inflate(1, 1)
            Return r.Contains(pt)
        End Function

    End Class

End Namespace
