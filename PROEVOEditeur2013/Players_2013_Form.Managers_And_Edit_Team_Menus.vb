Partial Public Class Players_2013_Form
    Inherits Form

    Private Sub GeneratePlayersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneratePlayersToolStripMenuItem1.Click
        ' ShowDialog is modal, so this window waits until the player generator dialog is closed.
        Add_Players_Manager_2013.ShowDialog()
    End Sub

    ''' <summary>
    ''' The locked players item opens the same dialog as the generator item, modally as well.
    ''' </summary>
    Private Sub LockedPlayersManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockedPlayersManagerToolStripMenuItem.Click
        Add_Players_Manager_2013.ShowDialog()
    End Sub
    ''' <summary>
    ''' The first team is the field of the lowest set bit in Sum. For example, Sum 6 = 2 + 4 picks
    ''' idteam2, and Sum 12 = 4 + 8 picks idteam3. Sum 15 (all four teams) shows the first three, as
    ''' Sum 7 does. A new bit pairing or a Sum value outside 1 to 15 needs its case added here and in
    ''' the two handlers below.
    ''' </summary>
    Private Sub EditTeam1_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditTeam1_ToolStripMenuItem.Click
        ' Sum's bits mark which team fields are filled: 1 for idteam, 2 for idteam2, 4 for idteam3
        ' and 8 for idteam4. Sum 0 or a value above 15 matches no case, and the click does
        ' nothing.
        Select Case Sum
            Case 1
                ' The same index is passed both to Selected_Team_From_Players_Window and to
                ' Select_A_Team. A change to one call must be made to the other.
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                ' Each case makes a new Teams_2013_Form and hands it to CheckMdiChildren, then
                ' picks the team through the Teams_Form reference, not through the local form.
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            Case 2
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
            Case 4
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
            Case 8
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
            ' Sum 3 = 1 + 2: its lowest bit is 1, so idteam.
            Case 3
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            ' Sum 5 = 1 + 4 and Sum 9 = 1 + 8 also start at idteam.
            Case 5
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            Case 9
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            ' Sum 6 = 2 + 4 and Sum 10 = 2 + 8 both start at idteam2.
            Case 6
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
            Case 10
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
            ' Sum 12 = 4 + 8 has no bit 1 or 2, so it starts at idteam3.
            Case 12
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
            Case 7, 15
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            ' Sum 11 = 1 + 2 + 8 and Sum 13 = 1 + 4 + 8 start at idteam, while Sum 14 = 2 + 4 + 8
            ' starts at idteam2.
            Case 11
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            Case 13
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam))
            Case 14
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
        End Select
    End Sub

    ''' <summary>
    ''' The second team is the field of the second lowest set bit. For example, Sum 6 = 2 + 4 picks
    ''' idteam3, and Sum 11 = 1 + 2 + 8 picks idteam2. Sums with a single bit (1, 2, 4, 8) have no
    ''' second team, so they are not listed and the click does nothing.
    ''' </summary>
    Private Sub ContextMenuStrip_Edit_Teams2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip_Edit_Teams2.Click
        Select Case Sum
            ' Sum 3 = 1 + 2: its second bit is 2, so idteam2.
            Case 3
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
            ' Sum 5 = 1 + 4 gives idteam3, and Sum 9 = 1 + 8 below gives idteam4.
            Case 5
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
            Case 9
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
            Case 6
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
            ' Sum 10 = 2 + 8 and Sum 12 = 4 + 8 both have 8 as their second bit, so idteam4.
            Case 10
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
            Case 12
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
            ' With Sum 15 all four bits are set, but the second lowest is still 2, so idteam2.
            Case 7, 15
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
            Case 11
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam2)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam2))
            ' Sum 13 = 1 + 4 + 8 and Sum 14 = 2 + 4 + 8 both have 4 as their second bit, so
            ' idteam3.
            Case 13
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
            Case 14
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
        End Select
    End Sub

    ''' <summary>
    ''' The third team is the field of the third lowest set bit. Only sums with three bits or more
    ''' (7, 11, 13, 14, 15) are listed. For example, Sum 13 = 1 + 4 + 8 picks idteam4.
    ''' </summary>
    Private Sub ContextMenuStrip_Edit_Teams3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip_Edit_Teams3.Click
        ' Two-bit sums (3, 5, 6, 9, 10, 12) are not listed, so the click does nothing for them.
        ' For Sum 15 the three handlers pick idteam, idteam2 and idteam3, so none of them reaches
        ' idteam4.
        Select Case Sum
            Case 7, 15
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam3)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam3))
            ' Sum 11 = 1 + 2 + 8: its third bit is 8, so idteam4.
            Case 11
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
            Case 13
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
            ' Sum 14 = 2 + 4 + 8 also has 8 as its third bit, so idteam4.
            Case 14
                Selected_Team_From_Players_Window = Find_Order_Base_IndexTeam(idteam4)
                Dim form As New Teams_2013_Form
                Main_Form.CheckMdiChildren(form)
                Teams_Form.Select_A_Team(Find_Order_Base_IndexTeam(idteam4))
        End Select
    End Sub

    Private Sub ToolStripButton_Show_Boots_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Show_Boots.Click

    End Sub


End Class
