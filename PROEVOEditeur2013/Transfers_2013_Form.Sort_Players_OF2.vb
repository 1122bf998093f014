' Fills a 32-slot formation table for one team and rebuilds the form's player list under different
' sort orders and filters. The team loader reads a team's roster and shirt-number records and
' copies them slot by slot into the formation table. It then looks up each slot's player ID in the
' player table and copies that player's Index. Each list builder creates a new DataView over the
' player table, stores it in the shared vuetriee_OF2013 field, clears ListPlayers_OF2013, and
' calls Afficher_ListPlayer_OF2013 once for each row position the view exposes. Every list leaves
' out rows whose PlayerID is 0 or below.
Imports PES2013Lib.ModifierFichiers_OF2
Imports ListViewEx
Imports System
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Math
Imports System.Environment
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the team at position SI4 of dvTeam into the formation table. Shirt numbers go to the
    ''' N° column, player IDs to IDJoueur, and each player's Index from the player table to the
    ''' Index column. If the team has no roster entry, nothing is written, so the formation table
    ''' still holds whatever was loaded before.
    ''' </summary>
    Public Sub ChargerTeamdansTableFormationListPlayer_OF2_2013(ByVal SI4 As Integer)


        ' SI4 is a row position in the dvTeam view, not a team ID. The ID column of that row
        ' supplies the team ID used for the roster lookup.
        Dim IDTeamW As Integer = dvTeam(SI4).Item("ID")
        ' The lookup result is compared with an empty string to detect a team without a roster
        ' entry. Only a non-empty result reaches the Integer conversion below.
        If Find_Index_Rosters_OF2_2013(IDTeamW) <> "" Then

            ' The lookup runs a second time here. Its result is converted to the Integer position
            ' used for both the roster array and the number array, so both arrays must be indexed
            ' in the same team order.
            Dim ID3 As Integer = Find_Index_Rosters_OF2_2013(IDTeamW)

            ' Both records are loaded before any row is written, because every assignment below
            ' reads from rost13 or numb13.
            rost13.RosterData = rosters_OF2_2013(ID3)
            numb13.NumberData = numbers_OF2_2013(ID3)


            ' Rows 0 to 31 take NPl1 to NPl32 in order, so table row n holds the number of player
            ' n+1 of the record. The formation table must already have at least 32 rows, or the
            ' row indexer throws.
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(0).Item("N°") = numb13.NPl1
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(1).Item("N°") = numb13.NPl2
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(2).Item("N°") = numb13.NPl3
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(3).Item("N°") = numb13.NPl4
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(4).Item("N°") = numb13.NPl5
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(5).Item("N°") = numb13.NPl6
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(6).Item("N°") = numb13.NPl7
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(7).Item("N°") = numb13.NPl8
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(8).Item("N°") = numb13.NPl9
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(9).Item("N°") = numb13.NPl10
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(10).Item("N°") = numb13.NPl11
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(11).Item("N°") = numb13.NPl12
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(12).Item("N°") = numb13.NPl13
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(13).Item("N°") = numb13.NPl14
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(14).Item("N°") = numb13.NPl15
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(15).Item("N°") = numb13.NPl16
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(16).Item("N°") = numb13.NPl17
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(17).Item("N°") = numb13.NPl18
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(18).Item("N°") = numb13.NPl19
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(19).Item("N°") = numb13.NPl20
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(20).Item("N°") = numb13.NPl21
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(21).Item("N°") = numb13.NPl22
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(22).Item("N°") = numb13.NPl23
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(23).Item("N°") = numb13.NPl24
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(24).Item("N°") = numb13.NPl25
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(25).Item("N°") = numb13.NPl26
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(26).Item("N°") = numb13.NPl27
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(27).Item("N°") = numb13.NPl28
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(28).Item("N°") = numb13.NPl29
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(29).Item("N°") = numb13.NPl30
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(30).Item("N°") = numb13.NPl31
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(31).Item("N°") = numb13.NPl32

            ' IDs go in the same slot order as the numbers, so each row pairs matching fields. For
            ' example, row 5 gets NPl6 and Pl6.
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(0).Item("IDJoueur") = rost13.Pl1
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(1).Item("IDJoueur") = rost13.Pl2
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(2).Item("IDJoueur") = rost13.Pl3
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(3).Item("IDJoueur") = rost13.Pl4
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(4).Item("IDJoueur") = rost13.Pl5
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(5).Item("IDJoueur") = rost13.Pl6
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(6).Item("IDJoueur") = rost13.Pl7
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(7).Item("IDJoueur") = rost13.Pl8
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(8).Item("IDJoueur") = rost13.Pl9
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(9).Item("IDJoueur") = rost13.Pl10
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(10).Item("IDJoueur") = rost13.Pl11
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(11).Item("IDJoueur") = rost13.Pl12
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(12).Item("IDJoueur") = rost13.Pl13
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(13).Item("IDJoueur") = rost13.Pl14
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(14).Item("IDJoueur") = rost13.Pl15
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(15).Item("IDJoueur") = rost13.Pl16
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(16).Item("IDJoueur") = rost13.Pl17
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(17).Item("IDJoueur") = rost13.Pl18
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(18).Item("IDJoueur") = rost13.Pl19
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(19).Item("IDJoueur") = rost13.Pl20
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(20).Item("IDJoueur") = rost13.Pl21
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(21).Item("IDJoueur") = rost13.Pl22
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(22).Item("IDJoueur") = rost13.Pl23
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(23).Item("IDJoueur") = rost13.Pl24
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(24).Item("IDJoueur") = rost13.Pl25
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(25).Item("IDJoueur") = rost13.Pl26
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(26).Item("IDJoueur") = rost13.Pl27
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(27).Item("IDJoueur") = rost13.Pl28
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(28).Item("IDJoueur") = rost13.Pl29
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(29).Item("IDJoueur") = rost13.Pl30
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(30).Item("IDJoueur") = rost13.Pl31
            Main_Form.TableFormationListPlayer_2013_OF2.Rows(31).Item("IDJoueur") = rost13.Pl32

            ' This is a separate view over the whole player table, used only to find each slot's
            ' player by ID. The shared vuetriee_OF2013 view that drives the list is not touched
            ' here.
            Dim dvt2 As New DataView
            dvt2.Table = Main_Form.Table_Players_2013_OF2
            Dim Slot As Integer

            ' Slot 0 to 31 covers the same 32 rows filled above.
            For Slot = 0 To 31

                ' DataView.Find searches on the sort key, so Sort must name PlayerID before Find
                ' is called. Find returns the position of the matching row in the view, or -1 when
                ' no row matches.
                dvt2.Sort = "PlayerID"
                Dim found2 As Integer = dvt2.Find(Main_Form.TableFormationListPlayer_2013_OF2.Rows(Slot).Item("IDJoueur"))

                ' When the ID is not found, the Index cell is set to 0, as in an empty slot.
                If found2 >= 0 Then

                    ' The Index is copied as text from the matching player row. For example, if
                    ' slot 0 holds ID 1234 and the player row with PlayerID 1234 has Index 57, row
                    ' 0 gets Index "57".
                    Main_Form.TableFormationListPlayer_2013_OF2.Rows(Slot).Item("Index") = dvt2(found2).Item("Index").ToString
                Else
                    Main_Form.TableFormationListPlayer_2013_OF2.Rows(Slot).Item("Index") = 0
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Lists every player with a positive PlayerID in ascending Index order. It is the only list
    ''' builder in this class part declared Public.
    ''' </summary>
    Public Sub TriJoueursParIndex_OF2013()

        ' The list is cleared first so that it shows only what this pass adds for the new order.
        ListPlayers_OF2013.Items.Clear()

        ' A new view replaces the shared field on each call, so the previous sort and filter are
        ' dropped rather than combined with the new ones.
        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)
        vuetriee_OF2013.Sort = "Index ASC"
        ' The filter limits Count below to rows with a positive PlayerID, so positions 0 to Count
        ' - 1 are exactly those rows in Index order.
        vuetriee_OF2013.RowFilter = "PlayerID >0"

       

        ' When no row passes the filter, Count is 0 and the loop body never runs, which leaves the
        ' list empty.
        For ik As Integer = 0 To vuetriee_OF2013.Count - 1

            Call Afficher_ListPlayer_OF2013(ik)


        Next


    End Sub


    ''' <summary>
    ''' Works like the Index list but orders rows by the Nom column, ascending.
    ''' </summary>
    Private Sub TriJoueursParOrdreAlpha_OF2013()

        ListPlayers_OF2013.Items.Clear()

        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)
        ' Only the sort key differs from the Index list; the filter and loop are the same.
        vuetriee_OF2013.Sort = "Nom ASC"
        vuetriee_OF2013.RowFilter = "PlayerID >0"


        For ik As Integer = 0 To vuetriee_OF2013.Count - 1

            Call Afficher_ListPlayer_OF2013(ik)

        Next


    End Sub


    ''' <summary>
    ''' Lists players of one nationality, ordered by Nom. Index is a row position in
    ''' Table_Nationalites_2013, and the ID column of that row is compared with each player's
    ''' Nationalite column.
    ''' </summary>
    Private Sub TriJoueursParNationalite_OF2013(ByVal Index As Integer)

        ' The position is turned into text and then passed to Rows, which takes an Integer, so it
        ' is converted back implicitly. An Index outside the nationality table's rows throws.
        Dim Str_Nat As String = Index.ToString
        ' The ID is held as a String so that it can be placed between single quotes in the filter
        ' text, where Nationalite is compared as a string.
        Dim Nationalite_Selection As String = Main_Form.Table_Nationalites_2013.Rows(Str_Nat)("ID")


        ListPlayers_OF2013.Items.Clear()

        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)
        vuetriee_OF2013.Sort = "Nom ASC"
        ' Like the other lists, rows with PlayerID 0 or below are left out.
        vuetriee_OF2013.RowFilter = "PlayerID >0 and Nationalite =  '" & Nationalite_Selection & "' "

        ' Each visible position, in Nom order, is passed on the same way as in the other lists.
        For io As Integer = 0 To vuetriee_OF2013.Count - 1

            Call Afficher_ListPlayer_OF2013(io)

        Next


    End Sub

    ''' <summary>
    ''' Lists players whose PositionEnregistree equals the given text exactly, in ascending Index
    ''' order.
    ''' </summary>
    Private Sub TriJoueursParPosition_OF2013(ByVal Position As String)

        ListPlayers_OF2013.Items.Clear()

        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)
        vuetriee_OF2013.Sort = "Index ASC"
        ' The Position argument is placed between single quotes, so the comparison is on text. An
        ' empty or unmatched value yields an empty list.
        vuetriee_OF2013.RowFilter = "PlayerID >0 and PositionEnregistree =  '" & Position & "' "

        For io As Integer = 0 To vuetriee_OF2013.Count - 1

            ' Only rows that pass both conditions are counted, so the loop walks only the matching
            ' players.
            Call Afficher_ListPlayer_OF2013(io)

        Next


    End Sub

    ''' <summary>
    ''' Lists players whose Team value is negative, in ascending Index order.
    ''' </summary>
    Private Sub TriJoueursSansClub_OF2013()

        ListPlayers_OF2013.Items.Clear()

        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)
        vuetriee_OF2013.Sort = "Index ASC"
        ' Only negative Team values pass this filter, so a Team of 0 is kept out of this list.
        vuetriee_OF2013.RowFilter = "PlayerID >0 and Team <0"

       
        For ik As Integer = 0 To vuetriee_OF2013.Count - 1

            Call Afficher_ListPlayer_OF2013(ik)

        Next


    End Sub

    ''' <summary>
    ''' This is a narrower filter than the Team-only list. A player must have negative SelNat, Team,
    ''' Other and Classic values at the same time, and a PlayerType other than 'ML Young'.
    ''' </summary>
    Private Sub TriJoueursSansClubETselection_OF2013()

        ListPlayers_OF2013.Items.Clear()

        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)
        vuetriee_OF2013.Sort = "Index ASC"
        ' All five conditions are joined with and, so a single non-negative field is enough to
        ' drop a row. The PlayerType test is an exact text comparison.
        vuetriee_OF2013.RowFilter = "PlayerID >0 and SelNat < 0 and Team < 0 and Other < 0 and Classic < 0 and PlayerType <> 'ML Young' "


        For ik As Integer = 0 To vuetriee_OF2013.Count - 1

            Call Afficher_ListPlayer_OF2013(ik)

        Next


    End Sub

    ''' <summary>
    ''' Lists players ordered by one of 29 columns, highest value first; IndexCap chooses the column
    ''' from 0 to 28. Any other IndexCap still clears the list and creates a new view with no sort
    ''' or filter, but nothing is shown because no case runs its loop.
    ''' </summary>
    Private Sub TriJoueursParCapacite_OF2013(ByVal IndexCap As Integer)

        ListPlayers_OF2013.Items.Clear()

        ' The view is created before the Select, so vuetriee_OF2013 is replaced even when IndexCap
        ' matches no case.
        vuetriee_OF2013 = New DataView(Main_Form.Table_Players_2013_OF2)

        ' Each case sets only the sort column and then repeats the same filter and loop. For
        ' example, IndexCap 3 sorts on PrDribble DESC, so the player with the highest PrDribble is
        ' passed first, as position 0.
        Select Case IndexCap


            Case 0

                ' DESC puts the largest Attaque values first. No second sort key is given, so rows
                ' with equal values have no order set here.
                vuetriee_OF2013.Sort = "Attaque DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1

                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 1
                ' The sort is set before the filter here, as in the other cases; the order of
                ' these two assignments does not change which rows are shown.
                vuetriee_OF2013.Sort = "Defense DESC"

                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 2
                vuetriee_OF2013.Sort = "Tete DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 3
                vuetriee_OF2013.Sort = "PrDribble DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 4
                vuetriee_OF2013.Sort = "PrPasseCourte DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 5
                vuetriee_OF2013.Sort = "VtPasseCourte DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 6
                vuetriee_OF2013.Sort = "PrPasseLongue DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 7
                vuetriee_OF2013.Sort = "VtPasseLongue DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 8
                vuetriee_OF2013.Sort = "PrecisionTir DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    ' As in every case, the loop bound is read after the filter is set, so it
                    ' counts only players with a positive PlayerID.
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 9
                vuetriee_OF2013.Sort = "PrecisionCF DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 10
                vuetriee_OF2013.Sort = "Effet DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 11
                vuetriee_OF2013.Sort = "Technique DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 12
                vuetriee_OF2013.Sort = "PrPiedFaible DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 13
                vuetriee_OF2013.Sort = "FrPiedFaible DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 14
                vuetriee_OF2013.Sort = "TechniqueGardien DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 15
                vuetriee_OF2013.Sort = "Reaction DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 16
                vuetriee_OF2013.Sort = "Agilite DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 17
                vuetriee_OF2013.Sort = "VtDribble DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 18
                vuetriee_OF2013.Sort = "Vitessemaximum DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 19
                vuetriee_OF2013.Sort = "Equilibre DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 20
                vuetriee_OF2013.Sort = "ConditionPhysique DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 21
                vuetriee_OF2013.Sort = "PuissanceTir DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 22
                vuetriee_OF2013.Sort = "Detente DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 23
                ' FrequenceBlessure is sorted like every other column, largest first, so the top
                ' of this list holds its highest values.
                vuetriee_OF2013.Sort = "FrequenceBlessure DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 24
                vuetriee_OF2013.Sort = "Agressivite DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 25
                vuetriee_OF2013.Sort = "Acceleration DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 26
                vuetriee_OF2013.Sort = "Endurance DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 27
                vuetriee_OF2013.Sort = "Mental DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

            Case 28
                ' Case 28 is the last one. An IndexCap of 29 or more, or a negative one, matches
                ' no case and falls through with an empty list.
                vuetriee_OF2013.Sort = "Jeud'Equipe DESC"
                vuetriee_OF2013.RowFilter = "PlayerID >0"

                For ik As Integer = 0 To vuetriee_OF2013.Count - 1
                    Call Afficher_ListPlayer_OF2013(ik)
                Next

        End Select


    End Sub

End Class
