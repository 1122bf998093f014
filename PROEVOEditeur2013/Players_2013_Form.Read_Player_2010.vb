Imports ListViewEx
Imports System.Windows.Forms.DataVisualization.Charting
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports System.IO.Compression
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic.PowerPacks
Imports Bass.Net
Imports System.Math
Imports System.Windows.Forms.PropertyGridInternal
Imports StickyWindow
Imports DevExpress.XtraEditors
Imports ComponentFactory.Krypton.Toolkit
Imports System.Runtime.InteropServices.Marshal
Imports zlib
Imports System.Xml.Serialization
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors.Controls
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one old-format player record into row index of Main_Form.Table_Players_2013. The
    ''' index must name an existing row, or the Rows indexer throws before anything is written. Only
    ''' the columns named below are touched, and several of them only when the source value matches
    ''' a listed case, so the row must already hold usable values for every column this method may
    ''' skip. Nothing is rolled back: if one assignment throws, the columns written before it keep
    ''' their new values and the ones after it keep their old values.
    ''' </summary>
    Private Sub LireDataPlayer_2010(ByVal source As Byte(), ByVal index As Integer)

        ' Valeur is fixed at True and serves only as the True label in the Boolean Select blocks
        ' below. Those blocks pair Case False with Case Valeur, so both values of each flag are
        ' covered.
        Dim Valeur As Boolean = True

        ' Every pl10 value read below is read after this assignment. Keep it ahead of all the
        ' reads.
        pl10.playerData = source
        ' Nom + Espacement lettre 

        Main_Form.Table_Players_2013.Rows(index)("Nom") = pl10.PlayerName

        ' The name, shirt name and letter spacing are copied as stored, and no length or content
        ' check is made here.
        Main_Form.Table_Players_2013.Rows(index)("NomDos") = pl10.ShirtName
        ' EspacementLettre receives Spacing unchanged. Every write in this method looks the row up
        ' again through Rows(index) and then finds the column by its name. No DataRow variable is
        ' kept, so changing the target table or row means editing every line. BeginEdit is never
        ' called, so each assignment takes effect at once and raises the table's column-change
        ' events for that column on its own.
        Main_Form.Table_Players_2013.Rows(index)("EspacementLettre") = pl10.Spacing

        ' Nationalité        
        If pl10.Nationality > 1376 Then
            ' Values above 1376 are lowered by 4096 before they are stored. Example: 4100 is
            ' written as 4. A value from 1377 to 4095 comes out negative, for instance 1377 gives
            ' -2719. Only this one subtraction is done, and the result is not checked against a
            ' lower bound.
            Main_Form.Table_Players_2013.Rows(index)("Nationalite") = pl10.Nationality - 4096
        Else
            ' 1376 itself and every value below it, including 0, take this branch and are copied
            ' unchanged. The boundary value therefore belongs to the unchanged range, not to the
            ' shifted one.
            Main_Form.Table_Players_2013.Rows(index)("Nationalite") = pl10.Nationality
        End If

        ' Ages from 1 to 44 are raised by 2. An age of 0 and anything from 45 up are copied
        ' unchanged. Example: 30 becomes 32 and 44 becomes 46, but 45 stays 45.
        Select Case pl10.Age
            ' The range test and the addition each read pl10.Age separately. Both reads see the
            ' same playerData, because nothing between them assigns it.
            Case 1 To 44
                Main_Form.Table_Players_2013.Rows(index)("Age") = pl10.Age + 2
            Case Else
                ' Case Else holds every value outside 1 to 44, so this step never lowers an age.
                ' It either raises it by exactly 2 or leaves it as it is.
                Main_Form.Table_Players_2013.Rows(index)("Age") = pl10.Age
        End Select

        ' Pied préféré 

        Main_Form.Table_Players_2013.Rows(index)("PiedFort") = pl10.StrongerFoot

        ' Fréquence Blessure 

        Select Case pl10.Injury
            ' The letter grades are inverted into numbers: A gives 3, B gives 2 and C gives 1. Any
            ' other value matches no case, and FrequenceBlessure keeps whatever the row held
            ' before.
            Case "A"
                ' Select Case on a String compares under the project's Option Compare setting.
                ' With the default Binary comparison, only the upper-case letters match, and a
                ' value with a leading or trailing space matches no case.
                Main_Form.Table_Players_2013.Rows(index)("FrequenceBlessure") = 3

            Case "B"
                Main_Form.Table_Players_2013.Rows(index)("FrequenceBlessure") = 2

            Case "C"
                ' The scale runs the other way from the letters, so code that reads
                ' FrequenceBlessure must treat 3 as the former grade A and 1 as the former grade
                ' C.
                Main_Form.Table_Players_2013.Rows(index)("FrequenceBlessure") = 1

        End Select

        ' Type de Progression 

        Main_Form.Table_Players_2013.Rows(index)("TypedeProgression") = pl10.GrowthType

        ' Réputation 

        Main_Form.Table_Players_2013.Rows(index)("Reputation") = pl10.Reputation

        ' Coté préféré 

        Main_Form.Table_Players_2013.Rows(index)("Coteprefere") = pl10.FavouredSide


        ' Position Enregistrée 

        Select Case pl10.Registered
            ' SWP is renamed SW, and SB, WB, SMF and WF are split into a left or right code by
            ' StrongerFoot. Any code not listed here is copied as it stands, so it must already be
            ' a code the new table accepts.
            Case "SWP"
                ' The registered code SWP becomes SW. However, the allowed-position column SW
                ' further down is filled from the CWP flag and not from anything named SWP. The
                ' two SW values therefore come from different old fields and can disagree.
                Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "SW"

            ' Only "Left" and "Right" are matched. Any other StrongerFoot value writes nothing, so
            ' Positionenregistree keeps its previous value. The same holds for the WB, SMF and WF
            ' cases below.
            Case "SB"
                ' StrongerFoot is matched here against the exact strings Left and Right. The
                ' allowed-position blocks below match FavouredSide instead, against Left, Right
                ' and Both. A StrongerFoot of Both matches neither case here, so a registered SB,
                ' WB, SMF or WF is then left unwritten.
                Select Case pl10.StrongerFoot
                    Case "Left"
                        ' Example: Registered SB with StrongerFoot Left stores LB, and with
                        ' StrongerFoot Right it stores RB. The full-back side is taken from the
                        ' foot, not from the favoured side.
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "LB"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "RB"
                End Select

            ' WB has no code of its own in the new table and ends up as LMF or RMF, the same as
            ' SMF.
            Case "WB"
                ' WB and SMF both end in LMF or RMF. After import, a player registered WB cannot
                ' be told apart from one registered SMF with the same stronger foot, and nothing
                ' in the row records which code the old record held.
                Select Case pl10.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "LMF"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "RMF"
                End Select

            ' SMF gives the same left or right midfield code as WB above.
            Case "SMF"
                Select Case pl10.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "LMF"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "RMF"
                End Select

            ' WF is split the same way. Left gives LWF and Right gives RWF, and any other foot
            ' leaves Positionenregistree untouched, as it does for SB.
            Case "WF"
                Select Case pl10.StrongerFoot
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "LWF"
                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = "RWF"
                End Select

            Case Else
                ' Registered is written through unchanged in this branch; a code of CB, for
                ' instance, is stored as CB. The column receives whatever string arrives, so a
                ' code spelled differently from the new table's codes is stored anyway and is not
                ' reported.
                Main_Form.Table_Players_2013.Rows(index)("Positionenregistree") = pl10.Registered

        End Select

        ' Position autorisée

        Main_Form.Table_Players_2013.Rows(index)("GK") = pl10.GK
        ' The SW column takes the old CWP flag.
        Main_Form.Table_Players_2013.Rows(index)("SW") = pl10.CWP
        ' GK, SW, CB, DMF, CMF, AMF, SS and CF are each a one-to-one copy of a single old flag.
        ' SB, WB, SMF and WF each fan out into a left column and a right column in the blocks that
        ' follow.
        Main_Form.Table_Players_2013.Rows(index)("CB") = pl10.CB

        ' The allowed-position flags are split by FavouredSide, while the registered position
        ' above is split by StrongerFoot, so the two can point to different sides for the same
        ' player. "Both" sets both sides to True. When SB is True and FavouredSide is anything
        ' other than "Left", "Right" or "Both", LB and RB are not written and keep the values the
        ' row already held.
        Select Case pl10.SB
            ' A False SB clears both LB and RB. A row that previously allowed either full-back
            ' side loses that permission here, whatever the favoured side is.
            Case False
                Main_Form.Table_Players_2013.Rows(index)("LB") = False
                Main_Form.Table_Players_2013.Rows(index)("RB") = False

            ' Valeur is True, so this is the branch for a player who may play SB.
            Case Valeur
                ' FavouredSide is the same field copied to Coteprefere above. The allowed
                ' full-back side therefore follows the stored favoured side, while the registered
                ' position followed StrongerFoot.
                Select Case pl10.FavouredSide
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("LB") = True
                        Main_Form.Table_Players_2013.Rows(index)("RB") = False

                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("LB") = False
                        Main_Form.Table_Players_2013.Rows(index)("RB") = True

                    ' Example: SB True with FavouredSide Both sets LB and RB both True. A player
                    ' registered SB with StrongerFoot Left then ends with Positionenregistree LB,
                    ' and with both LB and RB allowed.
                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index)("LB") = True
                        Main_Form.Table_Players_2013.Rows(index)("RB") = True
                End Select

        End Select

        ' WB writes the same LMF and RMF columns as the SMF block further down, and that later
        ' block replaces what is written here.
        Select Case pl10.WB
            ' The False values written here survive in only one case: SMF True, WB False and a
            ' FavouredSide that is none of Left, Right or Both. The later block then takes its
            ' True branch, writes nothing, and LMF and RMF stay False from here.
            Case False
                Main_Form.Table_Players_2013.Rows(index)("LMF") = False
                Main_Form.Table_Players_2013.Rows(index)("RMF") = False

            ' When WB is True, the later block also takes its True branch and makes the same
            ' FavouredSide choice. The values written here are then written again with the same
            ' result, or left alone by both blocks when FavouredSide is unmatched.
            Case Valeur
                Select Case pl10.FavouredSide
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index)("RMF") = False

                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("LMF") = False
                        Main_Form.Table_Players_2013.Rows(index)("RMF") = True

                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index)("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index)("RMF") = True
                End Select

        End Select

        ' DMF and CMF are plain copies placed between the two LMF and RMF blocks. They touch other
        ' columns, so moving them does not change which block decides LMF and RMF.
        Main_Form.Table_Players_2013.Rows(index)("DMF") = pl10.DMF
        Main_Form.Table_Players_2013.Rows(index)("CMF") = pl10.CMF

        ' This block runs after the WB block and writes LMF and RMF again in each case it matches,
        ' so its values are the ones kept. It matches on SMF or WB, so both flags end up False
        ' only when SMF and WB are both False. Moving this block above the WB block would change
        ' which of the two old flags decides.
        Select Case pl10.SMF Or pl10.WB
            ' This branch is reached only when SMF and WB are both False. LMF and RMF are cleared
            ' again even though the WB block above has already cleared them.
            Case False
                Main_Form.Table_Players_2013.Rows(index)("LMF") = False
                Main_Form.Table_Players_2013.Rows(index)("RMF") = False

            ' Example: SMF True, WB False and FavouredSide Right. The WB block wrote False to both
            ' columns, and this branch then leaves LMF False and sets RMF True, so the player ends
            ' up allowed on the right only.
            Case Valeur
                Select Case pl10.FavouredSide
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index)("RMF") = False

                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("LMF") = False
                        Main_Form.Table_Players_2013.Rows(index)("RMF") = True

                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index)("LMF") = True
                        Main_Form.Table_Players_2013.Rows(index)("RMF") = True
                End Select

        End Select

        ' AMF stays a single column. The old attacking midfield flag is not split by side, unlike
        ' the wide positions around it.
        Main_Form.Table_Players_2013.Rows(index)("AMF") = pl10.AMF

        ' WF is split by FavouredSide into LWF and RWF, the same way SB is split into LB and RB
        ' above.
        Select Case pl10.WF
            ' A False WF clears both wing columns, regardless of FavouredSide.
            Case False
                Main_Form.Table_Players_2013.Rows(index)("LWF") = False
                Main_Form.Table_Players_2013.Rows(index)("RWF") = False

            Case Valeur
                Select Case pl10.FavouredSide
                    Case "Left"
                        Main_Form.Table_Players_2013.Rows(index)("LWF") = True
                        Main_Form.Table_Players_2013.Rows(index)("RWF") = False

                    Case "Right"
                        Main_Form.Table_Players_2013.Rows(index)("LWF") = False
                        Main_Form.Table_Players_2013.Rows(index)("RWF") = True

                    ' Example: WF True with FavouredSide Both allows both wings, setting LWF and
                    ' RWF True together. WF True with an unmatched FavouredSide writes neither, so
                    ' LWF and RWF keep whatever the row held before.
                    Case "Both"
                        Main_Form.Table_Players_2013.Rows(index)("LWF") = True
                        Main_Form.Table_Players_2013.Rows(index)("RWF") = True
                End Select

        End Select

        ' SS and CF close the allowed-position group. Like GK and CB, they are copied without any
        ' split by side.
        Main_Form.Table_Players_2013.Rows(index)("SS") = pl10.SS
        Main_Form.Table_Players_2013.Rows(index)("CF") = pl10.CF

        ' Attaque 

        Main_Form.Table_Players_2013.Rows(index)("Attaque") = pl10.Attack

        ' Defense 

        Main_Form.Table_Players_2013.Rows(index)("Defense") = pl10.Defence

        ' Equilibre 

        Main_Form.Table_Players_2013.Rows(index)("Equilibre") = pl10.BodyBalance

        ' Vitesse Maximum 

        Main_Form.Table_Players_2013.Rows(index)("VitesseMaximum") = pl10.TopSpeed

        ' Condition Physique 

        Main_Form.Table_Players_2013.Rows(index)("ConditionPhysique") = pl10.Stamina

        ' Acceleration has no source in the old record and is set to 2 for every imported player.
        Main_Form.Table_Players_2013.Rows(index)("Acceleration") = 2

        ' Reaction 

        Main_Form.Table_Players_2013.Rows(index)("Reaction") = pl10.Response

        ' Agilite 

        Main_Form.Table_Players_2013.Rows(index)("Agilite") = pl10.Agility

        ' Precision Dribble 

        Main_Form.Table_Players_2013.Rows(index)("PrDribble") = pl10.DribbleAcc

        ' Vitesse Dribble 

        Main_Form.Table_Players_2013.Rows(index)("VtDribble") = pl10.DribbleSpeed

        ' Precision Passe courte 

        Main_Form.Table_Players_2013.Rows(index)("PrPasseCourte") = pl10.ShortPassAcc

        ' Vitesse Passe Courte 

        Main_Form.Table_Players_2013.Rows(index)("VtPasseCourte") = pl10.ShortPassSpeed

        ' Précision Passe Longue

        Main_Form.Table_Players_2013.Rows(index)("PrPasseLongue") = pl10.LongPassAcc

        'Vitesse Passe Longue 

        Main_Form.Table_Players_2013.Rows(index)("VtPasseLongue") = pl10.LongPassSpeed

        ' Précision tir 

        Main_Form.Table_Players_2013.Rows(index)("PrecisionTir") = pl10.ShootAcc

        ' Puissance tir 

        Main_Form.Table_Players_2013.Rows(index)("PuissanceTir") = pl10.ShootPower

        ' Technique tir 

        Main_Form.Table_Players_2013.Rows(index)("TechniqueTir") = pl10.ShootTechnique

        ' Précision Coup Franc 

        Main_Form.Table_Players_2013.Rows(index)("PrecisionCF") = pl10.FKAcc

        ' Effet 

        Main_Form.Table_Players_2013.Rows(index)("Effet") = pl10.Swerve

        ' Tête 

        Main_Form.Table_Players_2013.Rows(index)("Tete") = pl10.Header

        ' Détente 

        Main_Form.Table_Players_2013.Rows(index)("Detente") = pl10.Jump

        ' Technique 

        Main_Form.Table_Players_2013.Rows(index)("Technique") = pl10.Technique

        ' Agressivite is likewise set to the fixed value 2 and is not read from the record.
        Main_Form.Table_Players_2013.Rows(index)("Agressivite") = 2

        ' Mental

        Main_Form.Table_Players_2013.Rows(index)("Mental") = pl10.Mentality

        ' Technique gardien 

        Main_Form.Table_Players_2013.Rows(index)("TechniqueGardien") = pl10.GKSkill

        ' Jeu d'équipe 

        Main_Form.Table_Players_2013.Rows(index)("Jeud'equipe") = pl10.TeamWork

        ' Endurance 

        Main_Form.Table_Players_2013.Rows(index)("Endurance") = pl10.ConditionFitness

        ' Précision Pied Faible 

        Main_Form.Table_Players_2013.Rows(index)("PrPiedFaible") = pl10.WeakFootAcc

        ' Fréquence Pied faible 

        Main_Form.Table_Players_2013.Rows(index)("FrPiedFaible") = pl10.WeakFootFreq


        ' Traits 

        Main_Form.Table_Players_2013.Rows(index)("P01") = pl10.P03
        ' Trait numbers shift between the two formats rather than matching one to one. P01 (just
        ' above) through P08 take P03 through P10, P09 through P14 take P12 through P17, and P15
        ' and P16 take P20 and P21. Source traits P01, P02, P11, P18 and P19 are never read.
        Main_Form.Table_Players_2013.Rows(index)("P02") = pl10.P04
        ' Each trait column takes a straight copy of one old trait, with no combining or
        ' inverting. From P01 to P08 the source number is the target number plus 2. Example: P05
        ' reads P07.
        Main_Form.Table_Players_2013.Rows(index)("P03") = pl10.P05
        Main_Form.Table_Players_2013.Rows(index)("P04") = pl10.P06
        Main_Form.Table_Players_2013.Rows(index)("P05") = pl10.P07
        Main_Form.Table_Players_2013.Rows(index)("P06") = pl10.P08
        Main_Form.Table_Players_2013.Rows(index)("P07") = pl10.P09
        Main_Form.Table_Players_2013.Rows(index)("P08") = pl10.P10
        ' Source P11 is passed over here, so P09 takes P12 rather than P11.
        Main_Form.Table_Players_2013.Rows(index)("P09") = pl10.P12
        ' From P09 to P14 the source number is the target number plus 3. Example: P12 reads P15
        ' and P14 reads P17.
        Main_Form.Table_Players_2013.Rows(index)("P10") = pl10.P13
        Main_Form.Table_Players_2013.Rows(index)("P11") = pl10.P14
        Main_Form.Table_Players_2013.Rows(index)("P12") = pl10.P15
        Main_Form.Table_Players_2013.Rows(index)("P13") = pl10.P16
        Main_Form.Table_Players_2013.Rows(index)("P14") = pl10.P17
        ' Source P18 and P19 are passed over, so P15 takes P20.
        Main_Form.Table_Players_2013.Rows(index)("P15") = pl10.P20
        ' P15 and P16 use an offset of 5, so P16 reads P21. P21 is the highest-numbered old trait
        ' read anywhere in this method.
        Main_Form.Table_Players_2013.Rows(index)("P16") = pl10.P21
        ' P17 and P18 have no source and are cleared to False, so any value the row held for them
        ' is lost.
        Main_Form.Table_Players_2013.Rows(index)("P17") = False
        Main_Form.Table_Players_2013.Rows(index)("P18") = False

        ' Style de Jeu 

        Main_Form.Table_Players_2013.Rows(index)("Passesanscontrole") = pl10.OneTouchPass
        ' OneTouchPass, OutsideOfTheBoot and LongThrow map straight onto the three playing-style
        ' columns. Each takes the old value with no translation table.
        Main_Form.Table_Players_2013.Rows(index)("Exterieur") = pl10.OutsideOfTheBoot
        Main_Form.Table_Players_2013.Rows(index)("ToucheLongue") = pl10.LongThrow


        ' Skills 
        Main_Form.Table_Players_2013.Rows(index)("S04") = pl10.S21

        ' S05 through S07 have no source and are cleared. S04 (just above) takes the old S21. S01
        ' through S03 are not written at all and keep the row's previous values.
        Main_Form.Table_Players_2013.Rows(index)("S05") = False
        Main_Form.Table_Players_2013.Rows(index)("S06") = False
        Main_Form.Table_Players_2013.Rows(index)("S07") = False

        ' S08 through S12 are the only skills taken from named old skills, in this fixed order.
        Main_Form.Table_Players_2013.Rows(index)("S08") = pl10.Cruyff_Turn
        Main_Form.Table_Players_2013.Rows(index)("S09") = pl10.Classical_Roulette
        Main_Form.Table_Players_2013.Rows(index)("S10") = pl10.FlipFlap
        Main_Form.Table_Players_2013.Rows(index)("S11") = pl10.Chip_Ball
        Main_Form.Table_Players_2013.Rows(index)("S12") = pl10.Special_Step_Over
        ' S13 through S26 have no source and are all cleared to False, which wipes any value the
        ' row already held.
        Main_Form.Table_Players_2013.Rows(index)("S13") = False
        Main_Form.Table_Players_2013.Rows(index)("S14") = False
        Main_Form.Table_Players_2013.Rows(index)("S15") = False
        Main_Form.Table_Players_2013.Rows(index)("S16") = False
        Main_Form.Table_Players_2013.Rows(index)("S17") = False
        Main_Form.Table_Players_2013.Rows(index)("S18") = False
        Main_Form.Table_Players_2013.Rows(index)("S19") = False
        Main_Form.Table_Players_2013.Rows(index)("S20") = False
        Main_Form.Table_Players_2013.Rows(index)("S21") = False
        Main_Form.Table_Players_2013.Rows(index)("S22") = False
        Main_Form.Table_Players_2013.Rows(index)("S23") = False
        Main_Form.Table_Players_2013.Rows(index)("S24") = False
        Main_Form.Table_Players_2013.Rows(index)("S25") = False
        Main_Form.Table_Players_2013.Rows(index)("S26") = False


        ' Apparence

        Main_Form.Table_Players_2013.Rows(index)("HairSlot") = pl10.HairSlot
        ' Hair slot, mode and colour channels are copied unchanged. The colour is written one
        ' channel per column, in the order R, G, B.
        Main_Form.Table_Players_2013.Rows(index)("HairMode") = pl10.HairMode
        ' Each hair colour channel is copied on its own. The three columns together hold the same
        ' channel values the old record held, with no palette conversion between them.
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color1_R") = pl10.Hair_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color2_G") = pl10.Hair_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Hair_Color3_B") = pl10.Hair_Color3_B


        ' The accessory hair colour uses its own three source channels and is not derived from the
        ' hair colour above. The two colours can therefore differ after import.
        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color1_R") = pl10.Accessory_Hair_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color2_G") = pl10.Accessory_Hair_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Accessory_Hair_Color3_B") = pl10.Accessory_Hair_Color3_B

        ' FaceSlot and FaceMode are copied before any skin or face translation. None of the Select
        ' blocks below write them again.
        Main_Form.Table_Players_2013.Rows(index)("FaceSlot") = pl10.FaceSlot
        Main_Form.Table_Players_2013.Rows(index)("FaceMode") = pl10.FaceMode

        ' The linked hair and face flags are copied as they are, next to the slots and modes they
        ' go with.
        Main_Form.Table_Players_2013.Rows(index)("LinkingHair") = pl10.HasLinkedHair
        Main_Form.Table_Players_2013.Rows(index)("LinkingFace") = pl10.HasLinkedFace

        ' SkinColor is stored unchanged, and the same value then picks the translation tables
        ' below. Colour 3, for instance, is stored here and also selects the colour 3 tables. A
        ' colour outside 1 to 6 is still stored here, even though no table is applied to it.
        Main_Form.Table_Players_2013.Rows(index)("SkinColor") = pl10.SkinColor
        ' This raw copy is the fallback value. The Select below replaces it only when SkinColor is
        ' 1 to 6 and SkinTexture is 1 to 5; any other pair leaves the untranslated old texture
        ' code in the column.
        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = pl10.SkinTexture

        ' The old face codes have no fixed meaning on their own. Each skin colour from 1 to 6 has
        ' its own tables for texture, brows, eyes, bottom eyelid and mouth, so the same old code
        ' gives different new codes per colour. Example: old Eyes 1 gives 6 under colour 1 but 2
        ' under colour 2. Several old codes can also land on one new code, so the translation
        ' cannot be run backwards. When SkinColor is outside 1 to 6, none of the brow, eye, eyelid
        ' or mouth columns are written.
        Select Case pl10.SkinColor
            ' Each colour block writes up to five groups, always in the same order: texture,
            ' brows, eyes, bottom eyelid and mouth. Each group is its own Select, so an
            ' out-of-range code in one group does not stop the groups after it from being
            ' translated.
            Case 1
                ' Old texture 1 gives 2 under colours 1, 2 and 3, and gives 7 under colours 4, 5
                ' and 6. The colour decides the result even when the old texture code is the same.
                Select Case pl10.SkinTexture

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 2

                    Case 2
                        ' Example: SkinColor 1 with SkinTexture 2. The raw copy above first stores
                        ' 2, and this line then replaces it with 1, so the fallback value never
                        ' reaches the finished row.
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 1

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 7

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 8

                    Case 5
                        ' Old texture 5 gives 14 under colours 1 and 2. It gives 8 under colour 3,
                        ' 9 under colour 4, and 1 under colours 5 and 6.
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 14

                End Select

                ' One old Brows code from 1 to 15 fills four columns: Eyebrow_Shape,
                ' Eyebrow_Thickness, Eyebrow_Type and Brows_Darkness. A code outside 1 to 15
                ' writes none of them, and they keep their previous values. Under this colour, old
                ' codes 8 and 13 give identical results, and so do 10 and 12.
                Select Case pl10.Brows
                    ' Example: under colour 1, old Brows 1 writes Eyebrow_Shape 5,
                    ' Eyebrow_Thickness 2, Eyebrow_Type 1 and Brows_Darkness 2. Across all six
                    ' colours, every thickness written is 1, 2 or 3, and every darkness is 2, 3 or
                    ' 4.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    ' Under colour 1, old codes 1 to 3 give darkness 2, codes 4 to 6 give 3, and
                    ' every code from 7 to 15 gives 4.
                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4


                    Case 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4


                    ' Old Brows 14 writes the same four values, 13, 3, 1 and 4, under colour 1 and
                    ' under colour 2. Under the other colours the same old code gives a different
                    ' shape or type.
                    Case 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 15
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                End Select

                ' Only old codes 1 to 7 are translated. Any other value leaves Eyes as it was.
                Select Case pl10.Eyes
                    ' Old Eyes 1 gives 6 under every colour except colour 2, where it gives 2.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 6

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 1

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 12

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 11

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 14

                    Case 7
                        ' Old Eyes 7 gives 15 here and under colours 5 and 6. It gives 11 under
                        ' colour 2, 14 under colour 3 and 9 under colour 4.
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 15

                End Select

                ' Only old codes 1 to 8 are translated. Any other value leaves Bottom_Eyelid as it
                ' was.
                Select Case pl10.Bottom_Eyelid
                    ' Old eyelid 1 gives 1 under colours 1, 3 and 4, and gives 3 under colours 2,
                    ' 5 and 6.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 14

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 15

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 7

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 9

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 10

                    Case 8
                        ' Old eyelid 8 gives 11 under colours 1 and 3, 8 under colour 2, and 12
                        ' under colours 4, 5 and 6.
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 11

                End Select

                ' Only old codes 1 to 5 are translated. Under this colour, codes 4 and 5 both give
                ' 4.
                Select Case pl10.Mouth_Type
                    ' Old Mouth 1 keeps the value 1 only under colours 1 and 2. Colour 3 gives 2,
                    ' colour 4 gives 3, and colours 5 and 6 give 4.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1

                    Case 2
                        ' Old Mouth 2 gives 7 only under this colour. The only other mouth result
                        ' of 7 is old Mouth 5 under colour 3.
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 7


                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 2


                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                End Select

            ' Within this colour, old textures 1 and 4 both give 2, old Eyes 4 and 6 both give 5,
            ' old eyelids 2 and 4 both give 1, old eyelids 6 and 8 both give 8, and old Mouth 2
            ' and 4 both give 4.
            Case 2

                ' Under colour 2, old textures 1 to 5 give 2, 4, 3, 2 and 14. New texture 1 is
                ' never produced under this colour, even though colours 1, 3, 5 and 6 can produce
                ' it.
                Select Case pl10.SkinTexture

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 2

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 4

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 3

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 2

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 14

                End Select

                Select Case pl10.Brows

                    ' Under colour 2, old codes 1, 2, 5, 6, 9 and 12 all give Eyebrow_Type 3. That
                    ' is more codes giving type 3 than under any other colour.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        ' This case sets Eyebrow_Type to 9, unlike every other brow case in these
                        ' tables.
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    ' Under colour 2, old Brows 8 and 13 differ only in Eyebrow_Type: 8 writes
                    ' type 2 and 13 writes type 1. Both write shape 5, thickness 2 and darkness 4.
                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 15
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                End Select

                Select Case pl10.Eyes

                    ' Under colour 2, old eye codes 1 to 4 map to 2, 3, 4 and 5 in order. Under
                    ' every other colour, old code 1 gives 6.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 2

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 3

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 4

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 5

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 10

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 5

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 11

                End Select

                Select Case pl10.Bottom_Eyelid
                    ' Under colour 2, old eyelid 3 gives 2. Old eyelids 7 and 8 are the only codes
                    ' in this table that keep their own numbers.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 3

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 2

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 9

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 7

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                End Select

                Select Case pl10.Mouth_Type
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1


                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 2


                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 5
                        ' Old Mouth 5 gives 6 only under this colour. No other colour's mouth
                        ' table produces 6.
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 6


                End Select

            ' Within this colour, old Eyes 2 and 5 both give 9, old Mouth 2 and 4 both give 1, and
            ' old Brows 4 and 7 fill all four brow columns with the same values.
            Case 3

                ' Under colour 3, old textures 1 to 4 give 2, 3, 4 and 1, and old texture 5 gives
                ' 8.
                Select Case pl10.SkinTexture

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 2

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 3

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 4

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 1


                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 8

                End Select

                Select Case pl10.Brows

                    ' Under colour 3, old Brows 1, 4 and 7 all give Eyebrow_Shape 7, thickness 1
                    ' and type 1. Old code 1 differs from the other two only in darkness: 2
                    ' against 3.
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    ' Under colour 3, every old brow code from 8 to 15 gives darkness 4. Codes 5
                    ' and 6 also give 4, while code 7 gives 3.
                    Case 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 15
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                End Select

                ' Under colour 3, old Eyes 1 to 7 give 6, 9, 1, 12, 9, 11 and 14. New eye 1 comes
                ' from old code 3 here, but from old code 2 under colours 1 and 4.
                Select Case pl10.Eyes
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 6

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9
                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 1

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 12

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 11

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 14

                End Select

                Select Case pl10.Bottom_Eyelid
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    ' Old eyelid 2 gives 15 here and under colours 5 and 6. It gives 14 under
                    ' colour 1, 1 under colour 2 and 2 under colour 4.
                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 15

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 13

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 14

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 7

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 9

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 11

                End Select

                Select Case pl10.Mouth_Type
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 2


                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1


                    ' Old Mouth 3 gives 2 under colours 1 and 2, 4 under this colour and colour 4,
                    ' and 1 under colours 5 and 6.
                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1


                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 7

                End Select

            ' Within this colour, old Eyes 4 and 7 both give 9, old Mouth 1 and 4 both give 3, and
            ' old Mouth 3 and 5 both give 4.
            Case 4

                ' Under colour 4, the texture table gives 7, 1, 14, 4 and 9. The result 9 comes
                ' from no other colour's texture table.
                Select Case pl10.SkinTexture

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 7

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 1

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 14

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 4

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 9

                End Select

                ' Under colour 4, darkness rises with the old code. Codes 2 to 5 give 2, codes 1
                ' and 6 to 9 give 3, and codes 10 to 15 give 4.
                Select Case pl10.Brows

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    ' Old Brows 4 gives Eyebrow_Type 3 here, and so do old codes 8 and 14. Every
                    ' other code under this colour gives type 1 or 2.
                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 2

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    ' Under colour 4, old Brows 6 and 9 both give shape 9, thickness 1 and
                    ' darkness 3. They differ only in Eyebrow_Type: 6 writes 2 and 9 writes 1.
                    Case 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    ' Under colour 4, old Brows 11, 14 and 15 all give Eyebrow_Shape 5. They are
                    ' told apart by thickness and type: 3 and 2 for code 11, 3 and 3 for code 14,
                    ' and 2 and 1 for code 15.
                    Case 15
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                End Select

                Select Case pl10.Eyes
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 6

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 1

                    Case 3
                        ' Old Eyes 3 gives 8 only under this colour. No other colour's eye table
                        ' produces 8.
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 8

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 11

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 15

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9

                End Select

                Select Case pl10.Bottom_Eyelid
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 2

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 14

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 10

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 7

                    Case 6
                        ' Old eyelid 6 gives 5 only under this colour. This is the one place in
                        ' the eyelid tables that produces 5.
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 5

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 12

                End Select

                Select Case pl10.Mouth_Type
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 3


                    ' Old Mouth 2 gives 1 here and under colour 3. It gives 7 under colour 1, 4
                    ' under colour 2, and 3 under colours 5 and 6.
                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1


                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 3


                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4

                End Select

            ' The texture, brow, eye, eyelid and mouth values for this colour are repeated
            ' unchanged under colour 6 below. Within this colour, old Mouth 1 and 5 both give 4,
            ' and old Mouth 2 and 4 both give 3.
            Case 5

                Select Case pl10.SkinTexture

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 7

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 3

                    ' Old texture 3 gives 12 only under colours 5 and 6. No other colour's texture
                    ' table produces 12.
                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 12

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 14

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 1

                End Select

                ' Under colours 5 and 6, darkness 2 never occurs, and every brow code gives
                ' darkness 3 or 4.
                Select Case pl10.Brows

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    ' Under colour 5, old Brows 5 and 6 share shape 4 and thickness 2. Code 5
                    ' writes type 3 and darkness 4, while code 6 writes type 1 and darkness 3.
                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    ' Under colour 5, old Brows 3, 8, 13 and 14 all give Eyebrow_Shape 12. Their
                    ' thicknesses are 2, 1, 2 and 3, and their darkness values are 4, 4, 3 and 4.
                    Case 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 15
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                End Select

                Select Case pl10.Eyes
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 6

                    ' Old Eyes 2 gives 13 only under colours 5 and 6. No other colour's eye table
                    ' produces 13.
                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 13

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 12

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 10

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 11

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 15

                End Select

                Select Case pl10.Bottom_Eyelid
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 3

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 15

                    ' Old eyelid 3 gives 13 here and under colour 3. It gives 15 under colour 1, 2
                    ' under colour 2 and 14 under colour 4.
                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 13

                    Case 4
                        ' Old eyelid 4 gives 1 here, the same as under colour 2. Colour 1 gives 7,
                        ' colour 3 gives 14 and colour 4 gives 10.
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 10

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 9

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 12

                End Select

                Select Case pl10.Mouth_Type
                    Case 1
                        ' Under colour 5, old mouth codes 1 to 5 give 4, 3, 1, 3 and 4. The
                        ' results mirror around old code 3.
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 3


                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1


                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 3


                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4

                End Select

            ' Every table under colour 6 holds the same values as the one under colour 5, case for
            ' case. They are separate copies, so a change made to one colour is not carried over
            ' to the other.
            Case 6

                ' Colour 6 repeats colour 5, so an old player with SkinColor 5 or 6 gets identical
                ' translated face codes. SkinColor itself is still stored as 5 or 6 by the raw
                ' copy above.
                Select Case pl10.SkinTexture

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 7

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 3

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 12

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 14

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("SkinTexture") = 1

                End Select

                Select Case pl10.Brows

                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 10
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 11
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 13
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 3

                    Case 14
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 12
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                    Case 15
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Shape") = 9
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Thickness") = 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Type") = 1
                        Main_Form.Table_Players_2013.Rows(index)("Brows_Darkness") = 4

                End Select

                ' Example: SkinColor 6 with old Eyes 4 writes Eyes 10, the same as SkinColor 5
                ' with old Eyes 4.
                Select Case pl10.Eyes
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 6

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 13

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 12

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 10

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 9

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 11

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Eyes") = 15

                End Select

                Select Case pl10.Bottom_Eyelid
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 3

                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 15

                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 13

                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 1

                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 10

                    Case 6
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 8

                    Case 7
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 9

                    Case 8
                        Main_Form.Table_Players_2013.Rows(index)("Bottom_Eyelid") = 12

                End Select

                ' Under this colour, as under every other, an old mouth code outside 1 to 5 writes
                ' nothing, and Mouth_Type keeps the value the row held before.
                Select Case pl10.Mouth_Type
                    Case 1
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4


                    Case 2
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 3


                    Case 3
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 1


                    Case 4
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 3


                    Case 5
                        Main_Form.Table_Players_2013.Rows(index)("Mouth_Type") = 4

                End Select

        End Select

        ' From here to the end of the method, every column is written for all players, unlike the
        ' translated face codes above.
        Main_Form.Table_Players_2013.Rows(index)("Wrinkles") = pl10.Wrinkles
        ' Columns with no counterpart in the old record get fixed values here and below:
        ' Facial_Build 0, Forehead 1, eyebrow colour 0/0/0, horizontal pupil position 0,
        ' Nasal_Bridge 0 and Jaw_Neck_Line 0. Every imported player gets these same values
        ' whatever the source holds.
        Main_Form.Table_Players_2013.Rows(index)("Facial_Build") = 0
        ' One old jaw value drives two new sliders with opposite signs. Example: 3 gives
        ' Jaw_Width_Height -3 and Jaw_Width_Width 3, and 0 gives 0 for both.
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width_Height") = -pl10.Profile_Jawbone_Shape
        ' Jaw_Width_Width is the unnegated half of the jaw pair. Jaw_Width_Height plus
        ' Jaw_Width_Width is therefore always 0 for a player written here. Changing the sign on
        ' one line without the other breaks that link.
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width_Width") = pl10.Profile_Jawbone_Shape
        ' Cheekbone_Size has the same field name in both formats and is copied with no sign
        ' change, unlike the jaw pair just above.
        Main_Form.Table_Players_2013.Rows(index)("Cheekbone_Size") = pl10.Cheekbone_Size
        Main_Form.Table_Players_2013.Rows(index)("Cheek_Size") = pl10.Profile_Cheek_Shape
        ' Face_Size and Face_Position are copied unchanged. No face measurement in this stretch is
        ' clamped to a range before it is stored.
        Main_Form.Table_Players_2013.Rows(index)("Face_Size") = pl10.Face_Size
        Main_Form.Table_Players_2013.Rows(index)("Face_Position") = pl10.Face_Position
        Main_Form.Table_Players_2013.Rows(index)("Forehead") = 1
        ' Brows_Angle and Brows_Height keep their signs, while several eye, nose and mouth values
        ' further down are negated. The sign rule is set line by line for each column, and no
        ' shared rule covers them.
        Main_Form.Table_Players_2013.Rows(index)("Brows_Angle") = pl10.Brows_Angle
        Main_Form.Table_Players_2013.Rows(index)("Brows_Height") = pl10.Brows_Height
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Spacing") = pl10.Eyebrow_Spacing
        ' Column names here and elsewhere, such as "Brow_Lenght" and "Jeud'equipe", must match the
        ' table's columns exactly as spelled. The DataRow indexer throws ArgumentException for a
        ' name the table does not have.
        Main_Form.Table_Players_2013.Rows(index)("Brow_Lenght") = pl10.Eyebrow_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Brows_Depth_Forehead") = pl10.Brows_Depth_Between
        ' The eyebrow colour is not read from the record; all three channels are set to 0.
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color1_R") = 0
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color2_G") = 0
        Main_Form.Table_Players_2013.Rows(index)("Eyebrow_Color3_B") = 0
        ' Several new columns take old fields under a different name: Eye_Shape from Eyelid_Shape,
        ' Cheek_Size from Profile_Cheek_Shape, Brows_Depth_Forehead from Brows_Depth_Between,
        ' Ear_Shape from Ears_Shape_Horizontal and Mouth_Shape from Mouth_Corner_Position. These
        ' pairings are the only record of which old field feeds which new column.
        Main_Form.Table_Players_2013.Rows(index)("Eye_Shape") = pl10.Eyelid_Shape
        Main_Form.Table_Players_2013.Rows(index)("Eye_Size_Upper") = pl10.Eye_Size_Lenght
        ' The old format has a single eye length, so the upper and lower sizes both take that same
        ' value.
        Main_Form.Table_Players_2013.Rows(index)("Eye_Size_Lower") = pl10.Eye_Size_Lenght
        ' Eye_Width and the two eye positions are copied unchanged. Among the eye values, only
        ' Eyes_Angle is negated.
        Main_Form.Table_Players_2013.Rows(index)("Eye_Width") = pl10.Eyes_Size_Width
        Main_Form.Table_Players_2013.Rows(index)("Eye_Position_Height") = pl10.Eye_Position_Height
        Main_Form.Table_Players_2013.Rows(index)("Eye_Position_Distance") = pl10.Eye_Position_Gap_Between_Eyes
        ' This follows the same pattern as the jaw: Eyes_Angle is stored negated for the inner
        ' corner and unchanged for the outer corner. Example: 2 gives Inner_Eye_Corner -2 and
        ' Eye_Corner 2.
        Main_Form.Table_Players_2013.Rows(index)("Inner_Eye_Corner") = -pl10.Eyes_Angle
        ' Eye_Corner is the unnegated half of the Eyes_Angle pair. Inner_Eye_Corner plus
        ' Eye_Corner is therefore always 0 for a player written here, just as with the jaw pair.
        Main_Form.Table_Players_2013.Rows(index)("Eye_Corner") = pl10.Eyes_Angle
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Depth") = pl10.Eyes_Depth
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Size") = pl10.Eyes_Pupil_Size
        ' The vertical pupil column is filled from the field named Eyes_Pupil_Height, so the
        ' source and target names differ here.
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Position_Vertical") = pl10.Eyes_Pupil_Height
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Pupil_Position_Horizontal") = 0
        ' The first eye colour is shifted down by one, while the second is copied unchanged.
        ' Example: 3 is stored as 2, and a source value of 0 would be stored as -1.
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Color1") = pl10.EyesColor1 - 1
        Main_Form.Table_Players_2013.Rows(index)("Eyes_Color2") = pl10.EyesColor2
        ' Ear_Shape reads only the horizontal ear shape field. The ear length and width follow on
        ' the next lines under their own names.
        Main_Form.Table_Players_2013.Rows(index)("Ear_Shape") = pl10.Ears_Shape_Horizontal
        Main_Form.Table_Players_2013.Rows(index)("Ears_Size_Lenght") = pl10.Ears_Size_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Ears_Size_Width") = pl10.Ears_Size_Width
        ' Both nose depth sizes carry over directly, and each keeps its suffix: 1 into 1 and 2
        ' into 2.
        Main_Form.Table_Players_2013.Rows(index)("Nose_Depth_Size1") = pl10.Nose_Depth_Size1
        Main_Form.Table_Players_2013.Rows(index)("Nose_Depth_Size2") = pl10.Nose_Depth_Size2
        ' The nose length is stored with its sign flipped, and the width is copied as it is.
        ' Example: 4 gives -4.
        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge_Width_Lenght") = -pl10.Nose_Lenght
        ' Nose_Width keeps its sign while Nose_Lenght is negated, so two equal source values come
        ' out with opposite signs. Example: Nose_Lenght 2 and Nose_Width 2 give -2 and 2.
        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge_Width_Width") = pl10.Nose_Width
        Main_Form.Table_Players_2013.Rows(index)("Nasal_Bridge") = 0
        ' Nose_Angle and the three nostril fields keep both their source names and their signs.
        Main_Form.Table_Players_2013.Rows(index)("Nose_Angle") = pl10.Nose_Angle
        Main_Form.Table_Players_2013.Rows(index)("Nostril_Shape_Angle") = pl10.Nostril_Shape_Angle
        Main_Form.Table_Players_2013.Rows(index)("Nostril_Shape_Thickness") = pl10.Nostril_Shape_Thickness
        Main_Form.Table_Players_2013.Rows(index)("Nostril_Size") = pl10.Nostril_Size
        ' Mouth_Width and Mouth_Position are copied unchanged. The negated mouth values begin on
        ' the lines that follow.
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Width") = pl10.Mouth_Width
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Position") = pl10.Mouth_Position
        ' Lip protrusion and both lip shapes are stored with their signs flipped, while depth and
        ' both thicknesses are copied unchanged.
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Depth_Lip_Protusion") = -pl10.Mouth_Depth_Lip_Protusion
        ' Example: Mouth_Depth_Lip_Protusion 3 and Mouth_Depth 3 are stored as -3 and 3.
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Depth") = pl10.Mouth_Depth
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Upper_Lip_Thickness") = pl10.Mouth_Upper_Lip_Thickness
        ' Negation works in both directions. Example: a Mouth_Upper_Lip_Shape of -2 is stored as
        ' 2.
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Upper_Lip_Shape") = -pl10.Mouth_Upper_Lip_Shape
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Lower_Lip_Thickness") = pl10.Mouth_Lower_Lip_Thickness
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Lower_Lip_Shape") = -pl10.Mouth_Lower_Lip_Shape
        Main_Form.Table_Players_2013.Rows(index)("Mouth_Shape") = pl10.Mouth_Corner_Position
        ' The three jaw measurements keep their names and their signs. They are separate from
        ' Jaw_Width_Height and Jaw_Width_Width, which both come from Profile_Jawbone_Shape.
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Lenght") = pl10.Jaw_Lenght
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Width") = pl10.Jaw_Width
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Depth") = pl10.Jaw_Depth
        Main_Form.Table_Players_2013.Rows(index)("Jaw_Neck_Line") = 0
        ' The beard type, darkness and R, G, B colour are copied unchanged.
        Main_Form.Table_Players_2013.Rows(index)("Beard_Type") = pl10.Beard_Type
        Main_Form.Table_Players_2013.Rows(index)("Beard_Darkness") = pl10.Beard_Darkness
        Main_Form.Table_Players_2013.Rows(index)("Beard_Color1_R") = pl10.Beard_Color1_R
        Main_Form.Table_Players_2013.Rows(index)("Beard_Color2_G") = pl10.Beard_Color2_G
        Main_Form.Table_Players_2013.Rows(index)("Beard_Color3_B") = pl10.Beard_Color3_B
        ' Height and weight are copied without any unit change or range check in this method.
        Main_Form.Table_Players_2013.Rows(index)("Taille") = pl10.Height
        Main_Form.Table_Players_2013.Rows(index)("Poids") = pl10.Weight
        ' The neck, shoulder, body and head measurements are copied one to one. LegCirc takes
        ' Thigh_Size.
        Main_Form.Table_Players_2013.Rows(index)("NeckLength") = pl10.Neck_Lenght
        ' NeckWidth is filled from Neck_Size. The other body columns likewise pair a short new
        ' name with a longer old one, such as Chest from Chest_Measurement and Waist from
        ' Waist_Size.
        Main_Form.Table_Players_2013.Rows(index)("NeckWidth") = pl10.Neck_Size
        Main_Form.Table_Players_2013.Rows(index)("ShoulderHeight") = pl10.Shoulder_Height
        Main_Form.Table_Players_2013.Rows(index)("ShoulderWidth") = pl10.Shoulder_Width
        Main_Form.Table_Players_2013.Rows(index)("Chest") = pl10.Chest_Measurement
        Main_Form.Table_Players_2013.Rows(index)("Waist") = pl10.Waist_Size
        Main_Form.Table_Players_2013.Rows(index)("Arm") = pl10.Arm_Size
        Main_Form.Table_Players_2013.Rows(index)("LegCirc") = pl10.Thigh_Size
        Main_Form.Table_Players_2013.Rows(index)("Calf") = pl10.Calf_Size
        Main_Form.Table_Players_2013.Rows(index)("LegLength") = pl10.Leg_Lenght
        ' The head length, width and depth close the body group, and each is copied unchanged.
        Main_Form.Table_Players_2013.Rows(index)("HeadLength") = pl10.Head_Lenght
        Main_Form.Table_Players_2013.Rows(index)("HeadWidth") = pl10.Head_Width
        Main_Form.Table_Players_2013.Rows(index)("HeadDepth") = pl10.Head_Depth
        ' Gloves is copied as stored. Unlike Inners below, it has a field of its own in the old
        ' record.
        Main_Form.Table_Players_2013.Rows(index)("Gloves") = pl10.Gloves
        ' Each accessory flag is paired with its own colour column, and both are copied as stored.
        Main_Form.Table_Players_2013.Rows(index)("FBR") = pl10.FriendshipBraceletRight
        ' CFBR is the colour column for FBR. The colour is written even when the bracelet flag is
        ' off, so the stored colour does not depend on whether the accessory is worn. The same
        ' holds for CFBL, CWBR, CWBL and ColorUnderShort.
        Main_Form.Table_Players_2013.Rows(index)("CFBR") = pl10.FriendshipBraceletRightColour
        Main_Form.Table_Players_2013.Rows(index)("FBL") = pl10.FriendshipBraceletLeft
        Main_Form.Table_Players_2013.Rows(index)("CFBL") = pl10.FriendshipBraceletLeftColour
        Main_Form.Table_Players_2013.Rows(index)("WBR") = pl10.WristbandRight
        Main_Form.Table_Players_2013.Rows(index)("CWBR") = pl10.WristbandRightColour
        Main_Form.Table_Players_2013.Rows(index)("WBL") = pl10.WristbandLeft
        Main_Form.Table_Players_2013.Rows(index)("CWBL") = pl10.WristbandLeftColour
        Main_Form.Table_Players_2013.Rows(index)("UnderShort") = pl10.Undershorts
        Main_Form.Table_Players_2013.Rows(index)("ColorUnderShort") = pl10.UndershortsColour
        ' Tape, UniformSocks and UniformSleeves have no paired colour column, and each is copied
        ' alone.
        Main_Form.Table_Players_2013.Rows(index)("Tape") = pl10.Tape
        Main_Form.Table_Players_2013.Rows(index)("UniformSocks") = pl10.UniformSocks
        Main_Form.Table_Players_2013.Rows(index)("UniformSleeves") = pl10.UniformSleeves
        Main_Form.Table_Players_2013.Rows(index)("Untucked") = pl10.Untucked_shirt
        Main_Form.Table_Players_2013.Rows(index)("Tight_kit") = pl10.Tight_Kit
        ' Inners has no source in the old record and is always set to False.
        Main_Form.Table_Players_2013.Rows(index)("Inners") = False
        ' The dribbling, kick and celebration styles are copied as stored, with no translation
        ' table like the one used for face codes.
        Main_Form.Table_Players_2013.Rows(index)("MouvDribble") = pl10.DribblingStyle
        ' CoupFranc, TirauBut and Degagement take the free kick, penalty and drop kick styles, in
        ' that order.
        Main_Form.Table_Players_2013.Rows(index)("CoupFranc") = pl10.FreeKickStyle
        Main_Form.Table_Players_2013.Rows(index)("TirauBut") = pl10.PenaltyKickStyle
        Main_Form.Table_Players_2013.Rows(index)("Degagement") = pl10.DropKickStyle
        ' Both celebration slots are copied in order, slot 1 into Danseapresbut1 and slot 2 into
        ' Danseapresbut2. This is the method's last write, so if nothing has thrown by this point,
        ' every column written in this method has been set.
        Main_Form.Table_Players_2013.Rows(index)("Danseapresbut1") = pl10.GoalCelebration1
        Main_Form.Table_Players_2013.Rows(index)("Danseapresbut2") = pl10.GoalCelebration2

    End Sub

End Class
