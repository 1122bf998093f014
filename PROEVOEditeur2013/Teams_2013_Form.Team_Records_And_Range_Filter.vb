' Copies team records and kit records from the loaded 2013 arrays into rows of the main form's
' Table_Teams_2013 DataTable. It also narrows the team list to index slices picked from a toolbar
' combo box. Both copy routines work through shared holder objects on Parametres_2013: each call
' loads one raw record into team13 or kits13, then reads that holder's properties into named
' columns, so the holder only reflects the record loaded last. Team records land on the row whose
' position equals the array index. Kit records land on the row that ModuleBase.Find_Index_Team
' returns for the kit's IDTeam, so the table must already hold its rows before either copy runs.
' The combo box handler maps each selection to a range for Tri_Teams, then refreshes the count
' label and selects the first entry of ToolStripListTeam.
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the table row at position Index from nations_OF2013(Index). Index serves both as the
    ''' array slot and as the row number, so it must be valid for both, and Rows(Index) raises an
    ''' exception when no such row exists. No row is added; existing cells are overwritten in place,
    ''' so calling it twice with the same Index simply rewrites the same row.
    ''' </summary>
    Sub LireDataTeamName(ByVal Index As Integer)
        ' The raw record goes into the shared team13 holder first because every following line
        ' reads team13's properties, which would otherwise still describe whatever record was
        ' loaded before this call.
        Parametres_2013.team13.teamData = Parametres_2013.nations_OF2013(Index)
        ' The array position is stored here, but ID is written again from team13.IDTeam at the end
        ' of the method, so once the call returns the column holds IDTeam, not Index.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("ID") = Index
        ' Each name column takes the team13 property of the same language suffix; DataRow.Item
        ' with a column name that the table does not define raises an ArgumentException, so
        ' renaming a column means renaming it here too.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName1") = Parametres_2013.team13.TeamName
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_French") = Parametres_2013.team13.TeamName_French
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_German") = Parametres_2013.team13.TeamName_German
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Italian") = Parametres_2013.team13.TeamName_Italian
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Spanish") = Parametres_2013.team13.TeamName_Spanish
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Japanese") = Parametres_2013.team13.TeamName_Japanese
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Korean") = Parametres_2013.team13.TeamName_Korean
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Chinese") = Parametres_2013.team13.TeamName_Chinese


        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_USA") = Parametres_2013.team13.TeamName_USA
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Polish") = Parametres_2013.team13.TeamName_Polish
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Portugues") = Parametres_2013.team13.TeamName_Portugues
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Mexican") = Parametres_2013.team13.TeamName_Mexican
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Russian") = Parametres_2013.team13.TeamName_Russian
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Greek") = Parametres_2013.team13.TeamName_Greek
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Swedish") = Parametres_2013.team13.TeamName_Swedish
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Dutch") = Parametres_2013.team13.TeamName_Dutch
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Brasilian") = Parametres_2013.team13.TeamName_Brasilian
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Turkish") = Parametres_2013.team13.TeamName_Turkish
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Unk") = Parametres_2013.team13.TeamName_Unk
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamName_Arabic") = Parametres_2013.team13.TeamName_Arabic
        ' TeamAbrev, Stadium, IDLogo and the two identifier columns come from the same team13 load
        ' as the names above, so they always describe the same record.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("TeamAbrev") = Parametres_2013.team13.TeamAbrev
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("Stadium") = Parametres_2013.team13.Stadium
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("IDLogo") = Parametres_2013.team13.IDLogo
        ' Being the last write to ID, this line decides the column's final value; moving the
        ' earlier Index write below it would leave the array position there instead.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("ID") = Parametres_2013.team13.IDTeam
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Index).Item("ID3") = Parametres_2013.team13.ID3
    End Sub


    ''' <summary>
    ''' Copies kit record Index into the team row it belongs to. Unlike LireDataTeamName, the kit's
    ''' position in kits_OF2013 does not choose the row; the kit's IDTeam does, through
    ''' Find_Index_Team, so kit and team arrays need not share an order.
    ''' </summary>
    Sub LireKitsData(ByVal Index As Integer)
        ' kits13 is loaded before the lookup because the lookup key, IDTeam, is read from this
        ' freshly loaded record.
        Parametres_2013.kits13.KitsData = Parametres_2013.kits_OF2013(Index)
        ' Find_Index_Team returns a string, and an empty result ends the method with the table
        ' untouched, so a kit whose IDTeam has no matching row is skipped. Without this exit, CInt
        ' on the empty string in the next line would raise an InvalidCastException.
        If ModuleBase.Find_Index_Team(Parametres_2013.kits13.IDTeam) = "" Then Exit Sub
        ' The lookup runs a second time to get the row number; CInt turns its text into the row
        ' index, so a result of "12" writes the kit data into row 12.
        Dim ID_Table As Integer = CInt(ModuleBase.Find_Index_Team(Parametres_2013.kits13.IDTeam))
        ' ID_Kits keeps the IDTeam that the kit record carried, next to the row's own ID column
        ' filled by LireDataTeamName.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("ID_Kits") = Parametres_2013.kits13.IDTeam
        ' Two single fields come first; after them, three blocks write the same column suffixes in
        ' the same order, prefixed GKHome, PlHome and PlAway, each read from the kits13 properties
        ' with that prefix.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeLoc") = Parametres_2013.kits13.PlHomeLocation
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("ActivPlHome") = Parametres_2013.kits13.ActivPlHome
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome3DModel") = Parametres_2013.kits13.GKHome3DModel
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeCollar") = Parametres_2013.kits13.GKHomeCollar
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeFlag") = Parametres_2013.kits13.GKHomeFlag
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeBackNameLoc") = Parametres_2013.kits13.GKHomeBackNameLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeNameShape") = Parametres_2013.kits13.GKHomeNameShape
        ' Column names and property names differ in a few spots: the ...ShortNumPos and
        ' ...FrontNumPos columns take the ...NumLoc properties, ..._Icon_Form takes
        ' ..._Icon_Formation, and the color columns drop the underscores of their properties.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeShortNumPos") = Parametres_2013.kits13.GKHomeShortNumLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeFrontNumPos") = Parametres_2013.kits13.GKHomeFrontNumLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeShirtColor") = Parametres_2013.kits13.GKHome_Shirt_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeShortColor") = Parametres_2013.kits13.GKHome_Short_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeSocksColor") = Parametres_2013.kits13.GKHome_Socks_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeSecondShirtColor") = Parametres_2013.kits13.GKHome_Shirt_Second_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeSleeve") = Parametres_2013.kits13.GKHomeSleeve
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeBack_Num_Pos_LR") = Parametres_2013.kits13.GKHomeBack_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeBack_Num_Size") = Parametres_2013.kits13.GKHomeBack_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeFront_Num_Size") = Parametres_2013.kits13.GKHomeFront_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeFront_Num_Pos_UD") = Parametres_2013.kits13.GKHomeFront_Num_Pos_UD
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeFront_Num_Pos_LR") = Parametres_2013.kits13.GKHomeFront_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeShort_Num_Size") = Parametres_2013.kits13.GKHomeShort_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeShort_Num_Pos_LR") = Parametres_2013.kits13.GKHomeShort_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHomeShort_Num_Pos_UD") = Parametres_2013.kits13.GKHomeShort_Num_Pos_UD
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Font_Pos") = Parametres_2013.kits13.GKHome_Font_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Font_Size") = Parametres_2013.kits13.GKHome_Font_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Tecfit") = Parametres_2013.kits13.GKHome_Tecfit
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Icon_Form") = Parametres_2013.kits13.GKHome_Icon_Formation
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.GKHome_Long_Sleeve_Badge_Left_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.GKHome_Short_Sleeve_Badge_Left_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.GKHome_Long_Sleeve_Badge_Right_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.GKHome_Short_Sleeve_Badge_Right_Pos
        ' Player home block, with the same suffixes and name pairings as the goalkeeper block
        ' above.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome3DModel") = Parametres_2013.kits13.PlHome3DModel
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeCollar") = Parametres_2013.kits13.PlHomeCollar
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeFlag") = Parametres_2013.kits13.PlHomeFlag
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeBackNameLoc") = Parametres_2013.kits13.PlHomeBackNameLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeNameShape") = Parametres_2013.kits13.PlHomeNameShape
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeShortNumPos") = Parametres_2013.kits13.PlHomeShortNumLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeFrontNumPos") = Parametres_2013.kits13.PlHomeFrontNumLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeShirtColor") = Parametres_2013.kits13.PlHome_Shirt_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeShortColor") = Parametres_2013.kits13.PlHome_Short_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeSocksColor") = Parametres_2013.kits13.PlHome_Socks_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeSecondShirtColor") = Parametres_2013.kits13.PlHome_Shirt_Second_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeSleeve") = Parametres_2013.kits13.PlHomeSleeve
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeBack_Num_Pos_LR") = Parametres_2013.kits13.PlHomeBack_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeBack_Num_Size") = Parametres_2013.kits13.PlHomeBack_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeFront_Num_Size") = Parametres_2013.kits13.PlHomeFront_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeFront_Num_Pos_UD") = Parametres_2013.kits13.PlHomeFront_Num_Pos_UD
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeFront_Num_Pos_LR") = Parametres_2013.kits13.PlHomeFront_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeShort_Num_Size") = Parametres_2013.kits13.PlHomeShort_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeShort_Num_Pos_LR") = Parametres_2013.kits13.PlHomeShort_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHomeShort_Num_Pos_UD") = Parametres_2013.kits13.PlHomeShort_Num_Pos_UD
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Font_Pos") = Parametres_2013.kits13.PlHome_Font_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Font_Size") = Parametres_2013.kits13.PlHome_Font_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Tecfit") = Parametres_2013.kits13.PlHome_Tecfit
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Icon_Form") = Parametres_2013.kits13.PlHome_Icon_Formation
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Long_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlHome_Long_Sleeve_Badge_Left_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Short_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlHome_Short_Sleeve_Badge_Left_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Long_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlHome_Long_Sleeve_Badge_Right_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlHome_Short_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlHome_Short_Sleeve_Badge_Right_Pos
        ' Player away block; the method writes no goalkeeper away columns, so GK data comes only
        ' from the home block.
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway3DModel") = Parametres_2013.kits13.PlAway3DModel
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayCollar") = Parametres_2013.kits13.PlAwayCollar
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayFlag") = Parametres_2013.kits13.PlAwayFlag
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayBackNameLoc") = Parametres_2013.kits13.PlAwayBackNameLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayNameShape") = Parametres_2013.kits13.PlAwayNameShape
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayShortNumPos") = Parametres_2013.kits13.PlAwayShortNumLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayFrontNumPos") = Parametres_2013.kits13.PlAwayFrontNumLoc
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayShirtColor") = Parametres_2013.kits13.PlAway_Shirt_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayShortColor") = Parametres_2013.kits13.PlAway_Short_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwaySocksColor") = Parametres_2013.kits13.PlAway_Socks_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwaySecondShirtColor") = Parametres_2013.kits13.PlAway_Shirt_Second_Color
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwaySleeve") = Parametres_2013.kits13.PlAwaySleeve
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayBack_Num_Pos_LR") = Parametres_2013.kits13.PlAwayBack_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayBack_Num_Size") = Parametres_2013.kits13.PlAwayBack_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayFront_Num_Size") = Parametres_2013.kits13.PlAwayFront_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayFront_Num_Pos_UD") = Parametres_2013.kits13.PlAwayFront_Num_Pos_UD
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayFront_Num_Pos_LR") = Parametres_2013.kits13.PlAwayFront_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayShort_Num_Size") = Parametres_2013.kits13.PlAwayShort_Num_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayShort_Num_Pos_LR") = Parametres_2013.kits13.PlAwayShort_Num_Pos_LR
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAwayShort_Num_Pos_UD") = Parametres_2013.kits13.PlAwayShort_Num_Pos_UD
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Font_Pos") = Parametres_2013.kits13.PlAway_Font_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Font_Size") = Parametres_2013.kits13.PlAway_Font_Size
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Tecfit") = Parametres_2013.kits13.PlAway_Tecfit
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Icon_Form") = Parametres_2013.kits13.PlAway_Icon_Formation
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlAway_Long_Sleeve_Badge_Left_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlAway_Short_Sleeve_Badge_Left_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlAway_Long_Sleeve_Badge_Right_Pos
        Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(ID_Table).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlAway_Short_Sleeve_Badge_Right_Pos
    End Sub
    ''' <summary>
    ''' Runs whenever the combo box selection changes, including when code sets its SelectedIndex.
    ''' Every handled selection does the same three steps: fill ToolStripListTeam, show its item
    ''' count in the status label, then select its first entry.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Each case passes a fixed pair of numbers to Tri_Teams, and each pair starts one above
        ' the previous pair's second number. From 0 up to NB_Max_Teams_OF_2013 - 1 the cases
        ' therefore cover consecutive runs with no overlap; for example, case 2 starts at 34,
        ' right after case 1 ends at 33. A selection of -1 matches no case and changes nothing.
        Select Case ToolStripComboBox1.SelectedIndex
            Case 0
                ' Case 0 is the only one that calls Tri_All_Teams instead of passing a range.
                Tri_All_Teams()
                ' The label is read after the list is filled, so it reports the count left by the
                ' call just made, followed by " teams found ".
                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "
                ' Setting SelectedIndex to 0 needs at least one item in the list, because Windows
                ' Forms list controls raise an ArgumentOutOfRangeException for that index when
                ' they are empty; the change also raises the list's own SelectedIndexChanged
                ' event.
                ToolStripListTeam.SelectedIndex = 0
            Case 1
                ' The second number reads as inclusive, matching the - 1 applied to the counts in
                ' the last two cases; 0 to 33 therefore spans 34 indices.
                Tri_Teams(0, 33)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 2
                Tri_Teams(34, 47)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 3
                Tri_Teams(48, 53)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 4
                Tri_Teams(54, 63)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 5
                Tri_Teams(64, 80)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 6
                Tri_Teams(81, 87)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 7
                Tri_Teams(88, 107)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 8
                Tri_Teams(108, 127)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 9
                Tri_Teams(128, 147)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 10
                Tri_Teams(148, 165)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 11
                Tri_Teams(166, 181)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 12
                Tri_Teams(182, 201)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 13
                Tri_Teams(202, 225)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0

            Case 14
                ' Case 14 is one of the narrowest slices, 226 to 229, which is four indices.
                Tri_Teams(226, 229)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0

            Case 15
                Tri_Teams(230, 249)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 16
                Tri_Teams(250, 267)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 17
                Tri_Teams(268, 285)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 18
                Tri_Teams(286, 294)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 19
                ' Both bounds are equal, so case 19 asks for the single index 295 and the label
                ' can show at most one entry if only that index is kept.
                Tri_Teams(295, 295)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0
            Case 20
                Tri_Teams(296, 329)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0

            Case 21
                ' The upper end follows NB_Teams_DB_2013 instead of a constant, so this slice
                ' grows or shrinks with that count; it holds any index only while the count is
                ' above 330.
                Tri_Teams(330, Parametres_2013.NB_Teams_DB_2013 - 1)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0

            Case 22
                ' The last slice starts exactly where case 21 stops, at NB_Teams_DB_2013, and runs
                ' to NB_Max_Teams_OF_2013 - 1; if the two counts are equal, the first number
                ' passed is larger than the second.
                Tri_Teams(Parametres_2013.NB_Teams_DB_2013, Parametres_2013.NB_Max_Teams_OF_2013 - 1)

                ToolStripStatusLabelNumberTeams.Text = ToolStripListTeam.Items.Count & " teams found "

                ToolStripListTeam.SelectedIndex = 0

        End Select
    End Sub
End Class
