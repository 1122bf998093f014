' Stand-in for ComponentFactory.Krypton.Toolkit: KryptonGroupBox (a captioned box holding a panel) and
' KryptonContextMenuItems.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteMode
        [Global]
        Office2010Blue
    End Enum

    ''' <summary>A group box whose heading and image come from Values; children go on Panel.</summary>
    Public Class KryptonGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' Only stored: painting always uses system colours, whereas Krypton draws the control with
        ''' the chosen palette.
        ''' </summary>
        Public Property PaletteMode As PaletteMode
        Public ReadOnly Property Panel As New KryptonGroupPanel
        Public ReadOnly Property Values As CaptionValues

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Values = New CaptionValues(Me)
            Panel.Dock = DockStyle.Fill
            Controls.Add(Panel)
        End Sub

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return Math.Max(Font.Height, If(Values.Image Is Nothing, 0, Values.Image.Height)) + 2
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim h As Integer = CaptionHeight
                Return New Rectangle(3, h, Math.Max(0, Width - 6), Math.Max(0, Height - h - 3))
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim h As Integer = CaptionHeight
            g.Clear(BackColor)
            g.DrawRectangle(SystemPens.ControlDark, 0, h \ 2, Width - 1, Height - h \ 2 - 1)
            Dim x As Integer = 8
            Dim textSize As Size = TextRenderer.MeasureText(Text, Font)
            Dim imageWidth As Integer = If(Values.Image Is Nothing, 0, Values.Image.Width + 2)
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, x - 2, 0, imageWidth + textSize.Width + 4, h)
            End Using
            If Values.Image IsNot Nothing Then g.DrawImage(Values.Image, x, (h - Values.Image.Height) \ 2, Values.Image.Width, Values.Image.Height)
            TextRenderer.DrawText(g, Text, Font, New Point(x + imageWidth, (h - textSize.Height) \ 2), ForeColor)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class KryptonGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    ''' <summary>Heading (shown as the box's text) and image of a KryptonGroupBox.</summary>
    Public Class CaptionValues
        Private ReadOnly _owner As KryptonGroupBox
        Private _image As Image

        Friend Sub New(owner As KryptonGroupBox)
            _owner = owner
        End Sub

        Public Property Heading As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                _owner.PerformLayout()
                _owner.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An empty component that holds no menu items, unlike Krypton's, which keeps a collection of
    ''' them.
    ''' </summary>
    Public Class KryptonContextMenuItems
        Inherits Component
    End Class

End Namespace
