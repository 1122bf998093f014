' Stand-in for Be.Windows.Forms (Be.HexEditor): a read-only HexBox showing the bytes of its ByteProvider,
' with DynamicByteProvider and DynamicFileByteProvider.
Imports System.IO
Imports System.Text

Namespace Be.Windows.Forms

    Public Interface IByteProvider
        ReadOnly Property Length As Long
        Function ReadByte(index As Long) As Byte
    End Interface

    Public Class DynamicByteProvider
        Implements IByteProvider

        Private ReadOnly _data As Byte()

        Public Sub New(data As Byte())
            _data = data
        End Sub

        Public ReadOnly Property Length As Long Implements IByteProvider.Length
            Get
                Return _data.LongLength
            End Get
        End Property

        Public Function ReadByte(index As Long) As Byte Implements IByteProvider.ReadByte
            Return _data(CInt(index))
        End Function
    End Class

    ''' <summary>The bytes of a file, read when the provider is made (the file is not kept open).</summary>
    Public Class DynamicFileByteProvider
        Inherits DynamicByteProvider

        Public Sub New(fileName As String, openReadOnly As Boolean)
            ' openReadOnly is ignored and the whole file is read into memory at once, whereas the
            ' library's provider keeps the file open and reads only what is needed.
            MyBase.New(File.ReadAllBytes(fileName))
        End Sub
    End Class

    ''' <summary>Offset column, column header, hex bytes and their characters, one line per row of bytes.</summary>
    Public Class HexBox
        Inherits Control

        Private _provider As IByteProvider
        Private ReadOnly _scroll As New VScrollBar With {.Dock = DockStyle.Right}
        Private _borderStyle As BorderStyle = BorderStyle.Fixed3D

        Public Property ColumnInfoVisible As Boolean
        Public Property LineInfoVisible As Boolean
        Public Property StringViewVisible As Boolean
        Public Property UseFixedBytesPerLine As Boolean
        Public Property InfoForeColor As Color = Color.Gray
        ''' <summary>
        ''' Only stored: this box has no selection, so the colour is never used, unlike the
        ''' library's HexBox, which paints the selection with it while the box lacks focus.
        ''' </summary>
        Public Property ShadowSelectionColor As Color

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.Window
            Font = New Font(FontFamily.GenericMonospace, 9.75F)
            AddHandler _scroll.ValueChanged, Sub() Invalidate()
            Controls.Add(_scroll)
        End Sub

        Public Property BorderStyle As BorderStyle
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyle)
                _borderStyle = value : Invalidate()
            End Set
        End Property

        Public Property VScrollBarVisible As Boolean
            Get
                Return _scroll.Visible
            End Get
            Set(value As Boolean)
                _scroll.Visible = value
            End Set
        End Property

        Public Property ByteProvider As IByteProvider
            Get
                Return _provider
            End Get
            Set(value As IByteProvider)
                _provider = value
                _scroll.Value = 0
                UpdateScrollBar()
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property CharSize As Size
            Get
                Return TextRenderer.MeasureText("0", Font, Size.Empty, TextFormatFlags.NoPadding)
            End Get
        End Property

        Private ReadOnly Property BytesPerLine As Integer
            Get
                If UseFixedBytesPerLine Then Return 16
                ' Each byte takes three characters of hex and, with the string view, one more.
                Dim chars As Integer = (ClientSize.Width - If(_scroll.Visible, _scroll.Width, 0)) \ CharSize.Width - If(LineInfoVisible, 10, 0) - 1
                Return Math.Max(1, chars \ If(StringViewVisible, 4, 3))
            End Get
        End Property

        Private ReadOnly Property VisibleLines As Integer
            Get
                Return Math.Max(1, ClientSize.Height \ CharSize.Height - If(ColumnInfoVisible, 1, 0))
            End Get
        End Property

        Private Sub UpdateScrollBar()
            Dim lines As Long = If(_provider Is Nothing, 0, (_provider.Length + BytesPerLine - 1) \ BytesPerLine)
            _scroll.Minimum = 0
            _scroll.LargeChange = VisibleLines
            _scroll.Maximum = CInt(Math.Min(Integer.MaxValue - VisibleLines, Math.Max(0, lines - 1)))
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            UpdateScrollBar()
        End Sub

        ''' <summary>
        ''' Only the mouse wheel scrolls here, with no caret or key handling, unlike the library's
        ''' editable HexBox.
        ''' </summary>
        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim v As Integer = _scroll.Value - Math.Sign(e.Delta) * 3
            _scroll.Value = Math.Max(0, Math.Min(v, Math.Max(0, _scroll.Maximum - _scroll.LargeChange + 1)))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim ch As Size = CharSize
            Dim perLine As Integer = BytesPerLine
            Dim left As Integer = If(LineInfoVisible, 10 * ch.Width, 0) + 4
            Dim y As Integer = 2
            If ColumnInfoVisible Then
                Dim header As New StringBuilder
                For i As Integer = 0 To perLine - 1
                    header.Append(i.ToString("X2")).Append(" "c)
                Next
                TextRenderer.DrawText(g, header.ToString(), Font, New Point(left, y), InfoForeColor, TextFormatFlags.NoPadding)
                y += ch.Height
            End If
            If _provider IsNot Nothing Then
                Dim offset As Long = CLng(_scroll.Value) * perLine
                Do While offset < _provider.Length AndAlso y < ClientSize.Height
                    Dim hex As New StringBuilder, text As New StringBuilder
                    For i As Long = offset To Math.Min(offset + perLine, _provider.Length) - 1
                        Dim b As Byte = _provider.ReadByte(i)
                        hex.Append(b.ToString("X2")).Append(" "c)
                        text.Append(If(b >= 32 AndAlso b < 127, ChrW(b), "."c))
                    Next
                    If LineInfoVisible Then TextRenderer.DrawText(g, offset.ToString("X8"), Font, New Point(2, y), InfoForeColor, TextFormatFlags.NoPadding)
                    TextRenderer.DrawText(g, hex.ToString(), Font, New Point(left, y), ForeColor, TextFormatFlags.NoPadding)
                    If StringViewVisible Then TextRenderer.DrawText(g, text.ToString(), Font, New Point(left + (perLine * 3 + 1) * ch.Width, y), ForeColor, TextFormatFlags.NoPadding)
                    offset += perLine
                    y += ch.Height
                Loop
            End If
            If _borderStyle = BorderStyle.FixedSingle Then
                ControlPaint.DrawBorder(g, ClientRectangle, Color.Black, ButtonBorderStyle.Solid)
            ElseIf _borderStyle = BorderStyle.Fixed3D Then
                ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.Sunken)
            End If
        End Sub
    End Class

End Namespace
