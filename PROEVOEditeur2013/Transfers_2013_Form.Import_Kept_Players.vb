' Loads a team's 32-slot roster into TableFormationTmpOF1_2013, shows in the ReplacedPlayers
' dialog which of its players also belong to a team of the other kind, and can swap those players
' for free edited players. ChargerTeamdansTableFormationTMPOF1_2013 fills the shirt numbers,
' player IDs, Index and Nom of every slot. AfficherJoueurConserverImportTeam_OF2_2013 then
' compares those Index values with TabJoueurAconserver_OF1, so it must run after the table is
' loaded. Its checkbox result sets the shared keep flag. The Main_Form tables and
' TabJoueurAconserver_OF1 are shared state across these methods.
Imports checksum
Imports Be.Windows.Forms
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Math
Imports ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Puts the first free edited player, by name order, into formation slot index and returns that
    ''' player's Index. Nothing here changes the chosen player row, so a second call picks the same
    ''' player until its Nom or PlayerID changes.
    ''' </summary>
    Private Function Nouveau_Joueur_In_TableFormationTmpOF1_2013(ByVal index As Integer) As Integer
        Dim dv As New DataView(Main_Form.Table_Players_2013)
        Dim decompte As Integer
        Dim IndexJoueur As Integer

        ' The sort on Nom sets which free player comes first.
        ' AfficherJoueurConserverImportTeam_OF2_2013 uses the same sort and filter, so both
        ' methods take free players in the same order.
        dv.Sort = "Nom ASC"
        ' The PlayerID checks apply to rows named '[Added Player]' as to rows whose name is a
        ' single space.
        dv.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"

        decompte = dv.Count
        ' Item(0) is read without checking decompte, so the caller must make sure at least one
        ' free edited player exists.
        Main_Form.TableFormationTmpOF1_2013.Rows(index).Item("IDJoueur") = dv.Item(0).Item("PlayerID")
        Main_Form.TableFormationTmpOF1_2013.Rows(index).Item("Index") = dv.Item(0).Item("Index")

        IndexJoueur = dv.Item(0).Item("Index")

        Return IndexJoueur
    End Function
    ''' <summary>
    ''' Returns True when at least one player of the given OF1 team also belongs to a team of the
    ''' other kind. For a national team this means a club with Team &gt;= 0. For a club it means a
    ''' national side with SelNat &gt;= 0.
    ''' </summary>
    Private Function Conserver_Joueurs_OF1_2013(ByVal Index_TeamOF1 As Integer) As Boolean

        Dim dv As New DataView(Main_Form.Table_Players_2013)
        Dim count As Integer
        Dim IdNationOf1 As Integer
        Dim IdTeamOf1Nat As String
        Dim IdTeamOf1 As String

        IdNationOf1 = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Order_Base")

        count = 0

        ' An Order_Base from 0 to Last_National_Team_2013 is handled as a national team and
        ' matched on SelNat. Any higher value is matched on Team. For example, Order_Base 5 with a
        ' limit of at least 5 gives the filter SelNat = '5' and Team >= 0.
        Select Case IdNationOf1
            Case 0 To Parametres_2013.Last_National_Team_2013
                IdTeamOf1Nat = IdNationOf1.ToString
                dv.RowFilter = "SelNat =  '" & IdTeamOf1Nat & "' and Team >=0"
                count = dv.Count
            Case Else
                IdTeamOf1 = IdNationOf1.ToString
                dv.RowFilter = "Team =  '" & IdTeamOf1 & "' and SelNat >=0"
                count = dv.Count
        End Select

        If count = 0 Then
            Return False
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' Fills the ReplacedPlayers labels with player counts for both teams and the free-player
    ''' count, lists the OF1 players to keep, and shows the dialog. If the keep box is checked, it
    ''' swaps those players in the formation table for free edited players.
    ''' </summary>
    Private Sub AfficherJoueurConserverImportTeam_OF2_2013(ByVal Index_TeamOF2 As Integer, ByVal Index_TeamOF1 As Integer)

        Dim difference As Object
        Dim dv_AllPlayers As New DataView(Main_Form.Table_Players_2013)
        Dim dv_TeamOF2 As New DataView
        Dim dv_TeamOF1 As New DataView
        Dim i As Integer

        '' decompte du nbre de joueur de l'OF2 !

        dv_TeamOF2.Table = Main_Form.TableFormationTmp_OF2_2013
        ' Only slots with IDJoueur above 0 count as players, so empty slots holding 0 are left out
        ' of CountOF2.
        dv_TeamOF2.RowFilter = "IDJoueur > 0"
        Dim CountOF2 As Integer = dv_TeamOF2.Count
        ReplacedPlayers.Label5.Text = CountOF2 & " players - " & Main_Form.Table_Teams_2013_OF2.Rows(Index_TeamOF2).Item("Teamname1")

        '' Decompte du Nbre de joueur de l'OF1

        dv_TeamOF1.Table = Main_Form.TableFormationTmpOF1_2013
        dv_TeamOF1.RowFilter = "IDJoueur > 0"
        Dim CountOF1 As Integer = dv_TeamOF1.Count
        ReplacedPlayers.Label4.Text = CountOF1 & " players - " & Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Teamname1")

        ''  nombre de joueur édités libre !
        Dim dv_Player_Free As New DataView(Main_Form.Table_Players_2013)
        dv_Player_Free.Sort = "Nom ASC"
        ' This is the same sort and filter as in Nouveau_Joueur_In_TableFormationTmpOF1_2013.
        ' dv_Player_Free is reused below as the ordered list of replacements, so its row order
        ' decides which free player each kept player gets.
        dv_Player_Free.RowFilter = "PlayerID <> 4294967295 and PlayerID >0 and (Nom = ' ' or Nom = '[Added Player]')"
        Dim CountFreeEditedPlayer As Integer = dv_Player_Free.Count
        ReplacedPlayers.Label6.Text = "You have " & CountFreeEditedPlayer & " Free Edited Players !"

        '' Nombre de joueur edités libre à fournir

        difference = CountOF2 - CountOF1

        ' For example, 25 OF2 players and 23 OF1 players give a difference of 2, which is shown as
        ' needed. With 20 and 23 the difference is -3, and the second message is shown.
        If difference >= 0 Then
            ReplacedPlayers.Label8.Text = "You need " & difference & " Free Edited Players to do this transfer !"
        Else
            ReplacedPlayers.Label8.Text = "You don't need more free edited players do this transfer !"
        End If

        Dim IdNationOf1 As Integer = Main_Form.Table_Teams_2013.Rows(Index_TeamOF1).Item("Order_Base")
        Dim IdTeamOf1Nat As String
        Dim IdTeamOf1 As String

        ' The split by Order_Base is the same as in Conserver_Joueurs_OF1_2013. The national case
        ' lists each player's club, and the club case lists each player's national side.
        Select Case IdNationOf1
            Case 0 To Parametres_2013.Last_National_Team_2013
                IdTeamOf1Nat = IdNationOf1.ToString
                ReplacedPlayers.ListView1.Items.Clear()

                dv_AllPlayers.RowFilter = "SelNat =  '" & IdTeamOf1Nat & "' and Team >=0"
                Dim CountPlayer As Integer = dv_AllPlayers.Count
                Dim PlayerID_Add As Integer
                Dim PlayerIndex_Add As Integer
                Dim PLayerName_Add As String
                Dim teamAdd As Integer
                ' With CountPlayer 0 this gives an empty array, so the loop does not run and the
                ' later keep check passes with a length of 0.
                ReDim TabJoueurAconserver_OF1(CountPlayer - 1)

                For i = 0 To CountPlayer - 1

                    PlayerID_Add = dv_AllPlayers.Item(i).Item("PlayerID")
                    PlayerIndex_Add = dv_AllPlayers.Item(i).Item("Index")
                    ' TabJoueurAconserver_OF1 was sized above to hold exactly these CountPlayer
                    ' indexes.
                    TabJoueurAconserver_OF1(i) = PlayerIndex_Add
                    PLayerName_Add = dv_AllPlayers.Item(i).Item("Nom")
                    teamAdd = dv_AllPlayers.Item(i).Item("Team")

                    Dim lvi As New ListViewItem
                    lvi.Text = PlayerID_Add.ToString
                    lvi.SubItems.Add(PLayerName_Add.ToString)
                    ' The player's Team value is used directly as a row position in
                    ' Table_Teams_2013 to get the club name.
                    lvi.SubItems.Add(Main_Form.Table_Teams_2013.Rows(teamAdd).Item("Teamname1"))
                    ReplacedPlayers.ListView1.Items.Add(lvi)
                    ReplacedPlayers.Label1.Text = "Those players play in a Club Team !" & vbCrLf & "They will be keep in database !"
                    ReplacedPlayers.Label7.Text = "You need " & CountPlayer & " Free Edited Players to keep those players !"
                Next

                ' ShowDialog blocks until the dialog closes, so CheckBoxKeep below holds the
                ' user's choice.
                ReplacedPlayers.ShowDialog()

            Case Else
                IdTeamOf1 = IdNationOf1.ToString
                ReplacedPlayers.ListView1.Items.Clear()

                dv_AllPlayers.RowFilter = "Team =  '" & IdTeamOf1 & "' and SelNat >=0"
                Dim CountPlayer As Integer = dv_AllPlayers.Count
                Dim PlayerID_Add As Integer
                Dim PlayerIndex_Add As Integer
                Dim PLayerName_Add As String
                Dim selnatAdd As Integer
                ReDim TabJoueurAconserver_OF1(CountPlayer - 1)

                For i = 0 To CountPlayer - 1

                    PlayerID_Add = dv_AllPlayers.Item(i).Item("PlayerID")
                    PlayerIndex_Add = dv_AllPlayers.Item(i).Item("Index")
                    TabJoueurAconserver_OF1(i) = PlayerIndex_Add
                    PLayerName_Add = dv_AllPlayers.Item(i).Item("Nom")
                    selnatAdd = dv_AllPlayers.Item(i).Item("SelNat")

                    Dim lvi As New ListViewItem
                    lvi.Text = PlayerID_Add.ToString
                    lvi.SubItems.Add(PLayerName_Add.ToString)
                    ' SelNat is used as a row position in Table_Teams_2013, in the same way as
                    ' Team in the national case.
                    lvi.SubItems.Add(Main_Form.Table_Teams_2013.Rows(selnatAdd).Item("Teamname1"))
                    ReplacedPlayers.ListView1.Items.Add(lvi)
                    ReplacedPlayers.Label1.Text = "Those players play in a National Team !" & vbCrLf & "They will be keep in database !"
                    ReplacedPlayers.Label7.Text = "You need " & CountPlayer & " Free Edited Players to keep those players !"
                Next

                ReplacedPlayers.ShowDialog()
        End Select

        ' The array holds one entry per listed player, and each needs its own free edited player.
        ' If there are fewer free players, the method leaves before keep is set, so keep keeps its
        ' earlier value.
        If ReplacedPlayers.CheckBoxKeep.Checked = True Then
            If TabJoueurAconserver_OF1.Length > CountFreeEditedPlayer Then
                MessageBox.Show("You don't have enought free players to make this operation !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            keep = True
            ReplacedPlayers.Label7.Visible = True
            Dim decompte As Integer = 0
            Dim decompteTabPA As Integer = 0
            ' The Do loop runs the body for formation rows 0 through 31. Each row is tested
            ' against every kept Index. If a row's Index is in the array, for example index 340,
            ' it takes dv_Player_Free row decompte. A later matching row then takes the next free
            ' player.
            Do
                For i = 0 To TabJoueurAconserver_OF1.Length - 1
                    If Main_Form.TableFormationTmpOF1_2013.Rows(decompteTabPA).Item("Index") = TabJoueurAconserver_OF1(i) Then
                        ' Each matching row takes the next free slot in order. The check above
                        ' leaves at least one free edited player for each player to keep.
                        Main_Form.TableFormationTmpOF1_2013.Rows(decompteTabPA).Item("Index") = dv_Player_Free.Item(decompte).Item("Index")
                        Main_Form.TableFormationTmpOF1_2013.Rows(decompteTabPA).Item("IDJoueur") = dv_Player_Free.Item(decompte).Item("PlayerID")
                        decompte = decompte + 1
                    End If
                Next
                decompteTabPA = decompteTabPA + 1
            Loop While decompteTabPA < 32

        Else
            keep = False
            ReplacedPlayers.Label7.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Reads the roster and shirt numbers of the team at Table_Teams_2013 row SI4 into the 32 rows
    ''' of TableFormationTmpOF1_2013. It then looks up each player's Index and Nom. If
    ''' Find_Index_Rosters returns an empty string for the team ID, nothing in the table is changed.
    ''' </summary>
    Private Sub ChargerTeamdansTableFormationTMPOF1_2013(ByVal SI4 As Integer)

        Dim IDpart2 As Integer
        Dim RosterIndex2 As Integer
        Dim dv As DataView
        Dim RowIndex As Integer
        Dim Indexjoueur As String
        Dim nom As String

        IDpart2 = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")

        If Find_Index_Rosters(IDpart2) <> "" Then
            ' The string returned by Find_Index_Rosters is converted to an integer and used as the
            ' position in both rosters_OF2013 and numbers_OF2013. The roster and number entries
            ' for one team therefore share that position.
            RosterIndex2 = Find_Index_Rosters(IDpart2)
            rost13.RosterData = rosters_OF2013(RosterIndex2)
            numb13.NumberData = numbers_OF2013(RosterIndex2)

            ' TableFormationTmpOF1_2013 must already hold at least 32 rows. Row n gets shirt
            ' number n+1 from numb13, and the player ID below from rost13 at the same position.
            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("N°") = numb13.NPl1
            Main_Form.TableFormationTmpOF1_2013.Rows(1).Item("N°") = numb13.NPl2
            Main_Form.TableFormationTmpOF1_2013.Rows(2).Item("N°") = numb13.NPl3
            Main_Form.TableFormationTmpOF1_2013.Rows(3).Item("N°") = numb13.NPl4
            Main_Form.TableFormationTmpOF1_2013.Rows(4).Item("N°") = numb13.NPl5
            Main_Form.TableFormationTmpOF1_2013.Rows(5).Item("N°") = numb13.NPl6
            Main_Form.TableFormationTmpOF1_2013.Rows(6).Item("N°") = numb13.NPl7
            Main_Form.TableFormationTmpOF1_2013.Rows(7).Item("N°") = numb13.NPl8
            Main_Form.TableFormationTmpOF1_2013.Rows(8).Item("N°") = numb13.NPl9
            Main_Form.TableFormationTmpOF1_2013.Rows(9).Item("N°") = numb13.NPl10
            Main_Form.TableFormationTmpOF1_2013.Rows(10).Item("N°") = numb13.NPl11
            Main_Form.TableFormationTmpOF1_2013.Rows(11).Item("N°") = numb13.NPl12
            Main_Form.TableFormationTmpOF1_2013.Rows(12).Item("N°") = numb13.NPl13
            Main_Form.TableFormationTmpOF1_2013.Rows(13).Item("N°") = numb13.NPl14
            Main_Form.TableFormationTmpOF1_2013.Rows(14).Item("N°") = numb13.NPl15
            Main_Form.TableFormationTmpOF1_2013.Rows(15).Item("N°") = numb13.NPl16
            Main_Form.TableFormationTmpOF1_2013.Rows(16).Item("N°") = numb13.NPl17
            Main_Form.TableFormationTmpOF1_2013.Rows(17).Item("N°") = numb13.NPl18
            Main_Form.TableFormationTmpOF1_2013.Rows(18).Item("N°") = numb13.NPl19
            Main_Form.TableFormationTmpOF1_2013.Rows(19).Item("N°") = numb13.NPl20
            Main_Form.TableFormationTmpOF1_2013.Rows(20).Item("N°") = numb13.NPl21
            Main_Form.TableFormationTmpOF1_2013.Rows(21).Item("N°") = numb13.NPl22
            Main_Form.TableFormationTmpOF1_2013.Rows(22).Item("N°") = numb13.NPl23
            Main_Form.TableFormationTmpOF1_2013.Rows(23).Item("N°") = numb13.NPl24
            Main_Form.TableFormationTmpOF1_2013.Rows(24).Item("N°") = numb13.NPl25
            Main_Form.TableFormationTmpOF1_2013.Rows(25).Item("N°") = numb13.NPl26
            Main_Form.TableFormationTmpOF1_2013.Rows(26).Item("N°") = numb13.NPl27
            Main_Form.TableFormationTmpOF1_2013.Rows(27).Item("N°") = numb13.NPl28
            Main_Form.TableFormationTmpOF1_2013.Rows(28).Item("N°") = numb13.NPl29
            Main_Form.TableFormationTmpOF1_2013.Rows(29).Item("N°") = numb13.NPl30
            Main_Form.TableFormationTmpOF1_2013.Rows(30).Item("N°") = numb13.NPl31
            Main_Form.TableFormationTmpOF1_2013.Rows(31).Item("N°") = numb13.NPl32

            Main_Form.TableFormationTmpOF1_2013.Rows(0).Item("IDJoueur") = rost13.Pl1
            Main_Form.TableFormationTmpOF1_2013.Rows(1).Item("IDJoueur") = rost13.Pl2
            Main_Form.TableFormationTmpOF1_2013.Rows(2).Item("IDJoueur") = rost13.Pl3
            Main_Form.TableFormationTmpOF1_2013.Rows(3).Item("IDJoueur") = rost13.Pl4
            Main_Form.TableFormationTmpOF1_2013.Rows(4).Item("IDJoueur") = rost13.Pl5
            Main_Form.TableFormationTmpOF1_2013.Rows(5).Item("IDJoueur") = rost13.Pl6
            Main_Form.TableFormationTmpOF1_2013.Rows(6).Item("IDJoueur") = rost13.Pl7
            Main_Form.TableFormationTmpOF1_2013.Rows(7).Item("IDJoueur") = rost13.Pl8
            Main_Form.TableFormationTmpOF1_2013.Rows(8).Item("IDJoueur") = rost13.Pl9
            Main_Form.TableFormationTmpOF1_2013.Rows(9).Item("IDJoueur") = rost13.Pl10
            Main_Form.TableFormationTmpOF1_2013.Rows(10).Item("IDJoueur") = rost13.Pl11
            Main_Form.TableFormationTmpOF1_2013.Rows(11).Item("IDJoueur") = rost13.Pl12
            Main_Form.TableFormationTmpOF1_2013.Rows(12).Item("IDJoueur") = rost13.Pl13
            Main_Form.TableFormationTmpOF1_2013.Rows(13).Item("IDJoueur") = rost13.Pl14
            Main_Form.TableFormationTmpOF1_2013.Rows(14).Item("IDJoueur") = rost13.Pl15
            Main_Form.TableFormationTmpOF1_2013.Rows(15).Item("IDJoueur") = rost13.Pl16
            Main_Form.TableFormationTmpOF1_2013.Rows(16).Item("IDJoueur") = rost13.Pl17
            Main_Form.TableFormationTmpOF1_2013.Rows(17).Item("IDJoueur") = rost13.Pl18
            Main_Form.TableFormationTmpOF1_2013.Rows(18).Item("IDJoueur") = rost13.Pl19
            Main_Form.TableFormationTmpOF1_2013.Rows(19).Item("IDJoueur") = rost13.Pl20
            Main_Form.TableFormationTmpOF1_2013.Rows(20).Item("IDJoueur") = rost13.Pl21
            Main_Form.TableFormationTmpOF1_2013.Rows(21).Item("IDJoueur") = rost13.Pl22
            Main_Form.TableFormationTmpOF1_2013.Rows(22).Item("IDJoueur") = rost13.Pl23
            Main_Form.TableFormationTmpOF1_2013.Rows(23).Item("IDJoueur") = rost13.Pl24
            Main_Form.TableFormationTmpOF1_2013.Rows(24).Item("IDJoueur") = rost13.Pl25
            Main_Form.TableFormationTmpOF1_2013.Rows(25).Item("IDJoueur") = rost13.Pl26
            Main_Form.TableFormationTmpOF1_2013.Rows(26).Item("IDJoueur") = rost13.Pl27
            Main_Form.TableFormationTmpOF1_2013.Rows(27).Item("IDJoueur") = rost13.Pl28
            Main_Form.TableFormationTmpOF1_2013.Rows(28).Item("IDJoueur") = rost13.Pl29
            Main_Form.TableFormationTmpOF1_2013.Rows(29).Item("IDJoueur") = rost13.Pl30
            Main_Form.TableFormationTmpOF1_2013.Rows(30).Item("IDJoueur") = rost13.Pl31
            Main_Form.TableFormationTmpOF1_2013.Rows(31).Item("IDJoueur") = rost13.Pl32

            dv = New DataView
            dv.Table = Main_Form.Table_Players_2013
            For i As Integer = 0 To 31
                ' DataView.Find searches on the sort key, so the view has to be sorted on PlayerID
                ' before each lookup of an IDJoueur.
                dv.Sort = "PlayerID"
                RowIndex = dv.Find(Main_Form.TableFormationTmpOF1_2013.Rows(i).Item("IDJoueur"))
                ' Find returns -1 for an ID missing from the player table. That row then gets
                ' Index 0 and an empty Nom, as an empty slot.
                If RowIndex >= 0 Then
                    Indexjoueur = dv.Item(RowIndex).Item("Index").ToString
                    nom = dv.Item(RowIndex).Item("Nom").ToString
                    ' The Index is kept as a string and goes into the row through the column's own
                    ' type. Later Index comparisons in AfficherJoueurConserverImportTeam_OF2_2013
                    ' read it back from this column.
                    Main_Form.TableFormationTmpOF1_2013.Rows(i).Item("Index") = Indexjoueur
                    Main_Form.TableFormationTmpOF1_2013.Rows(i).Item("Nom") = nom
                Else
                    Main_Form.TableFormationTmpOF1_2013.Rows(i).Item("Index") = 0
                    Main_Form.TableFormationTmpOF1_2013.Rows(i).Item("Nom") = ""
                End If
            Next
        End If
    End Sub

End Class
