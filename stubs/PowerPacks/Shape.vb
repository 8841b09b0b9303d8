' Stand-in for the PowerPacks shapes (not available on these machines), written from the program's callers.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A shape drawn by a ShapeContainer.</summary>
    Public MustInherit Class Shape

        Private _borderColor As Color = SystemColors.WindowText
        Private _borderStyle As DashStyle = DashStyle.Solid
        Private _borderWidth As Integer = 1

        Public Property Name As String = ""

        ''' <summary>The container that draws this shape (set when the shape is added to its Shapes).</summary>
        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Friend Set(value As ShapeContainer)
                ' The setter is Friend and only records the container, so setting Parent here does
                ' not put the shape in that container's Shapes, unlike PowerPacks, whose public
                ' Parent setter moves the shape into the new container's collection.
                _parent = value
            End Set
        End Property
        Private _parent As ShapeContainer

        Public Event Click As EventHandler

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderStyle As DashStyle
            Get
                Return _borderStyle
            End Get
            Set(value As DashStyle)
                _borderStyle = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = Math.Max(1, value)
                Invalidate()
            End Set
        End Property

        ''' <summary>Asks the container to repaint.</summary>
        Public Sub Invalidate()
            If _parent IsNot Nothing Then _parent.Invalidate()
        End Sub

        Protected Function MakeBorderPen() As Pen
            Dim p As New Pen(_borderColor, _borderWidth)
            p.DashStyle = _borderStyle
            Return p
        End Function

        Friend MustOverride Sub Draw(g As Graphics)

        Friend MustOverride Function HitTest(pt As Point) As Boolean

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub DoClick(e As EventArgs)
            OnClick(e)
        End Sub

    End Class

    ''' <summary>The shapes of a container; the first one is drawn on top.</summary>
    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Shape)
            Me(index).Parent = Nothing
            MyBase.SetItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each s In Me
                s.Parent = Nothing
            Next
            MyBase.ClearItems()
            _owner.Invalidate()
        End Sub

    End Class

End Namespace
