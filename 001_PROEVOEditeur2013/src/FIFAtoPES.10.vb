Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every field on this form onto the player selected in the editor's list. Where that
    ''' player's record is found depends on the editor's ComboBox1 mode. The list refresh and
    ''' reselection at the end always run, even when nothing was written.
    ''' </summary>
    Private Sub ButtonImportPlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportPlayer.Click
        ' indexjoueur is the position in the editor's list, not a row number of Editeur.table. The
        ' cases for modes 3, 9, 10 and 11 translate it first.
        Dim indexjoueur As Integer
        ' index is the editor's list mode and decides which structure holds the selected player's
        ' record.
        Dim index As Integer = Editeur.ComboBox1.SelectedIndex
        indexjoueur = Editeur.ListPlayer.SelectedIndex
        Dim indexligue As Integer = Editeur.ComboSelec.SelectedIndex
        ' Modes 0–2 and 4–8 edit through the view vuetriee. Modes 3, 9, 10 and 11 edit
        ' Editeur.table through a table that maps list positions to rows. Any other value,
        ' including -1 when no mode is chosen, writes nothing.
        Select Case index
            Case 0, 1, 2, 4, 5, 6, 7, 8
                ' ListBox.SelectedIndex is -1 when no player is selected, and the whole write is
                ' then skipped. Each case repeats this check.
                If indexjoueur >= 0 Then
                    ' vuetriee(indexjoueur) is looked up again on every line of this block, so
                    ' each write goes to whatever row is at that position at that moment. If the
                    ' view's sort or filter uses a column written here, such as Nom, the row can
                    ' move after the first write, and later fields land on another player. The
                    ' other cases read their target row number once and keep it.
                    Editeur.vuetriee(indexjoueur)("Nom") = (TextNom.Text)
                    ' NomDos is always the upper-cased copy of the imported name, so any separate
                    ' value the record had is replaced. ToUpper follows the current culture, so
                    ' accented letters are upper-cased as that culture does.
                    Editeur.vuetriee(indexjoueur)("NomDos") = (TextNom.Text.ToUpper)
                    Editeur.ComboNation.SelectedItem = Me.ComboNation.SelectedItem
                    ' This must come after the line above. The editor's ComboNation is first set
                    ' to the item chosen on this form, and its resulting SelectedIndex is then
                    ' used as a row number in TableNationalite. That holds only while the combo
                    ' items are in the same order as the table rows. If the item is not in the
                    ' editor's list, the row read is not that nation's.
                    Editeur.vuetriee(indexjoueur)("Nationalite") = Editeur.TableNationalite.Rows(Editeur.ComboNation.SelectedIndex)("ID")
                    Editeur.vuetriee(indexjoueur)("Age") = NUDAge.Value
                    ' Taille takes the control's Text, a string, where the other numeric fields
                    ' take the Decimal Value. The column receives the figure as shown in the
                    ' control.
                    Editeur.vuetriee(indexjoueur)("Taille") = NUDTaille.Text
                    Editeur.vuetriee(indexjoueur)("Poids") = NUDPoids.Value
                    ' PiedFort, FrequenceBlessure, Coteprefere and Positionenregistree store the
                    ' combos' displayed text. The items in those combos must therefore be values
                    ' these columns accept.
                    Editeur.vuetriee(indexjoueur)("PiedFort") = ComboPiedFort.Text
                    Editeur.vuetriee(indexjoueur)("FrequenceBlessure") = ComboFreqBles.Text
                    ' Commentaire is set to -1 on every import, whatever the record held before.
                    Editeur.vuetriee(indexjoueur)("Commentaire") = -1
                    Editeur.vuetriee(indexjoueur)("Coteprefere") = ComboCotePref.Text
                    Editeur.vuetriee(indexjoueur)("Positionenregistree") = ComboPosEnreg.Text
                    ' Each position column takes the checkbox written beside it. The pairing
                    ' exists only in these lines, so moving a line moves a flag onto another
                    ' position. An unchecked box clears a position the record had.
                    Editeur.vuetriee(indexjoueur)("AV") = CheckBoxCF.Checked
                    Editeur.vuetriee(indexjoueur)("SA") = CheckBoxSS.Checked
                    Editeur.vuetriee(indexjoueur)("AI") = CheckBoxWF.Checked
                    Editeur.vuetriee(indexjoueur)("MO") = CheckBoxAMF.Checked
                    Editeur.vuetriee(indexjoueur)("ML") = CheckBoxSMF.Checked
                    Editeur.vuetriee(indexjoueur)("MC") = CheckBoxCMF.Checked
                    Editeur.vuetriee(indexjoueur)("AL") = CheckBoxWB.Checked
                    Editeur.vuetriee(indexjoueur)("MDf") = CheckBoxDMF.Checked
                    Editeur.vuetriee(indexjoueur)("AR") = CheckBoxSB.Checked
                    Editeur.vuetriee(indexjoueur)("SAC") = CheckBoxCB.Checked
                    Editeur.vuetriee(indexjoueur)("LAC") = CheckBoxCWP.Checked
                    Editeur.vuetriee(indexjoueur)("GB") = CheckBoxGK.Checked
                    ' The list entry shows the new name at once, before the remaining fields are
                    ' written.
                    Editeur.ListPlayer.Items(indexjoueur) = (TextNom.Text)
                    ' The numeric attributes take NumericUpDown.Value, a Decimal bounded by each
                    ' control's Minimum and Maximum. Those bounds are the only range check applied
                    ' before the value reaches the record.
                    Editeur.vuetriee(indexjoueur)("Attaque") = NUDAttaque.Value
                    Editeur.vuetriee(indexjoueur)("Defense") = NUDDefense.Value
                    Editeur.vuetriee(indexjoueur)("Equilibre") = NUDEqui.Value
                    Editeur.vuetriee(indexjoueur)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.vuetriee(indexjoueur)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.vuetriee(indexjoueur)("Acceleration") = NUDAccel.Value
                    Editeur.vuetriee(indexjoueur)("Reaction") = NUDReac.Value
                    Editeur.vuetriee(indexjoueur)("Agilite") = NUDAgilite.Value
                    Editeur.vuetriee(indexjoueur)("PrDribble") = NUDPrecDrib.Value
                    Editeur.vuetriee(indexjoueur)("VtDribble") = NUDVitDrib.Value
                    Editeur.vuetriee(indexjoueur)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.vuetriee(indexjoueur)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.vuetriee(indexjoueur)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.vuetriee(indexjoueur)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.vuetriee(indexjoueur)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.vuetriee(indexjoueur)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.vuetriee(indexjoueur)("TechniqueTir") = NUDTechTir.Value
                    Editeur.vuetriee(indexjoueur)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.vuetriee(indexjoueur)("Effet") = NUDEffet.Value
                    Editeur.vuetriee(indexjoueur)("Tete") = NUDTete.Value
                    Editeur.vuetriee(indexjoueur)("Detente") = NUDDetente.Value
                    Editeur.vuetriee(indexjoueur)("Technique") = NUDTech.Value
                    Editeur.vuetriee(indexjoueur)("Agressivite") = NUDAgres.Value
                    Editeur.vuetriee(indexjoueur)("Mental") = NUDMental.Value
                    Editeur.vuetriee(indexjoueur)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.vuetriee(indexjoueur)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' The skill flags are Booleans taken from Checked. Importing overwrites every
                    ' flag, so an unchecked box clears one the player already had.
                    Editeur.vuetriee(indexjoueur)("Dribble") = CheckBoxDribble.Checked
                    Editeur.vuetriee(indexjoueur)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.vuetriee(indexjoueur)("Placement") = CheckBoxPlacement.Checked
                    Editeur.vuetriee(indexjoueur)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.vuetriee(indexjoueur)("Leader") = CheckBoxLeader.Checked
                    Editeur.vuetriee(indexjoueur)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.vuetriee(indexjoueur)("Buteur") = CheckBoxButeur.Checked
                    Editeur.vuetriee(indexjoueur)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.vuetriee(indexjoueur)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.vuetriee(indexjoueur)("Lignes") = CheckBoxLignes.Checked
                    Editeur.vuetriee(indexjoueur)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.vuetriee(indexjoueur)("Cote") = CheckBoxCote.Checked
                    Editeur.vuetriee(indexjoueur)("Centre") = CheckBoxCentre.Checked
                    Editeur.vuetriee(indexjoueur)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.vuetriee(indexjoueur)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.vuetriee(indexjoueur)("Exterieur") = CheckBoxExt.Checked
                    Editeur.vuetriee(indexjoueur)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.vuetriee(indexjoueur)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.vuetriee(indexjoueur)("Couverture") = CheckBoxCouv.Checked
                    Editeur.vuetriee(indexjoueur)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.vuetriee(indexjoueur)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.vuetriee(indexjoueur)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.vuetriee(indexjoueur)("ToucheLongue") = CheckBoxToucheLg.Checked
                    ' Endurance and the two weak-foot fields close every block. Each mode repeats
                    ' the full field list, so a new field has to be added to all five blocks, or
                    ' one mode silently leaves it unchanged.
                    Editeur.vuetriee(indexjoueur)("Endurance") = NUDEndu.Value
                    Editeur.vuetriee(indexjoueur)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.vuetriee(indexjoueur)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            Case 3
                If indexjoueur >= 0 Then
                    ' In this mode the list position is not a row of Editeur.table.
                    ' TableFormationListPlayer is read at the same position, and its Index column
                    ' gives the real row. For example, list position 2 whose Index holds 57 writes
                    ' to table row 57. The list and TableFormationListPlayer must keep the same
                    ' order and length, and a DBNull in Index fails the conversion to Integer.
                    Dim indexjoueur2 As Integer = Editeur.TableFormationListPlayer.Rows(indexjoueur)("Index")
                    Editeur.table.Rows(indexjoueur2)("Nom") = (TextNom.Text)
                    ' As in the view case, NomDos is the culture-dependent upper-cased copy of the
                    ' name written just above.
                    Editeur.table.Rows(indexjoueur2)("NomDos") = (TextNom.Text.ToUpper)
                    Editeur.ComboNation.SelectedItem = Me.ComboNation.SelectedItem
                    ' This has the same order rule as the view case: set the editor's ComboNation
                    ' first, then read its SelectedIndex as the TableNationalite row.
                    Editeur.table.Rows(indexjoueur2)("Nationalite") = Editeur.TableNationalite.Rows(Editeur.ComboNation.SelectedIndex)("ID")
                    Editeur.table.Rows(indexjoueur2)("Age") = NUDAge.Value
                    ' Height again takes the control's Text rather than its Value.
                    Editeur.table.Rows(indexjoueur2)("Taille") = NUDTaille.Text
                    Editeur.table.Rows(indexjoueur2)("Poids") = NUDPoids.Value
                    Editeur.table.Rows(indexjoueur2)("PiedFort") = ComboPiedFort.Text
                    Editeur.table.Rows(indexjoueur2)("FrequenceBlessure") = ComboFreqBles.Text
                    ' Here too, Commentaire is forced to -1 whatever the record held.
                    Editeur.table.Rows(indexjoueur2)("Commentaire") = -1
                    Editeur.table.Rows(indexjoueur2)("Coteprefere") = ComboCotePref.Text
                    Editeur.table.Rows(indexjoueur2)("Positionenregistree") = ComboPosEnreg.Text
                    Editeur.table.Rows(indexjoueur2)("AV") = CheckBoxCF.Checked
                    Editeur.table.Rows(indexjoueur2)("SA") = CheckBoxSS.Checked
                    Editeur.table.Rows(indexjoueur2)("AI") = CheckBoxWF.Checked
                    Editeur.table.Rows(indexjoueur2)("MO") = CheckBoxAMF.Checked
                    Editeur.table.Rows(indexjoueur2)("ML") = CheckBoxSMF.Checked
                    Editeur.table.Rows(indexjoueur2)("MC") = CheckBoxCMF.Checked
                    Editeur.table.Rows(indexjoueur2)("AL") = CheckBoxWB.Checked
                    Editeur.table.Rows(indexjoueur2)("MDf") = CheckBoxDMF.Checked
                    Editeur.table.Rows(indexjoueur2)("AR") = CheckBoxSB.Checked
                    Editeur.table.Rows(indexjoueur2)("SAC") = CheckBoxCB.Checked
                    Editeur.table.Rows(indexjoueur2)("LAC") = CheckBoxCWP.Checked
                    Editeur.table.Rows(indexjoueur2)("GB") = CheckBoxGK.Checked
                    ' The list entry is written at indexjoueur, the list position, while the
                    ' record itself is written at indexjoueur2.
                    Editeur.ListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Editeur.table.Rows(indexjoueur2)("Attaque") = NUDAttaque.Value
                    Editeur.table.Rows(indexjoueur2)("Defense") = NUDDefense.Value
                    Editeur.table.Rows(indexjoueur2)("Equilibre") = NUDEqui.Value
                    Editeur.table.Rows(indexjoueur2)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.table.Rows(indexjoueur2)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.table.Rows(indexjoueur2)("Acceleration") = NUDAccel.Value
                    Editeur.table.Rows(indexjoueur2)("Reaction") = NUDReac.Value
                    Editeur.table.Rows(indexjoueur2)("Agilite") = NUDAgilite.Value
                    Editeur.table.Rows(indexjoueur2)("PrDribble") = NUDPrecDrib.Value
                    Editeur.table.Rows(indexjoueur2)("VtDribble") = NUDVitDrib.Value
                    Editeur.table.Rows(indexjoueur2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.table.Rows(indexjoueur2)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.table.Rows(indexjoueur2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.table.Rows(indexjoueur2)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.table.Rows(indexjoueur2)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.table.Rows(indexjoueur2)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.table.Rows(indexjoueur2)("TechniqueTir") = NUDTechTir.Value
                    Editeur.table.Rows(indexjoueur2)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.table.Rows(indexjoueur2)("Effet") = NUDEffet.Value
                    Editeur.table.Rows(indexjoueur2)("Tete") = NUDTete.Value
                    Editeur.table.Rows(indexjoueur2)("Detente") = NUDDetente.Value
                    Editeur.table.Rows(indexjoueur2)("Technique") = NUDTech.Value
                    Editeur.table.Rows(indexjoueur2)("Agressivite") = NUDAgres.Value
                    Editeur.table.Rows(indexjoueur2)("Mental") = NUDMental.Value
                    Editeur.table.Rows(indexjoueur2)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.table.Rows(indexjoueur2)("Jeud'equipe") = NUDJeuEquipe.Value
                    Editeur.table.Rows(indexjoueur2)("Dribble") = CheckBoxDribble.Checked
                    Editeur.table.Rows(indexjoueur2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.table.Rows(indexjoueur2)("Placement") = CheckBoxPlacement.Checked
                    Editeur.table.Rows(indexjoueur2)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.table.Rows(indexjoueur2)("Leader") = CheckBoxLeader.Checked
                    Editeur.table.Rows(indexjoueur2)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.table.Rows(indexjoueur2)("Buteur") = CheckBoxButeur.Checked
                    Editeur.table.Rows(indexjoueur2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.table.Rows(indexjoueur2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.table.Rows(indexjoueur2)("Lignes") = CheckBoxLignes.Checked
                    Editeur.table.Rows(indexjoueur2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.table.Rows(indexjoueur2)("Cote") = CheckBoxCote.Checked
                    Editeur.table.Rows(indexjoueur2)("Centre") = CheckBoxCentre.Checked
                    Editeur.table.Rows(indexjoueur2)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.table.Rows(indexjoueur2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.table.Rows(indexjoueur2)("Exterieur") = CheckBoxExt.Checked
                    Editeur.table.Rows(indexjoueur2)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.table.Rows(indexjoueur2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.table.Rows(indexjoueur2)("Couverture") = CheckBoxCouv.Checked
                    Editeur.table.Rows(indexjoueur2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.table.Rows(indexjoueur2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.table.Rows(indexjoueur2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.table.Rows(indexjoueur2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Editeur.table.Rows(indexjoueur2)("Endurance") = NUDEndu.Value
                    Editeur.table.Rows(indexjoueur2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.table.Rows(indexjoueur2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            Case 9
                If indexjoueur >= 0 Then
                    ' This uses the same mapping as mode 3, through tableDuplicate: its row at the
                    ' list position gives the row of Editeur.table to overwrite. If the two fall
                    ' out of step, another player's record is changed.
                    Dim index2 As Integer = Editeur.tableDuplicate.Rows(indexjoueur)("Index")
                    Editeur.table.Rows(index2)("Nom") = (TextNom.Text)
                    Editeur.table.Rows(index2)("NomDos") = (TextNom.Text.ToUpper)
                    Editeur.ComboNation.SelectedItem = Me.ComboNation.SelectedItem
                    ' This follows the same two-step nationality lookup, which relies on the
                    ' editor's combo order matching TableNationalite.
                    Editeur.table.Rows(index2)("Nationalite") = Editeur.TableNationalite.Rows(Editeur.ComboNation.SelectedIndex)("ID")
                    Editeur.table.Rows(index2)("Age") = NUDAge.Value
                    ' Height again takes the control's Text rather than its Value.
                    Editeur.table.Rows(index2)("Taille") = NUDTaille.Text
                    Editeur.table.Rows(index2)("Poids") = NUDPoids.Value
                    Editeur.table.Rows(index2)("PiedFort") = ComboPiedFort.Text
                    Editeur.table.Rows(index2)("FrequenceBlessure") = ComboFreqBles.Text
                    Editeur.table.Rows(index2)("Commentaire") = -1
                    Editeur.table.Rows(index2)("Coteprefere") = ComboCotePref.Text
                    Editeur.table.Rows(index2)("Positionenregistree") = ComboPosEnreg.Text
                    Editeur.table.Rows(index2)("AV") = CheckBoxCF.Checked
                    Editeur.table.Rows(index2)("SA") = CheckBoxSS.Checked
                    Editeur.table.Rows(index2)("AI") = CheckBoxWF.Checked
                    Editeur.table.Rows(index2)("MO") = CheckBoxAMF.Checked
                    Editeur.table.Rows(index2)("ML") = CheckBoxSMF.Checked
                    Editeur.table.Rows(index2)("MC") = CheckBoxCMF.Checked
                    Editeur.table.Rows(index2)("AL") = CheckBoxWB.Checked
                    Editeur.table.Rows(index2)("MDf") = CheckBoxDMF.Checked
                    Editeur.table.Rows(index2)("AR") = CheckBoxSB.Checked
                    Editeur.table.Rows(index2)("SAC") = CheckBoxCB.Checked
                    Editeur.table.Rows(index2)("LAC") = CheckBoxCWP.Checked
                    Editeur.table.Rows(index2)("GB") = CheckBoxGK.Checked
                    ' The list is updated at the list position, and the record at the mapped row
                    ' index2.
                    Editeur.ListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Editeur.table.Rows(index2)("Attaque") = NUDAttaque.Value
                    Editeur.table.Rows(index2)("Defense") = NUDDefense.Value
                    Editeur.table.Rows(index2)("Equilibre") = NUDEqui.Value
                    Editeur.table.Rows(index2)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.table.Rows(index2)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.table.Rows(index2)("Acceleration") = NUDAccel.Value
                    Editeur.table.Rows(index2)("Reaction") = NUDReac.Value
                    Editeur.table.Rows(index2)("Agilite") = NUDAgilite.Value
                    Editeur.table.Rows(index2)("PrDribble") = NUDPrecDrib.Value
                    Editeur.table.Rows(index2)("VtDribble") = NUDVitDrib.Value
                    Editeur.table.Rows(index2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.table.Rows(index2)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.table.Rows(index2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.table.Rows(index2)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.table.Rows(index2)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.table.Rows(index2)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.table.Rows(index2)("TechniqueTir") = NUDTechTir.Value
                    Editeur.table.Rows(index2)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.table.Rows(index2)("Effet") = NUDEffet.Value
                    Editeur.table.Rows(index2)("Tete") = NUDTete.Value
                    Editeur.table.Rows(index2)("Detente") = NUDDetente.Value
                    Editeur.table.Rows(index2)("Technique") = NUDTech.Value
                    Editeur.table.Rows(index2)("Agressivite") = NUDAgres.Value
                    Editeur.table.Rows(index2)("Mental") = NUDMental.Value
                    Editeur.table.Rows(index2)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.table.Rows(index2)("Jeud'equipe") = NUDJeuEquipe.Value
                    Editeur.table.Rows(index2)("Dribble") = CheckBoxDribble.Checked
                    Editeur.table.Rows(index2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.table.Rows(index2)("Placement") = CheckBoxPlacement.Checked
                    Editeur.table.Rows(index2)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.table.Rows(index2)("Leader") = CheckBoxLeader.Checked
                    Editeur.table.Rows(index2)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.table.Rows(index2)("Buteur") = CheckBoxButeur.Checked
                    Editeur.table.Rows(index2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.table.Rows(index2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.table.Rows(index2)("Lignes") = CheckBoxLignes.Checked
                    Editeur.table.Rows(index2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.table.Rows(index2)("Cote") = CheckBoxCote.Checked
                    Editeur.table.Rows(index2)("Centre") = CheckBoxCentre.Checked
                    Editeur.table.Rows(index2)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.table.Rows(index2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.table.Rows(index2)("Exterieur") = CheckBoxExt.Checked
                    Editeur.table.Rows(index2)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.table.Rows(index2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.table.Rows(index2)("Couverture") = CheckBoxCouv.Checked
                    Editeur.table.Rows(index2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.table.Rows(index2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.table.Rows(index2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.table.Rows(index2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Editeur.table.Rows(index2)("Endurance") = NUDEndu.Value
                    Editeur.table.Rows(index2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.table.Rows(index2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            Case 10
                If indexjoueur >= 0 Then
                    ' tableDuplicate2 maps the list position to a row of Editeur.table, as
                    ' tableDuplicate does in mode 9, and must stay aligned with the list in the
                    ' same way.
                    Dim index2 As Integer = Editeur.tableDuplicate2.Rows(indexjoueur)("Index")
                    Editeur.table.Rows(index2)("Nom") = (TextNom.Text)
                    Editeur.table.Rows(index2)("NomDos") = (TextNom.Text.ToUpper)
                    Editeur.ComboNation.SelectedItem = Me.ComboNation.SelectedItem
                    ' This follows the same two-step nationality lookup, which relies on the
                    ' editor's combo order matching TableNationalite.
                    Editeur.table.Rows(index2)("Nationalite") = Editeur.TableNationalite.Rows(Editeur.ComboNation.SelectedIndex)("ID")
                    Editeur.table.Rows(index2)("Age") = NUDAge.Value
                    ' Height again takes the control's Text rather than its Value.
                    Editeur.table.Rows(index2)("Taille") = NUDTaille.Text
                    Editeur.table.Rows(index2)("Poids") = NUDPoids.Value
                    Editeur.table.Rows(index2)("PiedFort") = ComboPiedFort.Text
                    Editeur.table.Rows(index2)("FrequenceBlessure") = ComboFreqBles.Text
                    Editeur.table.Rows(index2)("Commentaire") = -1
                    Editeur.table.Rows(index2)("Coteprefere") = ComboCotePref.Text
                    Editeur.table.Rows(index2)("Positionenregistree") = ComboPosEnreg.Text
                    Editeur.table.Rows(index2)("AV") = CheckBoxCF.Checked
                    Editeur.table.Rows(index2)("SA") = CheckBoxSS.Checked
                    Editeur.table.Rows(index2)("AI") = CheckBoxWF.Checked
                    Editeur.table.Rows(index2)("MO") = CheckBoxAMF.Checked
                    Editeur.table.Rows(index2)("ML") = CheckBoxSMF.Checked
                    Editeur.table.Rows(index2)("MC") = CheckBoxCMF.Checked
                    Editeur.table.Rows(index2)("AL") = CheckBoxWB.Checked
                    Editeur.table.Rows(index2)("MDf") = CheckBoxDMF.Checked
                    Editeur.table.Rows(index2)("AR") = CheckBoxSB.Checked
                    Editeur.table.Rows(index2)("SAC") = CheckBoxCB.Checked
                    Editeur.table.Rows(index2)("LAC") = CheckBoxCWP.Checked
                    Editeur.table.Rows(index2)("GB") = CheckBoxGK.Checked
                    ' The list is updated at the list position, and the record at the mapped row
                    ' index2.
                    Editeur.ListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Editeur.table.Rows(index2)("Attaque") = NUDAttaque.Value
                    Editeur.table.Rows(index2)("Defense") = NUDDefense.Value
                    Editeur.table.Rows(index2)("Equilibre") = NUDEqui.Value
                    Editeur.table.Rows(index2)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.table.Rows(index2)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.table.Rows(index2)("Acceleration") = NUDAccel.Value
                    Editeur.table.Rows(index2)("Reaction") = NUDReac.Value
                    Editeur.table.Rows(index2)("Agilite") = NUDAgilite.Value
                    Editeur.table.Rows(index2)("PrDribble") = NUDPrecDrib.Value
                    Editeur.table.Rows(index2)("VtDribble") = NUDVitDrib.Value
                    Editeur.table.Rows(index2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.table.Rows(index2)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.table.Rows(index2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.table.Rows(index2)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.table.Rows(index2)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.table.Rows(index2)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.table.Rows(index2)("TechniqueTir") = NUDTechTir.Value
                    Editeur.table.Rows(index2)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.table.Rows(index2)("Effet") = NUDEffet.Value
                    Editeur.table.Rows(index2)("Tete") = NUDTete.Value
                    Editeur.table.Rows(index2)("Detente") = NUDDetente.Value
                    Editeur.table.Rows(index2)("Technique") = NUDTech.Value
                    Editeur.table.Rows(index2)("Agressivite") = NUDAgres.Value
                    Editeur.table.Rows(index2)("Mental") = NUDMental.Value
                    Editeur.table.Rows(index2)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.table.Rows(index2)("Jeud'equipe") = NUDJeuEquipe.Value
                    Editeur.table.Rows(index2)("Dribble") = CheckBoxDribble.Checked
                    Editeur.table.Rows(index2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.table.Rows(index2)("Placement") = CheckBoxPlacement.Checked
                    Editeur.table.Rows(index2)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.table.Rows(index2)("Leader") = CheckBoxLeader.Checked
                    Editeur.table.Rows(index2)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.table.Rows(index2)("Buteur") = CheckBoxButeur.Checked
                    Editeur.table.Rows(index2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.table.Rows(index2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.table.Rows(index2)("Lignes") = CheckBoxLignes.Checked
                    Editeur.table.Rows(index2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.table.Rows(index2)("Cote") = CheckBoxCote.Checked
                    Editeur.table.Rows(index2)("Centre") = CheckBoxCentre.Checked
                    Editeur.table.Rows(index2)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.table.Rows(index2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.table.Rows(index2)("Exterieur") = CheckBoxExt.Checked
                    Editeur.table.Rows(index2)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.table.Rows(index2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.table.Rows(index2)("Couverture") = CheckBoxCouv.Checked
                    Editeur.table.Rows(index2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.table.Rows(index2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.table.Rows(index2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.table.Rows(index2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Editeur.table.Rows(index2)("Endurance") = NUDEndu.Value
                    Editeur.table.Rows(index2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.table.Rows(index2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
            Case 11
                If indexjoueur >= 0 Then
                    ' tableSearch maps the list position to a row of Editeur.table. The search
                    ' results must still match the list that was shown when the button was
                    ' clicked.
                    Dim index2 As Integer = Editeur.tableSearch.Rows(indexjoueur)("Index")
                    Editeur.table.Rows(index2)("Nom") = (TextNom.Text)
                    Editeur.table.Rows(index2)("NomDos") = (TextNom.Text.ToUpper)
                    Editeur.ComboNation.SelectedItem = Me.ComboNation.SelectedItem
                    ' This follows the same two-step nationality lookup, which relies on the
                    ' editor's combo order matching TableNationalite.
                    Editeur.table.Rows(index2)("Nationalite") = Editeur.TableNationalite.Rows(Editeur.ComboNation.SelectedIndex)("ID")
                    Editeur.table.Rows(index2)("Age") = NUDAge.Value
                    ' Height again takes the control's Text rather than its Value.
                    Editeur.table.Rows(index2)("Taille") = NUDTaille.Text
                    Editeur.table.Rows(index2)("Poids") = NUDPoids.Value
                    Editeur.table.Rows(index2)("PiedFort") = ComboPiedFort.Text
                    Editeur.table.Rows(index2)("FrequenceBlessure") = ComboFreqBles.Text
                    Editeur.table.Rows(index2)("Commentaire") = -1
                    Editeur.table.Rows(index2)("Coteprefere") = ComboCotePref.Text
                    Editeur.table.Rows(index2)("Positionenregistree") = ComboPosEnreg.Text
                    Editeur.table.Rows(index2)("AV") = CheckBoxCF.Checked
                    Editeur.table.Rows(index2)("SA") = CheckBoxSS.Checked
                    Editeur.table.Rows(index2)("AI") = CheckBoxWF.Checked
                    Editeur.table.Rows(index2)("MO") = CheckBoxAMF.Checked
                    Editeur.table.Rows(index2)("ML") = CheckBoxSMF.Checked
                    Editeur.table.Rows(index2)("MC") = CheckBoxCMF.Checked
                    Editeur.table.Rows(index2)("AL") = CheckBoxWB.Checked
                    Editeur.table.Rows(index2)("MDf") = CheckBoxDMF.Checked
                    Editeur.table.Rows(index2)("AR") = CheckBoxSB.Checked
                    Editeur.table.Rows(index2)("SAC") = CheckBoxCB.Checked
                    Editeur.table.Rows(index2)("LAC") = CheckBoxCWP.Checked
                    Editeur.table.Rows(index2)("GB") = CheckBoxGK.Checked
                    ' The list is updated at the list position, and the record at the mapped row
                    ' index2.
                    Editeur.ListPlayer.Items(indexjoueur) = (TextNom.Text)
                    Editeur.table.Rows(index2)("Attaque") = NUDAttaque.Value
                    Editeur.table.Rows(index2)("Defense") = NUDDefense.Value
                    Editeur.table.Rows(index2)("Equilibre") = NUDEqui.Value
                    Editeur.table.Rows(index2)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.table.Rows(index2)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.table.Rows(index2)("Acceleration") = NUDAccel.Value
                    Editeur.table.Rows(index2)("Reaction") = NUDReac.Value
                    Editeur.table.Rows(index2)("Agilite") = NUDAgilite.Value
                    Editeur.table.Rows(index2)("PrDribble") = NUDPrecDrib.Value
                    Editeur.table.Rows(index2)("VtDribble") = NUDVitDrib.Value
                    Editeur.table.Rows(index2)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.table.Rows(index2)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.table.Rows(index2)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.table.Rows(index2)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.table.Rows(index2)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.table.Rows(index2)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.table.Rows(index2)("TechniqueTir") = NUDTechTir.Value
                    Editeur.table.Rows(index2)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.table.Rows(index2)("Effet") = NUDEffet.Value
                    Editeur.table.Rows(index2)("Tete") = NUDTete.Value
                    Editeur.table.Rows(index2)("Detente") = NUDDetente.Value
                    Editeur.table.Rows(index2)("Technique") = NUDTech.Value
                    Editeur.table.Rows(index2)("Agressivite") = NUDAgres.Value
                    Editeur.table.Rows(index2)("Mental") = NUDMental.Value
                    Editeur.table.Rows(index2)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.table.Rows(index2)("Jeud'equipe") = NUDJeuEquipe.Value
                    Editeur.table.Rows(index2)("Dribble") = CheckBoxDribble.Checked
                    Editeur.table.Rows(index2)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.table.Rows(index2)("Placement") = CheckBoxPlacement.Checked
                    Editeur.table.Rows(index2)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.table.Rows(index2)("Leader") = CheckBoxLeader.Checked
                    Editeur.table.Rows(index2)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.table.Rows(index2)("Buteur") = CheckBoxButeur.Checked
                    Editeur.table.Rows(index2)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.table.Rows(index2)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.table.Rows(index2)("Lignes") = CheckBoxLignes.Checked
                    Editeur.table.Rows(index2)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.table.Rows(index2)("Cote") = CheckBoxCote.Checked
                    Editeur.table.Rows(index2)("Centre") = CheckBoxCentre.Checked
                    Editeur.table.Rows(index2)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.table.Rows(index2)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.table.Rows(index2)("Exterieur") = CheckBoxExt.Checked
                    Editeur.table.Rows(index2)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.table.Rows(index2)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.table.Rows(index2)("Couverture") = CheckBoxCouv.Checked
                    Editeur.table.Rows(index2)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.table.Rows(index2)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.table.Rows(index2)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.table.Rows(index2)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Editeur.table.Rows(index2)("Endurance") = NUDEndu.Value
                    Editeur.table.Rows(index2)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.table.Rows(index2)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
        End Select
        ' This runs in every mode, including when nothing was written because no player was
        ' selected or no case matched.
        Editeur.AfficherListPlayer()
        ' ComboBox1 is read again here rather than reusing index, so this branch follows the mode
        ' as it stands after the list is redisplayed.
        If Editeur.ComboBox1.SelectedIndex = 1 Then
            ' DataView.Find searches the view's sort key, so vuetriee needs a Sort set or the call
            ' throws. A miss returns -1, which leaves no player selected. PlayerName is not
            ' assigned in this method, so it holds whatever was set before the click.
            Dim index3 As Integer = Editeur.vuetriee.Find(PlayerName)
            Editeur.ListPlayer.SelectedIndex = index3
        Else
            ' ListIndex is not assigned here either. It must be below the list's item count when
            ' the list is redisplayed, or setting SelectedIndex throws.
            Editeur.ListPlayer.SelectedIndex = ListIndex
        End If

    End Sub

End Class
