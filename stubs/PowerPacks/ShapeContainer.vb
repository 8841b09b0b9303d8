' Stand-in for the PowerPacks shapes (not available on these machines), written from the program's callers.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A control that draws its shapes and raises a shape's Click when it is clicked on.</summary>
    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly _shapes As ShapeCollection

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The last shape is at the back, the first on top.
            For i As Integer = _shapes.Count - 1 To 0 Step -1
                _shapes(i).Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each s In _shapes
                If s.HitTest(e.Location) Then
                    s.DoClick(EventArgs.Empty)
                    Exit For
                End If
            Next
        End Sub

    End Class

End Namespace
