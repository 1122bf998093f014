''' <summary>
''' Become a Legend player: his name, and his face and hair as FaceRelinkBAL links them to special
''' slots.
''' </summary>
Public Class BAL_Editor

    Private Sub BAL_Editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES | BAL Editor " & BAL_Editor_Version
    End Sub

    Private Sub CheckBoxSpecialFace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSpecialFace.CheckedChanged
        ComboBoxSpecialFace.Enabled = CheckBoxSpecialFace.Checked
    End Sub

    Private Sub CheckBoxSpecialHair_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSpecialHair.CheckedChanged
        ComboBoxSpecialHair.Enabled = CheckBoxSpecialHair.Checked
    End Sub

    Private Sub ButtonFacesRelink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFacesRelink.Click
        FaceRelinkBAL.ShowDialog()
    End Sub

End Class
