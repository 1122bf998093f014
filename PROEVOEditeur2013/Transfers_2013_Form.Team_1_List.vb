' Fills and edits the first team's squad list on the transfers form. AfficherListTeam1 reads 32
' rows of Main_Form.TableFormationTmp1_2013, each holding a row position in Table_Players_2013,
' and builds one ListView1 item per row with a flag, a coloured position, a name and a shirt
' number. Selecting list rows copies that player's details into the detail text boxes. Pressing
' Enter in the number box writes the new number to the formation table, to a player column chosen
' by the team's range and to numbers_OF2013. It then reloads the formation table and redraws both
' team lists.
Imports PROEVOEditeur2013.ModuleBase
Imports PROEVOEditeur2013.Parametres_Generaux
Imports PROEVOEditeur2013.Parametres_2013

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    Public Sub AfficherListTeam1()    'TEAM 1 LISTING

        ' Find only works on a sorted view, so sorting on ID lets a player's Nationalite value
        ' locate its nationality row.
        Dim DV_Nationality As New System.Data.DataView(Main_Form.Table_Nationalites_2013)
        DV_Nationality.Sort = "ID"

        ' PosColor_ is declared outside the loop and is only set when a position matches a Case,
        ' so a row with an unlisted position keeps the colour of the previous row.
        Dim position_ As String
        Dim PosColor_ As Color
        Dim BackColorNumero As Color
        BackColorNumero = Color.Empty
        PosColor_ = Color.Empty

        ' Clearing first makes each call a full rebuild instead of appending to the old items.
        ListView1.Items.Clear()

        Dim Index As Integer
        ' The loop always reads 32 rows, so the formation table must hold at least 32 rows or
        ' Rows(Index) throws.
        For Index = 0 To 31

            Dim IDPlayer_ As Integer
            ' The "Index" column is used directly as a row position in Table_Players_2013. The
            ' position lookup on the next line runs even for empty slots, so their Index must
            ' still point at a valid player row.
            IDPlayer_ = CInt(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("Index"))

            position_ = CStr(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("PositionEnregistree"))

            ' Colours group positions by role: GK orange, defenders turquoise, midfielders
            ' including WB green-yellow, forwards red.
            Select Case position_
                Case "GK"
                    PosColor_ = Color.Orange
                Case "SW"
                    PosColor_ = Color.Turquoise
                Case "SWP"
                    PosColor_ = Color.Turquoise
                Case "CB"
                    PosColor_ = Color.Turquoise
                Case "RB"
                    PosColor_ = Color.Turquoise
                Case "LB"
                    PosColor_ = Color.Turquoise
                Case "SB"
                    PosColor_ = Color.Turquoise
                Case "DMF"
                    PosColor_ = Color.GreenYellow
                Case "WB"
                    PosColor_ = Color.GreenYellow
                Case "CMF"
                    PosColor_ = Color.GreenYellow
                Case "RMF"
                    PosColor_ = Color.GreenYellow
                Case "LMF"
                    PosColor_ = Color.GreenYellow
                Case "SMF"
                    PosColor_ = Color.GreenYellow
                Case "AMF"
                    PosColor_ = Color.GreenYellow
                Case "LWF"
                    PosColor_ = Color.Red
                Case "RWF"
                    PosColor_ = Color.Red
                Case "WF"
                    PosColor_ = Color.Red
                Case "SS"
                    PosColor_ = Color.Red
                Case "CF"
                    PosColor_ = Color.Red
            End Select


            Dim List_Team1 As ListViewItem
            List_Team1 = New ListViewItem
            ' Without this, the item's own style would apply to every subitem and the per-subitem
            ' colours and fonts set below would be ignored.
            List_Team1.UseItemStyleForSubItems = False

            ' Player ID 0 marks an empty slot. It gets no flag and two blank subitems.
            If CInt(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("IDJoueur")) > 0 Then

                ' The nationality row found by ID supplies its own Index column, and that value
                ' becomes the flag's image-list index.
                Dim IndexNationality As Integer = CInt(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("Nationalite"))
                Dim find_index_Nat As Integer = DV_Nationality.Find(IndexNationality)
                List_Team1.ImageIndex = CInt(DV_Nationality.Item(find_index_Nat).Item("Index").ToString)

                ' The position cell's background is the role colour; its text is black for rows 0
                ' to 10 and gray for rows 11 and above.
                If Index >= 0 And Index < 11 Then
                    List_Team1.SubItems.Add(CStr(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("PositionEnregistree")), PosColor_, Color.Black, FontBoldListTeam)
                Else
                    List_Team1.SubItems.Add(CStr(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("PositionEnregistree")), PosColor_, Color.Gray, FontBoldListTeam)
                End If

                ' Rows 0 to 10 show name and number in bold and all later rows in regular type;
                ' the 11 to 23 case and Case Else produce the same output.
                Select Case Index

                    Case 0 To 10
                        List_Team1.SubItems.Add(CStr(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("Nom")), Color.Black, Color.Empty, FontBoldListTeam)
                        List_Team1.SubItems.Add(CStr(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("N°")), Color.Black, Color.Empty, FontBoldListTeam)
                    Case 11 To 23
                        List_Team1.SubItems.Add(CStr(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("Nom")), Color.Black, Color.Empty, FontRegularListTeam)
                        List_Team1.SubItems.Add(CStr(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("N°")), Color.Black, Color.Empty, FontRegularListTeam)
                    Case Else
                        List_Team1.SubItems.Add(CStr(Main_Form.Table_Players_2013.Rows(IDPlayer_).Item("Nom")), Color.Black, Color.Empty, FontRegularListTeam)
                        List_Team1.SubItems.Add(CStr(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("N°")), Color.Black, Color.Empty, FontRegularListTeam)

                End Select
            Else
                List_Team1.SubItems.Add("")
                List_Team1.SubItems.Add("")
            End If     'IDJoueur>0

            ' Items are added in formation-row order, so a ListView index is also a
            ' formation-table row index, which the selection and number-entry handlers depend on.
            ListView1.Items.Add(List_Team1)

        Next Index

        Dim i, j As Integer
        For i = 0 To 31
            For j = i + 1 To 31
                If Main_Form.TableFormationTmp1_2013.Rows.Item(i).Item("N°") = Main_Form.TableFormationTmp1_2013.Rows.Item(j).Item("N°") Then
                    If Main_Form.TableFormationTmp1_2013.Rows.Item(i).Item("N°") <> 255 Then

                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' The RowFilter keeps only filled slots, so with 23 non-zero IDJoueur values out of 32 rows
    ''' the label reads "23 players".
    ''' </summary>
    Private Sub AfficherNbJoueurListTeam1()

        Dim DV_Player As New System.Data.DataView(Main_Form.TableFormationTmp1_2013)
        DV_Player.RowFilter = "IDJoueur > 0"
        Dim NBjoueurs As Integer

        NBjoueurs = DV_Player.Count
        Label190.Text = CStr(NBjoueurs) + " players"

    End Sub


    ''' <summary>
    ''' Each selected index is read as a formation-table row, and every selected player overwrites
    ''' the same boxes in turn, so the last one in the collection stays on screen.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        Dim Index_Selected As Integer
        Index_Selected = ComboLST1.SelectedIndex

        Dim ListSelectionMoreOne As ListView.SelectedIndexCollection = ListView1.SelectedIndices
        Dim DataIndexDB As Integer

        For Each Index As Integer In ListSelectionMoreOne

            DataIndexDB = CInt(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("Index"))

            ' The sorted nationality view is rebuilt for each selected row so Find can turn the
            ' player's Nationalite ID into a row and its English name.
            Dim DV_Nat As New System.Data.DataView(Main_Form.Table_Nationalites_2013)
            DV_Nat.Sort = "ID"

            TextBox105.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PlayerID"))
            TextBox104.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Nom"))
            TextBox103.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Age"))

            Dim IndexNationality As Integer = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Nationalite"))

            Dim find_index_Nat As Integer = DV_Nat.Find(IndexNationality)

            TextBox102.Text = DV_Nat.Item(find_index_Nat).Item("Name_English").ToString

            ' Two fields are joined per box, as "foot / side" and as height and weight with units,
            ' for example "180 cm / 75 kg".
            TextBox101.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PiedFort") & " / " & Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("CotePrefere"))
            TextBox99.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Taille") & " cm / " & Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Poids") & " kg")
            TextBox173.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Positionenregistree"))

            TextBox134.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Attaque"))
            TextBox133.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Defense"))
            TextBox132.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Equilibre"))
            TextBox131.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("ConditionPhysique"))

            TextBox130.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("VitesseMaximum"))
            TextBox129.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Acceleration"))
            TextBox128.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Reaction"))
            TextBox127.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Agilite"))

            TextBox126.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PrDribble"))
            TextBox125.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("VtDribble"))
            TextBox124.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PrPasseCourte"))
            TextBox123.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("VtPasseCourte"))
            TextBox122.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PrPasseLongue"))
            TextBox121.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("VtPasseLongue"))

            TextBox120.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PrecisionTir"))
            TextBox119.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PuissanceTir"))
            TextBox118.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("TechniqueTir"))
            TextBox117.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PrecisionCF"))
            TextBox116.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Effet"))
            TextBox115.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Tete"))

            TextBox114.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Detente"))
            TextBox113.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Technique"))
            TextBox112.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Agressivite"))
            TextBox111.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Mental"))
            TextBox110.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("TechniqueGardien"))

            TextBox109.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Jeud'equipe"))
            TextBox108.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Endurance"))
            TextBox107.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("PrPiedFaible"))
            TextBox106.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FrPiedFaible"))
            TextBox30.Text = CStr(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FrequenceBlessure"))

            'Face player1
            Dim FaceID_1 As Integer
            Dim HairID_1 As Integer

            ' In Special face mode with a linking flag set, the shown ID is the slot plus a base
            ' slot minus one; slots below NB_Faces use the regular base and others use the extra
            ' base. For example, with a base of 100, FaceSlot 5 shows as 104.
            If Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceMode").ToString = "Special" Then
                TextBox98.Enabled = True
                If Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("LinkingFace") = True Then
                    If CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                        FaceID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceSlot")) + Parametres_2011.First_Face_Slot - 1
                    Else
                        FaceID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceSlot")) + Parametres_2011.First_ExtraFace_Slot - 1
                    End If
                Else
                    FaceID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceSlot"))
                End If
                If Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("LinkingHair") = True Then
                    If CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                        HairID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("HairSlot")) + Parametres_2011.First_Hair_Slot - 1
                    Else
                        HairID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("HairSlot")) + Parametres_2011.First_ExtraHair_Slot - 1
                    End If
                Else
                    HairID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("HairSlot"))
                End If
            Else
                ' Outside Special mode the raw face and hair slots are shown unchanged and the box
                ' is disabled.
                TextBox98.Enabled = False
                FaceID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("FaceSlot"))
                HairID_1 = CInt(Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("HairSlot"))
            End If

            TextBox98.Text = FaceID_1.ToString & "/" & HairID_1.ToString

            ' The number box is enabled only after a row is selected, and it shows the formation
            ' table's number rather than a player-table column.
            TextBox_Nb_Player_1.Enabled = True
            TextBox_Nb_Player_1.Text = CStr(Main_Form.TableFormationTmp1_2013.Rows(Index).Item("N°"))

            'SkinColor
            Select Case Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("SkinColor")
                Case 1
                    TextBox12.BackColor = Color.MistyRose
                Case 2
                    TextBox12.BackColor = Color.Khaki
                Case 3
                    TextBox12.BackColor = Color.HotPink
                Case 4
                    TextBox12.BackColor = Color.Chocolate
                Case 5
                    TextBox12.BackColor = Color.SaddleBrown
                Case 6
                    TextBox12.BackColor = Color.Black
                Case Else
                    TextBox12.BackColor = Color.FromName("Control")
            End Select

            AffichageCouleurTextboxPlayer1()
        Next

    End Sub

    ''' <summary>
    ''' The outer Try turns any failure into "Select a player !", including the case where nothing
    ''' is selected and SelectedIndices(0) throws.
    ''' </summary>
    Private Sub TextBox_Nb_Player_1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Nb_Player_1.KeyUp

        Try
            If e.KeyCode = Keys.Enter Then

                ' This single team index addresses both the Table_Rosters_2013 row and the
                ' Table_Teams_2013 row used below.
                Dim IDTeamLST2 As Integer = Index_Team1_Transfer_Tab
                Dim Index_listview As Integer

                Dim listSelectionMoreOne As ListView.SelectedIndexCollection = ListView1.SelectedIndices

                ' Only the first selected row is edited even when several are selected.
                Index_listview = CInt(listSelectionMoreOne(0).ToString)
                Dim nb_valeur As Byte
                Try
                    ' CByte rejects text that is not a number or lies outside 0 to 255, such as
                    ' "abc" or "300", so the handler exits before anything is written.
                    nb_valeur = CByte(TextBox_Nb_Player_1.Text)
                Catch exNb As Exception
                    MsgBox("Invalid number !")
                    Exit Sub
                End Try

                Main_Form.TableFormationTmp1_2013.Rows.Item(Index_listview).Item("N°") = TextBox_Nb_Player_1.Text

                ListView1.Items.Item(Index_listview).SubItems(3).Text = TextBox_Nb_Player_1.Text

                Dim DataIndexDB As Integer
                DataIndexDB = CInt(Main_Form.TableFormationTmp1_2013.Rows(Index_listview).Item("Index"))

                ' An empty string from Find_Index_IDTeam2 means the team was not found and no
                ' player column is written. Otherwise the numeric result picks the column:
                ' national range to NumeroSelNat, classic range to NumeroClassic, club and
                ' extra-club ranges both to NumeroClub, and any other value to Numero_Other.
                Select Case Find_Index_IDTeam2(CInt(Main_Form.Table_Rosters_2013.Rows(IDTeamLST2).Item("ID")))

                    Case ""
                    Case Else
                        Dim IDTeamLST2G As Integer = CInt(Find_Index_IDTeam2(CInt(Main_Form.Table_Rosters_2013.Rows(IDTeamLST2).Item("ID"))))
                        Select Case IDTeamLST2G

                            Case 0 To Last_National_Team_2013
                                Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("NumeroSelNat") = TextBox_Nb_Player_1.Text
                            Case First_Classic_2013 To Last_Classic_2013
                                Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("NumeroClassic") = TextBox_Nb_Player_1.Text
                            Case First_Club_2013 To Last_Club_2013
                                Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("NumeroClub") = TextBox_Nb_Player_1.Text
                            Case First_Extra_Club_2013 To Last_Extra_Club_2013
                                Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("NumeroClub") = TextBox_Nb_Player_1.Text

                            Case Else
                                Main_Form.Table_Players_2013.Rows(DataIndexDB).Item("Numero_Other") = TextBox_Nb_Player_1.Text

                        End Select

                End Select

                Dim IDteam_ As Integer
                ' The team ID for the roster lookup comes from Table_Teams_2013, while the
                ' player-column choice above used Table_Rosters_2013.
                IDteam_ = CInt(Main_Form.Table_Teams_2013.Rows(IDTeamLST2).Item("ID"))

                ' An empty result from Find_Index_Rosters skips the numbers_OF2013 write, leaving
                ' only the table edits.
                If Find_Index_Rosters(IDteam_) = "" Then
                Else
                    Dim Find_Index_Rosters_OF2_2013 As Integer = CInt(Find_Index_Rosters(IDteam_))
                    ' The text was checked as a number from 0 to 255 before any write above. The
                    ' roster slot is addressed by list position, so roster order must match
                    ' formation-table order.
                    numbers_OF2013(Find_Index_Rosters_OF2_2013)(Index_listview) = CByte(Main_Form.TableFormationTmp1_2013.Rows(Index_listview).Item("N°"))
                End If

                ' The formation table is reloaded from the stored team data and the list rebuilt,
                ' so the list shows what was saved and not just the edited cell.
                ChargerTeamdansTableFormationTMP1(Index_Team1_Transfer_Tab)
                AfficherListTeam1()

                ' The second team list is redrawn in the view chosen in its combo box, so it shows
                ' the updated data as well; an unmatched selection leaves it as it is.
                Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem

                    Case "[PES 2013] OF"
                        AfficherListTeam2_2013_OF1(Index_Team2_Transfer_Tab)

                    Case "[PES 2013] OF2"
                        AfficherListTeam2_2013_OF2(Index_Team2_Transfer_Tab)

                    Case "[PES 2011] OF2"

                End Select


                ' Selecting the next row raises SelectedIndexChanged, which refills the boxes for
                ' that player. Because the rebuild cleared the old selection, that row becomes the
                ' only selected one, and highlighting the text lets numbers be typed down the list
                ' in sequence.
                Dim Nb_players_ind As Integer = Main_Form.TableFormationTmp1_2013.Rows.Count

                If Index_listview < Nb_players_ind - 1 Then

                    ListView1.Items.Item(Index_listview + 1).Selected = True
                    TextBox_Nb_Player_1.Select(0, TextBox_Nb_Player_1.Text.Length)
                End If

            End If

        Catch ex As Exception
            MsgBox("Select a player !")
        End Try

    End Sub

    ''' <summary>
    ''' Selecting the whole text on click means the next typed number replaces the old one instead
    ''' of being inserted into it.
    ''' </summary>
    Private Sub TextBox_Nb_Player_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Nb_Player_1.Click

        TextBox_Nb_Player_1.Select(0, TextBox_Nb_Player_1.Text.Length)

    End Sub

End Class
