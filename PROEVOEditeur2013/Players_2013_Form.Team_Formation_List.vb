' Moves one team's 32-slot squad between the in-memory roster and shirt-number arrays and the
' TableFormationListPlayer_2013 grid on Main_Form. Both routines pick the team by its position in
' dvTeam and turn its ID into a slot index with Find_Index_Rosters. They do nothing when that
' lookup returns an empty string. Loading copies 32 shirt numbers and 32 player IDs into table
' rows 0 to 31, then fills each row's Index from Table_Players_2013. Saving reads those two
' columns back through rost13 and numb13 and copies the slot's roster and number arrays into
' Rosters_Numbers_Data_OF2013, so the table needs at least 32 rows before either routine runs.
Imports PROEVOEditeur2013.PES2013Lib
Imports PROEVOEditeur2013.Player_Functions
Imports Bass.Net
Imports PROEVOEditeur2013.Teams_Decode
Imports PROEVOEditeur2013.Stadium_Functions
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports zlib
Imports PROEVOEditeur2013.QuickReseauHTTP
Imports System.Security.Cryptography
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the shared formation table with the squad of the team at position SI4 in dvTeam, then
    ''' resolves each listed player ID to the player's Index in Table_Players_2013 so the rows can
    ''' be tied back to player records.
    ''' </summary>
    Private Sub ChargerTeamdansTableFormationListPlayer(ByVal SI4 As Integer)

        ' SI4 is a row position in dvTeam, so the team it selects depends on that view's current
        ' sort and filter.
        Dim TeamID As Integer = Me.dvTeam(SI4)("ID")
        Dim Index As String = Find_Index_Rosters(TeamID)
        ' An empty result means the team has no roster slot; the table is then left untouched and
        ' still shows whatever was loaded before.
        If Index = "" Then

        Else

            ' The same lookup is repeated and narrowed to Integer implicitly; the value indexes
            ' the parallel rosters_OF2013 and numbers_OF2013 arrays, so slot i4 in one belongs
            ' with slot i4 in the other.
            Dim i4 As Integer = Find_Index_Rosters(TeamID)
            ' rost13 and numb13 are form-level objects shared with the save routine, so each
            ' routine assigns slot i4's data to them before using their Pl and NPl members.
            rost13.RosterData = rosters_OF2013(i4)
            numb13.NumberData = numbers_OF2013(i4)

            ' Row n receives member NPl(n+1): row 0 is slot 1 and row 31 is slot 32. IDJoueur and
            ' the save routine use the same mapping, and Rows(31) throws if the table holds fewer
            ' than 32 rows.
            Main_Form.TableFormationListPlayer_2013.Rows(0)("N°") = numb13.NPl1
            Main_Form.TableFormationListPlayer_2013.Rows(1)("N°") = numb13.NPl2
            Main_Form.TableFormationListPlayer_2013.Rows(2)("N°") = numb13.NPl3
            Main_Form.TableFormationListPlayer_2013.Rows(3)("N°") = numb13.NPl4
            Main_Form.TableFormationListPlayer_2013.Rows(4)("N°") = numb13.NPl5
            Main_Form.TableFormationListPlayer_2013.Rows(5)("N°") = numb13.NPl6
            Main_Form.TableFormationListPlayer_2013.Rows(6)("N°") = numb13.NPl7
            Main_Form.TableFormationListPlayer_2013.Rows(7)("N°") = numb13.NPl8
            Main_Form.TableFormationListPlayer_2013.Rows(8)("N°") = numb13.NPl9
            Main_Form.TableFormationListPlayer_2013.Rows(9)("N°") = numb13.NPl10
            Main_Form.TableFormationListPlayer_2013.Rows(10)("N°") = numb13.NPl11
            Main_Form.TableFormationListPlayer_2013.Rows(11)("N°") = numb13.NPl12
            Main_Form.TableFormationListPlayer_2013.Rows(12)("N°") = numb13.NPl13
            Main_Form.TableFormationListPlayer_2013.Rows(13)("N°") = numb13.NPl14
            Main_Form.TableFormationListPlayer_2013.Rows(14)("N°") = numb13.NPl15
            Main_Form.TableFormationListPlayer_2013.Rows(15)("N°") = numb13.NPl16
            Main_Form.TableFormationListPlayer_2013.Rows(16)("N°") = numb13.NPl17
            Main_Form.TableFormationListPlayer_2013.Rows(17)("N°") = numb13.NPl18
            Main_Form.TableFormationListPlayer_2013.Rows(18)("N°") = numb13.NPl19
            Main_Form.TableFormationListPlayer_2013.Rows(19)("N°") = numb13.NPl20
            Main_Form.TableFormationListPlayer_2013.Rows(20)("N°") = numb13.NPl21
            Main_Form.TableFormationListPlayer_2013.Rows(21)("N°") = numb13.NPl22
            Main_Form.TableFormationListPlayer_2013.Rows(22)("N°") = numb13.NPl23
            Main_Form.TableFormationListPlayer_2013.Rows(23)("N°") = numb13.NPl24
            Main_Form.TableFormationListPlayer_2013.Rows(24)("N°") = numb13.NPl25
            Main_Form.TableFormationListPlayer_2013.Rows(25)("N°") = numb13.NPl26
            Main_Form.TableFormationListPlayer_2013.Rows(26)("N°") = numb13.NPl27
            Main_Form.TableFormationListPlayer_2013.Rows(27)("N°") = numb13.NPl28
            Main_Form.TableFormationListPlayer_2013.Rows(28)("N°") = numb13.NPl29
            Main_Form.TableFormationListPlayer_2013.Rows(29)("N°") = numb13.NPl30
            Main_Form.TableFormationListPlayer_2013.Rows(30)("N°") = numb13.NPl31
            Main_Form.TableFormationListPlayer_2013.Rows(31)("N°") = numb13.NPl32

            ' Player IDs are written before the lookup loop below because that loop reads them
            ' back from the table rather than from rost13.
            Main_Form.TableFormationListPlayer_2013.Rows(0)("IDJoueur") = (rost13.Pl1)
            Main_Form.TableFormationListPlayer_2013.Rows(1)("IDJoueur") = (rost13.Pl2)
            Main_Form.TableFormationListPlayer_2013.Rows(2)("IDJoueur") = (rost13.Pl3)
            Main_Form.TableFormationListPlayer_2013.Rows(3)("IDJoueur") = (rost13.Pl4)
            Main_Form.TableFormationListPlayer_2013.Rows(4)("IDJoueur") = (rost13.Pl5)
            Main_Form.TableFormationListPlayer_2013.Rows(5)("IDJoueur") = (rost13.Pl6)
            Main_Form.TableFormationListPlayer_2013.Rows(6)("IDJoueur") = (rost13.Pl7)
            Main_Form.TableFormationListPlayer_2013.Rows(7)("IDJoueur") = (rost13.Pl8)
            Main_Form.TableFormationListPlayer_2013.Rows(8)("IDJoueur") = (rost13.Pl9)
            Main_Form.TableFormationListPlayer_2013.Rows(9)("IDJoueur") = (rost13.Pl10)
            Main_Form.TableFormationListPlayer_2013.Rows(10)("IDJoueur") = (rost13.Pl11)
            Main_Form.TableFormationListPlayer_2013.Rows(11)("IDJoueur") = (rost13.Pl12)
            Main_Form.TableFormationListPlayer_2013.Rows(12)("IDJoueur") = (rost13.Pl13)
            Main_Form.TableFormationListPlayer_2013.Rows(13)("IDJoueur") = (rost13.Pl14)
            Main_Form.TableFormationListPlayer_2013.Rows(14)("IDJoueur") = (rost13.Pl15)
            Main_Form.TableFormationListPlayer_2013.Rows(15)("IDJoueur") = (rost13.Pl16)
            Main_Form.TableFormationListPlayer_2013.Rows(16)("IDJoueur") = (rost13.Pl17)
            Main_Form.TableFormationListPlayer_2013.Rows(17)("IDJoueur") = (rost13.Pl18)
            Main_Form.TableFormationListPlayer_2013.Rows(18)("IDJoueur") = (rost13.Pl19)
            Main_Form.TableFormationListPlayer_2013.Rows(19)("IDJoueur") = (rost13.Pl20)
            Main_Form.TableFormationListPlayer_2013.Rows(20)("IDJoueur") = (rost13.Pl21)
            Main_Form.TableFormationListPlayer_2013.Rows(21)("IDJoueur") = (rost13.Pl22)
            Main_Form.TableFormationListPlayer_2013.Rows(22)("IDJoueur") = (rost13.Pl23)
            Main_Form.TableFormationListPlayer_2013.Rows(23)("IDJoueur") = (rost13.Pl24)
            Main_Form.TableFormationListPlayer_2013.Rows(24)("IDJoueur") = (rost13.Pl25)
            Main_Form.TableFormationListPlayer_2013.Rows(25)("IDJoueur") = (rost13.Pl26)
            Main_Form.TableFormationListPlayer_2013.Rows(26)("IDJoueur") = (rost13.Pl27)
            Main_Form.TableFormationListPlayer_2013.Rows(27)("IDJoueur") = (rost13.Pl28)
            Main_Form.TableFormationListPlayer_2013.Rows(28)("IDJoueur") = (rost13.Pl29)
            Main_Form.TableFormationListPlayer_2013.Rows(29)("IDJoueur") = (rost13.Pl30)
            Main_Form.TableFormationListPlayer_2013.Rows(30)("IDJoueur") = (rost13.Pl31)
            Main_Form.TableFormationListPlayer_2013.Rows(31)("IDJoueur") = (rost13.Pl32)

            Dim inc As Integer
            ' The view covers all of Table_Players_2013 with no row filter, so Find can match any
            ' player in the table.
            Dim dv As New DataView
            dv.Table = Main_Form.Table_Players_2013
            Dim i7 As Integer
            Dim IndexPlayer As String
            inc = 0
            ' Do...Loop Until runs the body before testing, so inc takes the values 0 through 31,
            ' giving one pass per table row.
            Do
                ' DataView.Find searches on the Sort column, so with PlayerID as the key it
                ' matches the row's IDJoueur against PlayerID and returns the view position, or -1
                ' when nothing matches.
                dv.Sort = "PlayerID"
                i7 = dv.Find(Main_Form.TableFormationListPlayer_2013.Rows(inc)("IDJoueur"))
                ' When no player has the ID, the row's Index cell is not written and keeps its
                ' earlier value.
                If i7 >= 0 Then
                    ' The Index is stored as text, so a player whose Index column holds 57 puts
                    ' "57" into the row.
                    IndexPlayer = dv(i7)("Index").ToString
                    Main_Form.TableFormationListPlayer_2013.Rows(inc)("Index") = IndexPlayer
                End If

                ' Incrementing after the lookup means the test inc > 31 stops the loop right after
                ' row 31 is processed.
                inc = inc + 1
            Loop Until inc > 31

        End If

    End Sub
    ''' <summary>
    ''' Reverse of the load routine: takes the N° and IDJoueur columns of table rows 0 to 31 for the
    ''' team at position SI4 in dvTeam and writes that team's slot into the combined
    ''' roster-and-number buffer. The Index column is not read back.
    ''' </summary>
    Private Sub SaveTeamdansTableFormationListPlayer(ByVal SI4 As Integer)

        ' Uses the same team selection as the load routine, so SI4 must point at the team whose
        ' table contents are being saved.
        Dim TeamID As Integer = Me.dvTeam(SI4)("ID")
        Dim Index As String = Find_Index_Rosters(TeamID)
        ' Leaves before any array or buffer is touched when the team has no roster slot.
        If Index = "" Then
            Exit Sub
        End If

        Dim i4 As Integer = Find_Index_Rosters(TeamID)
        ' rost13 and numb13 are pointed at slot i4 before the table values are assigned, in the
        ' same order the load routine uses.
        rost13.RosterData = rosters_OF2013(i4)
        numb13.NumberData = numbers_OF2013(i4)

        ' Row n maps back to NPl(n+1), mirroring the load, so a number edited in row 0 lands in
        ' slot 1.
        numb13.NPl1 = Main_Form.TableFormationListPlayer_2013.Rows(0)("N°")
        numb13.NPl2 = Main_Form.TableFormationListPlayer_2013.Rows(1)("N°")
        numb13.NPl3 = Main_Form.TableFormationListPlayer_2013.Rows(2)("N°")
        numb13.NPl4 = Main_Form.TableFormationListPlayer_2013.Rows(3)("N°")
        numb13.NPl5 = Main_Form.TableFormationListPlayer_2013.Rows(4)("N°")
        numb13.NPl6 = Main_Form.TableFormationListPlayer_2013.Rows(5)("N°")
        numb13.NPl7 = Main_Form.TableFormationListPlayer_2013.Rows(6)("N°")
        numb13.NPl8 = Main_Form.TableFormationListPlayer_2013.Rows(7)("N°")
        numb13.NPl9 = Main_Form.TableFormationListPlayer_2013.Rows(8)("N°")
        numb13.NPl10 = Main_Form.TableFormationListPlayer_2013.Rows(9)("N°")
        numb13.NPl11 = Main_Form.TableFormationListPlayer_2013.Rows(10)("N°")
        numb13.NPl12 = Main_Form.TableFormationListPlayer_2013.Rows(11)("N°")
        numb13.NPl13 = Main_Form.TableFormationListPlayer_2013.Rows(12)("N°")
        numb13.NPl14 = Main_Form.TableFormationListPlayer_2013.Rows(13)("N°")
        numb13.NPl15 = Main_Form.TableFormationListPlayer_2013.Rows(14)("N°")
        numb13.NPl16 = Main_Form.TableFormationListPlayer_2013.Rows(15)("N°")
        numb13.NPl17 = Main_Form.TableFormationListPlayer_2013.Rows(16)("N°")
        numb13.NPl18 = Main_Form.TableFormationListPlayer_2013.Rows(17)("N°")
        numb13.NPl19 = Main_Form.TableFormationListPlayer_2013.Rows(18)("N°")
        numb13.NPl20 = Main_Form.TableFormationListPlayer_2013.Rows(19)("N°")
        numb13.NPl21 = Main_Form.TableFormationListPlayer_2013.Rows(20)("N°")
        numb13.NPl22 = Main_Form.TableFormationListPlayer_2013.Rows(21)("N°")
        numb13.NPl23 = Main_Form.TableFormationListPlayer_2013.Rows(22)("N°")
        numb13.NPl24 = Main_Form.TableFormationListPlayer_2013.Rows(23)("N°")
        numb13.NPl25 = Main_Form.TableFormationListPlayer_2013.Rows(24)("N°")
        numb13.NPl26 = Main_Form.TableFormationListPlayer_2013.Rows(25)("N°")
        numb13.NPl27 = Main_Form.TableFormationListPlayer_2013.Rows(26)("N°")
        numb13.NPl28 = Main_Form.TableFormationListPlayer_2013.Rows(27)("N°")
        numb13.NPl29 = Main_Form.TableFormationListPlayer_2013.Rows(28)("N°")
        numb13.NPl30 = Main_Form.TableFormationListPlayer_2013.Rows(29)("N°")
        numb13.NPl31 = Main_Form.TableFormationListPlayer_2013.Rows(30)("N°")
        numb13.NPl32 = Main_Form.TableFormationListPlayer_2013.Rows(31)("N°")

        ' Player IDs follow the same row-to-slot mapping: row 31 goes to Pl32.
        rost13.Pl1 = (Main_Form.TableFormationListPlayer_2013.Rows(0)("IDJoueur"))
        rost13.Pl2 = (Main_Form.TableFormationListPlayer_2013.Rows(1)("IDJoueur"))
        rost13.Pl3 = (Main_Form.TableFormationListPlayer_2013.Rows(2)("IDJoueur"))
        rost13.Pl4 = (Main_Form.TableFormationListPlayer_2013.Rows(3)("IDJoueur"))
        rost13.Pl5 = (Main_Form.TableFormationListPlayer_2013.Rows(4)("IDJoueur"))
        rost13.Pl6 = (Main_Form.TableFormationListPlayer_2013.Rows(5)("IDJoueur"))
        rost13.Pl7 = (Main_Form.TableFormationListPlayer_2013.Rows(6)("IDJoueur"))
        rost13.Pl8 = (Main_Form.TableFormationListPlayer_2013.Rows(7)("IDJoueur"))
        rost13.Pl9 = (Main_Form.TableFormationListPlayer_2013.Rows(8)("IDJoueur"))
        rost13.Pl10 = (Main_Form.TableFormationListPlayer_2013.Rows(9)("IDJoueur"))
        rost13.Pl11 = (Main_Form.TableFormationListPlayer_2013.Rows(10)("IDJoueur"))
        rost13.Pl12 = (Main_Form.TableFormationListPlayer_2013.Rows(11)("IDJoueur"))
        rost13.Pl13 = (Main_Form.TableFormationListPlayer_2013.Rows(12)("IDJoueur"))
        rost13.Pl14 = (Main_Form.TableFormationListPlayer_2013.Rows(13)("IDJoueur"))
        rost13.Pl15 = (Main_Form.TableFormationListPlayer_2013.Rows(14)("IDJoueur"))
        rost13.Pl16 = (Main_Form.TableFormationListPlayer_2013.Rows(15)("IDJoueur"))
        rost13.Pl17 = (Main_Form.TableFormationListPlayer_2013.Rows(16)("IDJoueur"))
        rost13.Pl18 = (Main_Form.TableFormationListPlayer_2013.Rows(17)("IDJoueur"))
        rost13.Pl19 = (Main_Form.TableFormationListPlayer_2013.Rows(18)("IDJoueur"))
        rost13.Pl20 = (Main_Form.TableFormationListPlayer_2013.Rows(19)("IDJoueur"))
        rost13.Pl21 = (Main_Form.TableFormationListPlayer_2013.Rows(20)("IDJoueur"))
        rost13.Pl22 = (Main_Form.TableFormationListPlayer_2013.Rows(21)("IDJoueur"))
        rost13.Pl23 = (Main_Form.TableFormationListPlayer_2013.Rows(22)("IDJoueur"))
        rost13.Pl24 = (Main_Form.TableFormationListPlayer_2013.Rows(23)("IDJoueur"))
        rost13.Pl25 = (Main_Form.TableFormationListPlayer_2013.Rows(24)("IDJoueur"))
        rost13.Pl26 = (Main_Form.TableFormationListPlayer_2013.Rows(25)("IDJoueur"))
        rost13.Pl27 = (Main_Form.TableFormationListPlayer_2013.Rows(26)("IDJoueur"))
        rost13.Pl28 = (Main_Form.TableFormationListPlayer_2013.Rows(27)("IDJoueur"))
        rost13.Pl29 = (Main_Form.TableFormationListPlayer_2013.Rows(28)("IDJoueur"))
        rost13.Pl30 = (Main_Form.TableFormationListPlayer_2013.Rows(29)("IDJoueur"))
        rost13.Pl31 = (Main_Form.TableFormationListPlayer_2013.Rows(30)("IDJoueur"))
        rost13.Pl32 = (Main_Form.TableFormationListPlayer_2013.Rows(31)("IDJoueur"))

        ' The combined buffer starts with a header of Data_IDTeam_Rosters_Numbers_Lenght_2013
        ' bytes, followed by one record of Data_Rosters_Numbers_Lenght_2013 bytes per slot. Roster
        ' bytes go at the start of record i4, so for i4 = 2 they start at header + 2 × record
        ' length.
        System.Buffer.BlockCopy(rosters_OF2013(i4), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * i4, Data_Rosters_Lenght_2013)
        ' Shirt numbers follow the roster inside the same record, so their offset adds
        ' Data_Rosters_Lenght_2013. For i4 = 2 that is header + roster length + 2 × record length,
        ' and Data_Numbers_Lenght_2013 bytes are copied.
        System.Buffer.BlockCopy(numbers_OF2013(i4), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * i4, Data_Numbers_Lenght_2013)

    End Sub

End Class
