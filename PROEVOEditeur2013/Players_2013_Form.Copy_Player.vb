' Copies chosen groups of columns from one row of the player table held by Main_Form to another
' row of the same table. Each group is switched on by a checkbox on Options. Copy_Player reads
' each source value from row Ini and writes it into row Dest, one column at a time, so the two
' rows end up equal only in the groups ticked when the call is made. Nothing is returned and
' nothing is kept between calls. The table itself is the shared state, and every assignment is a
' separate change to the destination row.
Imports PES2013Lib.PES2013
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Dest and Ini are positions in the table's Rows collection, not key values. A caller working
    ''' from a sorted or filtered view has to map the view row back to its table position first. An
    ''' index outside 0 to Rows.Count - 1 throws at the first ticked block. Example: with only
    ''' Positions and Motions ticked, Copy_Player(5, 12) writes 16 position columns and 6 motion
    ''' columns from row 12 into row 5, and the other 199 columns of row 5 stay as they were. With
    ''' every box ticked the call writes 221 columns.
    ''' </summary>
    Private Sub Copy_Player(ByVal Dest As Integer, ByVal Ini As Integer)

        ' Each of the nine checkbox tests reads the box's current state on every call, and the
        ' tests do not depend on one another, so any mix of boxes may be ticked. When none is
        ' ticked the method returns without touching the table, so even out-of-range Dest or Ini
        ' values pass without error. No block reads from Dest, so block order does not change the
        ' result when Dest and Ini differ. When they are equal, each assignment writes a value
        ' back onto its own cell.
        If Options.CheckBox_Import_Player_Name.Checked = True Then
            ' Each line reads the Ini cell and assigns that object to the Dest cell directly, with
            ' no BeginEdit and no Try block. If a later column fails, the columns already written
            ' stay in place and the row is left half-copied. A misspelt column name throws
            ' ArgumentException, and a read-only column throws on write. Both rows belong to one
            ' table, so each column has the same type on both sides and no conversion happens. A
            ' DBNull in the source is copied as DBNull.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nom") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nom")
            Main_Form.Table_Players_2013.Rows(Dest).Item("NomDos") = Main_Form.Table_Players_2013.Rows(Ini).Item("NomDos")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Commentaire") = Main_Form.Table_Players_2013.Rows(Ini).Item("Commentaire")
            Main_Form.Table_Players_2013.Rows(Dest).Item("EspacementLettre") = Main_Form.Table_Players_2013.Rows(Ini).Item("EspacementLettre")
        End If

        ' This basic-settings block copies seven columns together, among them Nationalite, Age and
        ' Reputation. Ticking it alone leaves the destination's positions, abilities and body
        ' values unchanged. The destination can therefore end up with the source's Age beside its
        ' own ability values.
        If Options.CheckBox_Import_Basic_Settings.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nationalite") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nationalite")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Age") = Main_Form.Table_Players_2013.Rows(Ini).Item("Age")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PiedFort") = Main_Form.Table_Players_2013.Rows(Ini).Item("PiedFort")
            Main_Form.Table_Players_2013.Rows(Dest).Item("FrequenceBlessure") = Main_Form.Table_Players_2013.Rows(Ini).Item("FrequenceBlessure")
            Main_Form.Table_Players_2013.Rows(Dest).Item("TypedeProgression") = Main_Form.Table_Players_2013.Rows(Ini).Item("TypedeProgression")
            ' Attack_Level belongs to this block, not to the abilities block. Copying abilities
            ' alone therefore keeps the destination's own Attack_Level, and copying basic settings
            ' alone replaces it.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Attack_Level") = Main_Form.Table_Players_2013.Rows(Ini).Item("Attack_Level")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Reputation") = Main_Form.Table_Players_2013.Rows(Ini).Item("Reputation")
        End If

        ' The positions block copies the fourteen position columns from CF to GK together with
        ' Coteprefere and Positionenregistree, 16 columns in all. The destination gets the
        ' source's whole set of position values in one step, never a mix of its own entries and
        ' the source's.
        If Options.CheckBox_Import_Positions.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("CF") = Main_Form.Table_Players_2013.Rows(Ini).Item("CF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("SS") = Main_Form.Table_Players_2013.Rows(Ini).Item("SS")
            Main_Form.Table_Players_2013.Rows(Dest).Item("RWF") = Main_Form.Table_Players_2013.Rows(Ini).Item("RWF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LWF") = Main_Form.Table_Players_2013.Rows(Ini).Item("LWF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("AMF") = Main_Form.Table_Players_2013.Rows(Ini).Item("AMF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("RMF") = Main_Form.Table_Players_2013.Rows(Ini).Item("RMF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LMF") = Main_Form.Table_Players_2013.Rows(Ini).Item("LMF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CMF") = Main_Form.Table_Players_2013.Rows(Ini).Item("CMF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("DMF") = Main_Form.Table_Players_2013.Rows(Ini).Item("DMF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("RB") = Main_Form.Table_Players_2013.Rows(Ini).Item("RB")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LB") = Main_Form.Table_Players_2013.Rows(Ini).Item("LB")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CB") = Main_Form.Table_Players_2013.Rows(Ini).Item("CB")
            Main_Form.Table_Players_2013.Rows(Dest).Item("SW") = Main_Form.Table_Players_2013.Rows(Ini).Item("SW")
            Main_Form.Table_Players_2013.Rows(Dest).Item("GK") = Main_Form.Table_Players_2013.Rows(Ini).Item("GK")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Coteprefere") = Main_Form.Table_Players_2013.Rows(Ini).Item("Coteprefere")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Positionenregistree") = Main_Form.Table_Players_2013.Rows(Ini).Item("Positionenregistree")
        End If

        ' The abilities block copies 29 columns, from Attaque to FrPiedFaible. The Pr and Vt
        ' columns for dribble, short pass and long pass sit side by side, as do PrPiedFaible and
        ' FrPiedFaible. Because each pair falls under this one checkbox, no pair can be split
        ' between source and destination values.
        If Options.CheckBox_Import_Abilities.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("Attaque") = Main_Form.Table_Players_2013.Rows(Ini).Item("Attaque")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Defense") = Main_Form.Table_Players_2013.Rows(Ini).Item("Defense")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Equilibre") = Main_Form.Table_Players_2013.Rows(Ini).Item("Equilibre")
            Main_Form.Table_Players_2013.Rows(Dest).Item("ConditionPhysique") = Main_Form.Table_Players_2013.Rows(Ini).Item("ConditionPhysique")
            Main_Form.Table_Players_2013.Rows(Dest).Item("VitesseMaximum") = Main_Form.Table_Players_2013.Rows(Ini).Item("VitesseMaximum")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Acceleration") = Main_Form.Table_Players_2013.Rows(Ini).Item("Acceleration")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Reaction") = Main_Form.Table_Players_2013.Rows(Ini).Item("Reaction")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Agilite") = Main_Form.Table_Players_2013.Rows(Ini).Item("Agilite")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PrDribble") = Main_Form.Table_Players_2013.Rows(Ini).Item("PrDribble")
            Main_Form.Table_Players_2013.Rows(Dest).Item("VtDribble") = Main_Form.Table_Players_2013.Rows(Ini).Item("VtDribble")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PrPasseCourte") = Main_Form.Table_Players_2013.Rows(Ini).Item("PrPasseCourte")
            Main_Form.Table_Players_2013.Rows(Dest).Item("VtPasseCourte") = Main_Form.Table_Players_2013.Rows(Ini).Item("VtPasseCourte")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PrPasseLongue") = Main_Form.Table_Players_2013.Rows(Ini).Item("PrPasseLongue")
            Main_Form.Table_Players_2013.Rows(Dest).Item("VtPasseLongue") = Main_Form.Table_Players_2013.Rows(Ini).Item("VtPasseLongue")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PrecisionTir") = Main_Form.Table_Players_2013.Rows(Ini).Item("PrecisionTir")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PuissanceTir") = Main_Form.Table_Players_2013.Rows(Ini).Item("PuissanceTir")
            Main_Form.Table_Players_2013.Rows(Dest).Item("TechniqueTir") = Main_Form.Table_Players_2013.Rows(Ini).Item("TechniqueTir")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PrecisionCF") = Main_Form.Table_Players_2013.Rows(Ini).Item("PrecisionCF")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Effet") = Main_Form.Table_Players_2013.Rows(Ini).Item("Effet")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Tete") = Main_Form.Table_Players_2013.Rows(Ini).Item("Tete")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Detente") = Main_Form.Table_Players_2013.Rows(Ini).Item("Detente")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Technique") = Main_Form.Table_Players_2013.Rows(Ini).Item("Technique")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Agressivite") = Main_Form.Table_Players_2013.Rows(Ini).Item("Agressivite")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mental") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mental")
            Main_Form.Table_Players_2013.Rows(Dest).Item("TechniqueGardien") = Main_Form.Table_Players_2013.Rows(Ini).Item("TechniqueGardien")
            ' The column name contains an apostrophe inside the string literal. That is legal in a
            ' VB string and must match the table's column name character for character, apart from
            ' letter case.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jeud'equipe") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jeud'equipe")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Endurance") = Main_Form.Table_Players_2013.Rows(Ini).Item("Endurance")
            Main_Form.Table_Players_2013.Rows(Dest).Item("PrPiedFaible") = Main_Form.Table_Players_2013.Rows(Ini).Item("PrPiedFaible")
            Main_Form.Table_Players_2013.Rows(Dest).Item("FrPiedFaible") = Main_Form.Table_Players_2013.Rows(Ini).Item("FrPiedFaible")
        End If

        ' The Player_Index checkbox controls 44 columns: P01 to P18, three named columns, and S04
        ' to S26. Only the S columns listed here are copied, and each is found by its exact text,
        ' so a column renamed in the table would throw here at the first ticked call.
        If Options.CheckBox_Import_Player_Index.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("P01") = Main_Form.Table_Players_2013.Rows(Ini).Item("P01")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P02") = Main_Form.Table_Players_2013.Rows(Ini).Item("P02")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P03") = Main_Form.Table_Players_2013.Rows(Ini).Item("P03")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P04") = Main_Form.Table_Players_2013.Rows(Ini).Item("P04")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P05") = Main_Form.Table_Players_2013.Rows(Ini).Item("P05")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P06") = Main_Form.Table_Players_2013.Rows(Ini).Item("P06")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P07") = Main_Form.Table_Players_2013.Rows(Ini).Item("P07")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P08") = Main_Form.Table_Players_2013.Rows(Ini).Item("P08")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P09") = Main_Form.Table_Players_2013.Rows(Ini).Item("P09")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P10") = Main_Form.Table_Players_2013.Rows(Ini).Item("P10")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P11") = Main_Form.Table_Players_2013.Rows(Ini).Item("P11")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P12") = Main_Form.Table_Players_2013.Rows(Ini).Item("P12")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P13") = Main_Form.Table_Players_2013.Rows(Ini).Item("P13")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P14") = Main_Form.Table_Players_2013.Rows(Ini).Item("P14")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P15") = Main_Form.Table_Players_2013.Rows(Ini).Item("P15")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P16") = Main_Form.Table_Players_2013.Rows(Ini).Item("P16")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P17") = Main_Form.Table_Players_2013.Rows(Ini).Item("P17")
            Main_Form.Table_Players_2013.Rows(Dest).Item("P18") = Main_Form.Table_Players_2013.Rows(Ini).Item("P18")
            ' PasseSansControle, Exterieur and ToucheLongue sit between the P series and the S
            ' series and fall under the same checkbox. Unticking Player_Index skips them together
            ' with all P and S columns.
            Main_Form.Table_Players_2013.Rows(Dest).Item("PasseSansControle") = Main_Form.Table_Players_2013.Rows(Ini).Item("PasseSansControle")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Exterieur") = Main_Form.Table_Players_2013.Rows(Ini).Item("Exterieur")
            Main_Form.Table_Players_2013.Rows(Dest).Item("ToucheLongue") = Main_Form.Table_Players_2013.Rows(Ini).Item("ToucheLongue")
            ' S04 is the first S column listed. From here to S26 the columns are copied in numeric
            ' order, 23 in all.
            Main_Form.Table_Players_2013.Rows(Dest).Item("S04") = Main_Form.Table_Players_2013.Rows(Ini).Item("S04")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S05") = Main_Form.Table_Players_2013.Rows(Ini).Item("S05")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S06") = Main_Form.Table_Players_2013.Rows(Ini).Item("S06")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S07") = Main_Form.Table_Players_2013.Rows(Ini).Item("S07")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S08") = Main_Form.Table_Players_2013.Rows(Ini).Item("S08")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S09") = Main_Form.Table_Players_2013.Rows(Ini).Item("S09")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S10") = Main_Form.Table_Players_2013.Rows(Ini).Item("S10")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S11") = Main_Form.Table_Players_2013.Rows(Ini).Item("S11")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S12") = Main_Form.Table_Players_2013.Rows(Ini).Item("S12")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S13") = Main_Form.Table_Players_2013.Rows(Ini).Item("S13")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S14") = Main_Form.Table_Players_2013.Rows(Ini).Item("S14")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S15") = Main_Form.Table_Players_2013.Rows(Ini).Item("S15")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S16") = Main_Form.Table_Players_2013.Rows(Ini).Item("S16")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S17") = Main_Form.Table_Players_2013.Rows(Ini).Item("S17")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S18") = Main_Form.Table_Players_2013.Rows(Ini).Item("S18")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S19") = Main_Form.Table_Players_2013.Rows(Ini).Item("S19")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S20") = Main_Form.Table_Players_2013.Rows(Ini).Item("S20")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S21") = Main_Form.Table_Players_2013.Rows(Ini).Item("S21")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S22") = Main_Form.Table_Players_2013.Rows(Ini).Item("S22")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S23") = Main_Form.Table_Players_2013.Rows(Ini).Item("S23")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S24") = Main_Form.Table_Players_2013.Rows(Ini).Item("S24")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S25") = Main_Form.Table_Players_2013.Rows(Ini).Item("S25")
            Main_Form.Table_Players_2013.Rows(Dest).Item("S26") = Main_Form.Table_Players_2013.Rows(Ini).Item("S26")
        End If

        ' The appearance block copies 12 columns: face and hair modes, the two linking values, the
        ' face and hair slots, and the R, G and B parts of the hair and accessory hair colours.
        ' Each colour is stored as three separate columns. All three are copied under this one
        ' checkbox, so a destination never ends up with channels taken from two different players.
        If Options.CheckBox_Import_Appearance.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("FaceMode") = Main_Form.Table_Players_2013.Rows(Ini).Item("FaceMode")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LinkingFace") = Main_Form.Table_Players_2013.Rows(Ini).Item("LinkingFace")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LinkingHair") = Main_Form.Table_Players_2013.Rows(Ini).Item("LinkingHair")
            Main_Form.Table_Players_2013.Rows(Dest).Item("FaceSlot") = Main_Form.Table_Players_2013.Rows(Ini).Item("FaceSlot")
            ' Column names are looked up in the table's column collection. That lookup also
            ' accepts a spelling with different capitals when only one column fits, so "Hairslot"
            ' still finds a column defined with other capitals. Apart from case, the text must
            ' match exactly, as must the "Lenght" spellings in the physique block.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Hairslot") = Main_Form.Table_Players_2013.Rows(Ini).Item("Hairslot")
            Main_Form.Table_Players_2013.Rows(Dest).Item("HairMode") = Main_Form.Table_Players_2013.Rows(Ini).Item("HairMode")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Hair_Color1_R") = Main_Form.Table_Players_2013.Rows(Ini).Item("Hair_Color1_R")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Hair_Color2_G") = Main_Form.Table_Players_2013.Rows(Ini).Item("Hair_Color2_G")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Hair_Color3_B") = Main_Form.Table_Players_2013.Rows(Ini).Item("Hair_Color3_B")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Accessory_Hair_Color1_R") = Main_Form.Table_Players_2013.Rows(Ini).Item("Accessory_Hair_Color1_R")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Accessory_Hair_Color2_G") = Main_Form.Table_Players_2013.Rows(Ini).Item("Accessory_Hair_Color2_G")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Accessory_Hair_Color3_B") = Main_Form.Table_Players_2013.Rows(Ini).Item("Accessory_Hair_Color3_B")
        End If

        ' The physique block is the largest, with 85 columns. It covers skin, face shape, brows,
        ' eyes, ears, nose, mouth, jaw, beard, Taille and Poids, and the neck, body and head
        ' sizes. Eyebrow and beard colours are here rather than with the hair colours. A copy with
        ' only Appearance ticked therefore changes hair colour but keeps the destination's eyebrow
        ' and beard colours.
        If Options.CheckBox_Import_Physique.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("SkinColor") = Main_Form.Table_Players_2013.Rows(Ini).Item("SkinColor")
            Main_Form.Table_Players_2013.Rows(Dest).Item("SkinTexture") = Main_Form.Table_Players_2013.Rows(Ini).Item("SkinTexture")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Wrinkles") = Main_Form.Table_Players_2013.Rows(Ini).Item("Wrinkles")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Facial_Build") = Main_Form.Table_Players_2013.Rows(Ini).Item("Facial_Build")
            ' Jaw columns appear twice in this block: Jaw_Width_Height and Jaw_Width_Width here,
            ' and Jaw_Lenght to Jaw_Neck_Line further down. All of them are governed by the same
            ' checkbox, so they always move together.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jaw_Width_Height") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jaw_Width_Height")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jaw_Width_Width") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jaw_Width_Width")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Cheekbone_Size") = Main_Form.Table_Players_2013.Rows(Ini).Item("Cheekbone_Size")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Cheek_Size") = Main_Form.Table_Players_2013.Rows(Ini).Item("Cheek_Size")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Face_Size") = Main_Form.Table_Players_2013.Rows(Ini).Item("Face_Size")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Face_Position") = Main_Form.Table_Players_2013.Rows(Ini).Item("Face_Position")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Forehead") = Main_Form.Table_Players_2013.Rows(Ini).Item("Forehead")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Shape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Shape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Thickness") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Thickness")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Type") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Type")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Brows_Darkness") = Main_Form.Table_Players_2013.Rows(Ini).Item("Brows_Darkness")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Brows_Angle") = Main_Form.Table_Players_2013.Rows(Ini).Item("Brows_Angle")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Brows_Height") = Main_Form.Table_Players_2013.Rows(Ini).Item("Brows_Height")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Spacing") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Spacing")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Brow_Lenght") = Main_Form.Table_Players_2013.Rows(Ini).Item("Brow_Lenght")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Brows_Depth_Forehead") = Main_Form.Table_Players_2013.Rows(Ini).Item("Brows_Depth_Forehead")
            ' Eyebrow colour, like hair colour, is kept as three columns for R, G and B. All three
            ' are copied as one group here.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Color1_R") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Color1_R")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Color2_G") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Color2_G")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyebrow_Color3_B") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyebrow_Color3_B")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Bottom_Eyelid") = Main_Form.Table_Players_2013.Rows(Ini).Item("Bottom_Eyelid")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Shape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Shape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Size_Upper") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Size_Upper")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Size_Lower") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Size_Lower")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Width") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Width")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Position_Height") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Position_Height")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Position_Distance") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Position_Distance")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Inner_Eye_Corner") = Main_Form.Table_Players_2013.Rows(Ini).Item("Inner_Eye_Corner")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eye_Corner") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eye_Corner")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes_Depth") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes_Depth")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes_Pupil_Size") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes_Pupil_Size")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes_Pupil_Position_Vertical") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes_Pupil_Position_Vertical")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes_Pupil_Position_Horizontal") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes_Pupil_Position_Horizontal")
            ' Eye colour uses two columns, Eyes_Color1 and Eyes_Color2, not a three-part colour.
            ' Both are copied together.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes_Color1") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes_Color1")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Eyes_Color2") = Main_Form.Table_Players_2013.Rows(Ini).Item("Eyes_Color2")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Ear_Shape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Ear_Shape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Ears_Size_Lenght") = Main_Form.Table_Players_2013.Rows(Ini).Item("Ears_Size_Lenght")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Ears_Size_Width") = Main_Form.Table_Players_2013.Rows(Ini).Item("Ears_Size_Width")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nose_Depth_Size1") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nose_Depth_Size1")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nose_Depth_Size2") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nose_Depth_Size2")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nasal_Bridge_Width_Lenght") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nasal_Bridge_Width_Lenght")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nasal_Bridge_Width_Width") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nasal_Bridge_Width_Width")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nasal_Bridge") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nasal_Bridge")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nose_Angle") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nose_Angle")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nostril_Shape_Angle") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nostril_Shape_Angle")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nostril_Shape_Thickness") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nostril_Shape_Thickness")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Nostril_Size") = Main_Form.Table_Players_2013.Rows(Ini).Item("Nostril_Size")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Type") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Type")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Width") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Width")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Position") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Position")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Depth_Lip_Protusion") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Depth_Lip_Protusion")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Depth") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Depth")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Upper_Lip_Thickness") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Upper_Lip_Thickness")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Upper_Lip_Shape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Upper_Lip_Shape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Lower_Lip_Thickness") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Lower_Lip_Thickness")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Lower_Lip_Shape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Lower_Lip_Shape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Mouth_Shape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Mouth_Shape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jaw_Lenght") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jaw_Lenght")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jaw_Width") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jaw_Width")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jaw_Depth") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jaw_Depth")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Jaw_Neck_Line") = Main_Form.Table_Players_2013.Rows(Ini).Item("Jaw_Neck_Line")
            ' Beard type, darkness and the three beard colour columns are copied as one unit. The
            ' destination's beard is replaced in full or, when Physique is unticked, kept in full.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Beard_Type") = Main_Form.Table_Players_2013.Rows(Ini).Item("Beard_Type")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Beard_Darkness") = Main_Form.Table_Players_2013.Rows(Ini).Item("Beard_Darkness")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Beard_Color1_R") = Main_Form.Table_Players_2013.Rows(Ini).Item("Beard_Color1_R")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Beard_Color2_G") = Main_Form.Table_Players_2013.Rows(Ini).Item("Beard_Color2_G")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Beard_Color3_B") = Main_Form.Table_Players_2013.Rows(Ini).Item("Beard_Color3_B")
            ' Taille and Poids come under the Physique checkbox, not Basic_Settings. Age and
            ' Nationalite can therefore be copied without changing them, and the reverse.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Taille") = Main_Form.Table_Players_2013.Rows(Ini).Item("Taille")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Poids") = Main_Form.Table_Players_2013.Rows(Ini).Item("Poids")
            ' The neck, shoulder, chest, waist, arm, leg and head size columns that follow also
            ' belong to Physique. Ticking Physique replaces the destination's whole body shape
            ' along with its face.
            Main_Form.Table_Players_2013.Rows(Dest).Item("NeckLength") = Main_Form.Table_Players_2013.Rows(Ini).Item("NeckLength")
            Main_Form.Table_Players_2013.Rows(Dest).Item("NeckWidth") = Main_Form.Table_Players_2013.Rows(Ini).Item("NeckWidth")
            Main_Form.Table_Players_2013.Rows(Dest).Item("ShoulderHeight") = Main_Form.Table_Players_2013.Rows(Ini).Item("ShoulderHeight")
            Main_Form.Table_Players_2013.Rows(Dest).Item("ShoulderWidth") = Main_Form.Table_Players_2013.Rows(Ini).Item("ShoulderWidth")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Chest") = Main_Form.Table_Players_2013.Rows(Ini).Item("Chest")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Waist") = Main_Form.Table_Players_2013.Rows(Ini).Item("Waist")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Arm") = Main_Form.Table_Players_2013.Rows(Ini).Item("Arm")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LegCirc") = Main_Form.Table_Players_2013.Rows(Ini).Item("LegCirc")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Calf") = Main_Form.Table_Players_2013.Rows(Ini).Item("Calf")
            Main_Form.Table_Players_2013.Rows(Dest).Item("LegLength") = Main_Form.Table_Players_2013.Rows(Ini).Item("LegLength")
            Main_Form.Table_Players_2013.Rows(Dest).Item("HeadLength") = Main_Form.Table_Players_2013.Rows(Ini).Item("HeadLength")
            Main_Form.Table_Players_2013.Rows(Dest).Item("HeadWidth") = Main_Form.Table_Players_2013.Rows(Ini).Item("HeadWidth")
            Main_Form.Table_Players_2013.Rows(Dest).Item("HeadDepth") = Main_Form.Table_Players_2013.Rows(Ini).Item("HeadDepth")
        End If

        ' The accessories block copies 18 columns, from Boots to Inners. Four of the short names
        ' each have a partner with a leading C (FBR and CFBR, FBL and CFBL, WBR and CWBR, WBL and
        ' CWBL). Each pair sits in this one block, so ticking it moves both members of every pair
        ' together.
        If Options.CheckBox_Import_Accessories.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("Boots") = Main_Form.Table_Players_2013.Rows(Ini).Item("Boots")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Gloves") = Main_Form.Table_Players_2013.Rows(Ini).Item("Gloves")
            Main_Form.Table_Players_2013.Rows(Dest).Item("FBR") = Main_Form.Table_Players_2013.Rows(Ini).Item("FBR")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CFBR") = Main_Form.Table_Players_2013.Rows(Ini).Item("CFBR")
            Main_Form.Table_Players_2013.Rows(Dest).Item("FBL") = Main_Form.Table_Players_2013.Rows(Ini).Item("FBL")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CFBL") = Main_Form.Table_Players_2013.Rows(Ini).Item("CFBL")
            Main_Form.Table_Players_2013.Rows(Dest).Item("WBR") = Main_Form.Table_Players_2013.Rows(Ini).Item("WBR")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CWBR") = Main_Form.Table_Players_2013.Rows(Ini).Item("CWBR")
            Main_Form.Table_Players_2013.Rows(Dest).Item("WBL") = Main_Form.Table_Players_2013.Rows(Ini).Item("WBL")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CWBL") = Main_Form.Table_Players_2013.Rows(Ini).Item("CWBL")
            ' UnderShort and ColorUnderShort are copied one after the other under the same
            ' checkbox, so the destination gets both values from the source.
            Main_Form.Table_Players_2013.Rows(Dest).Item("UnderShort") = Main_Form.Table_Players_2013.Rows(Ini).Item("UnderShort")
            Main_Form.Table_Players_2013.Rows(Dest).Item("ColorUnderShort") = Main_Form.Table_Players_2013.Rows(Ini).Item("ColorUnderShort")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Tape") = Main_Form.Table_Players_2013.Rows(Ini).Item("Tape")
            Main_Form.Table_Players_2013.Rows(Dest).Item("UniformSocks") = Main_Form.Table_Players_2013.Rows(Ini).Item("UniformSocks")
            Main_Form.Table_Players_2013.Rows(Dest).Item("UniformSleeves") = Main_Form.Table_Players_2013.Rows(Ini).Item("UniformSleeves")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Untucked") = Main_Form.Table_Players_2013.Rows(Ini).Item("Untucked")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Tight_kit") = Main_Form.Table_Players_2013.Rows(Ini).Item("Tight_kit")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Inners") = Main_Form.Table_Players_2013.Rows(Ini).Item("Inners")
        End If

        ' The motions block copies six columns, from MouvDribble to Danseapresbut2. As the last
        ' block it is written after all the others, so if any earlier ticked block throws, no
        ' motion column in the destination is changed.
        If Options.CheckBox_Import_Motions.Checked = True Then
            Main_Form.Table_Players_2013.Rows(Dest).Item("MouvDribble") = Main_Form.Table_Players_2013.Rows(Ini).Item("MouvDribble")
            Main_Form.Table_Players_2013.Rows(Dest).Item("CoupFranc") = Main_Form.Table_Players_2013.Rows(Ini).Item("CoupFranc")
            Main_Form.Table_Players_2013.Rows(Dest).Item("TirauBut") = Main_Form.Table_Players_2013.Rows(Ini).Item("TirauBut")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Degagement") = Main_Form.Table_Players_2013.Rows(Ini).Item("Degagement")
            ' Danseapresbut1 and Danseapresbut2 are both copied under Motions, so the destination
            ' takes both values from the source.
            Main_Form.Table_Players_2013.Rows(Dest).Item("Danseapresbut1") = Main_Form.Table_Players_2013.Rows(Ini).Item("Danseapresbut1")
            Main_Form.Table_Players_2013.Rows(Dest).Item("Danseapresbut2") = Main_Form.Table_Players_2013.Rows(Ini).Item("Danseapresbut2")
        End If

    End Sub

End Class
