' Stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs), which cannot be had
' here: only the members that the program's designers call. A ShapeContainer is a control that
' covers its parent and draws the LineShapes it holds.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Anchor As System.Windows.Forms.AnchorStyles
        Public Property BorderColor As System.Drawing.Color = System.Drawing.Color.Black
        Friend MustOverride Sub Draw(g As System.Drawing.Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        ''' <summary>
        ''' Draws a plain one-pixel solid line in BorderColor; the library's LineShape also has
        ''' BorderWidth and BorderStyle, which this stub lacks.
        ''' </summary>
        Friend Overrides Sub Draw(g As System.Drawing.Graphics)
            Using p As New System.Drawing.Pen(BorderColor)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly owner As ShapeContainer
        Private ReadOnly items As New System.Collections.Generic.List(Of Shape)

        Friend Sub New(container As ShapeContainer)
            owner = container
        End Sub

        Public Sub AddRange(shapes As Shape())
            items.AddRange(shapes)
            owner.Invalidate()
        End Sub

        Friend ReadOnly Property List As System.Collections.Generic.List(Of Shape)
            Get
                Return items
            End Get
        End Property
    End Class

    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes.List
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
