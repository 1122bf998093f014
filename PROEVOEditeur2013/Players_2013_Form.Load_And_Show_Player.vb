Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opening runs in one chain: after the assignments here and the three combo fills, the mode
    ''' change at the end makes its handler fill the player list and select entry 0. That raises
    ''' ToolStripListPlayer_SelectedIndexChanged, which calls Afficher_Player for the row behind
    ''' that entry, so the first player appears without any further call from this method.
    ''' </summary>
    Private Sub Players_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Registers this instance so the other windows (Transfers, Add Players, Faces Relink) reach
        ' the open form.
        Parametres_Generaux.Players_Form = Me
        Me.WindowState = FormWindowState.Maximized
        ' The flag is set before any of the calls below, so it already reads True while they and
        ' the handlers they raise run.
        Players_Form_Load = True

        ' The lists are filled before the first player is shown, because showing a player selects
        ' entries in them by position.
        Charger_ComboBox_Player_Nationality()
        Charger_ComboBox_Player_Boots()
        Charger_ComboBox_Player_Callnames()

        ' Search mode is put on its first entry before the list mode is chosen, so it holds that
        ' value when the list mode handler runs.
        ToolStripComboBox_Search_Mode.SelectedIndex = 0
        ' Setting SelectedIndex raises ToolStripComboBox1_SelectedIndexChanged, which fills the
        ' player list by index and selects its first entry.
        ToolStripComboBox1.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Shows the picked player. The list position is turned into a row of Table_Players_2013
    ''' through the table that feeds the list in the current mode, as the save handlers do.
    ''' </summary>
    Private Sub ToolStripListPlayer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripListPlayer.SelectedIndexChanged
        Dim Selection_ListPlayer As Integer = ToolStripListPlayer.SelectedIndex
        ' While the list is rebuilt nothing is selected, and the player shown stays as it is.
        If Selection_ListPlayer < 0 Then Exit Sub
        ' ListIndex is stored before the mode check, so it follows the list position even when the
        ' mode falls to Case Else and no player is shown.
        ListIndex = Selection_ListPlayer

        ' Each list mode draws its entries from a different source, so the same position means a
        ' different row. Whichever table is used, its Index column gives the row position in
        ' Table_Players_2013 that Afficher_Player reads.
        Select Case ToolStripComboBox1.SelectedIndex
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                ' For example, entry 5 of a sorted list is row 5 of vue_triee; if that row's Index
                ' is 312, row 312 of Table_Players_2013 is shown.
                IndexPlayer = vue_triee(Selection_ListPlayer).Item("Index")
            Case 3
                IndexPlayer = Main_Form.TableFormationListPlayer_2013.Rows(Selection_ListPlayer).Item("Index")
            Case 9
                IndexPlayer = tableDuplicate.Rows(Selection_ListPlayer).Item("Index")
            Case 10
                IndexPlayer = tableDuplicate2.Rows(Selection_ListPlayer).Item("Index")
            Case 11
                IndexPlayer = tableSearch.Rows(Selection_ListPlayer).Item("Index")
            ' A mode outside 0 to 12, or no mode at all (SelectedIndex -1), shows nothing and
            ' leaves IndexPlayer as it was.
            Case Else
                Exit Sub
        End Select

        ' IndexPlayer keeps the row after this call, so it still names the player on screen once
        ' the handler returns.
        Afficher_Player(IndexPlayer)
    End Sub

    ''' <summary>
    ''' Fills the controls from row SI of Table_Players_2013, the reverse of Save_Basic_Infos,
    ''' Save_Accessories, Save_Skills and Save_Appearance. Setting the controls raises their
    ''' handlers, which redraw colours, ratings, previews and the card count.
    ''' </summary>
    Private Sub Afficher_Player(ByVal SI As Integer)
        ' The row is taken by position, so SI must lie from 0 to Rows.Count - 1 or the indexer
        ' throws. Numeric and Boolean columns are converted implicitly to each control's type, and
        ' a DBNull in one of them throws InvalidCastException; the text fields go through ToString
        ' instead.
        With Main_Form.Table_Players_2013.Rows(SI)
            ' Kept for the reselection by name after a save in list 1.
            PlayerName = .Item("Nom").ToString

            '************************
            'Basic Infos
            '************************
            TextNom.Text = .Item("Nom").ToString
            TextBox_Japanese_Name.Text = .Item("Japanese_Name").ToString
            TextNomDos.Text = .Item("NomDos").ToString
            ' The last callname entry stands for 4294967295, as in Save_Basic_Infos. Any other value
            ' selects the row of Table_Callnames_2013 with that ID.
            If .Item("Commentaire") = 4294967295 Then
                ' Items.Count - 1 is the last entry; with an empty list it is -1, which just
                ' clears the selection.
                ComboBoxCommentaire.SelectedIndex = ComboBoxCommentaire.Items.Count - 1
            Else
                ' The selection is cleared first, so an ID found in no row leaves no callname
                ' selected rather than the previous player's.
                ComboBoxCommentaire.SelectedIndex = -1
                For i As Integer = 0 To Main_Form.Table_Callnames_2013.Rows.Count - 1
                    ' The loop stops at the first match, so if two rows share an ID the first one
                    ' is selected.
                    If Main_Form.Table_Callnames_2013.Rows(i).Item("ID") = .Item("Commentaire") Then
                        ComboBoxCommentaire.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
            ' A NumericUpDown throws ArgumentOutOfRangeException for a value outside its Minimum
            ' to Maximum, so every stored number assigned below must fit the range set on its
            ' control.
            NUDSpacing.Value = .Item("EspacementLettre")
            ' Entry n of the nationality combo is row n of Table_Nationalites_2013.
            For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
                ' The combo index is found by scanning for the row whose ID equals the stored
                ' nationality, stopping at the first match.
                If Main_Form.Table_Nationalites_2013.Rows(i).Item("ID") = .Item("Nationalite") Then
                    ImageComboBox_Nationality_Player.SelectedIndex = i
                    Exit For
                End If
            Next
            NUDAge.Value = .Item("Age")
            NUDTaille.Value = .Item("Taille")
            NUDPoids.Value = .Item("Poids")
            ComboPiedFort.Text = .Item("PiedFort").ToString
            NumericUpDownReputation.Value = .Item("Reputation")
            ' The stored growth code back to its combo entry, the reverse of Save_Basic_Infos.
            Select Case .Item("TypedeProgression")
                Case 81 : ComboBoxGrowthType.SelectedIndex = 0
                Case 55 : ComboBoxGrowthType.SelectedIndex = 1
                Case 9 : ComboBoxGrowthType.SelectedIndex = 2
                Case 51 : ComboBoxGrowthType.SelectedIndex = 3
                Case 8 : ComboBoxGrowthType.SelectedIndex = 4
                Case 10 : ComboBoxGrowthType.SelectedIndex = 5
                Case Else : ComboBoxGrowthType.SelectedIndex = -1
            End Select
            TextProgres.Text = .Item("TypedeProgression").ToString
            TextBoxID.Text = .Item("PlayerID").ToString
            ' Hex writes the ID in upper-case hexadecimal without a prefix, so PlayerID 255 shows
            ' as FF.
            TextBox_ID_Hex.Text = Hex(.Item("PlayerID"))
            TextBox_Real_Player_ID.Text = .Item("First_ID").ToString
            TextBoxIndex.Text = .Item("Index").ToString
            TextBoxPlayerType.Text = .Item("PlayerType").ToString

            ' Each position box adds its code to ComboPosEnreg, so the boxes come before the
            ' registered position.
            CheckBox_CF.Checked = .Item("CF")
            CheckBox_SS.Checked = .Item("SS")
            CheckBox_RWF.Checked = .Item("RWF")
            CheckBox_LWF.Checked = .Item("LWF")
            CheckBox_AMF.Checked = .Item("AMF")
            CheckBox_RMF.Checked = .Item("RMF")
            CheckBox_LMF.Checked = .Item("LMF")
            CheckBox_CMF.Checked = .Item("CMF")
            CheckBox_DMF.Checked = .Item("DMF")
            CheckBox_LB.Checked = .Item("LB")
            CheckBox_RB.Checked = .Item("RB")
            CheckBox_CB.Checked = .Item("CB")
            CheckBox_SW.Checked = .Item("SW")
            CheckBox_GK.Checked = .Item("GK")
            ' Setting the text can change the selected entry and so raise
            ' ComboPosEnreg_SelectedIndexChanged, which redraws the position picture and the
            ' ratings.
            ComboPosEnreg.Text = .Item("Positionenregistree").ToString
            ComboCotePref.Text = .Item("Coteprefere").ToString

            '************************
            'Accessories
            '************************
            ' Without a boots table (option file mode) the boots list is empty and nothing is selected.
            If .Item("Boots") < ComboBox_Boots_Player.Items.Count Then ComboBox_Boots_Player.SelectedIndex = .Item("Boots")
            CheckBoxGloves.Checked = .Item("Gloves")
            ' These SelectedIndex assignments use the stored number directly as an entry position.
            ' Each value must lie from -1 to the entry count minus 1, or the combo throws
            ' ArgumentOutOfRangeException.
            ComboBoxCFBR.SelectedIndex = .Item("CFBR")
            CheckBoxFBR.Checked = .Item("FBR")
            ComboBoxCFBL.SelectedIndex = .Item("CFBL")
            CheckBoxFBL.Checked = .Item("FBL")
            ComboBoxCWBR.SelectedIndex = .Item("CWBR")
            CheckBoxWBR.Checked = .Item("WBR")
            ComboBoxCWBL.SelectedIndex = .Item("CWBL")
            CheckBoxWBL.Checked = .Item("WBL")
            ComboBoxCUS.SelectedIndex = .Item("ColorUnderShort")
            CheckBoxUndershort.Checked = .Item("UnderShort")
            CheckBoxTape.Checked = .Item("Tape")
            ComboBoxUniSocks.SelectedIndex = .Item("UniformSocks")
            ComboBoxUniSleeves.SelectedIndex = .Item("UniformSleeves")
            CheckBox_Untucked.Checked = .Item("Untucked")
            CheckBox_tight_kit.Checked = .Item("Tight_kit")
            CheckBox85.Checked = .Item("Inners")
            NUDDribble.Value = .Item("MouvDribble")
            NUDCF.Value = .Item("CoupFranc")
            NUDTAB.Value = .Item("TirauBut")
            NUDDeg.Value = .Item("Degagement")
            NUDDAB1.Value = .Item("Danseapresbut1")
            NUDDAB2.Value = .Item("Danseapresbut2")

            '************************
            'Abilities and Skills
            '************************
            NUDAttaque.Value = .Item("Attaque")
            NUDDefense.Value = .Item("Defense")
            NUDEquilibre.Value = .Item("Equilibre")
            NUDConditionPhysique.Value = .Item("ConditionPhysique")
            NUDVitesseMaximum.Value = .Item("VitesseMaximum")
            NUD_Defence_Resistance.Value = .Item("Acceleration")
            NUDReaction.Value = .Item("Reaction")
            NUDAgilite.Value = .Item("Agilite")
            NUDPrDribble.Value = .Item("PrDribble")
            NUDVtDribble.Value = .Item("VtDribble")
            NUDPrPasseCourte.Value = .Item("PrPasseCourte")
            NUDVtPasseCourte.Value = .Item("VtPasseCourte")
            NUDPrPasseLongue.Value = .Item("PrPasseLongue")
            NUDVtPasseLongue.Value = .Item("VtPasseLongue")
            NUDPrecisionTir.Value = .Item("PrecisionTir")
            NUDPuissanceTir.Value = .Item("PuissanceTir")
            NUDPrecisionCF.Value = .Item("PrecisionCF")
            NUDEffet.Value = .Item("Effet")
            NUDTete.Value = .Item("Tete")
            NUDDetente.Value = .Item("Detente")
            NUDTechnique.Value = .Item("Technique")
            NUD_Attack_Resistance.Value = .Item("Agressivite")
            NUDMental.Value = .Item("Mental")
            NUDTechniqueGardien.Value = .Item("TechniqueGardien")
            NUDJeuEquipe.Value = .Item("Jeud'equipe")
            NumericUpDown_Injury.Value = .Item("FrequenceBlessure")
            NUDEndu.Value = .Item("Endurance")
            NUDPrecPiedFai.Value = .Item("PrPiedFaible")
            NUDFrPiedFai.Value = .Item("FrPiedFaible")
            ' Checked takes a Boolean, so each P and S column is converted on assignment: a
            ' nonzero number gives True and zero gives False.
            CheckEdit_P01.Checked = .Item("P01")
            CheckEdit_P02.Checked = .Item("P02")
            CheckEdit_P03.Checked = .Item("P03")
            CheckEdit_P04.Checked = .Item("P04")
            CheckEdit_P05.Checked = .Item("P05")
            CheckEdit_P06.Checked = .Item("P06")
            CheckEdit_P07.Checked = .Item("P07")
            CheckEdit_P08.Checked = .Item("P08")
            CheckEdit_P09.Checked = .Item("P09")
            CheckEdit_P10.Checked = .Item("P10")
            CheckEdit_P11.Checked = .Item("P11")
            CheckEdit_P12.Checked = .Item("P12")
            CheckEdit_P13.Checked = .Item("P13")
            CheckEdit_P14.Checked = .Item("P14")
            CheckEdit_P15.Checked = .Item("P15")
            CheckEdit_P16.Checked = .Item("P16")
            CheckEdit_P17.Checked = .Item("P17")
            CheckEdit_P18.Checked = .Item("P18")
            ' The first three skills use named columns, as in Save_Skills.
            CheckEdit_S01.Checked = .Item("PasseSansControle")
            CheckEdit_S02.Checked = .Item("Exterieur")
            CheckEdit_S03.Checked = .Item("ToucheLongue")
            CheckEdit_S04.Checked = .Item("S04")
            CheckEdit_S05.Checked = .Item("S05")
            CheckEdit_S06.Checked = .Item("S06")
            CheckEdit_S07.Checked = .Item("S07")
            CheckEdit_S08.Checked = .Item("S08")
            CheckEdit_S09.Checked = .Item("S09")
            CheckEdit_S10.Checked = .Item("S10")
            CheckEdit_S11.Checked = .Item("S11")
            CheckEdit_S12.Checked = .Item("S12")
            CheckEdit_S13.Checked = .Item("S13")
            CheckEdit_S14.Checked = .Item("S14")
            CheckEdit_S15.Checked = .Item("S15")
            CheckEdit_S16.Checked = .Item("S16")
            CheckEdit_S17.Checked = .Item("S17")
            CheckEdit_S18.Checked = .Item("S18")
            CheckEdit_S19.Checked = .Item("S19")
            CheckEdit_S20.Checked = .Item("S20")
            CheckEdit_S21.Checked = .Item("S21")
            CheckEdit_S22.Checked = .Item("S22")
            CheckEdit_S23.Checked = .Item("S23")
            CheckEdit_S24.Checked = .Item("S24")
            CheckEdit_S25.Checked = .Item("S25")
            CheckEdit_S26.Checked = .Item("S26")

            '************************
            'Appearance
            '************************
            ' The slot columns are read back the way Save_Appearance writes them for each mode.
            ComboBoxFaceMode.SelectedItem = .Item("FaceMode").ToString
            ' The branch reads the index produced by the SelectedItem line above. In mode 1 the
            ' entry is FaceSlot - 1, so slot 1 is entry 0 and slot 5 is entry 4; in mode 3 slot
            ' and entry are equal; in modes 0 and 2 the slot number is written as text. Any other
            ' index leaves the special face combo as it was.
            Select Case ComboBoxFaceMode.SelectedIndex
                Case 0, 2 : ComboBoxSpecialFace.Text = .Item("FaceSlot").ToString
                Case 1 : ComboBoxSpecialFace.SelectedIndex = .Item("FaceSlot") - 1
                Case 3 : ComboBoxSpecialFace.SelectedIndex = .Item("FaceSlot")
            End Select
            ComboBoxHairMode.SelectedItem = .Item("HairMode").ToString
            ' Hair has no mode 3 case, so in that mode, as in any unlisted one, the special hair
            ' combo keeps what it showed.
            Select Case ComboBoxHairMode.SelectedIndex
                Case 0, 2 : ComboBoxSpecialHair.Text = .Item("HairSlot").ToString
                Case 1 : ComboBoxSpecialHair.SelectedIndex = .Item("HairSlot") - 1
            End Select
            TextBoxBinFace.Text = .Item("FaceKitserver").ToString
            TextBoxBinHair.Text = .Item("HairKitserver").ToString
            TextBoxActivation.Text = .Item("Activation_Face").ToString
            TextBoxActivation2.Text = .Item("Activation_Hair").ToString
            NUDNeckL.Value = .Item("NeckLength")
            NUDNeckW.Value = .Item("NeckWidth")
            NUDShoulderH.Value = .Item("ShoulderHeight")
            NUDShoulderW.Value = .Item("ShoulderWidth")
            NUDChest.Value = .Item("Chest")
            NUDWaist.Value = .Item("Waist")
            NUDArm.Value = .Item("Arm")
            NUDLegC.Value = .Item("LegCirc")
            NUDCalf.Value = .Item("Calf")
            NUDLegL.Value = .Item("LegLength")
            NUDSkinColor.Value = .Item("SkinColor")
            NUDSkinTexture.Value = .Item("SkinTexture")
            NumericUpDown126.Value = .Item("Wrinkles")
            NumericUpDown140.Value = .Item("Facial_Build")
            NumericUpDown139.Value = .Item("Jaw_Width_Height")
            NumericUpDown138.Value = .Item("Jaw_Width_Width")
            NumericUpDown137.Value = .Item("Cheekbone_Size")
            NumericUpDown136.Value = .Item("Cheek_Size")
            NumericUpDown135.Value = .Item("Face_Size")
            NumericUpDown134.Value = .Item("Face_Position")
            NumericUpDown133.Value = .Item("Forehead")
            NUDHeadL.Value = .Item("HeadLength")
            NUDHeadW.Value = .Item("HeadWidth")
            NUDHeadD.Value = .Item("HeadDepth")
            NumericUpDown127.Value = .Item("Eyebrow_Shape")
            NumericUpDown128.Value = .Item("Eyebrow_Thickness")
            NumericUpDown129.Value = .Item("Eyebrow_Type")
            NumericUpDown145.Value = .Item("Brows_Angle")
            NumericUpDown144.Value = .Item("Brows_Height")
            NumericUpDown143.Value = .Item("Eyebrow_Spacing")
            NumericUpDown142.Value = .Item("Brow_Lenght")
            NumericUpDown141.Value = .Item("Brows_Depth_Forehead")
            NumericUpDown130.Value = .Item("Brows_Darkness")
            NumericUpDown110.Value = .Item("Eyes")
            NumericUpDown109.Value = .Item("Bottom_Eyelid")
            NumericUpDown158.Value = .Item("Eye_Shape")
            NumericUpDown157.Value = .Item("Eye_Size_Upper")
            NumericUpDown156.Value = .Item("Eye_Size_Lower")
            NumericUpDown155.Value = .Item("Eye_Width")
            NumericUpDown154.Value = .Item("Eye_Position_Height")
            NumericUpDown153.Value = .Item("Eye_Position_Distance")
            NumericUpDown132.Value = .Item("Inner_Eye_Corner")
            NumericUpDown152.Value = .Item("Eye_Corner")
            NumericUpDown151.Value = .Item("Eyes_Depth")
            NumericUpDown150.Value = .Item("Eyes_Pupil_Size")
            NumericUpDown149.Value = .Item("Eyes_Pupil_Position_Vertical")
            NumericUpDown159.Value = .Item("Eyes_Pupil_Position_Horizontal")
            ComboBox40.SelectedIndex = .Item("Eyes_Color1")
            NumericUpDown_EyesColor2.Value = .Item("Eyes_Color2")
            NumericUpDown162.Value = .Item("Ear_Shape")
            NumericUpDown161.Value = .Item("Ears_Size_Lenght")
            NumericUpDown160.Value = .Item("Ears_Size_Width")
            NumericUpDown176.Value = .Item("Nose_Depth_Size1")
            NumericUpDown175.Value = .Item("Nose_Depth_Size2")
            NumericUpDown174.Value = .Item("Nasal_Bridge_Width_Lenght")
            NumericUpDown173.Value = .Item("Nasal_Bridge_Width_Width")
            NumericUpDown172.Value = .Item("Nasal_Bridge")
            NumericUpDown180.Value = .Item("Nose_Angle")
            NumericUpDown179.Value = .Item("Nostril_Shape_Angle")
            NumericUpDown178.Value = .Item("Nostril_Shape_Thickness")
            NumericUpDown177.Value = .Item("Nostril_Size")
            NumericUpDown131.Value = .Item("Mouth_Type")
            NumericUpDown170.Value = .Item("Mouth_Width")
            NumericUpDown169.Value = .Item("Mouth_Position")
            NumericUpDown168.Value = .Item("Mouth_Depth_Lip_Protusion")
            NumericUpDown171.Value = .Item("Mouth_Depth")
            NumericUpDown167.Value = .Item("Mouth_Upper_Lip_Thickness")
            NumericUpDown166.Value = .Item("Mouth_Upper_Lip_Shape")
            NumericUpDown165.Value = .Item("Mouth_Lower_Lip_Thickness")
            NumericUpDown164.Value = .Item("Mouth_Lower_Lip_Shape")
            NumericUpDown163.Value = .Item("Mouth_Shape")
            NumericUpDown148.Value = .Item("Jaw_Lenght")
            NumericUpDown147.Value = .Item("Jaw_Width")
            NumericUpDown146.Value = .Item("Jaw_Depth")
            NumericUpDown1.Value = .Item("Jaw_Neck_Line")
            ' Colour channels are stored at a quarter of their value (0 to 63), so they are shown
            ' times 4. The beard colour comes before the beard type, whose type 0 greys it out.
            PictureBox_Eyebrow_Color.BackColor = Color.FromArgb(.Item("Eyebrow_Color1_R") * 4, .Item("Eyebrow_Color2_G") * 4, .Item("Eyebrow_Color3_B") * 4)
            PictureBox_Beard_Color.BackColor = Color.FromArgb(.Item("Beard_Color1_R") * 4, .Item("Beard_Color2_G") * 4, .Item("Beard_Color3_B") * 4)
            ComboBox42.Text = .Item("Beard_Darkness").ToString
            ComboBox_Beard_Type.SelectedIndex = .Item("Beard_Type")
            PictureBox_Hair_Color.BackColor = Color.FromArgb(.Item("Hair_Color1_R") * 4, .Item("Hair_Color2_G") * 4, .Item("Hair_Color3_B") * 4)
            PictureBox_Acc_Hair_Color.BackColor = Color.FromArgb(.Item("Accessory_Hair_Color1_R") * 4, .Item("Accessory_Hair_Color2_G") * 4, .Item("Accessory_Hair_Color3_B") * 4)
        End With

        ' After the With block, the same row position is passed on to the team, face and hair
        ' display routines.
        Afficher_Players_Teams(SI)
        Afficher_Face(SI)
        Afficher_Hair(SI)
    End Sub

    ''' <summary>
    ''' Opens list mode Index_List, then entry Index_Selec of its sub-list, then the player at
    ''' Index_Player in the list. The Transfers window calls it with mode 3, the team's Order_Base
    ''' and the squad position.
    ''' </summary>
    Public Sub Select_A_Player(ByVal Index_List As Integer, ByVal Index_Selec As Integer, ByVal Index_Player As Integer)
        ' The mode is set first, because its handler fills the lists that the next two assignments
        ' index into. Each index must exist in the entries present after the previous step, or the
        ' assignment throws.
        ToolStripComboBox1.SelectedIndex = Index_List
        ToolStripComboSelec.SelectedIndex = Index_Selec
        ' Selecting the entry raises ToolStripListPlayer_SelectedIndexChanged, which maps it to a
        ' table row and shows that player.
        ToolStripListPlayer.SelectedIndex = Index_Player
    End Sub

    Private Sub ToolStripButton_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Refresh.Click
        ' Rebuilds the list from the table and shows the selected player again.
        AfficherListPlayer()
    End Sub

    Private Sub ComboPosEnreg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboPosEnreg.SelectedIndexChanged
        ' The picture and the highlighted rating both follow the registered position.
        Afficher_Position()
        Afficher_Couleurs_Ratings()
    End Sub

    ''' <summary>
    ''' Position boxes are coloured by line, as in the converter window: red for forwards, green for
    ''' midfielders, blue for defenders and yellow for GK. Ticking adds the code to ComboPosEnreg and
    ''' shows its mark on the pitch; unticking removes both.
    ''' </summary>
    Private Sub CheckBox_Positions_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_GK.CheckedChanged, CheckBox_SW.CheckedChanged, CheckBox_CB.CheckedChanged, CheckBox_LB.CheckedChanged, CheckBox_RB.CheckedChanged, CheckBox_DMF.CheckedChanged, CheckBox_CMF.CheckedChanged, CheckBox_LMF.CheckedChanged, CheckBox_RMF.CheckedChanged, CheckBox_AMF.CheckedChanged, CheckBox_LWF.CheckedChanged, CheckBox_RWF.CheckedChanged, CheckBox_SS.CheckedChanged, CheckBox_CF.CheckedChanged
        ' CType throws InvalidCastException if this handler is ever wired to a control that is not
        ' a CheckBox.
        Dim Box As CheckBox = CType(sender, CheckBox)
        ' The box text is the position code.
        Dim Position As String = Box.Text
        ' Marque and Couleur are set only for the fourteen codes below, and Marque is used on the
        ' last line, so each box text must be one of them.
        Dim Marque As PictureBox = Nothing
        Dim Couleur As Color
        Select Case Position
            Case "CF" : Marque = PictureBox_CF : Couleur = Color.Red
            Case "SS" : Marque = PictureBox_SS : Couleur = Color.Red
            Case "LWF" : Marque = PictureBox_LWF : Couleur = Color.Red
            Case "RWF" : Marque = PictureBox_RWF : Couleur = Color.Red
            Case "AMF" : Marque = PictureBox_AMF : Couleur = Color.Green
            Case "LMF" : Marque = PictureBox_LMF : Couleur = Color.Green
            Case "RMF" : Marque = PictureBox_RMF : Couleur = Color.Green
            Case "CMF" : Marque = PictureBox_CMF : Couleur = Color.Green
            Case "DMF" : Marque = PictureBox_DMF : Couleur = Color.Green
            Case "LB" : Marque = PictureBox_LB : Couleur = Color.Blue
            Case "RB" : Marque = PictureBox_RB : Couleur = Color.Blue
            Case "CB" : Marque = PictureBox_CB : Couleur = Color.Blue
            Case "SW" : Marque = PictureBox_SW : Couleur = Color.Blue
            Case "GK" : Marque = PictureBox_GK : Couleur = Color.Yellow
        End Select
        ' Adding on tick and removing on untick keeps ComboPosEnreg's entries equal to the ticked
        ' boxes, in the order they were ticked; for example, ticking CF and then CB gives CF, CB.
        ' Removing a code that is not in the list does nothing.
        If Box.Checked = True Then
            Box.BackColor = Couleur
            ' A new bold Arial 9 font is made on each tick; unticking goes back to the form's own
            ' font.
            Box.Font = New Font("Arial", 9, FontStyle.Bold)
            ComboPosEnreg.Items.Add(Position)
        Else
            Box.BackColor = Color.Transparent
            Box.Font = Me.Font
            ComboPosEnreg.Items.Remove(Position)
        End If
        Marque.Visible = Box.Checked
    End Sub

    ''' <summary>
    ''' Same steps as the English handler, with the BRA path and buffer and "Brasilian" for OF_MODE.
    ''' </summary>
    Private Sub BrasilianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrasilianToolStripMenuItem.Click
        ' Exactly one language item is left checked, so the menu behaves as a radio group.
        BrasilianToolStripMenuItem.Checked = True
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.Brasilian
        ' What gets reloaded depends on EDIT_MODE. DB_MODE and OF_KITSERVER_MODE take the same
        ' steps: nothing is loaded when Version_DLC_OF is 0, and otherwise the BRA data is loaded
        ' only if its file exists. KITSERVER_MODE does nothing.
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_BRA_Data_DB) = True Then
                            ' The buffer is assigned, then the table is read, the callname combo
                            ' is refilled and the list is rebuilt, in that order. The combo is
                            ' refilled before AfficherListPlayer, so the player shown again is
                            ' matched against the new callname entries.
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_BRA_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_BRA_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_BRA_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                ' In OF_MODE the reload goes through Main_2013_Form with the language name, and
                ' this handler refreshes neither the callname combo nor the player list.
                Main_2013_Form.Lire_Callnames_OF("Brasilian")
        End Select
        ' The status text is set in every mode, including those where nothing was loaded.
        ToolStripStatusLabel1.Text = "Callnames change to Brasilian version"
    End Sub

End Class
