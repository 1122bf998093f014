' Stand-in for VF_Button (an image button with normal, hover and pressed looks).
Imports System.Drawing.Drawing2D

Namespace VF_Button

    Public Enum BrdType
        None
    End Enum

    Public Enum FillType
        None
    End Enum

    Public Enum BrdCompoundArray
        [Double]
    End Enum

    Public Enum BMode
        Normal
    End Enum

    Public Enum BType
        Custom
    End Enum

    ''' <summary>Draws Image1, Image2 under the mouse and Image3 while pressed, each at its ImageWidth/ImageHeight
    ''' and ImageAlign, with Text1-3 when ViewText is set.</summary>
    Public Class VF_Button
        Inherits Button

        Private _state As Integer = 1

        Public Property Image1 As Image
        Public Property Image2 As Image
        Public Property Image3 As Image
        Public Property Mode As BMode
        Public Property Type As BType
        Public Property SeeSaw As Boolean
        Public Property BorderBrushColor As Color
        Public Property BorderBrushColor1 As Color
        Public Property BorderBrushColor2 As Color
        Public Property BorderBrushColor3 As Color
        Public Property BorderColor As Color
        Public Property BorderColor1 As Color
        Public Property BorderColor2 As Color
        Public Property BorderColor3 As Color
        Public Property BorderCompoundArray As BrdCompoundArray
        Public Property BorderCompoundArray1 As BrdCompoundArray
        Public Property BorderCompoundArray2 As BrdCompoundArray
        Public Property BorderCompoundArray3 As BrdCompoundArray
        Public Property BorderDashCap As DashCap
        Public Property BorderDashCap1 As DashCap
        Public Property BorderDashCap2 As DashCap
        Public Property BorderDashCap3 As DashCap
        Public Property BorderDashOffset As Short
        Public Property BorderDashOffset1 As Short
        Public Property BorderDashOffset2 As Short
        Public Property BorderDashOffset3 As Short
        Public Property BorderDashStyle As DashStyle
        Public Property BorderDashStyle1 As DashStyle
        Public Property BorderDashStyle2 As DashStyle
        Public Property BorderDashStyle3 As DashStyle
        Public Property BorderGradiantDegree As Short
        Public Property BorderGradiantDegree1 As Short
        Public Property BorderGradiantDegree2 As Short
        Public Property BorderGradiantDegree3 As Short
        Public Property BorderHatchStyle As HatchStyle
        Public Property BorderHatchStyle1 As HatchStyle
        Public Property BorderHatchStyle2 As HatchStyle
        Public Property BorderHatchStyle3 As HatchStyle
        Public Property BorderSize As Short
        Public Property BorderSize1 As Short
        Public Property BorderSize2 As Short
        Public Property BorderSize3 As Short
        Public Property BorderType As BrdType
        Public Property BorderType1 As BrdType
        Public Property BorderType2 As BrdType
        Public Property BorderType3 As BrdType
        Public Property FillBrushColor As Color
        Public Property FillBrushColor1 As Color
        Public Property FillBrushColor2 As Color
        Public Property FillBrushColor3 As Color
        Public Property FillColor As Color
        Public Property FillColor1 As Color
        Public Property FillColor2 As Color
        Public Property FillColor3 As Color
        Public Property FillGradiantDegree As Short
        Public Property FillGradiantDegree1 As Short
        Public Property FillGradiantDegree2 As Short
        Public Property FillGradiantDegree3 As Short
        Public Property FillHatchStyle As HatchStyle
        Public Property FillHatchStyle1 As HatchStyle
        Public Property FillHatchStyle2 As HatchStyle
        Public Property FillHatchStyle3 As HatchStyle
        Public Property FillType As FillType
        Public Property FillType1 As FillType
        Public Property FillType2 As FillType
        Public Property FillType3 As FillType
        Public Property ImageHeight As Short
        Public Property ImageHeight1 As Short
        Public Property ImageHeight2 As Short
        Public Property ImageHeight3 As Short
        Public Property ImageWidth As Short
        Public Property ImageWidth1 As Short
        Public Property ImageWidth2 As Short
        Public Property ImageWidth3 As Short
        Public Property TextColor As Color
        Public Property TextColor1 As Color
        Public Property TextColor2 As Color
        Public Property TextColor3 As Color
        Public Property TextFont As Font
        Public Property TextFont1 As Font
        Public Property TextFont2 As Font
        Public Property TextFont3 As Font
        Public Property ViewBorder As Boolean
        Public Property ViewBorder1 As Boolean
        Public Property ViewBorder2 As Boolean
        Public Property ViewBorder3 As Boolean
        Public Property ViewText As Boolean
        Public Property ViewText1 As Boolean
        Public Property ViewText2 As Boolean
        Public Property ViewText3 As Boolean
        Public Property ImageAlign1 As ContentAlignment
        Public Property ImageAlign2 As ContentAlignment
        Public Property ImageAlign3 As ContentAlignment
        Public Property Text1 As String
        Public Property Text2 As String
        Public Property Text3 As String
        Public Property TextAlign1 As ContentAlignment
        Public Property TextAlign2 As ContentAlignment
        Public Property TextAlign3 As ContentAlignment

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Private Sub SetState(state As Integer)
            _state = state
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            SetState(2)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            SetState(1)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            SetState(3)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            SetState(If(ClientRectangle.Contains(e.Location), 2, 1))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
            Dim img As Image = {Image1, Image2, Image3}(_state - 1)
            Dim w As Integer = {ImageWidth1, ImageWidth2, ImageWidth3}(_state - 1)
            Dim h As Integer = {ImageHeight1, ImageHeight2, ImageHeight3}(_state - 1)
            Dim align As ContentAlignment = {ImageAlign1, ImageAlign2, ImageAlign3}(_state - 1)
            If img Is Nothing Then img = Image
            If img IsNot Nothing Then
                If w <= 0 Then w = img.Width
                If h <= 0 Then h = img.Height
                g.DrawImage(img, Place(New Size(w, h), align))
            End If
            If {ViewText1, ViewText2, ViewText3}(_state - 1) Then
                Dim text As String = {Text1, Text2, Text3}(_state - 1)
                Dim font As Font = If({TextFont1, TextFont2, TextFont3}(_state - 1), Me.Font)
                Dim size As Size = TextRenderer.MeasureText(text, font)
                TextRenderer.DrawText(g, text, font, Place(size, {TextAlign1, TextAlign2, TextAlign3}(_state - 1)).Location,
                                      {TextColor1, TextColor2, TextColor3}(_state - 1))
            End If
        End Sub

        Private Function Place(size As Size, align As ContentAlignment) As Rectangle
            Dim x As Integer = (Width - size.Width) \ 2, y As Integer = (Height - size.Height) \ 2
            If (align And (ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft)) <> 0 Then x = 0
            If (align And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then x = Width - size.Width
            If (align And (ContentAlignment.TopLeft Or ContentAlignment.TopCenter Or ContentAlignment.TopRight)) <> 0 Then y = 0
            If (align And (ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) <> 0 Then y = Height - size.Height
            Return New Rectangle(x, y, size.Width, size.Height)
        End Function
    End Class

End Namespace
