' Menu handlers for the player editor: one finds a free player slot in the shared player table and
' selects it in the toolbar lists, and two open the default browser on a web search for the name
' in the name box.
Imports PES2013Lib.Pes2013
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports PES2013Lib
Imports Microsoft.Office.Interop
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Joueurs"


    Private Sub CreateNewPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateNewPlayerToolStripMenuItem.Click
        Dim dv_recherche As New DataView(Main_Form.Table_Players_2013) ' la recherche sera dans cette dataview
        dv_recherche.Sort = "Nom ASC" ' on trie par ordre alphabetique
        ' A free slot has a PlayerID other than 0 and 4294967295, and a name that is a single
        ' space or the placeholder "[Added Player]"; with none left, the user must reset or
        ' generate a player first.
        dv_recherche.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')" ' on ajoute un filtre qui est le champ dans lequel on cherche et le nom de notre joueur
        Dim NumRows As Integer = dv_recherche.Count
        If NumRows = 0 Then
            MessageBox.Show("You can't create more players" & vbNewLine & "You have to reset a player first or generate a new one", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ToolStripComboBox1.SelectedIndex = 0
            ' The first free row by name order is chosen, and its Index column is used directly as
            ' the list position.
            ToolStripListPlayer.SelectedIndex = CInt(dv_recherche(0)("Index"))
        End If

    End Sub

    Private Sub SearchOnPSDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchOnPSDToolStripMenuItem.Click
        ' EscapeDataString keeps spaces and symbols in the name from breaking the query string.
        System.Diagnostics.Process.Start("http://pesstatsdatabase.com/PSD/Search.php?q=" & Uri.EscapeDataString(TextNom.Text) & "&Submit=Search")

    End Sub

    Private Sub SearchOnPSDForumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchOnPSDForumToolStripMenuItem.Click
        ' Same escaped name, searching topic titles only, in a single forum.
        System.Diagnostics.Process.Start("http://pesstatsdatabase.com/search.php?keywords=" & Uri.EscapeDataString(TextNom.Text) & "&terms=all&author=&fid[]=7&sc=1&sf=titleonly&sk=t&sd=d&sr=topics&st=0&ch=300&t=0&submit=Search")
    End Sub
#End Region

End Class
