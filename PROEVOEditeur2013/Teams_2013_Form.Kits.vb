Imports System.IO

Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Kits"
    ''' <summary>
    ''' The kits of the team: player home, player away and goalkeeper, in the order that
    ''' Afficher_Kits and KitsRelink use.
    ''' </summary>
    Private Sub Charger_ComboBox_Kits_OF()
        ' Clearing first keeps repeated loads from stacking entries. The positions 0 to 2 given
        ' here are the indexes that Afficher_Kits and ButtonSaveKits_Click switch on.
        ToolStripComboBox_Kits.Items.Clear()
        ToolStripComboBox_Kits.Items.AddRange(New Object() {"Player Home", "Player Away", "Goalkeeper"})
        ' A Selected_Kit of 3 to 5 left over from the six-entry list has no item in this
        ' three-entry list, so it falls back to 0, which is Player Home.
        If Selected_Kit > 2 Then Selected_Kit = 0
    End Sub

    ''' <summary>
    ''' Same list followed by the Champions League kits, for teams that have them.
    ''' </summary>
    Private Sub Charger_ComboBox_Kits_DB()
        ' The three base entries come first, so indexes 0 to 2 mean the same kits in both lists
        ' and the CL kits take 3 to 5. The clamp inside the call runs before these entries exist,
        ' so a Selected_Kit of 3 to 5 is reset to 0 here as well.
        Charger_ComboBox_Kits_OF()
        ToolStripComboBox_Kits.Items.AddRange(New Object() {"CL Player Home", "CL Player Away", "CL Goalkeeper"})
    End Sub

    Private Sub ToolStripComboBox_Kits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_Kits.SelectedIndexChanged
        ' SelectedIndex is -1 while the list is cleared or empty, and leaving early keeps
        ' Selected_Kit from taking -1.
        If ToolStripComboBox_Kits.SelectedIndex < 0 Then Exit Sub
        Selected_Kit = ToolStripComboBox_Kits.SelectedIndex
        ' The kit is redrawn only while a team is selected, and it uses Current_Team_Index as the
        ' team row.
        If ToolStripListTeam.SelectedIndex >= 0 Then Afficher_Kits(Current_Team_Index)
    End Sub

    Private Sub Afficher_Kits(ByVal SI4 As Integer)
        ' The switch reads the combo's own index rather than Selected_Kit. An index of -1 or above
        ' 5 matches no case, so nothing is redrawn.
        Select Case ToolStripComboBox_Kits.SelectedIndex
            Case 0 : Afficher_Kits_Player_Home(SI4)
            Case 1 : Afficher_Kits_Player_Away(SI4)
            Case 2 : Afficher_Kits_GK_Home(SI4)
            Case 3 : Afficher_CL_Kits_Player_Home(SI4)
            Case 4 : Afficher_CL_Kits_Player_Away(SI4)
            Case 5 : Afficher_CL_Kits_GK_Home(SI4)
        End Select
    End Sub

    ''' <summary>
    ''' Home twin of Afficher_Kits_Player_Away: the same slots, with the PlHome columns and the home
    ''' font and number slots.
    ''' </summary>
    Private Sub Afficher_Kits_Player_Home(ByVal SI4 As Integer)
        ' Item J is slot 2*J plus the first kit slot, so each kit takes two slots and an item's
        ' index equals the Loc stored in PlHomeLoc. For example, with a first slot of 100, Loc 3
        ' is shown as 106.
        ComboBox_kit_loc.Items.Clear()
        For J = 0 To Parametres_2013.NB_Kits_2013 - 1
            ComboBox_kit_loc.Items.Add(2 * J + Parametres_2013.Slots_First_Kits_Pl_2013)
        Next
        ' "N/A" sits last, at index NB_Kits_2013. Paste_Kits_Player_Home tests this text to tell
        ' that no slot of this list is in use.
        ComboBox_kit_loc.Items.Add("N/A")
        ' The extra-slot list is built the same way from its own first slot and count, again with
        ' "N/A" last.
        ComboBox_dt0f_LOC.Items.Clear()
        For J = 0 To Parametres_2013.NB_ExtraKits_2013 - 1
            ComboBox_dt0f_LOC.Items.Add(2 * J + Parametres_2013.ExtraSlots_First_Kits_Pl_2013)
        Next
        ComboBox_dt0f_LOC.Items.Add("N/A")

        ' Both lists are filled even when no team is selected, so the combos are ready before any
        ' row is read.
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        ' SI4 is a row index into Table_Teams_2013. Its ID is mapped back through Find_Index_Team,
        ' which gives a row index as a string or "" when nothing is found.
        Dim ID_Team As Integer = CInt((Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")))
        If Find_Index_Team(ID_Team) = "" Then Exit Sub
        Dim ind As Integer = CInt(Find_Index_Team(ID_Team))

        With Main_Form.Table_Teams_2013.Rows(ind)
            Dim Loc As Integer = CInt(.Item("PlHomeLoc"))
            ' ActivPlHome picks the source of the kit: 0 means base slots, 1 means extra slots and
            ' 255 means none. Any other value matches no case and leaves the previous slot texts
            ' on screen, while the common fields below still load.
            Select Case .Item("ActivPlHome")
                Case Is = 0
                    ' Lettering and number slots step by 4 per location, against 2 for kits. For
                    ' Loc 2, the kit is the first kit slot plus 4 and the font is the first font
                    ' slot plus 8.
                    ComboBox_kit_loc.SelectedIndex = Loc
                    TextBoxFont.Text = Loc * 4 + Parametres_2013.Slots_First_Fonts_PlHome_2013
                    TextBoxNumbers.Text = Loc * 4 + Parametres_2013.Slots_First_Numbers_PlHome_2013
                    ComboBox_dt0f_LOC.Text = "N/A"
                    ' Images are read only in DB_MODE. In any other mode only the slot numbers are
                    ' shown.
                    If Parametres_Generaux.EDIT_MODE = "DB_MODE" Then
                        Lire_Kits_Data(Loc * 2 + Parametres_2013.Slots_First_Kits_Pl_2013, True)
                        Lire_Font_Data(Loc * 4 + Parametres_2013.Slots_First_Fonts_PlHome_2013)
                        Lire_Numbers_Data(Loc * 4 + Parametres_2013.Slots_First_Numbers_PlHome_2013)
                    End If
                Case Is = 1
                    ' Putting "N/A" in the base list leaves only the extra list in use, which is
                    ' the state that Paste_Kits_Player_Home saves back as ActivPlHome 1.
                    ComboBox_kit_loc.Text = "N/A"
                    TextBoxFont.Text = Loc * 4 + Parametres_2013.ExtraSlots_First_Fonts_PlHome_2013
                    TextBoxNumbers.Text = Loc * 4 + Parametres_2013.ExtraSlots_First_Numbers_PlHome_2013
                    ComboBox_dt0f_LOC.SelectedIndex = Loc
                    If Parametres_Generaux.EDIT_MODE = "DB_MODE" Then
                        Lire_Kits_Data_DLC(Loc * 2 + Parametres_2013.ExtraSlots_First_Kits_Pl_2013, True)
                        Lire_Font_Data_DLC(Loc * 4 + Parametres_2013.ExtraSlots_First_Fonts_PlHome_2013)
                        Lire_Numbers_Data_DLC(Loc * 4 + Parametres_2013.ExtraSlots_First_Numbers_PlHome_2013)
                    End If
                ' 255 is the &HFF that Paste_Kits_Player_Home writes when both lists read "N/A",
                ' and the base kit picture is shown for it.
                Case Is = 255
                    ComboBox_kit_loc.Text = "N/A"
                    TextBoxFont.Text = "---"
                    TextBoxNumbers.Text = "---"
                    ComboBox_dt0f_LOC.Text = "N/A"
                    Show_Base_Kit()
            End Select
            ' These columns load for every ActivPlHome value. A stored value outside a
            ' NumericUpDown's Minimum and Maximum, or outside a combo's items, throws
            ' ArgumentOutOfRangeException here.
            NumericUpDown_Kit_Model.Value = CDec(.Item("PlHome3DModel"))
            NumericUpDown_Collar.Value = CDec(.Item("PlHomeCollar"))
            CheckBox_Kit_Flag.Checked = CBool(.Item("PlHomeFlag"))
            ComboBox_Backname_Pos.SelectedIndex = CInt(.Item("PlHomeBackNameLoc"))
            ComboBox_NameShape.SelectedIndex = CInt(.Item("PlHomeNameShape"))
            ComboBox_Short_Num_Pos.SelectedIndex = CInt(.Item("PlHomeShortNumPos"))
            ComboBox_Front_Num_Pos.SelectedIndex = CInt(.Item("PlHomeFrontNumPos"))
            ComboBox_Sleeves_Badges.SelectedIndex = CInt(.Item("PlHomeSleeve"))
            ' The column value is passed to the Integer parameter of AfficherColor and converted
            ' implicitly, then decoded as 5-bit channels.
            AfficherColor(.Item("PlHomeShirtColor"), PictureBoxShirtColor)
            AfficherColor(.Item("PlHomeShortColor"), PictureBoxShortColor)
            AfficherColor(.Item("PlHomeSocksColor"), PictureBoxSocksColor)
            NumericUpDown119.Value = CDec(.Item("PlHomeBack_Num_Pos_LR"))
            NumericUpDown120.Value = CDec(.Item("PlHomeBack_Num_Size"))
            NumericUpDown116.Value = CDec(.Item("PlHomeFront_Num_Size"))
            NumericUpDown117.Value = CDec(.Item("PlHomeFront_Num_Pos_UD"))
            NumericUpDown118.Value = CDec(.Item("PlHomeFront_Num_Pos_LR"))
            NumericUpDown113.Value = CDec(.Item("PlHomeShort_Num_Size"))
            NumericUpDown111.Value = CDec(.Item("PlHomeShort_Num_Pos_LR"))
            NumericUpDown112.Value = CDec(.Item("PlHomeShort_Num_Pos_UD"))
            NumericUpDown114.Value = CDec(.Item("PlHome_Font_Pos"))
            NumericUpDown115.Value = CDec(.Item("PlHome_Font_Size"))
            ComboBox_Kit_Type.SelectedIndex = CInt(.Item("PlHome_Tecfit"))
            NumericUpDown_Icon_Form.Value = CDec(.Item("PlHome_Icon_Form"))
            AfficherColor(.Item("PlHomeSecondShirtColor"), PictureBox_Second_Shirt_Color)
            NumericUpDown184.Value = CDec(.Item("PlHome_Long_Sleeve_Badge_Left_Pos"))
            NumericUpDown185.Value = CDec(.Item("PlHome_Short_Sleeve_Badge_Left_Pos"))
            NumericUpDown183.Value = CDec(.Item("PlHome_Long_Sleeve_Badge_Right_Pos"))
            NumericUpDown186.Value = CDec(.Item("PlHome_Short_Sleeve_Badge_Right_Pos"))
        End With
    End Sub

    ''' <summary>
    ''' Keeps the kit shown in the team's row (or its Champions League kit row), as the Paste
    ''' methods do for the other kits.
    ''' </summary>
    Private Sub ButtonSaveKits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveKits.Click
        ' Nothing is written unless a team is selected.
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Select Case ToolStripComboBox_Kits.SelectedIndex
            ' Case 0 writes into the team row. Case 3 writes the same PlHome columns into the CL
            ' kits row, so one method serves both tables.
            Case 0 : Paste_Kits_Player_Home(Main_Form.Table_Teams_2013.Rows(Current_Team_Index))
            Case 1 : Paste_Kits_Player_Away(Current_Team_Index)
            Case 2 : Paste_Kits_GK(Current_Team_Index)
            Case 3
                ' Find_Index_CL_Kits gives "" when the team has no CL kits row, and then nothing
                ' is written for case 3.
                Dim CL_Index As String = Find_Index_CL_Kits(Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID"))
                If CL_Index <> "" Then Paste_Kits_Player_Home(Main_Form.Table_CL_Kits_2013.Rows(CInt(CL_Index)))
            Case 4 : Paste_CL_Kits_Player_Away(Current_Team_Index)
            Case 5 : Paste_CL_Kits_GK(Current_Team_Index)
        End Select
        ToolStripStatusLabel1.Text = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("TeamName1") & " Kits save !"
    End Sub

    ''' <summary>
    ''' Home twin of Paste_Kits_Player_Away, into the PlHome columns of Kit_Row.
    ''' </summary>
    Private Sub Paste_Kits_Player_Home(ByVal Kit_Row As DataRow)
        ' Each control is copied to the same column that Afficher_Kits_Player_Home reads it from,
        ' so loading and then saving leaves the row unchanged.
        Kit_Row.Item("PlHome3DModel") = NumericUpDown_Kit_Model.Value
        Kit_Row.Item("PlHomeCollar") = NumericUpDown_Collar.Value
        Kit_Row.Item("PlHomeFlag") = CheckBox_Kit_Flag.Checked
        Kit_Row.Item("PlHomeBackNameLoc") = ComboBox_Backname_Pos.SelectedIndex
        Kit_Row.Item("PlHomeNameShape") = ComboBox_NameShape.SelectedIndex
        Kit_Row.Item("PlHomeShortNumPos") = ComboBox_Short_Num_Pos.SelectedIndex
        Kit_Row.Item("PlHomeFrontNumPos") = ComboBox_Front_Num_Pos.SelectedIndex
        Kit_Row.Item("PlHomeSleeve") = ComboBox_Sleeves_Badges.SelectedIndex
        Kit_Row.Item("PlHomeBack_Num_Pos_LR") = NumericUpDown119.Value
        Kit_Row.Item("PlHomeBack_Num_Size") = NumericUpDown120.Value
        Kit_Row.Item("PlHomeFront_Num_Size") = NumericUpDown116.Value
        Kit_Row.Item("PlHomeFront_Num_Pos_UD") = NumericUpDown117.Value
        Kit_Row.Item("PlHomeFront_Num_Pos_LR") = NumericUpDown118.Value
        Kit_Row.Item("PlHomeShort_Num_Size") = NumericUpDown113.Value
        Kit_Row.Item("PlHomeShort_Num_Pos_LR") = NumericUpDown111.Value
        Kit_Row.Item("PlHomeShort_Num_Pos_UD") = NumericUpDown112.Value
        Kit_Row.Item("PlHome_Font_Pos") = NumericUpDown114.Value
        Kit_Row.Item("PlHome_Font_Size") = NumericUpDown115.Value
        Kit_Row.Item("PlHome_Tecfit") = ComboBox_Kit_Type.SelectedIndex
        Kit_Row.Item("PlHome_Icon_Form") = NumericUpDown_Icon_Form.Value
        Kit_Row.Item("PlHome_Long_Sleeve_Badge_Left_Pos") = NumericUpDown184.Value
        Kit_Row.Item("PlHome_Short_Sleeve_Badge_Left_Pos") = NumericUpDown185.Value
        Kit_Row.Item("PlHome_Long_Sleeve_Badge_Right_Pos") = NumericUpDown183.Value
        Kit_Row.Item("PlHome_Short_Sleeve_Badge_Right_Pos") = NumericUpDown186.Value
        ' The texts of the two location lists decide the slot: both "N/A" gives 255 for both
        ' columns, only the extra list set gives 1 with its index, and only the base list set
        ' gives 0 with its index. If both lists name a slot, no branch matches and the old
        ' ActivPlHome and PlHomeLoc are kept.
        If ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
            Kit_Row.Item("ActivPlHome") = &HFF
            Kit_Row.Item("PlHomeLoc") = &HFF
        ElseIf Not ComboBox_dt0f_LOC.Text = "N/A" And ComboBox_kit_loc.Text = "N/A" Then
            Kit_Row.Item("ActivPlHome") = &H1
            ' The list's SelectedIndex is the Loc itself, because item J stands for slot 2*J plus
            ' the first slot.
            Kit_Row.Item("PlHomeLoc") = ComboBox_dt0f_LOC.SelectedIndex
        ElseIf ComboBox_dt0f_LOC.Text = "N/A" And Not ComboBox_kit_loc.Text = "N/A" Then
            Kit_Row.Item("ActivPlHome") = &H0
            Kit_Row.Item("PlHomeLoc") = ComboBox_kit_loc.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Shows a colour value of the game in Picture: red, green and blue on 5 bits each from the
    ''' lowest bits, as Convert_Color_To_Hex reads them, each scaled to 0-255.
    ''' </summary>
    Private Sub AfficherColor(ByVal Color_Value As Integer, ByVal Picture As PictureBox)
        ' Worked example: &H7C1F has 31 in its low 5 bits, giving red 255. Shifted right by 5 and
        ' masked, it gives 0, so green is 0. Shifted right by 10, it gives 31, so blue is 255, and
        ' the colour is magenta. A channel of 16 gives 16/31*255 = 131.6, which CInt rounds to
        ' 132.
        Picture.BackColor = Color.FromArgb(CInt((Color_Value And 31) / 31 * 255), CInt(((Color_Value >> 5) And 31) / 31 * 255), CInt(((Color_Value >> 10) And 31) / 31 * 255))
    End Sub

    ''' <summary>
    ''' Base game twin of Lire_Kits_Data_DLC: the kit of entry Index of the dt0c archive, the first
    ''' image for home and the second for away.
    ''' </summary>
    Private Sub Lire_Kits_Data(ByVal Index As Integer, ByVal Home As Boolean)
        ' The archive is opened on every call and closed in both branches before any decoding.
        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        ' The row of table_dt0c at Index gives the byte offset and the compressed size of the
        ' entry.
        Dim File_Offset As Long = table_dt0c.Rows(Index).Item("Offset")
        Dim File_Taille As Long = table_dt0c.Rows(Index).Item("Taille")
        ' A size of 0 marks an empty entry, and the base kit picture from Path_Kit_Base is shown
        ' on both panels instead. Each panel gets its own stream. The old images are disposed only
        ' after they are replaced, and the identity check keeps a shared image from being disposed
        ' twice.
        If File_Taille = 0 Then
            Stream_dt0c.Close()
            Dim Old_Kit As Image = Panel_Kit.BackgroundImage
            Dim Old_Kit_View As Image = My.Forms.KitsView.Panel_Kit.BackgroundImage
            Panel_Kit.BackgroundImage = Image.FromStream(New MemoryStream(File.ReadAllBytes(Path_Kit_Base)))
            My.Forms.KitsView.Panel_Kit.BackgroundImage = Image.FromStream(New MemoryStream(File.ReadAllBytes(Path_Kit_Base)))
            If Old_Kit IsNot Nothing Then Old_Kit.Dispose()
            If Old_Kit_View IsNot Nothing AndAlso Old_Kit_View IsNot Old_Kit Then Old_Kit_View.Dispose()
        Else
            ' The buffer is sized to exactly the entry's compressed length.
            ReDim FileTmp(File_Taille - 1)
            Stream_dt0c.Seek(File_Offset, SeekOrigin.Begin)
            Stream_dt0c.Read(FileTmp, 0, File_Taille)
            Stream_dt0c.Close()
            ' The decompressed data starts with a table in which image n has its pointer at 8+12n
            ' and its size at 12+12n. For an away kit, Temp is 1, so the pointer is read at 20 and
            ' the size at 24.
            Kits_bin_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
            Dim Temp As Integer = If(Home, 0, 1)
            Dim Kits_File_Ptr As Long = BitConverter.ToUInt32(Kits_bin_Unz, 8 + (Temp * 12))
            Dim Kits_File_Size As Long = BitConverter.ToUInt32(Kits_bin_Unz, 12 + (Temp * 12))
            ' Math.Max keeps the array at least one byte long when the size is 0, and BlockCopy
            ' then copies nothing.
            ReDim Kits_Subfile(Math.Max(Kits_File_Size - 1, 0))
            System.Buffer.BlockCopy(Kits_bin_Unz, Kits_File_Ptr, Kits_Subfile, 0, Kits_File_Size)
            ' Each panel decodes its own stream, so the two panels hold separate Image objects.
            Panel_Kit.BackgroundImage = Image.FromStream(Decode_Image(Kits_Subfile))
            My.Forms.KitsView.Panel_Kit.BackgroundImage = Image.FromStream(Decode_Image(Kits_Subfile))
        End If
    End Sub

    ''' <summary>
    ''' Base game twin of Lire_Font_Data_DLC: the first image of the lettering entry Index of dt0c.
    ''' </summary>
    Private Sub Lire_Font_Data(ByVal Index As Integer)
        ' Same reading pattern as Lire_Kits_Data, but only the first table entry at offsets 8 and
        ' 12 is used.
        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim File_Offset As Long = table_dt0c.Rows(Index).Item("Offset")
        Dim File_Taille As Long = table_dt0c.Rows(Index).Item("Taille")
        If File_Taille = 0 Then
            Stream_dt0c.Close()
            ' An empty lettering entry clears the picture rather than showing a base image.
            PictureBoxFont.BackgroundImage = Nothing
        Else
            ReDim FileTmp(File_Taille - 1)
            Stream_dt0c.Seek(File_Offset, SeekOrigin.Begin)
            Stream_dt0c.Read(FileTmp, 0, File_Taille)
            Stream_dt0c.Close()
            Font_bin_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
            Dim Font_File_Ptr As Long = BitConverter.ToUInt32(Font_bin_Unz, 8)
            Dim Font_File_Size As Long = BitConverter.ToUInt32(Font_bin_Unz, 12)
            ReDim Font_Subfile(Math.Max(Font_File_Size - 1, 0))
            System.Buffer.BlockCopy(Font_bin_Unz, Font_File_Ptr, Font_Subfile, 0, Font_File_Size)
            PictureBoxFont.BackgroundImage = Image.FromStream(Decode_Image(Font_Subfile))
        End If
    End Sub
#End Region

End Class
