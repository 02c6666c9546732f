' Stand-in for Microsoft.VisualBasic.PowerPacks, which is neither on NuGet nor in Mono: only the
' shapes that form1 uses. A ShapeContainer draws its shapes, and any change to a shape redraws it.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Private _visible As Boolean = True
        Private _borderColor As Color = SystemColors.WindowText
        Friend Container As ShapeContainer

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Changed()
            End Set
        End Property

        Protected Sub Changed()
            If Container IsNot Nothing Then Container.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)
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

        Friend Overrides Sub Draw(g As Graphics)
            ' In this stub the border is always a solid one-pixel pen, unlike PowerPacks, whose
            ' BorderWidth and BorderStyle change the border.
            Using pen As New Pen(BorderColor)
                g.DrawLine(pen, _x1, _y1, _x2, _y2)
            End Using
        End Sub
    End Class

    ''' <summary>A shape that fills a box: the box's outline is drawn in BorderColor, its inside in
    ''' FillColor unless that is transparent.</summary>
    Public MustInherit Class AreaShape
        Inherits Shape
        Private _location As Point
        Private _size As Size
        Private _fillColor As Color = Color.Transparent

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

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Dim box As New Rectangle(_location, _size)
            ' Here, whether the box is filled depends only on FillColor's alpha. PowerPacks fills
            ' according to FillStyle and BackStyle, which this stub lacks.
            If _fillColor.A > 0 Then
                Using brush As New SolidBrush(_fillColor)
                    Fill(g, brush, box)
                End Using
            End If
            Using pen As New Pen(BorderColor)
                Outline(g, pen, box)
            End Using
        End Sub

        Protected MustOverride Sub Fill(g As Graphics, brush As Brush, box As Rectangle)
        Protected MustOverride Sub Outline(g As Graphics, pen As Pen, box As Rectangle)
    End Class

    Public Class OvalShape
        Inherits AreaShape

        Protected Overrides Sub Fill(g As Graphics, brush As Brush, box As Rectangle)
            g.FillEllipse(brush, box)
        End Sub

        Protected Overrides Sub Outline(g As Graphics, pen As Pen, box As Rectangle)
            g.DrawEllipse(pen, box)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits AreaShape

        Protected Overrides Sub Fill(g As Graphics, brush As Brush, box As Rectangle)
            g.FillRectangle(brush, box)
        End Sub

        Protected Overrides Sub Outline(g As Graphics, pen As Pen, box As Rectangle)
            g.DrawRectangle(pen, box)
        End Sub
    End Class

    ''' <summary>The control that holds the shapes and draws the visible ones, in the order added.</summary>
    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes.Items
                If item.Visible Then item.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly _owner As ShapeContainer
        Friend ReadOnly Items As New List(Of Shape)

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each item As Shape In shapes
                item.Container = _owner
                Items.Add(item)
            Next
            _owner.Invalidate()
        End Sub
    End Class

End Namespace
