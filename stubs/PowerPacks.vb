' Stand-in for Microsoft.VisualBasic.PowerPacks: ShapeContainer drawing its LineShapes.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A see-through control that draws its shapes over its parent's background.</summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Inherits Component

        Public Property Name As String

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
        Public Property BorderStyle As DashStyle = DashStyle.Solid

        Friend Overrides Sub Draw(g As Graphics)
            ' Every line is drawn black and one pixel wide in this stub, while the real LineShape
            ' draws with its BorderColor and BorderWidth properties, which this stub lacks.
            Using p As New Pen(Color.Black) With {.DashStyle = BorderStyle}
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
