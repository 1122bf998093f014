' Fills the transfer form's player list and player detail panel from tables held by Main_Form.
' ChargerTeamdansTableFormationListPlayer copies a team's 32 shirt numbers and player IDs into
' TableFormationListPlayer_2013_Bis. It then turns each ID into a row position in
' Main_Form.Table_Players_2013 and stores it in that table's Index column. Afficher_ListPlayer and
' ListPlayer_SelectedIndexChanged both take a position in whichever source ToolStripComboBox1
' selects and read that source's Index column as a row number in Table_Players_2013. The first
' adds one coloured ListPlayer row and the second fills the detail text boxes. In mode 3 both read
' rows written by the team loader, so that loader must run first.
#Region "Imports"

Imports ComponentFactory.Krypton.Toolkit
Imports System.Resources
Imports DevExpress.XtraEditors
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic
Imports StickyWindows
Imports System.Windows.Forms.DataVisualization.Charting
Imports SplitButton
Imports DevExpress.Utils
Imports System.Text.RegularExpressions.Regex


#End Region

#Region "Classe"

Partial Public Class Transfers_2013_Form
    Inherits Form

#Region "Sous Programme: Charger_Team"

    ''' <summary>
    ''' SI4 is a row position in dvTeam. The 32 rows of TableFormationListPlayer_2013_Bis must
    ''' already exist, because this method only overwrites cells in rows 0 to 31 and never adds
    ''' rows.
    ''' </summary>
    Private Sub ChargerTeamdansTableFormationListPlayer(ByVal SI4 As Integer)
        Dim Index As Integer
        Dim RB As Integer
        Dim dv16 As DataView
        Dim _I As Integer
        ' The team's ID column value, not the view position, is the key passed to
        ' Find_Index_Rosters.
        Index = CInt(dvTeam(SI4)("ID"))

        ' A non-empty result is read as an integer position into both rosters_OF2013 and
        ' numbers_OF2013. Otherwise nothing in the table is changed and it keeps whatever team was
        ' loaded before.
        If (Find_Index_Rosters(Index) <> "") Then
            RB = CInt(Find_Index_Rosters(Index))
            ' rost13 and numb13 are reloaded from the same position RB, so slot k of the numbers
            ' lines up with slot k of the player IDs.
            rost13.RosterData = rosters_OF2013(RB)
            numb13.NumberData = numbers_OF2013(RB)


            ' On charge les numeros dans Table_Formation grâce a la classe numb
            TableFormationListPlayer_2013_Bis.Rows(0)("N°") = numb13.NPl1
            TableFormationListPlayer_2013_Bis.Rows(1)("N°") = numb13.NPl2
            TableFormationListPlayer_2013_Bis.Rows(2)("N°") = numb13.NPl3
            TableFormationListPlayer_2013_Bis.Rows(3)("N°") = numb13.NPl4
            TableFormationListPlayer_2013_Bis.Rows(4)("N°") = numb13.NPl5
            TableFormationListPlayer_2013_Bis.Rows(5)("N°") = numb13.NPl6
            TableFormationListPlayer_2013_Bis.Rows(6)("N°") = numb13.NPl7
            TableFormationListPlayer_2013_Bis.Rows(7)("N°") = numb13.NPl8
            TableFormationListPlayer_2013_Bis.Rows(8)("N°") = numb13.NPl9
            TableFormationListPlayer_2013_Bis.Rows(9)("N°") = numb13.NPl10
            TableFormationListPlayer_2013_Bis.Rows(10)("N°") = numb13.NPl11
            TableFormationListPlayer_2013_Bis.Rows(11)("N°") = numb13.NPl12
            TableFormationListPlayer_2013_Bis.Rows(12)("N°") = numb13.NPl13
            TableFormationListPlayer_2013_Bis.Rows(13)("N°") = numb13.NPl14
            TableFormationListPlayer_2013_Bis.Rows(14)("N°") = numb13.NPl15
            TableFormationListPlayer_2013_Bis.Rows(15)("N°") = numb13.NPl16
            TableFormationListPlayer_2013_Bis.Rows(16)("N°") = numb13.NPl17
            TableFormationListPlayer_2013_Bis.Rows(17)("N°") = numb13.NPl18
            TableFormationListPlayer_2013_Bis.Rows(18)("N°") = numb13.NPl19
            TableFormationListPlayer_2013_Bis.Rows(19)("N°") = numb13.NPl20
            TableFormationListPlayer_2013_Bis.Rows(20)("N°") = numb13.NPl21
            TableFormationListPlayer_2013_Bis.Rows(21)("N°") = numb13.NPl22
            TableFormationListPlayer_2013_Bis.Rows(22)("N°") = numb13.NPl23
            TableFormationListPlayer_2013_Bis.Rows(23)("N°") = numb13.NPl24
            TableFormationListPlayer_2013_Bis.Rows(24)("N°") = numb13.NPl25
            TableFormationListPlayer_2013_Bis.Rows(25)("N°") = numb13.NPl26
            TableFormationListPlayer_2013_Bis.Rows(26)("N°") = numb13.NPl27
            TableFormationListPlayer_2013_Bis.Rows(27)("N°") = numb13.NPl28
            TableFormationListPlayer_2013_Bis.Rows(28)("N°") = numb13.NPl29
            TableFormationListPlayer_2013_Bis.Rows(29)("N°") = numb13.NPl30
            TableFormationListPlayer_2013_Bis.Rows(30)("N°") = numb13.NPl31
            TableFormationListPlayer_2013_Bis.Rows(31)("N°") = numb13.NPl32

            ' On charge les joueurs dans Table_Formation grâce a la classe rost
            TableFormationListPlayer_2013_Bis.Rows(0)("IDJoueur") = rost13.Pl1
            TableFormationListPlayer_2013_Bis.Rows(1)("IDJoueur") = rost13.Pl2
            TableFormationListPlayer_2013_Bis.Rows(2)("IDJoueur") = rost13.Pl3
            TableFormationListPlayer_2013_Bis.Rows(3)("IDJoueur") = rost13.Pl4
            TableFormationListPlayer_2013_Bis.Rows(4)("IDJoueur") = rost13.Pl5
            TableFormationListPlayer_2013_Bis.Rows(5)("IDJoueur") = rost13.Pl6
            TableFormationListPlayer_2013_Bis.Rows(6)("IDJoueur") = rost13.Pl7
            TableFormationListPlayer_2013_Bis.Rows(7)("IDJoueur") = rost13.Pl8
            TableFormationListPlayer_2013_Bis.Rows(8)("IDJoueur") = rost13.Pl9
            TableFormationListPlayer_2013_Bis.Rows(9)("IDJoueur") = rost13.Pl10
            TableFormationListPlayer_2013_Bis.Rows(10)("IDJoueur") = rost13.Pl11
            TableFormationListPlayer_2013_Bis.Rows(11)("IDJoueur") = rost13.Pl12
            TableFormationListPlayer_2013_Bis.Rows(12)("IDJoueur") = rost13.Pl13
            TableFormationListPlayer_2013_Bis.Rows(13)("IDJoueur") = rost13.Pl14
            TableFormationListPlayer_2013_Bis.Rows(14)("IDJoueur") = rost13.Pl15
            TableFormationListPlayer_2013_Bis.Rows(15)("IDJoueur") = rost13.Pl16
            TableFormationListPlayer_2013_Bis.Rows(16)("IDJoueur") = rost13.Pl17
            TableFormationListPlayer_2013_Bis.Rows(17)("IDJoueur") = rost13.Pl18
            TableFormationListPlayer_2013_Bis.Rows(18)("IDJoueur") = rost13.Pl19
            TableFormationListPlayer_2013_Bis.Rows(19)("IDJoueur") = rost13.Pl20
            TableFormationListPlayer_2013_Bis.Rows(20)("IDJoueur") = rost13.Pl21
            TableFormationListPlayer_2013_Bis.Rows(21)("IDJoueur") = rost13.Pl22
            TableFormationListPlayer_2013_Bis.Rows(22)("IDJoueur") = rost13.Pl23
            TableFormationListPlayer_2013_Bis.Rows(23)("IDJoueur") = rost13.Pl24
            TableFormationListPlayer_2013_Bis.Rows(24)("IDJoueur") = rost13.Pl25
            TableFormationListPlayer_2013_Bis.Rows(25)("IDJoueur") = rost13.Pl26
            TableFormationListPlayer_2013_Bis.Rows(26)("IDJoueur") = rost13.Pl27
            TableFormationListPlayer_2013_Bis.Rows(27)("IDJoueur") = rost13.Pl28
            TableFormationListPlayer_2013_Bis.Rows(28)("IDJoueur") = rost13.Pl29
            TableFormationListPlayer_2013_Bis.Rows(29)("IDJoueur") = rost13.Pl30
            TableFormationListPlayer_2013_Bis.Rows(30)("IDJoueur") = rost13.Pl31
            TableFormationListPlayer_2013_Bis.Rows(31)("IDJoueur") = rost13.Pl32

            ' on met les index
            dv16 = New DataView()
            dv16.Table = Main_Form.Table_Players_2013
            For i = 0 To 31
                ' Find searches only the sort key, so sorting on PlayerID is what makes the lookup
                ' match against player IDs.
                dv16.Sort = "PlayerID"
                _I = dv16.Find(TableFormationListPlayer_2013_Bis.Rows(i)("IDJoueur"))
                ' Find returns -1 for an ID missing from Table_Players_2013. That row then gets
                ' Index 0, as an empty slot.
                If _I >= 0 Then
                    ' The Index stored here is a row number in Table_Players_2013. Mode 3 of
                    ' Afficher_ListPlayer and of ListPlayer_SelectedIndexChanged reads it back as
                    ' such.
                    TableFormationListPlayer_2013_Bis.Rows(i)("Index") = dv16(_I)("Index").ToString
                Else
                    TableFormationListPlayer_2013_Bis.Rows(i)("Index") = 0
                End If
            Next

        End If
    End Sub


#End Region


#Region "Partie ComboBox of Search & Liste à Onglets"

#Region "Sous Programme: Afficher_ListPlayer"


    ''' <summary>
    ''' Index is the position of the player in the list source chosen by ToolStripComboBox1, and it
    ''' must be a valid row there. Each call appends exactly one item to ListPlayer.
    ''' </summary>
    Private Sub Afficher_ListPlayer(ByVal Index As Integer)

        Dim dv6 As New DataView(Main_Form.Table_Nationalites_2013)
        dv6.Sort = "ID"

        Dim color0 As Color = color0.Empty
        Dim color As Color = color0.Empty
        Dim T1 As Integer
        Dim Item_Player As ListViewItem  'Système de liste
        Dim Nationalité As Integer
        Dim Position, Pos As String

        Dim Int22 As Integer
        Dim index_player As Integer


        ' Each mode maps the list position to a Table_Players_2013 row through its source's Index
        ' column. With any other SelectedIndex, such as -1, index_player keeps its default of 0,
        ' so the first player row is shown.
        Select Case ToolStripComboBox1.SelectedIndex
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                index_player = CInt(vue_triee_Players(Index)("Index"))
            Case 3
                index_player = CInt(TableFormationListPlayer_2013_Bis.Rows(Index)("Index"))
            Case 9
                index_player = CInt(tableDuplicate.Rows(Index)("Index"))
            Case 10
                index_player = CInt(tableDuplicate2.Rows(Index)("Index"))
            Case 11
                index_player = CInt(tableSearch.Rows(Index)("Index"))
        End Select


        ' The stored position picks the colour band. GK is orange, SW/CB/RB/LB are turquoise,
        ' DMF/WB/CMF/RMF/LMF/AMF are green-yellow and LWF/RWF/SS/CF are red. Any other value
        ' leaves color as Color.Empty.
        Pos = Main_Form.Table_Players_2013.Rows(index_player)("PositionEnregistree")
        Select Case Pos
            Case "GK"
                color = color.Orange
            Case "SW"
                color = color.Turquoise
            Case "CB"
                color = color.Turquoise
            Case "RB"
                color = color.Turquoise
            Case "LB"
                color = color.Turquoise
            Case "DMF"
                color = color.GreenYellow
            Case "WB"
                color = color.GreenYellow
            Case "CMF"
                color = color.GreenYellow
            Case "RMF"
                color = color.GreenYellow
            Case "LMF"
                color = color.GreenYellow
            Case "AMF"
                color = color.GreenYellow
            Case "LWF"
                color = color.Red
            Case "RWF"
                color = color.Red
            Case "SS"
                color = color.Red
            Case "CF"
                color = color.Red
        End Select


        Item_Player = New ListViewItem  'Création du système de liste''
        ' Without this, the ListView would draw every sub-item with the item's own colours and
        ' font, and the per-column colours and bold font set below would not appear.
        Item_Player.UseItemStyleForSubItems = False
        Nationalité = Main_Form.Table_Players_2013.Rows(index_player)("Nationalite")

        ' dv6 is sorted on ID, so this finds the player's nationality row. The nationality must
        ' exist in Table_Nationalites_2013, because the result is used directly as a view position
        ' below.
        T1 = dv6.Find(Nationalité)


        ' The nationality row's Index column selects the image that ListPlayer shows for the item.
        ' The item's own text stays empty, so the image fills the first column.
        Item_Player.ImageIndex = CInt(dv6(T1)("Index").ToString)
        ' In this overload the colour arguments are fore colour then back colour. The position
        ' text is drawn in its band colour on a black background.
        Item_Player.SubItems.Add(Main_Form.Table_Players_2013.Rows(index_player)("PositionEnregistree"), color, Color.Black, FontBoldListTeam)
        ' The name is drawn in black on the default background. Both sub-items use
        ' FontBoldListTeam.
        Item_Player.SubItems.Add(Main_Form.Table_Players_2013.Rows(index_player)("Nom"), Color.Black, Color0.Empty, FontBoldListTeam)
        ListPlayer.Items.Add(Item_Player)   'Ajout du système de liste
    End Sub

#End Region

#Region "Sous Programme: ListPlayer_SelectedIndexChanged"

    ''' <summary>
    ''' Each selected position is resolved the same way as in Afficher_ListPlayer, so both methods
    ''' must agree on which mode uses which source table.
    ''' </summary>
    Private Sub ListPlayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListPlayer.SelectedIndexChanged
        Dim Read_Only, ComboSel As Integer
        Dim SCI As ListView.SelectedIndexCollection
        Dim dv13 As DataView
        Dim I5, ID5, Ind5, N2 As Integer
        Read_Only = ToolStripComboBox1.SelectedIndex
        ComboSel = ComboLST1.SelectedIndex
        SCI = ListPlayer.SelectedIndices
        ' Every selected item overwrites the same text boxes. With several items selected, the
        ' panel ends up showing the last index in the collection. ComboSel is read but not used
        ' afterwards.
        For Each nom_item As Integer In SCI
            Select Case Read_Only
                Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                    Ind5 = CInt(vue_triee_Players(nom_item)("Index"))
                Case 3
                    Ind5 = CInt(TableFormationListPlayer_2013_Bis.Rows(nom_item)("Index"))
                Case 9
                    Ind5 = CInt(tableDuplicate.Rows(nom_item)("Index"))
                Case 10
                    Ind5 = CInt(tableDuplicate2.Rows(nom_item)("Index"))
                Case 11
                    Ind5 = CInt(tableSearch.Rows(nom_item)("Index"))
            End Select
            ' A fresh view sorted on ID is built for each item so that Find can match the player's
            ' nationality ID.
            dv13 = New DataView(Main_Form.Table_Nationalites_2013)
            dv13.Sort = "ID"
            TextBox105.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PlayerID")
            TextBox104.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Nom")
            TextBox103.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Age")
            N2 = Main_Form.Table_Players_2013.Rows(Ind5)("Nationalite")
            I5 = dv13.Find(N2)
            ' The English name column of the nationality row is shown. As in Afficher_ListPlayer,
            ' the nationality ID must exist in the table.
            TextBox102.Text = dv13(I5)("Name_English").ToString
            ' Strong foot and preferred side share one box, joined as "foot / side". The next line
            ' does the same for height in cm and weight in kg.
            TextBox101.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PiedFort") & " / " & Main_Form.Table_Players_2013.Rows(Ind5)("CotePrefere")
            TextBox99.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Taille") & " cm / " & Main_Form.Table_Players_2013.Rows(Ind5)("Poids") & " kg"
            TextBox173.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Positionenregistree")

            TextBox134.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Attaque")
            TextBox133.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Defense")
            TextBox132.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Equilibre")
            TextBox131.Text = Main_Form.Table_Players_2013.Rows(Ind5)("ConditionPhysique")
            TextBox130.Text = Main_Form.Table_Players_2013.Rows(Ind5)("VitesseMaximum")
            TextBox129.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Acceleration")
            TextBox128.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Reaction")
            TextBox127.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Agilite")
            TextBox126.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PrDribble")
            TextBox125.Text = Main_Form.Table_Players_2013.Rows(Ind5)("VtDribble")
            TextBox124.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PrPasseCourte")
            TextBox123.Text = Main_Form.Table_Players_2013.Rows(Ind5)("VtPasseCourte")
            TextBox122.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PrPasseLongue")
            TextBox121.Text = Main_Form.Table_Players_2013.Rows(Ind5)("VtPasseLongue")
            TextBox120.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PrecisionTir")
            TextBox119.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PuissanceTir")
            TextBox118.Text = Main_Form.Table_Players_2013.Rows(Ind5)("TechniqueTir")
            TextBox117.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PrecisionCF")
            TextBox116.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Effet")
            TextBox115.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Tete")
            TextBox114.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Detente")
            TextBox113.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Technique")
            TextBox112.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Agressivite")
            TextBox111.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Mental")
            TextBox110.Text = Main_Form.Table_Players_2013.Rows(Ind5)("TechniqueGardien")
            TextBox109.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Jeud'equipe")
            TextBox108.Text = Main_Form.Table_Players_2013.Rows(Ind5)("Endurance")
            TextBox107.Text = Main_Form.Table_Players_2013.Rows(Ind5)("PrPiedFaible")
            TextBox106.Text = Main_Form.Table_Players_2013.Rows(Ind5)("FrPiedFaible")


            TextBox30.Text = Main_Form.Table_Players_2013.Rows(Ind5)("FrequenceBlessure")

            Dim Face, Hair As Integer
            ' Only players whose FaceMode is "Special" get the editable face/hair box and the slot
            ' remapping below. Other players show their raw FaceSlot and HairSlot in a disabled
            ' box.
            If Main_Form.Table_Players_2013.Rows(Ind5)("FaceMode").ToString = "Special" Then
                TextBox98.Enabled = True
                If Main_Form.Table_Players_2013.Rows(Ind5)("LinkingFace") = True Then
                    ' When the face is linked, FaceSlot is treated as 1-based inside one of two
                    ' ranges. Values below NB_Faces are shifted into the normal face range and
                    ' others into the extra range. If First_Face_Slot were 100, FaceSlot 5 would
                    ' display as 104.
                    If CInt(Main_Form.Table_Players_2013.Rows(Ind5)("FaceSlot")) < NB_Faces Then
                        Face = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("FaceSlot")) + First_Face_Slot - 1
                    Else
                        Face = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("FaceSlot")) + First_ExtraFace_Slot - 1
                    End If
                Else
                    Face = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("FaceSlot"))
                End If

                If Main_Form.Table_Players_2013.Rows(Ind5)("LinkingHair") = True Then
                    ' The choice between the normal and extra hair range tests FaceSlot, not
                    ' HairSlot. A player whose face is in the extra range gets hair shifted by
                    ' First_ExtraHair_Slot, whatever their HairSlot is.
                    If CInt(Main_Form.Table_Players_2013.Rows(Ind5)("FaceSlot")) < NB_Faces Then
                        Hair = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("HairSlot")) + First_Hair_Slot - 1
                    Else
                        Hair = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("HairSlot")) + First_ExtraHair_Slot - 1
                    End If
                Else
                    Hair = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("HairSlot"))
                End If


            Else
                TextBox98.Enabled = False
                Face = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("FaceSlot"))
                Hair = CInt(Main_Form.Table_Players_2013.Rows(Ind5)("HairSlot"))
            End If
            ' The box shows the resolved values as "face/hair", for example "104/37".
            TextBox98.Text = Face.ToString & "/" & Hair.ToString
            TextBox_Nb_Player_1.Enabled = False
            ' Skin colour codes 1 to 6 each tint TextBox12. Any other value, including 0, resets
            ' it to the system Control colour, so a tint from the previous player does not remain.
            Select Case Main_Form.Table_Players_2013.Rows(Ind5)("SkinColor")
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
            ' Runs once per selected item, after every text box for that player has been filled.
            AffichageCouleurTextboxPlayer1()


        Next


    End Sub


#End Region


#End Region


End Class

#End Region
