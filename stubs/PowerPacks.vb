' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not on this machine and no registry serves:
' a container control that draws its shapes, and the line shape the form uses.
Imports System.Collections.Generic
Imports System.Drawing.Drawing2D

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Friend Container As ShapeContainer
        Public Property Name As String

        Friend MustOverride Sub Draw(graphics As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Private LineColor As Color
        ''' <summary>
        ''' Only BorderColor redraws; setting the end points, width or style here does not repaint
        ''' until the container next paints, unlike PowerPacks.
        ''' </summary>
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
        Public Property BorderWidth As Integer = 1
        Public Property BorderStyle As DashStyle

        ''' <summary>Setting it redraws the line.</summary>
        Public Property BorderColor As Color
            Get
                Return LineColor
            End Get
            Set(value As Color)
                LineColor = value
                If Container IsNot Nothing Then Container.Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(graphics As Graphics)
            Using LinePen As New Pen(LineColor, BorderWidth) With {.DashStyle = BorderStyle}
                graphics.DrawLine(LinePen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
        Private ReadOnly Owner As ShapeContainer

        Public Sub New(owner As ShapeContainer)
            Me.Owner = owner
        End Sub

        Public Shadows Sub AddRange(shapes As Shape())
            For Each Item As Shape In shapes
                Item.Container = Owner
                Add(Item)
            Next
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Item As Shape In Shapes
                Item.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
