''' <summary>
''' Loads an options file already held in the byte array src_OF2013 into DataTables on Main_Form,
''' where the editor shows and edits it. Charger_OF2_2013 checks the file through Load_OF2013 and
''' reads the DLC and game versions. It then resets the formation work tables and calls the readers
''' for players, team names, kits, rosters and formations in that order. Kits, rosters and
''' formations write IDs and kit values into team rows, so the teams table must be rebuilt first.
''' FindPlayerInTeamAndClub_OF2_2013 runs last: it uses each team's Order_Base and roster bytes to
''' tag players with a team category and a shirt number.
''' </summary>
Module PES2013_OF2

#Region "Variables globales"

    '=====================================================================================================================
    ' Variables globales
    '=====================================================================================================================

#End Region


#Region "Chargement du 2013_Options File 2 "

    ''' <summary>
    ''' Scratch row shared by every reader below. Each loop pass points it at a fresh NewRow and
    ''' adds that row to its table, so no value in it carries from one method to the next.
    ''' </summary>
    Private row As DataRow

    ''' <summary>
    ''' Entry point for an OF2 load. When Load_OF2013 rejects the file it returns early, without
    ''' running any reader and without touching PES2013_OF2_Load. Otherwise it runs the readers in
    ''' the order their lookups need: players, team names, kits, rosters, formations, then
    ''' player-to-team matching. Last it records the path and updates the Transfers form.
    ''' </summary>
    Sub Charger_OF2_2013(ByVal filename As String)

        '=====================================================================================================================
        'Chargement du fichier 2013_of2

        Dim File_OK As Boolean = Load_OF2013(filename)
        ' On failure the error is logged and two dialogs are shown before leaving. No reader runs
        ' in that case, so this method neither clears nor refills any table.
        If File_OK = False Then

            ' Logged at error level before any dialog, so the entry exists even if the user
            ' dismisses the dialogs.
            MyLog.Write("Wrong file loaded", cLog.LEVEL._ERROR)
            ' The error dialog names Original_OF_Name_2013 so the user sees which file was
            ' expected.
            MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open" & " [PC] " & Original_OF_Name_2013, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A second, separate dialog gives the byte length OF_Lenght_2013 that the loader
            ' expects.
            MsgBox("The file should have : " & OF_Lenght_2013 & " octets")
            Exit Sub

        ElseIf File_OK = True Then 'on verifie la version du fichier

            '=====================================================================================================================
            ' Lecture de la version du fichier
            '=====================================================================================================================

            ' Version du DLC
            Version_DLC_OF_2013 = Get_DLC_Version_OF2013(src_OF2013)

            '=====================================================================================================================
            ' Lecture de la version du jeu sauvegardee dans le OF
            Version_Game_OF_2013 = Get_Game_Version_OF2013(src_OF2013)

            ''Creation des tables Formations
            Remplir_Tables_Formations_OF2013()
            '=====================================================================================================================
            ' Lecture des Joueurs edite dans le OF
            Read_data_players_OF2_2013()

            '=====================================================================================================================
            ' Lecture des TeamsName On_2013_OF2
            Lire_Teamname_OF2_2013()

            '=====================================================================================================================
            ' Lecture des Kits
            Lire_Kits_OF2_2013()

            '=====================================================================================================================
            ' Lecture des Rosters et numeros
            Lire_Rosters_Numbers_OF2_2013()

            '=====================================================================================================================
            ' Lecture des Formations 
            Lire_Formations_OF2_2013()

            '=====================================================================================================================
            ' Trouver les joueurs d'apres leur teams dans la DB, slection nat et club 
            FindPlayerInTeamAndClub_OF2_2013()
            '=====================================================================================================================
            ' MyLog
            '=====================================================================================================================

            MyLog.Write("[PES 2013] OF2 loaded", cLog.LEVEL._NORMAL)
            ' The status text changes only after every reader has returned. If a reader throws,
            ' the exception leaves this method and the previous status stays in place.
            Main_Form.ToolStripStatusLabel_Infos.Text = "[PES 2013] OF2 loaded !"

            '=====================================================================================================================
            ' path_OF2013
            '=====================================================================================================================

            Path_OF2013 = filename

            ' Raised only on the success path, after every reader has completed and Path_OF2013 is
            ' stored. It keeps its old value when the file is rejected or when a reader throws.
            PES2013_OF2_Load = True
            '=====================================================================================================================
            ' Transfers
            '=====================================================================================================================
            If Transfers_Form_Load Then
                ' The Transfers form is updated only if it is already loaded. The list entry is
                ' added once, however many times the file is loaded.
                If Not Transfers_Form.ComboBox_Show_OF2_ListTeam2.Items.Contains("[PES 2013] OF2") Then Transfers_Form.ComboBox_Show_OF2_ListTeam2.Items.Add("[PES 2013] OF2")
                ' The label mirrors the path stored just above, so the Transfers form shows the
                ' file that was actually loaded.
                Transfers_Form.Label_Path_OF2013.Text = Path_OF2013
                ' The version is read again from src_OF2013 with the same call that filled
                ' Version_DLC_OF_2013, so both show the same value.
                Transfers_Form.TextBox_Version_OF2013.Text = Get_DLC_Version_OF2013(src_OF2013)
                ' The panel is enabled only here, so the Transfers form's OF2 controls become
                ' usable after a successful load while that form is open.
                Transfers_Form.Panel1.Enabled = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds one table row per player record. The fixed player region and the edited-player region
    ''' are joined into one buffer, cut into records of Data_Players_Lenght_2013 bytes, and each
    ''' record is read through pl13 into columns.
    ''' </summary>
    Sub Read_data_players_OF2_2013()

        '=====================================================================================================================
        'lecture des données joueurs du OF2
        '=====================================================================================================================
        Main_Form.Table_Players_2013_OF2.Clear()


        ' One buffer holds both regions back to back: NB_Max_Players_OF_2013 fixed records, then
        ' NB_Players_Edited_2013 edited records. The edited region is copied from
        ' Offset_Edited_Players_OF_2013 to the byte just after the last fixed record. ReDim
        ' discards any buffer from an earlier load.
        ReDim Players_Data_OF2_2013(((NB_Max_Players_OF_2013 + NB_Players_Edited_2013) * Data_Players_Lenght_2013) - 1)
        ' First region: the fixed records from Offset_OF_Players_2013, placed at the start of the
        ' buffer so fixed slot i sits at byte i times the record length.
        System.Buffer.BlockCopy(src_OF2013, Offset_OF_Players_2013, Players_Data_OF2_2013, 0, NB_Max_Players_OF_2013 * Data_Players_Lenght_2013)

        ' copie de la zone mémoire contenant les données des joueurs  
        System.Buffer.BlockCopy(src_OF2013, Offset_Edited_Players_OF_2013, Players_Data_OF2_2013, NB_Max_Players_OF_2013 * Data_Players_Lenght_2013, NB_Players_Edited_2013 * Data_Players_Lenght_2013)


        ' The loop index doubles as the player's Index column. Edited players therefore get
        ' indexes starting at NB_Max_Players_OF_2013; for instance, with 5 fixed slots the first
        ' edited player becomes row 5.
        For i = 0 To NB_Max_Players_OF_2013 + NB_Players_Edited_2013 - 1
            ' Each slot gets its own array of exactly one record length. With record length L,
            ' slot i takes bytes i*L to i*L+L-1 of the combined buffer.
            ReDim players_OF2_2013(i)(Data_Players_Lenght_2013 - 1)
            System.Buffer.BlockCopy(Players_Data_OF2_2013, Data_Players_Lenght_2013 * i, players_OF2_2013(i), 0, Data_Players_Lenght_2013)
            ' pl13 is reassigned on every pass, so every property read below refers to slot i
            ' only.
            pl13.playerData = players_OF2_2013(i)

            ' Several column names differ from the pl13 property that fills them. When changing a
            ' column, match it to the property on its own line, not by the similarity of the
            ' names.
            row = Main_Form.Table_Players_2013_OF2.NewRow

            ' Index equals the row's position in Table_Players_2013_OF2 because the table was
            ' cleared and rows are added in slot order. FindPlayerInTeamAndClub_OF2_2013 relies on
            ' this when it turns Index back into a row number.
            row.Item("Index") = i
            ' PlayerID is the column the roster matching sorts and searches on, so it must hold
            ' the same ID that rosters store.
            row.Item("PlayerID") = pl13.PlayedID
            row.Item("First_ID") = pl13.FirstID
            row.Item("Fake_ID") = pl13.FakeID
            row.Item("PlayerType") = pl13.PlayedType
            row.Item("Japanese_Name") = pl13.Player_Japanese_Name
            row.Item("Nom") = pl13.PlayerName
            row.Item("NomDos") = pl13.ShirtName
            row.Item("Commentaire") = pl13.CallName
            row.Item("ActiveCallname") = pl13.ActiveCallname
            row.Item("EspacementLettre") = pl13.Spacing
            row.Item("Nationalite") = pl13.Nationality
            row.Item("Age") = pl13.Age
            row.Item("PiedFort") = pl13.StrongerFoot
            row.Item("FrequenceBlessure") = pl13.Injury
            row.Item("TypedeProgression") = pl13.GrowthType
            row.Item("Attack_Level") = pl13.Attack_Level
            row.Item("Reputation") = pl13.Reputation
            row.Item("GK") = pl13.GK
            row.Item("RB") = pl13.RB
            row.Item("CB") = pl13.CB
            row.Item("SW") = pl13.SW
            row.Item("LB") = pl13.LB
            row.Item("RMF") = pl13.RMF
            row.Item("AMF") = pl13.AMF
            row.Item("CMF") = pl13.CMF
            row.Item("DMF") = pl13.DMF
            row.Item("LMF") = pl13.LMF
            row.Item("RWF") = pl13.RWF
            row.Item("SS") = pl13.SS
            row.Item("CF") = pl13.CF
            row.Item("LWF") = pl13.LWF
            row.Item("Coteprefere") = pl13.FavouredSide
            row.Item("Positionenregistree") = pl13.Registered_Position
            row.Item("Attaque") = pl13.Attack
            row.Item("Defense") = pl13.Defence
            row.Item("Equilibre") = pl13.BodyBalance
            row.Item("VitesseMaximum") = pl13.TopSpeed
            row.Item("ConditionPhysique") = pl13.Stamina
            row.Item("Acceleration") = pl13.Defence_Resistance
            row.Item("Reaction") = pl13.Response
            row.Item("Agilite") = pl13.Agility
            row.Item("PrDribble") = pl13.DribbleAcc
            row.Item("VtDribble") = pl13.DribbleSpeed
            row.Item("PrPasseCourte") = pl13.ShortPassAcc
            row.Item("VtPasseCourte") = pl13.ShortPassSpeed
            row.Item("PrPasseLongue") = pl13.LongPassAcc
            row.Item("VtPasseLongue") = pl13.LongPassSpeed
            row.Item("PrecisionTir") = pl13.ShootAcc
            row.Item("PuissanceTir") = pl13.ShootPower
            row.Item("TechniqueTir") = pl13.ShootTechnique
            row.Item("PrecisionCF") = pl13.FKAcc
            row.Item("Effet") = pl13.Swerve
            row.Item("Tete") = pl13.Header
            row.Item("Detente") = pl13.Jump
            row.Item("Technique") = pl13.Technique
            row.Item("Agressivite") = pl13.Attack_Resistance
            row.Item("Mental") = pl13.Mentality
            row.Item("TechniqueGardien") = pl13.GKSkill
            row.Item("Jeud'equipe") = pl13.TeamWork
            row.Item("Endurance") = pl13.ConditionFitness
            row.Item("PrPiedFaible") = pl13.WeakFootAcc
            row.Item("FrPiedFaible") = pl13.WeakFootFreq
            ' P01 to P18 are copied one to one into columns of the same name.
            row.Item("P01") = pl13.P01
            row.Item("P02") = pl13.P02
            row.Item("P03") = pl13.P03
            row.Item("P04") = pl13.P04
            row.Item("P05") = pl13.P05
            row.Item("P06") = pl13.P06
            row.Item("P07") = pl13.P07
            row.Item("P08") = pl13.P08
            row.Item("P09") = pl13.P09
            row.Item("P10") = pl13.P10
            row.Item("P11") = pl13.P11
            row.Item("P12") = pl13.P12
            row.Item("P13") = pl13.P13
            row.Item("P14") = pl13.P14
            row.Item("P15") = pl13.P15
            row.Item("P16") = pl13.P16
            row.Item("P17") = pl13.P17
            row.Item("P18") = pl13.P18
            ' The first three S flags go into named columns; S04 onward go into columns with their
            ' own names.
            row.Item("Passesanscontrole") = pl13.S01
            row.Item("Exterieur") = pl13.S02
            row.Item("ToucheLongue") = pl13.S03
            row.Item("S04") = pl13.S04
            row.Item("S05") = pl13.S05
            row.Item("S06") = pl13.S06
            row.Item("S07") = pl13.S07
            row.Item("S08") = pl13.S08
            row.Item("S09") = pl13.S09
            row.Item("S10") = pl13.S10
            row.Item("S11") = pl13.S11
            row.Item("S12") = pl13.S12
            row.Item("S13") = pl13.S13
            row.Item("S14") = pl13.S14
            row.Item("S04") = pl13.S04
            row.Item("S05") = pl13.S05
            row.Item("S06") = pl13.S06
            row.Item("S07") = pl13.S07
            row.Item("S08") = pl13.S08
            row.Item("S09") = pl13.S09
            row.Item("S10") = pl13.S10
            row.Item("S11") = pl13.S11
            row.Item("S12") = pl13.S12
            row.Item("S13") = pl13.S13
            row.Item("S14") = pl13.S14
            row.Item("S15") = pl13.S15
            row.Item("S16") = pl13.S16
            row.Item("S17") = pl13.S17
            row.Item("S18") = pl13.S18
            row.Item("S19") = pl13.S19
            row.Item("S20") = pl13.S20
            row.Item("S21") = pl13.S21
            row.Item("S22") = pl13.S22
            row.Item("S23") = pl13.S23
            row.Item("S24") = pl13.S24
            row.Item("S25") = pl13.S25
            row.Item("S26") = pl13.S26
            ' Appearance values are stored as pl13 returns them; this reader does no range
            ' checking.
            row.Item("HairSlot") = pl13.HairSlot
            row.Item("HairMode") = pl13.HairMode
            row.Item("Hair_Color1_R") = pl13.Hair_Color1_R
            row.Item("Hair_Color2_G") = pl13.Hair_Color2_G
            row.Item("Hair_Color3_B") = pl13.Hair_Color3_B
            row.Item("Accessory_Hair_Color1_R") = pl13.Accessory_Hair_Color1_R
            row.Item("Accessory_Hair_Color2_G") = pl13.Accessory_Hair_Color2_G
            row.Item("Accessory_Hair_Color3_B") = pl13.Accessory_Hair_Color3_B
            row.Item("FaceSlot") = pl13.FaceSlot
            row.Item("FaceMode") = pl13.FaceMode
            row.Item("Activation_Hair") = pl13.Activation_Hair
            row.Item("Activation_Face") = pl13.Activation_Face
            row.Item("LinkingHair") = pl13.HasLinkedHair
            row.Item("LinkingFace") = pl13.HasLinkedFace
            row.Item("SkinColor") = pl13.SkinColor
            row.Item("SkinTexture") = pl13.SkinType
            row.Item("Wrinkles") = pl13.Wrinkles
            row.Item("Facial_Build") = pl13.Facial_Build
            row.Item("Jaw_Width_Height") = pl13.Jaw_Width_Height
            row.Item("Jaw_Width_Width") = pl13.Jaw_Width_Width
            row.Item("Cheekbone_Size") = pl13.Cheekbone_Size
            row.Item("Cheek_Size") = pl13.Cheek_Size
            row.Item("Face_Size") = pl13.Face_Size
            row.Item("Face_Position") = pl13.Face_Position
            row.Item("Forehead") = pl13.Forehead
            row.Item("Eyebrow_Shape") = pl13.Eyebrow_Shape
            row.Item("Eyebrow_Thickness") = pl13.Eyebrow_Thickness
            row.Item("Eyebrow_Type") = pl13.Eyebrow_Type
            row.Item("Brows_Angle") = pl13.Brows_Angle
            row.Item("Brows_Height") = pl13.Brows_Height
            row.Item("Eyebrow_Spacing") = pl13.Eyebrow_Spacing
            row.Item("Brow_Lenght") = pl13.Brow_Lenght
            row.Item("Brows_Depth_Forehead") = pl13.Brows_Depth_Forehead
            row.Item("Brows_Darkness") = pl13.Brows_Darkness
            row.Item("Eyebrow_Color1_R") = pl13.Eyebrow_Color1_R
            row.Item("Eyebrow_Color2_G") = pl13.Eyebrow_Color2_G
            row.Item("Eyebrow_Color3_B") = pl13.Eyebrow_Color3_B
            row.Item("Eyes") = pl13.Eyes
            row.Item("Bottom_Eyelid") = pl13.Bottom_Eyelid
            row.Item("Eye_Shape") = pl13.Eye_Shape
            row.Item("Eye_Size_Upper") = pl13.Eye_Size_Upper
            row.Item("Eye_Size_Lower") = pl13.Eye_Size_Lower
            row.Item("Eye_Width") = pl13.Eye_Width
            row.Item("Eye_Position_Height") = pl13.Eye_Position_Height
            row.Item("Eye_Position_Distance") = pl13.Eye_Position_Distance
            row.Item("Inner_Eye_Corner") = pl13.Inner_Eye_Corner
            row.Item("Eye_Corner") = pl13.Eye_Corner
            row.Item("Eyes_Depth") = pl13.Eyes_Depth
            row.Item("Eyes_Pupil_Size") = pl13.Eyes_Pupil_Size
            row.Item("Eyes_Pupil_Position_Vertical") = pl13.Eyes_Pupil_Position_Vert
            row.Item("Eyes_Pupil_Position_Horizontal") = pl13.Eyes_Pupil_Position_Hori
            row.Item("Eyes_Color1") = pl13.EyesColor1
            row.Item("Eyes_Color2") = pl13.EyesColor2
            row.Item("Ear_Shape") = pl13.Ear_Shape_Offset
            row.Item("Ears_Size_Lenght") = pl13.Ears_Size_Lenght
            row.Item("Ears_Size_Width") = pl13.Ears_Size_Width
            row.Item("Nose_Depth_Size1") = pl13.Nose_Depth_Size1
            row.Item("Nose_Depth_Size2") = pl13.Nose_Depth_Size2
            row.Item("Nasal_Bridge_Width_Lenght") = pl13.Nasal_Bridge_Width_Lenght
            row.Item("Nasal_Bridge_Width_Width") = pl13.Nasal_Bridge_Width_Width
            row.Item("Nasal_Bridge") = pl13.Nasal_Bridge
            row.Item("Nose_Angle") = pl13.Nose_Angle
            row.Item("Nostril_Shape_Angle") = pl13.Nostril_Shape_Angle
            row.Item("Nostril_Shape_Thickness") = pl13.Nostril_Shape_Thickness
            row.Item("Nostril_Size") = pl13.Nostril_Size
            row.Item("Mouth_Type") = pl13.Mouth_Type
            row.Item("Mouth_Width") = pl13.Mouth_Width
            row.Item("Mouth_Position") = pl13.Mouth_Position
            row.Item("Mouth_Depth_Lip_Protusion") = pl13.Mouth_Depth_Lip_Protusion
            row.Item("Mouth_Depth") = pl13.Mouth_Depth
            row.Item("Mouth_Upper_Lip_Thickness") = pl13.Mouth_Upper_Lip_Thickness
            row.Item("Mouth_Upper_Lip_Shape") = pl13.Mouth_Upper_Lip_Shape
            row.Item("Mouth_Lower_Lip_Thickness") = pl13.Mouth_Lower_Lip_Thickness
            row.Item("Mouth_Lower_Lip_Shape") = pl13.Mouth_Lower_Lip_Shape
            row.Item("Mouth_Shape") = pl13.Mouth_Shape
            row.Item("Jaw_Lenght") = pl13.Jaw_Lenght
            row.Item("Jaw_Width") = pl13.Jaw_Width
            row.Item("Jaw_Depth") = pl13.Jaw_Depth
            row.Item("Jaw_Neck_Line") = pl13.Jaw_Neck_Line
            row.Item("Beard_Type") = pl13.Beard_Type
            row.Item("Beard_Darkness") = pl13.Beard_Darkness
            row.Item("Beard_Color1_R") = pl13.Beard_Color1_R
            row.Item("Beard_Color2_G") = pl13.Beard_Color2_G
            row.Item("Beard_Color3_B") = pl13.Beard_Color3_B
            row.Item("Taille") = pl13.Height
            row.Item("Poids") = pl13.Weight
            row.Item("NeckLength") = pl13.Neck_Lenght
            row.Item("NeckWidth") = pl13.Neck_Size
            row.Item("ShoulderHeight") = pl13.Shoulder_Height
            row.Item("ShoulderWidth") = pl13.Shoulder_Width
            row.Item("Chest") = pl13.Chest_Measurement
            row.Item("Waist") = pl13.Waist_Size
            row.Item("Arm") = pl13.Arm_Size
            row.Item("LegCirc") = pl13.Thigh_Size
            row.Item("Calf") = pl13.Calf_Size
            row.Item("LegLength") = pl13.Leg_Lenght
            row.Item("HeadLength") = pl13.Head_Lenght
            row.Item("HeadWidth") = pl13.Head_Width
            row.Item("HeadDepth") = pl13.Head_Depth
            row.Item("Boots") = pl13.Boot
            row.Item("Gloves") = pl13.Gloves
            row.Item("FBR") = pl13.FriendshipBraceletRight
            row.Item("CFBR") = pl13.FriendshipBraceletRightColour
            row.Item("FBL") = pl13.FriendshipBraceletLeft
            row.Item("CFBL") = pl13.FriendshipBraceletLeftColour
            row.Item("WBR") = pl13.WristbandRight
            row.Item("CWBR") = pl13.WristbandRightColour
            row.Item("WBL") = pl13.WristbandLeft
            row.Item("CWBL") = pl13.WristbandLeftColour
            row.Item("UnderShort") = pl13.Undershorts
            row.Item("ColorUnderShort") = pl13.UndershortsColour
            row.Item("Tape") = pl13.Tape
            row.Item("UniformSocks") = pl13.UniformSocks
            row.Item("UniformSleeves") = pl13.UniformSleeves
            row.Item("Untucked") = pl13.Untucked_shirt
            row.Item("Tight_kit") = pl13.Tight_Kit
            row.Item("Inners") = pl13.Inners
            row.Item("MouvDribble") = pl13.DribblingStyle
            row.Item("CoupFranc") = pl13.FreeKickStyle
            row.Item("TirauBut") = pl13.PenaltyKickStyle
            row.Item("Degagement") = pl13.DropKickStyle
            row.Item("Danseapresbut1") = pl13.GoalCelebration1
            row.Item("Danseapresbut2") = pl13.GoalCelebration2
            ' -1 means no team of that category is assigned yet. FindPlayerInTeamAndClub_OF2_2013
            ' replaces it with a team's Order_Base when a roster lists this player.
            row.Item("SelNat") = -1
            row.Item("Team") = -1
            row.Item("Other") = -1
            row.Item("Classic") = -1
            ' The shirt-number columns start as a single space. Only the column matching the team
            ' category found in a roster is later overwritten with a number.
            row.Item("NumeroClub") = " "
            row.Item("NumeroSelNat") = " "
            row.Item("NumeroClassic") = " "
            row.Item("Numero_Other") = " "

            ' The kitserver columns start empty; nothing in this file fills them.
            row.Item("FaceKitserver") = ""
            row.Item("HairKitserver") = ""
            row.Item("BootKitserver") = ""

            Main_Form.Table_Players_2013_OF2.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Reads one roster-and-numbers record per team slot. Each record starts with a team ID header
    ''' of Data_IDTeam_Rosters_Numbers_Lenght_2013 bytes, then the roster part, then the numbers
    ''' part. All three are kept per slot for later matching.
    ''' </summary>
    Sub Lire_Rosters_Numbers_OF2_2013()

        '=====================================================================================================================
        'lecture des roasters et numeros
        '=====================================================================================================================


        Main_Form.Table_Rosters_2013_OF2.Clear()

        ' The whole region is copied once so that per-team slices can be taken from this local
        ' buffer instead of from src_OF2013.
        ReDim Rosters_Numbers_Data_OF2_2013((NB_Max_Teams_OF_2013 * Data_Rosters_Numbers_Lenght_2013) - 1)
        System.Buffer.BlockCopy(src_OF2013, Offset_OF_Rosters_Numbers_2013, Rosters_Numbers_Data_OF2_2013, 0, NB_Max_Teams_OF_2013 * Data_Rosters_Numbers_Lenght_2013)


        For i = 0 To NB_Max_Teams_OF_2013 - 1
            ' Each slot's full record goes to rost_numb13, which is used here only for its team
            ' ID.
            ReDim rosters_numbers_OF2_2013(i)(Data_Rosters_Numbers_Lenght_2013 - 1)
            System.Buffer.BlockCopy(Rosters_Numbers_Data_OF2_2013, Data_Rosters_Numbers_Lenght_2013 * i, rosters_numbers_OF2_2013(i), 0, Data_Rosters_Numbers_Lenght_2013)
            rost_numb13.Rosters_NumbersData = rosters_numbers_OF2_2013(i)

            row = Main_Form.Table_Rosters_2013_OF2.NewRow


            ' Index = i keeps the roster row aligned with slot i of rosters_OF2_2013 and
            ' numbers_OF2_2013. Find_Index_Rosters_OF2_2013 returns this Index, and
            ' FindPlayerInTeamAndClub_OF2_2013 uses it as that slot number.
            row.Item("Index") = i
            row.Item("ID") = rost_numb13.IDTeam


            ' The roster row is added before the team lookup, so a record whose ID has no team row
            ' still appears in the rosters table.
            Main_Form.Table_Rosters_2013_OF2.Rows.Add(row)

            Dim Team_index As String
            Dim Index_Team As Integer

            ' Looks up the team row with the same ID in Table_Teams_2013_OF2. This only works
            ' after Lire_Teamname_OF2_2013 has rebuilt that table.
            Team_index = Find_Index_Team_OF2_2013(rost_numb13.IDTeam)

            ' An empty result means no team row has this ID, and the team table is left alone.
            If Team_index = "" Then
                '=== team not found : not edited

            Else

                Index_Team = CInt(Team_index)

                ' Rows(Index_Team) hits the right row because a team's Index value equals its row
                ' position.
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("ID_Rosters") = rost_numb13.IDTeam
            End If

            ' The roster part begins right after the ID header. For record i it starts at H + i*R,
            ' where H is the header length and R is Data_Rosters_Numbers_Lenght_2013.
            ReDim rosters_OF2_2013(i)(Data_Rosters_Lenght_2013 - 1)
            System.Buffer.BlockCopy(Rosters_Numbers_Data_OF2_2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + (Data_Rosters_Numbers_Lenght_2013 * i), rosters_OF2_2013(i), 0, Data_Rosters_Lenght_2013)

            ReDim numbers_OF2_2013(i)(Data_Numbers_Lenght_2013 - 1)
            ' The numbers part follows the roster part, at H + P + i*R, where P is the roster
            ' length. For example, with H = 4 and P = 128, record 2's numbers begin at byte 132 +
            ' 2*R.
            System.Buffer.BlockCopy(Rosters_Numbers_Data_OF2_2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + (Data_Rosters_Numbers_Lenght_2013 * i), numbers_OF2_2013(i), 0, Data_Numbers_Lenght_2013)

        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the teams table with one row per team slot. Each row combines the team-name record,
    ''' the first four bytes of the chant record and the stadium-name record. Kit, roster and
    ''' formation columns are set to defaults that later readers overwrite.
    ''' </summary>
    Sub Lire_Teamname_OF2_2013()

        '=====================================================================================================================
        'lecture des teams names et plr logo position et activation, formations, 1 st infos et commentaire : teams or national ou unknow team
        '=====================================================================================================================
        Main_Form.Table_Teams_2013_OF2.Clear()

        ' The copy length is taken from the buffer just sized, so the copy matches the ReDim
        ' exactly.
        ReDim Teams_Data_OF2_2013((NB_Max_Teams_OF_2013 * Data_TeamNames_Lenght_2013) - 1)
        System.Buffer.BlockCopy(src_OF2013, Offset_OF_TeamsNames_2013, Teams_Data_OF2_2013, 0, Teams_Data_OF2_2013.Length)

        ' The chant buffer is 152 bytes shorter than NB_Max_Teams_OF_2013 full records, and the
        ' copy uses that same length.
        ReDim Chants_Data_OF2_2013((NB_Max_Teams_OF_2013 * Data_Chants_Lenght_2013) - 152 - 1)
        System.Buffer.BlockCopy(src_OF2013, Offset_OF_Chants_2013, Chants_Data_OF2_2013, 0, Chants_Data_OF2_2013.Length)

        ' Starting number for the Order_Base of teams that Find_Index_IDTeam2 cannot place. It
        ' stays 0 for any EDIT_MODE other than the three listed.
        Dim index_Order_Base As Integer = 0
        Select Case EDIT_MODE
            Case "DB_MODE"
                ' In DB mode, new teams are numbered after the last row of Table_ID_Teams_2013.
                index_Order_Base = Main_Form.Table_ID_Teams_2013.Rows.Count
            Case "KITSERVER_MODE"
                ' Kitserver mode uses the same base as DB mode.
                index_Order_Base = Main_Form.Table_ID_Teams_2013.Rows.Count
            Case "OF_MODE"
                ' In OF mode the base comes from NB_Teams_DB_2013 instead of a table row count.
                index_Order_Base = NB_Teams_DB_2013
        End Select


        For i = 0 To NB_Max_Teams_OF_2013 - 1

            ReDim nations_OF2_2013(i)(Data_TeamNames_Lenght_2013 - 1)
            ' Slot i of the team-name region; team13 reads every team field below from this array.
            System.Buffer.BlockCopy(Teams_Data_OF2_2013, Data_TeamNames_Lenght_2013 * i, nations_OF2_2013(i), 0, Data_TeamNames_Lenght_2013)
            team13.teamData = nations_OF2_2013(i)

            ' Only the first 4 bytes of each chant record are kept; other13.Chant is read from
            ' them.
            ReDim other_OF2_2013(i)(3)
            System.Buffer.BlockCopy(Chants_Data_OF2_2013, Data_Chants_Lenght_2013 * i, other_OF2_2013(i), 0, 4)
            other13.OtherData = other_OF2_2013(i)

            ReDim Team_Stadium_Name_OF2_2013(i)(Data_Team_Stadium_Name_Lenght_2013 - 1)
            ' Stadium names are cut straight from src_OF2013 at their own region, one record per
            ' team slot, without a local buffer.
            System.Buffer.BlockCopy(src_OF2013, Offset_OF_HomeGrounds_Names_2013 + (Data_Team_Stadium_Name_Lenght_2013 * i), Team_Stadium_Name_OF2_2013(i), 0, Data_Team_Stadium_Name_Lenght_2013)
            team_stadium_name13.team_Stadium_Name_Data = Team_Stadium_Name_OF2_2013(i)

            row = Main_Form.Table_Teams_2013_OF2.NewRow


            ' Index equals the row position. The Find_Index functions return it, and callers pass
            ' it to Rows().
            row.Item("Index") = i
            row.Item("ID") = team13.IDTeam
            ' Teams that Find_Index_IDTeam2 does not know get consecutive Order_Base values from
            ' the mode base. With a base of 300, the first two unknown teams get 300 and 301.
            If Find_Index_IDTeam2(team13.IDTeam) = "" Then
                row.Item("Order_Base") = index_Order_Base
                index_Order_Base = index_Order_Base + 1
            Else
                ' Known team: Order_Base is the lookup's result, fetched by a second call.
                ' FindPlayerInTeamAndClub_OF2_2013 later compares this value to the national,
                ' classic and club ranges.
                row.Item("Order_Base") = Find_Index_IDTeam2(team13.IDTeam)
            End If

            row.Item("TeamName1") = team13.TeamName
            row.Item("TeamName_French") = team13.TeamName_French
            row.Item("TeamName_German") = team13.TeamName_German
            row.Item("TeamName_Italian") = team13.TeamName_Italian
            row.Item("TeamName_Spanish") = team13.TeamName_Spanish
            row.Item("TeamName_Japanese") = team13.TeamName_Japanese
            row.Item("TeamName_Korean") = team13.TeamName_Korean
            row.Item("TeamName_Chinese") = team13.TeamName_Chinese
            row.Item("TeamName_USA") = team13.TeamName_USA
            row.Item("TeamName_Polish") = team13.TeamName_Polish
            row.Item("TeamName_Portugues") = team13.TeamName_Portugues
            row.Item("TeamName_Mexican") = team13.TeamName_Mexican
            row.Item("TeamName_Russian") = team13.TeamName_Russian
            row.Item("TeamName_Greek") = team13.TeamName_Greek
            row.Item("TeamName_Swedish") = team13.TeamName_Swedish
            row.Item("TeamName_Dutch") = team13.TeamName_Dutch
            row.Item("TeamName_Brasilian") = team13.TeamName_Brasilian
            row.Item("TeamName_Turkish") = team13.TeamName_Turkish
            row.Item("TeamName_Unk") = team13.TeamName_Unk
            row.Item("TeamName_Arabic") = team13.TeamName_Arabic
            row.Item("TeamAbrev") = team13.TeamAbrev
            row.Item("Stadium") = team13.Stadium
            ' Home-ground details and kit locations are not read from this record, so they start
            ' blank or zero. Lire_Kits_OF2_2013 later sets PlHomeLoc and ActivPlHome for teams
            ' that have a kit record.
            row.Item("HomeStadium") = ""
            row.Item("Built") = ""
            row.Item("Capacity") = ""
            row.Item("City") = ""
            row.Item("HomeBall") = ""
            row.Item("GKHomeLoc") = 0
            row.Item("GKAwayLoc") = 0
            row.Item("PlHomeLoc") = 0
            row.Item("PlAwayLoc") = 0
            row.Item("ActivGKHome") = 0
            row.Item("ActivGKAway") = 0
            row.Item("ActivPlHome") = 0
            row.Item("ActivPlAway") = 0
            ' Color1 is kept both as text and, below, split into red, green and blue columns.
            row.Item("Color1") = team13.Color1.ToString

            ' Elements 0, 1 and 2 of LireColor's array are stored as red, green and blue.
            Dim Band1() As Integer = LireColor(team13.Color1.ToString)

            row.Item("Red_1") = Band1(0)

            row.Item("Green_1") = Band1(1)

            row.Item("Blue_1") = Band1(2)

            ' Offset_Banner is 4 when at least two of the three channels are 255, and 18
            ' otherwise. For example, (255,255,0) passes the third test and gives 4, while
            ' (255,0,0) fails every test and gives 18. (255,255,255) is already caught by the
            ' first test.
            If Band1(1) = 255 And Band1(2) = 255 Then

                row.Item("Offset_Banner") = 4
            ElseIf Band1(0) = 255 And Band1(2) = 255 Then
                row.Item("Offset_Banner") = 4
            ElseIf Band1(0) = 255 And Band1(1) = 255 Then
                row.Item("Offset_Banner") = 4

            ElseIf Band1(0) = 255 And Band1(1) = 255 And Band1(2) = 255 Then
                row.Item("Offset_Banner") = 4

            Else

                row.Item("Offset_Banner") = 18
            End If

            ' Color2 and Color3 are kept only as text; no channel split is made for them.
            row.Item("Color2") = team13.Color2.ToString
            row.Item("Color3") = team13.Color3.ToString
            row.Item("ActivChant") = team13.ActivChant
            ' Chant comes from the 4 bytes copied out of this slot's chant record above.
            row.Item("Chants") = other13.Chant
            row.Item("Flags") = 0
            row.Item("SlotFlag") = 0
            ' ID_Kits, ID_Rosters and ID_Formation start at 0. The kit, roster and formation
            ' readers set each one to the team ID when they find a record with that ID.
            row.Item("ID_Kits") = 0
            row.Item("ID_Rosters") = 0
            row.Item("ActivID1") = 0
            row.Item("ActivID22") = 0
            ' IDLogo and ID3 come from the team record itself, not from a later reader.
            row.Item("IDLogo") = team13.IDLogo
            row.Item("ID3") = team13.ID3
            row.Item("ID_Formation") = 0
            '====GK Home
            row.Item("GKHome3DModel") = 0
            ' Kit columns start at 0 or False so that teams without a kit record still have
            ' complete rows. Lire_Kits_OF2_2013 overwrites them for teams it matches.
            row.Item("GKHomeCollar") = 0
            row.Item("GKHomeFlag") = False
            row.Item("GKHomeBackNameLoc") = 0
            row.Item("GKHomeNameShape") = 0
            row.Item("GKHomeShortNumPos") = 0
            row.Item("GKHomeFrontNumPos") = 0
            row.Item("GKHomeShirtColor") = 0
            row.Item("GKHomeShortColor") = 0
            row.Item("GKHomeSocksColor") = 0
            row.Item("GKHomeSecondShirtColor") = 0
            row.Item("GKHomeSleeve") = 0

            row.Item("GKHomeBack_Num_Pos_LR") = 0

            row.Item("GKHomeBack_Num_Size") = 0

            row.Item("GKHomeFront_Num_Size") = 0

            row.Item("GKHomeFront_Num_Pos_UD") = 0

            row.Item("GKHomeFront_Num_Pos_LR") = 0

            row.Item("GKHomeShort_Num_Size") = 0

            row.Item("GKHomeShort_Num_Pos_LR") = 0

            row.Item("GKHomeShort_Num_Pos_UD") = 0

            row.Item("GKHome_Font_Pos") = 0

            row.Item("GKHome_Font_Size") = 0

            row.Item("GKHome_Tecfit") = False

            row.Item("GKHome_Icon_Form") = 0

            row.Item("GKHome_Long_Sleeve_Badge_Left_Pos") = 0

            row.Item("GKHome_Short_Sleeve_Badge_Left_Pos") = 0

            row.Item("GKHome_Long_Sleeve_Badge_Right_Pos") = 0

            row.Item("GKHome_Short_Sleeve_Badge_Right_Pos") = 0
            '==== Pl Home
            row.Item("PlHome3DModel") = 0
            row.Item("PlHomeCollar") = 0
            row.Item("PlHomeFlag") = False
            row.Item("PlHomeBackNameLoc") = 0
            row.Item("PlHomeNameShape") = 0
            row.Item("PlHomeShortNumPos") = 0
            row.Item("PlHomeFrontNumPos") = 0
            row.Item("PlHomeShirtColor") = 0
            row.Item("PlHomeShortColor") = 0
            row.Item("PlHomeSocksColor") = 0
            row.Item("PlHomeSecondShirtColor") = 0
            row.Item("PlHomeSleeve") = 0

            row.Item("PlHomeBack_Num_Pos_LR") = 0

            row.Item("PlHomeBack_Num_Size") = 0

            row.Item("PlHomeFront_Num_Size") = 0

            row.Item("PlHomeFront_Num_Pos_UD") = 0

            row.Item("PlHomeFront_Num_Pos_LR") = 0

            row.Item("PlHomeShort_Num_Size") = 0

            row.Item("PlHomeShort_Num_Pos_LR") = 0

            row.Item("PlHomeShort_Num_Pos_UD") = 0

            row.Item("PlHome_Font_Pos") = 0

            row.Item("PlHome_Font_Size") = 0

            row.Item("PlHome_Tecfit") = False

            row.Item("PlHome_Icon_Form") = 0

            row.Item("PlHome_Long_Sleeve_Badge_Left_Pos") = 0

            row.Item("PlHome_Short_Sleeve_Badge_Left_Pos") = 0

            row.Item("PlHome_Long_Sleeve_Badge_Right_Pos") = 0

            row.Item("PlHome_Short_Sleeve_Badge_Right_Pos") = 0
            '==== GK Away
            row.Item("GKAway3DModel") = 0
            ' Lire_Kits_OF2_2013 writes GK home, player home and player away values but not these
            ' GK away columns, so they keep the defaults set here.
            row.Item("GKAwayCollar") = 0
            row.Item("GKAwayFlag") = False
            row.Item("GKAwayBackNameLoc") = 0
            row.Item("GKAwayNameShape") = 0
            row.Item("GKAwayShortNumPos") = 0
            row.Item("GKAwayFrontNumPos") = 0
            row.Item("GKAwayShirtColor") = 0
            row.Item("GKAwayShortColor") = 0
            row.Item("GKAwaySocksColor") = 0
            row.Item("GKAwaySecondShirtColor") = 0
            row.Item("GKAwaySleeve") = 0

            row.Item("GKAwayBack_Num_Pos_LR") = 0

            row.Item("GKAwayBack_Num_Size") = 0

            row.Item("GKAwayFront_Num_Size") = 0

            row.Item("GKAwayFront_Num_Pos_UD") = 0

            row.Item("GKAwayFront_Num_Pos_LR") = 0

            row.Item("GKAwayShort_Num_Size") = 0

            row.Item("GKAwayShort_Num_Pos_LR") = 0

            row.Item("GKAwayShort_Num_Pos_UD") = 0

            row.Item("GKAway_Font_Pos") = 0

            row.Item("GKAway_Font_Size") = 0

            row.Item("GKAway_Tecfit") = False

            row.Item("GKAway_Icon_Form") = 0

            row.Item("GKAway_Long_Sleeve_Badge_Left_Pos") = 0

            row.Item("GKAway_Short_Sleeve_Badge_Left_Pos") = 0

            row.Item("GKAway_Long_Sleeve_Badge_Right_Pos") = 0

            row.Item("GKAway_Short_Sleeve_Badge_Right_Pos") = 0

            '=== Pl Away
            row.Item("PlAway3DModel") = 0
            row.Item("PlAwayCollar") = 0
            row.Item("PlAwayFlag") = False
            row.Item("PlAwayBackNameLoc") = 0
            row.Item("PlAwayNameShape") = 0
            row.Item("PlAwayShortNumPos") = 0
            row.Item("PlAwayFrontNumPos") = 0
            row.Item("PlAwayShirtColor") = 0
            row.Item("PlAwayShortColor") = 0
            row.Item("PlAwaySocksColor") = 0
            row.Item("PlAwaySecondShirtColor") = 0
            row.Item("PlAwaySleeve") = 0

            row.Item("PlAwayBack_Num_Pos_LR") = 0

            row.Item("PlAwayBack_Num_Size") = 0

            row.Item("PlAwayFront_Num_Size") = 0

            row.Item("PlAwayFront_Num_Pos_UD") = 0

            row.Item("PlAwayFront_Num_Pos_LR") = 0

            row.Item("PlAwayShort_Num_Size") = 0

            row.Item("PlAwayShort_Num_Pos_LR") = 0

            row.Item("PlAwayShort_Num_Pos_UD") = 0

            row.Item("PlAway_Font_Pos") = 0

            row.Item("PlAway_Font_Size") = 0

            row.Item("PlAway_Tecfit") = False

            row.Item("PlAway_Icon_Form") = 0

            row.Item("PlAway_Long_Sleeve_Badge_Left_Pos") = 0

            row.Item("PlAway_Short_Sleeve_Badge_Left_Pos") = 0

            row.Item("PlAway_Long_Sleeve_Badge_Right_Pos") = 0

            row.Item("PlAway_Short_Sleeve_Badge_Right_Pos") = 0

            '=== Team_Stadium
            row.Item("Team_Stadium_Name") = team_stadium_name13.Stadium_Name
            ' The activation flag comes from the team record, while the name itself comes from the
            ' separate stadium-name record.
            row.Item("Activ_Stadium_Name") = team13.Activ_Stadium_Name

            Main_Form.Table_Teams_2013_OF2.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Reads one kit record per team slot into the kits table, then copies that record's values
    ''' into the team row with the same ID.
    ''' </summary>
    Sub Lire_Kits_OF2_2013()
        '=====================================================================================================================
        ' Lecture des kits
        '=====================================================================================================================

        Main_Form.Table_Kits_2013_OF2.Clear()

        ReDim Kits_Data_OF2_2013((NB_Max_Teams_OF_2013 * Data_Kits_Lenght_2013) - 1)
        ' The whole kit region is copied once; slot i starts at byte i*Data_Kits_Lenght_2013 of
        ' this buffer.
        System.Buffer.BlockCopy(src_OF2013, Offset_OF_Kits_2013, Kits_Data_OF2_2013, 0, NB_Max_Teams_OF_2013 * Data_Kits_Lenght_2013)

        For i = 0 To NB_Max_Teams_OF_2013 - 1
            ReDim kits_OF2_2013(i)(Data_Kits_Lenght_2013 - 1)
            System.Buffer.BlockCopy(Kits_Data_OF2_2013, Data_Kits_Lenght_2013 * i, kits_OF2_2013(i), 0, Data_Kits_Lenght_2013)
            ' kits13 is reassigned per slot, so every kit property read below belongs to slot i.
            kits13.KitsData = kits_OF2_2013(i)
            row = Main_Form.Table_Kits_2013_OF2.NewRow


            ' Index = i makes this row's Index the slot number in kits_OF2_2013, which
            ' Find_Index_Kits_OF2 returns.
            row.Item("Index") = i
            row.Item("ID") = kits13.IDTeam
            Dim Team_index As String
            Dim Index_Team As Integer
            ' The lookup searches the teams table built by Lire_Teamname_OF2_2013. Run before it,
            ' or after it clears the table, and no team would be found.
            Team_index = Find_Index_Team_OF2_2013(kits13.IDTeam)

            ' The kit row is added whether or not a team matches.
            Main_Form.Table_Kits_2013_OF2.Rows.Add(row)


            ' A kit whose ID has no team row appears only in the kits table.
            If Team_index = "" Then
                '=== team not find  en DB is not edited 
            Else

                Index_Team = CInt(Team_index)

                ' Marks the team as having a kit record. The team row is addressed through its
                ' Index value, which equals its position.
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("ID_Kits") = kits13.IDTeam

                ' Of the four location and activation pairs, only the player-home pair is copied
                ' from the kit record. The other three keep the zeros from Lire_Teamname_OF2_2013.
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeLoc") = kits13.PlHomeLocation
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("ActivPlHome") = kits13.ActivPlHome

                '== Lecture GK Home Shirt
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome3DModel") = kits13.GKHome3DModel
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeCollar") = kits13.GKHomeCollar
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeFlag") = kits13.GKHomeFlag
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeBackNameLoc") = kits13.GKHomeBackNameLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeNameShape") = kits13.GKHomeNameShape
                ' The ShortNumPos and FrontNumPos columns are filled from the kit's ShortNumLoc
                ' and FrontNumLoc properties.
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeShortNumPos") = kits13.GKHomeShortNumLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeFrontNumPos") = kits13.GKHomeFrontNumLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeShirtColor") = kits13.GKHome_Shirt_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeShortColor") = kits13.GKHome_Short_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeSocksColor") = kits13.GKHome_Socks_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeSecondShirtColor") = kits13.GKHome_Shirt_Second_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeSleeve") = kits13.GKHomeSleeve

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeBack_Num_Pos_LR") = kits13.GKHomeBack_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeBack_Num_Size") = kits13.GKHomeBack_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeFront_Num_Size") = kits13.GKHomeFront_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeFront_Num_Pos_UD") = kits13.GKHomeFront_Num_Pos_UD

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeFront_Num_Pos_LR") = kits13.GKHomeFront_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeShort_Num_Size") = kits13.GKHomeShort_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeShort_Num_Pos_LR") = kits13.GKHomeShort_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHomeShort_Num_Pos_UD") = kits13.GKHomeShort_Num_Pos_UD

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Font_Pos") = kits13.GKHome_Font_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Font_Size") = kits13.GKHome_Font_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Tecfit") = kits13.GKHome_Tecfit

                ' The Icon_Form column takes the Icon_Formation property; the same pairing repeats
                ' for the player kits below.
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Icon_Form") = kits13.GKHome_Icon_Formation

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = kits13.GKHome_Long_Sleeve_Badge_Left_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = kits13.GKHome_Short_Sleeve_Badge_Left_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = kits13.GKHome_Long_Sleeve_Badge_Right_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = kits13.GKHome_Short_Sleeve_Badge_Right_Pos

                '== Lecture Pl Home Shirt
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome3DModel") = kits13.PlHome3DModel
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeCollar") = kits13.PlHomeCollar
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeFlag") = kits13.PlHomeFlag
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeBackNameLoc") = kits13.PlHomeBackNameLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeNameShape") = kits13.PlHomeNameShape
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeShortNumPos") = kits13.PlHomeShortNumLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeFrontNumPos") = kits13.PlHomeFrontNumLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeShirtColor") = kits13.PlHome_Shirt_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeShortColor") = kits13.PlHome_Short_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeSocksColor") = kits13.PlHome_Socks_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeSecondShirtColor") = kits13.PlHome_Shirt_Second_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeSleeve") = kits13.PlHomeSleeve

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeBack_Num_Pos_LR") = kits13.PlHomeBack_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeBack_Num_Size") = kits13.PlHomeBack_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeFront_Num_Size") = kits13.PlHomeFront_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeFront_Num_Pos_UD") = kits13.PlHomeFront_Num_Pos_UD

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeFront_Num_Pos_LR") = kits13.PlHomeFront_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeShort_Num_Size") = kits13.PlHomeShort_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeShort_Num_Pos_LR") = kits13.PlHomeShort_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHomeShort_Num_Pos_UD") = kits13.PlHomeShort_Num_Pos_UD

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Font_Pos") = kits13.PlHome_Font_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Font_Size") = kits13.PlHome_Font_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Tecfit") = kits13.PlHome_Tecfit

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Icon_Form") = kits13.PlHome_Icon_Formation

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Long_Sleeve_Badge_Left_Pos") = kits13.PlHome_Long_Sleeve_Badge_Left_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Short_Sleeve_Badge_Left_Pos") = kits13.PlHome_Short_Sleeve_Badge_Left_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Long_Sleeve_Badge_Right_Pos") = kits13.PlHome_Long_Sleeve_Badge_Right_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlHome_Short_Sleeve_Badge_Right_Pos") = kits13.PlHome_Short_Sleeve_Badge_Right_Pos

                '== Lecture Pl Away Shirt
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway3DModel") = kits13.PlAway3DModel
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayCollar") = kits13.PlAwayCollar
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayFlag") = kits13.PlAwayFlag
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayBackNameLoc") = kits13.PlAwayBackNameLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayNameShape") = kits13.PlAwayNameShape
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayShortNumPos") = kits13.PlAwayShortNumLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayFrontNumPos") = kits13.PlAwayFrontNumLoc
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayShirtColor") = kits13.PlAway_Shirt_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayShortColor") = kits13.PlAway_Short_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwaySocksColor") = kits13.PlAway_Socks_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwaySecondShirtColor") = kits13.PlAway_Shirt_Second_Color
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwaySleeve") = kits13.PlAwaySleeve

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayBack_Num_Pos_LR") = kits13.PlAwayBack_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayBack_Num_Size") = kits13.PlAwayBack_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayFront_Num_Size") = kits13.PlAwayFront_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayFront_Num_Pos_UD") = kits13.PlAwayFront_Num_Pos_UD

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayFront_Num_Pos_LR") = kits13.PlAwayFront_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayShort_Num_Size") = kits13.PlAwayShort_Num_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayShort_Num_Pos_LR") = kits13.PlAwayShort_Num_Pos_LR

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAwayShort_Num_Pos_UD") = kits13.PlAwayShort_Num_Pos_UD

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Font_Pos") = kits13.PlAway_Font_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Font_Size") = kits13.PlAway_Font_Size

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Tecfit") = kits13.PlAway_Tecfit

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Icon_Form") = kits13.PlAway_Icon_Formation

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = kits13.PlAway_Long_Sleeve_Badge_Left_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = kits13.PlAway_Short_Sleeve_Badge_Left_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = kits13.PlAway_Long_Sleeve_Badge_Right_Pos

                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = kits13.PlAway_Short_Sleeve_Badge_Right_Pos

            End If

        Next

    End Sub

    ''' <summary>
    ''' Reads one formation record per team slot into the formations table: names, set-piece takers,
    ''' tactic settings and four preset plans. Then it marks the matching team row's ID_Formation.
    ''' </summary>
    Sub Lire_Formations_OF2_2013()
        '=====================================================================================================================
        ' Lecture des formations
        '=====================================================================================================================

        Main_Form.Table_Formations_2013_OF2.Clear()

        ' The buffer holds all team slots back to back; slot i begins at byte
        ' i*Data_Formations_Lenght_2013.
        ReDim Formations_Data_OF2_2013((NB_Max_Teams_OF_2013 * Data_Formations_Lenght_2013) - 1)
        System.Buffer.BlockCopy(src_OF2013, Offset_OF_Formations_2013, Formations_Data_OF2_2013, 0, NB_Max_Teams_OF_2013 * Data_Formations_Lenght_2013)


        For i = 0 To NB_Max_Teams_OF_2013 - 1
            ReDim formation_OF2_2013(i)(Data_Formations_Lenght_2013 - 1)
            System.Buffer.BlockCopy(Formations_Data_OF2_2013, Data_Formations_Lenght_2013 * i, formation_OF2_2013(i), 0, Data_Formations_Lenght_2013)
            ' form13_OF is reassigned per slot, so every read below refers to slot i.
            form13_OF.formationData = formation_OF2_2013(i)
            row = Main_Form.Table_Formations_2013_OF2.NewRow


            row.Item("Index") = i
            row.Item("ID") = form13_OF.IDTeam
            Dim index_formation As String
            Dim Index_Team As Integer
            ' Team names are stored here too, as read from the formation record, apart from the
            ' ones in the teams table.
            row.Item("TeamName1") = form13_OF.TeamName
            row.Item("TeamName_French") = form13_OF.TeamName_French
            row.Item("TeamName_German") = form13_OF.TeamName_German
            row.Item("TeamName_Italian") = form13_OF.TeamName_Italian
            row.Item("TeamName_Spanish") = form13_OF.TeamName_Spanish
            row.Item("TeamName_Japanese") = form13_OF.TeamName_Japanese
            row.Item("TeamName_Korean") = form13_OF.TeamName_Korean
            row.Item("TeamName_Chinese") = form13_OF.TeamName_Chinese
            row.Item("TeamName_USA") = form13_OF.TeamName_USA
            row.Item("TeamName_Polish") = form13_OF.TeamName_Polish
            row.Item("TeamName_Portugues") = form13_OF.TeamName_Portugues
            row.Item("TeamName_Mexican") = form13_OF.TeamName_Mexican
            row.Item("TeamName_Russian") = form13_OF.TeamName_Russian
            row.Item("TeamName_Greek") = form13_OF.TeamName_Greek
            row.Item("TeamName_Swedish") = form13_OF.TeamName_Swedish
            row.Item("TeamName_Dutch") = form13_OF.TeamName_Dutch
            row.Item("TeamName_Brasilian") = form13_OF.TeamName_Brasilian
            row.Item("TeamName_Turkish") = form13_OF.TeamName_Turkish
            row.Item("TeamName_Unk") = form13_OF.TeamName_Unk
            row.Item("TeamName_Arabic") = form13_OF.TeamName_Arabic
            row.Item("TeamAbrev") = form13_OF.TeamAbrev
            ' Set-piece taker and captain values are stored exactly as read; no player lookup is
            ' made here.
            row.Item("FKL") = form13_OF.FKL
            row.Item("FKS") = form13_OF.FKS
            row.Item("FK2") = form13_OF.FK2
            row.Item("CKL") = form13_OF.CKL
            row.Item("CKR") = form13_OF.CKR
            row.Item("Pen") = form13_OF.Penalties
            row.Item("Cap") = form13_OF.Capitaine
            row.Item("Preset_Tactics_1") = form13_OF.Preset_Tactics_1
            row.Item("Preset_Tactics_2") = form13_OF.Preset_Tactics_2
            row.Item("Preset_Tactics_3") = form13_OF.Preset_Tactics_3
            row.Item("Preset_Tactics_4") = form13_OF.Preset_Tactics_4
            row.Item("Tactical_Assistance_Down") = form13_OF.Tactical_Assistance_Down
            row.Item("Tactical_Assistance_Up") = form13_OF.Tactical_Assistance_Up
            row.Item("Tactical_Assistance_Left") = form13_OF.Tactical_Assistance_Left
            row.Item("CB_Overlap") = form13_OF.CB_Overlap
            row.Item("Player_Join_Attack_1") = form13_OF.Player_Join_Attack_1
            row.Item("Player_Join_Attack_2") = form13_OF.Player_Join_Attack_2
            row.Item("Player_Join_Attack_3") = form13_OF.Player_Join_Attack_3
            ' Preset Tactics Plan 1
            row.Item("Player_Support_PT1") = form13_OF.Player_Support_PT1
            row.Item("Support_Range_PT1") = form13_OF.Support_Range_PT1
            row.Item("Position_Switch_PT1") = form13_OF.Position_Switch_PT1
            row.Item("Attacking_Style_PT1") = form13_OF.Attacking_Style_PT1
            row.Item("Pressing_PT1") = form13_OF.Pressing_PT1
            row.Item("Defensive_Line_PT1") = form13_OF.Defensive_Line_PT1
            row.Item("Compactness_PT1") = form13_OF.Compactness_PT1

            ' Preset Tactics Plan 2
            row.Item("Player_Support_PT2") = form13_OF.Player_Support_PT2
            row.Item("Support_Range_PT2") = form13_OF.Support_Range_PT2
            row.Item("Position_Switch_PT2") = form13_OF.Position_Switch_PT2
            row.Item("Attacking_Style_PT2") = form13_OF.Attacking_Style_PT2
            row.Item("Pressing_PT2") = form13_OF.Pressing_PT2
            row.Item("Defensive_Line_PT2") = form13_OF.Defensive_Line_PT2
            row.Item("Compactness_PT2") = form13_OF.Compactness_PT2

            ' Preset Tactics Plan 3
            row.Item("Player_Support_PT3") = form13_OF.Player_Support_PT3
            row.Item("Support_Range_PT3") = form13_OF.Support_Range_PT3
            row.Item("Position_Switch_PT3") = form13_OF.Position_Switch_PT3
            row.Item("Attacking_Style_PT3") = form13_OF.Attacking_Style_PT3
            row.Item("Pressing_PT3") = form13_OF.Pressing_PT3
            row.Item("Defensive_Line_PT3") = form13_OF.Defensive_Line_PT3
            row.Item("Compactness_PT3") = form13_OF.Compactness_PT3

            ' Preset Tactics Plan 4
            row.Item("Player_Support_PT4") = form13_OF.Player_Support_PT4
            row.Item("Support_Range_PT4") = form13_OF.Support_Range_PT4
            row.Item("Position_Switch_PT4") = form13_OF.Position_Switch_PT4
            row.Item("Attacking_Style_PT4") = form13_OF.Attacking_Style_PT4
            row.Item("Pressing_PT4") = form13_OF.Pressing_PT4
            row.Item("Defensive_Line_PT4") = form13_OF.Defensive_Line_PT4
            row.Item("Compactness_PT4") = form13_OF.Compactness_PT4

            ' The row is added before the team lookup, so a formation whose ID has no team row
            ' still appears in this table.
            Main_Form.Table_Formations_2013_OF2.Rows.Add(row)

            ' Same teams-table lookup as in the kit and roster readers, with the same dependency
            ' on Lire_Teamname_OF2_2013 having run.
            index_formation = Find_Index_Team_OF2_2013(form13_OF.IDTeam)

            If index_formation = "" Then
                '=== team not found : not edited
            Else
                Index_Team = CInt(index_formation)
                Main_Form.Table_Teams_2013_OF2.Rows(Index_Team).Item("ID_Formation") = form13_OF.IDTeam
            End If


        Next

    End Sub


    '-------------------------------------------------------------------------------------------------------------------------
    Sub FindPlayerInTeamAndClub_OF2_2013()
        ' A view over the players table. It is sorted by PlayerID below so that Find can locate a
        ' roster's player ID.
        Dim dv_players As New DataView
        Dim foundrows As Integer
        Dim strfindr As String
        Dim ID_team As Integer
        Dim Index_team As Integer
        Dim Index_rosters As Integer
        ' PlayerNumber holds the shirt number for the current roster slot.
        Dim id_player, PlayerNumber As Integer

        dv_players.Table = Main_Form.Table_Players_2013_OF2

        ' Walks the team rows in table order. If two teams in the same category list one player,
        ' the later team's values overwrite the earlier ones.
        For i = 0 To Main_Form.Table_Teams_2013_OF2.Rows.Count - 1
            ID_team = CInt(Main_Form.Table_Teams_2013_OF2.Rows(i).Item("ID"))
            Dim Team_index As String
            ' Returns the roster table's Index for this team ID, which is also the slot in
            ' rosters_OF2_2013 and numbers_OF2_2013, or an empty string.
            Team_index = Find_Index_Rosters_OF2_2013(ID_team)

            ' A team with no roster record assigns no players.
            If Team_index = "" Then
                '=== no roster for this team

            Else

                Index_rosters = CInt(Team_index)
                ' Order_Base, not the row position, decides the category below and is the value
                ' stored on the player.
                Index_team = CInt(Main_Form.Table_Teams_2013_OF2.Rows(i).Item("Order_Base"))

                ' 32 slots are read per team, so the roster part must hold at least 32 four-byte
                ' IDs and the numbers part at least 32 entries.
                For j = 0 To 31 'max 32 players per team

                    ' Slot j's player ID is the four-byte integer at offset 4*j; for example, slot
                    ' 3 is bytes 12 to 15 of the roster part.
                    id_player = BitConverter.ToInt32(rosters_OF2_2013(Index_rosters), 4 * j) 'play id
                    ' The number for slot j sits at the same position j in the numbers part, so an
                    ' ID and its number stay paired by slot.
                    PlayerNumber = numbers_OF2_2013(Index_rosters)(j) 'play numberw by team

                    ' IDs of 0 or below count as empty slots and are skipped.
                    If id_player > 0 Then
                        ' The sort is set on every pass; Find searches the sort column, here
                        ' PlayerID.
                        dv_players.Sort = "PlayerID"
                        ' Find returns the position within the sorted view, or -1 when no player
                        ' has this ID.
                        foundrows = dv_players.Find(id_player)

                        If foundrows >= 0 Then
                            ' The view position differs from the table position after sorting. The
                            ' Index column is read instead, because it equals the table row
                            ' position.
                            strfindr = dv_players.Item(foundrows)("Index").ToString
                            ' The first matching range wins. The order is national, then classic,
                            ' then club and extra club (both stored under Team), and anything else
                            ' under Other. For example, an Order_Base inside First_Club_2013 to
                            ' Last_Club_2013 sets Team and NumeroClub.
                            Select Case Index_team

                                Case 0 To Last_National_Team_2013
                                    ' The national team and its number are recorded separately
                                    ' from the club columns, so a player can carry both.
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("SelNat") = Index_team
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("NumeroSelNat") = PlayerNumber

                                Case (First_Classic_2013) To (Last_Classic_2013)
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("Classic") = Index_team
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("NumeroClassic") = PlayerNumber


                                Case (First_Club_2013) To (Last_Club_2013)
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("Team") = Index_team
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("NumeroClub") = PlayerNumber

                                Case (First_Extra_Club_2013) To (Last_Extra_Club_2013)
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("Team") = Index_team
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("NumeroClub") = PlayerNumber

                                ' Order_Base values outside all four ranges are stored in the
                                ' Other columns.
                                Case Else
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("Other") = Index_team
                                    Main_Form.Table_Players_2013_OF2.Rows(CType(strfindr, Integer)).Item("Numero_Other") = PlayerNumber

                            End Select


                        End If
                    End If
                Next

            End If

        Next

    End Sub

    ''' <summary>
    ''' Returns the teams-table Index of the first row whose ID equals ID_Team, as text, or an empty
    ''' string when none matches. Callers test for the empty string before CInt.
    ''' </summary>
    Function Find_Index_Team_OF2_2013(ByVal ID_Team As Integer) As String

        Dim orderteam_dv As New DataView
        orderteam_dv.Table = Main_Form.Table_Teams_2013_OF2

        Dim _ID As String = ID_Team.ToString
        ' The ID is compared against a quoted literal in the filter expression; for ID_Team 42 the
        ' filter reads ID =  '42' .
        orderteam_dv.RowFilter = "ID =  '" & _ID & "' "
        If orderteam_dv.Count = 0 Then

            Return ""

        Else

            ' Returns the Index column, not the view position. After a fresh read Index equals the
            ' row's position, so callers can pass it straight to Rows().
            Return CType(orderteam_dv(0)("Index"), Integer).ToString
        End If


    End Function

    ''' <summary>
    ''' Same lookup on the formations table, returning its Index as text or an empty string.
    ''' </summary>
    Function Find_Index_Formation_OF2_2013(ByVal ID_Team As Integer) As String

        Dim orderteam_dv As New DataView
        orderteam_dv.Table = Main_Form.Table_Formations_2013_OF2

        Dim _ID As String = ID_Team.ToString
        orderteam_dv.RowFilter = "ID =  '" & _ID & "' "
        If orderteam_dv.Count = 0 Then

            Return ""

        Else

            Return CType(orderteam_dv(0)("Index"), Integer).ToString
        End If


    End Function

    ''' <summary>
    ''' Same lookup on the rosters table. The Index returned is the slot of rosters_OF2_2013 and
    ''' numbers_OF2_2013 for that team.
    ''' </summary>
    Function Find_Index_Rosters_OF2_2013(ByVal ID_Team As Integer) As String

        Dim orderteam_dv As New DataView
        orderteam_dv.Table = Main_Form.Table_Rosters_2013_OF2

        Dim _ID As String = ID_Team.ToString
        orderteam_dv.RowFilter = "ID =  '" & _ID & "' "
        If orderteam_dv.Count = 0 Then

            Return ""
        Else

            Return CType(orderteam_dv(0)("Index"), Integer).ToString
        End If


    End Function

    ''' <summary>
    ''' Same lookup on the kits table; the Index returned is the kit slot in kits_OF2_2013.
    ''' </summary>
    Function Find_Index_Kits_OF2(ByVal ID_Team As Integer) As String

        Dim orderteam_dv As New DataView
        orderteam_dv.Table = Main_Form.Table_Kits_2013_OF2

        Dim _ID As String = ID_Team.ToString
        orderteam_dv.RowFilter = "ID =  '" & _ID & "' "
        If orderteam_dv.Count = 0 Then

            Return ""
        Else

            Return CType(orderteam_dv(0)("Index"), Integer).ToString
        End If


    End Function


    ''' <summary>
    ''' Resets five formation work tables to 32 blank rows each, with IDLigne 0 to 31, matching the
    ''' 32 roster slots read per team. It runs before any reader in a load.
    ''' </summary>
    Sub Remplir_Tables_Formations_OF2013()
        ' These tables are cleared first, so each holds exactly the 32 rows added below.
        Main_Form.TableFormationTMPImport_OF2_2013.Clear()
        Main_Form.TableShowOF2.Clear()
        Main_Form.TableFormationListPlayer_2013_OF2.Clear() 'Réinitialisation
        ' The OF1 work table is also emptied on an OF2 load, together with the OF2 tables.
        Main_Form.TableFormationTmpOF1_2013.Clear()
        Main_Form.TableFormationTmp_OF2_2013.Clear()
        '//////////////////////////////////////////////////////
        '// Remplir  Table Player In Formation List Simple   //
        '//////////////////////////////////////////////////////

        For i = 0 To 31

            ' Arow is reused for every table here; each pass points it at a fresh row before
            ' adding it.
            Arow = Main_Form.TableFormationListPlayer_2013_OF2.NewRow()
            Arow("IDJoueur") = 0
            Arow("N°") = 0
            Arow("Index") = 0

            ' IDLigne is the only column that varies between rows; it holds the slot number 0 to
            ' 31.
            Arow("IDLigne") = i
            Main_Form.TableFormationListPlayer_2013_OF2.Rows.Add(Arow)
        Next


        '//////////////////////////////////////////////////////
        '// Remplir  Table Formation Import Of2_2013  //
        '//////////////////////////////////////////////////////
        For i = 0 To 31
            Arow = Main_Form.TableFormationTMPImport_OF2_2013.NewRow()
            ' Every text column starts empty and every numeric column starts at 0, apart from the
            ' two set to &HFF below.
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0

            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0

            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0

            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            ' JoueurMontantAttaque2 and JoueurMontantAttaque3 start at &HFF, unlike the other
            ' numeric columns, which start at 0.
            Arow("JoueurMontantAttaque2") = &HFF
            Arow("JoueurMontantAttaque3") = &HFF
            Arow("RelinkID") = ""
            ' RelinkID and ActivCL start as empty strings rather than numbers.
            Arow("ActivCL") = ""
            ' Preset Tactics Plan 1
            Arow("PlayerSupport") = 0
            Arow("SupportRange") = 0
            Arow("PositionSwitch") = 0
            Arow("AttackingStyle") = 0
            Arow("Pressing") = 0
            Arow("DefensiveLine") = 0
            Arow("Compactness") = 0
            Arow("DefensiveStrategy") = 0
            ' Preset Tactics Plan 2
            Arow("PlayerSupportPA") = 0
            Arow("SupportRangePA") = 0
            Arow("PositionSwitchPA") = 0
            Arow("AttackingStylePA") = 0
            Arow("PressingPA") = 0
            Arow("DefensiveLinePA") = 0
            Arow("CompactnessPA") = 0
            Arow("DefensiveStrategyPA") = 0
            ' Preset Tactics Plan 3
            Arow("PlayerSupportPB") = 0
            Arow("SupportRangePB") = 0
            Arow("PositionSwitchPB") = 0
            Arow("AttackingStylePB") = 0
            Arow("PressingPB") = 0
            Arow("DefensiveLinePB") = 0
            Arow("CompactnessPB") = 0
            Arow("DefensiveStrategyPB") = 0
            Main_Form.TableFormationTMPImport_OF2_2013.Rows.Add(Arow)
        Next

        For i = 0 To 31
            ' This table keeps X, Y and position for each slot under four plans, PT1 to PT4, in
            ' separate column groups.
            Arow = Main_Form.TableFormationTmp_OF2_2013.NewRow()

            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0

            Arow("IDLigne") = i
            Arow("PositionEnre") = ""

            Arow("PlayerPositionX_PT1") = 0
            Arow("PlayerPositionY_PT1") = 0
            Arow("PlayerPosition_PT1") = 0

            Arow("PlayerPositionX_PT2") = 0
            Arow("PlayerPositionY_PT2") = 0
            Arow("PlayerPosition_PT2") = 0

            Arow("PlayerPositionX_PT3") = 0
            Arow("PlayerPositionY_PT3") = 0
            Arow("PlayerPosition_PT3") = 0

            Arow("PlayerPositionX_PT4") = 0
            Arow("PlayerPositionY_PT4") = 0
            Arow("PlayerPosition_PT4") = 0

            Main_Form.TableFormationTmp_OF2_2013.Rows.Add(Arow)
        Next


        '//////////////////////////////////////////////////////
        '// Remplir  Table Formation Tmp Of1_2013 //
        '//////////////////////////////////////////////////////
        For i = 0 To 31
            ' Column set differs from the OF2 import table: it adds AttackArrow, Defence and
            ' Marking per plan and has no preset-tactic columns.
            Arow = Main_Form.TableFormationTmpOF1_2013.NewRow()
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDJoueur") = 0

            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("AttackArrow") = 0
            Arow("Defence") = 0
            Arow("Marking") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("AttackArrowPA") = 0
            Arow("DefencePA") = 0
            Arow("MarkingPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("AttackArrowPB") = 0
            Arow("DefencePB") = 0
            Arow("MarkingPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0

            Main_Form.TableFormationTmpOF1_2013.Rows.Add(Arow)
        Next

        '//////////////////////////////////////////////////////
        '// Remplir  Table Formation Show
        '//////////////////////////////////////////////////////
        For i = 0 To 31
            ' Display table holding only name, player ID, index, number and slot per row.
            Arow = Main_Form.TableShowOF2.NewRow()
            Arow("Nom") = ""
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("N°") = 0
            Arow("IDLigne") = i
            Main_Form.TableShowOF2.Rows.Add(Arow)
        Next
    End Sub
#End Region

End Module
