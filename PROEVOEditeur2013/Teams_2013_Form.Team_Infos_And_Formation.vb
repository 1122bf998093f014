Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Team infos"
    ''' <summary>
    ''' Fills the team info tab from row SI4 of Table_Teams_2013, which is a row index and not a
    ''' team ID. The text boxes and colour boxes filled here are the ones BtnSave_Basic_Infos_Click
    ''' reads back; the IDs shown below it does not write.
    ''' </summary>
    Private Sub AfficherTeamInfoGene(ByVal SI4 As Integer)
        With Main_Form.Table_Teams_2013.Rows(SI4)
            TextBox_ENG.Text = .Item("TeamName1")
            TextBox_FRE.Text = .Item("TeamName_French")
            TextBox_GER.Text = .Item("TeamName_German")
            TextBox_ITA.Text = .Item("TeamName_Italian")
            TextBox_SPA.Text = .Item("TeamName_Spanish")
            TextBox_POR.Text = .Item("TeamName_Portugues")
            TextBox_JAP.Text = .Item("TeamName_Japanese")
            TextBox_KOR.Text = .Item("TeamName_Korean")
            TextBox_CHI.Text = .Item("TeamName_Chinese")
            TextBox_USA.Text = .Item("TeamName_USA")
            TextBox_POL.Text = .Item("TeamName_Polish")
            TextBox_MEX.Text = .Item("TeamName_Mexican")
            TextBox_RUS.Text = .Item("TeamName_Russian")
            TextBox_GRE.Text = .Item("TeamName_Greek")
            TextBox_SWE.Text = .Item("TeamName_Swedish")
            TextBox_DUT.Text = .Item("TeamName_Dutch")
            TextBox_BRA.Text = .Item("TeamName_Brasilian")
            TextBox_TUR.Text = .Item("TeamName_Turkish")
            TextBox_UNK.Text = .Item("TeamName_Unk")
            TextBox_ARA.Text = .Item("TeamName_Arabic")
            TextBox_Abrev.Text = .Item("TeamAbrev")
            ' Emptied for each team, so an Enter in the global rename box never copies a name
            ' typed while another team was shown.
            TextBox_Global_Rename.Text = ""

            TextBoxIDTeam.Text = .Item("ID")
            TextBox_ID_Hexa.Text = DecToHex_Team_ID(.Item("ID"))
            TextBoxIndexTeam.Text = .Item("Index")
            TextBox_Order.Text = .Item("Order_Base")
            TextBoxIDForm.Text = .Item("ID_Formation")
            TextBoxID22.Text = .Item("ID_Rosters")
            TextBoxIDKits.Text = .Item("ID_Kits")
            ' Unchecking runs CheckBox_Edit_Team_ID_CheckedChanged if the box was ticked, which
            ' makes the ID box read-only again for the newly shown team.
            CheckBox_Edit_Team_ID.Checked = False

            ' The colour drawn as the box's BackColor is the value BtnSave_Basic_Infos_Click later
            ' turns back into the game value through Color_To_Value.
            AfficherColor(.Item("Color1"), PictureBoxFanColor1)
            AfficherColor(.Item("Color2"), PictureBoxFanColor2)
            AfficherColor(.Item("Color3"), PictureBoxFanColor3)
            AfficherColor(.Item("PlHomeShirtColor"), PictureBoxPlHomeColor)
            AfficherColor(.Item("PlAwayShirtColor"), PictureBoxPlAwayColor)
            AfficherColor(.Item("GKHomeShirtColor"), PictureBoxGKHomeColor)

            ' Reset first, so a team whose stadium ID is missing from Table_Stadiums_2013 shows no
            ' stadium instead of the previous team's one.
            ComboBox_Stadiums.SelectedIndex = -1
            For i As Integer = 0 To Main_Form.Table_Stadiums_2013.Rows.Count - 1
                ' Combo index i is row i of the stadium table. The IDs are compared as strings so
                ' the two columns need not share a type. If two rows had the same ID, the later
                ' one would be selected.
                If Main_Form.Table_Stadiums_2013.Rows(i)("ID").ToString = .Item("Stadium").ToString Then ComboBox_Stadiums.SelectedIndex = i
            Next
            TextBox_Team_Stadium_Name.Text = .Item("Team_Stadium_Name").ToString
        End With
    End Sub

    ''' <summary>
    ''' Colour value of the game (bit 15 set, then blue, green and red on 5 bits each), the
    ''' inverse of AfficherColor.
    ''' </summary>
    Private Function Color_To_Value(ByVal Couleur As Color) As Integer
        ' Each channel is scaled from 0..255 to 0..31 and rounded by CInt. Orange (255,128,0)
        ' gives R 31, G 15.56 rounded to 16, B 0, so 32768 Or (16 << 5) Or 31 = 33311 (&H821F).
        ' White gives &HFFFF and black gives &H8000, so the result always lies between 32768 and
        ' 65535.
        Return &H8000 Or (CInt(Couleur.B / 255 * 31) << 10) Or (CInt(Couleur.G / 255 * 31) << 5) Or CInt(Couleur.R / 255 * 31)
    End Function

    ''' <summary>
    ''' Writes the names, abbreviation and six colours of the info tab into the current team's row.
    ''' The ID is written by TextBoxIDTeam_KeyUp instead, and the stadium and other IDs are not
    ''' written here.
    ''' </summary>
    Private Sub BtnSave_Basic_Infos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave_Basic_Infos.Click
        ' The list position is kept before the list is rebuilt below, because rebuilding loses the
        ' selection.
        Dim List_Index As Integer = ToolStripListTeam.SelectedIndex
        If List_Index < 0 Then Exit Sub
        With Main_Form.Table_Teams_2013.Rows(Current_Team_Index)
            .Item("TeamName1") = TextBox_ENG.Text
            .Item("TeamName_French") = TextBox_FRE.Text
            .Item("TeamName_German") = TextBox_GER.Text
            .Item("TeamName_Italian") = TextBox_ITA.Text
            .Item("TeamName_Spanish") = TextBox_SPA.Text
            .Item("TeamName_Portugues") = TextBox_POR.Text
            .Item("TeamName_Japanese") = TextBox_JAP.Text
            .Item("TeamName_Korean") = TextBox_KOR.Text
            .Item("TeamName_Chinese") = TextBox_CHI.Text
            .Item("TeamName_USA") = TextBox_USA.Text
            .Item("TeamName_Polish") = TextBox_POL.Text
            .Item("TeamName_Mexican") = TextBox_MEX.Text
            .Item("TeamName_Russian") = TextBox_RUS.Text
            .Item("TeamName_Greek") = TextBox_GRE.Text
            .Item("TeamName_Swedish") = TextBox_SWE.Text
            .Item("TeamName_Dutch") = TextBox_DUT.Text
            .Item("TeamName_Brasilian") = TextBox_BRA.Text
            .Item("TeamName_Turkish") = TextBox_TUR.Text
            .Item("TeamName_Unk") = TextBox_UNK.Text
            .Item("TeamName_Arabic") = TextBox_ARA.Text
            .Item("TeamAbrev") = TextBox_Abrev.Text
            .Item("Color1") = Color_To_Value(PictureBoxFanColor1.BackColor)
            .Item("Color2") = Color_To_Value(PictureBoxFanColor2.BackColor)
            .Item("Color3") = Color_To_Value(PictureBoxFanColor3.BackColor)
            .Item("PlHomeShirtColor") = Color_To_Value(PictureBoxPlHomeColor.BackColor)
            .Item("PlAwayShirtColor") = Color_To_Value(PictureBoxPlAwayColor.BackColor)
            .Item("GKHomeShirtColor") = Color_To_Value(PictureBoxGKHomeColor.BackColor)
        End With
        ' The list shows the name of the chosen language, so it is rebuilt and the team shown again.
        ToolStripComboBox1_SelectedIndexChanged(sender, e)
        ' Restoring the kept index puts the same team back under selection in the rebuilt list.
        ToolStripListTeam.SelectedIndex = List_Index
        ' The name is read back from the row after the save, so the message shows the new English
        ' name.
        ToolStripStatusLabel1.Text = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("TeamName1") & " Team infos save !"
    End Sub

    ''' <summary>
    ''' Copies the global rename text into all twenty language boxes when Enter is released. The
    ''' abbreviation is left alone, and nothing reaches the table until BtnSave_Basic_Infos is
    ''' clicked.
    ''' </summary>
    Private Sub TextBox_Global_Rename_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Global_Rename.KeyUp
        If e.KeyCode <> Keys.Enter Then Exit Sub
        For Each Box As TextBox In {TextBox_ENG, TextBox_FRE, TextBox_GER, TextBox_ITA, TextBox_SPA, TextBox_POR, TextBox_JAP, TextBox_KOR, TextBox_CHI, TextBox_USA, _
                                    TextBox_POL, TextBox_MEX, TextBox_RUS, TextBox_GRE, TextBox_SWE, TextBox_DUT, TextBox_BRA, TextBox_TUR, TextBox_UNK, TextBox_ARA}
            Box.Text = TextBox_Global_Rename.Text
        Next
    End Sub

    ''' <summary>
    ''' On Enter, writes the typed ID straight into the current team's row, with no save button. The
    ''' text goes through CInt, so it must be a whole number within Integer range.
    ''' </summary>
    Private Sub TextBoxIDTeam_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxIDTeam.KeyUp
        If e.KeyCode = Keys.Enter And ToolStripListTeam.SelectedIndex >= 0 Then
            Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID") = CInt(TextBoxIDTeam.Text)
            ' Reading the value back from the row shows it in normal form; for example, "0042" is
            ' stored and shown as 42.
            TextBoxIDTeam.Text = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
            TextBox_ID_Hexa.Text = DecToHex_Team_ID(Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID"))
            ' Locks the ID box again, so the next change needs the check box ticked once more.
            CheckBox_Edit_Team_ID.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Lets the user edit the team ID only while the box is ticked. The Window or Control back
    ''' colour makes the box look editable or read-only.
    ''' </summary>
    Private Sub CheckBox_Edit_Team_ID_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Edit_Team_ID.CheckedChanged
        If CheckBox_Edit_Team_ID.Checked = True Then
            TextBoxIDTeam.ReadOnly = False
            TextBoxIDTeam.BackColor = Color.FromKnownColor(KnownColor.Window)
        Else
            TextBoxIDTeam.ReadOnly = True
            TextBoxIDTeam.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a new colour for one of the colour boxes it handles. The change stays in
    ''' the box's BackColor until the basic infos are saved.
    ''' </summary>
    Private Sub PictureBox_Colors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFanColor1.Click, PictureBoxFanColor2.Click, PictureBoxFanColor3.Click, PictureBoxGKHomeColor.Click, PictureBoxPlHomeColor.Click
        Dim Picture As PictureBox = CType(sender, PictureBox)
        ' The colour is rebuilt from R, G and B alone, so the dialog opens on an opaque colour.
        ColorDialog1.Color = Color.FromArgb(Picture.BackColor.R, Picture.BackColor.G, Picture.BackColor.B)
        ' Cancel leaves the box as it was.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Picture.BackColor = ColorDialog1.Color
        End If
    End Sub
#End Region

#Region "Logos, chants, manager"
    ''' <summary>
    ''' Selects the logo whose ID equals the team's IDLogo. Combo index i is row i of
    ''' Table_Logos_2013, and selecting a row runs ComboBoxLogo_SelectedIndexChanged, which loads
    ''' the picture.
    ''' </summary>
    Private Sub Afficher_Logos(ByVal SI4 As Integer)
        Dim ID_Logo As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("IDLogo")
        ' Reset first, so a team without a known logo does not keep the previous team's logo
        ' selected.
        ComboBoxLogo.SelectedIndex = -1
        For i As Integer = 0 To Main_Form.Table_Logos_2013.Rows.Count - 1
            If Main_Form.Table_Logos_2013.Rows(i)("ID") = ID_Logo Then ComboBoxLogo.SelectedIndex = i
        Next
        ' With no match the change handler exits on index -1, so the default flag has to be set
        ' here.
        If ComboBoxLogo.SelectedIndex = -1 Then PictureBoxLogo128.BackgroundImage = My.Resources.flag128
    End Sub

    ''' <summary>
    ''' Links the team to the logo chosen and shows the logo's picture, a PNG of its slot.
    ''' </summary>
    Private Sub ComboBoxLogo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLogo.SelectedIndexChanged
        ' Runs on every selection, including the one made by Afficher_Logos. That rewrites the
        ' same IDLogo, so simply showing a team leaves its row unchanged.
        If ComboBoxLogo.SelectedIndex < 0 Or ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        With Main_Form.Table_Logos_2013.Rows(ComboBoxLogo.SelectedIndex)
            ' The choice is stored at once in the team's row; no save button is needed.
            Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("IDLogo") = .Item("ID")
            TextBox_Logo_Text.Text = .Item("Name").ToString
            ' The picture file is named after the logo's slot; for example, slot 12 gives
            ' Ressources/Flags/128x128/12.png under the startup folder.
            Dim File_Logo As String = Application.StartupPath & "/Ressources/Flags/128x128/" & .Item("Slot") & ".png"
            If IO.File.Exists(File_Logo) Then
                PictureBoxLogo128.BackgroundImage = Image.FromFile(File_Logo)
            Else
                ' A slot with no PNG shows the default flag.
                PictureBoxLogo128.BackgroundImage = My.Resources.flag128
            End If
        End With
    End Sub

    ''' <summary>
    ''' Shows the team's chant text and whether chants are on. Any nonzero ActivChant passes CBool
    ''' as True and shows "On".
    ''' </summary>
    Private Sub Afficher_Chants(ByVal SI4 As Integer)
        With Main_Form.Table_Teams_2013.Rows(SI4)
            TextBox_Chants.Text = .Item("Chants").ToString
            ComboBox_Teams_Chants.Text = If(CBool(.Item("ActivChant")), "On", "Off")
        End With
    End Sub

    ''' <summary>
    ''' Shows the team's record of the teams manager table, found by team ID. The continent and
    ''' license codes follow the order of their combo items.
    ''' </summary>
    Public Sub Afficher_Teams_Manager(ByVal SI4 As Integer)
        ' Position i in each array is the code of combo item i; for example, Continent 50 gives
        ' index 3 and License 10 gives index 4.
        Dim Continents() As Integer = {16, 20, 99, 50, 81, 37, 32, 36, 118, 64, 65}
        Dim Licenses() As Integer = {4, 5, 6, 7, 10, 2}
        ' Find_Index_Team_Manager_DB returns the row index as a string, and "" when the team ID
        ' has no manager record.
        Dim Manager_Index As String = Find_Index_Team_Manager_DB(Main_Form.Table_Teams_2013.Rows(SI4).Item("ID"))
        ' The panel is disabled for teams without a manager record, and the fields keep what they
        ' last showed.
        PanelControl_Teams_Manager.Enabled = (Manager_Index <> "")
        If Manager_Index = "" Then Exit Sub
        ' Kept in the form-level field, so other code can reach the shown manager row.
        Current_Index_Teams_Manager = CInt(Manager_Index)
        With Main_Form.Table_Teams_Manager_2013.Rows(Current_Index_Teams_Manager)
            TextBox_ID_Teams_Manager.Text = .Item("ID")
            TextBox_Name_Logo.Text = .Item("Team").ToString
            ComboBox_Country.SelectedIndex = -1
            For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
                If Main_Form.Table_Nationalites_2013.Rows(i)("ID") = .Item("Country") Then ComboBox_Country.SelectedIndex = i
            Next
            ' Array.IndexOf returns -1 for a code not in the list, and -1 clears the combo.
            ComboBox_Continent.SelectedIndex = Array.IndexOf(Continents, CInt(.Item("Continent")))
            ComboBox_License.SelectedIndex = Array.IndexOf(Licenses, CInt(.Item("License")))
            ' Rank must lie within the control's Minimum and Maximum, since setting Value outside
            ' them throws ArgumentOutOfRangeException.
            NumericUpDown_Team_Rank.Value = .Item("Rank")
            ComboBox_Stage.Text = .Item("Stage").ToString
            ComboBox_Winner_Of.Text = .Item("Winner_Of").ToString
            ComboBox_Champion_Of.Text = .Item("Champion_Of").ToString
        End With
    End Sub

    ''' <summary>
    ''' Supporters' banners of the team: SlotFlag is the banner slot and Flags its density; the
    ''' slot's preview comes from the banners read by Lire_Banners_Preview.
    ''' </summary>
    Private Sub Afficher_Banner(ByVal SI4 As Integer)
        With Main_Form.Table_Teams_2013.Rows(SI4)
            ComboBox_Banners_Slot.Text = .Item("SlotFlag").ToString
            ComboBox_Banners_Density.Text = .Item("Flags").ToString
            ' Table_Banners_Preview and Block_Banners_Preview are filled together by
            ' Lire_Banners_Preview, so the row count also bounds the byte blocks. With 40
            ' previews, slots 0 to 39 show a picture and slot 40 or higher shows none.
            Dim Slot As Integer = .Item("SlotFlag")
            If Slot < Main_Form.Table_Banners_Preview.Rows.Count Then
                ' The slot's stored bytes go through Decode_Image, and its result is loaded with
                ' Image.FromStream.
                PictureBox_Banners.BackgroundImage = Image.FromStream(Decode_Image(Block_Banners_Preview(Slot)))
            Else
                PictureBox_Banners.BackgroundImage = Nothing
            End If
        End With
    End Sub

    ''' <summary>
    ''' Reads the banner previews of Banners_bin_Unz (the entry count, then from byte 8 one 12-byte
    ''' record per entry: offset, length, text offset), as Expand_Banners.Load_Banners_Preview does
    ''' from the file.
    ''' </summary>
    Public Sub Lire_Banners_Preview()
        ' Cleared first, so reading again replaces the previews instead of adding a second copy of
        ' each.
        Main_Form.Table_Banners_Preview.Clear()
        ' Only the count at byte 0 is read; bytes 4 to 7 are skipped, and the records start at
        ' byte 8.
        Dim Nb_Banners_Preview As Integer = BitConverter.ToUInt32(Banners_bin_Unz, 0)
        For i As Integer = 0 To Nb_Banners_Preview - 1
            ' Record i starts at 8 + 12 * i; for example, record 2 has its offset at byte 32, its
            ' length at 36 and its text offset at 40.
            Dim Offset As Integer = BitConverter.ToUInt32(Banners_bin_Unz, 8 + i * 12)
            Dim Lenght As Integer = BitConverter.ToUInt32(Banners_bin_Unz, 12 + i * 12)
            Dim Offset_Text As Integer = BitConverter.ToUInt32(Banners_bin_Unz, 16 + i * 12)
            ' row is a form-level field, reused for each new record.
            row = Main_Form.Table_Banners_Preview.NewRow
            row.Item("Index") = i
            row.Item("Offset") = Offset
            row.Item("Lenght") = Lenght
            row.Item("Offset_Text") = Offset_Text
            ' The name is a zero-terminated UTF-8 string. If no zero byte follows, IndexOf returns
            ' -1 and Math.Max makes the length 0, so the text is empty.
            Dim Text_End As Integer = Array.IndexOf(Banners_bin_Unz, CByte(0), Offset_Text)
            row.Item("Text") = System.Text.Encoding.UTF8.GetString(Banners_bin_Unz, Offset_Text, Math.Max(Text_End - Offset_Text, 0))
            ' Block i gets exactly Lenght bytes; a length of 0 gives an empty array.
            ' Block_Banners_Preview must already have room for at least Nb_Banners_Preview blocks.
            ReDim Block_Banners_Preview(i)(Lenght - 1)
            ' Block i and row i now describe the same preview, which is what Afficher_Banner
            ' relies on when it uses a slot number for both.
            Buffer.BlockCopy(Banners_bin_Unz, Offset, Block_Banners_Preview(i), 0, Lenght)
            Main_Form.Table_Banners_Preview.Rows.Add(row)
        Next
        MyLog.Write("Read Banners Preview", cLog.LEVEL._NORMAL)
    End Sub
#End Region

#Region "Formation"
    ''' <summary>
    ''' Lists the 32 squad slots with the positions of the tactic chosen in
    ''' ComboBox_Change_Preset_Tactics (the first one when none is chosen).
    ''' </summary>
    Private Sub AfficherListTeamFormation(ByVal SI4 As Integer)
        ' The tactic number runs from 1 to 4, and no selection (-1) counts as tactic 1. For
        ' example, combo index 2 reads column PlayerPosition_PT3.
        Dim PT As Integer = Math.Max(ComboBox_Change_Preset_Tactics.SelectedIndex, 0) + 1
        ' Rows 0 to 10 of the working table are the eleven starters, so eleven codes are
        ' collected.
        Dim Marquage(10) As String
        For Line As Integer = 0 To 10
            Marquage(Line) = Main_Form.TableFormationTmp_2013.Rows(Line)("PlayerPosition_PT" & PT).ToString
        Next
        AfficherPlayerPositionPredefini(Marquage)
    End Sub

    ''' <summary>
    ''' Counts the players in the 32 slots of the working table; a slot whose IDJoueur is 0 is
    ''' empty. CLng lets IDs beyond Integer range be compared.
    ''' </summary>
    Private Sub AfficherNbJoueurListTeamFormation()
        Dim Nb_Players As Integer = 0
        For Line As Integer = 0 To 31
            If CLng(Main_Form.TableFormationTmp_2013.Rows(Line)("IDJoueur")) <> 0 Then Nb_Players += 1
        Next
        ToolStripStatusLabel_Number_Players.Text = Nb_Players & " players in team"
    End Sub

    ''' <summary>
    ''' Working copy of the squad sorted on PlayerOrder, used to move players in the option file
    ''' modes.
    ''' </summary>
    Sub ChargerTeamdansTableFormationAffichage(ByVal SI4 As Integer)
        ' Copy gives a separate table with the same rows, so moves made in it do not touch
        ' TableFormationTmp_2013 until SaveTeamdansTableFormationTMP writes them back.
        TableFormationAffichage = Main_Form.TableFormationTmp_2013.Copy()
        dvOrder2 = New DataView(TableFormationAffichage)
        dvOrder2.Sort = "PlayerOrder ASC"
    End Sub

    ''' <summary>
    ''' Fills the takers combos with the squad in list order; the stored takers are places in that
    ''' order (0 is the goalkeeper).
    ''' </summary>
    Private Sub AfficherJoueursSpeciaux(ByVal SI4 As Integer)
        ' Combos(c) is stored in column Columns(c), so the two arrays must keep the same order.
        ' The same mapping is worked out from control names in
        ' ComboBox_Formation_Datas_SelectedIndexChanged.
        Dim Combos() As ComboBox = {ComboBoxCap, ComboBoxFKL, ComboBoxFKS, ComboBoxFK2, ComboBoxCKL, ComboBoxCKR, ComboBoxPEN, _
                                    ComboBoxJoueurMontant1, ComboBoxJoueurMontant2, ComboBoxJoueurMontant3, ComboBoxCBOverlap}
        Dim Columns() As String = {"Cap", "FKL", "FKS", "FK2", "CKL", "CKR", "Pen", "Player_Join_Attack_1", "Player_Join_Attack_2", "Player_Join_Attack_3", "CB_Overlap"}
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        For c As Integer = 0 To Combos.Length - 1
            ' Clearing the items also clears the selection, so a stored value out of range below
            ' leaves the combo empty.
            Combos(c).Items.Clear()
            For Line As Integer = 0 To 31
                Select Case EDIT_MODE
                    Case "OF_MODE", "OF_KITSERVER_MODE"
                        ' In the option file modes the entries follow dvOrder, so place p in the
                        ' list is the p-th row of that view.
                        Combos(c).Items.Add(dvOrder(Line)("N°") & " " & dvOrder(Line)("Nom"))
                    Case Else
                        Combos(c).Items.Add(Main_Form.TableFormationTmp_2013.Rows(Line)("N°") & " " & Main_Form.TableFormationTmp_2013.Rows(Line)("Nom"))
                End Select
            Next
            If Find_Index_Formation(ID_Team) <> "" Then
                Dim Value As Integer = Main_Form.Table_Formations_2013.Rows(CInt(Find_Index_Formation(ID_Team)))(Columns(c))
                ' Setting SelectedIndex runs ComboBox_Formation_Datas_SelectedIndexChanged, which
                ' exits because the value equals the stored one, so showing takers never rewrites
                ' the row.
                If Value < Combos(c).Items.Count Then Combos(c).SelectedIndex = Value
            End If
        Next
    End Sub

    ''' <summary>
    ''' Selects the three tactical assistance choices stored in the team's formation row. A team
    ''' without a formation record keeps whatever the combos showed before.
    ''' </summary>
    Private Sub Afficher_Tactical_Assistance(ByVal SI4 As Integer)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        With Main_Form.Table_Formations_2013.Rows(CInt(Find_Index_Formation(ID_Team)))
            For Each Combo As ComboBox In {ComboBox_Tactical_Assistance_Up, ComboBox_Tactical_Assistance_Down, ComboBox_Tactical_Assistance_Left}
                ' The column name is the control name without "ComboBox_"; for example,
                ' ComboBox_Tactical_Assistance_Up reads column Tactical_Assistance_Up, so renaming
                ' a control changes the column it reads.
                Dim Value As Integer = .Item(Combo.Name.Replace("ComboBox_", ""))
                ' A stored value the combo has no item for clears the selection.
                If Value < Combo.Items.Count Then Combo.SelectedIndex = Value Else Combo.SelectedIndex = -1
            Next
        End With
    End Sub

    ''' <summary>
    ''' A takers or tactical assistance choice goes straight into the team's formation row.
    ''' </summary>
    Private Sub ComboBox_Formation_Datas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCap.SelectedIndexChanged, _
        ComboBoxFKL.SelectedIndexChanged, ComboBoxFKS.SelectedIndexChanged, ComboBoxFK2.SelectedIndexChanged, ComboBoxCKL.SelectedIndexChanged, _
        ComboBoxCKR.SelectedIndexChanged, ComboBoxPEN.SelectedIndexChanged, ComboBoxJoueurMontant1.SelectedIndexChanged, ComboBoxJoueurMontant2.SelectedIndexChanged, _
        ComboBoxJoueurMontant3.SelectedIndexChanged, ComboBoxCBOverlap.SelectedIndexChanged, ComboBox_Tactical_Assistance_Up.SelectedIndexChanged, _
        ComboBox_Tactical_Assistance_Down.SelectedIndexChanged, ComboBox_Tactical_Assistance_Left.SelectedIndexChanged
        Dim Combo As ComboBox = CType(sender, ComboBox)
        ' Index -1, set by clearing or resetting a combo, is never stored.
        If Combo.SelectedIndex < 0 Or ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        Dim Column As String
        ' The column is worked out from the control name: ComboBoxFKL gives FKL, ComboBoxPEN gives
        ' Pen, ComboBoxJoueurMontant2 gives Player_Join_Attack_2, and
        ' ComboBox_Tactical_Assistance_Down gives Tactical_Assistance_Down.
        Select Case Combo.Name
            Case "ComboBoxPEN" : Column = "Pen"
            Case "ComboBoxCBOverlap" : Column = "CB_Overlap"
            Case "ComboBoxJoueurMontant1", "ComboBoxJoueurMontant2", "ComboBoxJoueurMontant3" : Column = "Player_Join_Attack_" & Combo.Name.Substring(Combo.Name.Length - 1)
            Case Else : Column = Combo.Name.Replace("ComboBox_", "").Replace("ComboBox", "")
        End Select
        Dim Formation_Index As Integer = Find_Index_Formation(ID_Team)
        ' Nothing is done when the choice equals the stored value, as happens when
        ' AfficherJoueursSpeciaux or Afficher_Tactical_Assistance selects the stored value.
        If Main_Form.Table_Formations_2013.Rows(Formation_Index)(Column) = Combo.SelectedIndex Then Exit Sub
        Main_Form.Table_Formations_2013.Rows(Formation_Index)(Column) = Combo.SelectedIndex
        ' After a captain change, the preset display of the shown tactic is run again.
        If Combo Is ComboBoxCap Then ComboBox_Change_Preset_Tactics_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Combo items 0 to 3 show tactics 1 to 4. No selection, or any other index, leaves the display
    ''' unchanged.
    ''' </summary>
    Private Sub ComboBox_Change_Preset_Tactics_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Change_Preset_Tactics.SelectedIndexChanged
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Select Case ComboBox_Change_Preset_Tactics.SelectedIndex
            Case 0 : Afficher_Preset_Tactics_1(Current_Team_Index)
            Case 1 : Afficher_Preset_Tactics_2(Current_Team_Index)
            Case 2 : Afficher_Preset_Tactics_3(Current_Team_Index)
            Case 3 : Afficher_Preset_Tactics_4(Current_Team_Index)
        End Select
    End Sub

    ''' <summary>
    ''' Moves the ten outfield markers to a preset: row n of TableauForm is slot n (0 is the
    ''' goalkeeper), column 0 its X and column 1 its Y, in the units of the formation record.
    ''' </summary>
    Private Sub AfficherFormationPredefini(ByVal TableauForm As String(,))
        ' Markers(n - 1) and Names(n - 1) belong to slot n, so the goalkeeper's marker is never
        ' moved by a preset.
        Dim Markers() As Control = {LabelControl_P2, LabelControl_P3, LabelControl_P4, LabelControl_P5, LabelControl_P6, LabelControl_P7, LabelControl_P8, LabelControl_P9, LabelControl_P10, LabelControl_P11}
        Dim Names() As Label = {LabelP2, LabelP3, LabelP4, LabelP5, LabelP6, LabelP7, LabelP8, LabelP9, LabelP10, LabelP11}
        For n As Integer = 1 To 10
            ' X code 50 gives 2.7211538 * 50 - 10 = 126.06, stored as 126. Y runs upward: Y code
            ' 20 gives 365 - 152.08 - 10 = 202.9, stored as 203, so a larger code sits higher on
            ' the pitch.
            Dim X As Integer = (2.7211538461538463 * CInt(TableauForm(n, 0)) - 10)
            Dim Y As Integer = (365 - 7.604166666666667 * CInt(TableauForm(n, 1)) - 10)
            Markers(n - 1).Location = New Point(X, Y)
            ' Each name label sits 15 pixels left of its marker and 22 pixels below it.
            Names(n - 1).Location = New Point(X - 10 - 5, Y + 22)
        Next
    End Sub

    ''' <summary>
    ''' Turns a position code from 0 to 40 into its short name, and any other code into "". Central
    ''' roles take five codes each; for example, 12 is DMF. The names must equal the items of
    ''' ComboBoxPosition, because its handler compares against the item text.
    ''' </summary>
    Private Function Position_Name(ByVal Code As Integer) As String
        Select Case Code
            Case 0 : Return "GK"
            Case 1, 2, 3, 6, 7 : Return "CB"
            Case 4 : Return "SW"
            Case 8 : Return "LB"
            Case 9 : Return "RB"
            Case 10 To 14 : Return "DMF"
            Case 15 : Return "LWB"
            Case 16 : Return "RWB"
            Case 17 To 21 : Return "CMF"
            Case 22 : Return "LMF"
            Case 23 : Return "RMF"
            Case 24 To 28 : Return "AMF"
            Case 29 : Return "LWF"
            Case 30 : Return "RWF"
            Case 31 To 35 : Return "SS"
            Case 36 To 40 : Return "CF"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Shows the slot picked in the squad list: number, player ID, registered position and, for the
    ''' eleven starters, the position in the tactic shown.
    ''' </summary>
    Private Sub ListViewForm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewForm.SelectedIndexChanged
        If ListViewForm.SelectedIndices.Count = 0 Then Exit Sub
        ' Only the first selected line is shown.
        Dim Line As Integer = ListViewForm.SelectedIndices(0)
        Dim Slot As DataRow = Main_Form.TableFormationTmp_2013.Rows(Line)
        ' In the option file modes, list line p shows the p-th row of dvOrder rather than row p of
        ' the working table.
        If EDIT_MODE = "OF_MODE" Or EDIT_MODE = "OF_KITSERVER_MODE" Then Slot = dvOrder(Line).Row
        NumericUpDown_Number_Player.Value = Slot("N°")
        TextBoxPlayerIDForm.Text = Slot("IDJoueur")
        TextBoxRegPos.Text = ListViewForm.Items(Line).SubItems(1).Text
        If Line <= 10 Then
            Dim PT As Integer = Math.Max(ComboBox_Change_Preset_Tactics.SelectedIndex, 0) + 1
            AfficherPlayerPosition(Main_Form.TableFormationTmp_2013.Rows(Line)("PlayerPosition_PT" & PT))
            AfficherPanelPositionJoueur(Line)
        End If
        ' The position combo is disabled for substitutes, since they have no tactic position.
        ComboBoxPosition.Enabled = (Line <= 10)
    End Sub

    ''' <summary>
    ''' Gives the starter picked in the list the first code of the chosen position. A code that
    ''' already belongs to that position is kept, so its side stays.
    ''' </summary>
    Private Sub ComboBoxPosition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxPosition.SelectedIndexChanged
        ' Works only on a starter's line; the position is stored in the column of the shown
        ' tactic.
        If ListViewForm.SelectedIndices.Count = 0 Or ComboBoxPosition.SelectedIndex < 0 Then Exit Sub
        Dim Line As Integer = ListViewForm.SelectedIndices(0)
        If Line > 10 Then Exit Sub
        Dim Column As String = "PlayerPosition_PT" & (Math.Max(ComboBox_Change_Preset_Tactics.SelectedIndex, 0) + 1)
        ' A code already in the chosen group is kept; for example, code 7 is CB, and choosing CB
        ' leaves it at 7 instead of resetting it to 1.
        If Position_Name(Main_Form.TableFormationTmp_2013.Rows(Line)(Column)) = ComboBoxPosition.Text Then Exit Sub
        ' Entry i is the lowest code of item i in the order of Position_Name: GK 0, CB 1, SW 4 and
        ' so on up to CF 36. Choosing item 5 (DMF) therefore stores 10.
        Dim First_Codes() As Integer = {0, 1, 4, 8, 9, 10, 15, 16, 17, 22, 23, 24, 29, 30, 31, 36}
        Main_Form.TableFormationTmp_2013.Rows(Line)(Column) = First_Codes(ComboBoxPosition.SelectedIndex)
        AfficherListTeamFormation(Current_Team_Index)
        ' Selecting the line again runs ListViewForm_SelectedIndexChanged, so the detail fields
        ' show the new code.
        ListViewForm.Items(Line).Selected = True
    End Sub

    ''' <summary>
    ''' Draws the eleven markers with tactic 2's places, each marker showing its player's number and
    ''' name, and the captain's marker showing the captain icon.
    ''' </summary>
    Private Sub AfficherPositionJoueur_PT2(ByVal SI4 As Integer)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        Dim Formation_Index As Integer = Find_Index_Formation(ID_Team)
        ' Index n in both arrays is slot n, with 0 being the goalkeeper.
        Dim Markers() As DevExpress.XtraEditors.LabelControl = {LabelControl_GK, LabelControl_P2, LabelControl_P3, LabelControl_P4, LabelControl_P5, LabelControl_P6, LabelControl_P7, LabelControl_P8, LabelControl_P9, LabelControl_P10, LabelControl_P11}
        Dim Names() As Label = {LabelGK, LabelP2, LabelP3, LabelP4, LabelP5, LabelP6, LabelP7, LabelP8, LabelP9, LabelP10, LabelP11}
        ' Any error stops the drawing where it occurred and is shown in a message box.
        Try
            ' Cap is the place of the captain, 0 for the goalkeeper to 10 for P11.
            Dim Cap As Integer = Main_Form.Table_Formations_2013.Rows(Formation_Index).Item("Cap")
            For n As Integer = 0 To 10
                If n = Cap Then
                    Markers(n).Appearance.Image = My.Resources.Form_icon0_Cap
                    ' Only the captain's marker has hover and pressed images; the others get
                    ' Nothing, so a previous captain's images are not kept.
                    Markers(n).Appearance.HoverImage = My.Resources.Form_icon0_sel_cap
                    Markers(n).Appearance.PressedImage = My.Resources.Form_icon0_sel_cap
                Else
                    Markers(n).Appearance.Image = My.Resources.Form_icon0
                    Markers(n).Appearance.HoverImage = Nothing
                    Markers(n).Appearance.PressedImage = Nothing
                End If
                ' In the option file modes, numbers and names follow dvOrder, while the places
                ' below always come from the rows of the working table.
                If EDIT_MODE = "OF_MODE" Or EDIT_MODE = "OF_KITSERVER_MODE" Then
                    Markers(n).Text = dvOrder(n).Item("N°")
                    Names(n).Text = dvOrder(n).Item("Nom")
                Else
                    Markers(n).Text = Main_Form.TableFormationTmp_2013.Rows(n).Item("N°")
                    Names(n).Text = Main_Form.TableFormationTmp_2013.Rows(n).Item("Nom")
                End If
                ' The goalkeeper's marker keeps its place; only slots 1 to 10 are moved, using the
                ' same scale as AfficherFormationPredefini.
                If n > 0 Then
                    Dim M10 As Integer = (2.7211538461538463 * Main_Form.TableFormationTmp_2013.Rows(n).Item("PlayerPositionX_PT2") - 10)
                    Dim M11 As Integer = (365 - 7.604166666666667 * Main_Form.TableFormationTmp_2013.Rows(n).Item("PlayerPositionY_PT2") - 10)
                    Markers(n).Location = New Point(M10, M11)
                    Names(n).Location = New Point(M10 - 10 - 5, M11 + 22)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Save formation and tactics"
    ''' <summary>
    ''' Writes the moved squad order back: the squad record in the database modes, the formation
    ''' record in the option file modes. SI4 is the team's row.
    ''' </summary>
    Sub SaveTeamdansTableFormationTMP(ByVal SI4 As Integer)
        ' Teams with no record of the needed kind are left unsaved, and a mode other than these
        ' four saves nothing.
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        Select Case EDIT_MODE
            Case "DB_MODE", "KITSERVER_MODE"
                If Find_Index_Rosters(ID_Team) <> "" Then SaveTeamdansTableFormationTMP_Data_DB(CInt(Find_Index_Rosters(ID_Team)))
            Case "OF_MODE", "OF_KITSERVER_MODE"
                If Find_Index_Formation(ID_Team) <> "" Then SaveTeamdansTableFormationTMP_Data_OF(CInt(Find_Index_Formation(ID_Team)))
        End Select
    End Sub

    ''' <summary>
    ''' Writes the places and codes of the four tactics of the working table into formation record
    ''' index of the option file, crossing X and Y as the readers do.
    ''' </summary>
    Private Sub Save_FormationTmp_Data_OF(ByVal index As Integer)
        ' formationData is given the team's byte array, so each property write below lands in that
        ' record.
        form13_OF.formationData = formation_OF2013(index)
        For PT As Integer = 1 To 4
            ' Tactic 1's properties have no suffix; for example, slot 5's X is PlayerPosition5X
            ' for tactic 1 and PlayerPosition5X_PT3 for tactic 3.
            Dim Suffix As String = If(PT = 1, "", "_PT" & PT)
            ' CallByName finds the property by name at run time, so each built name must exist on
            ' form13_OF.
            CallByName(form13_OF, "PlayerPositionGK" & Suffix, CallType.Let, Main_Form.TableFormationTmp_2013.Rows(0)("PlayerPosition_PT" & PT))
            ' Record slots 2 to 11 are working rows 1 to 10; the goalkeeper gets only a position
            ' code.
            For n As Integer = 2 To 11
                With Main_Form.TableFormationTmp_2013.Rows(n - 1)
                    ' The crossing repeats the one made when reading, so reading a record and
                    ' saving it unchanged gives back the same bytes.
                    CallByName(form13_OF, "PlayerPosition" & n & "X" & Suffix, CallType.Let, .Item("PlayerPositionY_PT" & PT))
                    CallByName(form13_OF, "PlayerPosition" & n & "Y" & Suffix, CallType.Let, .Item("PlayerPositionX_PT" & PT))
                    CallByName(form13_OF, "PlayerPosition" & n & Suffix, CallType.Let, .Item("PlayerPosition_PT" & PT))
                End With
            Next
        Next
        ' Record index starts at Data_Formations_Lenght_2013 * index; for example, record 3 begins
        ' three record lengths into Formations_Data_OF2013.
        Buffer.BlockCopy(formation_OF2013(index), 0, Formations_Data_OF2013, Data_Formations_Lenght_2013 * index, Data_Formations_Lenght_2013)
    End Sub

    ''' <summary>
    ''' Keeps the shown tactic (preset and the seven sliders) in the team's formation row, then
    ''' writes the squad and the formation to their records.
    ''' </summary>
    Private Sub BtnSave_Formation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave_Formation.Click
        If ToolStripListTeam.SelectedIndex < 0 Then Exit Sub
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        Dim Formation_Index As Integer = Find_Index_Formation(ID_Team)
        ' "_PT1" to "_PT4" suffix the slider columns, while the preset column uses "_1" to "_4";
        ' for example, Preset_Tactics_3.
        Dim PT As String = "_PT" & (Math.Max(ComboBox_Change_Preset_Tactics.SelectedIndex, 0) + 1)
        With Main_Form.Table_Formations_2013.Rows(Formation_Index)
            ' With no preset chosen, the stored preset is kept.
            If ComboBox_Tactics.SelectedIndex >= 0 Then .Item("Preset_Tactics" & PT.Replace("_PT", "_")) = ComboBox_Tactics.SelectedIndex
            .Item("Player_Support" & PT) = TrackBar1.Value
            .Item("Support_Range" & PT) = TrackBar2.Value
            .Item("Position_Switch" & PT) = TrackBar3.Value
            .Item("Attacking_Style" & PT) = TrackBar4.Value
            .Item("Pressing" & PT) = TrackBar5.Value
            .Item("Defensive_Line" & PT) = TrackBar6.Value
            .Item("Compactness" & PT) = TrackBar7.Value
        End With
        ' The formation row is complete before these writers run. In the option file modes, the
        ' squad order is written first, then the tactic places, then the rosters, for which the
        ' team's row index is passed rather than the formation index.
        Select Case EDIT_MODE
            Case "DB_MODE", "KITSERVER_MODE"
                Save_FormationTmp_Data_DB(Formation_Index)
                If Find_Index_Rosters(ID_Team) <> "" Then Save_Rosters_Data_DB(CInt(Find_Index_Rosters(ID_Team)))
            Case "OF_MODE", "OF_KITSERVER_MODE"
                SaveTeamdansTableFormationTMP_Data_OF(Formation_Index)
                Save_FormationTmp_Data_OF(Formation_Index)
                Save_Rosters_Data_OF(Current_Team_Index)
        End Select
        ' The message uses the English name in the team's row.
        ToolStripStatusLabel1.Text = Main_Form.Table_Teams_2013.Rows(Current_Team_Index).Item("TeamName1") & " Formation save !"
    End Sub

    ''' <summary>
    ''' Writes the first tactic's seven values of row 0 of the working table into the team's
    ''' formation: its row and its database record.
    ''' </summary>
    Public Sub Save_Tactics_Data_DB(ByVal SI4 As Integer)
        ' Uses the database record layout and its record length.
        Save_Tactics_Data(SI4, form13_DB, Data_DB_Formations_Lenght_2013)
    End Sub

    ''' <summary>
    ''' Same as Save_Tactics_Data_DB for the option file's formation record.
    ''' </summary>
    Public Sub Save_Tactics_Data_OF(ByVal SI4 As Integer)
        ' Uses the option file record layout and its record length.
        Save_Tactics_Data(SI4, form13_OF, Data_Formations_Lenght_2013)
    End Sub

    ''' <summary>
    ''' Record is form13_DB or form13_OF, which name the seven values alike; Lenght is its record
    ''' length in Formations_Data_OF2013.
    ''' </summary>
    Private Sub Save_Tactics_Data(ByVal SI4 As Integer, ByVal Record As Object, ByVal Lenght As Integer)
        Dim ID_Team As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        If Find_Index_Formation(ID_Team) = "" Then Exit Sub
        Dim index As Integer = Find_Index_Formation(ID_Team)
        ' The seven tactic values are kept only on row 0 of the working table, and they fill
        ' tactic 1 alone.
        With Main_Form.TableFormationTmp_2013.Rows(0)
            Main_Form.Table_Formations_2013.Rows(index)("Player_Support_PT1") = .Item("PlayerSupport")
            Main_Form.Table_Formations_2013.Rows(index)("Support_Range_PT1") = .Item("SupportRange")
            Main_Form.Table_Formations_2013.Rows(index)("Position_Switch_PT1") = .Item("PositionSwitch")
            Main_Form.Table_Formations_2013.Rows(index)("Attacking_Style_PT1") = .Item("AttackingStyle")
            Main_Form.Table_Formations_2013.Rows(index)("Pressing_PT1") = .Item("Pressing")
            Main_Form.Table_Formations_2013.Rows(index)("Defensive_Line_PT1") = .Item("DefensiveLine")
            Main_Form.Table_Formations_2013.Rows(index)("Compactness_PT1") = .Item("Compactness")
            ' Record is typed Object, so these property names are looked up at run time on
            ' whichever record is passed. formationData is set first so the seven writes land in
            ' the team's byte array.
            Record.formationData = formation_OF2013(index)
            Record.Player_Support_PT1 = .Item("PlayerSupport")
            Record.Support_Range_PT1 = .Item("SupportRange")
            Record.Position_Switch_PT1 = .Item("PositionSwitch")
            Record.Attacking_Style_PT1 = .Item("AttackingStyle")
            Record.Pressing_PT1 = .Item("Pressing")
            Record.Defensive_Line_PT1 = .Item("DefensiveLine")
            Record.Compactness_PT1 = .Item("Compactness")
        End With
        ' The changed record is copied back at offset Lenght * index, using the record length of
        ' the caller's layout.
        Buffer.BlockCopy(formation_OF2013(index), 0, Formations_Data_OF2013, Lenght * index, Lenght)
    End Sub
#End Region

End Class
