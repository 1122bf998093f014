''' <summary>
''' Lets the user place a marker (Panel7) on a map image, either by clicking the map or by dragging
''' the marker, and copies the result to the Editeur form. Each placement moves Editeur.Panel7 to
''' about half the coordinates. It also writes a point into one of two pairs of numeric fields,
''' chosen by Editeur's RadioButton_Regions_Map.
''' </summary>
Public Class Map_Editor
    Dim isDragging As Boolean = False
    Dim currentX As Integer
    Dim currentY As Integer
    Dim newX As Integer
    Dim newY As Integer
    Private Sub Map_Editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Editeur.ListTeam.SelectedIndex >= 0 AndAlso Editeur.RadioButton_Regions_Map.Checked Then
            Panel_Map.BackgroundImage = System.Drawing.Image.FromFile((Application.StartupPath & _
                                                                     "\Ressources\Maps\" & Editeur.ComboBox41.SelectedIndex & ".png").Replace("\", "/"))
        End If
    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to Panel7 itself, so currentX and currentY record where inside the
    ''' marker it was grabbed.
    ''' </summary>
    Private Sub Panel7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel7.MouseDown
        isDragging = True
        currentX = e.X
        currentY = e.Y
    End Sub

    Private Sub Panel7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel7.MouseMove
        If isDragging Then
            ' The grab point moves with the panel, so adding the offset keeps it under the cursor.
            ' Grabbed at (3,3) with the mouse now at (7,5), the panel moves 4 right and 2 down.
            Panel7.Top = Panel7.Top + (e.Y - currentY)
            Panel7.Left = Panel7.Left + (e.X - currentX)
        End If
    End Sub

    Private Sub Panel7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel7.MouseUp
        isDragging = False
        Editeur.Panel7.Top = Panel7.Top / 2
        Editeur.Panel7.Left = Panel7.Left / 2
        If Editeur.RadioButton_Regions_Map.Checked = True Then
            Editeur.NumericUpDown122.Value = Panel7.Location.X + 5
            Editeur.NumericUpDown123.Value = Panel7.Location.Y + 5
        Else
            Editeur.NumericUpDown124.Value = (Panel7.Location.X * 1.5) + 5
            Editeur.NumericUpDown125.Value = (Panel7.Location.Y * 1.5) + 5
        End If
    End Sub

    Private Sub Panel_Map_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_Map.Click
        ' The marker's top-left goes 5 pixels above and left of the click, which the +5 below
        ' undoes. Clicking (105, 65) puts it at (100, 60), and puts Editeur's marker at (48, 28)
        ' because the halves 48.5 and 28.5 round to even.
        Editeur.Panel7.Location = New Point(e.X / 2 - 4, e.Y / 2 - 4)
        Panel7.Location = New Point(e.X - 5, e.Y - 5)
        If Editeur.RadioButton_Regions_Map.Checked = True Then
            Editeur.NumericUpDown122.Value = Panel7.Location.X + 5
            Editeur.NumericUpDown123.Value = Panel7.Location.Y + 5
        Else
            Editeur.NumericUpDown124.Value = (Panel7.Location.X * 1.5) + 5
            Editeur.NumericUpDown125.Value = (Panel7.Location.Y * 1.5) + 5
        End If
    End Sub
End Class
