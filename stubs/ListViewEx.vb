' Stand-in for ListViewEx (a ListView with in-place editing of subitems).

Namespace ListViewEx

    Public Class SubItemEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As ListViewItem
        Public ReadOnly Property SubItem As Integer

        Public Sub New(item As ListViewItem, subItem As Integer)
            Me.Item = item
            Me.SubItem = subItem
        End Sub
    End Class

    ''' <summary>Raises SubItemClicked on a (double) click of a subitem; StartEditing puts an editor over it.</summary>
    Public Class ListViewEx
        Inherits ListView

        Private _editor As Control
        Private _editItem As ListViewItem
        Private _editSubItem As Integer

        Public Property DoubleClickActivation As Boolean
        Public Event SubItemClicked(sender As Object, e As SubItemEventArgs)

        Public Sub New()
            FullRowSelect = True
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not DoubleClickActivation Then RaiseSubItemClicked(e.X, e.Y)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If DoubleClickActivation Then RaiseSubItemClicked(e.X, e.Y)
        End Sub

        Private Sub RaiseSubItemClicked(x As Integer, y As Integer)
            Dim hit As ListViewHitTestInfo = HitTest(x, y)
            If hit.Item Is Nothing OrElse hit.SubItem Is Nothing Then Return
            RaiseEvent SubItemClicked(Me, New SubItemEventArgs(hit.Item, hit.Item.SubItems.IndexOf(hit.SubItem)))
        End Sub

        ''' <summary>Shows the editor over the subitem with its text; Enter or leaving the editor writes the text
        ''' back, Escape cancels.</summary>
        Public Sub StartEditing(editor As Control, item As ListViewItem, subItem As Integer)
            EndEditing(True)
            Dim bounds As Drawing.Rectangle = item.SubItems(subItem).Bounds
            If subItem = 0 AndAlso Columns.Count > 0 Then bounds.Width = Columns(0).Width
            _editor = editor
            _editItem = item
            _editSubItem = subItem
            editor.Parent = Me
            editor.Bounds = bounds
            editor.Text = item.SubItems(subItem).Text
            editor.Visible = True
            editor.BringToFront()
            editor.Focus()
            AddHandler editor.Leave, AddressOf Editor_Leave
            AddHandler editor.KeyDown, AddressOf Editor_KeyDown
        End Sub

        Private Sub Editor_Leave(sender As Object, e As EventArgs)
            EndEditing(True)
        End Sub

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Escape Then
                e.Handled = True
                EndEditing(e.KeyCode = Keys.Enter)
            End If
        End Sub

        Private Sub EndEditing(accept As Boolean)
            If _editor Is Nothing Then Return
            Dim editor As Control = _editor
            _editor = Nothing
            RemoveHandler editor.Leave, AddressOf Editor_Leave
            RemoveHandler editor.KeyDown, AddressOf Editor_KeyDown
            If accept Then _editItem.SubItems(_editSubItem).Text = editor.Text
            editor.Visible = False
        End Sub
    End Class

End Namespace
