''' <summary>
''' Shows what the database holds for new teams (teams, players and the logos linked to an ID) and
''' opens the players and logos managers that make room for them. Add_Teams_Manager_Load tells the
''' players manager to refresh this screen when it closes.
''' </summary>
Public Class Add_Teams_Manager_2013

    Private Sub Add_Teams_Manager_2013_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | " & Add_Teams_Manager_Title & " " & Add_Teams_Manager_Version
        Add_Teams_Manager_Load = True
        Update_Table_Logos_2013()
        Afficher_infos()
    End Sub

    Private Sub Add_Teams_Manager_2013_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Add_Teams_Manager_Load = False
    End Sub

    Public Sub Afficher_infos()
        Label_Nb_Teams.Text = Main_Form.Table_Teams_2013.Rows.Count & " teams"
        Label_Nb_Players.Text = Main_Form.Table_Players_2013.Rows.Count & " players"
        Label_Nb_Logos.Text = Main_Form.Table_Logos_2013.Rows.Count & " logos linked to an ID"
        DataGridView1.DataSource = Main_Form.Table_Logos_2013
    End Sub

    ''' <summary>
    ''' Rebuilds Table_Logos_2013 from the 128x128 logos: a logo named emblem_8080_NNNN has the ID
    ''' NNNN, a logo named flag_8080_ABC the ID of the team abbreviated ABC. Slot is the logo's row.
    ''' Logos with no such name, or an abbreviation no team has, get no row.
    ''' </summary>
    Public Sub Update_Table_Logos_2013()
        Main_Form.Table_Logos_2013.Clear()

        For i As Integer = 0 To Main_Form.Table_Logos_128.Rows.Count - 1
            Dim Nom As String = Main_Form.Table_Logos_128.Rows(i)("Text").ToString
            Dim ID As Integer = 0

            If Nom.StartsWith("emblem_8080_") AndAlso Nom.Length >= 16 Then
                Integer.TryParse(Nom.Substring(12, 4), ID)
            ElseIf Nom.StartsWith("flag_8080_") AndAlso Nom.Length >= 13 Then
                Dim Teams() As DataRow = Main_Form.Table_Teams_2013.Select("TeamAbrev = '" & Nom.Substring(10, 3).Replace("'", "''") & "'")
                If Teams.Length > 0 Then ID = CInt(Teams(0)("ID"))
            End If

            If ID > 0 Then
                Dim row As DataRow = Main_Form.Table_Logos_2013.NewRow
                row("ID") = ID
                row("Slot") = i
                row("Index") = Main_Form.Table_Logos_2013.Rows.Count
                row("Name") = Nom
                Main_Form.Table_Logos_2013.Rows.Add(row)
            End If
        Next
    End Sub

    Private Sub Button_Add_Players_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Players.Click
        Add_Players_Manager_2013.ShowDialog()
    End Sub

    Private Sub Button_Add_Logos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Logos.Click
        Expand_Logos.ShowDialog()
        Afficher_infos()
    End Sub

    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Close()
    End Sub

End Class
