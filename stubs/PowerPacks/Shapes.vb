' Stand-in for the Visual Basic PowerPacks shapes, which no package registry here serves: only
' the members that the forms' designer code calls. A ShapeContainer is a control that paints its
' shapes; each shape is drawn at its place, filled as FillStyle or BackStyle says, FillColor
' shading to FillGradientColor where a gradient style is set, and outlined in BorderColor.

Public Enum FillStyle
    Transparent
    Solid
End Enum

Public Enum FillGradientStyle
    None
    Central
    ForwardDiagonal
End Enum

Public Enum BackStyle
    Transparent
    Opaque
End Enum

Public MustInherit Class Shape
    Public Property Name As String
    Public Property Location As Point
    Public Property Size As Size
    Public Property Visible As Boolean = True
    Public Property FillStyle As FillStyle
    Public Property FillColor As Color = Color.Black
    Public Property FillGradientColor As Color = Color.Black
    Public Property FillGradientStyle As FillGradientStyle
    Public Property BorderColor As Color = SystemColors.WindowText
    Public Property BackStyle As BackStyle

    ''' <summary>
    ''' Adds the shape's outline, fitted to bounds, to the path.
    ''' </summary>
    Protected MustOverride Sub AddOutline(ByVal path As GraphicsPath, ByVal bounds As Rectangle)

    Friend Sub Paint(ByVal g As Graphics)
        Dim bounds As New Rectangle(Location, Size)
        Using path As New GraphicsPath
            AddOutline(path, bounds)
            If FillStyle <> FillStyle.Transparent OrElse BackStyle = BackStyle.Opaque Then
                Using brush As Brush = FillBrush(path, bounds)
                    g.FillPath(brush, path)
                End Using
            End If
            Using pen As New Pen(BorderColor)
                g.DrawPath(pen, path)
            End Using
        End Using
    End Sub

    Private Function FillBrush(ByVal path As GraphicsPath, ByVal bounds As Rectangle) As Brush
        Select Case FillGradientStyle
            Case FillGradientStyle.Central
                Return New PathGradientBrush(path) With {.CenterColor = FillColor, .SurroundColors = {FillGradientColor}}
            Case FillGradientStyle.ForwardDiagonal
                Return New LinearGradientBrush(bounds, FillColor, FillGradientColor, LinearGradientMode.ForwardDiagonal)
            Case Else
                Return New SolidBrush(FillColor)
        End Select
    End Function
End Class

Public Class RectangleShape
    Inherits Shape

    Protected Overrides Sub AddOutline(ByVal path As GraphicsPath, ByVal bounds As Rectangle)
        path.AddRectangle(bounds)
    End Sub
End Class

Public Class OvalShape
    Inherits Shape

    Protected Overrides Sub AddOutline(ByVal path As GraphicsPath, ByVal bounds As Rectangle)
        path.AddEllipse(bounds)
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            If item.Visible Then
                item.Paint(e.Graphics)
            End If
        Next
    End Sub
End Class
