' Loads a PES2009 option file into memory and fills the editor's player and team-name tables from
' it. Charger_OF2009 accepts a file only if its byte count equals OF2009_Lenght. It then stores
' the bytes in the shared src_OF2009 buffer and fills the player table. Read_data_teams_OF2009 is
' a separate call that reads the same buffer, so its rows match the file only after a successful
' load. Both readers copy fixed-size records out of src_OF2009 into the shared per-record arrays,
' decode them and add one DataRow per record, reusing the module-level row field.
Imports System.IO
Imports PES2009Lib
Module PES2009_OF29

    ''' <summary>
    ''' Both readers share this field. Each loop pass replaces it with a fresh NewRow before filling
    ''' it, so no values carry over from one record to the next.
    ''' </summary>
    Dim row As DataRow

    Public Sub Charger_OF2009(ByVal filename As String)

        ' The whole file is read before the size check. On rejection, src_OF2009 keeps its earlier
        ' bytes, and the tables keep their earlier rows.
        Dim bytes As Byte() = File.ReadAllBytes(filename)

        ' The length is held as a String and compared with the Integer OF2009_Lenght. A file of
        ' 3747600 bytes passes; one of 3747599 bytes takes the rejection branch.
        Dim value As String = bytes.Length

        If value <> OF2009_Lenght Then

            MyLog.Write("Wrong file loaded", cLog.LEVEL._ERROR)
            MessageBox.Show("WRONG FILE" + Chr(10) + "The file is corrupted or open [PC] " + Original_OF_Name_2009, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MsgBox("The file should have : " & OF2009_Lenght & " octets")
            Exit Sub

        End If

        ' This line is reached only when the size is accepted, so the offsets both readers use
        ' later fall inside a buffer of 3747600 bytes.
        src_OF2009 = bytes
        ' Only the player table is refreshed here; Table_Teams_2009 changes only when
        ' Read_data_teams_OF2009 runs.
        Read_data_players_OF2009()

    End Sub

    Public Sub Read_data_players_OF2009()

        ' Clearing first keeps a reload from appending a second set of 6660 rows.
        Main_Form.Table_Players_2009.Clear()

        ' NB_Max_Players_OF2009 (6660) records, matching the players_OF2009 slots.
        For i As Integer = 0 To NB_Max_Players_OF2009 - 1


            ' An upper bound of 0xD7 gives a new 216-byte array for this slot, replacing whatever
            ' the slot held before.
            ReDim players_OF2009(i)(&HD7)

            ' Records are 216 bytes (0xD8) starting at 0x120 (288). Record 1 starts at 288 + 216 =
            ' 504, and record 6659 ends at byte 1438848, inside the accepted size. These literals
            ' do not depend on Offset_OF_Players_2009 (416) or Data_Players_Lenght_2009 (220), so
            ' changing those constants does not move this read.
            Buffer.BlockCopy(src_OF2009, &H120 + &HD8 * i, players_OF2009(i), 0, &HD8)

            ' pl09 is the one shared Player09 instance; it is given this record so that every
            ' property read below decodes this record.
            pl09.playerData = players_OF2009(i)

            row = Main_Form.Table_Players_2009.NewRow

            row("Index") = i
            row("PlayerID") = pl09.PlayedID
            row("Nom") = pl09.PlayerName
            row("NomDos") = pl09.ShirtName
            row("Commentaire") = pl09.CallName
            row("EspacementLettre") = pl09.Spacing
            row("Nationalite") = pl09.Nationality
            row("Age") = pl09.Age
            row("Taille") = pl09.Height
            row("Poids") = pl09.Weight
            row("PiedFort") = pl09.StrongerFoot
            row("FrequenceBlessure") = pl09.Injury
            row("TypedeProgression") = pl09.GrowthType
            row("MouvDribble") = pl09.DribblingStyle
            row("CoupFranc") = pl09.FreeKickStyle
            row("TirauBut") = pl09.PenaltyKickStyle
            row("Degagement") = pl09.DropKickStyle
            row("Danseapresbut1") = pl09.GoalCelebration1
            row("Danseapresbut2") = pl09.GoalCelebration2
            row("Coteprefere") = pl09.FavouredSide
            row("Positionenregistree") = pl09.Registered
            row("AV") = pl09.CF
            row("SA") = pl09.SS
            row("AI") = pl09.WF
            row("MO") = pl09.AMF
            row("ML") = pl09.SMF
            row("MC") = pl09.CMF
            row("AL") = pl09.WB
            row("MdF") = pl09.DMF
            row("AR") = pl09.SB
            row("SAC") = pl09.CB
            row("LAC") = pl09.CWP
            row("GB") = pl09.GK
            row("Attaque") = pl09.Attack
            row("Defense") = pl09.Defence
            row("Equilibre") = pl09.BodyBalance
            row("VitesseMaximum") = pl09.TopSpeed
            row("ConditionPhysique") = pl09.Stamina
            row("Acceleration") = pl09.Acceleration
            row("Reaction") = pl09.Response
            row("Agilite") = pl09.Agility
            row("PrDribble") = pl09.DribbleAcc
            row("VtDribble") = pl09.DribbleSpeed
            row("PrPasseCourte") = pl09.ShortPassAcc
            row("VtPasseCourte") = pl09.ShortPassSpeed
            row("PrPasseLongue") = pl09.LongPassAcc
            row("VtPasseLongue") = pl09.LongPassSpeed
            row("PrecisionTir") = pl09.ShootAcc
            row("PuissanceTir") = pl09.ShootPower
            row("TechniqueTir") = pl09.ShootTechnique
            row("PrecisionCF") = pl09.FKAcc
            row("Effet") = pl09.Swerve
            row("Tete") = pl09.Header
            row("Detente") = pl09.Jump
            row("Technique") = pl09.Technique
            row("Agressivite") = pl09.Aggression
            row("Mental") = pl09.Mentality
            row("TechniqueGardien") = pl09.GKSkill
            row("Jeud'equipe") = pl09.TeamWork
            row("Endurance") = pl09.ConditionFitness
            row("PrPiedFaible") = pl09.WeakFootAcc
            row("FrPiedFaible") = pl09.WeakFootFreq
            row("Dribble") = pl09.Dribbling
            row("Garderleballonendribble") = pl09.TacticalDribbling
            row("Placement") = pl09.Positionning
            row("Reflexe") = pl09.Reaction
            row("Leader") = pl09.Playmaking
            row("Passeur") = pl09.Passing
            row("Buteur") = pl09.Scoring
            row("Buteur1contre1") = pl09.Shot1on1
            row("Joueurdepointe") = pl09.PostPlayer
            row("Lignes") = pl09.DFPositionning
            row("Tiraucentre") = pl09.ShootFromDistance
            row("Cote") = pl09.Side
            row("Centre") = pl09.Centre
            row("Penalty") = pl09.Penalties
            row("Passesanscontrole") = pl09.OneTouchPass
            row("Exterieur") = pl09.OutsideOfTheBoot
            row("Marquage") = pl09.Marking
            row("TacleGlisse") = pl09.SlidingTackle
            row("Couverture") = pl09.Covering
            row("Defenseenligne") = pl09.DFControl
            row("Gardiensurpenalty") = pl09.PenaltyStopper
            row("Gardien1contre1") = pl09.Stopper1on1
            row("ToucheLongue") = pl09.LongThrow
            ' These five columns are not taken from the record; they get fixed values of -1 and a
            ' single space here.
            row("SelNat") = -1
            row("Team") = -1
            row("Other") = -1
            row("NumeroClub") = " "
            row("NumeroSelNat") = " "
            row("Boots") = pl09.Boot
            row("Gloves") = pl09.Gloves
            row("FaceSlot") = pl09.FaceSlot
            row("HairSlot") = pl09.HairSlot
            row("Activation") = pl09.Activation
            row("LinkingHair") = pl09.HasLinkedHair
            row("LinkingFace") = pl09.HasLinkedFace
            row("FaceMode") = pl09.FaceMode
            row("CRonaldoDribble") = pl09.CR7
            row("FlipFlapDribble") = pl09.FlipFlap
            row("PlayerType") = pl09.PlayedType
            row("FBR") = pl09.FriendshipBraceletRight
            row("CFBR") = pl09.FriendshipBraceletRightColour
            row("FBL") = pl09.FriendshipBraceletLeft
            row("CFBL") = pl09.FriendshipBraceletLeftColour
            row("WBR") = pl09.WristbandRight
            row("CWBR") = pl09.WristbandRightColour
            row("WBL") = pl09.WristbandLeft
            row("CWBL") = pl09.WristbandLeftColour
            row("UnderShort") = pl09.Undershorts
            row("ColorUnderShort") = pl09.UndershortsColour
            row("Tape") = pl09.Tape
            row("UniformSocks") = pl09.UniformSocks
            row("UniformSleeves") = pl09.UniformSleeves
            row("SkinColor") = pl09.SkinColor
            row("SkinTexture") = pl09.SkinTexture
            row("FaceKitserver") = pl09.FirstID
            row("HairKitserver") = pl09.FakeID
            row("BootKitserver") = pl09.ActivationDefault
            row("ActiveCallname") = pl09.ActiveCallname
            row("Reputation") = pl09.Reputation
            row("ChipBall") = pl09.Chip_Ball
            row("SpecialStepOver") = pl09.Special_Step_Over
            row("CruyffTurn") = pl09.Cruyff_Turn
            row("OneFootedRoulette") = pl09.One_Footed_Roulette
            row("ClassicalRoulette") = pl09.Classical_Roulette
            row("SpecialCurling") = pl09.Special_Curling_Shot
            Main_Form.Table_Players_2009.Rows.Add(row)

        Next


    End Sub

    Public Sub Read_data_teams_OF2009()

        ' This clears the table the same way as the player table, so a repeat call replaces rows
        ' rather than adding them.
        Main_Form.Table_Teams_2009.Clear()
        Dim utf As System.Text.UTF8Encoding = New System.Text.UTF8Encoding()

        ' This reads 225 records (0 to 224), fewer than the 400 slots of nations_OF2009, so slots
        ' 225 to 399 keep whatever they held.
        For K As Integer = 0 To 224

            ReDim nations_OF2009(K)(Data_TeamNames_Lenght_2009 - 1)

            ' Record K starts at 2774816 + 1140 * K. K = 1 starts at 2775956, and K = 224 ends at
            ' 3031316.
            Buffer.BlockCopy(src_OF2009, Offset_OF_TeamsNames_2009 + Data_TeamNames_Lenght_2009 * K, nations_OF2009(K), 0, Data_TeamNames_Lenght_2009)

            row = Main_Form.Table_Teams_2009.NewRow

            ' Same offsets as Team08's name fields. Like Team08's getters, these strings are
            ' cut at the first NUL, so the cells do not keep the zero padding.
            row("TeamName1") = utf.GetString(nations_OF2009(K), &H0, &H1D).Split(Chr(0))(0)
            row("TeamName2") = utf.GetString(nations_OF2009(K), &H46, &H1D).Split(Chr(0))(0)
            row("TeamAbrev") = utf.GetString(nations_OF2009(K), &H8C, &H3).Split(Chr(0))(0)

            ' The cell is built from the four bytes at 0x90 in machine byte order, the bytes
            ' Team08 exposes as IDTeam and IDLogo; Team08 reads its Stadium from the single byte
            ' at 0x9A.
            row("Stadium") = BitConverter.ToInt32(nations_OF2009(K), &H90)


            Main_Form.Table_Teams_2009.Rows.Add(row)

        Next


    End Sub

End Module
