Partial Public Class Players_2013_Form
    Inherits Form

    ''' <summary>
    ''' Fills row index of Main_Form.Table_Players_2013 from one older-format player record in
    ''' source. Columns not named below keep whatever the row already held. So does any column whose
    ''' Select Case matches no branch. Rows(index) must already exist, and every column name used
    ''' must be in the table. Otherwise DataRow access throws partway through, and the columns
    ''' written before that point stay written.
    ''' </summary>
    Private Sub LireDataPlayer_2011(ByVal source() As Byte, ByVal index As Integer)

        ' Every pl11 property read below depends on this assignment, so it has to stay first.
        pl11.playerData = source
        ' Each assignment below looks the row up again by index, so every write lands in the same
        ' DataRow. PlayerName, ShirtName and Spacing are copied with no trimming or length check
        ' in this method.
        Main_Form.Table_Players_2013.Rows(index).Item("Nom") = pl11.PlayerName
        Main_Form.Table_Players_2013.Rows(index).Item("NomDos") = pl11.ShirtName
        Main_Form.Table_Players_2013.Rows(index).Item("EspacementLettre") = pl11.Spacing
        ' Nationality and Age are stored exactly as pl11 returns them. DataRow converts each value
        ' to the column's DataType and throws ArgumentException if it cannot, so any out-of-type
        ' value stops the method at that column.
        Main_Form.Table_Players_2013.Rows(index).Item("Nationalite") = pl11.Nationality
        Main_Form.Table_Players_2013.Rows(index).Item("Age") = pl11.Age
        ' The StrongerFoot value stored here is read again by the Registered mapping below. Only
        ' the exact strings "Left" and "Right" pick a side there.
        Main_Form.Table_Players_2013.Rows(index).Item("PiedFort") = pl11.StrongerFoot
        ' The letter grade becomes a number: A gives 3, B gives 2, C gives 1. Any other value
        ' leaves FrequenceBlessure as the row already had it.
        Select Case pl11.Injury
            ' Example: a record graded "B" skips this branch and writes 2 at the next one. A grade
            ' outside A, B and C writes nothing at all.
            Case "A"
                Main_Form.Table_Players_2013.Rows(index).Item("FrequenceBlessure") = 3
            Case "B"
                Main_Form.Table_Players_2013.Rows(index).Item("FrequenceBlessure") = 2
            Case "C"
                Main_Form.Table_Players_2013.Rows(index).Item("FrequenceBlessure") = 1
        End Select
        ' GrowthType and Reputation are copied unchanged. No grade-to-number conversion is applied
        ' to them, unlike Injury.
        Main_Form.Table_Players_2013.Rows(index).Item("TypedeProgression") = pl11.GrowthType
        Main_Form.Table_Players_2013.Rows(index).Item("Reputation") = pl11.Reputation
        ' The FavouredSide stored as Coteprefere is the same value that later splits the SB, WB,
        ' SMF and WF flags into their left and right columns.
        Main_Form.Table_Players_2013.Rows(index).Item("Coteprefere") = pl11.FavouredSide
        ' SWP becomes SW. SB, WB, SMF and WF are split left or right by StrongerFoot, unlike the
        ' position flags below, which use FavouredSide. WB and SMF both land on LMF or RMF. For
        ' these four codes, a StrongerFoot other than "Left" or "Right" leaves Positionenregistree
        ' unwritten. Every other code is copied unchanged.
        Select Case pl11.Registered
            ' Example: a record registered as "SWP" is stored as "SW" whatever its feet, because
            ' this branch does not look at StrongerFoot.
            Case "SWP"
                Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "SW"
            ' Example: Registered "SB" with StrongerFoot "Right" gives "RB". The flag blocks below
            ' use FavouredSide, so if FavouredSide is "Left", the same player gets LB True and RB
            ' False while being registered as RB.
            Case "SB"
                Select Case pl11.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "LB"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "RB"
                End Select
            ' WB and SMF produce identical output here. Both are sent to LMF or RMF, so the stored
            ' position cannot tell them apart.
            Case "WB"
                Select Case pl11.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "LMF"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "RMF"
                End Select
            ' Same result as the WB branch. Example: SMF with StrongerFoot "Left" gives "LMF".
            Case "SMF"
                Select Case pl11.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "LMF"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "RMF"
                End Select
            ' Example: WF with StrongerFoot "Right" gives "RWF".
            Case "WF"
                Select Case pl11.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "LWF"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = "RWF"
                End Select
            ' Example: "CB", "DMF" or "GK" reach this branch and are stored as they are. The five
            ' codes handled above never reach it, even when their inner foot test matches nothing.
            Case Else
                Main_Form.Table_Players_2013.Rows(index).Item("Positionenregistree") = pl11.Registered
        End Select

        ' GK, CB, DMF, CMF, AMF, SS and CF each have a single matching column, so their flags are
        ' copied directly. Only the side positions need the splits below.
        Main_Form.Table_Players_2013.Rows(index).Item("GK") = pl11.GK
        ' The old CWP flag fills the SW column.
        Main_Form.Table_Players_2013.Rows(index).Item("SW") = pl11.CWP
        Main_Form.Table_Players_2013.Rows(index).Item("CB") = pl11.CB
        ' The single old side-back flag becomes LB and RB, chosen by FavouredSide. Left sets only
        ' LB, Right sets only RB, and Both sets both. If SB is True but FavouredSide is any other
        ' value, neither LB nor RB is written.
        Select Case pl11.SB
            ' When SB is False, both sides are cleared. A row that held LB or RB before therefore
            ' does not keep it.
            Case False
                Main_Form.Table_Players_2013.Rows(index).Item("LB") = False
                Main_Form.Table_Players_2013.Rows(index).Item("RB") = False
            Case True
                Select Case pl11.FavouredSide
                    Case "Left"
                        ' Example: SB True with FavouredSide "Left" gives LB True and RB False.
                        Main_Form.Table_Players_2013.Rows(index).Item("LB") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RB") = False
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("LB") = False
                        Main_Form.Table_Players_2013.Rows(index).Item("RB") = True
                    ' "Both" sets both columns. A player whose side is Both is marked as able to
                    ' play left back and right back.
                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index).Item("LB") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RB") = True
                End Select
        End Select

        ' Same split as SB, written onto LMF and RMF.
        Select Case pl11.WB
            ' When WB is False, both columns are cleared here. The SMF block further down can
            ' still set them again.
            Case False
                Main_Form.Table_Players_2013.Rows(index).Item("LMF") = False
                Main_Form.Table_Players_2013.Rows(index).Item("RMF") = False
            Case True
                Select Case pl11.FavouredSide
                    Case "Left"
                        ' Example: WB True with FavouredSide "Left" gives LMF True and RMF False.
                        Main_Form.Table_Players_2013.Rows(index).Item("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RMF") = False
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("LMF") = False
                        Main_Form.Table_Players_2013.Rows(index).Item("RMF") = True
                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index).Item("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RMF") = True
                End Select
        End Select


        ' DMF and CMF are copied one-to-one. These writes fall between the WB and SMF blocks, but
        ' they touch different columns, so their position in the sequence does not change any
        ' result.
        Main_Form.Table_Players_2013.Rows(index).Item("DMF") = pl11.DMF
        Main_Form.Table_Players_2013.Rows(index).Item("CMF") = pl11.CMF
        ' SMF writes the same LMF and RMF columns as the WB block above and runs after it. When
        ' SMF is False and WB is True, the values the WB block set are kept.
        Select Case pl11.SMF
            ' Traces: if WB is True, FavouredSide is "Right" and SMF is False, the WB block sets
            ' RMF True and LMF False, and this branch leaves them alone. If WB is False and SMF is
            ' True, WB clears both and SMF then sets the side. When FavouredSide is Left, Right or
            ' Both, the net effect is the split of WB Or SMF.
            Case False
                ' If WB is False, the WB block has already written False to both columns, so this
                ' write only repeats the same values.
                If Not pl11.WB Then
                    Main_Form.Table_Players_2013.Rows(index).Item("LMF") = False
                    Main_Form.Table_Players_2013.Rows(index).Item("RMF") = False
                End If
            ' If WB is also True, the same FavouredSide picks the same pair, so this overwrite
            ' matches what the WB block wrote.
            Case True
                Select Case pl11.FavouredSide
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index).Item("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RMF") = False
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("LMF") = False
                        Main_Form.Table_Players_2013.Rows(index).Item("RMF") = True
                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index).Item("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RMF") = True
                End Select
        End Select

        ' AMF is copied directly. Like SS and CF below it, AMF has no left or right variant.
        Main_Form.Table_Players_2013.Rows(index).Item("AMF") = pl11.AMF
        ' Same split as SB, written onto LWF and RWF.
        Select Case pl11.WF
            ' When WF is False, LWF and RWF are both cleared. No other block in this method writes
            ' these two columns.
            Case False
                Main_Form.Table_Players_2013.Rows(index).Item("LWF") = False
                Main_Form.Table_Players_2013.Rows(index).Item("RWF") = False
            Case True
                Select Case pl11.FavouredSide
                    ' Example: WF True with FavouredSide "Left" gives LWF True and RWF False. With
                    ' a side other than Left, Right or Both, neither column is written.
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index).Item("LWF") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RWF") = False
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index).Item("LWF") = False
                        Main_Form.Table_Players_2013.Rows(index).Item("RWF") = True
                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index).Item("LWF") = True
                        Main_Form.Table_Players_2013.Rows(index).Item("RWF") = True
                End Select
        End Select

        Main_Form.Table_Players_2013.Rows(index).Item("SS") = pl11.SS
        Main_Form.Table_Players_2013.Rows(index).Item("CF") = pl11.CF
        ' From Attack down to WeakFootFreq, every rating except the two fixed ones is copied with
        ' no scaling or clamping in this method. Each value must convert to its column's DataType.
        Main_Form.Table_Players_2013.Rows(index).Item("Attaque") = pl11.Attack
        Main_Form.Table_Players_2013.Rows(index).Item("Defense") = pl11.Defence
        Main_Form.Table_Players_2013.Rows(index).Item("Equilibre") = pl11.BodyBalance
        Main_Form.Table_Players_2013.Rows(index).Item("VitesseMaximum") = pl11.TopSpeed
        ' Stamina is written to ConditionPhysique here, while ConditionFitness is written to
        ' Endurance further down. Swapping the two would exchange these columns.
        Main_Form.Table_Players_2013.Rows(index).Item("ConditionPhysique") = pl11.Stamina
        ' Not read from the old record. Every converted player gets 2 here.
        Main_Form.Table_Players_2013.Rows(index).Item("Acceleration") = 2
        ' Response goes into Reaction, and Agility into Agilite. The source names differ from the
        ' column names, so match columns by the code and not by spelling.
        Main_Form.Table_Players_2013.Rows(index).Item("Reaction") = pl11.Response
        Main_Form.Table_Players_2013.Rows(index).Item("Agilite") = pl11.Agility
        Main_Form.Table_Players_2013.Rows(index).Item("PrDribble") = pl11.DribbleAcc
        Main_Form.Table_Players_2013.Rows(index).Item("VtDribble") = pl11.DribbleSpeed
        Main_Form.Table_Players_2013.Rows(index).Item("PrPasseCourte") = pl11.ShortPassAcc
        Main_Form.Table_Players_2013.Rows(index).Item("VtPasseCourte") = pl11.ShortPassSpeed
        Main_Form.Table_Players_2013.Rows(index).Item("PrPasseLongue") = pl11.LongPassAcc
        Main_Form.Table_Players_2013.Rows(index).Item("VtPasseLongue") = pl11.LongPassSpeed
        Main_Form.Table_Players_2013.Rows(index).Item("PrecisionTir") = pl11.ShootAcc
        Main_Form.Table_Players_2013.Rows(index).Item("PuissanceTir") = pl11.ShootPower
        Main_Form.Table_Players_2013.Rows(index).Item("TechniqueTir") = pl11.ShootTechnique
        ' FKAcc fills PrecisionCF, and Swerve fills Effet.
        Main_Form.Table_Players_2013.Rows(index).Item("PrecisionCF") = pl11.FKAcc
        Main_Form.Table_Players_2013.Rows(index).Item("Effet") = pl11.Swerve
        Main_Form.Table_Players_2013.Rows(index).Item("Tete") = pl11.Header
        Main_Form.Table_Players_2013.Rows(index).Item("Detente") = pl11.Jump
        Main_Form.Table_Players_2013.Rows(index).Item("Technique") = pl11.Technique
        ' Fixed at 2, like Acceleration. No old value is used.
        Main_Form.Table_Players_2013.Rows(index).Item("Agressivite") = 2
        Main_Form.Table_Players_2013.Rows(index).Item("Mental") = pl11.Mentality
        Main_Form.Table_Players_2013.Rows(index).Item("TechniqueGardien") = pl11.GKSkill
        ' TeamWork fills the column whose name contains an apostrophe. The string must match the
        ' table's column name exactly.
        Main_Form.Table_Players_2013.Rows(index).Item("Jeud'equipe") = pl11.TeamWork
        Main_Form.Table_Players_2013.Rows(index).Item("Endurance") = pl11.ConditionFitness
        Main_Form.Table_Players_2013.Rows(index).Item("PrPiedFaible") = pl11.WeakFootAcc
        Main_Form.Table_Players_2013.Rows(index).Item("FrPiedFaible") = pl11.WeakFootFreq
        ' P01 to P08 keep their numbers. After that the old cards shift: old P10 to P15 fill P09
        ' to P14, and old P18 and P19 fill P15 and P16. Old P09, P16 and P17 are never read.
        Main_Form.Table_Players_2013.Rows(index).Item("P01") = pl11.P01
        ' P02 to P08 are copied to the column with the same number. The shift starts only at P09.
        Main_Form.Table_Players_2013.Rows(index).Item("P02") = pl11.P02
        Main_Form.Table_Players_2013.Rows(index).Item("P03") = pl11.P03
        Main_Form.Table_Players_2013.Rows(index).Item("P04") = pl11.P04
        Main_Form.Table_Players_2013.Rows(index).Item("P05") = pl11.P05
        Main_Form.Table_Players_2013.Rows(index).Item("P06") = pl11.P06
        Main_Form.Table_Players_2013.Rows(index).Item("P07") = pl11.P07
        Main_Form.Table_Players_2013.Rows(index).Item("P08") = pl11.P08
        ' Example: old P10 lands in P09, and old P14 lands in P13. Each target is one below its
        ' source up to old P15.
        Main_Form.Table_Players_2013.Rows(index).Item("P09") = pl11.P10
        Main_Form.Table_Players_2013.Rows(index).Item("P10") = pl11.P11
        Main_Form.Table_Players_2013.Rows(index).Item("P11") = pl11.P12
        Main_Form.Table_Players_2013.Rows(index).Item("P12") = pl11.P13
        Main_Form.Table_Players_2013.Rows(index).Item("P13") = pl11.P14
        Main_Form.Table_Players_2013.Rows(index).Item("P14") = pl11.P15
        ' Here the offset grows to three: old P18 fills P15 and old P19 fills P16.
        Main_Form.Table_Players_2013.Rows(index).Item("P15") = pl11.P18
        Main_Form.Table_Players_2013.Rows(index).Item("P16") = pl11.P19
        ' P17 and P18 are always written False, clearing whatever the row held.
        Main_Form.Table_Players_2013.Rows(index).Item("P17") = False
        Main_Form.Table_Players_2013.Rows(index).Item("P18") = False
        ' Skills are remapped, not copied by number. Old S05, S06 and S13 fill these three named
        ' columns. Then S04 takes old S23, S05 takes S14, S07 takes S15, S08 takes S18, S09 takes
        ' S16, S10 takes S17, S11 takes S20, S12 takes S19, S13 takes S21, and S14 takes S22. Old
        ' S01 to S04 and S07 to S12 are never read.
        Main_Form.Table_Players_2013.Rows(index).Item("Passesanscontrole") = pl11.S05
        Main_Form.Table_Players_2013.Rows(index).Item("Exterieur") = pl11.S06
        Main_Form.Table_Players_2013.Rows(index).Item("ToucheLongue") = pl11.S13
        ' Old S23 is the highest old skill index read. Its value moves down to S04.
        Main_Form.Table_Players_2013.Rows(index).Item("S04") = pl11.S23
        Main_Form.Table_Players_2013.Rows(index).Item("S05") = pl11.S14
        ' S06 has no source and is always written False.
        Main_Form.Table_Players_2013.Rows(index).Item("S06") = False
        ' S07 to S14 take old S15, S18, S16, S17, S20, S19, S21 and S22 in that order, so
        ' neighbouring new columns do not come from neighbouring old ones.
        Main_Form.Table_Players_2013.Rows(index).Item("S07") = pl11.S15
        Main_Form.Table_Players_2013.Rows(index).Item("S08") = pl11.S18
        Main_Form.Table_Players_2013.Rows(index).Item("S09") = pl11.S16
        Main_Form.Table_Players_2013.Rows(index).Item("S10") = pl11.S17
        Main_Form.Table_Players_2013.Rows(index).Item("S11") = pl11.S20
        Main_Form.Table_Players_2013.Rows(index).Item("S12") = pl11.S19
        Main_Form.Table_Players_2013.Rows(index).Item("S13") = pl11.S21
        Main_Form.Table_Players_2013.Rows(index).Item("S14") = pl11.S22
        ' S15 to S26 are always written False.
        Main_Form.Table_Players_2013.Rows(index).Item("S15") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S16") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S17") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S18") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S19") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S20") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S21") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S22") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S23") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S24") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S25") = False
        Main_Form.Table_Players_2013.Rows(index).Item("S26") = False
        ' Hair and face slot, mode and activation values are copied unchanged.
        Main_Form.Table_Players_2013.Rows(index).Item("HairSlot") = pl11.HairSlot
        Main_Form.Table_Players_2013.Rows(index).Item("HairMode") = pl11.HairMode
        ' Each hair colour component has its own column, and the accessory colours follow the same
        ' pattern. No combining or conversion is done here.
        Main_Form.Table_Players_2013.Rows(index).Item("Hair_Color1_R") = pl11.Hair_Color1_R
        Main_Form.Table_Players_2013.Rows(index).Item("Hair_Color2_G") = pl11.Hair_Color2_G
        Main_Form.Table_Players_2013.Rows(index).Item("Hair_Color3_B") = pl11.Hair_Color3_B
        Main_Form.Table_Players_2013.Rows(index).Item("Accessory_Hair_Color1_R") = pl11.Accessory_Hair_Color1_R
        Main_Form.Table_Players_2013.Rows(index).Item("Accessory_Hair_Color2_G") = pl11.Accessory_Hair_Color2_G
        Main_Form.Table_Players_2013.Rows(index).Item("Accessory_Hair_Color3_B") = pl11.Accessory_Hair_Color3_B
        Main_Form.Table_Players_2013.Rows(index).Item("FaceSlot") = pl11.FaceSlot
        Main_Form.Table_Players_2013.Rows(index).Item("FaceMode") = pl11.FaceMode
        Main_Form.Table_Players_2013.Rows(index).Item("Activation_Hair") = pl11.Activation_Hair
        Main_Form.Table_Players_2013.Rows(index).Item("Activation_Face") = pl11.Activation_Face
        ' HasLinkedHair and HasLinkedFace are stored as LinkingHair and LinkingFace.
        Main_Form.Table_Players_2013.Rows(index).Item("LinkingHair") = pl11.HasLinkedHair
        Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = pl11.HasLinkedFace
        ' SkinType is written to the SkinTexture column.
        Main_Form.Table_Players_2013.Rows(index).Item("SkinColor") = pl11.SkinColor
        Main_Form.Table_Players_2013.Rows(index).Item("SkinTexture") = pl11.SkinType
        Main_Form.Table_Players_2013.Rows(index).Item("Wrinkles") = pl11.Wrinkles
        Main_Form.Table_Players_2013.Rows(index).Item("Facial_Build") = pl11.Facial_Build
        ' This slider is stored with its sign flipped: an old 3 becomes -3, and an old -3 becomes
        ' 3. The same negation is applied to Nasal_Bridge_Width_Lenght, Mouth_Depth_Lip_Protusion,
        ' Mouth_Upper_Lip_Shape and Mouth_Lower_Lip_Shape. All other face values are copied
        ' unchanged.
        Main_Form.Table_Players_2013.Rows(index).Item("Jaw_Width_Height") = -pl11.Jaw_Width_Height
        ' Jaw_Width_Width is copied unchanged, even though its partner Jaw_Width_Height above is
        ' negated.
        Main_Form.Table_Players_2013.Rows(index).Item("Jaw_Width_Width") = pl11.Jaw_Width_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Cheekbone_Size") = pl11.Cheekbone_Size
        Main_Form.Table_Players_2013.Rows(index).Item("Cheek_Size") = pl11.Cheek_Size
        Main_Form.Table_Players_2013.Rows(index).Item("Face_Size") = pl11.Face_Size
        Main_Form.Table_Players_2013.Rows(index).Item("Face_Position") = pl11.Face_Position
        Main_Form.Table_Players_2013.Rows(index).Item("Forehead") = pl11.Forehead
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Shape") = pl11.Eyebrow_Shape
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Thickness") = pl11.Eyebrow_Thickness
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Type") = pl11.Eyebrow_Type
        Main_Form.Table_Players_2013.Rows(index).Item("Brows_Angle") = pl11.Brows_Angle
        Main_Form.Table_Players_2013.Rows(index).Item("Brows_Height") = pl11.Brows_Height
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Spacing") = pl11.Eyebrow_Spacing
        ' The Lenght spellings are used as they stand in both the property and the column name.
        ' Correcting one side alone would break the lookup.
        Main_Form.Table_Players_2013.Rows(index).Item("Brow_Lenght") = pl11.Brow_Lenght
        Main_Form.Table_Players_2013.Rows(index).Item("Brows_Depth_Forehead") = pl11.Brows_Depth_Forehead
        Main_Form.Table_Players_2013.Rows(index).Item("Brows_Darkness") = pl11.Brows_Darkness
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Color1_R") = pl11.Eyebrow_Color1_R
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Color2_G") = pl11.Eyebrow_Color2_G
        Main_Form.Table_Players_2013.Rows(index).Item("Eyebrow_Color3_B") = pl11.Eyebrow_Color3_B
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes") = pl11.Eyes
        Main_Form.Table_Players_2013.Rows(index).Item("Bottom_Eyelid") = pl11.Bottom_Eyelid
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Shape") = pl11.Eye_Shape
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Size_Upper") = pl11.Eye_Size_Upper
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Size_Lower") = pl11.Eye_Size_Lower
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Width") = pl11.Eye_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Position_Height") = pl11.Eye_Position_Height
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Position_Distance") = pl11.Eye_Position_Distance
        Main_Form.Table_Players_2013.Rows(index).Item("Inner_Eye_Corner") = pl11.Inner_Eye_Corner
        Main_Form.Table_Players_2013.Rows(index).Item("Eye_Corner") = pl11.Eye_Corner
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes_Depth") = pl11.Eyes_Depth
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes_Pupil_Size") = pl11.Eyes_Pupil_Size
        ' The source properties end in Vert and Hori, while the columns end in Vertical and
        ' Horizontal.
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes_Pupil_Position_Vertical") = pl11.Eyes_Pupil_Position_Vert
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes_Pupil_Position_Horizontal") = pl11.Eyes_Pupil_Position_Hori
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes_Color1") = pl11.EyesColor1
        Main_Form.Table_Players_2013.Rows(index).Item("Eyes_Color2") = pl11.EyesColor2
        ' Ear_Shape takes the value of Ear_Shape_Offset unchanged.
        Main_Form.Table_Players_2013.Rows(index).Item("Ear_Shape") = pl11.Ear_Shape_Offset
        Main_Form.Table_Players_2013.Rows(index).Item("Ears_Size_Lenght") = pl11.Ears_Size_Lenght
        Main_Form.Table_Players_2013.Rows(index).Item("Ears_Size_Width") = pl11.Ears_Size_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Nose_Depth_Size1") = pl11.Nose_Depth_Size1
        Main_Form.Table_Players_2013.Rows(index).Item("Nose_Depth_Size2") = pl11.Nose_Depth_Size2
        ' Sign flipped, as for Jaw_Width_Height.
        Main_Form.Table_Players_2013.Rows(index).Item("Nasal_Bridge_Width_Lenght") = -pl11.Nasal_Bridge_Width_Lenght
        ' The width half of the nasal bridge is copied without negation. Only the length half
        ' above is flipped.
        Main_Form.Table_Players_2013.Rows(index).Item("Nasal_Bridge_Width_Width") = pl11.Nasal_Bridge_Width_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Nasal_Bridge") = pl11.Nasal_Bridge
        Main_Form.Table_Players_2013.Rows(index).Item("Nose_Angle") = pl11.Nose_Angle
        Main_Form.Table_Players_2013.Rows(index).Item("Nostril_Shape_Angle") = pl11.Nostril_Shape_Angle
        Main_Form.Table_Players_2013.Rows(index).Item("Nostril_Shape_Thickness") = pl11.Nostril_Shape_Thickness
        Main_Form.Table_Players_2013.Rows(index).Item("Nostril_Size") = pl11.Nostril_Size
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Type") = pl11.Mouth_Type
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Width") = pl11.Mouth_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Position") = pl11.Mouth_Position
        ' Sign flipped, as for Jaw_Width_Height.
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Depth_Lip_Protusion") = -pl11.Mouth_Depth_Lip_Protusion
        ' Mouth_Depth is copied as it is. Only the lip protrusion value above is negated.
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Depth") = pl11.Mouth_Depth
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Upper_Lip_Thickness") = pl11.Mouth_Upper_Lip_Thickness
        ' Sign flipped, as for Jaw_Width_Height.
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Upper_Lip_Shape") = -pl11.Mouth_Upper_Lip_Shape
        ' Lower lip thickness is copied unchanged, while lower lip shape just below is negated.
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Lower_Lip_Thickness") = pl11.Mouth_Lower_Lip_Thickness
        ' Sign flipped, as for Jaw_Width_Height.
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Lower_Lip_Shape") = -pl11.Mouth_Lower_Lip_Shape
        Main_Form.Table_Players_2013.Rows(index).Item("Mouth_Shape") = pl11.Mouth_Shape
        Main_Form.Table_Players_2013.Rows(index).Item("Jaw_Lenght") = pl11.Jaw_Lenght
        Main_Form.Table_Players_2013.Rows(index).Item("Jaw_Width") = pl11.Jaw_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Jaw_Depth") = pl11.Jaw_Depth
        ' No old value is read for this column. Every converted player gets 0.
        Main_Form.Table_Players_2013.Rows(index).Item("Jaw_Neck_Line") = 0
        ' Beard type, darkness and the three colour components are copied directly.
        Main_Form.Table_Players_2013.Rows(index).Item("Beard_Type") = pl11.Beard_Type
        Main_Form.Table_Players_2013.Rows(index).Item("Beard_Darkness") = pl11.Beard_Darkness
        Main_Form.Table_Players_2013.Rows(index).Item("Beard_Color1_R") = pl11.Beard_Color1_R
        Main_Form.Table_Players_2013.Rows(index).Item("Beard_Color2_G") = pl11.Beard_Color2_G
        Main_Form.Table_Players_2013.Rows(index).Item("Beard_Color3_B") = pl11.Beard_Color3_B
        ' Height and Weight go into Taille and Poids as they are, with no scaling here.
        Main_Form.Table_Players_2013.Rows(index).Item("Taille") = pl11.Height
        Main_Form.Table_Players_2013.Rows(index).Item("Poids") = pl11.Weight
        ' Several body columns are named differently from their sources: Neck_Size fills
        ' NeckWidth, Chest_Measurement fills Chest, Waist_Size fills Waist, Arm_Size fills Arm and
        ' Thigh_Size fills LegCirc.
        Main_Form.Table_Players_2013.Rows(index).Item("NeckLength") = pl11.Neck_Lenght
        Main_Form.Table_Players_2013.Rows(index).Item("NeckWidth") = pl11.Neck_Size
        Main_Form.Table_Players_2013.Rows(index).Item("ShoulderHeight") = pl11.Shoulder_Height
        Main_Form.Table_Players_2013.Rows(index).Item("ShoulderWidth") = pl11.Shoulder_Width
        Main_Form.Table_Players_2013.Rows(index).Item("Chest") = pl11.Chest_Measurement
        Main_Form.Table_Players_2013.Rows(index).Item("Waist") = pl11.Waist_Size
        Main_Form.Table_Players_2013.Rows(index).Item("Arm") = pl11.Arm_Size
        Main_Form.Table_Players_2013.Rows(index).Item("LegCirc") = pl11.Thigh_Size
        Main_Form.Table_Players_2013.Rows(index).Item("Calf") = pl11.Calf_Size
        Main_Form.Table_Players_2013.Rows(index).Item("LegLength") = pl11.Leg_Lenght
        ' The three head measurements are copied unchanged into HeadLength, HeadWidth and
        ' HeadDepth.
        Main_Form.Table_Players_2013.Rows(index).Item("HeadLength") = pl11.Head_Lenght
        Main_Form.Table_Players_2013.Rows(index).Item("HeadWidth") = pl11.Head_Width
        Main_Form.Table_Players_2013.Rows(index).Item("HeadDepth") = pl11.Head_Depth
        ' Each wristband and friendship bracelet has one column for the item and one for its
        ' colour. The columns whose names start with C hold the colours.
        Main_Form.Table_Players_2013.Rows(index).Item("Gloves") = pl11.Gloves
        Main_Form.Table_Players_2013.Rows(index).Item("FBR") = pl11.FriendshipBraceletRight
        Main_Form.Table_Players_2013.Rows(index).Item("CFBR") = pl11.FriendshipBraceletRightColour
        Main_Form.Table_Players_2013.Rows(index).Item("FBL") = pl11.FriendshipBraceletLeft
        Main_Form.Table_Players_2013.Rows(index).Item("CFBL") = pl11.FriendshipBraceletLeftColour
        Main_Form.Table_Players_2013.Rows(index).Item("WBR") = pl11.WristbandRight
        Main_Form.Table_Players_2013.Rows(index).Item("CWBR") = pl11.WristbandRightColour
        Main_Form.Table_Players_2013.Rows(index).Item("WBL") = pl11.WristbandLeft
        Main_Form.Table_Players_2013.Rows(index).Item("CWBL") = pl11.WristbandLeftColour
        ' Undershorts and UndershortsColour fill UnderShort and ColorUnderShort.
        Main_Form.Table_Players_2013.Rows(index).Item("UnderShort") = pl11.Undershorts
        Main_Form.Table_Players_2013.Rows(index).Item("ColorUnderShort") = pl11.UndershortsColour
        Main_Form.Table_Players_2013.Rows(index).Item("Tape") = pl11.Tape
        Main_Form.Table_Players_2013.Rows(index).Item("UniformSocks") = pl11.UniformSocks
        Main_Form.Table_Players_2013.Rows(index).Item("UniformSleeves") = pl11.UniformSleeves
        ' Untucked_shirt fills Untucked, and Tight_Kit fills Tight_kit. The column names use
        ' different spelling and case from the properties.
        Main_Form.Table_Players_2013.Rows(index).Item("Untucked") = pl11.Untucked_shirt
        Main_Form.Table_Players_2013.Rows(index).Item("Tight_kit") = pl11.Tight_Kit
        Main_Form.Table_Players_2013.Rows(index).Item("Inners") = pl11.Inners
        ' Dribbling, free kick, penalty and drop kick styles are copied unchanged into the
        ' French-named columns.
        Main_Form.Table_Players_2013.Rows(index).Item("MouvDribble") = pl11.DribblingStyle
        Main_Form.Table_Players_2013.Rows(index).Item("CoupFranc") = pl11.FreeKickStyle
        Main_Form.Table_Players_2013.Rows(index).Item("TirauBut") = pl11.PenaltyKickStyle
        Main_Form.Table_Players_2013.Rows(index).Item("Degagement") = pl11.DropKickStyle
        Main_Form.Table_Players_2013.Rows(index).Item("Danseapresbut1") = pl11.GoalCelebration1
        ' Last write of the method. No AcceptChanges call is made here, so the row's RowState
        ' still reflects these edits: Modified for a row that was Unchanged.
        Main_Form.Table_Players_2013.Rows(index).Item("Danseapresbut2") = pl11.GoalCelebration2
    End Sub
End Class
