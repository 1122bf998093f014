' Drives the second team pane of the transfer form: choosing the source that team 2 is viewed
' from, pushing team 2's OF2 data into team 1, and opening the player editor from team 1's list.
' The source handler stores the chosen team's index in Index_Team2_Transfer_Tab. The update button
' later reads that index together with Index_Team1_Transfer_Tab, so a team must be picked in both
' panes before updating. After importing, the update button re-selects team 1's filter and team so
' that pane reloads.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Show OF2 List to import TeamList"

    Private Sub ComboBox_Show_OF2_ListTeam2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Show_OF2_ListTeam2.SelectedIndexChanged
        ' The list is refreshed before reading ComboLST2, so the index below refers to the
        ' refreshed sorted view.
        Refresh_ListTeam_2()

        Dim Filtered_Index As Int32 = ComboBox_Filter_2.SelectedIndex
        Dim autre As Int32 = ComboLST2.SelectedIndex


        If autre >= 0 Then

            ' The stored team index comes from the sorted view's row at the combo position. For
            ' example, combo position 0 can map to any "Index" value.
            Dim INDEX As Int32 = vue_triee_Teams_2.Item(autre)("Index")
            Index_Team2_Transfer_Tab = INDEX

            ' DB_MODE and KITSERVER_MODE always load OF1 data and ignore the source combo. Only
            ' the OF modes read it.
            Select Case Parametres_Generaux.EDIT_MODE
                Case "DB_MODE"

                    Call ChargerTeamdansTableFormationTMP2_2013_OF1(INDEX)
                    Call AfficherListTeam2_2013_OF1(INDEX)

                Case "KITSERVER_MODE"
                    Call ChargerTeamdansTableFormationTMP2_2013_OF1(INDEX)
                    Call AfficherListTeam2_2013_OF1(INDEX)


                Case "OF_MODE", "OF_KITSERVER_MODE"
                    Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
                        Case "[PES 2013] OF"
                            ContextMenuStripListview2.Enabled = True
                            ListView2.SmallImageList = ImageList_Nationalities


                            Call ChargerTeamdansTableFormationTMP2_2013_OF1(INDEX)
                            Call AfficherListTeam2_2013_OF1(INDEX)

                            ListView2.AllowDrop = True
                            Label178.ImageIndex = 9
                            CheckEdit_Lock_Lists.Enabled = False
                            CheckEdit_Lock_Lists.Checked = False
                            DropDownButton_Update_Team_1.Enabled = False

                        ' An OF2 source is shown read-only, with drag-drop and the context menu
                        ' off. The lock checkbox and the team 1 update button are enabled only
                        ' here.
                        Case "[PES 2013] OF2"
                            ContextMenuStripListview2.Enabled = False
                            ListView2.SmallImageList = ImageList_Nationalities

                            Call ChargerTeamdansTableFormationTMP2_2013_OF2(INDEX)
                            Call AfficherListTeam2_2013_OF2(INDEX)

                            ListView2.AllowDrop = False
                            Label178.ImageIndex = 10
                            CheckEdit_Lock_Lists.Enabled = True
                            DropDownButton_Update_Team_1.Enabled = True
                        ' The PES 2012 and PES 2011 choices load nothing, so the list keeps
                        ' whatever the refresh left.
                        Case "[PES 2012] OF2"

                        Case "[PES 2011] OF2"


                    End Select

                    ' The player count is updated only in the OF modes.
                    Call AfficherNbJoueurListTeam2()
            End Select
        End If

    End Sub

#End Region



#Region "BUTTON UPDATE TEAM 1"

    Private Sub DropDownButton_Update_Team_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButton_Update_Team_1.Click

        ChargerTeamdansTableFormationTMPOF1_2013(Index_Team1_Transfer_Tab)
        ChargerTeamdansTableFormationTMP_OF2_2013(Index_Team2_Transfer_Tab)

        Import_datas_teams_OF2_2013(Index_Team1_Transfer_Tab, Index_Team2_Transfer_Tab)
        My.Forms.Players_2013_Form.FindPlayerInTeamAndClub()


        Dim filter_team1 As Int32 = ComboBox_Filter_1.SelectedIndex
        Dim combo1 As Int32 = ComboLST1.SelectedIndex
        ' Setting -1 and then the old value makes SelectedIndexChanged fire even when the index is
        ' unchanged. This rebuilds team 1's list before ComboLST1 is restored.
        ComboBox_Filter_1.SelectedIndex = -1
        ComboBox_Filter_1.SelectedIndex = filter_team1
        ComboLST1.SelectedIndex = combo1

        MessageBox.Show("Update done and success !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

    Private Sub EditPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditPlayerToolStripMenuItem.Click
        ' Needs a selected row and a selected team, or the indexes below would fail.
        If ListView1.SelectedIndices.Count = 0 OrElse ComboLST1.SelectedIndex < 0 Then Exit Sub
        Parametres_Generaux.Selected_Player_From_ListFormation = ListView1.SelectedIndices(0)
        ' Order_Base, not the combo position, identifies the team for the player editor.
        Parametres_Generaux.Selected_Team_From_ListFormation = vue_triee_Teams_1.Item(ComboLST1.SelectedIndex)("Order_Base")

        Dim frm As New Players_2013_Form
        Call Parametres_Generaux.Main_Form.CheckMdiChildren(frm)
        Call Parametres_Generaux.Players_Form.Select_A_Player(3, Parametres_Generaux.Selected_Team_From_ListFormation, Parametres_Generaux.Selected_Player_From_ListFormation)
    End Sub

    Private Sub ListBox_Teams_OF1_2013_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Teams_OF1_2013.SelectedIndexChanged


    End Sub
End Class
