' Writes kit settings from the editor's controls into team rows, and copies whole kit sets from
' one team row to another. Four paste routines read the same controls (model, collar, flag, name
' and number placement and size, sleeve badges, fit, icon) and write them into either the
' player-away or the goalkeeper-home columns. The target is a Main_Form.Table_Teams_2013 row or,
' when Find_Index_CL_Kits matches the row's ID, the matching Main_Form.Table_CL_Kits_2013 row. The
' paste routines also set ActivPlHome and PlHomeLoc from two location combo boxes. Copy all stores
' a table row index in the shared Selected_Copy_Team, and Paste all later reads whatever value is
' stored there to overwrite the kit columns of the row at Current_Team_Index.
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''Paste
#Region "Paste"

    ''' <summary>
    ''' Writes the kit currently shown in the editor into the PlAway columns of Table_Teams_2013 row
    ''' SI4; SI4 is a row position in that table, not a list position, and an out-of-range value
    ''' throws on the first Rows access before anything is written.
    ''' </summary>
    Private Sub Paste_Kits_Player_Away(ByVal SI4 As Integer)

        ' NumericUpDown values are stored as Decimal, the flag as Boolean and combo choices as
        ' their SelectedIndex, so a combo with nothing selected writes -1 into its column.
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway3DModel") = NumericUpDown_Kit_Model.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayCollar") = NumericUpDown_Collar.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayFlag") = CheckBox_Kit_Flag.Checked
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayBackNameLoc") = ComboBox_Backname_Pos.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayNameShape") = ComboBox_NameShape.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayShortNumPos") = ComboBox_Short_Num_Pos.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayFrontNumPos") = ComboBox_Front_Num_Pos.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwaySleeve") = ComboBox_Sleeves_Badges.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayBack_Num_Pos_LR") = NumericUpDown119.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayBack_Num_Size") = NumericUpDown120.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayFront_Num_Size") = NumericUpDown116.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayFront_Num_Pos_UD") = NumericUpDown117.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayFront_Num_Pos_LR") = NumericUpDown118.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayShort_Num_Size") = NumericUpDown113.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayShort_Num_Pos_LR") = NumericUpDown111.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAwayShort_Num_Pos_UD") = NumericUpDown112.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Font_Pos") = NumericUpDown114.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Font_Size") = NumericUpDown115.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Tecfit") = ComboBox_Kit_Type.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Icon_Form") = NumericUpDown_Icon_Form.Value

        ' The four badge positions are read from their own controls, and left and right, long and
        ' short sleeve are each kept separately; the order of these four writes has no effect.
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = NumericUpDown184.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = NumericUpDown185.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = NumericUpDown183.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = NumericUpDown186.Value


        ' The location pair is chosen from which combo shows "N/A": both N/A gives &HFF in both
        ' columns; only kit_loc N/A gives 1 plus the dt0f index; only dt0f N/A gives 0 plus the
        ' kit_loc index. If neither shows "N/A", no branch matches and both columns keep their old
        ' values. For example, dt0f at index 3 with kit_loc on "N/A" stores ActivPlHome = 1 and
        ' PlHomeLoc = 3.
        If ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
            Main_Form.Table_Teams_2013.Rows(SI4).Item("ActivPlHome") = &HFF
            Main_Form.Table_Teams_2013.Rows(SI4).Item("PlHomeLoc") = &HFF
        ElseIf Not ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
            Main_Form.Table_Teams_2013.Rows(SI4).Item("ActivPlHome") = &H1
            Main_Form.Table_Teams_2013.Rows(SI4).Item("PlHomeLoc") = ComboBox_dt0f_LOC.SelectedIndex
        ElseIf ComboBox_dt0f_LOC.Text = "N/A" And Not ComboBox_kit_loc.Text = "N/A" Then
            ' The flag value 0 here, with 1 in the branch above, records which combo supplied
            ' PlHomeLoc, so a reader of the row can tell the two index ranges apart.
            Main_Form.Table_Teams_2013.Rows(SI4).Item("ActivPlHome") = &H0
            Main_Form.Table_Teams_2013.Rows(SI4).Item("PlHomeLoc") = ComboBox_kit_loc.SelectedIndex
        End If


    End Sub
    ''' <summary>
    ''' Does the same as Paste_Kits_Player_Away for the team's CL kit row. It finds that row by the
    ''' team's ID rather than by SI4, because the two tables are not assumed to share row order.
    ''' </summary>
    Private Sub Paste_CL_Kits_Player_Away(ByVal SI4 As Integer)
        ' The ID is read from the teams table even though the writes go to the CL table, so SI4
        ' must still be a valid Table_Teams_2013 row.
        Dim TEAM_ID As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' Find_Index_CL_Kits runs twice, once for this test and once to get the index. Its result
        ' is compared as a string and then converted to Integer on the next line. When it yields
        ' an empty string, no CL column is written at all, including the location columns.
        If Not Find_Index_CL_Kits(TEAM_ID) = "" Then
            Dim SI5 As Integer = Find_Index_CL_Kits(TEAM_ID)
            ' The column names and control mapping repeat those of Paste_Kits_Player_Away one for
            ' one, so a control added there must also be added here to keep the two tables in
            ' step.
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway3DModel") = NumericUpDown_Kit_Model.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayCollar") = NumericUpDown_Collar.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayFlag") = CheckBox_Kit_Flag.Checked
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayBackNameLoc") = ComboBox_Backname_Pos.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayNameShape") = ComboBox_NameShape.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayShortNumPos") = ComboBox_Short_Num_Pos.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayFrontNumPos") = ComboBox_Front_Num_Pos.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwaySleeve") = ComboBox_Sleeves_Badges.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayBack_Num_Pos_LR") = NumericUpDown119.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayBack_Num_Size") = NumericUpDown120.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayFront_Num_Size") = NumericUpDown116.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayFront_Num_Pos_UD") = NumericUpDown117.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayFront_Num_Pos_LR") = NumericUpDown118.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayShort_Num_Size") = NumericUpDown113.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayShort_Num_Pos_LR") = NumericUpDown111.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAwayShort_Num_Pos_UD") = NumericUpDown112.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Font_Pos") = NumericUpDown114.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Font_Size") = NumericUpDown115.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Tecfit") = ComboBox_Kit_Type.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Icon_Form") = NumericUpDown_Icon_Form.Value

            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = NumericUpDown184.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = NumericUpDown185.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = NumericUpDown183.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = NumericUpDown186.Value

            ' The location rule is the same three-way choice as in Paste_Kits_Player_Away, applied
            ' to the CL row; when neither combo shows "N/A" the CL row's location columns are left
            ' unchanged.
            If ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("ActivPlHome") = &HFF
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlHomeLoc") = &HFF
            ElseIf Not ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("ActivPlHome") = &H1
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlHomeLoc") = ComboBox_dt0f_LOC.SelectedIndex
            ElseIf ComboBox_dt0f_LOC.Text = "N/A" And Not ComboBox_kit_loc.Text = "N/A" Then
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("ActivPlHome") = &H0
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlHomeLoc") = ComboBox_kit_loc.SelectedIndex
            End If


        End If
    End Sub
    ''' <summary>
    ''' Writes the kit shown in the editor into the GKHome columns of Table_Teams_2013 row SI4. It
    ''' uses the same control-to-column mapping as the player-away paste, only with the GKHome
    ''' prefix.
    ''' </summary>
    Private Sub Paste_Kits_GK(ByVal SI4 As Integer)

        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome3DModel") = NumericUpDown_Kit_Model.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeCollar") = NumericUpDown_Collar.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeFlag") = CheckBox_Kit_Flag.Checked
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeBackNameLoc") = ComboBox_Backname_Pos.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeNameShape") = ComboBox_NameShape.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeShortNumPos") = ComboBox_Short_Num_Pos.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeFrontNumPos") = ComboBox_Front_Num_Pos.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeSleeve") = ComboBox_Sleeves_Badges.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeBack_Num_Pos_LR") = NumericUpDown119.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeBack_Num_Size") = NumericUpDown120.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeFront_Num_Size") = NumericUpDown116.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeFront_Num_Pos_UD") = NumericUpDown117.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeFront_Num_Pos_LR") = NumericUpDown118.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeShort_Num_Size") = NumericUpDown113.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeShort_Num_Pos_LR") = NumericUpDown111.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHomeShort_Num_Pos_UD") = NumericUpDown112.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Font_Pos") = NumericUpDown114.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Font_Size") = NumericUpDown115.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Tecfit") = ComboBox_Kit_Type.SelectedIndex
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Icon_Form") = NumericUpDown_Icon_Form.Value

        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = NumericUpDown184.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = NumericUpDown185.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = NumericUpDown183.Value
        Main_Form.Table_Teams_2013.Rows(SI4).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = NumericUpDown186.Value

        ' This branch writes ActivPlHome and PlHomeLoc, the same two columns the player-away paste
        ' sets, not GK-prefixed ones. Pasting a goalkeeper kit therefore changes those player
        ' location values too, whenever one of the combos shows "N/A".
        If ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
            Main_Form.Table_Teams_2013.Rows(SI4).Item("ActivPlHome") = &HFF
            Main_Form.Table_Teams_2013.Rows(SI4).Item("PlHomeLoc") = &HFF
        ElseIf Not ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
            Main_Form.Table_Teams_2013.Rows(SI4).Item("ActivPlHome") = &H1
            Main_Form.Table_Teams_2013.Rows(SI4).Item("PlHomeLoc") = ComboBox_dt0f_LOC.SelectedIndex
        ElseIf ComboBox_dt0f_LOC.Text = "N/A" And Not ComboBox_kit_loc.Text = "N/A" Then
            Main_Form.Table_Teams_2013.Rows(SI4).Item("ActivPlHome") = &H0
            Main_Form.Table_Teams_2013.Rows(SI4).Item("PlHomeLoc") = ComboBox_kit_loc.SelectedIndex
        End If

    End Sub
    ''' <summary>
    ''' Goalkeeper counterpart of Paste_CL_Kits_Player_Away. It finds the CL row through the team's
    ''' ID and writes the GKHome columns there, including the location pair.
    ''' </summary>
    Private Sub Paste_CL_Kits_GK(ByVal SI4 As Integer)
        Dim TEAM_ID As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' As in the player-away CL paste, an empty lookup result skips every write, and the lookup
        ' is evaluated a second time on the next line.
        If Not Find_Index_CL_Kits(TEAM_ID) = "" Then
            Dim SI5 As Integer = Find_Index_CL_Kits(TEAM_ID)
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome3DModel") = NumericUpDown_Kit_Model.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeCollar") = NumericUpDown_Collar.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeFlag") = CheckBox_Kit_Flag.Checked
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeBackNameLoc") = ComboBox_Backname_Pos.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeNameShape") = ComboBox_NameShape.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeShortNumPos") = ComboBox_Short_Num_Pos.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeFrontNumPos") = ComboBox_Front_Num_Pos.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeSleeve") = ComboBox_Sleeves_Badges.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeBack_Num_Pos_LR") = NumericUpDown119.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeBack_Num_Size") = NumericUpDown120.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeFront_Num_Size") = NumericUpDown116.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeFront_Num_Pos_UD") = NumericUpDown117.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeFront_Num_Pos_LR") = NumericUpDown118.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeShort_Num_Size") = NumericUpDown113.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeShort_Num_Pos_LR") = NumericUpDown111.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHomeShort_Num_Pos_UD") = NumericUpDown112.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Font_Pos") = NumericUpDown114.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Font_Size") = NumericUpDown115.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Tecfit") = ComboBox_Kit_Type.SelectedIndex
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Icon_Form") = NumericUpDown_Icon_Form.Value

            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = NumericUpDown184.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = NumericUpDown185.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = NumericUpDown183.Value
            Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = NumericUpDown186.Value

            ' The location choice is the same as in Paste_Kits_GK, so the CL row and the teams row
            ' end up with the same ActivPlHome and PlHomeLoc after both pastes.
            If ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("ActivPlHome") = &HFF
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlHomeLoc") = &HFF
            ElseIf Not ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("ActivPlHome") = &H1
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlHomeLoc") = ComboBox_dt0f_LOC.SelectedIndex
            ElseIf ComboBox_dt0f_LOC.Text = "N/A" And Not ComboBox_kit_loc.Text = "N/A" Then
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("ActivPlHome") = &H0
                Main_Form.Table_CL_Kits_2013.Rows(SI5).Item("PlHomeLoc") = ComboBox_kit_loc.SelectedIndex
            End If

        End If
    End Sub

#End Region

#Region "Copy && Paste"
    ''' <summary>
    ''' Records which team Paste all will copy from. Nothing is copied yet; only the row index is
    ''' kept in Selected_Copy_Team.
    ''' </summary>
    Private Sub CopyAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllToolStripMenuItem.Click
        ' SelectedIndex is a position in the team list, which follows the sorted view, so it
        ' cannot be used directly as a table row.
        Dim SI3 As Integer = ToolStripListTeam.SelectedIndex
        ' The view's "Index" column turns the list position into a Table_Teams_2013 row index.
        ' Paste all uses this value directly with Rows(), so it stays valid only while the table's
        ' rows keep their order.
        Selected_Copy_Team = vue_triee.Item(SI3).Item("Index")
    End Sub
    ''' <summary>
    ''' Gives the team shown every kit column (goalkeeper and player, home and away, with their
    ''' locations) of the team recorded by Copy all.
    ''' </summary>
    Private Sub PasteAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteAllToolStripMenuItem.Click
        ' With no team selected the paste is skipped, which leaves Current_Team_Index's row
        ' untouched.
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        ' Columns are matched by name prefix instead of listed one by one, so any GK or Pl column
        ' later added to the table is copied without changes here.
        For Each Column As DataColumn In Main_Form.Table_Teams_2013.Columns
            ' The "ActivGK" and "ActivPl" tests are needed because those names do not start with
            ' "GK" or "Pl". For example, "GKHome3DModel", "PlHomeLoc" and "ActivPlHome" are
            ' copied, while "ID" matches no prefix and stays as it was, so the target keeps its
            ' own identity.
            If Column.ColumnName.StartsWith("GK") Or Column.ColumnName.StartsWith("Pl") Or Column.ColumnName.StartsWith("ActivGK") Or Column.ColumnName.StartsWith("ActivPl") Then
                ' Values are assigned column by column from the source row, so pasting a team onto
                ' itself rewrites the same values. The CL kit table is not touched by this loop.
                Main_Form.Table_Teams_2013.Rows(Current_Team_Index)(Column) = Main_Form.Table_Teams_2013.Rows(Selected_Copy_Team)(Column)
            End If
        Next
        ' The table changes are not shown in the controls on their own, so the kits are
        ' redisplayed for the current team. Without this call the editor would show stale values,
        ' and a later paste would write those back.
        Afficher_Kits(Current_Team_Index)
    End Sub
#End Region

End Class
