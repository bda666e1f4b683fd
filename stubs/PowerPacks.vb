' Stand-in for the Visual Basic PowerPacks line shapes (Microsoft.VisualBasic.PowerPacks
' ShapeContainer, Shape, LineShape and the Shapes collection), which can't be had. Only what the
' Designer files set is here. The container takes no room of its own: it draws its shapes on the
' control it is added to, offset by its own Location.

Namespace Global.Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Holds the shapes of one form or group box and draws them when that parent paints.
    ''' </summary>
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly _shapes As ShapeCollection
        Private _host As Control

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            ' The shapes are drawn on the parent, so the container itself is never shown and
            ' never takes a click from the controls around it.
            Me.Visible = False
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If _host IsNot Nothing Then RemoveHandler _host.Paint, AddressOf HostPaint
            _host = Me.Parent
            If _host IsNot Nothing Then
                AddHandler _host.Paint, AddressOf HostPaint
                _host.Invalidate()
            End If
        End Sub

        Private Sub HostPaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            For Each s As Shape In _shapes
                If s.Visible Then s.DrawOn(e.Graphics, Me.Left, Me.Top)
            Next
        End Sub

        Friend Sub Redraw()
            If _host IsNot Nothing Then _host.Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _host IsNot Nothing Then
                RemoveHandler _host.Paint, AddressOf HostPaint
                _host = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' The shapes of one container.
    ''' </summary>
    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.SetParent(_owner)
            _owner.Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).SetParent(Nothing)
            MyBase.RemoveItem(index)
            _owner.Redraw()
        End Sub
    End Class

    ''' <summary>
    ''' A shape drawn by its container.
    ''' </summary>
    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private _parent As ShapeContainer
        Private _borderColor As Color = SystemColors.WindowText
        Private _visible As Boolean = True

        Public Property Name As String

        ''' <summary>
        ''' The container that draws the shape; setting it moves the shape there.
        ''' </summary>
        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(ByVal value As ShapeContainer)
                If value Is _parent Then Return
                If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
                If value IsNot Nothing Then value.Shapes.Add(Me)
            End Set
        End Property

        Friend Sub SetParent(ByVal value As ShapeContainer)
            _parent = value
        End Sub

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value
                Redraw()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Redraw()
            End Set
        End Property

        Protected Sub Redraw()
            If _parent IsNot Nothing Then _parent.Redraw()
        End Sub

        ''' <summary>
        ''' Draws the shape; (dx, dy) is the container's place on the parent.
        ''' </summary>
        Friend MustOverride Sub DrawOn(ByVal g As Graphics, ByVal dx As Integer, ByVal dy As Integer)
    End Class

    ''' <summary>
    ''' A straight line from (X1, Y1) to (X2, Y2), in pixels inside its container.
    ''' </summary>
    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                _x1 = value
                Redraw()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                _y1 = value
                Redraw()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                _x2 = value
                Redraw()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                _y2 = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub DrawOn(ByVal g As Graphics, ByVal dx As Integer, ByVal dy As Integer)
            Using p As New Pen(BorderColor)
                g.DrawLine(p, _x1 + dx, _y1 + dy, _x2 + dx, _y2 + dy)
            End Using
        End Sub
    End Class

End Namespace
