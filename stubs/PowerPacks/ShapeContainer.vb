' Stand-in for the Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks): a control that
' paints the shapes of its Shapes collection, the first one on top, as with Controls.

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As ShapeCollection

    Public Sub New()
        Shapes = New ShapeCollection(Me)
        DoubleBuffered = True
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        For index As Integer = Shapes.Count - 1 To 0 Step -1
            Shapes(index).Paint(e.Graphics)
        Next
    End Sub

End Class

Public Class ShapeCollection
    Inherits ObjectModel.Collection(Of Shape)

    Private ReadOnly owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes() As Shape)
        For Each item As Shape In shapes
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        MyBase.InsertItem(index, item)
        item.Parent = owner
        owner.Invalidate()
    End Sub

End Class
