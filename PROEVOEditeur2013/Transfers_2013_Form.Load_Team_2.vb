' Handles a team being picked in the second team list of the transfer form and loads that team
' into Main_Form.TableFormationTmp2_2013, a shared working table of 32 player slots. The handler
' maps the list position to a team row and stores it in Index_Team2_Transfer_Tab. It then picks a
' loader by EDIT_MODE and by the chosen data source, fills the list and refreshes the player
' count. The OF1 loader decodes the team's roster and shirt numbers through rost13 and numb13 and
' writes them into the table. It then adds each player's index, registered position and position
' ratings from Table_Players_2013. A separate reader decodes one 132-byte formation record through
' form13_DB into the same table's positions, set-piece takers and game plans.
Imports PES2013Lib.Common
Imports PES2013Lib.LeagueFile
Imports PES2013Lib.Rosters
Imports PES2013Lib.Numbers
Imports PES2013Lib.Formations
Imports PES2013Lib.Match_Simulation_Engine
Imports System.Xml.XPath
Imports GameDonWinRar
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Microsoft.Office.Interop.Excel
Imports PES2013Lib.Kits
Imports FreeImageAPI

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of ComboLST2, including a change to -1, so the drop flags and the two
    ''' label icons are reset before the empty-selection check below.
    ''' </summary>
    Private Sub ComboLST2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboLST2.SelectedIndexChanged
        ListView1.AllowDrop = True
        ListView2.AllowDrop = True

        ' Both icons start at image 9, so with CheckBoxSM unchecked they stay at 9.
        Label177.ImageIndex = 9
        Label178.ImageIndex = 9

        If CheckBoxSM.Checked = True Then
            ' Label178 ends at 9 in every branch, so only Label177 varies. It gets 10 in every
            ' branch but one. A value of exactly 57 for ComboLST2, or 212 for ComboLST1, matches
            ' no branch after the first, and the icon stays 9.
            If ComboLST1.SelectedIndex = ComboLST2.SelectedIndex Then
                Label177.ImageIndex = 10
                Label178.ImageIndex = 9

            ElseIf ComboLST2.SelectedIndex < 57 And ComboLST1.SelectedIndex < 63 Then
                Label177.ImageIndex = 10
                Label178.ImageIndex = 9

            ElseIf ComboLST2.SelectedIndex < 57 And ComboLST1.SelectedIndex < 212 Then
                Label177.ImageIndex = 10
                Label178.ImageIndex = 9

            ElseIf ComboLST2.SelectedIndex < 57 And ComboLST1.SelectedIndex > 212 Then
                Label177.ImageIndex = 10
                Label178.ImageIndex = 9

            ElseIf ComboLST2.SelectedIndex > 57 And ComboLST1.SelectedIndex < 57 Then
                Label177.ImageIndex = 10
                Label178.ImageIndex = 9

            ElseIf ComboLST2.SelectedIndex > 57 And ComboLST1.SelectedIndex < 212 Then
                Label177.ImageIndex = 9
                Label178.ImageIndex = 9

            ElseIf ComboLST2.SelectedIndex > 57 And ComboLST1.SelectedIndex > 212 Then
                Label177.ImageIndex = 10
                Label178.ImageIndex = 9

            End If
        End If



        ' Both selections are read before any loading, so the lock-lists mirroring below copies
        ' the values the user picked.
        Dim index_joueur_7 As Integer = ComboBox_Filter_2.SelectedIndex
        Dim index_joueur_6 As Integer = ComboLST2.SelectedIndex

        If index_joueur_6 < 0 Then Exit Sub

        ' The combo's position indexes the sorted view vue_triee_Teams_2, not the team table. Its
        ' "Index" column gives the Table_Teams_2013 row. For example, the third item shown reads
        ' vue_triee_Teams_2(2), and its Index value is the row the loader reads.
        Dim SI4 As Integer = vue_triee_Teams_2(index_joueur_6)("Index")
        Index_Team2_Transfer_Tab = SI4

        ' An EDIT_MODE value matching none of the four cases loads nothing and leaves the count
        ' label as it was.
        Select Case EDIT_MODE

            Case "DB_MODE"
                ' The working table is filled before the list is displayed and the count
                ' refreshed.
                ChargerTeamdansTableFormationTMP2_2013_OF1(SI4)
                AfficherListTeam2_2013_OF1(SI4)
                AfficherNbJoueurListTeam2()

            Case "OF_MODE"
                ' The source is matched by its display text. "[PES 2011] OF2" loads nothing, but
                ' the count is still refreshed after this block.
                Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
                    Case "[PES 2013] OF"
                        ChargerTeamdansTableFormationTMP2_2013_OF1(SI4)
                        AfficherListTeam2_2013_OF1(SI4)

                    Case "[PES 2013] OF2"
                        ChargerTeamdansTableFormationTMP2_2013_OF2(SI4)
                        AfficherListTeam2_2013_OF2(SI4)
                        Select Case CheckEdit_Lock_Lists.Checked
                            Case False

                            Case True
                                ' This runs only for the OF2 source. The filter is copied before
                                ' the team so that index_joueur_6 is applied to list 1 once its
                                ' filter matches list 2's. Setting SelectedIndex raises
                                ' ComboLST1's own SelectedIndexChanged when the value actually
                                ' changes.
                                ComboBox_Filter_1.SelectedIndex = index_joueur_7
                                ComboLST1.SelectedIndex = index_joueur_6
                        End Select

                    Case "[PES 2011] OF2"

                End Select
                AfficherNbJoueurListTeam2()

            ' Loads exactly as in DB_MODE.
            Case "KITSERVER_MODE"
                ChargerTeamdansTableFormationTMP2_2013_OF1(SI4)
                AfficherListTeam2_2013_OF1(SI4)
                AfficherNbJoueurListTeam2()

            ' Same source choice and list mirroring as OF_MODE.
            Case "OF_KITSERVER_MODE"
                Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
                    Case "[PES 2013] OF"
                        ChargerTeamdansTableFormationTMP2_2013_OF1(SI4)
                        AfficherListTeam2_2013_OF1(SI4)

                    Case "[PES 2013] OF2"
                        ChargerTeamdansTableFormationTMP2_2013_OF2(SI4)
                        AfficherListTeam2_2013_OF2(SI4)
                        Select Case CheckEdit_Lock_Lists.Checked
                            Case False

                            Case True
                                ComboBox_Filter_1.SelectedIndex = index_joueur_7
                                ComboLST1.SelectedIndex = index_joueur_6
                        End Select

                    Case "[PES 2011] OF2"

                End Select
                AfficherNbJoueurListTeam2()

        End Select

    End Sub
    ''' <summary>
    ''' Fills rows 0 to 31 of TableFormationTmp2_2013 for the team at row SI4 of Table_Teams_2013.
    ''' It takes line IDs, shirt numbers and player IDs from the decoded roster and numbers data,
    ''' then adds player details looked up by PlayerID.
    ''' </summary>
    Private Sub ChargerTeamdansTableFormationTMP2_2013_OF1(ByVal SI4 As Integer)

        Dim RosterID As Integer = Main_Form.Table_Teams_2013.Rows(SI4)("ID")
        ' An empty result means no roster entry for this team ID. The method then exits before
        ' touching the table, which keeps the previously loaded team. The same lookup runs again
        ' below, and its result is converted to an Integer index.
        If Find_Index_Rosters(RosterID) = "" Then Exit Sub

        Dim row_index As Integer = Find_Index_Rosters(RosterID)
        Dim vue As New DataView()
        Dim SI3 As Integer

        ' No case has a body, so this block changes nothing in any mode.
        Select Case EDIT_MODE
            Case "DB_MODE"
            Case "OF_MODE", "OF_KITSERVER_MODE", "KITSERVER_MODE"
        End Select

        'rosters
        rost13.RosterData = rosters_OF2013(row_index)
        'numbers
        numb13.NumberData = numbers_OF2013(row_index)

        'Formation
        For SI1 As Integer = 0 To 31

            ' Rows are only written, never added, so the table must already hold at least 32 rows.
            Main_Form.TableFormationTmp2_2013.Rows(SI1)("IDLigne") = SI1

        Next

        'numbers
        Main_Form.TableFormationTmp2_2013.Rows(0)("N°") = numb13.NPl1
        ' Row k receives slot k+1, so row 0 gets NPl1 and row 31 gets NPl32. Rosters and numbers
        ' both come from row_index, which keeps each shirt number with the player in the same
        ' slot.
        Main_Form.TableFormationTmp2_2013.Rows(1)("N°") = numb13.NPl2
        Main_Form.TableFormationTmp2_2013.Rows(2)("N°") = numb13.NPl3
        Main_Form.TableFormationTmp2_2013.Rows(3)("N°") = numb13.NPl4
        Main_Form.TableFormationTmp2_2013.Rows(4)("N°") = numb13.NPl5
        Main_Form.TableFormationTmp2_2013.Rows(5)("N°") = numb13.NPl6
        Main_Form.TableFormationTmp2_2013.Rows(6)("N°") = numb13.NPl7
        Main_Form.TableFormationTmp2_2013.Rows(7)("N°") = numb13.NPl8
        Main_Form.TableFormationTmp2_2013.Rows(8)("N°") = numb13.NPl9
        Main_Form.TableFormationTmp2_2013.Rows(9)("N°") = numb13.NPl10
        Main_Form.TableFormationTmp2_2013.Rows(10)("N°") = numb13.NPl11
        Main_Form.TableFormationTmp2_2013.Rows(11)("N°") = numb13.NPl12
        Main_Form.TableFormationTmp2_2013.Rows(12)("N°") = numb13.NPl13
        Main_Form.TableFormationTmp2_2013.Rows(13)("N°") = numb13.NPl14
        Main_Form.TableFormationTmp2_2013.Rows(14)("N°") = numb13.NPl15
        Main_Form.TableFormationTmp2_2013.Rows(15)("N°") = numb13.NPl16
        Main_Form.TableFormationTmp2_2013.Rows(16)("N°") = numb13.NPl17
        Main_Form.TableFormationTmp2_2013.Rows(17)("N°") = numb13.NPl18
        Main_Form.TableFormationTmp2_2013.Rows(18)("N°") = numb13.NPl19
        Main_Form.TableFormationTmp2_2013.Rows(19)("N°") = numb13.NPl20
        Main_Form.TableFormationTmp2_2013.Rows(20)("N°") = numb13.NPl21
        Main_Form.TableFormationTmp2_2013.Rows(21)("N°") = numb13.NPl22
        Main_Form.TableFormationTmp2_2013.Rows(22)("N°") = numb13.NPl23
        Main_Form.TableFormationTmp2_2013.Rows(23)("N°") = numb13.NPl24
        Main_Form.TableFormationTmp2_2013.Rows(24)("N°") = numb13.NPl25
        Main_Form.TableFormationTmp2_2013.Rows(25)("N°") = numb13.NPl26
        Main_Form.TableFormationTmp2_2013.Rows(26)("N°") = numb13.NPl27
        Main_Form.TableFormationTmp2_2013.Rows(27)("N°") = numb13.NPl28
        Main_Form.TableFormationTmp2_2013.Rows(28)("N°") = numb13.NPl29
        Main_Form.TableFormationTmp2_2013.Rows(29)("N°") = numb13.NPl30
        Main_Form.TableFormationTmp2_2013.Rows(30)("N°") = numb13.NPl31
        Main_Form.TableFormationTmp2_2013.Rows(31)("N°") = numb13.NPl32
        'rosters
        Main_Form.TableFormationTmp2_2013.Rows(0)("IDJoueur") = rost13.Pl1
        ' Same slot mapping as the numbers: row 0 gets Pl1 and row 31 gets Pl32. These IDs must be
        ' in place before the lookup loop, because it searches by them.
        Main_Form.TableFormationTmp2_2013.Rows(1)("IDJoueur") = rost13.Pl2
        Main_Form.TableFormationTmp2_2013.Rows(2)("IDJoueur") = rost13.Pl3
        Main_Form.TableFormationTmp2_2013.Rows(3)("IDJoueur") = rost13.Pl4
        Main_Form.TableFormationTmp2_2013.Rows(4)("IDJoueur") = rost13.Pl5
        Main_Form.TableFormationTmp2_2013.Rows(5)("IDJoueur") = rost13.Pl6
        Main_Form.TableFormationTmp2_2013.Rows(6)("IDJoueur") = rost13.Pl7
        Main_Form.TableFormationTmp2_2013.Rows(7)("IDJoueur") = rost13.Pl8
        Main_Form.TableFormationTmp2_2013.Rows(8)("IDJoueur") = rost13.Pl9
        Main_Form.TableFormationTmp2_2013.Rows(9)("IDJoueur") = rost13.Pl10
        Main_Form.TableFormationTmp2_2013.Rows(10)("IDJoueur") = rost13.Pl11
        Main_Form.TableFormationTmp2_2013.Rows(11)("IDJoueur") = rost13.Pl12
        Main_Form.TableFormationTmp2_2013.Rows(12)("IDJoueur") = rost13.Pl13
        Main_Form.TableFormationTmp2_2013.Rows(13)("IDJoueur") = rost13.Pl14
        Main_Form.TableFormationTmp2_2013.Rows(14)("IDJoueur") = rost13.Pl15
        Main_Form.TableFormationTmp2_2013.Rows(15)("IDJoueur") = rost13.Pl16
        Main_Form.TableFormationTmp2_2013.Rows(16)("IDJoueur") = rost13.Pl17
        Main_Form.TableFormationTmp2_2013.Rows(17)("IDJoueur") = rost13.Pl18
        Main_Form.TableFormationTmp2_2013.Rows(18)("IDJoueur") = rost13.Pl19
        Main_Form.TableFormationTmp2_2013.Rows(19)("IDJoueur") = rost13.Pl20
        Main_Form.TableFormationTmp2_2013.Rows(20)("IDJoueur") = rost13.Pl21
        Main_Form.TableFormationTmp2_2013.Rows(21)("IDJoueur") = rost13.Pl22
        Main_Form.TableFormationTmp2_2013.Rows(22)("IDJoueur") = rost13.Pl23
        Main_Form.TableFormationTmp2_2013.Rows(23)("IDJoueur") = rost13.Pl24
        Main_Form.TableFormationTmp2_2013.Rows(24)("IDJoueur") = rost13.Pl25
        Main_Form.TableFormationTmp2_2013.Rows(25)("IDJoueur") = rost13.Pl26
        Main_Form.TableFormationTmp2_2013.Rows(26)("IDJoueur") = rost13.Pl27
        Main_Form.TableFormationTmp2_2013.Rows(27)("IDJoueur") = rost13.Pl28
        Main_Form.TableFormationTmp2_2013.Rows(28)("IDJoueur") = rost13.Pl29
        Main_Form.TableFormationTmp2_2013.Rows(29)("IDJoueur") = rost13.Pl30
        Main_Form.TableFormationTmp2_2013.Rows(30)("IDJoueur") = rost13.Pl31
        Main_Form.TableFormationTmp2_2013.Rows(31)("IDJoueur") = rost13.Pl32

        ' The view wraps Table_Players_2013 so it can be searched by PlayerID.
        vue.Table = Main_Form.Table_Players_2013

        For SI1 As Integer = 0 To 31
            ' Find needs Sort to name the search column. It is set on each pass, but the value
            ' never changes.
            vue.Sort = "PlayerID"
            ' DataView.Find only searches the column named in Sort and returns -1 when no PlayerID
            ' matches. In that case Index gets 0 and Nom "", as an empty slot, and PositionEnre and
            ' the rating columns of that row keep whatever the previous team left there.
            SI3 = vue.Find(Main_Form.TableFormationTmp2_2013.Rows(SI1)("IDJoueur"))
            If SI3 >= 0 Then
                ' Values are written as strings through ToString, whatever the type of the source
                ' column.
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("Index") = vue(SI3)("Index").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("PositionEnre") = vue(SI3)("Positionenregistree").ToString


                ' The fourteen position ratings, GK through CF, are copied one column each under
                ' the same name.
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("GK") = vue(SI3)("GK").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("SW") = vue(SI3)("SW").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("CB") = vue(SI3)("CB").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("LB") = vue(SI3)("LB").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("RB") = vue(SI3)("RB").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("DMF") = vue(SI3)("DMF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("CMF") = vue(SI3)("CMF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("LMF") = vue(SI3)("LMF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("RMF") = vue(SI3)("RMF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("AMF") = vue(SI3)("AMF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("LWF") = vue(SI3)("LWF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("RWF") = vue(SI3)("RWF").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("SS") = vue(SI3)("SS").ToString
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("CF") = vue(SI3)("CF").ToString
            Else
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("Index") = 0
                Main_Form.TableFormationTmp2_2013.Rows(SI1)("Nom") = ""
            End If
        Next SI1

        'dins Tableformationtmp
    End Sub
    ''' <summary>
    ''' Decodes formation record number index from Formations_Data_OF2013 and writes it into rows 0
    ''' to 10 of TableFormationTmp2_2013. It writes coordinates, assigned positions and the
    ''' team-wide set-piece, captain and game-plan values.
    ''' </summary>
    Private Sub Lire_Formation2_Data_DB_2013_OF1(ByVal index As Integer)

        'Contenu formation2

        ReDim formation_OF2013(index)(131)
        ' Each record is 132 bytes, so record index starts at byte 132 * index. For example, index
        ' 3 copies bytes 396 to 527. BlockCopy raises an exception if the source is shorter than
        ' 132 * (index + 1) bytes.
        System.Buffer.BlockCopy(Formations_Data_OF2013, 132 * index, formation_OF2013(index), 0, 132)
        ' form13_DB reads its position and set-piece properties from this byte array.
        form13_DB.formationData = formation_OF2013(index)

        ' Only rows 1 to 10 receive X and Y, from PlayerPosition2X to PlayerPosition11X. Row 0
        ' gets no coordinates, only its named position below.
        Main_Form.TableFormationTmp2_2013.Rows(1)("PlayerPositionX") = form13_DB.PlayerPosition2X
        Main_Form.TableFormationTmp2_2013.Rows(2)("PlayerPositionX") = form13_DB.PlayerPosition3X
        Main_Form.TableFormationTmp2_2013.Rows(3)("PlayerPositionX") = form13_DB.PlayerPosition4X
        Main_Form.TableFormationTmp2_2013.Rows(4)("PlayerPositionX") = form13_DB.PlayerPosition5X
        Main_Form.TableFormationTmp2_2013.Rows(5)("PlayerPositionX") = form13_DB.PlayerPosition6X
        Main_Form.TableFormationTmp2_2013.Rows(6)("PlayerPositionX") = form13_DB.PlayerPosition7X
        Main_Form.TableFormationTmp2_2013.Rows(7)("PlayerPositionX") = form13_DB.PlayerPosition8X
        Main_Form.TableFormationTmp2_2013.Rows(8)("PlayerPositionX") = form13_DB.PlayerPosition9X
        Main_Form.TableFormationTmp2_2013.Rows(9)("PlayerPositionX") = form13_DB.PlayerPosition10X
        Main_Form.TableFormationTmp2_2013.Rows(10)("PlayerPositionX") = form13_DB.PlayerPosition11X

        Main_Form.TableFormationTmp2_2013.Rows(1)("PlayerPositionY") = form13_DB.PlayerPosition2Y
        Main_Form.TableFormationTmp2_2013.Rows(2)("PlayerPositionY") = form13_DB.PlayerPosition3Y
        Main_Form.TableFormationTmp2_2013.Rows(3)("PlayerPositionY") = form13_DB.PlayerPosition4Y
        Main_Form.TableFormationTmp2_2013.Rows(4)("PlayerPositionY") = form13_DB.PlayerPosition5Y
        Main_Form.TableFormationTmp2_2013.Rows(5)("PlayerPositionY") = form13_DB.PlayerPosition6Y
        Main_Form.TableFormationTmp2_2013.Rows(6)("PlayerPositionY") = form13_DB.PlayerPosition7Y
        Main_Form.TableFormationTmp2_2013.Rows(7)("PlayerPositionY") = form13_DB.PlayerPosition8Y
        Main_Form.TableFormationTmp2_2013.Rows(8)("PlayerPositionY") = form13_DB.PlayerPosition9Y
        Main_Form.TableFormationTmp2_2013.Rows(9)("PlayerPositionY") = form13_DB.PlayerPosition10Y
        Main_Form.TableFormationTmp2_2013.Rows(10)("PlayerPositionY") = form13_DB.PlayerPosition11Y

        ' Row 0 takes the goalkeeper position. Rows 1 to 10 take PlayerPosition2 to
        ' PlayerPosition11.
        Main_Form.TableFormationTmp2_2013.Rows(0)("PlayerPosition") = form13_DB.PlayerPositionGK
        Main_Form.TableFormationTmp2_2013.Rows(1)("PlayerPosition") = form13_DB.PlayerPosition2
        Main_Form.TableFormationTmp2_2013.Rows(2)("PlayerPosition") = form13_DB.PlayerPosition3
        Main_Form.TableFormationTmp2_2013.Rows(3)("PlayerPosition") = form13_DB.PlayerPosition4
        Main_Form.TableFormationTmp2_2013.Rows(4)("PlayerPosition") = form13_DB.PlayerPosition5
        Main_Form.TableFormationTmp2_2013.Rows(5)("PlayerPosition") = form13_DB.PlayerPosition6
        Main_Form.TableFormationTmp2_2013.Rows(6)("PlayerPosition") = form13_DB.PlayerPosition7
        Main_Form.TableFormationTmp2_2013.Rows(7)("PlayerPosition") = form13_DB.PlayerPosition8
        Main_Form.TableFormationTmp2_2013.Rows(8)("PlayerPosition") = form13_DB.PlayerPosition9
        Main_Form.TableFormationTmp2_2013.Rows(9)("PlayerPosition") = form13_DB.PlayerPosition10
        Main_Form.TableFormationTmp2_2013.Rows(10)("PlayerPosition") = form13_DB.PlayerPosition11

        ' Free kicks, corners, penalties, captain and the four game-plan values apply to the whole
        ' team, so they are stored on row 0 only.
        Main_Form.TableFormationTmp2_2013.Rows(0)("FKL") = form13_DB.FKL
        Main_Form.TableFormationTmp2_2013.Rows(0)("FKS") = form13_DB.FKS
        Main_Form.TableFormationTmp2_2013.Rows(0)("FK2") = form13_DB.FK2
        Main_Form.TableFormationTmp2_2013.Rows(0)("CKL") = form13_DB.CKL
        Main_Form.TableFormationTmp2_2013.Rows(0)("CKR") = form13_DB.CKR
        Main_Form.TableFormationTmp2_2013.Rows(0)("Pen") = form13_DB.Penalties
        Main_Form.TableFormationTmp2_2013.Rows(0)("Cap") = form13_DB.Capitaine
        Main_Form.TableFormationTmp2_2013.Rows(0)("GamePlanB") = form13_DB.ModifierPlanJeuB
        Main_Form.TableFormationTmp2_2013.Rows(0)("GamePlanA") = form13_DB.ModifierPlanJeuA
        Main_Form.TableFormationTmp2_2013.Rows(0)("GamePlanY") = form13_DB.ModifierPlanJeuY
        Main_Form.TableFormationTmp2_2013.Rows(0)("GamePlanX") = form13_DB.ModifierPlanJeuX

    End Sub

End Class
