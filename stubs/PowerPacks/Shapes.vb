' STAND-IN: Microsoft.VisualBasic.PowerPacks (line and rectangle shapes), a library that can't be had here.
' Own code, only the members the program's designers use: ShapeContainer, Shape, LineShape, RectangleShape, BackStyle.
' The ShapeContainer fills its parent (Dock Fill) as a canvas; the shapes' coordinates are relative to that canvas and follow
' its size through their Anchor. The control itself takes only the area its shapes cover, so the controls beneath it stay visible.

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private _borderColor As Color = SystemColors.WindowText
        Private _anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left

        Public Property Name As String

        Public Property Parent As ShapeContainer

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Changed()
            End Set
        End Property

        Public Property Anchor As AnchorStyles
            Get
                Return _anchor
            End Get
            Set(value As AnchorStyles)
                _anchor = value
                Changed()
            End Set
        End Property

        Protected Sub Changed()
            If Parent IsNot Nothing Then Parent.ShapesChanged()
        End Sub

        ' Moves the span lo..hi by the canvas growth d as an anchored control would.
        Protected Shared Sub AnchorSpan(ByRef lo As Integer, ByRef hi As Integer, d As Integer, nearSide As Boolean, farSide As Boolean)
            If nearSide AndAlso farSide Then
                hi += d
            ElseIf farSide Then
                lo += d
                hi += d
            ElseIf Not nearSide Then
                lo += d \ 2
                hi += d \ 2
            End If
        End Sub

        ' Area covered by the shape on a canvas that grew by growth since the coordinates were set.
        Friend MustOverride Function Bounds(growth As Size) As Rectangle

        Friend MustOverride Sub Draw(g As Graphics, growth As Size)

        Friend MustOverride Sub ScaleBy(factor As SizeF)
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(value As Integer)
                _x1 = value
                Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(value As Integer)
                _y1 = value
                Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(value As Integer)
                _x2 = value
                Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(value As Integer)
                _y2 = value
                Changed()
            End Set
        End Property

        Private Sub Ends(growth As Size, ByRef p1 As Point, ByRef p2 As Point)
            Dim left As Integer = Math.Min(_x1, _x2), right As Integer = Math.Max(_x1, _x2)
            Dim top As Integer = Math.Min(_y1, _y2), bottom As Integer = Math.Max(_y1, _y2)
            Dim newLeft As Integer = left, newRight As Integer = right, newTop As Integer = top, newBottom As Integer = bottom
            AnchorSpan(newLeft, newRight, growth.Width, (Anchor And AnchorStyles.Left) <> 0, (Anchor And AnchorStyles.Right) <> 0)
            AnchorSpan(newTop, newBottom, growth.Height, (Anchor And AnchorStyles.Top) <> 0, (Anchor And AnchorStyles.Bottom) <> 0)
            p1 = New Point(If(_x1 = left, newLeft, newRight), If(_y1 = top, newTop, newBottom))
            p2 = New Point(If(_x2 = left, newLeft, newRight), If(_y2 = top, newTop, newBottom))
        End Sub

        Friend Overrides Function Bounds(growth As Size) As Rectangle
            Dim p1, p2 As Point
            Ends(growth, p1, p2)
            Return Rectangle.FromLTRB(Math.Min(p1.X, p2.X), Math.Min(p1.Y, p2.Y), Math.Max(p1.X, p2.X) + 1, Math.Max(p1.Y, p2.Y) + 1)
        End Function

        Friend Overrides Sub Draw(g As Graphics, growth As Size)
            Dim p1, p2 As Point
            Ends(growth, p1, p2)
            ' Always a solid one-pixel pen, since this stub has no BorderWidth or BorderStyle; the
            ' real LineShape draws with both.
            Using pen As New Pen(BorderColor)
                g.DrawLine(pen, p1, p2)
            End Using
        End Sub

        Friend Overrides Sub ScaleBy(factor As SizeF)
            _x1 = CInt(_x1 * factor.Width)
            _x2 = CInt(_x2 * factor.Width)
            _y1 = CInt(_y1 * factor.Height)
            _y2 = CInt(_y2 * factor.Height)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Private _location As Point
        Private _size As New Size(75, 23)
        Private _backColor As Color = SystemColors.Control
        Private _backStyle As BackStyle = BackStyle.Transparent

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value
                Changed()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Changed()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _backStyle
            End Get
            Set(value As BackStyle)
                _backStyle = value
                Changed()
            End Set
        End Property

        Friend Overrides Function Bounds(growth As Size) As Rectangle
            Dim left As Integer = _location.X, right As Integer = _location.X + _size.Width
            Dim top As Integer = _location.Y, bottom As Integer = _location.Y + _size.Height
            AnchorSpan(left, right, growth.Width, (Anchor And AnchorStyles.Left) <> 0, (Anchor And AnchorStyles.Right) <> 0)
            AnchorSpan(top, bottom, growth.Height, (Anchor And AnchorStyles.Top) <> 0, (Anchor And AnchorStyles.Bottom) <> 0)
            Return Rectangle.FromLTRB(left, top, right, bottom)
        End Function

        Friend Overrides Sub Draw(g As Graphics, growth As Size)
            Dim r As Rectangle = Bounds(growth)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            ' Fills only with BackColor when BackStyle is Opaque; the real RectangleShape also has
            ' FillStyle, FillColor and gradient fills, none of which exist here.
            If _backStyle = BackStyle.Opaque Then
                Using brush As New SolidBrush(_backColor)
                    g.FillRectangle(brush, r)
                End Using
            End If
            ' The border is always solid and one pixel wide, where the real RectangleShape follows
            ' its BorderWidth and BorderStyle.
            Using pen As New Pen(BorderColor)
                g.DrawRectangle(pen, r.X, r.Y, r.Width - 1, r.Height - 1)
            End Using
        End Sub

        Friend Overrides Sub ScaleBy(factor As SizeF)
            _location = New Point(CInt(_location.X * factor.Width), CInt(_location.Y * factor.Height))
            _size = New Size(CInt(_size.Width * factor.Width), CInt(_size.Height * factor.Height))
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.ShapesChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Shape)
            Me(index).Parent = Nothing
            MyBase.SetItem(index, item)
            item.Parent = _owner
            _owner.ShapesChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
            _owner.ShapesChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each s As Shape In Me
                s.Parent = Nothing
            Next
            MyBase.ClearItems()
            _owner.ShapesChanged()
        End Sub
    End Class

    ''' <summary>
    ''' Draws its shapes and nothing more: the real ShapeContainer also lets each shape raise its
    ''' own mouse and click events and take the focus, which the shapes here cannot do.
    ''' </summary>
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly _shapes As ShapeCollection
        ' The canvas: the bounds the container is given (by the designer or the parent's Dock layout), in parent coordinates.
        Private _canvas As Rectangle
        ' Canvas size the shapes' coordinates refer to (the size set in code); Anchor follows growth beyond it.
        Private _designSize As Size

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            _canvas = New Rectangle(Point.Empty, Size)
            _designSize = Size
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            SetStyle(ControlStyles.Selectable, False)
            Dock = DockStyle.Fill
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Private ReadOnly Property Growth As Size
            Get
                Return New Size(_canvas.Width - _designSize.Width, _canvas.Height - _designSize.Height)
            End Get
        End Property

        ' Area of the canvas (canvas coordinates) that the shapes cover.
        Private Function Covered() As Rectangle
            Dim r As Rectangle = Rectangle.Empty
            For Each s As Shape In _shapes
                Dim b As Rectangle = s.Bounds(Growth)
                If b.Width > 0 AndAlso b.Height > 0 Then r = If(r.IsEmpty, b, Rectangle.Union(r, b))
            Next
            r.Intersect(New Rectangle(Point.Empty, _canvas.Size))
            Return r
        End Function

        Friend Sub ShapesChanged()
            Place()
            Invalidate()
        End Sub

        Private Sub Place()
            Dim r As Rectangle = Covered()
            MyBase.SetBoundsCore(_canvas.X + r.X, _canvas.Y + r.Y, r.Width, r.Height, BoundsSpecified.All)
        End Sub

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If _shapes Is Nothing Then ' called from the base constructor
                MyBase.SetBoundsCore(x, y, width, height, specified)
                Return
            End If
            ' A layout pass (Dock) passes None with the whole new bounds; code passes what it sets.
            Dim all As Boolean = specified = BoundsSpecified.None
            If all OrElse (specified And BoundsSpecified.X) <> 0 Then _canvas.X = x
            If all OrElse (specified And BoundsSpecified.Y) <> 0 Then _canvas.Y = y
            If all OrElse (specified And BoundsSpecified.Width) <> 0 Then _canvas.Width = width
            If all OrElse (specified And BoundsSpecified.Height) <> 0 Then _canvas.Height = height
            If Not all Then
                If (specified And BoundsSpecified.Width) <> 0 Then _designSize.Width = width
                If (specified And BoundsSpecified.Height) <> 0 Then _designSize.Height = height
            End If
            ShapesChanged()
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            For Each s As Shape In _shapes
                s.ScaleBy(factor)
            Next
            _canvas = New Rectangle(CInt(_canvas.X * factor.Width), CInt(_canvas.Y * factor.Height),
                                    CInt(_canvas.Width * factor.Width), CInt(_canvas.Height * factor.Height))
            _designSize = New Size(CInt(_designSize.Width * factor.Width), CInt(_designSize.Height * factor.Height))
            ShapesChanged()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The control sits where its shapes are; draw in canvas coordinates.
            e.Graphics.TranslateTransform(_canvas.X - Left, _canvas.Y - Top)
            For Each s As Shape In _shapes
                s.Draw(e.Graphics, Growth)
            Next
        End Sub
    End Class

End Namespace
