' Stand-in for DevExpress (XtraEditors, XtraTab, XtraSplashScreen, Data.Linq, Utils): only the types and
' members the program uses, built on the nearest Windows Forms controls.
Imports System.ComponentModel

Namespace DevExpress.Utils

    ''' <summary>Font, colour and images of a control part; Changed tells the owner to redraw.</summary>
    Public Class AppearanceObject
        Private _font As Font, _foreColor As Color, _image, _hoverImage, _pressedImage As Image
        Public ReadOnly Property Options As New AppearanceOptions(Me)
        Public Event Changed As EventHandler

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : OnChanged()
            End Set
        End Property

        Public Property HoverImage As Image
            Get
                Return _hoverImage
            End Get
            Set(value As Image)
                _hoverImage = value : OnChanged()
            End Set
        End Property

        Public Property PressedImage As Image
            Get
                Return _pressedImage
            End Get
            Set(value As Image)
                _pressedImage = value : OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Which appearance settings apply instead of the control's own.</summary>
    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useFont, _useForeColor As Boolean

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value : _owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value : _owner.OnChanged()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A group box with a caption bar (caption image, caption font and colour).</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private _captionImage As Image
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            AddHandler Appearance.Changed, Sub()
                                               If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
                                           End Sub
            AddHandler AppearanceCaption.Changed, Sub() Invalidate()
        End Sub

        Public Property CaptionImage As Image
            Get
                Return _captionImage
            End Get
            Set(value As Image)
                _captionImage = value : Invalidate()
            End Set
        End Property

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
            End Get
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return Math.Max(CaptionFont.Height, If(_captionImage Is Nothing, 0, _captionImage.Height)) + 4
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim h As Integer = CaptionHeight
                Return New Rectangle(2, h, Math.Max(0, Width - 4), Math.Max(0, Height - h - 2))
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
            g.FillRectangle(SystemBrushes.ControlLight, 0, 0, Width, h)
            g.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            g.DrawLine(SystemPens.ControlDark, 0, h, Width, h)
            Dim x As Integer = 4
            If _captionImage IsNot Nothing Then
                g.DrawImage(_captionImage, x, (h - _captionImage.Height) \ 2, _captionImage.Width, _captionImage.Height)
                x += _captionImage.Width + 4
            End If
            Dim color As Color = If(AppearanceCaption.Options.UseForeColor, AppearanceCaption.ForeColor, ForeColor)
            TextRenderer.DrawText(g, Text, CaptionFont, New Rectangle(x, 0, Math.Max(0, Width - x - 4), h), If(Enabled, color, SystemColors.GrayText),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    ''' <summary>A label that shows Appearance.Image, swapped for HoverImage and PressedImage under the mouse, and
    ''' sizes itself to its text and image.</summary>
    Public Class LabelControl
        Inherits Label

        Private _hover, _pressed As Boolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            AddHandler Appearance.Changed, Sub() ShowStateImage()
        End Sub

        Private Sub ShowStateImage()
            Dim img As Image = Appearance.Image
            If _hover AndAlso Appearance.HoverImage IsNot Nothing Then img = Appearance.HoverImage
            If _pressed AndAlso Appearance.PressedImage IsNot Nothing Then img = Appearance.PressedImage
            If img IsNot Image Then
                Image = img
                FitSize()
            End If
        End Sub

        Private Sub FitSize()
            Dim s As Size = TextRenderer.MeasureText(Text, Font)
            If Image IsNot Nothing Then s = New Size(Math.Max(s.Width, Image.Width), Math.Max(s.Height, Image.Height))
            Size = s
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitSize()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            FitSize()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hover = True : ShowStateImage()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hover = False : _pressed = False : ShowStateImage()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _pressed = True : ShowStateImage()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _pressed = False : ShowStateImage()
            MyBase.OnMouseUp(e)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
    End Class

    Public Class TextEdit
        Inherits TextBox
        Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    End Class

    Public Class PanelControl
        Inherits Panel
    End Class

    Public Class DropDownButton
        Inherits Button
    End Class

    Public Class XtraScrollableControl
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub
    End Class

    Public Enum HotTrackSelectMode
        SelectItemOnClick
        SelectItemOnHotTrackEx
    End Enum

    ''' <summary>A list box whose items show an image of ImageList beside their value.</summary>
    Public Class ImageListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Property ImageList As ImageList
        Public Property HotTrackSelectMode As HotTrackSelectMode
        Public Shadows ReadOnly Property Items As ImageListBoxItemCollection

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = 18
            Items = New ImageListBoxItemCollection(MyBase.Items)
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < MyBase.Items.Count Then
                Dim item As ImageListBoxItem = CType(MyBase.Items(e.Index), ImageListBoxItem)
                Dim x As Integer = e.Bounds.X + 2
                If ImageList IsNot Nothing AndAlso item.ImageIndex >= 0 AndAlso item.ImageIndex < ImageList.Images.Count Then
                    ImageList.Draw(e.Graphics, x, e.Bounds.Y + (e.Bounds.Height - ImageList.ImageSize.Height) \ 2, item.ImageIndex)
                    x += ImageList.ImageSize.Width + 2
                End If
                TextRenderer.DrawText(e.Graphics, item.ToString(), e.Font, New Rectangle(x, e.Bounds.Y, e.Bounds.Right - x, e.Bounds.Height), e.ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If HotTrackSelectMode = HotTrackSelectMode.SelectItemOnHotTrackEx Then
                Dim i As Integer = IndexFromPoint(e.Location)
                If i >= 0 AndAlso i <> SelectedIndex Then SelectedIndex = i
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

    Public Class ImageListBoxItem
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ImageIndex As Integer

        Public Sub New(value As Object, imageIndex As Integer)
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Overrides Function ToString() As String
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Class ImageListBoxItemCollection
        Private ReadOnly _list As ListBox.ObjectCollection

        Friend Sub New(list As ListBox.ObjectCollection)
            _list = list
        End Sub

        Public Function Add(value As Object, imageIndex As Integer) As Integer
            Return _list.Add(New ImageListBoxItem(value, imageIndex))
        End Function

        Public Sub Clear()
            _list.Clear()
        End Sub
    End Class

    ''' <summary>A drop-down list of ImageComboBoxItem; Properties.Items is the combo box's own item list.</summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox(Items)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class ImageComboBoxItem
        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Implements ISupportInitialize

        ' The stand-in TextEdit keeps its settings on the text box itself, so there is nothing to defer.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Public ReadOnly Property Items As ComboBox.ObjectCollection

        Friend Sub New(items As ComboBox.ObjectCollection)
            Me.Items = items
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab

    ''' <summary>A tab control whose pages show their Image in the tab.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            UpdateImages()
        End Sub

        Friend Sub UpdateImages()
            If ImageList Is Nothing Then ImageList = New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
            ImageList.Images.Clear()
            For Each page As TabPage In TabPages
                Dim img As Image = If(TypeOf page Is XtraTabPage, CType(page, XtraTabPage).Image, Nothing)
                If img Is Nothing Then
                    page.ImageIndex = -1
                Else
                    ImageList.Images.Add(img)
                    page.ImageIndex = ImageList.Images.Count - 1
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private _image As Image

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If TypeOf Parent Is XtraTabControl Then CType(Parent, XtraTabControl).UpdateImages()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ''' <summary>Shows a wait form of the given type over the parent form until CloseWaitForm.</summary>
    Public Class SplashScreenManager
        Inherits Component

        Private ReadOnly _parent As Form
        Private ReadOnly _formType As Type
        Private _form As Form

        ''' <summary>
        ''' Both fade flags are ignored here, so the wait form appears and closes at once, unlike
        ''' DevExpress, which fades it in and out when they are true. DevExpress also runs the wait
        ''' form on a thread of its own, so it keeps painting and animating while the caller works.
        ''' This stub creates and shows the form on the calling thread and paints it only once,
        ''' through the Refresh at the end of ShowWaitForm. If long work then blocks that thread,
        ''' the form is not redrawn until the work ends.
        ''' </summary>
        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _parent = parentForm
            _formType = splashFormType
        End Sub

        Public Sub ShowWaitForm()
            If _form IsNot Nothing Then Return
            _form = CType(Activator.CreateInstance(_formType), Form)
            _form.StartPosition = FormStartPosition.Manual
            _form.ShowInTaskbar = False
            _form.TopMost = True
            If _parent IsNot Nothing AndAlso _parent.Visible Then
                _form.Location = New Point(_parent.Left + (_parent.Width - _form.Width) \ 2, _parent.Top + (_parent.Height - _form.Height) \ 2)
                _form.Show(_parent)
            Else
                _form.StartPosition = FormStartPosition.CenterScreen
                _form.Show()
            End If
            _form.Refresh()
        End Sub

        ''' <summary>Closing when no wait form is shown does nothing.</summary>
        Public Sub CloseWaitForm()
            If _form Is Nothing Then Return
            _form.Close()
            _form.Dispose()
            _form = Nothing
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data.Linq

    ''' <summary>
    ''' This stub has no members, so it supplies no data, unlike the DevExpress class, which feeds
    ''' rows to a bound control through its GetQueryable and DismissQueryable events.
    ''' </summary>
    Public Class LinqInstantFeedbackSource
        Inherits Component
    End Class

End Namespace
