' Writes the ratings and skill flags edited on this form back into one player row, then redraws
' Players_Form's player list and selects that player again. Players_Form.ToolStripComboBox1
' decides where the row is found. Source 3 goes through the formation list into
' Main_Form.Table_Players_2013, and sources 0 to 2 and 4 to 8 go through the sorted view
' vue_triee. Both branches write the same columns from the same controls, so a column added to one
' branch must be added to the other. Reselection uses PlayerName for source 1 and ListIndex for
' the others, so those fields must already describe the edited player when the button is clicked.
Imports System.Data.OleDb
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    Public WithEvents table As System.Data.DataTable

#Region "Update"
    ''' <summary>
    ''' Each control value is copied into the row as it stands. No range check is done here, so the
    ''' up-down controls' own limits are the only bound on what reaches the table.
    ''' </summary>
    Private Sub ButtonUpdateStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdateStats.Click
        Dim index As Integer
        ' select_base chooses where the row lives, and index is the player's position in the list.
        ' Both are read once, before any write, so the redraw at the end cannot change which row
        ' gets edited.
        Dim select_base As Integer = Players_Form.ToolStripComboBox1.SelectedIndex
        index = Players_Form.ToolStripListPlayer.SelectedIndex
        Dim but As Integer = Players_Form.ToolStripComboSelec.SelectedIndex

        ' A source index outside the listed cases, such as -1 when nothing is chosen, writes
        ' nothing, but the list is still redrawn and reselected below.
        Select Case select_base

#Region "Joueur"
            ' For these sources index is a position in vue_triee. It is only correct while the
            ' list shows the view's rows in the view's own order.
            Case 0, 1, 2, 4, 5, 6, 7, 8
                ' With no player chosen the list gives -1, and no column is touched.
                If index >= 0 Then
                    ' Each line fetches the view row at index again and sets one column. The table
                    ' converts the value to the column's type on assignment, so a column that
                    ' cannot hold the value raises an error partway through, and the columns
                    ' written before it stay changed.
                    Players_Form.vue_triee.Item(index)("Attaque") = NUDAttaque.Value
                    Players_Form.vue_triee.Item(index)("Defense") = NUDDefense.Value
                    Players_Form.vue_triee.Item(index)("Equilibre") = NUDEqui.Value
                    Players_Form.vue_triee.Item(index)("ConditionPhysique") = NUDCondPhys.Value
                    Players_Form.vue_triee.Item(index)("VitesseMaximum") = NUDVitMax.Value
                    ' Acceleration and Agressivite hold the defence and attack resistance (1 to 3) in the
                    ' 2013 table, so they get 2, as in Players_2013_Form's PES 2010 import.
                    Players_Form.vue_triee.Item(index)("Acceleration") = 2
                    Players_Form.vue_triee.Item(index)("Reaction") = NUDReac.Value
                    Players_Form.vue_triee.Item(index)("Agilite") = NUDAgilite.Value
                    Players_Form.vue_triee.Item(index)("PrDribble") = NUDPrecDrib.Value
                    Players_Form.vue_triee.Item(index)("VtDribble") = NUDVitDrib.Value
                    Players_Form.vue_triee.Item(index)("PrPasseCourte") = NUDPrecPasCt.Value
                    Players_Form.vue_triee.Item(index)("VtPasseCourte") = NUDVitPasCt.Value
                    Players_Form.vue_triee.Item(index)("PrPasseLongue") = NUDPrecPasLg.Value
                    Players_Form.vue_triee.Item(index)("VtPasseLongue") = NUDVitPasLg.Value
                    Players_Form.vue_triee.Item(index)("PrecisionTir") = NUDPrecTir.Value
                    Players_Form.vue_triee.Item(index)("PuissanceTir") = NUDPuisTir.Value
                    Players_Form.vue_triee.Item(index)("TechniqueTir") = NUDTechTir.Value
                    Players_Form.vue_triee.Item(index)("PrecisionCF") = NUDPrecCF.Value
                    Players_Form.vue_triee.Item(index)("Effet") = NUDEffet.Value
                    Players_Form.vue_triee.Item(index)("Tete") = NUDTete.Value
                    Players_Form.vue_triee.Item(index)("Detente") = NUDDetente.Value
                    Players_Form.vue_triee.Item(index)("Technique") = NUDTech.Value
                    Players_Form.vue_triee.Item(index)("Agressivite") = 2
                    Players_Form.vue_triee.Item(index)("Mental") = NUDMental.Value
                    Players_Form.vue_triee.Item(index)("TechniqueGardien") = NUDTechGB.Value
                    Players_Form.vue_triee.Item(index)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' Checked gives True or False, and that is stored as the value of the matching
                    ' skill-flag column.
                    Players_Form.vue_triee.Item(index)("Dribble") = CheckBoxDribble.Checked
                    Players_Form.vue_triee.Item(index)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Players_Form.vue_triee.Item(index)("Placement") = CheckBoxPlacement.Checked
                    Players_Form.vue_triee.Item(index)("Reflexe") = CheckBoxReflexe.Checked
                    Players_Form.vue_triee.Item(index)("Leader") = CheckBoxLeader.Checked
                    Players_Form.vue_triee.Item(index)("Passeur") = CheckBoxPasseur.Checked
                    Players_Form.vue_triee.Item(index)("Buteur") = CheckBoxButeur.Checked
                    Players_Form.vue_triee.Item(index)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Players_Form.vue_triee.Item(index)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Players_Form.vue_triee.Item(index)("Lignes") = CheckBoxLignes.Checked
                    Players_Form.vue_triee.Item(index)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Players_Form.vue_triee.Item(index)("Cote") = CheckBoxCote.Checked
                    Players_Form.vue_triee.Item(index)("Centre") = CheckBoxCentre.Checked
                    Players_Form.vue_triee.Item(index)("Penalty") = CheckBoxTirPenalty.Checked
                    Players_Form.vue_triee.Item(index)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Players_Form.vue_triee.Item(index)("Exterieur") = CheckBoxExt.Checked
                    Players_Form.vue_triee.Item(index)("Marquage") = CheckBoxMarquage.Checked
                    Players_Form.vue_triee.Item(index)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Players_Form.vue_triee.Item(index)("Couverture") = CheckBoxCouv.Checked
                    Players_Form.vue_triee.Item(index)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Players_Form.vue_triee.Item(index)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Players_Form.vue_triee.Item(index)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Players_Form.vue_triee.Item(index)("ToucheLongue") = CheckBoxToucheLg.Checked
                    ' Endurance and the two weak-foot values come after the flags. Each assignment
                    ' is independent, so their order here has no effect on the result.
                    Players_Form.vue_triee.Item(index)("Endurance") = NUDEndu.Value
                    Players_Form.vue_triee.Item(index)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Players_Form.vue_triee.Item(index)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
#End Region

#Region "Formation"
            ' Formation edits the rows that the formation list points to, not rows of the sorted
            ' view.
            Case 3
                ' Here index is a position in the formation list, and -1 skips every write.
                If index >= 0 Then
                    ' The formation list holds its own order. Its "Index" column gives the row
                    ' number in Table_Players_2013, so the list position cannot be used directly. A
                    ' null Index makes CInt throw before anything is written.
                    Dim iPlayerInTable As Integer = CInt(Main_Form.TableFormationListPlayer_2013.Rows(index)("Index"))
                    ' Writes go straight to the table rows by position, so Table_Players_2013 must not
                    ' be reordered between building the formation list and this update.
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Attaque") = NUDAttaque.Value
                    ' From here on, the columns and the controls that feed them match the first
                    ' branch line for line, so the two branches give identical rows for the same
                    ' form state.
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Defense") = NUDDefense.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Equilibre") = NUDEqui.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("ConditionPhysique") = NUDCondPhys.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("VitesseMaximum") = NUDVitMax.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Acceleration") = 2
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Reaction") = NUDReac.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Agilite") = NUDAgilite.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PrDribble") = NUDPrecDrib.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("VtDribble") = NUDVitDrib.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PrPasseCourte") = NUDPrecPasCt.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("VtPasseCourte") = NUDVitPasCt.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PrPasseLongue") = NUDPrecPasLg.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("VtPasseLongue") = NUDVitPasLg.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PrecisionTir") = NUDPrecTir.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PuissanceTir") = NUDPuisTir.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("TechniqueTir") = NUDTechTir.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PrecisionCF") = NUDPrecCF.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Effet") = NUDEffet.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Tete") = NUDTete.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Detente") = NUDDetente.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Technique") = NUDTech.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Agressivite") = 2
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Mental") = NUDMental.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("TechniqueGardien") = NUDTechGB.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Jeud'equipe") = NUDJeuEquipe.Value
                    ' The flag columns follow the same check-box mapping as the first branch, one
                    ' column per box.
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Dribble") = CheckBoxDribble.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Placement") = CheckBoxPlacement.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Reflexe") = CheckBoxReflexe.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Leader") = CheckBoxLeader.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Passeur") = CheckBoxPasseur.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Buteur") = CheckBoxButeur.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Buteur1contre1") = CheckBoxBut1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Lignes") = CheckBoxLignes.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Tiraucentre") = CheckBoxTirCentre.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Cote") = CheckBoxCote.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Centre") = CheckBoxCentre.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Penalty") = CheckBoxTirPenalty.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PasseSansControle") = CheckBoxPasseSSCont.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Exterieur") = CheckBoxExt.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Marquage") = CheckBoxMarquage.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("TacleGlisse") = CheckBoxTacleGlis.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Couverture") = CheckBoxCouv.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("DefenseenLigne") = CheckBoxDefenLigne.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("GardiensurPenalty") = CheckBoxGBTab.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Gardien1contre1") = CheckBoxGB1vs1.Checked
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("ToucheLongue") = CheckBoxToucheLg.Checked
                    ' These last three numeric columns close the list, the same as in the first
                    ' branch.
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("Endurance") = NUDEndu.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("PrPiedFaible") = NUDPrecPiedFai.Value
                    Main_Form.Table_Players_2013.Rows(iPlayerInTable)("FrPiedFaible") = NUDFrPiedFai.Value
                End If
#End Region
        End Select
        ' The list is redrawn only after either branch has finished, so it shows the new values.
        ' The edited player's place in the list can change, so the selection is set again below.
        Players_Form.AfficherListPlayer()
        ' The combo is read again here instead of using select_base. For source 1 the player's
        ' position may differ after the redraw, so the player is looked up by PlayerName.
        If Players_Form.ToolStripComboBox1.SelectedIndex = 1 Then
            ' DataView.Find searches the view's sort key for PlayerName and returns the row
            ' position, or -1 when nothing matches. That result is passed on unchanged as the
            ' selected index.
            Dim b As Integer = Players_Form.vue_triee.Find(PlayerName)
            Players_Form.ToolStripListPlayer.SelectedIndex = b
        Else
            ' Every other source, Formation included, reuses the stored ListIndex. This assumes
            ' the player keeps the same list position after the redraw.
            Players_Form.ToolStripListPlayer.SelectedIndex = ListIndex
        End If
    End Sub
#End Region

End Class
