''' <summary>
''' Shown by the Transfers import before a team is replaced: the players of both teams, the free
''' edited players, and in ListView1 the players of the replaced team who also play for another
''' team. CheckBoxKeep tells the import to keep them in the database.
''' </summary>
Public Class ReplacedPlayers

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub

End Class
