' Stand-in for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks: ShapeContainer,
' Shape, LineShape, RectangleShape), which are not to be had here: a ShapeContainer is a transparent
' control that paints the lines and rectangles it holds.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Unlike the Power Packs Shape, this one raises no click or mouse events and has no Enabled or
    ''' Cursor, so a shape here is only drawn by its container.
    ''' </summary>
    Public MustInherit Class Shape
        Inherits Component

        Private _visible As Boolean = True
        Private _borderWidth As Integer = 1
        Private _borderColor As Color = SystemColors.WindowText

        Public Property Name() As String
        Public Property Parent() As ShapeContainer

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Redraw()
            End Set
        End Property

        Public Property BorderWidth() As Integer
            Get
                Return _borderWidth
            End Get
            Set(ByVal value As Integer)
                _borderWidth = value
                Redraw()
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value
                Redraw()
            End Set
        End Property

        Protected Sub Redraw()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1() As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                _x1 = value
                Redraw()
            End Set
        End Property

        Public Property Y1() As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                _y1 = value
                Redraw()
            End Set
        End Property

        Public Property X2() As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                _x2 = value
                Redraw()
            End Set
        End Property

        Public Property Y2() As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                _y2 = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Private _location As Point
        Private _size As Size

        Public Property Location() As Point
            Get
                Return _location
            End Get
            Set(ByVal value As Point)
                _location = value
                Redraw()
            End Set
        End Property

        Public Property Size() As Size
            Get
                Return _size
            End Get
            Set(ByVal value As Size)
                _size = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            ' The border is drawn inside the shape's bounds, as the Power Packs draw it.
            Dim half As Single = BorderWidth / 2.0!
            ' The Power Packs RectangleShape can also fill its inside through BackStyle and
            ' FillStyle and can round its corners, but this stub draws only the border.
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawRectangle(pen, Location.X + half, Location.Y + half, Size.Width - BorderWidth, Size.Height - BorderWidth)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly _shapes As ShapeCollection

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Me.BackColor = Color.Transparent
        End Sub

        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In _shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
