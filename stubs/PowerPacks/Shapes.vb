' Stand-in for the shape part of Microsoft.VisualBasic.PowerPacks (no registry serves it): only the
' members that ShiftBox's designers and Instruction_50 use. A ShapeContainer takes no room of its
' own: it paints its shapes onto its parent's surface, so whatever the parent draws itself (such as
' main's lever bars) stays visible.

Public Enum FillStyle
    Transparent = 0
    Solid = 1
End Enum

Public MustInherit Class Shape
    Public Property Name As String
    Friend Container As ShapeContainer

    Friend MustOverride Sub Draw(ByVal g As Graphics)

    ''' <summary>The area the shape covers, in its container's coordinates.</summary>
    Friend MustOverride ReadOnly Property Area As Rectangle

    ''' <summary>Asks the parent of the container to repaint the shape's area alone.</summary>
    Protected Sub Repaint()
        If Container IsNot Nothing Then Container.RepaintArea(Area)
    End Sub
End Class

Public MustInherit Class SimpleShape
    Inherits Shape

    Private mLocation As Point
    Private mSize As Size
    Private mFillColor As Color = Color.Transparent
    Private mFillStyle As FillStyle = FillStyle.Transparent

    Public Property Location As Point
        Get
            Return mLocation
        End Get
        Set(ByVal value As Point)
            If value <> mLocation Then Repaint() : mLocation = value : Repaint()
        End Set
    End Property

    Public Property Size As Size
        Get
            Return mSize
        End Get
        Set(ByVal value As Size)
            If value <> mSize Then Repaint() : mSize = value : Repaint()
        End Set
    End Property

    Public Property FillColor As Color
        Get
            Return mFillColor
        End Get
        Set(ByVal value As Color)
            If value <> mFillColor Then mFillColor = value : Repaint()
        End Set
    End Property

    Public Property FillStyle As FillStyle
        Get
            Return mFillStyle
        End Get
        Set(ByVal value As FillStyle)
            If value <> mFillStyle Then mFillStyle = value : Repaint()
        End Set
    End Property

    Protected ReadOnly Property Bounds As Rectangle
        Get
            Return New Rectangle(mLocation, mSize)
        End Get
    End Property

    Friend Overrides ReadOnly Property Area As Rectangle
        Get
            Return New Rectangle(mLocation.X, mLocation.Y, mSize.Width + 1, mSize.Height + 1)
        End Get
    End Property
End Class

Public Class RectangleShape
    Inherits SimpleShape

    ''' <summary>
    ''' Fills only when FillStyle is Solid, then always outlines with a one-pixel black pen;
    ''' PowerPacks shapes also offer BorderColor, BorderWidth and hatch fill styles, which this stub
    ''' lacks.
    ''' </summary>
    Friend Overrides Sub Draw(ByVal g As Graphics)
        If FillStyle = FillStyle.Solid Then
            Using brush As New SolidBrush(FillColor)
                g.FillRectangle(brush, Bounds)
            End Using
        End If
        g.DrawRectangle(Pens.Black, Bounds)
    End Sub
End Class

Public Class OvalShape
    Inherits SimpleShape

    Friend Overrides Sub Draw(ByVal g As Graphics)
        If FillStyle = FillStyle.Solid Then
            Using brush As New SolidBrush(FillColor)
                g.FillEllipse(brush, Bounds)
            End Using
        End If
        g.DrawEllipse(Pens.Black, Bounds)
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

    Friend Overrides ReadOnly Property Area As Rectangle
        Get
            Return Rectangle.FromLTRB(Math.Min(X1, X2), Math.Min(Y1, Y2), Math.Max(X1, X2) + 1, Math.Max(Y1, Y2) + 1)
        End Get
    End Property
End Class

Public Class ShapeCollection
    Inherits System.Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each item As Shape In shapes
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        item.Container = owner
        MyBase.InsertItem(index, item)
        owner.RepaintArea(item.Area)
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Private paintedParent As Control

    Public ReadOnly Property Shapes As ShapeCollection

    Public Sub New()
        Shapes = New ShapeCollection(Me)
        ' The container stays hidden and paints its shapes from the parent's Paint event, offset
        ' by its own Left and Top; unlike PowerPacks, these shapes raise no mouse or click events.
        Visible = False
    End Sub

    Friend Sub RepaintArea(ByVal area As Rectangle)
        area.Offset(Location)
        If paintedParent IsNot Nothing Then paintedParent.Invalidate(area)
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        If paintedParent IsNot Nothing Then RemoveHandler paintedParent.Paint, AddressOf PaintShapes
        paintedParent = Parent
        If paintedParent IsNot Nothing Then AddHandler paintedParent.Paint, AddressOf PaintShapes
        MyBase.OnParentChanged(e)
    End Sub

    Private Sub PaintShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
        e.Graphics.TranslateTransform(Left, Top)
        For Each item As Shape In Shapes
            item.Draw(e.Graphics)
        Next
        e.Graphics.Restore(state)
    End Sub
End Class
