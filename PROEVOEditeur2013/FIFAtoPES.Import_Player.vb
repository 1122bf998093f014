' Copies the values shown on the FIFAtoPES form into one player record of the 2013 database, then
' refreshes the player list on Players_Form and selects an entry again. The target depends on the
' list mode: most modes write through the view vue_triee at the list position, while four modes
' first look up the real row in a side table and write to Table_Players_2013 directly. Each of the
' five branches writes the same columns from the same controls, so a change to one column has to
' be repeated in every branch. Players_Form's list, view and side tables must match what is on
' screen when the button is clicked.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when ButtonImportPlayer is clicked. It reads the mode and list position once, writes
    ''' every field of the form into the chosen record, then calls AfficherListPlayer and restores a
    ''' selection. The controls' contents are not checked, so whatever the form shows replaces the
    ''' record's fields. In the modes that write Table_Players_2013 rows directly, each assignment
    ''' takes effect at once and nothing rolls it back, so an exception part way through leaves the
    ''' columns written so far changed.
    ''' </summary>
    Private Sub ButtonImportPlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportPlayer.Click
        ' indexjoueur is the position in the editor's list, not a row number of Table_Players_2013. The
        ' cases for modes 3, 9, 10 and 11 translate it first.
        Dim indexjoueur As Integer
        ' The mode is read once here and decides, through the Select Case below, which object is
        ' written. The selection restore after the Select reads ToolStripComboBox1 again instead
        ' of this copy.
        Dim index As Integer = Players_Form.ToolStripComboBox1.SelectedIndex
        ' With no player selected this is -1. Every branch's guard then skips the writes, but
        ' AfficherListPlayer and the reselection at the end still run.
        indexjoueur = Players_Form.ToolStripListPlayer.SelectedIndex
        Dim indexligue As Integer = Players_Form.ToolStripComboSelec.SelectedIndex
        ' Modes 0–2 and 4–8 edit through the view vuetriee. Modes 3, 9, 10 and 11 edit
        ' Table_Players_2013 through a table that maps list positions to rows. Any other value,
        ' including -1 when no mode is chosen, writes nothing.
        Select Case index
            ' Here the list position indexes vue_triee directly, so the list must show vue_triee's
            ' rows in the view's order: selecting position 4 edits the fifth row of the view. All
            ' eight modes share this code unchanged.
            Case 0, 1, 2, 4, 5, 6, 7, 8
                ' The guard only rejects -1. A position at or past the end of vue_triee still
                ' throws on the first access below, before any column is written.
                If indexjoueur >= 0 Then
                    ' Nom receives the text exactly as typed, including leading or trailing spaces
                    ' or an empty string. No length or emptiness check is made here.
                    Players_Form.vue_triee(indexjoueur)("Nom") = (TextNom.Text)
                    ' NomDos is the same text upper-cased under the current culture's rules, so a
                    ' typed 'abc d' is stored as 'ABC D'. Spaces and punctuation pass through
                    ' unchanged.
                    Players_Form.vue_triee(indexjoueur)("NomDos") = (TextNom.Text.ToUpper)
                    ' ComboNation lists Table_Nationalites_2013 in row order, so its SelectedIndex is
                    ' a row number of that table. With no nation selected, Rows(-1) throws.
                    Players_Form.vue_triee(indexjoueur)("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ComboNation.SelectedIndex)("ID")
                    ' NumericUpDown.Value is a Decimal, and the column converts it to its own type
                    ' on assignment. A value the column cannot hold makes this line throw.
                    Players_Form.vue_triee(indexjoueur)("Age") = NUDAge.Value
                    ' Unlike its neighbours, Taille is given the control's displayed Text, a
                    ' string, which the column converts on assignment. Text the column cannot
                    ' convert throws here, after the earlier columns are already written.
                    Players_Form.vue_triee(indexjoueur)("Taille") = NUDTaille.Text
                    ' Poids takes Value, unlike Taille just above, so it arrives as a Decimal.
                    Players_Form.vue_triee(indexjoueur)("Poids") = NUDPoids.Value
                    ' PiedFort and Coteprefere store the combos' displayed text. FrequenceBlessure
                    ' stores A, B and C as 3, 2 and 1, and Positionenregistree the 2013 code of the
                    ' registered position, as Players_2013_Form's PES 2010 import writes them.
                    Players_Form.vue_triee(indexjoueur)("PiedFort") = ComboPiedFort.Text
                    ' Worked values: SelectedIndex 0 stores 3, 1 stores 2, 2 stores 1. With
                    ' nothing selected, SelectedIndex is -1 and 4 is stored, which lies outside
                    ' the three grades.
                    Players_Form.vue_triee(indexjoueur)("FrequenceBlessure") = 3 - ComboFreqBles.SelectedIndex
                    ' Commentaire is set to -1 (all bits set in the unsigned column) on every import,
                    ' whatever the record held before.
                    Players_Form.vue_triee(indexjoueur)("Commentaire") = UInteger.MaxValue
                    ' The same displayed text decides below how the side position boxes are split
                    ' between the left and right columns, so the stored side and the split come
                    ' from one reading of the combo.
                    Players_Form.vue_triee(indexjoueur)("Coteprefere") = ComboCotePref.Text
                    Players_Form.vue_triee(indexjoueur)("Positionenregistree") = Position_2013(ComboPosEnreg.Text)
                    ' Each position column takes the checkbox written beside it. The pairing
                    ' exists only in these lines, so moving a line moves a flag onto another
                    ' position. An unchecked box clears a position the record had. SB, SMF and WF
                    ' fill the left and right columns after the favoured side; WB has no column.
                    Players_Form.vue_triee(indexjoueur)("CF") = CheckBoxCF.Checked
                    Players_Form.vue_triee(indexjoueur)("SS") = CheckBoxSS.Checked
                    ' Worked cases for this pair and the two side pairs below: with Coteprefere
                    ' 'Left' only the left column is set, with 'Right' only the right one, and
                    ' with any other text, empty included, both are set. The comparison is exact
                    ' and case-sensitive, so 'left' counts as neither side.
                    Players_Form.vue_triee(indexjoueur)("LWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Right"
                    ' RWF mirrors LWF and is cleared only when the side text is exactly 'Left'.
                    Players_Form.vue_triee(indexjoueur)("RWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Left"
                    Players_Form.vue_triee(indexjoueur)("AMF") = CheckBoxAMF.Checked
                    ' LMF and RMF follow the same split from CheckBoxSMF. An unchecked box clears
                    ' both, whatever the side.
                    Players_Form.vue_triee(indexjoueur)("LMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Right"
                    Players_Form.vue_triee(indexjoueur)("RMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Left"
                    Players_Form.vue_triee(indexjoueur)("CMF") = CheckBoxCMF.Checked
                    Players_Form.vue_triee(indexjoueur)("DMF") = CheckBoxDMF.Checked
                    ' LB and RB take the same split from CheckBoxSB, so a full back whose side is
                    ' 'Left' gets LB only.
                    Players_Form.vue_triee(indexjoueur)("LB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Right"
                    Players_Form.vue_triee(indexjoueur)("RB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Left"
                    Players_Form.vue_triee(indexjoueur)("CB") = CheckBoxCB.Checked
                    ' SW is driven by CheckBoxCWP. The names differ, so find the box by this
                    ' pairing, not by the column name.
                    Players_Form.vue_triee(indexjoueur)("SW") = CheckBoxCWP.Checked
                    Players_Form.vue_triee(indexjoueur)("GK") = CheckBoxGK.Checked
                    ' The list entry at the selected position is renamed straight away, in the
                    ' middle of the writes. If a later assignment throws, the list already shows
                    ' the new name while the record is only partly updated.
                    Players_Form.ToolStripListPlayer.Items(indexjoueur) = (TextNom.Text)
                    ' From here on, the abilities copy each NumericUpDown's Value unchanged. No
                    ' scaling or offset is applied, and the only bounds are the controls' own
                    ' Minimum and Maximum, which the controls enforce.
                    Players_Form.vue_triee(indexjoueur)("Attaque") = NUDAttaque.Value
                    Players_Form.vue_triee(indexjoueur)("Defense") = NUDDefense.Value
                    Players_Form.vue_triee(indexjoueur)("Equilibre") = NUDEqui.Value
                    Players_Form.vue_triee(indexjoueur)("ConditionPhysique") = NUDCondPhys.Value
                    ' VitesseMaximum comes from NUDVitMax. Acceleration, the next column written,
                    ' does not come from the form.
                    Players_Form.vue_triee(indexjoueur)("VitesseMaximum") = NUDVitMax.Value
                    ' Acceleration and Agressivite hold the defence and attack resistance (1 to 3) in the
                    ' 2013 table, so they get 2, as in Players_2013_Form's PES 2010 import.
                    Players_Form.vue_triee(indexjoueur)("Acceleration") = 2
                    Players_Form.vue_triee(indexjoueur)("Reaction") = NUDReac.Value
                    Players_Form.vue_triee(indexjoueur)("Agilite") = NUDAgilite.Value
                    Players_Form.vue_triee(indexjoueur)("PrDribble") = NUDPrecDrib.Value
                    Players_Form.vue_triee(indexjoueur)("VtDribble") = NUDVitDrib.Value
                    Players_Form.vue_triee(indexjoueur)("PrPasseCourte") = NUDPrecPasCt.Value
                    Players_Form.vue_triee(indexjoueur)("VtPasseCourte") = NUDVitPasCt.Value
                    Players_Form.vue_triee(indexjoueur)("PrPasseLongue") = NUDPrecPasLg.Value
                    Players_Form.vue_triee(indexjoueur)("VtPasseLongue") = NUDVitPasLg.Value
                    Players_Form.vue_triee(indexjoueur)("PrecisionTir") = NUDPrecTir.Value
                    Players_Form.vue_triee(indexjoueur)("PuissanceTir") = NUDPuisTir.Value
                    Players_Form.vue_triee(indexjoueur)("TechniqueTir") = NUDTechTir.Value
                    Players_Form.vue_triee(indexjoueur)("PrecisionCF") = NUDPrecCF.Value
                    Players_Form.vue_triee(indexjoueur)("Effet") = NUDEffet.Value
                    Players_Form.vue_triee(indexjoueur)("Tete") = NUDTete.Value
                    Players_Form.vue_triee(indexjoueur)("Detente") = NUDDetente.Value
                    Players_Form.vue_triee(indexjoueur)("Technique") = NUDTech.Value
                    Players_Form.vue_triee(indexjoueur)("Agressivite") = 2
                    Players_Form.vue_triee(indexjoueur)("Mental") = NUDMental.Value
                    Players_Form.vue_triee(indexjoueur)("TechniqueGardien") = NUDTechGB.Value
                    Players_Form.vue_triee(indexjoueur)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' Each card column takes its box's Checked state, so an unchecked box clears a
                    ' card the record already had. Nothing is merged with the old value.
                    Players_Form.vue_triee(indexjoueur)("Dribble") = CheckBoxDribble.Checked
                    Players_Form.vue_triee(indexjoueur)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Players_Form.vue_triee(indexjoueur)("Placement") = CheckBoxPlacement.Checked
                    Players_Form.vue_triee(indexjoueur)("Reflexe") = CheckBoxReflexe.Checked
                    Players_Form.vue_triee(indexjoueur)("Leader") = CheckBoxLeader.Checked
                    Players_Form.vue_triee(indexjoueur)("Passeur") = CheckBoxPasseur.Checked
                    Players_Form.vue_triee(indexjoueur)("Buteur") = CheckBoxButeur.Checked
                    Players_Form.vue_triee(indexjoueur)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Players_Form.vue_triee(indexjoueur)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Players_Form.vue_triee(indexjoueur)("Lignes") = CheckBoxLignes.Checked
                    Players_Form.vue_triee(indexjoueur)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Players_Form.vue_triee(indexjoueur)("Cote") = CheckBoxCote.Checked
                    Players_Form.vue_triee(indexjoueur)("Centre") = CheckBoxCentre.Checked
                    Players_Form.vue_triee(indexjoueur)("Penalty") = CheckBoxTirPenalty.Checked
                    Players_Form.vue_triee(indexjoueur)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Players_Form.vue_triee(indexjoueur)("Exterieur") = CheckBoxExt.Checked
                    Players_Form.vue_triee(indexjoueur)("Marquage") = CheckBoxMarquage.Checked
                    Players_Form.vue_triee(indexjoueur)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Players_Form.vue_triee(indexjoueur)("Couverture") = CheckBoxCouv.Checked
                    Players_Form.vue_triee(indexjoueur)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    ' GardiensurPenalty is fed by CheckBoxGBTab. As with SW, the box and the
                    ' column are paired only by this line.
                    Players_Form.vue_triee(indexjoueur)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Players_Form.vue_triee(indexjoueur)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Players_Form.vue_triee(indexjoueur)("ToucheLongue") = CheckBoxToucheLg.Checked
                    ' The last three values come after the cards only as a matter of order. Each
                    ' line writes a separate column, so reordering these assignments changes
                    ' nothing except which columns are already written if one throws.
                    Players_Form.vue_triee(indexjoueur)("Endurance") = NUDEndu.Value
                    ' PrPiedFaible and FrPiedFaible read two separate controls, NUDPrecPiedFai and
                    ' NUDFrPiedFai. Swapping them would swap the two weak-foot values without any
                    ' error.
                    Players_Form.vue_triee(indexjoueur)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Players_Form.vue_triee(indexjoueur)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            ' Mode 3 repeats the whole write against a DataRow of Table_Players_2013, reached
            ' through TableFormationListPlayer_2013 rather than through vue_triee.
            Case 3
                ' This is the same -1 guard as above. A position past the end of
                ' TableFormationListPlayer_2013 throws at the lookup, before any column of the
                ' player is written.
                If indexjoueur >= 0 Then
                    ' In this mode the list position is not a row of Table_Players_2013.
                    ' TableFormationListPlayer is read at the same position, and its Index column
                    ' gives the real row. For example, list position 2 whose Index holds 57 writes
                    ' to table row 57. The list and TableFormationListPlayer must keep the same
                    ' order and length, and a DBNull in Index fails the conversion to Integer.
                    Dim indexjoueur2 As Integer = Main_Form.TableFormationListPlayer_2013.Rows(indexjoueur)("Index")
                    ' Writing a DataRow column outside BeginEdit takes effect at once, and an
                    ' Unchanged row becomes Modified. Each line below is therefore final on its
                    ' own.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Nom") = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("NomDos") = (TextNom.Text.ToUpper)
                    ' As in the view case, ComboNation's SelectedIndex is the row of
                    ' Table_Nationalites_2013.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ComboNation.SelectedIndex)("ID")
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Age") = NUDAge.Value
                    ' Taille again takes the displayed Text, so the column converts it instead of
                    ' receiving a Decimal.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Taille") = NUDTaille.Text
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Poids") = NUDPoids.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PiedFort") = ComboPiedFort.Text
                    ' This uses the same grade inversion as the view branch: SelectedIndex 1
                    ' stores 2.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("FrequenceBlessure") = 3 - ComboFreqBles.SelectedIndex
                    ' Here too, Commentaire is forced to -1 (all bits set) whatever the record held.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Commentaire") = UInteger.MaxValue
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Coteprefere") = ComboCotePref.Text
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Positionenregistree") = Position_2013(ComboPosEnreg.Text)
                    ' Positions use the same box pairings and side split as the view branch. A
                    ' change there must be copied here to keep modes 3 and 0 alike.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("CF") = CheckBoxCF.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("SS") = CheckBoxSS.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("LWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("RWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("AMF") = CheckBoxAMF.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("LMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("RMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("CMF") = CheckBoxCMF.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("DMF") = CheckBoxDMF.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("LB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("RB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("CB") = CheckBoxCB.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("SW") = CheckBoxCWP.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("GK") = CheckBoxGK.Checked
                    ' The list entry is renamed at the list position indexjoueur, not at the table
                    ' row indexjoueur2, because the list and the table are numbered differently in
                    ' this mode.
                    Players_Form.ToolStripListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Attaque") = NUDAttaque.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Defense") = NUDDefense.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Equilibre") = NUDEqui.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("ConditionPhysique") = NUDCondPhys.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("VitesseMaximum") = NUDVitMax.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Acceleration") = 2
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Reaction") = NUDReac.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Agilite") = NUDAgilite.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PrDribble") = NUDPrecDrib.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("VtDribble") = NUDVitDrib.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("VtPasseCourte") = NUDVitPasCt.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("VtPasseLongue") = NUDVitPasLg.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PrecisionTir") = NUDPrecTir.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PuissanceTir") = NUDPuisTir.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("TechniqueTir") = NUDTechTir.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PrecisionCF") = NUDPrecCF.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Effet") = NUDEffet.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Tete") = NUDTete.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Detente") = NUDDetente.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Technique") = NUDTech.Value
                    ' Both resistance columns get the constant 2 in this mode too, so any earlier
                    ' value in the record is replaced.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Agressivite") = 2
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Mental") = NUDMental.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("TechniqueGardien") = NUDTechGB.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' Card flags follow the same box-to-column pairing as the view branch,
                    ' including CheckBoxGBTab for GardiensurPenalty.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Dribble") = CheckBoxDribble.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Placement") = CheckBoxPlacement.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Reflexe") = CheckBoxReflexe.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Leader") = CheckBoxLeader.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Passeur") = CheckBoxPasseur.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Buteur") = CheckBoxButeur.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Lignes") = CheckBoxLignes.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Cote") = CheckBoxCote.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Centre") = CheckBoxCentre.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Penalty") = CheckBoxTirPenalty.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Exterieur") = CheckBoxExt.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Marquage") = CheckBoxMarquage.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Couverture") = CheckBoxCouv.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("Endurance") = NUDEndu.Value
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    ' This is the last column of the mode 3 write. The record is complete only
                    ' once this line runs.
                    Main_Form.Table_Players_2013.Rows(indexjoueur2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            ' Modes 9, 10 and 11 below differ from mode 3 only in the table consulted for the row
            ' number. The column writes are identical.
            Case 9
                ' A -1 position is skipped. A position past the end of tableDuplicate throws at
                ' the lookup, as in mode 3.
                If indexjoueur >= 0 Then
                    ' This uses the same mapping as mode 3, through tableDuplicate: its row at the
                    ' list position gives the row of Table_Players_2013 to overwrite. If the two fall
                    ' out of step, another player's record is changed.
                    Dim index2 As Integer = Players_Form.tableDuplicate.Rows(indexjoueur)("Index")
                    ' index2 is converted from the Index cell implicitly, so a DBNull there throws
                    ' an invalid cast before any write. A value outside 0 to Rows.Count - 1 throws
                    ' at this first row access.
                    Main_Form.Table_Players_2013.Rows(index2)("Nom") = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("NomDos") = (TextNom.Text.ToUpper)
                    ' This follows the same nationality lookup, which relies on ComboNation's
                    ' order matching Table_Nationalites_2013.
                    Main_Form.Table_Players_2013.Rows(index2)("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ComboNation.SelectedIndex)("ID")
                    Main_Form.Table_Players_2013.Rows(index2)("Age") = NUDAge.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Taille") = NUDTaille.Text
                    Main_Form.Table_Players_2013.Rows(index2)("Poids") = NUDPoids.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PiedFort") = ComboPiedFort.Text
                    ' Worked example: with the grade combo at index 2, the row gets 1.
                    Main_Form.Table_Players_2013.Rows(index2)("FrequenceBlessure") = 3 - ComboFreqBles.SelectedIndex
                    Main_Form.Table_Players_2013.Rows(index2)("Commentaire") = UInteger.MaxValue
                    Main_Form.Table_Players_2013.Rows(index2)("Coteprefere") = ComboCotePref.Text
                    Main_Form.Table_Players_2013.Rows(index2)("Positionenregistree") = Position_2013(ComboPosEnreg.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("CF") = CheckBoxCF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("SS") = CheckBoxSS.Checked
                    ' With any Coteprefere text other than exactly 'Left' or 'Right', both LWF and
                    ' RWF follow CheckBoxWF.
                    Main_Form.Table_Players_2013.Rows(index2)("LWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("AMF") = CheckBoxAMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("LMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("CMF") = CheckBoxCMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("DMF") = CheckBoxDMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("LB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("CB") = CheckBoxCB.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("SW") = CheckBoxCWP.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GK") = CheckBoxGK.Checked
                    ' This renames the visible entry by list position. tableDuplicate itself is
                    ' not written here; only Table_Players_2013 and the list change.
                    Players_Form.ToolStripListPlayer.Items(indexjoueur) = (TextNom.Text)
                    ' Abilities come from the same NumericUpDown controls as in the other modes,
                    ' with their values unchanged.
                    Main_Form.Table_Players_2013.Rows(index2)("Attaque") = NUDAttaque.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Defense") = NUDDefense.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Equilibre") = NUDEqui.Value
                    Main_Form.Table_Players_2013.Rows(index2)("ConditionPhysique") = NUDCondPhys.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VitesseMaximum") = NUDVitMax.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Acceleration") = 2
                    Main_Form.Table_Players_2013.Rows(index2)("Reaction") = NUDReac.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Agilite") = NUDAgilite.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrDribble") = NUDPrecDrib.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtDribble") = NUDVitDrib.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtPasseCourte") = NUDVitPasCt.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtPasseLongue") = NUDVitPasLg.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrecisionTir") = NUDPrecTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PuissanceTir") = NUDPuisTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("TechniqueTir") = NUDTechTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrecisionCF") = NUDPrecCF.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Effet") = NUDEffet.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Tete") = NUDTete.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Detente") = NUDDetente.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Technique") = NUDTech.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Agressivite") = 2
                    Main_Form.Table_Players_2013.Rows(index2)("Mental") = NUDMental.Value
                    Main_Form.Table_Players_2013.Rows(index2)("TechniqueGardien") = NUDTechGB.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Jeud'equipe") = NUDJeuEquipe.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Dribble") = CheckBoxDribble.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Placement") = CheckBoxPlacement.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Reflexe") = CheckBoxReflexe.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Leader") = CheckBoxLeader.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Passeur") = CheckBoxPasseur.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Buteur") = CheckBoxButeur.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Lignes") = CheckBoxLignes.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Cote") = CheckBoxCote.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Centre") = CheckBoxCentre.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Penalty") = CheckBoxTirPenalty.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Exterieur") = CheckBoxExt.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Marquage") = CheckBoxMarquage.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Couverture") = CheckBoxCouv.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Endurance") = NUDEndu.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    ' This is the last column for mode 9. After it, the shared refresh below runs.
                    Main_Form.Table_Players_2013.Rows(index2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            ' Mode 10 reads Players_Form.tableDuplicate2 instead of tableDuplicate. The two tables
            ' are separate, so each must match the list only in its own mode.
            Case 10
                If indexjoueur >= 0 Then
                    ' tableDuplicate2 maps the list position to a row of Table_Players_2013, as
                    ' tableDuplicate does in mode 9, and must stay aligned with the list in the
                    ' same way.
                    Dim index2 As Integer = Players_Form.tableDuplicate2.Rows(indexjoueur)("Index")
                    ' As in mode 9, a DBNull or out-of-range Index in tableDuplicate2 throws
                    ' before this first write and leaves the record untouched.
                    Main_Form.Table_Players_2013.Rows(index2)("Nom") = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("NomDos") = (TextNom.Text.ToUpper)
                    ' This follows the same nationality lookup, which relies on ComboNation's
                    ' order matching Table_Nationalites_2013.
                    Main_Form.Table_Players_2013.Rows(index2)("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ComboNation.SelectedIndex)("ID")
                    Main_Form.Table_Players_2013.Rows(index2)("Age") = NUDAge.Value
                    ' Taille is converted from Text here, as in every branch.
                    Main_Form.Table_Players_2013.Rows(index2)("Taille") = NUDTaille.Text
                    Main_Form.Table_Players_2013.Rows(index2)("Poids") = NUDPoids.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PiedFort") = ComboPiedFort.Text
                    Main_Form.Table_Players_2013.Rows(index2)("FrequenceBlessure") = 3 - ComboFreqBles.SelectedIndex
                    Main_Form.Table_Players_2013.Rows(index2)("Commentaire") = UInteger.MaxValue
                    Main_Form.Table_Players_2013.Rows(index2)("Coteprefere") = ComboCotePref.Text
                    Main_Form.Table_Players_2013.Rows(index2)("Positionenregistree") = Position_2013(ComboPosEnreg.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("CF") = CheckBoxCF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("SS") = CheckBoxSS.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("LWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("AMF") = CheckBoxAMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("LMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("CMF") = CheckBoxCMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("DMF") = CheckBoxDMF.Checked
                    ' This is the full back split from CheckBoxSB: 'Right' gives RB only, 'Left'
                    ' gives LB only, and any other text gives both.
                    Main_Form.Table_Players_2013.Rows(index2)("LB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("CB") = CheckBoxCB.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("SW") = CheckBoxCWP.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GK") = CheckBoxGK.Checked
                    ' tableDuplicate2 is not written here either; only Table_Players_2013 and the
                    ' visible entry change.
                    Players_Form.ToolStripListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("Attaque") = NUDAttaque.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Defense") = NUDDefense.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Equilibre") = NUDEqui.Value
                    Main_Form.Table_Players_2013.Rows(index2)("ConditionPhysique") = NUDCondPhys.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VitesseMaximum") = NUDVitMax.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Acceleration") = 2
                    Main_Form.Table_Players_2013.Rows(index2)("Reaction") = NUDReac.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Agilite") = NUDAgilite.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrDribble") = NUDPrecDrib.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtDribble") = NUDVitDrib.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtPasseCourte") = NUDVitPasCt.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtPasseLongue") = NUDVitPasLg.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrecisionTir") = NUDPrecTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PuissanceTir") = NUDPuisTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("TechniqueTir") = NUDTechTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrecisionCF") = NUDPrecCF.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Effet") = NUDEffet.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Tete") = NUDTete.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Detente") = NUDDetente.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Technique") = NUDTech.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Agressivite") = 2
                    Main_Form.Table_Players_2013.Rows(index2)("Mental") = NUDMental.Value
                    Main_Form.Table_Players_2013.Rows(index2)("TechniqueGardien") = NUDTechGB.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Jeud'equipe") = NUDJeuEquipe.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Dribble") = CheckBoxDribble.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Placement") = CheckBoxPlacement.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Reflexe") = CheckBoxReflexe.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Leader") = CheckBoxLeader.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Passeur") = CheckBoxPasseur.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Buteur") = CheckBoxButeur.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Lignes") = CheckBoxLignes.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Cote") = CheckBoxCote.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Centre") = CheckBoxCentre.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Penalty") = CheckBoxTirPenalty.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Exterieur") = CheckBoxExt.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Marquage") = CheckBoxMarquage.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Couverture") = CheckBoxCouv.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Endurance") = NUDEndu.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    ' Once this runs, every column of the record has been set from the form in
                    ' mode 10.
                    Main_Form.Table_Players_2013.Rows(index2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            ' Mode 11 takes its row numbers from Players_Form.tableSearch. The list is expected to
            ' show tableSearch's rows in order, one entry per row.
            Case 11
                If indexjoueur >= 0 Then
                    ' tableSearch maps the list position to a row of Table_Players_2013. The search
                    ' results must still match the list that was shown when the button was
                    ' clicked.
                    Dim index2 As Integer = Players_Form.tableSearch.Rows(indexjoueur)("Index")
                    ' The mapping makes the edit land on the real record: if tableSearch row 0
                    ' holds Index 120, selecting the first search result rewrites row 120 of
                    ' Table_Players_2013.
                    Main_Form.Table_Players_2013.Rows(index2)("Nom") = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("NomDos") = (TextNom.Text.ToUpper)
                    ' This follows the same nationality lookup, which relies on ComboNation's
                    ' order matching Table_Nationalites_2013.
                    Main_Form.Table_Players_2013.Rows(index2)("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ComboNation.SelectedIndex)("ID")
                    Main_Form.Table_Players_2013.Rows(index2)("Age") = NUDAge.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Taille") = NUDTaille.Text
                    Main_Form.Table_Players_2013.Rows(index2)("Poids") = NUDPoids.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PiedFort") = ComboPiedFort.Text
                    Main_Form.Table_Players_2013.Rows(index2)("FrequenceBlessure") = 3 - ComboFreqBles.SelectedIndex
                    Main_Form.Table_Players_2013.Rows(index2)("Commentaire") = UInteger.MaxValue
                    Main_Form.Table_Players_2013.Rows(index2)("Coteprefere") = ComboCotePref.Text
                    Main_Form.Table_Players_2013.Rows(index2)("Positionenregistree") = Position_2013(ComboPosEnreg.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("CF") = CheckBoxCF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("SS") = CheckBoxSS.Checked
                    ' This is the same wing split: with 'Right', LWF is False and RWF equals
                    ' CheckBoxWF.
                    Main_Form.Table_Players_2013.Rows(index2)("LWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("AMF") = CheckBoxAMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("LMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("CMF") = CheckBoxCMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("DMF") = CheckBoxDMF.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("LB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Right"
                    Main_Form.Table_Players_2013.Rows(index2)("RB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Left"
                    Main_Form.Table_Players_2013.Rows(index2)("CB") = CheckBoxCB.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("SW") = CheckBoxCWP.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GK") = CheckBoxGK.Checked
                    ' tableSearch itself is not written; only Table_Players_2013 and the visible
                    ' list entry change.
                    Players_Form.ToolStripListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Main_Form.Table_Players_2013.Rows(index2)("Attaque") = NUDAttaque.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Defense") = NUDDefense.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Equilibre") = NUDEqui.Value
                    Main_Form.Table_Players_2013.Rows(index2)("ConditionPhysique") = NUDCondPhys.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VitesseMaximum") = NUDVitMax.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Acceleration") = 2
                    Main_Form.Table_Players_2013.Rows(index2)("Reaction") = NUDReac.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Agilite") = NUDAgilite.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrDribble") = NUDPrecDrib.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtDribble") = NUDVitDrib.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtPasseCourte") = NUDVitPasCt.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Main_Form.Table_Players_2013.Rows(index2)("VtPasseLongue") = NUDVitPasLg.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrecisionTir") = NUDPrecTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PuissanceTir") = NUDPuisTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("TechniqueTir") = NUDTechTir.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrecisionCF") = NUDPrecCF.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Effet") = NUDEffet.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Tete") = NUDTete.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Detente") = NUDDetente.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Technique") = NUDTech.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Agressivite") = 2
                    Main_Form.Table_Players_2013.Rows(index2)("Mental") = NUDMental.Value
                    Main_Form.Table_Players_2013.Rows(index2)("TechniqueGardien") = NUDTechGB.Value
                    Main_Form.Table_Players_2013.Rows(index2)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' Card flags follow the same pairing as every other branch.
                    Main_Form.Table_Players_2013.Rows(index2)("Dribble") = CheckBoxDribble.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Placement") = CheckBoxPlacement.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Reflexe") = CheckBoxReflexe.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Leader") = CheckBoxLeader.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Passeur") = CheckBoxPasseur.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Buteur") = CheckBoxButeur.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Lignes") = CheckBoxLignes.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Cote") = CheckBoxCote.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Centre") = CheckBoxCentre.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Penalty") = CheckBoxTirPenalty.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Exterieur") = CheckBoxExt.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Marquage") = CheckBoxMarquage.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Couverture") = CheckBoxCouv.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Main_Form.Table_Players_2013.Rows(index2)("Endurance") = NUDEndu.Value
                    Main_Form.Table_Players_2013.Rows(index2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Main_Form.Table_Players_2013.Rows(index2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
        End Select
        ' AfficherListPlayer is called after every click, whatever the mode and whether or not
        ' anything was written, including mode values outside 0 to 11.
        Players_Form.AfficherListPlayer()
        ' The mode is read again here, after AfficherListPlayer. Only mode 1 restores the
        ' selection by name; every other mode, including those that wrote through mapping tables,
        ' restores it by position.
        If Players_Form.ToolStripComboBox1.SelectedIndex = 1 Then
            ' DataView.Find searches vue_triee's sort key for PlayerName and returns the matching
            ' row's position, or -1 when none matches. It needs a Sort to be set. The position is
            ' used as a list index, so the list must show vue_triee's rows in the same order.
            Dim index3 As Integer = Players_Form.vue_triee.Find(PlayerName)
            ' A result of -1 leaves nothing selected in the list.
            Players_Form.ToolStripListPlayer.SelectedIndex = index3
        Else
            ' ListIndex is used as it stands. A value at or past the list's item count after the
            ' refresh makes this assignment throw.
            Players_Form.ToolStripListPlayer.SelectedIndex = ListIndex
        End If

    End Sub

End Class
