' Stand-in for Microsoft.VisualBasic.PowerPacks, which no registry here serves. It holds only what
' Form1 uses: a ShapeContainer control that draws its rectangle shapes and hands a mouse click to
' the shape under it.

''' <summary>
''' A control that draws the shapes in Shapes and raises the Click of the shape that a mouse
''' click lands in. A click between shapes raises none.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As ShapeCollection

    Public Sub New()
        Shapes = New ShapeCollection(Me)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each shape In Shapes.Items
            shape.Paint(e.Graphics)
        Next
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        ClickShapeAt(e)
    End Sub

    ' A quick second click arrives as a double click; it is a click on the shape all the same.
    Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseDoubleClick(e)
        ClickShapeAt(e)
    End Sub

    Private Sub ClickShapeAt(ByVal e As MouseEventArgs)
        For Each shape In Shapes.Items
            If shape.HitTest(e.Location) Then
                shape.OnClick(e)
                Exit For
            End If
        Next
    End Sub
End Class

''' <summary>
''' The shapes of one ShapeContainer; AddRange hands each shape its container.
''' </summary>
Public Class ShapeCollection
    Private ReadOnly owner As ShapeContainer
    Friend ReadOnly Items As New List(Of Shape)

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each shape In shapes
            shape.Parent = owner
            Items.Add(shape)
        Next
        owner.Invalidate()
    End Sub
End Class

Public MustInherit Class Shape
    Public Property Name As String
    Friend Parent As ShapeContainer

    Public Event Click As EventHandler

    Friend Sub OnClick(ByVal e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub

    Friend MustOverride Sub Paint(ByVal g As Graphics)
    Friend MustOverride Function HitTest(ByVal p As Point) As Boolean
End Class

''' <summary>
''' A rectangle outlined in black. BackStyle 0 leaves it clear (transparent); 1 fills it with
''' BackColor (opaque).
''' </summary>
Public Class RectangleShape
    Inherits Shape

    Public Property Location As Point
    Public Property Size As Size
    Public Property BackColor As Color = SystemColors.Control
    Private style As Integer

    Public Property BackStyle As Integer
        Get
            Return style
        End Get
        Set(ByVal value As Integer)
            style = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Set
    End Property

    Friend Overrides Sub Paint(ByVal g As Graphics)
        Dim bounds As New Rectangle(Location, Size)
        If BackStyle = 1 Then
            Using brush As New SolidBrush(BackColor)
                g.FillRectangle(brush, bounds)
            End Using
        End If
        g.DrawRectangle(Pens.Black, bounds)
    End Sub

    Friend Overrides Function HitTest(ByVal p As Point) As Boolean
        Return New Rectangle(Location, Size).Contains(p)
    End Function
End Class
