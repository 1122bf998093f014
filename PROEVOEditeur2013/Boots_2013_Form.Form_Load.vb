' Maximizes the form when it first loads and preselects the first toolbar combo-box entry.
Partial Public Class Boots_2013_Form
    Inherits System.Windows.Forms.Form

    Private Sub Boots_2013_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Requires at least one item in the combo box, or setting index 0 throws.
        ToolStripComboBox1.SelectedIndex = 0
    End Sub

End Class
