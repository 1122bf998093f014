' Handles number editing for the second team on the transfer screen, and loads an OF2 team's
' roster, numbers and formation data into the formation tables shared through Main_Form. Pressing
' Enter in the number box checks the text first, then writes the number to the temporary formation
' row, the list view, the player record and the per-roster numbers array. It then reloads and
' redraws both lists and moves the selection to the next row. The OF2 loader copies 32 numbers and
' player IDs from one roster slot into rows 0 to 31, then fills each row's index and position
' ratings by looking up its player ID. The formation reader copies one 132-byte record out of the
' OF2 formation block and spreads its positions, coordinates, set-piece takers and game-plan
' values over the first eleven rows.
Imports System.Windows.Forms.DataVisualization.Charting

Imports PROEVOEditeur2013.Parametres_Generaux


Imports PROEVOEditeur2013.PES2013_OF2
Imports System.Math
Imports PROEVOEditeur2013.Parametres_2013

Partial Class Transfers_2013_Form
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Runs on every key release but acts only on Enter, and only when the team-2 source combo shows
  ''' "[PES 2013] OF". The two OF2 entries match a Case but do nothing.
  ''' </summary>
  Private Sub TextBox282_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Nb_Player_2.KeyUp
    Dim a(1) As Byte
    Dim index, ligne, index_joueur, index_roster, Index_team3, int_total_row, index_other_game As Integer
    Dim nb_maillot As String

    Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
      Case "[PES 2013] OF"

        ' Any exception raised inside this block ends in the handler at the bottom and shows the
        ' same "Select a player !" message. This includes the one from SelectedIndices(0) when no
        ' list row is selected.
        Try


          If (e.KeyCode = Keys.Enter) Then
            index_roster = Index_Team2_Transfer_Tab

            ' The same list row index is used as the row in TableFormationTmp2_2013 and as the
            ' slot in the numbers array, so the list must show the formation rows in the same
            ' order.
            ligne = CInt(ListView2.SelectedIndices(0).ToString())
            Dim nb_valeur As Byte
            ' CByte raises for text that is not numeric or lies outside 0 to 255, such as "256" or
            ' "-1", so the method leaves before anything is written.
            Try
              nb_valeur = CByte(TextBox_Nb_Player_2.Text)
            Catch exNb As Exception
              MsgBox("Invalid number !")
              Exit Sub
            End Try
            Main_Form.TableFormationTmp2_2013.Rows(ligne)("N°") = TextBox_Nb_Player_2.Text
            ListView2.Items(ligne).SubItems(3).Text = TextBox_Nb_Player_2.Text
            ' The Index column is used directly as the row index into Table_Players_2013 below.
            index_joueur = CInt(Main_Form.TableFormationTmp2_2013.Rows(ligne)("Index"))

            ' An empty string from Find_Index_IDTeam2 skips only the player-record update. The
            ' formation table, the list and the numbers array are still written.
            If Find_Index_IDTeam2(CInt(Main_Form.Table_Rosters_2013.Rows(index_roster)("ID"))) <> "" Then
              index_other_game = CInt(Find_Index_IDTeam2(CInt(Main_Form.Table_Rosters_2013.Rows(index_roster)("ID"))))
              ' The returned index picks which of the player's number columns changes. Club and
              ' extra-club ranges both go to NumeroClub, and anything outside every listed range
              ' goes to Numero_Other. If ranges overlap, the first matching Case wins.
              Select Case index_other_game
                Case 0 To Last_National_Team_2013
                  Main_Form.Table_Players_2013.Rows(index_joueur)("NumeroSelNat") = TextBox_Nb_Player_2.Text
                Case First_Classic_2013 To Last_Classic_2013
                  Main_Form.Table_Players_2013.Rows(index_joueur)("NumeroClassic") = TextBox_Nb_Player_2.Text
                Case First_Club_2013 To Last_Club_2013
                  Main_Form.Table_Players_2013.Rows(index_joueur)("NumeroClub") = TextBox_Nb_Player_2.Text
                Case First_Extra_Club_2013 To Last_Extra_Club_2013
                  Main_Form.Table_Players_2013.Rows(index_joueur)("NumeroClub") = TextBox_Nb_Player_2.Text
                Case Else
                  Main_Form.Table_Players_2013.Rows(index_joueur)("Numero_Other") = TextBox_Nb_Player_2.Text
              End Select
            End If

            ' index_roster is reused here to hold a team ID from Table_Teams_2013. That ID is
            ' mapped through Find_Index_Rosters to a slot in numbers_OF2013, and an empty result
            ' skips this write.
            index_roster = CInt(Main_Form.Table_Teams_2013.Rows(index_roster)("ID"))
            If Find_Index_Rosters(index_roster) <> "" Then
              Dim index_roster_2 As Integer = CInt(Find_Index_Rosters(index_roster))
              ' The text was checked as a number from 0 to 255 before any write above, so the
              ' conversion here matches what the formation table, the list and the player record
              ' received.
              numbers_OF2013(index_roster_2)(ligne) = CByte(Main_Form.TableFormationTmp2_2013.Rows(ligne)("N°"))
            End If

            ' Reload and redraw run after every write, so the selection change below applies to
            ' the redrawn list.
            ChargerTeamdansTableFormationTMP2_2013_OF1(Index_Team2_Transfer_Tab)
            AfficherListTeam1()

            AfficherListTeam2_2013_OF1(Index_Team2_Transfer_Tab)

            ' Moving to the next row lets numbers be entered in sequence by pressing Enter
            ' repeatedly. For example, with 32 rows, editing row 30 selects row 31, while editing
            ' row 31 moves nothing. The box text is preselected so the next digits replace it.
            int_total_row = Main_Form.TableFormationTmp2_2013.Rows.Count
            If ligne + 1 < int_total_row Then

              ListView2.Items.Item(ligne + 1).Selected = True
              TextBox_Nb_Player_2.Select(0, TextBox_Nb_Player_2.Text.Length)

            End If
          End If
        Catch ex As Exception
          MsgBox("Select a player !")

        End Try
      Case "[PES 2013] OF2"
      Case "[PES 2011] OF2"
    End Select

  End Sub

  ''' <summary>
  ''' Selecting all the text on click lets the next keystroke replace the current number instead of
  ''' appending to it.
  ''' </summary>
  Private Sub TextBox_Nb_Player_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Nb_Player_2.Click
    TextBox_Nb_Player_2.Select(0, TextBox_Nb_Player_2.Text.Length)
  End Sub

  ''' <summary>
  ''' SI4 is a row index into Table_Teams_2013_OF2. The team's ID is mapped to a roster slot, and a
  ''' team with no slot (empty string from Find_Index_Rosters_OF2_2013) leaves the table untouched.
  ''' </summary>
  Private Sub ChargerTeamdansTableFormationTMP2_2013_OF2(ByVal SI4 As Integer)

    Dim Index_Team3 As Integer = CInt(Main_Form.Table_Teams_2013_OF2.Rows(SI4)("ID"))

    If Find_Index_Rosters_OF2_2013(Index_Team3) = "" Then
      Exit Sub
    End If

    Dim index_roster As Integer = CInt(Find_Index_Rosters_OF2_2013(Index_Team3))


    ' Every EDIT_MODE case is empty, so the mode has no effect on this load.
    Select Case EDIT_MODE

      Case Is = "DB_MODE"

      Case "KITSERVER_MODE"

      Case "OF_KITSERVER_MODE"

      Case "OF_MODE"


    End Select

    ' The slot's roster and number data are assigned to the shared rost13 and numb13 objects.
    ' Every Pl1–Pl32 and NPl1–NPl32 value read below comes from them.
    Parametres_2013.rost13.RosterData = Parametres_2013.rosters_OF2_2013(index_roster)
    Parametres_2013.numb13.NumberData = Parametres_2013.numbers_OF2_2013(index_roster)
    Dim i As Integer

    ' Rows 0 to 31 must already exist in the table, or Rows(i) throws. IDLigne records each row's
    ' own position.
    For i = 0 To 31
      Main_Form.TableFormationTmp_OF2_2013.Rows(i)("IDLigne") = i
    Next i

    ' Numbers slot k goes to row k−1, so NPl1 lands in row 0 and NPl32 in row 31. This lines up
    ' with the player IDs Pl1 to Pl32 written to the same rows below.
    Main_Form.TableFormationTmp_OF2_2013.Rows(0)("N°") = Parametres_2013.numb13.NPl1
    Main_Form.TableFormationTmp_OF2_2013.Rows(1)("N°") = Parametres_2013.numb13.NPl2
    Main_Form.TableFormationTmp_OF2_2013.Rows(2)("N°") = Parametres_2013.numb13.NPl3
    Main_Form.TableFormationTmp_OF2_2013.Rows(3)("N°") = Parametres_2013.numb13.NPl4
    Main_Form.TableFormationTmp_OF2_2013.Rows(4)("N°") = Parametres_2013.numb13.NPl5
    Main_Form.TableFormationTmp_OF2_2013.Rows(5)("N°") = Parametres_2013.numb13.NPl6
    Main_Form.TableFormationTmp_OF2_2013.Rows(6)("N°") = Parametres_2013.numb13.NPl7
    Main_Form.TableFormationTmp_OF2_2013.Rows(7)("N°") = Parametres_2013.numb13.NPl8

    Main_Form.TableFormationTmp_OF2_2013.Rows(8)("N°") = Parametres_2013.numb13.NPl9
    Main_Form.TableFormationTmp_OF2_2013.Rows(9)("N°") = Parametres_2013.numb13.NPl10
    Main_Form.TableFormationTmp_OF2_2013.Rows(10)("N°") = Parametres_2013.numb13.NPl11
    Main_Form.TableFormationTmp_OF2_2013.Rows(11)("N°") = Parametres_2013.numb13.NPl12
    Main_Form.TableFormationTmp_OF2_2013.Rows(12)("N°") = Parametres_2013.numb13.NPl13
    Main_Form.TableFormationTmp_OF2_2013.Rows(13)("N°") = Parametres_2013.numb13.NPl14
    Main_Form.TableFormationTmp_OF2_2013.Rows(14)("N°") = Parametres_2013.numb13.NPl15
    Main_Form.TableFormationTmp_OF2_2013.Rows(15)("N°") = Parametres_2013.numb13.NPl16

    Main_Form.TableFormationTmp_OF2_2013.Rows(16)("N°") = Parametres_2013.numb13.NPl17
    Main_Form.TableFormationTmp_OF2_2013.Rows(17)("N°") = Parametres_2013.numb13.NPl18
    Main_Form.TableFormationTmp_OF2_2013.Rows(18)("N°") = Parametres_2013.numb13.NPl19
    Main_Form.TableFormationTmp_OF2_2013.Rows(19)("N°") = Parametres_2013.numb13.NPl20
    Main_Form.TableFormationTmp_OF2_2013.Rows(20)("N°") = Parametres_2013.numb13.NPl21
    Main_Form.TableFormationTmp_OF2_2013.Rows(21)("N°") = Parametres_2013.numb13.NPl22
    Main_Form.TableFormationTmp_OF2_2013.Rows(22)("N°") = Parametres_2013.numb13.NPl23
    Main_Form.TableFormationTmp_OF2_2013.Rows(23)("N°") = Parametres_2013.numb13.NPl24

    Main_Form.TableFormationTmp_OF2_2013.Rows(24)("N°") = Parametres_2013.numb13.NPl25
    Main_Form.TableFormationTmp_OF2_2013.Rows(25)("N°") = Parametres_2013.numb13.NPl26
    Main_Form.TableFormationTmp_OF2_2013.Rows(26)("N°") = Parametres_2013.numb13.NPl27
    Main_Form.TableFormationTmp_OF2_2013.Rows(27)("N°") = Parametres_2013.numb13.NPl28
    Main_Form.TableFormationTmp_OF2_2013.Rows(28)("N°") = Parametres_2013.numb13.NPl29
    Main_Form.TableFormationTmp_OF2_2013.Rows(29)("N°") = Parametres_2013.numb13.NPl30
    Main_Form.TableFormationTmp_OF2_2013.Rows(30)("N°") = Parametres_2013.numb13.NPl31
    Main_Form.TableFormationTmp_OF2_2013.Rows(31)("N°") = Parametres_2013.numb13.NPl32

    Main_Form.TableFormationTmp_OF2_2013.Rows(0)("IDJoueur") = Parametres_2013.rost13.Pl1
    Main_Form.TableFormationTmp_OF2_2013.Rows(1)("IDJoueur") = Parametres_2013.rost13.Pl2
    Main_Form.TableFormationTmp_OF2_2013.Rows(2)("IDJoueur") = Parametres_2013.rost13.Pl3
    Main_Form.TableFormationTmp_OF2_2013.Rows(3)("IDJoueur") = Parametres_2013.rost13.Pl4
    Main_Form.TableFormationTmp_OF2_2013.Rows(4)("IDJoueur") = Parametres_2013.rost13.Pl5
    Main_Form.TableFormationTmp_OF2_2013.Rows(5)("IDJoueur") = Parametres_2013.rost13.Pl6
    Main_Form.TableFormationTmp_OF2_2013.Rows(6)("IDJoueur") = Parametres_2013.rost13.Pl7
    Main_Form.TableFormationTmp_OF2_2013.Rows(7)("IDJoueur") = Parametres_2013.rost13.Pl8

    Main_Form.TableFormationTmp_OF2_2013.Rows(8)("IDJoueur") = Parametres_2013.rost13.Pl9
    Main_Form.TableFormationTmp_OF2_2013.Rows(9)("IDJoueur") = Parametres_2013.rost13.Pl10
    Main_Form.TableFormationTmp_OF2_2013.Rows(10)("IDJoueur") = Parametres_2013.rost13.Pl11
    Main_Form.TableFormationTmp_OF2_2013.Rows(11)("IDJoueur") = Parametres_2013.rost13.Pl12
    Main_Form.TableFormationTmp_OF2_2013.Rows(12)("IDJoueur") = Parametres_2013.rost13.Pl13
    Main_Form.TableFormationTmp_OF2_2013.Rows(13)("IDJoueur") = Parametres_2013.rost13.Pl14
    Main_Form.TableFormationTmp_OF2_2013.Rows(14)("IDJoueur") = Parametres_2013.rost13.Pl15
    Main_Form.TableFormationTmp_OF2_2013.Rows(15)("IDJoueur") = Parametres_2013.rost13.Pl16

    Main_Form.TableFormationTmp_OF2_2013.Rows(16)("IDJoueur") = Parametres_2013.rost13.Pl17
    Main_Form.TableFormationTmp_OF2_2013.Rows(17)("IDJoueur") = Parametres_2013.rost13.Pl18
    Main_Form.TableFormationTmp_OF2_2013.Rows(18)("IDJoueur") = Parametres_2013.rost13.Pl19
    Main_Form.TableFormationTmp_OF2_2013.Rows(19)("IDJoueur") = Parametres_2013.rost13.Pl20
    Main_Form.TableFormationTmp_OF2_2013.Rows(20)("IDJoueur") = Parametres_2013.rost13.Pl21
    Main_Form.TableFormationTmp_OF2_2013.Rows(21)("IDJoueur") = Parametres_2013.rost13.Pl22
    Main_Form.TableFormationTmp_OF2_2013.Rows(22)("IDJoueur") = Parametres_2013.rost13.Pl23
    Main_Form.TableFormationTmp_OF2_2013.Rows(23)("IDJoueur") = Parametres_2013.rost13.Pl24

    Main_Form.TableFormationTmp_OF2_2013.Rows(24)("IDJoueur") = Parametres_2013.rost13.Pl25
    Main_Form.TableFormationTmp_OF2_2013.Rows(25)("IDJoueur") = Parametres_2013.rost13.Pl26
    Main_Form.TableFormationTmp_OF2_2013.Rows(26)("IDJoueur") = Parametres_2013.rost13.Pl27
    Main_Form.TableFormationTmp_OF2_2013.Rows(27)("IDJoueur") = Parametres_2013.rost13.Pl28
    Main_Form.TableFormationTmp_OF2_2013.Rows(28)("IDJoueur") = Parametres_2013.rost13.Pl29
    Main_Form.TableFormationTmp_OF2_2013.Rows(29)("IDJoueur") = Parametres_2013.rost13.Pl30
    Main_Form.TableFormationTmp_OF2_2013.Rows(30)("IDJoueur") = Parametres_2013.rost13.Pl31
    Main_Form.TableFormationTmp_OF2_2013.Rows(31)("IDJoueur") = Parametres_2013.rost13.Pl32

    ' Each row's player ID is looked up in Table_Players_2013_OF2. DataView.Find needs Sort set to
    ' the key column and returns −1 when nothing matches. Setting Sort inside the loop reapplies
    ' the same key on each pass.
    Dim dv1 As New DataView
    dv1.Table = Main_Form.Table_Players_2013_OF2
    Dim i2 As Integer
    Dim dv_ligne As Integer
    Dim i_value As Object

    For i2 = 0 To 31

      dv1.Sort = "PlayerID"
      i_value = Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("IDJoueur")
      dv_ligne = CInt(dv1.Find(i_value))

      ' When the ID is not in the player table, the row keeps its new number and ID. Its Index and
      ' position columns keep whatever they held before this call.
      If dv_ligne < 0 Then Continue For

      ' Values are copied as strings through ToString, so a DBNull field becomes an empty string.
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("Index") = dv1.Item(dv_ligne)("Index").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("PositionEnre") = dv1.Item(dv_ligne)("Positionenregistree").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("GK") = dv1.Item(dv_ligne)("GK").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("SW") = dv1.Item(dv_ligne)("SW").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("CB") = dv1.Item(dv_ligne)("CB").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("LB") = dv1.Item(dv_ligne)("LB").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("RB") = dv1.Item(dv_ligne)("RB").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("DMF") = dv1.Item(dv_ligne)("DMF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("CMF") = dv1.Item(dv_ligne)("CMF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("LMF") = dv1.Item(dv_ligne)("LMF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("RMF") = dv1.Item(dv_ligne)("RMF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("AMF") = dv1.Item(dv_ligne)("AMF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("LWF") = dv1.Item(dv_ligne)("LWF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("RWF") = dv1.Item(dv_ligne)("RWF").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("SS") = dv1.Item(dv_ligne)("SS").ToString
      Main_Form.TableFormationTmp_OF2_2013.Rows(i2)("CF") = dv1.Item(dv_ligne)("CF").ToString


    Next i2

  End Sub

  ''' <summary>
  ''' index selects one fixed 132-byte formation record. For example, index 3 copies bytes 396 to
  ''' 527 of Formations_Data_OF2_2013. BlockCopy throws if the source holds fewer than 132 * index +
  ''' 132 bytes.
  ''' </summary>
  Private Sub Lire_Formation2_Data_DB_2013_OF2(ByVal index As Integer)
    Dim l As Integer
    ' ReDim gives slot index a fresh 132-element array (0 to 131) and discards what it held
    ' before. formation_OF2_2013 must already have at least index + 1 slots.
    ReDim formation_OF2_2013(index)(0 To 131)
    Buffer.BlockCopy(Formations_Data_OF2_2013, 132 * index, formation_OF2_2013(index), 0, 132)
    ' The record is handed to form12_DB, whose properties supply every value written below.
    form12_DB.formationData = formation_OF2_2013(index)
    ' Coordinates are written only to rows 1 to 10, for positions 2 to 11. Row 0 gets a position
    ' code below but no coordinates.
    Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionX") = form12_DB.PlayerPosition2X
    Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionX") = form12_DB.PlayerPosition3X
    Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionX") = form12_DB.PlayerPosition4X
    Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionX") = form12_DB.PlayerPosition5X
    Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionX") = form12_DB.PlayerPosition6X
    Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionX") = form12_DB.PlayerPosition7X
    Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionX") = form12_DB.PlayerPosition8X
    Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionX") = form12_DB.PlayerPosition9X
    Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionX") = form12_DB.PlayerPosition10X
    Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionX") = form12_DB.PlayerPosition11X
    Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPositionY") = form12_DB.PlayerPosition2Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPositionY") = form12_DB.PlayerPosition3Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPositionY") = form12_DB.PlayerPosition4Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPositionY") = form12_DB.PlayerPosition5Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPositionY") = form12_DB.PlayerPosition6Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPositionY") = form12_DB.PlayerPosition7Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPositionY") = form12_DB.PlayerPosition8Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPositionY") = form12_DB.PlayerPosition9Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPositionY") = form12_DB.PlayerPosition10Y
    Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPositionY") = form12_DB.PlayerPosition11Y

    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("PlayerPosition") = form12_DB.PlayerPositionGK
    Main_Form.TableFormationTmp_OF2_2013.Rows(1).Item("PlayerPosition") = form12_DB.PlayerPosition2
    Main_Form.TableFormationTmp_OF2_2013.Rows(2).Item("PlayerPosition") = form12_DB.PlayerPosition3
    Main_Form.TableFormationTmp_OF2_2013.Rows(3).Item("PlayerPosition") = form12_DB.PlayerPosition4
    Main_Form.TableFormationTmp_OF2_2013.Rows(4).Item("PlayerPosition") = form12_DB.PlayerPosition5
    Main_Form.TableFormationTmp_OF2_2013.Rows(5).Item("PlayerPosition") = form12_DB.PlayerPosition6
    Main_Form.TableFormationTmp_OF2_2013.Rows(6).Item("PlayerPosition") = form12_DB.PlayerPosition7
    Main_Form.TableFormationTmp_OF2_2013.Rows(7).Item("PlayerPosition") = form12_DB.PlayerPosition8
    Main_Form.TableFormationTmp_OF2_2013.Rows(8).Item("PlayerPosition") = form12_DB.PlayerPosition9
    Main_Form.TableFormationTmp_OF2_2013.Rows(9).Item("PlayerPosition") = form12_DB.PlayerPosition10
    Main_Form.TableFormationTmp_OF2_2013.Rows(10).Item("PlayerPosition") = form12_DB.PlayerPosition11

    ' The set-piece takers, captain and four game-plan values apply to the whole team and are
    ' stored only on row 0.
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("FKL") = form12_DB.FKL
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("FKS") = form12_DB.FKS
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("FK2") = form12_DB.FK2
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("CKL") = form12_DB.CKL
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("CKR") = form12_DB.CKR
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("Pen") = form12_DB.Penalties
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("Cap") = form12_DB.Capitaine
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("GamePlanB") = form12_DB.ModifierPlanJeuB
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("GamePlanA") = form12_DB.ModifierPlanJeuA
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("GamePlanY") = form12_DB.ModifierPlanJeuY
    Main_Form.TableFormationTmp_OF2_2013.Rows(0).Item("GamePlanX") = form12_DB.ModifierPlanJeuX

  End Sub

End Class
