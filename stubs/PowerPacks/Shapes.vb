' Stand-in for the Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks): the line, oval and
' rectangle shapes that a ShapeContainer paints. A change that shows repaints the container.

Public Enum FillStyle
    ''' <summary>
    ''' Only two fill styles exist in this stub; the Power Packs FillStyle enumeration also has
    ''' hatch patterns, which are neither listed nor drawn here.
    ''' </summary>
    Transparent
    Solid
End Enum

Public MustInherit Class Shape

    Friend Parent As ShapeContainer
    Private _borderColor As Color = SystemColors.WindowText
    Private _borderWidth As Integer = 1

    Public Property Name As String

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            Change(_borderColor, value)
        End Set
    End Property

    Public Property BorderWidth As Integer
        Get
            Return _borderWidth
        End Get
        Set(ByVal value As Integer)
            Change(_borderWidth, value)
        End Set
    End Property

    ' Stores a new value and has the container repaint when it differs from the old one.
    Protected Sub Change(Of T)(ByRef field As T, ByVal value As T)
        If Not Equals(field, value) Then
            field = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End If
    End Sub

    Friend MustOverride Sub Paint(ByVal graphics As Graphics)

End Class

Public Class LineShape
    Inherits Shape

    Private _x1, _y1, _x2, _y2 As Integer

    Public Property X1 As Integer
        Get
            Return _x1
        End Get
        Set(ByVal value As Integer)
            Change(_x1, value)
        End Set
    End Property

    Public Property Y1 As Integer
        Get
            Return _y1
        End Get
        Set(ByVal value As Integer)
            Change(_y1, value)
        End Set
    End Property

    Public Property X2 As Integer
        Get
            Return _x2
        End Get
        Set(ByVal value As Integer)
            Change(_x2, value)
        End Set
    End Property

    Public Property Y2 As Integer
        Get
            Return _y2
        End Get
        Set(ByVal value As Integer)
            Change(_y2, value)
        End Set
    End Property

    Friend Overrides Sub Paint(ByVal graphics As Graphics)
        Using pen As New Pen(BorderColor, BorderWidth)
            graphics.DrawLine(pen, X1, Y1, X2, Y2)
        End Using
    End Sub

End Class

' A shape filled inside its bounds; BackColor and FillGradientColor are kept but not drawn, as
' neither shows with a transparent back and a solid fill.
Public MustInherit Class SimpleShape
    Inherits Shape

    Private _location As Point
    Private _size As Size
    Private _fillColor As Color = Color.Transparent
    Private _fillStyle As FillStyle = FillStyle.Transparent

    Public Property BackColor As Color
    Public Property FillGradientColor As Color

    Public Property Location As Point
        Get
            Return _location
        End Get
        Set(ByVal value As Point)
            Change(_location, value)
        End Set
    End Property

    Public Property Size As Size
        Get
            Return _size
        End Get
        Set(ByVal value As Size)
            Change(_size, value)
        End Set
    End Property

    Public Property FillColor As Color
        Get
            Return _fillColor
        End Get
        Set(ByVal value As Color)
            Change(_fillColor, value)
        End Set
    End Property

    Public Property FillStyle As FillStyle
        Get
            Return _fillStyle
        End Get
        Set(ByVal value As FillStyle)
            Change(_fillStyle, value)
        End Set
    End Property

    Protected MustOverride Sub AddOutline(ByVal path As GraphicsPath, ByVal bounds As Rectangle)

    Friend Overrides Sub Paint(ByVal graphics As Graphics)
        Using path As New GraphicsPath(), pen As New Pen(BorderColor, BorderWidth), brush As New SolidBrush(FillColor)
            AddOutline(path, New Rectangle(Location, Size))
            If FillStyle = FillStyle.Solid Then graphics.FillPath(brush, path)
            graphics.DrawPath(pen, path)
        End Using
    End Sub

End Class

Public Class OvalShape
    Inherits SimpleShape

    Protected Overrides Sub AddOutline(ByVal path As GraphicsPath, ByVal bounds As Rectangle)
        path.AddEllipse(bounds)
    End Sub

End Class

Public Class RectangleShape
    Inherits SimpleShape

    Protected Overrides Sub AddOutline(ByVal path As GraphicsPath, ByVal bounds As Rectangle)
        path.AddRectangle(bounds)
    End Sub

End Class
