' Loads a player edit file into memory and turns each fixed-size player record into a row of
' Main_Form.Table_Players_2010. Charger_OF2010 reads the whole file and refuses it unless its size
' equals OF2010_Lenght. If the size matches, it stores the bytes in the shared src_OF2010 buffer
' and calls Read_data_players_OF2010. That routine slices the player block of src_OF2010 into
' players_OF2010, points the shared pl10 object at each slice in turn, and copies its properties
' into named table columns. Both routines depend on offsets, counts and shared objects from
' Parametres_2010, and the second expects src_OF2010 to have been filled by the first.
Imports System.IO
Module PES2010_OF2

    ''' <summary>
    ''' Reused by the loop below, this field holds only the row being filled; each pass replaces it
    ''' with a fresh row from NewRow before Rows.Add.
    ''' </summary>
    Dim row As DataRow

    Public Sub Charger_OF2010(filename As String)

        ' The whole file is read at once, so a missing or unreadable path throws here, before any
        ' shared state is changed.
        Dim bytes As Byte() = File.ReadAllBytes(filename)

        Dim s As String = CStr(bytes.Length)

        ' The size check is the only validation: any file whose length is not 5260168 bytes is
        ' refused. Passing it also means the player block copied later, ending at byte 1795616,
        ' lies inside the buffer.
        If s <> OF2010_Lenght Then
            ' On a wrong size the error is logged and two dialogs follow one after another:
            ' MessageBox with the expected file name, then MsgBox with the expected byte count.
            MyLog.Write(("Wrong file loaded"), cLog.LEVEL._ERROR) : MessageBox.Show("WRONG FILE" & vbLf & "The file is corrupted or open [PC] " & Original_OF_Name_2010, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error) : MsgBox("The file should have : " & OF2010_Lenght & " octets")
            ' Returning here leaves src_OF2010 and the player table as they were, so a file loaded
            ' earlier stays in use.
            Exit Sub
        End If

        ' This must happen before the read routine runs, because Read_data_players_OF2010 takes
        ' its bytes from this shared field rather than from a parameter; if src_OF2010 were still
        ' Nothing, Buffer.BlockCopy would throw.
        src_OF2010 = bytes
        Read_data_players_OF2010()

    End Sub

    Public Sub Read_data_players_OF2010()

        ' Clearing first makes a reload replace the rows instead of appending another 8160.
        Main_Form.Table_Players_2010.Clear()

        ' Every slot is read, including unused ones.
        For k As Integer = 0 To NB_Max_Players_OF_2010 - 1
            ' A fresh 220-byte buffer for each record, so record buffers never share storage.
            ReDim players_OF2010(k)(Data_Players_Lenght_2010 - 1)
            ' Offset_OF_Players_2010 is 416 and Data_Players_Lenght_2010 220. For example, record
            ' 1 starts at 636 and record 8159 at 1795396.
            Buffer.BlockCopy(src_OF2010, Offset_OF_Players_2010 + (Data_Players_Lenght_2010 * k), players_OF2010(k), 0, Data_Players_Lenght_2010)
            ' pl10 is one Player10 instance shared module-wide, and it is pointed at record k
            ' before any of its properties is read; this assignment must stay ahead of the column
            ' reads below.
            pl10.playerData = players_OF2010(k)

            ' NewRow takes its columns from the table schema, so every column name used below must
            ' exist in Table_Players_2010 or the indexer throws.
            row = Main_Form.Table_Players_2010.NewRow()
            ' Index keeps the slot number, which links the row back to its bytes: slot k starts at
            ' 416 + 220 × k in src_OF2010, so slot 10 starts at 2616.
            row("Index") = k
            row("PlayerID") = pl10.PlayedID
            row("Nom") = pl10.PlayerName
            row("NomDos") = pl10.ShirtName
            row("Commentaire") = pl10.CallName
            row("EspacementLettre") = pl10.Spacing
            row("Nationalite") = pl10.Nationality
            row("Age") = pl10.Age
            row("Taille") = pl10.Height
            row("Poids") = pl10.Weight
            row("PiedFort") = pl10.StrongerFoot
            row("FrequenceBlessure") = pl10.Injury
            row("TypedeProgression") = pl10.GrowthType
            row("MouvDribble") = pl10.DribblingStyle
            row("CoupFranc") = pl10.FreeKickStyle
            row("TirauBut") = pl10.PenaltyKickStyle
            row("Degagement") = pl10.DropKickStyle
            row("Danseapresbut1") = pl10.GoalCelebration1
            row("Danseapresbut2") = pl10.GoalCelebration2
            row("Coteprefere") = pl10.FavouredSide
            row("Positionenregistree") = pl10.Registered

            ' The twelve columns AV through GB take the properties CF through GK; column keys and
            ' property names differ, so changing one pairing means editing both sides.
            row("AV") = pl10.CF
            row("SA") = pl10.SS
            row("AI") = pl10.WF
            row("MO") = pl10.AMF
            row("ML") = pl10.SMF
            row("MC") = pl10.CMF
            row("AL") = pl10.WB
            row("MdF") = pl10.DMF
            row("AR") = pl10.SB
            row("SAC") = pl10.CB
            row("LAC") = pl10.CWP
            row("GB") = pl10.GK

            row("Attaque") = pl10.Attack
            row("Defense") = pl10.Defence
            row("Equilibre") = pl10.BodyBalance
            row("VitesseMaximum") = pl10.TopSpeed
            row("ConditionPhysique") = pl10.Stamina
            row("Acceleration") = pl10.Acceleration
            row("Reaction") = pl10.Response
            row("Agilite") = pl10.Agility
            row("PrDribble") = pl10.DribbleAcc
            row("VtDribble") = pl10.DribbleSpeed
            row("PrPasseCourte") = pl10.ShortPassAcc
            row("VtPasseCourte") = pl10.ShortPassSpeed
            row("PrPasseLongue") = pl10.LongPassAcc
            row("VtPasseLongue") = pl10.LongPassSpeed
            row("PrecisionTir") = pl10.ShootAcc
            row("PuissanceTir") = pl10.ShootPower
            row("TechniqueTir") = pl10.ShootTechnique
            row("PrecisionCF") = pl10.FKAcc
            row("Effet") = pl10.Swerve
            row("Tete") = pl10.Header
            row("Detente") = pl10.Jump
            row("Technique") = pl10.Technique
            row("Agressivite") = pl10.Aggression
            row("Mental") = pl10.Mentality
            row("TechniqueGardien") = pl10.GKSkill
            row("Jeud'equipe") = pl10.TeamWork
            row("Endurance") = pl10.ConditionFitness
            row("PrPiedFaible") = pl10.WeakFootAcc
            row("FrPiedFaible") = pl10.WeakFootFreq
            row("Dribble") = pl10.Dribbling
            row("Garderleballonendribble") = pl10.TacticalDribbling
            row("Placement") = pl10.Positionning
            row("Reflexe") = pl10.Reaction
            row("Leader") = pl10.Playmaking
            row("Passeur") = pl10.Passing
            row("Buteur") = pl10.Scoring
            row("Buteur1contre1") = pl10.Shot1on1
            row("Joueurdepointe") = pl10.PostPlayer
            row("Lignes") = pl10.DFPositionning
            row("Tiraucentre") = pl10.ShootFromDistance
            row("Cote") = pl10.Side
            row("Centre") = pl10.Centre
            row("Penalty") = pl10.Penalties
            row("Passesanscontrole") = pl10.OneTouchPass
            row("Exterieur") = pl10.OutsideOfTheBoot
            row("Marquage") = pl10.Marking
            row("TacleGlisse") = pl10.SlidingTackle
            row("Couverture") = pl10.Covering
            row("Defenseenligne") = pl10.DFControl
            row("Gardiensurpenalty") = pl10.PenaltyStopper
            row("Gardien1contre1") = pl10.Stopper1on1
            row("ToucheLongue") = pl10.LongThrow

            ' Team membership is not taken from the player record; every row starts with -1 in
            ' these four team columns.
            row("SelNat") = -1
            row("Team") = -1
            row("Other") = -1
            row("Classic") = -1

            ' Likewise, every row's four shirt-number columns start as a single space.
            row("NumeroClub") = " "
            row("NumeroSelNat") = " "
            row("NumeroClassic") = " "
            row("Numero_Other") = " "

            row("HairSlot") = pl10.HairSlot
            row("FaceSlot") = pl10.FaceSlot
            row("Activation") = pl10.Activation
            row("LinkingHair") = pl10.HasLinkedHair
            row("LinkingFace") = pl10.HasLinkedFace
            row("FaceMode") = pl10.FaceMode

            row("CRonaldoDribble") = pl10.CR7
            row("FlipFlapDribble") = pl10.FlipFlap
            row("PlayerType") = pl10.PlayedType

            row("Boots") = pl10.Boot
            row("Gloves") = pl10.Gloves
            row("FBR") = pl10.FriendshipBraceletRight
            row("CFBR") = pl10.FriendshipBraceletRightColour
            row("FBL") = pl10.FriendshipBraceletLeft
            row("CFBL") = pl10.FriendshipBraceletLeftColour
            row("WBR") = pl10.WristbandRight
            row("CWBR") = pl10.WristbandRightColour
            row("WBL") = pl10.WristbandLeft
            row("CWBL") = pl10.WristbandLeftColour

            row("UnderShort") = pl10.Undershorts
            row("ColorUnderShort") = pl10.UndershortsColour
            row("Tape") = pl10.Tape
            row("UniformSocks") = pl10.UniformSocks
            row("UniformSleeves") = pl10.UniformSleeves
            row("Eye_Colour1") = pl10.EyesColor1
            row("Eye_Colour2") = pl10.EyesColor2
            row("SkinColor") = pl10.SkinColor
            row("SkinTexture") = pl10.SkinTexture

            row("FaceKitserver") = pl10.FirstID
            row("HairKitserver") = pl10.FakeID
            row("BootKitserver") = pl10.ActivationDefault
            row("ActiveCallname") = pl10.ActiveCallname
            row("Reputation") = pl10.Reputation

            row("ChipBall") = pl10.Chip_Ball
            row("SpecialStepOver") = pl10.Special_Step_Over
            row("CruyffTurn") = pl10.Cruyff_Turn
            row("OneFootedRoulette") = pl10.One_Footed_Roulette
            row("ClassicalRoulette") = pl10.Classical_Roulette
            row("SpecialCurling") = pl10.Special_Curling_Shot

            row("Attack_Level") = pl10.Attack_Level
            row("S21") = pl10.S21
            row("P01") = pl10.P01
            row("P02") = pl10.P02
            row("P03") = pl10.P03
            row("P04") = pl10.P04
            row("P05") = pl10.P05

            row("P06") = pl10.P06
            row("P07") = pl10.P07
            row("P08") = pl10.P08
            row("P09") = pl10.P09
            row("P10") = pl10.P10
            row("P11") = pl10.P11
            row("P12") = pl10.P12
            row("P13") = pl10.P13

            row("P14") = pl10.P14
            row("P15") = pl10.P15
            row("P16") = pl10.P16
            row("P17") = pl10.P17
            row("P18") = pl10.P18
            row("P19") = pl10.P19
            row("P20") = pl10.P20
            row("P21") = pl10.P21

            row("Untucked") = pl10.Untucked_shirt
            row("Tight_kit") = pl10.Tight_Kit

            ' The row joins the table only after all its columns are set. After 8160 passes the
            ' table holds one row per slot, in slot order.
            Main_Form.Table_Players_2010.Rows.Add(row)

        Next

    End Sub

End Module
