Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.IO

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    Private Sub ChargerInfoPlayer()

    End Sub

    Private Sub ButtonImportTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportTeam.Click
        Dim i, j, tm1, tm2, line, idx As Integer
        tm1 = Editeur.ComboBox1.SelectedIndex

        j = Editeur.ListPlayer.SelectedIndex

        ' tm2 is the team position shared by DtTeam, ListTeam, ComboLST1 and ComboLST2. The rename
        ' below relies on all four keeping the same order.
        tm2 = Editeur.ComboSelec.SelectedIndex

        ' Index 3 of both ComboBox1 controls is the team filter, so the main editor's ListPlayer
        ' and this form's list each hold a single team's squad. Any other pairing only shows one
        ' of the three messages below.
        If Editeur.ComboBox1.SelectedIndex = 3 And ComboBox1.SelectedIndex = 3 Then

            Dim nb As Integer = Editeur.ListPlayer.Items.Count

            ' Check if joueur are importing same numbers of players

            If CInt(TextBoxSelectedPlayers.Text) = nb Then

                ' The team is renamed to this form's team in the table and in all three lists
                ' together, so they show the same name.
                Editeur.DtTeam.Rows(tm2).Item("Teamname1") = ComboSelec.Text

                Editeur.ListTeam.Items(tm2) = ComboSelec.Text
                Editeur.ComboLST1.Items(tm2) = ComboSelec.Text
                Editeur.ComboLST2.Items(tm2) = ComboSelec.Text

                For i = 0 To nb - 1
                    line = i
                    ' Row i of the main editor's formation list maps through its "Index" column to
                    ' the player's row in Editeur.table. All writes below go to that row, not to
                    ' row i.
                    idx = CInt(Editeur.TableFormationListPlayer.Rows(i).Item("Index"))
                    ' Scans forward from list row i to the first ticked row. If no row from there
                    ' on is ticked, ListView1.Items(line) runs past the end of the list and
                    ' throws.
                    While True
                        If ListView1.Items(line).Checked = True Then
                            ListView1.Items(i).Selected = True
                            Editeur.table.Rows(idx).Item("Nom") = TextNom.Text
                            Editeur.table.Rows(idx).Item("NomDos") = TextNom.Text.ToUpper
                            ' The item is set on the main editor's combo first, so its
                            ' SelectedIndex can be read as a row of TableNationalite. This needs
                            ' that combo's order to match the table's rows.
                            Editeur.ComboNation.SelectedItem = ComboNation.SelectedItem
                            Editeur.table.Rows(idx).Item("Nationalite") = Editeur.TableNationalite.Rows(Editeur.ComboNation.SelectedIndex).Item("ID")
                            Editeur.table.Rows(idx).Item("Age") = NUDAge.Value
                            ' A height of 0 is treated as unknown and replaced by 175. For
                            ' example, 0 is stored as 175, and 182 is stored as 182.
                            If NUDTaille.Value = 0 Then
                                Editeur.table.Rows(idx).Item("Taille") = 175
                            Else
                                Editeur.table.Rows(idx).Item("Taille") = NUDTaille.Value
                            End If

                            ' A weight of 0 is treated as unknown and replaced by 70, in the same
                            ' way as height.
                            If NUDPoids.Value = 0 Then
                                Editeur.table.Rows(idx).Item("Poids") = 70
                            Else
                                Editeur.table.Rows(idx).Item("Poids") = NUDPoids.Value
                            End If

                            Editeur.table.Rows(idx).Item("PiedFort") = ComboPiedFort.Text
                            Editeur.table.Rows(idx).Item("FrequenceBlessure") = ComboFreqBles.Text
                            ' Commentaire is always written as -1, whatever the form shows.
                            Editeur.table.Rows(idx).Item("Commentaire") = -1
                            Editeur.table.Rows(idx).Item("Coteprefere") = ComboCotePref.Text
                            Editeur.table.Rows(idx).Item("Positionenregistree") = ComboPosEnreg.Text
                            Editeur.table.Rows(idx).Item("AV") = CheckBoxCF.Checked
                            Editeur.table.Rows(idx).Item("SA") = CheckBoxSS.Checked
                            Editeur.table.Rows(idx).Item("AI") = CheckBoxWF.Checked
                            Editeur.table.Rows(idx).Item("MO") = CheckBoxAMF.Checked
                            Editeur.table.Rows(idx).Item("ML") = CheckBoxSMF.Checked
                            Editeur.table.Rows(idx).Item("MC") = CheckBoxCMF.Checked
                            Editeur.table.Rows(idx).Item("AL") = CheckBoxWB.Checked
                            Editeur.table.Rows(idx).Item("MDf") = CheckBoxDMF.Checked
                            Editeur.table.Rows(idx).Item("AR") = CheckBoxSB.Checked
                            Editeur.table.Rows(idx).Item("SAC") = CheckBoxCB.Checked
                            Editeur.table.Rows(idx).Item("LAC") = CheckBoxCWP.Checked
                            Editeur.table.Rows(idx).Item("GB") = CheckBoxGK.Checked
                            Editeur.table.Rows(idx).Item("Attaque") = NUDAttaque.Value
                            Editeur.table.Rows(idx).Item("Defense") = NUDDefense.Value
                            Editeur.table.Rows(idx).Item("Equilibre") = NUDEqui.Value
                            Editeur.table.Rows(idx).Item("ConditionPhysique") = NUDCondPhys.Value
                            Editeur.table.Rows(idx).Item("VitesseMaximum") = NUDVitMax.Value
                            Editeur.table.Rows(idx).Item("Acceleration") = NUDAccel.Value
                            Editeur.table.Rows(idx).Item("Reaction") = NUDReac.Value
                            Editeur.table.Rows(idx).Item("Agilite") = NUDAgilite.Value
                            Editeur.table.Rows(idx).Item("PrDribble") = NUDPrecDrib.Value
                            Editeur.table.Rows(idx).Item("VtDribble") = NUDVitDrib.Value
                            Editeur.table.Rows(idx).Item("PrPasseCourte") = NUDPrecPasCt.Value
                            Editeur.table.Rows(idx).Item("VtPasseCourte") = NUDVitPasCt.Value
                            Editeur.table.Rows(idx).Item("PrPasseLongue") = NUDPrecPasLg.Value
                            Editeur.table.Rows(idx).Item("VtPasseLongue") = NUDVitPasLg.Value
                            Editeur.table.Rows(idx).Item("PrecisionTir") = NUDPrecTir.Value
                            Editeur.table.Rows(idx).Item("PuissanceTir") = NUDPuisTir.Value
                            Editeur.table.Rows(idx).Item("TechniqueTir") = NUDTechTir.Value
                            Editeur.table.Rows(idx).Item("PrecisionCF") = NUDPrecCF.Value
                            Editeur.table.Rows(idx).Item("Effet") = NUDEffet.Value
                            Editeur.table.Rows(idx).Item("Tete") = NUDTete.Value
                            Editeur.table.Rows(idx).Item("Detente") = NUDDetente.Value
                            Editeur.table.Rows(idx).Item("Technique") = NUDTech.Value
                            Editeur.table.Rows(idx).Item("Agressivite") = NUDAgres.Value
                            Editeur.table.Rows(idx).Item("Mental") = NUDMental.Value
                            Editeur.table.Rows(idx).Item("TechniqueGardien") = NUDTechGB.Value
                            Editeur.table.Rows(idx).Item("Jeud'equipe") = NUDJeuEquipe.Value
                            Editeur.table.Rows(idx).Item("Dribble") = CheckBoxDribble.Checked
                            Editeur.table.Rows(idx).Item("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                            Editeur.table.Rows(idx).Item("Placement") = CheckBoxPlacement.Checked
                            Editeur.table.Rows(idx).Item("Reflexe") = CheckBoxReflexe.Checked
                            Editeur.table.Rows(idx).Item("Leader") = CheckBoxLeader.Checked
                            Editeur.table.Rows(idx).Item("Passeur") = CheckBoxPasseur.Checked
                            Editeur.table.Rows(idx).Item("Buteur") = CheckBoxButeur.Checked
                            Editeur.table.Rows(idx).Item("Buteur1contre1") = CheckBoxBut1vs1.Checked
                            Editeur.table.Rows(idx).Item("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                            Editeur.table.Rows(idx).Item("Lignes") = CheckBoxLignes.Checked
                            Editeur.table.Rows(idx).Item("Tiraucentre") = CheckBoxTirCentre.Checked
                            Editeur.table.Rows(idx).Item("Cote") = CheckBoxCote.Checked
                            Editeur.table.Rows(idx).Item("Centre") = CheckBoxCentre.Checked
                            Editeur.table.Rows(idx).Item("Penalty") = CheckBoxTirPenalty.Checked
                            Editeur.table.Rows(idx).Item("PasseSansControle") = CheckBoxPasseSSCont.Checked
                            Editeur.table.Rows(idx).Item("Exterieur") = CheckBoxExt.Checked
                            Editeur.table.Rows(idx).Item("Marquage") = CheckBoxMarquage.Checked
                            Editeur.table.Rows(idx).Item("TacleGlisse") = CheckBoxTacleGlis.Checked
                            Editeur.table.Rows(idx).Item("Couverture") = CheckBoxCouv.Checked
                            Editeur.table.Rows(idx).Item("DefenseenLigne") = CheckBoxDefenLigne.Checked
                            Editeur.table.Rows(idx).Item("GardiensurPenalty") = CheckBoxGBTab.Checked
                            Editeur.table.Rows(idx).Item("Gardien1contre1") = CheckBoxGB1vs1.Checked
                            Editeur.table.Rows(idx).Item("ToucheLongue") = CheckBoxToucheLg.Checked
                            Editeur.table.Rows(idx).Item("Endurance") = NUDEndu.Value
                            Editeur.table.Rows(idx).Item("PrPiedFaible") = NUDPrecPiedFai.Value
                            Editeur.table.Rows(idx).Item("FrPiedFaible") = NUDFrPiedFai.Value
                            Exit While
                        End If
                        line += 1
                    End While
                Next

                ' Setting SelectedIndex to the value it already has raises no
                ' SelectedIndexChanged. Stepping through 0 before 3 makes the main editor refilter
                ' by team and show the rows written above.
                Editeur.ComboBox1.SelectedIndex = 0
                Editeur.ComboBox1.SelectedIndex = 3
                ' The refilter moves the team selection, so it is set back to the team that was
                ' just written.
                Editeur.ComboSelec.SelectedIndex = tm2


            End If

        ElseIf Editeur.ComboBox1.SelectedIndex <> 3 And ComboBox1.SelectedIndex = 3 Then

            MsgBox("You must filter by Teams in OF1")

        ElseIf Editeur.ComboBox1.SelectedIndex = 3 And ComboBox1.SelectedIndex <> 3 Then

            MsgBox("You must filter by Teams in FM to PES converter")

        Else
            MsgBox("You must filter by Teams in OF1 and in FM to PES converter")

        End If

    End Sub

    Private Sub CheckBoxSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSelectAll.CheckedChanged
        Dim i, j As Integer
        If CheckBoxSelectAll.Checked Then

            ' Each change to Checked raises ItemChecked, which recounts every item. Ticking n rows
            ' here therefore does n full recounts.
            i = vuetriee.Count
            For j = 0 To i - 1
                ListView1.Items(j).Checked = True
            Next

        Else
            i = vuetriee.Count
            For j = 0 To i - 1
                ListView1.Items(j).Checked = False
            Next
        End If

    End Sub

    Private Sub ListView1_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles ListView1.ItemChecked
        ' The empty Catch drops any error from the count. For example, vuetriee is Nothing before
        ' a database is loaded, and ItemChecked can fire while items are being added.
        Try
            Dim n, i, k As Integer
            n = vuetriee.Count
            i = 0
            ' When OK is not 1, the box shows 0 and the label gives the ready message.
            If OK = 1 Then
                For k = 0 To n - 1

                    If Me.ListView1.Items(k).Checked = True Then
                        i += 1
                    End If
                Next
                TextBoxSelectedPlayers.Text = i
                Label6.Text = "You have must have same numbers of players in both lists "
            Else
                TextBoxSelectedPlayers.Text = i
                Label6.Text = "Ok you can import your Team "
            End If

            TextBoxSelectedPlayers.Text = i
        Catch ex As Exception

        End Try

    End Sub
    Private Sub BtnLoadFMDatabase902_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadFMDatabase902.Click
        Dim FM09Directory As String = Application.StartupPath & "\FM09\FM09DB9.0.2.mdb"
        ' The file is looked up under the startup folder. When it is missing, the method leaves
        ' before clearing anything, so the current list stays as it is.
        If My.Computer.FileSystem.FileExists(FM09Directory) Then

        Else
            MessageBox.Show("FM09DB9.0.2.mdb file is missing !" & vbCrLf & "You have to download it on evo-web forum !", "File missing !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The old rows and list items are cleared before loading. If the query below fails, the
        ' view is built on this emptied table.
        DataSet1.Tables(0).Clear()
        ListView1.Items.Clear()
        Dim i As Integer
        Try
            ' The dialog is shown with its OK button hidden during the load. The button is made
            ' visible again only after the data is bound.
            Dialog1.OK_Button.Visible = False
            Dialog1.Show()
            ' DataSet1 is replaced by the returned set, not filled in place. The view and grid
            ' below must therefore be rebuilt from the new object.
            DataSet1 = GenererDataSet902(("select * from FM09DB"))


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erreur...")
        End Try
        ' vuetriee is rebuilt on every load. The select-all and tick-count loops then use the new
        ' row count.
        vuetriee = New DataView(DataSet1.Tables(0))
        i = vuetriee.Count

        ComboBox1.SelectedIndex = 0
        ' The grid in Show_Tables is bound to the same table that vuetriee reads from.
        Show_Tables.DataGridView1.DataSource = DataSet1.Tables(0)
        Dialog1.Label1.Text = "Done !"
        Dialog1.OK_Button.Visible = True
    End Sub
End Class
