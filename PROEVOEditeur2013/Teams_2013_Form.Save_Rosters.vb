' Copies the formation being edited in Main_Form.TableFormationTmp_2013 into one team's roster
' slot, then into the combined buffer Rosters_Numbers_Data_OF2013. Both procedures run the same
' sequence. They attach rost13 and numb13 to the slot's arrays in rosters_OF2013 and
' numbers_OF2013, write 32 shirt numbers from column "N°" and 32 player IDs from column
' "IDJoueur", then block-copy the two arrays into the combined buffer. Save_Rosters_Data_DB takes
' the slot index directly. Save_Rosters_Data_OF starts from a row of Main_Form.Table_Teams_2013
' and finds the slot from that team's ID. The formation table is shared state and must hold at
' least 32 rows.
Imports PROEVOEditeur2013.Parametres_2013
Imports PROEVOEditeur2013.Parametres_Generaux
Imports PROEVOEditeur2013.Parametres_Branding

Partial Public Class Teams_2013_Form
    Inherits Form

#Region "Procédures"
    ''' <summary>
    ''' Writes the current formation into roster slot index and refreshes that slot's bytes in the
    ''' combined buffer. index must be a valid position in both rosters_OF2013 and numbers_OF2013,
    ''' or the array access and the block copies fail.
    ''' </summary>
    Private Sub Save_Rosters_Data_DB(ByVal index As Integer)
        ' Attach both helpers to this slot's arrays before any setter runs, so that the player
        ' writes below go to this slot and not to whichever slot was attached last.
        rost13.RosterData = rosters_OF2013(index)
        numb13.NumberData = numbers_OF2013(index)
        ' Row r of the formation table fills position r+1, so row 0 goes to NPl1 and row 31 goes
        ' to NPl32. If the table has fewer than 32 rows, Rows(n) throws partway through and leaves
        ' the slot half-updated. Each Item value is an Object that is converted implicitly to the
        ' property's type.
        numb13.NPl1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("N°")
        numb13.NPl2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("N°")
        numb13.NPl3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("N°")
        numb13.NPl4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("N°")
        numb13.NPl5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("N°")
        numb13.NPl6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("N°")
        numb13.NPl7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("N°")
        numb13.NPl8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("N°")
        numb13.NPl9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("N°")
        numb13.NPl10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("N°")
        numb13.NPl11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("N°")
        numb13.NPl12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("N°")
        numb13.NPl13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("N°")
        numb13.NPl14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("N°")
        numb13.NPl15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("N°")
        numb13.NPl16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("N°")
        numb13.NPl17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("N°")
        numb13.NPl18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("N°")
        numb13.NPl19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("N°")
        numb13.NPl20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("N°")
        numb13.NPl21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("N°")
        numb13.NPl22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("N°")
        numb13.NPl23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("N°")
        numb13.NPl24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("N°")
        numb13.NPl25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("N°")
        numb13.NPl26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("N°")
        numb13.NPl27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("N°")
        numb13.NPl28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("N°")
        numb13.NPl29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("N°")
        numb13.NPl30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("N°")
        numb13.NPl31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("N°")
        numb13.NPl32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("N°")
        ' Player IDs use the same row-to-position mapping as the numbers. For example, the player
        ' in row 11 gets Pl12, and the number in that same row went to NPl12, so a row's ID and
        ' number stay paired.
        rost13.Pl1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("IDJoueur")
        rost13.Pl2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("IDJoueur")
        rost13.Pl3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("IDJoueur")
        rost13.Pl4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("IDJoueur")
        rost13.Pl5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("IDJoueur")
        rost13.Pl6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("IDJoueur")
        rost13.Pl7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("IDJoueur")
        rost13.Pl8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("IDJoueur")
        rost13.Pl9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("IDJoueur")
        rost13.Pl10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("IDJoueur")
        rost13.Pl11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("IDJoueur")
        rost13.Pl12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("IDJoueur")
        rost13.Pl13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("IDJoueur")
        rost13.Pl14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("IDJoueur")
        rost13.Pl15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("IDJoueur")
        rost13.Pl16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("IDJoueur")
        rost13.Pl17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("IDJoueur")
        rost13.Pl18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("IDJoueur")
        rost13.Pl19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("IDJoueur")
        rost13.Pl20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("IDJoueur")
        rost13.Pl21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("IDJoueur")
        rost13.Pl22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("IDJoueur")
        rost13.Pl23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("IDJoueur")
        rost13.Pl24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("IDJoueur")
        rost13.Pl25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("IDJoueur")
        rost13.Pl26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("IDJoueur")
        rost13.Pl27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("IDJoueur")
        rost13.Pl28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("IDJoueur")
        rost13.Pl29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("IDJoueur")
        rost13.Pl30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("IDJoueur")
        rost13.Pl31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("IDJoueur")
        rost13.Pl32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("IDJoueur")
        ' BlockCopy reads rosters_OF2013(index) directly, not rost13, so the setter writes reach
        ' the buffer only through that array. The roster part of record index starts after the
        ' header length plus index whole record lengths. With header H and record length R, index
        ' 2 starts at H + 2R.
        Buffer.BlockCopy(rosters_OF2013(index), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * (index), Data_Rosters_Lenght_2013)
        ' Numbers sit right after the roster part inside the same record, so they are offset by an
        ' extra Data_Rosters_Lenght_2013. With roster length L, index 2 starts at H + L + 2R. This
        ' only holds if the record length equals the roster length plus the numbers length.
        Buffer.BlockCopy(numbers_OF2013(index), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * (index), Data_Numbers_Lenght_2013)
    End Sub
    ''' <summary>
    ''' Same save as Save_Rosters_Data_DB, but SI4 is a row index in Main_Form.Table_Teams_2013
    ''' rather than a roster slot. The team's ID is mapped to a slot first, and nothing is written
    ''' when no slot matches.
    ''' </summary>
    Private Sub Save_Rosters_Data_OF(ByVal SI4 As Integer)
        ' An SI4 outside the table's row range throws here, before anything is modified.
        Dim IDTeamT As Integer = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' Find_Index_Rosters returns a string, and an empty string means no roster slot for this
        ' ID. In that case the whole procedure does nothing, and both the slot arrays and the
        ' combined buffer keep their old contents.
        If Find_Index_Rosters(IDTeamT) <> "" Then
            ' The lookup is run a second time, and its string result is converted implicitly to
            ' Integer. A non-empty result that is not numeric would throw at this conversion.
            Dim I4 As Integer = Find_Index_Rosters(IDTeamT)
            ' As in the DB variant, both helpers must point at slot I4 before the setters run, so
            ' that the writes land in that team's arrays.
            rost13.RosterData = rosters_OF2013(I4)
            numb13.NumberData = numbers_OF2013(I4)
            ' Rows 0 to 31 map to NPl1 to NPl32, one row per position, and the same 32-row
            ' precondition applies.
            numb13.NPl1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("N°")
            numb13.NPl2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("N°")
            numb13.NPl3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("N°")
            numb13.NPl4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("N°")
            numb13.NPl5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("N°")
            numb13.NPl6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("N°")
            numb13.NPl7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("N°")
            numb13.NPl8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("N°")
            numb13.NPl9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("N°")
            numb13.NPl10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("N°")
            numb13.NPl11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("N°")
            numb13.NPl12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("N°")
            numb13.NPl13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("N°")
            numb13.NPl14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("N°")
            numb13.NPl15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("N°")
            numb13.NPl16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("N°")
            numb13.NPl17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("N°")
            numb13.NPl18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("N°")
            numb13.NPl19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("N°")
            numb13.NPl20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("N°")
            numb13.NPl21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("N°")
            numb13.NPl22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("N°")
            numb13.NPl23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("N°")
            numb13.NPl24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("N°")
            numb13.NPl25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("N°")
            numb13.NPl26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("N°")
            numb13.NPl27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("N°")
            numb13.NPl28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("N°")
            numb13.NPl29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("N°")
            numb13.NPl30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("N°")
            numb13.NPl31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("N°")
            numb13.NPl32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("N°")
            ' Player IDs are written in the same row order, so each row's ID stays paired with its
            ' shirt number at the same position.
            rost13.Pl1 = Main_Form.TableFormationTmp_2013.Rows(0).Item("IDJoueur")
            rost13.Pl2 = Main_Form.TableFormationTmp_2013.Rows(1).Item("IDJoueur")
            rost13.Pl3 = Main_Form.TableFormationTmp_2013.Rows(2).Item("IDJoueur")
            rost13.Pl4 = Main_Form.TableFormationTmp_2013.Rows(3).Item("IDJoueur")
            rost13.Pl5 = Main_Form.TableFormationTmp_2013.Rows(4).Item("IDJoueur")
            rost13.Pl6 = Main_Form.TableFormationTmp_2013.Rows(5).Item("IDJoueur")
            rost13.Pl7 = Main_Form.TableFormationTmp_2013.Rows(6).Item("IDJoueur")
            rost13.Pl8 = Main_Form.TableFormationTmp_2013.Rows(7).Item("IDJoueur")
            rost13.Pl9 = Main_Form.TableFormationTmp_2013.Rows(8).Item("IDJoueur")
            rost13.Pl10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("IDJoueur")
            rost13.Pl11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("IDJoueur")
            rost13.Pl12 = Main_Form.TableFormationTmp_2013.Rows(11).Item("IDJoueur")
            rost13.Pl13 = Main_Form.TableFormationTmp_2013.Rows(12).Item("IDJoueur")
            rost13.Pl14 = Main_Form.TableFormationTmp_2013.Rows(13).Item("IDJoueur")
            rost13.Pl15 = Main_Form.TableFormationTmp_2013.Rows(14).Item("IDJoueur")
            rost13.Pl16 = Main_Form.TableFormationTmp_2013.Rows(15).Item("IDJoueur")
            rost13.Pl17 = Main_Form.TableFormationTmp_2013.Rows(16).Item("IDJoueur")
            rost13.Pl18 = Main_Form.TableFormationTmp_2013.Rows(17).Item("IDJoueur")
            rost13.Pl19 = Main_Form.TableFormationTmp_2013.Rows(18).Item("IDJoueur")
            rost13.Pl20 = Main_Form.TableFormationTmp_2013.Rows(19).Item("IDJoueur")
            rost13.Pl21 = Main_Form.TableFormationTmp_2013.Rows(20).Item("IDJoueur")
            rost13.Pl22 = Main_Form.TableFormationTmp_2013.Rows(21).Item("IDJoueur")
            rost13.Pl23 = Main_Form.TableFormationTmp_2013.Rows(22).Item("IDJoueur")
            rost13.Pl24 = Main_Form.TableFormationTmp_2013.Rows(23).Item("IDJoueur")
            rost13.Pl25 = Main_Form.TableFormationTmp_2013.Rows(24).Item("IDJoueur")
            rost13.Pl26 = Main_Form.TableFormationTmp_2013.Rows(25).Item("IDJoueur")
            rost13.Pl27 = Main_Form.TableFormationTmp_2013.Rows(26).Item("IDJoueur")
            rost13.Pl28 = Main_Form.TableFormationTmp_2013.Rows(27).Item("IDJoueur")
            rost13.Pl29 = Main_Form.TableFormationTmp_2013.Rows(28).Item("IDJoueur")
            rost13.Pl30 = Main_Form.TableFormationTmp_2013.Rows(29).Item("IDJoueur")
            rost13.Pl31 = Main_Form.TableFormationTmp_2013.Rows(30).Item("IDJoueur")
            rost13.Pl32 = Main_Form.TableFormationTmp_2013.Rows(31).Item("IDJoueur")
            ' The offsets are derived exactly as in Save_Rosters_Data_DB, with I4 in place of
            ' index: header plus I4 record lengths for the roster part.
            Buffer.BlockCopy(rosters_OF2013(I4), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * (I4), Data_Rosters_Lenght_2013)
            ' The numbers part lands Data_Rosters_Lenght_2013 bytes further into the same record,
            ' directly after the roster bytes copied above.
            Buffer.BlockCopy(numbers_OF2013(I4), 0, Rosters_Numbers_Data_OF2013, Data_IDTeam_Rosters_Numbers_Lenght_2013 + Data_Rosters_Lenght_2013 + Data_Rosters_Numbers_Lenght_2013 * (I4), Data_Numbers_Lenght_2013)
        End If
    End Sub
#End Region


End Class
