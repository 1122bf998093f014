' Stand-in for Queens_ImageControl: a panel showing an image at a zoom factor, panned with the mouse.

Namespace Queens_ImageControl

    Public Class ImageControl
        Inherits Panel

        Private _image As Image
        Private _zoom As Double = 1.0
        Private _panStart As Point

        Public Property InitialImage As Image
        Public Property Origin As Point
        Public Property PanButton As MouseButtons = MouseButtons.Left
        Public Property PanMode As Boolean = True
        Public Property ScrollbarsVisible As Boolean = True
        Public Property StretchImageToFit As Boolean
        Public Property ZoomOnMouseWheel As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                UpdateScrollSize()
            End Set
        End Property

        Public Property ZoomFactor As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                If value > 0 Then _zoom = value
                UpdateScrollSize()
            End Set
        End Property

        Private ReadOnly Property Shown As Image
            Get
                Return If(_image, InitialImage)
            End Get
        End Property

        Private Sub UpdateScrollSize()
            Dim img As Image = Shown
            AutoScrollMinSize = If(img Is Nothing OrElse StretchImageToFit OrElse Not ScrollbarsVisible, Size.Empty,
                                   New Size(CInt(img.Width * _zoom), CInt(img.Height * _zoom)))
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            Dim img As Image = Shown
            If img Is Nothing Then Return
            If StretchImageToFit Then
                e.Graphics.DrawImage(img, ClientRectangle)
            Else
                e.Graphics.DrawImage(img, AutoScrollPosition.X + Origin.X, AutoScrollPosition.Y + Origin.Y, CSng(img.Width * _zoom), CSng(img.Height * _zoom))
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            If ZoomOnMouseWheel Then
                ZoomFactor = _zoom * If(e.Delta > 0, 1.25, 0.8)
            Else
                MyBase.OnMouseWheel(e)
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _panStart = e.Location
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If PanMode AndAlso e.Button = PanButton Then
                AutoScrollPosition = New Point(-AutoScrollPosition.X - (e.X - _panStart.X), -AutoScrollPosition.Y - (e.Y - _panStart.Y))
                _panStart = e.Location
                Invalidate()
            End If
        End Sub
    End Class

End Namespace
