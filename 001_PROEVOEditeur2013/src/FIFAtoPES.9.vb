Imports System.Data.OleDb
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    Public WithEvents table As System.Data.DataTable

#Region "Update"
    ''' <summary>
    ''' Copies every attribute and skill flag from this dialog into the player currently selected in
    ''' the main editor, then rebuilds the list and selects that player again. Nothing is validated
    ''' here beyond the selection check.
    ''' </summary>
    Private Sub ButtonUpdateStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdateStats.Click
        Dim index As Integer
        ' The main editor's base selector decides where the player row lives. Index 3 is the
        ' formation table and the listed indexes use the sorted view. Any other index writes
        ' nothing, but the list is still refreshed and reselected below.
        Dim select_base As Integer = Editeur.ComboBox1.SelectedIndex
        index = Editeur.ListPlayer.SelectedIndex
        Dim but As Integer = Editeur.ComboSelec.SelectedIndex

        Select Case select_base

#Region "Joueur"
            Case 0, 1, 2, 4, 5, 6, 7, 8
                ' SelectedIndex is -1 when no player is selected, and the update is skipped rather
                ' than failing on Item(-1).
                If index >= 0 Then
                    ' The index is a position in the sorted view, not in the underlying table, so
                    ' it must come from the list bound to this same view and order. Each
                    ' Item(index) call looks the row up again, so a write that changes the sort
                    ' order could make later writes land on another row.
                    Editeur.vuetriee.Item(index)("Attaque") = NUDAttaque.Value
                    Editeur.vuetriee.Item(index)("Defense") = NUDDefense.Value
                    Editeur.vuetriee.Item(index)("Equilibre") = NUDEqui.Value
                    Editeur.vuetriee.Item(index)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.vuetriee.Item(index)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.vuetriee.Item(index)("Acceleration") = NUDAccel.Value
                    Editeur.vuetriee.Item(index)("Reaction") = NUDReac.Value
                    Editeur.vuetriee.Item(index)("Agilite") = NUDAgilite.Value
                    Editeur.vuetriee.Item(index)("PrDribble") = NUDPrecDrib.Value
                    Editeur.vuetriee.Item(index)("VtDribble") = NUDVitDrib.Value
                    Editeur.vuetriee.Item(index)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.vuetriee.Item(index)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.vuetriee.Item(index)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.vuetriee.Item(index)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.vuetriee.Item(index)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.vuetriee.Item(index)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.vuetriee.Item(index)("TechniqueTir") = NUDTechTir.Value
                    Editeur.vuetriee.Item(index)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.vuetriee.Item(index)("Effet") = NUDEffet.Value
                    Editeur.vuetriee.Item(index)("Tete") = NUDTete.Value
                    Editeur.vuetriee.Item(index)("Detente") = NUDDetente.Value
                    Editeur.vuetriee.Item(index)("Technique") = NUDTech.Value
                    Editeur.vuetriee.Item(index)("Agressivite") = NUDAgres.Value
                    Editeur.vuetriee.Item(index)("Mental") = NUDMental.Value
                    Editeur.vuetriee.Item(index)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.vuetriee.Item(index)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' Checkbox states are written as Booleans, and NumericUpDown values as
                    ' Decimals. The row converts each value to its column type, so a control range
                    ' wider than the column would fail on assignment.
                    Editeur.vuetriee.Item(index)("Dribble") = CheckBoxDribble.Checked
                    Editeur.vuetriee.Item(index)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.vuetriee.Item(index)("Placement") = CheckBoxPlacement.Checked
                    Editeur.vuetriee.Item(index)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.vuetriee.Item(index)("Leader") = CheckBoxLeader.Checked
                    Editeur.vuetriee.Item(index)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.vuetriee.Item(index)("Buteur") = CheckBoxButeur.Checked
                    Editeur.vuetriee.Item(index)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.vuetriee.Item(index)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.vuetriee.Item(index)("Lignes") = CheckBoxLignes.Checked
                    Editeur.vuetriee.Item(index)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.vuetriee.Item(index)("Cote") = CheckBoxCote.Checked
                    Editeur.vuetriee.Item(index)("Centre") = CheckBoxCentre.Checked
                    Editeur.vuetriee.Item(index)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.vuetriee.Item(index)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.vuetriee.Item(index)("Exterieur") = CheckBoxExt.Checked
                    Editeur.vuetriee.Item(index)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.vuetriee.Item(index)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.vuetriee.Item(index)("Couverture") = CheckBoxCouv.Checked
                    Editeur.vuetriee.Item(index)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.vuetriee.Item(index)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.vuetriee.Item(index)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.vuetriee.Item(index)("ToucheLongue") = CheckBoxToucheLg.Checked
                    ' The same column set is written in the formation branch below. A new
                    ' attribute must be added to both or formations will silently keep the old
                    ' value.
                    Editeur.vuetriee.Item(index)("Endurance") = NUDEndu.Value
                    Editeur.vuetriee.Item(index)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.vuetriee.Item(index)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
#End Region

#Region "Formation"
            Case 3
                If index >= 0 Then
                    ' The formation list holds its own order. Its "Index" column gives the row
                    ' number in Editeur.table, so the list position cannot be used directly. A
                    ' null Index makes CInt throw before anything is written.
                    Dim iPlayerInTable As Integer = CInt(Editeur.TableFormationListPlayer.Rows(index)("Index"))
                    ' Writes go straight to the table rows by position, so Editeur.table must not
                    ' be reordered between building the formation list and this update.
                    Editeur.table.Rows(iPlayerInTable)("Attaque") = NUDAttaque.Value
                    Editeur.table.Rows(iPlayerInTable)("Defense") = NUDDefense.Value
                    Editeur.table.Rows(iPlayerInTable)("Equilibre") = NUDEqui.Value
                    Editeur.table.Rows(iPlayerInTable)("ConditionPhysique") = NUDCondPhys.Value
                    Editeur.table.Rows(iPlayerInTable)("VitesseMaximum") = NUDVitMax.Value
                    Editeur.table.Rows(iPlayerInTable)("Acceleration") = NUDAccel.Value
                    Editeur.table.Rows(iPlayerInTable)("Reaction") = NUDReac.Value
                    Editeur.table.Rows(iPlayerInTable)("Agilite") = NUDAgilite.Value
                    Editeur.table.Rows(iPlayerInTable)("PrDribble") = NUDPrecDrib.Value
                    Editeur.table.Rows(iPlayerInTable)("VtDribble") = NUDVitDrib.Value
                    Editeur.table.Rows(iPlayerInTable)("PrPasseCourte") = NUDPrecPasCt.Value
                    Editeur.table.Rows(iPlayerInTable)("VtPasseCourte") = NUDVitPasCt.Value
                    Editeur.table.Rows(iPlayerInTable)("PrPasseLongue") = NUDPrecPasLg.Value
                    Editeur.table.Rows(iPlayerInTable)("VtPasseLongue") = NUDVitPasLg.Value
                    Editeur.table.Rows(iPlayerInTable)("PrecisionTir") = NUDPrecTir.Value
                    Editeur.table.Rows(iPlayerInTable)("PuissanceTir") = NUDPuisTir.Value
                    Editeur.table.Rows(iPlayerInTable)("TechniqueTir") = NUDTechTir.Value
                    Editeur.table.Rows(iPlayerInTable)("PrecisionCF") = NUDPrecCF.Value
                    Editeur.table.Rows(iPlayerInTable)("Effet") = NUDEffet.Value
                    Editeur.table.Rows(iPlayerInTable)("Tete") = NUDTete.Value
                    Editeur.table.Rows(iPlayerInTable)("Detente") = NUDDetente.Value
                    Editeur.table.Rows(iPlayerInTable)("Technique") = NUDTech.Value
                    Editeur.table.Rows(iPlayerInTable)("Agressivite") = NUDAgres.Value
                    Editeur.table.Rows(iPlayerInTable)("Mental") = NUDMental.Value
                    Editeur.table.Rows(iPlayerInTable)("TechniqueGardien") = NUDTechGB.Value
                    Editeur.table.Rows(iPlayerInTable)("Jeud'equipe") = NUDJeuEquipe.Value
                    Editeur.table.Rows(iPlayerInTable)("Dribble") = CheckBoxDribble.Checked
                    Editeur.table.Rows(iPlayerInTable)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Editeur.table.Rows(iPlayerInTable)("Placement") = CheckBoxPlacement.Checked
                    Editeur.table.Rows(iPlayerInTable)("Reflexe") = CheckBoxReflexe.Checked
                    Editeur.table.Rows(iPlayerInTable)("Leader") = CheckBoxLeader.Checked
                    Editeur.table.Rows(iPlayerInTable)("Passeur") = CheckBoxPasseur.Checked
                    Editeur.table.Rows(iPlayerInTable)("Buteur") = CheckBoxButeur.Checked
                    Editeur.table.Rows(iPlayerInTable)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Editeur.table.Rows(iPlayerInTable)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Editeur.table.Rows(iPlayerInTable)("Lignes") = CheckBoxLignes.Checked
                    Editeur.table.Rows(iPlayerInTable)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Editeur.table.Rows(iPlayerInTable)("Cote") = CheckBoxCote.Checked
                    Editeur.table.Rows(iPlayerInTable)("Centre") = CheckBoxCentre.Checked
                    Editeur.table.Rows(iPlayerInTable)("Penalty") = CheckBoxTirPenalty.Checked
                    Editeur.table.Rows(iPlayerInTable)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Editeur.table.Rows(iPlayerInTable)("Exterieur") = CheckBoxExt.Checked
                    Editeur.table.Rows(iPlayerInTable)("Marquage") = CheckBoxMarquage.Checked
                    Editeur.table.Rows(iPlayerInTable)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Editeur.table.Rows(iPlayerInTable)("Couverture") = CheckBoxCouv.Checked
                    Editeur.table.Rows(iPlayerInTable)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Editeur.table.Rows(iPlayerInTable)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Editeur.table.Rows(iPlayerInTable)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Editeur.table.Rows(iPlayerInTable)("ToucheLongue") = CheckBoxToucheLg.Checked
                    Editeur.table.Rows(iPlayerInTable)("Endurance") = NUDEndu.Value
                    Editeur.table.Rows(iPlayerInTable)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Editeur.table.Rows(iPlayerInTable)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
#End Region
        End Select
        ' The list is rebuilt after the writes so it shows the edited values. The selection is set
        ' afterwards so it survives the rebuild.
        Editeur.AfficherListPlayer()
        ' Base 1 relocates the player by name, because the position before the update may no
        ' longer match the rebuilt view.
        If Editeur.ComboBox1.SelectedIndex = 1 Then
            ' DataView.Find searches the view's sort key, so vuetriee must be sorted on the column
            ' holding PlayerName. With no sort set, Find throws. If the name is not found it
            ' returns -1, and assigning that clears the selection instead of failing.
            Dim b As Integer = Editeur.vuetriee.Find(PlayerName)
            Editeur.ListPlayer.SelectedIndex = b
        Else
            ' Other bases reuse the position saved when the dialog opened, which assumes the
            ' rebuilt list keeps the same order and length.
            Editeur.ListPlayer.SelectedIndex = ListIndex
        End If
    End Sub
#End Region

End Class
