' Copies players from a Football Manager 9.0.2 Access database into the PES 2013 player table of
' the main editor. BtnLoadFMDatabase902 loads the FM09DB table into DataSet1 and the view
' vuetriee. The user ticks rows in ListView1, and ListView1_ItemChecked keeps the tick count in
' TextBoxSelectedPlayers. ButtonImportTeam then writes one ticked row into each player of the team
' chosen in Players_Form. The import depends on state shared across forms: both team filters at
' index 3, the same count of ticked rows and team players, and rows of
' Main_Form.TableFormationListPlayer_2013 that line up with the team list.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.IO

Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    Private Sub ChargerInfoPlayer()

    End Sub

    ''' <summary>
    ''' Runs only when both filters are at index 3, which the messages below call filtering by
    ''' teams. If the tick count differs from the team size, nothing is written and no message
    ''' appears. With 23 team players and 23 ticked rows, the i-th team player receives the i-th
    ''' ticked row, counted from the top of ListView1.
    ''' </summary>
    Private Sub ButtonImportTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportTeam.Click
        Dim i, j, tm1, tm2, line, idx As Integer
        tm1 = Players_Form.ToolStripComboBox1.SelectedIndex

        j = Players_Form.ToolStripListPlayer.SelectedIndex

        ' tm2 is the team position shared by the players editor's dvTeam and its team list. The
        ' rename below relies on both keeping the same order.
        tm2 = Players_Form.ToolStripComboSelec.SelectedIndex

        ' The four branches cover every combination of the two filters. Only the both-at-3 case
        ' writes anything; each other case just names the filter still to set.
        If Players_Form.ToolStripComboBox1.SelectedIndex = 3 And ComboBox1.SelectedIndex = 3 Then

            ' nb is the number of players Players_Form lists for the current team, and it sets how
            ' many rows of the formation table are read.
            Dim nb As Integer = Players_Form.ToolStripListPlayer.Items.Count

            ' Check if joueur are importing same numbers of players

            If CInt(TextBoxSelectedPlayers.Text) = nb Then

                ' The team is renamed to this form's team in the table and in the players editor's
                ' team list together, so they show the same name.
                Players_Form.dvTeam(tm2).Item("Teamname1") = ComboSelec.Text

                Players_Form.ToolStripComboSelec.Items(tm2) = ComboSelec.Text

                ' line is reset once per import, not once per player, so each player's scan
                ' resumes after the row the previous player used.
                line = 0
                ' Reads formation rows 0 to nb-1, so that table needs at least nb rows in the same
                ' order as the team list.
                For i = 0 To nb - 1
                    ' Row i of the main editor's formation list maps through its "Index" column to
                    ' the player's row in Table_Players_2013. All writes below go to that row, not to
                    ' row i.
                    idx = CInt(Main_Form.TableFormationListPlayer_2013.Rows(i).Item("Index"))
                    ' Scans forward from the row after the last ticked row taken to the next ticked
                    ' row, so the i-th player gets the i-th ticked row. If no row from there on is
                    ' ticked, ListView1.Items(line) runs past the end of the list and throws. That
                    ' row alone is selected, so the boxes below show its player.
                    While True
                        If ListView1.Items(line).Checked = True Then
                            ListView1.SelectedItems.Clear()
                            ListView1.Items(line).Selected = True
                            ' The shirt name is the display name in upper case, so "Messi" becomes
                            ' "MESSI".
                            Main_Form.Table_Players_2013.Rows(idx).Item("Nom") = TextNom.Text
                            Main_Form.Table_Players_2013.Rows(idx).Item("NomDos") = TextNom.Text.ToUpper
                            ' ComboNation lists Table_Nationalites_2013 in row order, so its
                            ' SelectedIndex is a row of that table.
                            Main_Form.Table_Players_2013.Rows(idx).Item("Nationalite") = Main_Form.Table_Nationalites_2013.Rows(ComboNation.SelectedIndex).Item("ID")
                            ' The numeric values come from the NumericUpDown controls, which hold
                            ' the selected row's data once it has been selected above.
                            Main_Form.Table_Players_2013.Rows(idx).Item("Age") = NUDAge.Value
                            ' A height of 0 is taken as unknown and replaced by 175. Weight
                            ' follows the same rule just below, with 70 as the default.
                            If NUDTaille.Value = 0 Then
                                Main_Form.Table_Players_2013.Rows(idx).Item("Taille") = 175
                            Else
                                Main_Form.Table_Players_2013.Rows(idx).Item("Taille") = NUDTaille.Value
                            End If

                            If NUDPoids.Value = 0 Then
                                Main_Form.Table_Players_2013.Rows(idx).Item("Poids") = 70
                            Else
                                Main_Form.Table_Players_2013.Rows(idx).Item("Poids") = NUDPoids.Value
                            End If

                            Main_Form.Table_Players_2013.Rows(idx).Item("PiedFort") = ComboPiedFort.Text
                            ' The injury combo is stored in reverse: index 0 gives 3, index 1
                            ' gives 2, and index 3 gives 0.
                            Main_Form.Table_Players_2013.Rows(idx).Item("FrequenceBlessure") = 3 - ComboFreqBles.SelectedIndex
                            ' Commentaire is always written as -1 (all bits set), whatever the form
                            ' shows.
                            Main_Form.Table_Players_2013.Rows(idx).Item("Commentaire") = UInteger.MaxValue
                            Main_Form.Table_Players_2013.Rows(idx).Item("Coteprefere") = ComboCotePref.Text
                            ' The registered position is stored as whatever Position_2013 returns
                            ' for the combo's text.
                            Main_Form.Table_Players_2013.Rows(idx).Item("Positionenregistree") = Position_2013(ComboPosEnreg.Text)
                            Main_Form.Table_Players_2013.Rows(idx).Item("CF") = CheckBoxCF.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("SS") = CheckBoxSS.Checked
                            ' The single wing checkbox is split by preferred side. "Right" sets
                            ' only RWF, "Left" sets only LWF, and any other text sets both. The
                            ' side-midfield and side-back boxes below are split the same way.
                            Main_Form.Table_Players_2013.Rows(idx).Item("LWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Right"
                            Main_Form.Table_Players_2013.Rows(idx).Item("RWF") = CheckBoxWF.Checked And ComboCotePref.Text <> "Left"
                            Main_Form.Table_Players_2013.Rows(idx).Item("AMF") = CheckBoxAMF.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("LMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Right"
                            Main_Form.Table_Players_2013.Rows(idx).Item("RMF") = CheckBoxSMF.Checked And ComboCotePref.Text <> "Left"
                            Main_Form.Table_Players_2013.Rows(idx).Item("CMF") = CheckBoxCMF.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("DMF") = CheckBoxDMF.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("LB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Right"
                            Main_Form.Table_Players_2013.Rows(idx).Item("RB") = CheckBoxSB.Checked And ComboCotePref.Text <> "Left"
                            Main_Form.Table_Players_2013.Rows(idx).Item("CB") = CheckBoxCB.Checked
                            ' SW takes the value of the CWP checkbox.
                            Main_Form.Table_Players_2013.Rows(idx).Item("SW") = CheckBoxCWP.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("GK") = CheckBoxGK.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Attaque") = NUDAttaque.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Defense") = NUDDefense.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Equilibre") = NUDEqui.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("ConditionPhysique") = NUDCondPhys.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("VitesseMaximum") = NUDVitMax.Value
                            ' Acceleration and Agressivite hold the defence and attack resistance (1 to 3) in the
                            ' 2013 table, so they get 2, as in Players_2013_Form's PES 2010 import.
                            Main_Form.Table_Players_2013.Rows(idx).Item("Acceleration") = 2
                            Main_Form.Table_Players_2013.Rows(idx).Item("Reaction") = NUDReac.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Agilite") = NUDAgilite.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PrDribble") = NUDPrecDrib.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("VtDribble") = NUDVitDrib.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PrPasseCourte") = NUDPrecPasCt.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("VtPasseCourte") = NUDVitPasCt.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PrPasseLongue") = NUDPrecPasLg.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("VtPasseLongue") = NUDVitPasLg.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PrecisionTir") = NUDPrecTir.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PuissanceTir") = NUDPuisTir.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("TechniqueTir") = NUDTechTir.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PrecisionCF") = NUDPrecCF.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Effet") = NUDEffet.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Tete") = NUDTete.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Detente") = NUDDetente.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Technique") = NUDTech.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Agressivite") = 2
                            Main_Form.Table_Players_2013.Rows(idx).Item("Mental") = NUDMental.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("TechniqueGardien") = NUDTechGB.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Jeud'equipe") = NUDJeuEquipe.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("Dribble") = CheckBoxDribble.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("GarderleBallonenDribble") = CheckBoxGarderBalDrib.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Placement") = CheckBoxPlacement.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Reflexe") = CheckBoxReflexe.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Leader") = CheckBoxLeader.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Passeur") = CheckBoxPasseur.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Buteur") = CheckBoxButeur.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Buteur1contre1") = CheckBoxBut1vs1.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("JoueurdePointe") = CheckBoxJoueurPointe.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Lignes") = CheckBoxLignes.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Tiraucentre") = CheckBoxTirCentre.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Cote") = CheckBoxCote.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Centre") = CheckBoxCentre.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Penalty") = CheckBoxTirPenalty.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("PasseSansControle") = CheckBoxPasseSSCont.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Exterieur") = CheckBoxExt.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Marquage") = CheckBoxMarquage.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("TacleGlisse") = CheckBoxTacleGlis.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Couverture") = CheckBoxCouv.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("DefenseenLigne") = CheckBoxDefenLigne.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("GardiensurPenalty") = CheckBoxGBTab.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Gardien1contre1") = CheckBoxGB1vs1.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("ToucheLongue") = CheckBoxToucheLg.Checked
                            Main_Form.Table_Players_2013.Rows(idx).Item("Endurance") = NUDEndu.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("PrPiedFaible") = NUDPrecPiedFai.Value
                            Main_Form.Table_Players_2013.Rows(idx).Item("FrPiedFaible") = NUDFrPiedFai.Value
                            ' line moves past the row just used before leaving the scan. With
                            ' ticks on rows 0 and 2, player 0 takes row 0 and leaves line at 1.
                            ' Player 1 then skips row 1 and takes row 2, leaving line at 3.
                            line += 1
                            Exit While
                        End If
                        line += 1
                    End While
                Next

                ' Changing the filter to 0 and back to 3 raises two index changes, so
                ' Players_Form's filter handling runs again after the writes. The team is then
                ' reselected by its saved position tm2.
                Players_Form.ToolStripComboBox1.SelectedIndex = 0
                Players_Form.ToolStripComboBox1.SelectedIndex = 3
                Players_Form.ToolStripComboSelec.SelectedIndex = tm2


            End If

        ElseIf Players_Form.ToolStripComboBox1.SelectedIndex <> 3 And ComboBox1.SelectedIndex = 3 Then

            MsgBox("You must filter by Teams in OF1")

        ElseIf Players_Form.ToolStripComboBox1.SelectedIndex = 3 And ComboBox1.SelectedIndex <> 3 Then

            MsgBox("You must filter by Teams in FM to PES converter")

        Else
            MsgBox("You must filter by Teams in OF1 and in FM to PES converter")

        End If

    End Sub

    ''' <summary>
    ''' Sets the tick on rows 0 to vuetriee.Count-1, so ListView1 must have at least that many
    ''' items. Each change raises ListView1_ItemChecked, which recounts the ticks.
    ''' </summary>
    Private Sub CheckBoxSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSelectAll.CheckedChanged
        Dim i, j As Integer
        If CheckBoxSelectAll.Checked Then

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

    ''' <summary>
    ''' Recounts the ticks after every single change. When OK is 1, it counts ticked items among the
    ''' first vuetriee.Count rows. Otherwise the count shown is 0. ButtonImportTeam compares this
    ''' text with the team size.
    ''' </summary>
    Private Sub ListView1_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles ListView1.ItemChecked
        ' Any exception is discarded, for example one from a list shorter than vuetriee. The count
        ' text then keeps its previous value.
        Try
            Dim n, i, k As Integer
            n = vuetriee.Count
            i = 0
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
    ''' <summary>
    ''' Loads FM09DB9.0.2.mdb from the FM09 folder under the application's startup path. If the file
    ''' is absent, it shows a message and stops before anything is cleared. Dialog1 serves as a
    ''' progress window: its OK button is hidden while loading and shown again with "Done !" at the
    ''' end.
    ''' </summary>
    Private Sub BtnLoadFMDatabase902_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadFMDatabase902.Click
        Dim FM09Directory As String = Application.StartupPath & "\FM09\FM09DB9.0.2.mdb"
        If My.Computer.FileSystem.FileExists(FM09Directory) Then

        Else
            MessageBox.Show("FM09DB9.0.2.mdb file is missing !" & vbCrLf & "You have to download it on evo-web forum !", "File missing !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The list items are cleared before loading. The old rows are cleared only once the query
        ' below has succeeded, so a failed reload keeps them.
        ListView1.Items.Clear()
        Dim i As Integer
        Try
            Dialog1.OK_Button.Visible = False
            Dialog1.Show()
            ' GenererDataSet902 runs the query that selects all columns of FM09DB, and its result
            ' replaces DataSet1 entirely.
            Dim Donnees As DataSet = GenererDataSet902(("select * from FM09DB"))
            DataSet1.Tables(0).Clear()
            DataSet1 = Donnees


        Catch ex As Exception
            ' On failure only the message is shown. The steps below still run on whatever DataSet1
            ' holds.
            MessageBox.Show(ex.Message, "Erreur...")
        End Try
        ' vuetriee is rebuilt from the current first table. Its Count sets how many list rows the
        ' select-all and tick-count handlers visit.
        vuetriee = New DataView(DataSet1.Tables(0))
        i = vuetriee.Count

        ' Resets this form's filter to index 0, so it must be set to index 3 again before an
        ' import.
        ComboBox1.SelectedIndex = 0
        ' The grid in Show_Tables is bound to the newly loaded table, so it shows the same rows as
        ' vuetriee.
        Show_Tables.DataGridView1.DataSource = DataSet1.Tables(0)
        Dialog1.Label1.Text = "Done !"
        Dialog1.OK_Button.Visible = True
    End Sub
End Class
