' Stand-in for the Visual Basic PowerPacks shapes, which are not to be had under Mono on Linux.
' It holds only the members that the program's designer files and code use: a container control
' that draws its rectangles' borders and its opaque ovals filled, and redraws when a shape moves.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    Public MustInherit Class Shape
        Private _location As Point
        Friend Container As ShapeContainer

        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BackColor As Color = SystemColors.Control
        Public Property BackStyle As BackStyle = BackStyle.Transparent
        Public Property FillGradientColor As Color
        Public Property Size As Size

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                If Container IsNot Nothing Then Container.Invalidate()
            End Set
        End Property

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        ''' <summary>
        ''' Only the border is drawn here, so BackStyle and BackColor are ignored. In PowerPacks, by
        ''' contrast, a RectangleShape also fills its interior with BackColor when BackStyle is
        ''' Opaque.
        ''' </summary>
        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawRectangle(pen, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape

        Friend Overrides Sub Draw(g As Graphics)
            Dim bounds As New Rectangle(Location, Size)
            If BackStyle = BackStyle.Opaque Then
                Using brush As New SolidBrush(BackColor)
                    g.FillEllipse(brush, bounds)
                End Using
            End If
            Using pen As New Pen(BorderColor)
                g.DrawEllipse(pen, bounds)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            item.Container = _owner
            MyBase.InsertItem(index, item)
            _owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class
End Namespace
