' Shows the details of the player picked in the second team's list (ListView2) in the form's
' read-only text boxes. The handler reads ComboBox_Show_OF2_ListTeam2 to choose a data set. For
' each choice it pairs a formation table with a player table: the formation row at the list
' position gives an "Index" into the player table, and that player row fills the boxes. The three
' branches are the same apart from the tables they read, the face and hair slot offsets, and two
' label texts. All of them look up nationality names in Table_Nationalites_2013 and call
' AffichageCouleurTextboxPlayer2 once the boxes are filled.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "ListView2"


    ''' <summary>
    ''' Runs whenever ListView2's selection changes, including when the selection is cleared. It
    ''' works only if ListView2's rows are in the same order as the rows of the formation table that
    ''' belongs to the chosen data set, because list positions are used directly as formation row
    ''' numbers.
    ''' </summary>
    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        Dim IndexTeam2 As Integer = ComboLST2.SelectedIndex

        ' The selected item is compared with exact strings, so the text must match to the
        ' character, including brackets and spaces. If no item is selected, or the text matches no
        ' case, nothing is updated and the boxes keep the previous player's values.
        Select Case Me.ComboBox_Show_OF2_ListTeam2.SelectedItem

            Case "[PES 2013] OF"

                ' SelectedIndices is empty when the selection is cleared, so the loop body is
                ' skipped and the old values stay. If several rows are selected, each pass
                ' overwrites the same boxes, so the last selected index decides what is shown.
                For Each IndexLV1 As Integer In Me.ListView2.SelectedIndices

                    ' List position IndexLV1 picks the formation row, and that row's "Index"
                    ' column is the row number in Table_Players_2013. For example, list row 3
                    ' whose formation row holds Index 812 shows Table_Players_2013 row 812.
                    Dim Indx As Integer = CInt(Main_Form.TableFormationTmp2_2013.Rows(IndexLV1).Item("Index"))
                    ' A new view is built for each selected row. Find only works on the view's
                    ' sort key, so Sort must be set to "ID" before the lookup below.
                    Dim TableNat As New DataView(Main_Form.Table_Nationalites_2013)
                    TableNat.Sort = "ID"

                    Me.TextBox172.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PlayerID")
                    Me.TextBox171.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Nom")
                    Me.TextBox170.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Age")
                    ' Nationalite
                    Dim Index As Integer = CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("Nationalite"))
                    ' Find returns the position of the nationality whose ID equals the player's
                    ' Nationalite value, or -1 if there is none. Indexing the view with -1 on the
                    ' next line then raises an exception.
                    Dim row As Integer = TableNat.Find(Index)
                    Me.TextBox169.Text = CStr(TableNat.Item(row)("Name_English").ToString)

                    ' Joins two columns into one box, for example "Right / Left". The & operator
                    ' turns both Object values into text.
                    Me.TextBox168.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PiedFort") & " / " & Main_Form.Table_Players_2013.Rows(Indx).Item("CotePrefere")
                    ' Height and weight share one box with their units, so Taille 180 and Poids 75
                    ' show as "180 cm / 75 kg".
                    Me.TextBox166.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Taille") & " cm / " & Main_Form.Table_Players_2013.Rows(Indx).Item("Poids") & " kg"
                    Me.TextBox174.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Positionenregistree")

                    ' From here on each stat column is copied straight into its own box. The
                    ' Object returned by Item is turned into text implicitly, with no range check
                    ' or formatting.
                    Me.TextBox163.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Attaque")
                    Me.TextBox162.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Defense")
                    Me.TextBox161.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Equilibre")
                    Me.TextBox160.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("ConditionPhysique")

                    Me.TextBox159.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("VitesseMaximum")
                    Me.TextBox158.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Acceleration")
                    Me.TextBox157.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Reaction")
                    Me.TextBox156.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Agilite")

                    Me.TextBox155.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PrDribble")
                    Me.TextBox154.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("VtDribble")
                    Me.TextBox153.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PrPasseCourte")
                    Me.TextBox152.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("VtPasseCourte")

                    Me.TextBox151.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PrPasseLongue")
                    Me.TextBox150.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("VtPasseLongue")
                    Me.TextBox149.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PrecisionTir")
                    Me.TextBox148.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PuissanceTir")
                    Me.TextBox147.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("TechniqueTir")
                    Me.TextBox146.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PrecisionCF")
                    Me.TextBox145.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Effet")
                    Me.TextBox144.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Tete")
                    Me.TextBox143.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Detente")
                    Me.TextBox142.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Technique")
                    Me.TextBox141.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Agressivite")
                    Me.TextBox140.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Mental")
                    Me.TextBox139.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("TechniqueGardien")
                    Me.TextBox138.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Jeud'equipe")
                    Me.TextBox137.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("Endurance")
                    Me.TextBox136.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("PrPiedFaible")
                    Me.TextBox135.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("FrPiedFaible")
                    ' TextBox31 sits outside the numbered run of boxes but belongs to the same
                    ' block of player stats.
                    Me.TextBox31.Text = Main_Form.Table_Players_2013.Rows(Indx).Item("FrequenceBlessure")

                    'Face & Coiffure
                    Dim Face_1 As Integer = 0
                    ' Face_1 and Hair_1 hold the slot numbers shown together in TextBox165. Each
                    ' path below sets both before they are displayed.
                    Dim Hair_1 As Integer = 0

                    ' Only players whose FaceMode is exactly "Special" get an enabled face/hair
                    ' box and may have their slots moved into another range. Any other value,
                    ' including an empty one, takes the Else branch.
                    If Main_Form.Table_Players_2013.Rows(Indx).Item("FaceMode").ToString = "Special" Then
                        Me.TextBox165.Enabled = True
                        ' When LinkingFace is True, FaceSlot is treated as a 1-based number inside
                        ' a range of slots. Adding the range start and subtracting 1 gives the
                        ' absolute slot, so FaceSlot 1 maps to First_Face_Slot_2013 itself and
                        ' FaceSlot 5 to First_Face_Slot_2013 + 4.
                        If Main_Form.Table_Players_2013.Rows(Indx).Item("LinkingFace") = True Then

                            ' The cut-off between the normal range and the extra range comes from
                            ' Parametres_2011.NB_Faces in this 2013 branch too. A FaceSlot below
                            ' that count uses the normal face range, and one equal to or above it
                            ' uses the extra range.
                            If CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                                Face_1 = CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("FaceSlot")) + Parametres_2013.First_Face_Slot_2013 - 1
                            Else
                                Face_1 = CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("FaceSlot")) + Parametres_2013.First_ExtraFace_Slot_2013 - 1
                            End If

                        Else
                            ' An unlinked special face shows its stored FaceSlot unchanged. The
                            ' implicit conversion to Integer fails if the column holds something
                            ' that is not a number.
                            Face_1 = Main_Form.Table_Players_2013.Rows(Indx).Item("FaceSlot")
                        End If

                        ' Hair is linked separately from the face, so a player can have a linked
                        ' face and an unlinked hair, or the other way round.
                        If Main_Form.Table_Players_2013.Rows(Indx).Item("LinkingHair") = True Then

                            ' The range test uses FaceSlot, not HairSlot, so the hair slot goes
                            ' into the normal or extra hair range according to where the face
                            ' falls. Only the value added comes from HairSlot.
                            If CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                                Hair_1 = CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("HairSlot")) + Parametres_2013.First_Hair_Slot_2013 - 1
                            Else
                                Hair_1 = CInt(Main_Form.Table_Players_2013.Rows(Indx).Item("HairSlot")) + Parametres_2013.First_ExtraHair_Slot_2013 - 1
                            End If

                        Else
                            ' An unlinked hair shows its stored HairSlot unchanged.
                            Hair_1 = Main_Form.Table_Players_2013.Rows(Indx).Item("HairSlot")
                        End If
                    Else
                        ' Players without a special face get a disabled box, but their raw face
                        ' and hair slots are still shown in it.
                        Me.TextBox165.Enabled = False
                        Face_1 = Main_Form.Table_Players_2013.Rows(Indx).Item("FaceSlot")
                        Hair_1 = Main_Form.Table_Players_2013.Rows(Indx).Item("HairSlot")
                    End If
                    ' Shows both slots in one box, face first, for example "104/37".
                    Me.TextBox165.Text = Face_1.ToString & "/" & Hair_1.ToString

                    ' Skin colour codes 1 to 6 each tint TextBox13 with a fixed colour. Any other
                    ' code, such as 0 or 7, falls back to the standard Control background, so an
                    ' earlier player's tint does not stay on screen.
                    Select Case Main_Form.Table_Players_2013.Rows(Indx).Item("SkinColor")
                        Case 1 : Me.TextBox13.BackColor = Color.MistyRose
                        Case 2 : Me.TextBox13.BackColor = Color.Khaki
                        Case 3 : Me.TextBox13.BackColor = Color.HotPink
                        Case 4 : Me.TextBox13.BackColor = Color.Chocolate
                        Case 5 : Me.TextBox13.BackColor = Color.SaddleBrown
                        Case 6 : Me.TextBox13.BackColor = Color.Black
                        Case Else : Me.TextBox13.BackColor = Color.FromName("Control")
                    End Select

                    ' The "N°" value comes from the formation row, not from the player table, so
                    ' it follows the player's entry in this team's formation.
                    Me.TextBox_Nb_Player_2.Text = Main_Form.TableFormationTmp2_2013.Rows(IndexLV1).Item("N°")
                    ' Called only after every stat box and the number box hold this player's
                    ' values.
                    AffichageCouleurTextboxPlayer2()
                    ' The 2013 data sets use these two plain awareness labels. The 2011 branch
                    ' replaces them with combined labels, so both lines are set on every selection
                    ' so that switching data sets keeps the labels right.
                    Me.TextBox65.Text = "DEF Awareness"
                    Me.TextBox84.Text = "ATK Awareness"
                Next
            ' Same steps as the "[PES 2013] OF" branch, but reading TableFormationTmp_OF2_2013 and
            ' Table_Players_2013_OF2.
            Case "[PES 2013] OF2"
                For Each IndexLV1 As Integer In Me.ListView2.SelectedIndices

                    ' The formation row's "Index" points into Table_Players_2013_OF2 here. Both
                    ' tables must come from the same loaded data for the row numbers to line up.
                    Dim Indx As Integer = CInt(Main_Form.TableFormationTmp_OF2_2013.Rows(IndexLV1).Item("Index"))
                    ' Nationality names still come from the 2013 table, sorted by ID so that Find
                    ' can search it.
                    Dim TableNat As New DataView(Main_Form.Table_Nationalites_2013)
                    TableNat.Sort = "ID"

                    Me.TextBox172.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PlayerID")
                    Me.TextBox171.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Nom")
                    Me.TextBox170.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Age")
                    ' Nationalite
                    Dim Index As Integer = CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Nationalite"))
                    ' As in the first branch, a nationality ID missing from the table gives -1,
                    ' and the lookup on the next line raises an exception.
                    Dim row As Integer = TableNat.Find(Index)
                    Me.TextBox169.Text = CStr(TableNat.Item(row)("Name_English").ToString)

                    ' Same preferred-foot and side text as in the first branch, read from the OF2
                    ' player table.
                    Me.TextBox168.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PiedFort") & " / " & Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("CotePrefere")
                    Me.TextBox166.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Taille") & " cm / " & Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Poids") & " kg"
                    Me.TextBox174.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Positionenregistree")

                    ' The stat columns have the same names as in Table_Players_2013, so the same
                    ' boxes are filled in the same order.
                    Me.TextBox163.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Attaque")
                    Me.TextBox162.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Defense")
                    Me.TextBox161.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Equilibre")
                    Me.TextBox160.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("ConditionPhysique")

                    Me.TextBox159.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("VitesseMaximum")
                    Me.TextBox158.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Acceleration")
                    Me.TextBox157.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Reaction")
                    Me.TextBox156.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Agilite")

                    Me.TextBox155.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PrDribble")
                    Me.TextBox154.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("VtDribble")
                    Me.TextBox153.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PrPasseCourte")
                    Me.TextBox152.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("VtPasseCourte")

                    Me.TextBox151.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PrPasseLongue")
                    Me.TextBox150.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("VtPasseLongue")
                    Me.TextBox149.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PrecisionTir")
                    Me.TextBox148.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PuissanceTir")
                    Me.TextBox147.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("TechniqueTir")
                    Me.TextBox146.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PrecisionCF")
                    Me.TextBox145.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Effet")
                    Me.TextBox144.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Tete")
                    Me.TextBox143.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Detente")
                    Me.TextBox142.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Technique")
                    Me.TextBox141.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Agressivite")
                    Me.TextBox140.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Mental")
                    Me.TextBox139.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("TechniqueGardien")
                    Me.TextBox138.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Jeud'equipe")
                    Me.TextBox137.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("Endurance")
                    Me.TextBox136.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("PrPiedFaible")
                    Me.TextBox135.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FrPiedFaible")
                    Me.TextBox31.Text = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FrequenceBlessure")

                    'Face & Coiffure
                    Dim Face_1 As Integer = 0
                    Dim Hair_1 As Integer = 0

                    ' The face and hair slot rules are the same as in the first branch. The range
                    ' starts come from Parametres_2013, and the normal/extra cut-off comes from
                    ' Parametres_2011.NB_Faces.
                    If Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceMode").ToString = "Special" Then
                        Me.TextBox165.Enabled = True
                        If Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("LinkingFace") = True Then

                            ' The face range is chosen by comparing FaceSlot with NB_Faces. Slot 1
                            ' of a range maps to the range's first slot.
                            If CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                                Face_1 = CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceSlot")) + Parametres_2013.First_Face_Slot_2013 - 1
                            Else
                                Face_1 = CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceSlot")) + Parametres_2013.First_ExtraFace_Slot_2013 - 1
                            End If

                        Else
                            Face_1 = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceSlot")
                        End If

                        If Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("LinkingHair") = True Then

                            ' As before, the hair range depends on FaceSlot rather than HairSlot.
                            If CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                                Hair_1 = CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("HairSlot")) + Parametres_2013.First_Hair_Slot_2013 - 1
                            Else
                                Hair_1 = CInt(Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("HairSlot")) + Parametres_2013.First_ExtraHair_Slot_2013 - 1
                            End If

                        Else
                            Hair_1 = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("HairSlot")
                        End If
                    Else
                        ' A player without a special face gets a disabled box that still shows the
                        ' raw face and hair slots.
                        Me.TextBox165.Enabled = False
                        Face_1 = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("FaceSlot")
                        Hair_1 = Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("HairSlot")
                    End If
                    Me.TextBox165.Text = Face_1.ToString & "/" & Hair_1.ToString

                    ' The same six skin colours are used, with the default background for any
                    ' other code.
                    Select Case Main_Form.Table_Players_2013_OF2.Rows(Indx).Item("SkinColor")
                        Case 1 : Me.TextBox13.BackColor = Color.MistyRose
                        Case 2 : Me.TextBox13.BackColor = Color.Khaki
                        Case 3 : Me.TextBox13.BackColor = Color.HotPink
                        Case 4 : Me.TextBox13.BackColor = Color.Chocolate
                        Case 5 : Me.TextBox13.BackColor = Color.SaddleBrown
                        Case 6 : Me.TextBox13.BackColor = Color.Black
                        Case Else : Me.TextBox13.BackColor = Color.FromName("Control")
                    End Select

                    ' The player number comes from the OF2 formation table at the same list
                    ' position.
                    Me.TextBox_Nb_Player_2.Text = Main_Form.TableFormationTmp_OF2_2013.Rows(IndexLV1).Item("N°")
                    AffichageCouleurTextboxPlayer2()
                    Me.TextBox65.Text = "DEF Awareness"
                    Me.TextBox84.Text = "ATK Awareness"
                Next
            ' Uses the same formation table as the "[PES 2013] OF2" branch, but its "Index" values
            ' are read as row numbers in Table_Players_2011. Nationality names still come from
            ' Table_Nationalites_2013.
            Case "[PES 2011] OF2"
                For Each IndexLV1 As Integer In Me.ListView2.SelectedIndices

                    ' This row number is used in Table_Players_2011, so the OF2 formation table
                    ' must have been built from 2011 player data when this item is selected.
                    Dim Indx As Integer = CInt(Main_Form.TableFormationTmp_OF2_2013.Rows(IndexLV1).Item("Index"))
                    Dim TableNat As New DataView(Main_Form.Table_Nationalites_2013)
                    TableNat.Sort = "ID"

                    ' The 2011 player table has the same column names as the 2013 tables, so the
                    ' same boxes receive the same columns.
                    Me.TextBox172.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PlayerID")
                    Me.TextBox171.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Nom")
                    Me.TextBox170.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Age")
                    ' Nationalite
                    Dim Index As Integer = CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("Nationalite"))
                    ' Looks up the 2011 player's Nationalite in the 2013 nationality table. An ID
                    ' that is not there gives -1, and the next line then raises an exception.
                    Dim row As Integer = TableNat.Find(Index)
                    Me.TextBox169.Text = CStr(TableNat.Item(row)("Name_English").ToString)

                    Me.TextBox168.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PiedFort") & " / " & Main_Form.Table_Players_2011.Rows(Indx).Item("CotePrefere")
                    Me.TextBox166.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Taille") & " cm / " & Main_Form.Table_Players_2011.Rows(Indx).Item("Poids") & " kg"
                    Me.TextBox174.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Positionenregistree")

                    ' Attack, defence and balance are copied as they are. The labels set at the
                    ' end of this branch change what TextBox65 and TextBox84 are called for this
                    ' data set.
                    Me.TextBox163.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Attaque")
                    Me.TextBox162.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Defense")
                    Me.TextBox161.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Equilibre")
                    Me.TextBox160.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("ConditionPhysique")

                    Me.TextBox159.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("VitesseMaximum")
                    Me.TextBox158.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Acceleration")
                    Me.TextBox157.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Reaction")
                    Me.TextBox156.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Agilite")

                    Me.TextBox155.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PrDribble")
                    Me.TextBox154.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("VtDribble")
                    Me.TextBox153.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PrPasseCourte")
                    Me.TextBox152.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("VtPasseCourte")

                    Me.TextBox151.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PrPasseLongue")
                    Me.TextBox150.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("VtPasseLongue")
                    Me.TextBox149.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PrecisionTir")
                    Me.TextBox148.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PuissanceTir")
                    Me.TextBox147.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("TechniqueTir")
                    Me.TextBox146.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PrecisionCF")
                    Me.TextBox145.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Effet")
                    Me.TextBox144.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Tete")
                    Me.TextBox143.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Detente")
                    Me.TextBox142.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Technique")
                    Me.TextBox141.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Agressivite")
                    Me.TextBox140.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Mental")
                    Me.TextBox139.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("TechniqueGardien")
                    Me.TextBox138.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Jeud'equipe")
                    Me.TextBox137.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("Endurance")
                    Me.TextBox136.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("PrPiedFaible")
                    Me.TextBox135.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("FrPiedFaible")
                    Me.TextBox31.Text = Main_Form.Table_Players_2011.Rows(Indx).Item("FrequenceBlessure")

                    'Face & Coiffure
                    Dim Face_1 As Integer = 0
                    Dim Hair_1 As Integer = 0

                    ' The special-face test matches the other branches, but the slot arithmetic
                    ' below uses only Parametres_2011 values.
                    If Main_Form.Table_Players_2011.Rows(Indx).Item("FaceMode").ToString = "Special" Then
                        Me.TextBox165.Enabled = True
                        If Main_Form.Table_Players_2011.Rows(Indx).Item("LinkingFace") = True Then

                            ' Uses NB_Faces as the cut-off, and Parametres_2011's First_Face_Slot
                            ' or First_ExtraFace_Slot as range starts. FaceSlot 1 lands on the
                            ' start of its range.
                            If CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                                Face_1 = CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("FaceSlot")) + Parametres_2011.First_Face_Slot - 1
                            Else
                                Face_1 = CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("FaceSlot")) + Parametres_2011.First_ExtraFace_Slot - 1
                            End If

                        Else
                            Face_1 = Main_Form.Table_Players_2011.Rows(Indx).Item("FaceSlot")
                        End If

                        If Main_Form.Table_Players_2011.Rows(Indx).Item("LinkingHair") = True Then

                            ' The hair range is chosen by FaceSlot here too, with offsets from
                            ' Parametres_2011's hair range starts.
                            If CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("FaceSlot")) < Parametres_2011.NB_Faces Then
                                Hair_1 = CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("HairSlot")) + Parametres_2011.First_Hair_Slot - 1
                            Else
                                Hair_1 = CInt(Main_Form.Table_Players_2011.Rows(Indx).Item("HairSlot")) + Parametres_2011.First_ExtraHair_Slot - 1
                            End If

                        Else
                            Hair_1 = Main_Form.Table_Players_2011.Rows(Indx).Item("HairSlot")
                        End If
                    Else
                        ' A player without a special face gets a disabled box with the raw slots,
                        ' as in the 2013 branches.
                        Me.TextBox165.Enabled = False
                        Face_1 = Main_Form.Table_Players_2011.Rows(Indx).Item("FaceSlot")
                        Hair_1 = Main_Form.Table_Players_2011.Rows(Indx).Item("HairSlot")
                    End If
                    Me.TextBox165.Text = Face_1.ToString & "/" & Hair_1.ToString

                    ' Same colour mapping, with the default background for codes outside 1 to 6.
                    Select Case Main_Form.Table_Players_2011.Rows(Indx).Item("SkinColor")
                        Case 1 : Me.TextBox13.BackColor = Color.MistyRose
                        Case 2 : Me.TextBox13.BackColor = Color.Khaki
                        Case 3 : Me.TextBox13.BackColor = Color.HotPink
                        Case 4 : Me.TextBox13.BackColor = Color.Chocolate
                        Case 5 : Me.TextBox13.BackColor = Color.SaddleBrown
                        Case 6 : Me.TextBox13.BackColor = Color.Black
                        Case Else : Me.TextBox13.BackColor = Color.FromName("Control")
                    End Select

                    ' The number is read from the OF2 formation table, the same table that
                    ' supplied the "Index" above.
                    Me.TextBox_Nb_Player_2.Text = Main_Form.TableFormationTmp_OF2_2013.Rows(IndexLV1).Item("N°")
                    AffichageCouleurTextboxPlayer2()
                    ' For 2011 data the two label boxes get combined names instead of the plain
                    ' awareness labels used by both 2013 branches.
                    Me.TextBox65.Text = "DEF Aw./Accelerat."
                    Me.TextBox84.Text = "ATK Aw./Aggress."
                Next
        End Select
    End Sub


#End Region

End Class
