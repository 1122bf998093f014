' Loads a PES 2008 option file into memory and into the two DataTables on Main_Form.
' Charger_OF2008 reads the file and accepts it only when its byte count equals OF2008_Lenght. It
' then stores the bytes in src_OF2008 and calls the player reader and the team reader. Both
' readers slice fixed-size records out of that shared buffer. Each reader clears its table first,
' keeps a copy of every record in the module-level arrays from Parametres_2008, and reuses the
' module field row for the row being filled.
Imports Be.Windows.Forms
Imports System.IO
Module PES2008_OF2

    ''' <summary>
    ''' Both readers share this as the row being built. It is reassigned with NewRow on every pass,
    ''' so no value carries over from one record to the next.
    ''' </summary>
    Dim row As DataRow

#Region "Chargement OF 2008"
    Public Sub Charger_OF2008(ByVal filename As String)
        ' A missing or locked file makes ReadAllBytes throw; nothing in this Sub catches it, so
        ' the exception reaches the caller and src_OF2008 is left as it was.
        Dim bytes As Byte() = File.ReadAllBytes(filename)

        ' The length is the only check on the content: a file of exactly 1223404 bytes is accepted
        ' whatever it holds, and anything shorter or longer is refused before any table is
        ' touched.
        Dim OFSize As String = bytes.Length
        If OFSize <> OF2008_Lenght Then
            MyLog.Write("Wrong file loaded", cLog.LEVEL._ERROR)
            MessageBox.Show("WRONG FILE" & Chr(10) & "The file is corrupted or open [PC] " & Original_OF_Name_2008, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MsgBox("The file should have : " & OF2008_Lenght & " octets")

            ' src_OF2008 still holds the last file that passed. The player and team tables keep
            ' whatever that load put in them.
            Exit Sub
        End If

        ' The buffer must be stored before the readers run, since both copy from src_OF2008 rather
        ' than from the local array; players are read first, then teams, and neither depends on
        ' the other's table.
        src_OF2008 = bytes
        Read_data_players_OF2008()
        Read_data_Teams_OF2008()
    End Sub
    Sub Read_data_players_OF2008()
        ' Clearing first keeps rows from an earlier load out of this one; rows are then added in
        ' record order, so the Index column matches the position in players_OF2008.
        Main_Form.Table_Players_2008.Clear()

        ' Reads 5459 records, 0 to 5458, each 168 bytes, laid end to end from
        ' Offset_OF_Players_2008. Record 2 starts at 288 + 2 * 168 = 624; the last starts at 288 +
        ' 916944 = 917232 and ends at 917400, inside a file of OF2008_Lenght bytes. Slots 5459 and
        ' above of the 8160-slot players_OF2008 are not written by this loop.
        For x As Integer = 0 To 5458

            ' A fresh 168-byte array per record, filled by BlockCopy, keeps players_OF2008(x)
            ' separate from src_OF2008, so changing the stored copy does not alter the loaded
            ' buffer.
            players_OF2008(x) = New Byte(167) {}
            Buffer.BlockCopy(src_OF2008, Offset_OF_Players_2008 + (168 * x), players_OF2008(x), 0, 168)


            Dim Player As New PESLib.Player.Player(players_OF2008(x), True)

            row = Main_Form.Table_Players_2008.NewRow

            row("Index") = x
            row("PlayerID") = Player.PlayerName.LongIndex
            row("Nom") = Player.PlayerName.Name
            row("NomDos") = Player.PlayerName.Shirts
            row("Commentaire") = Player.PlayerName.Commentary
            row("EspacementLettre") = Player.PlayerName.Spacing

            row("Nationalite") = Player.BasicSettings.Nationality
            row("Age") = Player.BasicSettings.Age
            row("Taille") = Player.Physique.Height
            row("Poids") = Player.Physique.Weight
            row("PiedFort") = Player.BasicSettings.StrongerFoot
            row("FrequenceBlessure") = Player.BasicSettings.Injury
            row("TypedeProgression") = Player.BasicSettings.GrowthType

            row("MouvDribble") = Player.Motion.Dribble
            row("CoupFranc") = Player.Motion.FK
            row("TirauBut") = Player.Motion.PK
            row("Degagement") = Player.Motion.DK
            row("Danseapresbut1") = Player.Motion.Goal1
            row("Danseapresbut2") = Player.Motion.Goal2

            row("Coteprefere") = Player.Position.FavoriteSide
            row("Positionenregistree") = Player.Position.Registered
            row("AV") = Player.Position.CF
            row("SA") = Player.Position.SS
            row("AI") = Player.Position.WF
            row("MO") = Player.Position.AM
            row("ML") = Player.Position.SM
            row("MC") = Player.Position.CM
            row("AL") = Player.Position.WB
            row("MdF") = Player.Position.DM
            row("AR") = Player.Position.SB
            row("SAC") = Player.Position.CB
            row("LAC") = Player.Position.SW
            row("GB") = Player.Position.GK

            row("Attaque") = Player.Ability.Attack
            row("Defense") = Player.Ability.Defense
            row("Equilibre") = Player.Ability.Body
            row("VitesseMaximum") = Player.Ability.TopSpeed
            row("ConditionPhysique") = Player.Ability.Stamina
            row("Acceleration") = Player.Ability.Acceleration
            row("Reaction") = Player.Ability.Response
            row("Agilite") = Player.Ability.Agility
            row("PrDribble") = Player.Ability.DribbleAcc
            row("VtDribble") = Player.Ability.DribbleSpeed
            row("PrPasseCourte") = Player.Ability.ShortPassAcc
            row("VtPasseCourte") = Player.Ability.ShortPassSpd
            row("PrPasseLongue") = Player.Ability.LongPassAcc
            row("VtPasseLongue") = Player.Ability.LongPassSpd
            row("PrecisionTir") = Player.Ability.ShotAcc
            row("PuissanceTir") = Player.Ability.ShotPower
            row("TechniqueTir") = Player.Ability.ShotTech
            row("PrecisionCF") = Player.Ability.FKAcc
            row("Effet") = Player.Ability.Swerve
            row("Tete") = Player.Ability.Header
            row("Detente") = Player.Ability.Jump
            row("Technique") = Player.Ability.Technique
            row("Agressivite") = Player.Ability.Aggression
            row("Mental") = Player.Ability.Mentality
            row("TechniqueGardien") = Player.Ability.GKSkill
            row("Jeud'equipe") = Player.Ability.Teamwork
            row("Endurance") = Player.Ability.Condition
            row("PrPiedFaible") = Player.Ability.WeakFootAccurancy
            row("FrPiedFaible") = Player.Ability.WeakFootFreq

            row("Dribble") = Player.SpecialAbilities.Dribbling
            row("Garderleballonendribble") = Player.SpecialAbilities.TacticalDribbling
            row("Placement") = Player.SpecialAbilities.Position
            row("Reflexe") = Player.SpecialAbilities.Reaction
            row("Leader") = Player.SpecialAbilities.Playmaking
            row("Passeur") = Player.SpecialAbilities.Passing
            row("Buteur") = Player.SpecialAbilities.Scoring
            row("Buteur1contre1") = Player.SpecialAbilities.Scoring1on1
            row("Joueurdepointe") = Player.SpecialAbilities.PostPlayer
            row("Lignes") = Player.SpecialAbilities.DFPositioning
            row("Tiraucentre") = Player.SpecialAbilities.LongShooting
            row("Cote") = Player.SpecialAbilities.Side
            row("Centre") = Player.SpecialAbilities.Centre
            row("Penalty") = Player.SpecialAbilities.Penalties
            row("Passesanscontrole") = Player.SpecialAbilities.OneTouchPass
            row("Exterieur") = Player.SpecialAbilities.Outside
            row("Marquage") = Player.SpecialAbilities.Marking
            row("TacleGlisse") = Player.SpecialAbilities.SlideTackle
            row("Couverture") = Player.SpecialAbilities.Covering
            row("Defenseenligne") = Player.SpecialAbilities.DFControl
            row("Gardiensurpenalty") = Player.SpecialAbilities.PenaltyStopper
            row("Gardien1contre1") = Player.SpecialAbilities.Stopper1on1
            row("ToucheLongue") = Player.SpecialAbilities.LongThrow

            ' SelNat, Team, Other and Other2 get -1 and the two Numero columns a single space;
            ' none of these six is read from the player record.
            row("SelNat") = -1
            row("Team") = -1
            row("Other") = -1
            row("NumeroClub") = " "
            row("NumeroSelNat") = " "
            row("Other2") = -1


            row("Boots") = Player.Accessories.Boot
            row("Gloves") = Player.Accessories.Gloves
            row("HairSlot") = Player.Appearance.HairSlot
            row("FaceSlot") = Player.Appearance.FaceSlot
            ' Activation is stored as text: Hex gives the byte in upper-case hexadecimal without
            ' padding, so 42 becomes "2A" and 5 becomes "5".
            row("Activation") = Hex(players_OF2008(x).GetValue(111))
            row("LinkingHair") = Player.Appearance.hasLinkedHair
            row("LinkingFace") = Player.Appearance.hasLinkedFace
            row("FaceMode") = Player.Appearance.FaceMode
            row("CRonaldoDribble") = Player.Motion.CRonaldoDribble
            row("FlipFlapDribble") = Player.Motion.FlipFlap
            row("PlayerType") = Player.PlayerName.PlayerType
            row("FBR") = Player.Accessories.FriendshipBraceletRight
            row("CFBR") = Player.Accessories.FriendshipBraceletRightColour
            row("FBL") = Player.Accessories.FriendshipBraceletLeft
            row("CFBL") = Player.Accessories.FriendshipBraceletLeftColour
            row("WBR") = Player.Accessories.WristbandRight
            row("CWBR") = Player.Accessories.WristbandRightColour
            row("WBL") = Player.Accessories.WristbandLeft
            row("CWBL") = Player.Accessories.WristbandLeftColour
            row("UnderShort") = Player.Accessories.UnderShorts
            row("ColorUnderShort") = Player.Accessories.UnderShortsColour
            row("Tape") = Player.Accessories.Tape
            row("UniformSocks") = Player.Accessories.UniformSock
            row("UniformSleeves") = Player.Accessories.UniformSleeves
            row("NeckLength") = Player.Physique.NeckLength
            row("NeckWidth") = Player.Physique.NeckWidth
            row("ShoulderHeight") = Player.Physique.ShoulderHeight
            row("ShoulderWidth") = Player.Physique.ShoulderWidth
            row("Chest") = Player.Physique.Chest
            row("Waist") = Player.Physique.Waist
            row("Arm") = Player.Physique.Arm
            row("LegCirc") = Player.Physique.LegCircumference
            row("Calf") = Player.Physique.Calf
            row("LegLength") = Player.Physique.LegLength
            row("HeadLength") = Player.Physique.HeadLength
            row("HeadWidth") = Player.Physique.HeadWidth
            row("HeadDepth") = Player.Physique.HeadDepth
            row("SkinColor") = Player.Appearance.Base.SkinColor
            ' The texture has no field in the 2008 record class: bits 5-7 of byte 149 plus one, as
            ' Player09 reads it at byte 197, 48 bytes later in its record.
            row("SkinTexture") = players_OF2008(x)(149) \ 32 + 1
            ' The three kit-server columns are always empty strings after a load; nothing in the
            ' record feeds them.
            row("FaceKitserver") = ""
            row("HairKitserver") = ""
            row("BootKitserver") = ""

            Main_Form.Table_Players_2008.Rows.Add(row)
        Next
    End Sub
    Sub Read_data_Teams_OF2008()
        ' Same pattern as the players: the table is cleared, then 225 records, 0 to 224, of
        ' Data_TeamNames_Lenght_2008 (148) bytes are copied from Offset_OF_TeamsNames_2008 into
        ' nations_OF2008, one row each. Team 3 starts at &H11F290 + 3 * 148 = &H11F44C.
        Main_Form.Table_Teams_2008.Clear()

        Dim enc As New System.Text.UTF8Encoding
        Dim str As String
        For x As Integer = 0 To 224
            nations_OF2008(x) = New Byte(Data_TeamNames_Lenght_2008 - 1) {}
            Buffer.BlockCopy(src_OF2008, Offset_OF_TeamsNames_2008 + (Data_TeamNames_Lenght_2008 * x), nations_OF2008(x), 0, Data_TeamNames_Lenght_2008)
            row = Main_Form.Table_Teams_2008.NewRow

            ' Names are fixed 29-byte (&H1D) fields, cut at the first NUL so the padding does not
            ' reach the cell. A multi-byte character cut at the field end decodes as U+FFFD.
            str = enc.GetString(nations_OF2008(x), 0, &H1D).Split(Chr(0))(0)
            row("TeamName1") = str
            ' The second name uses the same 29-byte width at offset &H46 (70). A field with no NUL
            ' comes back as the whole 29-byte text, and a field starting with NUL gives an empty
            ' string.
            str = enc.GetString(nations_OF2008(x), &H46, &H1D).Split(Chr(0))(0)
            row("TeamName2") = str
            ' The abbreviation is three bytes at &H8C (140); a three-letter code fills it with no
            ' NUL, so the Split leaves it whole.
            str = enc.GetString(nations_OF2008(x), &H8C, 3).Split(Chr(0))(0)
            row("TeamAbrev") = str
            ' The stadium number is the 4 bytes at &H90 to &H93 (144 to 147), the last four of the
            ' 148-byte record. It is read as a signed Int32 in the machine's byte order, which is
            ' little-endian on x86 and x64.
            row("Stadium") = BitConverter.ToInt32(nations_OF2008(x), &H90)

            Main_Form.Table_Teams_2008.Rows.Add(row)
        Next

    End Sub

#End Region


End Module
