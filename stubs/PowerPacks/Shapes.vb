' Stand-in for Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks), which is not to be had
' on Linux: a shape container, line and rectangle shapes that draw themselves. Only the members
' that the program's designer and code use.

''' <summary>
''' A control that holds shapes and draws them in the order they were added.
''' </summary>
Public Class ShapeContainer
    Inherits UserControl

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
        BackColor = Color.Transparent
        Shapes = New ShapeCollection(Me)
    End Sub

    Public ReadOnly Property Shapes As ShapeCollection

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s As Shape In Shapes
            s.Draw(e.Graphics)
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits List(Of Shape)

    Private ReadOnly _owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        _owner = owner
    End Sub

    ''' <summary>
    ''' Only AddRange sets Parent and redraws the container. A shape added through List's own Add is
    ''' still drawn but keeps a null Parent, unlike Power Packs, where any add makes the container
    ''' its parent.
    ''' </summary>
    Public Shadows Sub AddRange(ByVal shapes As Shape())
        For Each s As Shape In shapes
            s.Parent = _owner
        Next
        MyBase.AddRange(shapes)
        _owner.Invalidate()
    End Sub
End Class

Public MustInherit Class Shape
    Inherits System.ComponentModel.Component

    Public Property Name As String
    Public Property Parent As ShapeContainer
    Public Property BorderColor As Color = SystemColors.WindowText
    Public Property BorderWidth As Integer = 1

    ''' <summary>
    ''' Draws the shape again with its current values.
    ''' </summary>
    Public Sub Refresh()
        ' This only invalidates the whole container, so the shape is redrawn at the next paint.
        ' Power Packs redraws it at once.
        If Parent IsNot Nothing Then Parent.Invalidate()
    End Sub

    Friend MustOverride Sub Draw(ByVal g As Graphics)
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor, BorderWidth)
            g.DrawLine(pen, X1, Y1, X2, Y2)
        End Using
    End Sub
End Class

Public Enum FillStyle
    Transparent
    DiagonalCross
End Enum

Public Class RectangleShape
    Inherits Shape

    Public Property Location As Point
    Public Property Size As Size
    Public Property FillStyle As FillStyle = FillStyle.Transparent
    Public Property BackgroundImage As Image
    Public Property BackgroundImageLayout As ImageLayout = ImageLayout.Tile

    Public Property Width As Integer
        Get
            Return Size.Width
        End Get
        Set(ByVal value As Integer)
            Size = New Size(value, Size.Height)
        End Set
    End Property

    Public Property Height As Integer
        Get
            Return Size.Height
        End Get
        Set(ByVal value As Integer)
            Size = New Size(Size.Width, value)
        End Set
    End Property

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Dim area As New Rectangle(Location, Size)
        If BackgroundImage IsNot Nothing Then
            If BackgroundImageLayout = ImageLayout.Stretch Then
                g.DrawImage(BackgroundImage, area)
            Else
                Using brush As New TextureBrush(BackgroundImage)
                    g.FillRectangle(brush, area)
                End Using
            End If
        ElseIf FillStyle = FillStyle.DiagonalCross Then
            Using brush As New HatchBrush(HatchStyle.DiagonalCross, BorderColor, Color.Transparent)
                g.FillRectangle(brush, area)
            End Using
        End If
        Using pen As New Pen(BorderColor, BorderWidth)
            g.DrawRectangle(pen, area)
        End Using
    End Sub
End Class
