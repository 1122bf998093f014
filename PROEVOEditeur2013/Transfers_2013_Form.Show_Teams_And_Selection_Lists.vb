' Fills the form's ToolStripComboSelec selector and ListPlayer list from the shared tables held by
' Main_Form. One routine lists team names in the language chosen by Language_OF. Three routines
' list positions, abilities or skills from fixed arrays. Two routines fill ListPlayer: one with
' the occupied slots of a single team, one with pairs of players that share six stat values. The
' player routines do not add entries themselves; they hand a row number to Afficher_ListPlayer,
' which reads it from the table they have just built or loaded. Team selection works through the
' form-level dvTeam, and duplicate detection works through vue_triee_Players and tableDuplicate2.
Imports PES2013Lib.PESDB2013
Imports PES2013Lib.PESDBCompress2013
Imports PES2013Lib.PESInfo2013
Imports PES2013Lib.ESP2013
Imports System.Resources
Imports System.Runtime.InteropServices.Marshal
Imports PES2013Lib.Functions2013
Imports PES2013Lib.PESStat2013
Imports System.Data.OleDb
Imports PES2013Lib.PESDBPack2013
Imports PES2013Lib.Compression2013
Imports Microsoft.Win32
Imports System.Math

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the selector with one entry per team, in Order_Base order, so selector position j
    ''' matches dvTeam(j). If Language_OF matches none of the cases, nothing is added and the
    ''' selector stays empty.
    ''' </summary>
    Private Sub AfficherEquipesOF1()
        ToolStripComboSelec.Items.Clear()


        ' The view is kept in the form-level dvTeam, so a selector index can later be mapped back
        ' to the same sorted row.
        dvTeam = New DataView(Main_Form.Table_Teams_2013)
        dvTeam.Sort = "Order_Base Asc"

        Dim j As Integer

        Dim NbEquipes As Integer = dvTeam.Count

        ' A mode not listed here leaves NB_Teams at whatever value it already held.
        Select Case EDIT_MODE
            Case Is = "DB_MODE"
                NB_Teams = NB_Teams_DB_2013
            Case Is = "KITSERVER_MODE"
                NB_Teams = NB_Teams_DB_2013
            Case Is = "OF_MODE"
                NB_Teams = NB_Max_Teams_OF_2013
            Case Is = "OF_KITSERVER_MODE"
                NB_Teams = NB_Max_Teams_OF_2013

        End Select

        ' The count comes from NB_Teams, not from the view's row count, so the view must hold at
        ' least NB_Teams rows.
        For j = 0 To NB_Teams - 1
            Select Case Language_OF
                Case Is = "English"
                    ' Emptiness is always tested on Teamname1, even when a localized column is
                    ' displayed. A team whose Teamname1 is blank shows a placeholder such as
                    ' "unnamed_team_ 5" for j = 5, whatever its localized name holds.
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ' For English the displayed name is Teamname1 itself, not a separate
                        ' language column.
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname1"))
                    End If
                Case Is = "French"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_French"))
                    End If
                Case Is = "German"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_German"))
                    End If
                Case Is = "Italian"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Italian"))
                    End If
                Case Is = "Spanish"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Spanish"))
                    End If
                Case Is = "Japanese"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Japanese"))
                    End If
                Case Is = "Korean"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Korean"))
                    End If
                Case Is = "Chinese"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Chinese"))
                    End If
                Case Is = "USA"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_USA"))
                    End If
                Case Is = "Polish"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Polish"))
                    End If
                Case Is = "Portugues"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Portugues"))
                    End If
                Case Is = "Mexican"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Mexican"))
                    End If
                Case Is = "Russian"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Russian"))
                    End If
                Case Is = "Greek"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Greek"))
                    End If
                Case Is = "Swedish"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Swedish"))
                    End If
                Case Is = "Dutch"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Dutch"))
                    End If
                Case Is = "Brasilian"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Brasilian"))
                    End If
                Case Is = "Turkish"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Turkish"))
                    End If
                Case Is = "Unknown"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Unk"))
                    End If
                Case Is = "Arabic"
                    If dvTeam(j)("Teamname1") = "" Then
                        ToolStripComboSelec.Items.Add("unnamed_team_ " & j)
                    Else
                        ToolStripComboSelec.Items.Add(dvTeam(j)("Teamname_Arabic"))
                    End If

            End Select



        Next j

    End Sub

    ''' <summary>
    ''' Appends the items without clearing first, so any earlier items stay. Item index k in the
    ''' selector equals tb_pos_2013(k).
    ''' </summary>
    Private Sub AfficherPositionComboSelec()
        Dim j As Integer

        For j = 0 To tb_pos_2013.Length - 1
            ToolStripComboSelec.Items.Add(tb_pos_2013(j))
        Next

    End Sub

    ''' <summary>
    ''' Appends every entry of tb_abilities_2013 in array order without clearing, so the selector
    ''' index equals the array index.
    ''' </summary>
    Private Sub AfficherCapacitesComboSelec()
        Dim j As Integer

        For j = 0 To tb_abilities_2013.Length - 1
            ToolStripComboSelec.Items.Add(tb_abilities_2013(j))
        Next


    End Sub

    ''' <summary>
    ''' Appends every entry of tb_skills_2013 in array order without clearing, so the selector index
    ''' equals the array index.
    ''' </summary>
    Private Sub AfficherCapacitesSpecialesComboSelec()
        Dim j As Integer

        For j = 0 To tb_skills_2013.Length - 1
            ToolStripComboSelec.Items.Add(tb_skills_2013(j))
        Next


    End Sub

    ''' <summary>
    ''' Lists the occupied formation slots of the team at Index.
    ''' </summary>
    Private Sub TriJoueursParEquipe(ByVal Index As Integer)
        Dim j As Integer
        ListPlayer.Items.Clear()
        Dim team_joueurs_index As Integer = 0


        ' The team is loaded before the Index check, so this load runs even for a negative Index
        ' (such as -1); only the listing is skipped.
        ChargerTeamdansTableFormationListPlayer(Index)

        If (Index >= 0) Then
            ' Exactly 32 slots are scanned, so the loaded table must have at least 32 rows.
            For j = 0 To 31
                team_joueurs_index = CInt(TableFormationListPlayer_2013_Bis.Rows(j)("IDJoueur"))

                ' Slots whose player ID is 0 are not shown. Afficher_ListPlayer gets the slot
                ' number j, not a running count.
                If team_joueurs_index > 0 Then
                    Afficher_ListPlayer(j)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Finds every pair of players whose six stats (Attaque, Defense, Equilibre, ConditionPhysique,
    ''' Vitessemaximum, Acceleration) are equal. Both players of each pair are written to a fresh
    ''' tableDuplicate2 and shown in ListPlayer.
    ''' </summary>
    Private Sub TriJoueursDuplicate2()
        Dim i, j, count As Integer
        Dim Nom_Joueur1 As String
        Dim Nom_Joueur2 As String


        tableDuplicate2 = New DataTable

        tableDuplicate2.Columns.Add("Nom", Type.GetType("System.String"))
        ' Index is stored as Int16, so the player Index values copied here must lie between -32768
        ' and 32767.
        tableDuplicate2.Columns.Add("Index", Type.GetType("System.Int16"))


        ListPlayer.Items.Clear()

        ' Sorting by Index makes the pair order, and so the list order, follow ascending player
        ' Index.
        vue_triee_Players = New DataView(Main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Index ASC"

        ' Only rows with a positive PlayerID and a non-empty name take part.
        vue_triee_Players.RowFilter = "PlayerID >0 and Nom <> '' "


        Dim NbJoueurs As Integer = vue_triee_Players.Count

        count = 0

        ' Each unordered pair is compared once, because j starts after i. This gives n(n-1)/2
        ' comparisons for n filtered players.
        For i = 0 To NbJoueurs - 1
            Nom_Joueur1 = vue_triee_Players(i)("Nom")
            If Nom_Joueur1 <> "" Then

                For j = i + 1 To NbJoueurs - 1
                    Nom_Joueur2 = vue_triee_Players(j)("Nom")

                    ' All six stats must match; the nested tests stop at the first difference.
                    If vue_triee_Players(i)("Attaque") = vue_triee_Players(j)("Attaque") Then
                        If vue_triee_Players(i)("Defense") = vue_triee_Players(j)("Defense") Then
                            If vue_triee_Players(i)("Equilibre") = vue_triee_Players(j)("Equilibre") Then
                                If vue_triee_Players(i)("ConditionPhysique") = vue_triee_Players(j)("ConditionPhysique") Then
                                    If vue_triee_Players(i)("Vitessemaximum") = vue_triee_Players(j)("Vitessemaximum") Then
                                        If vue_triee_Players(i)("Acceleration") = vue_triee_Players(j)("Acceleration") Then
                                            ' row is a form-level field, not a local variable, and
                                            ' it is reused for both rows of the pair.
                                            row = tableDuplicate2.NewRow()
                                            row("Nom") = Nom_Joueur1
                                            row("Index") = vue_triee_Players(i)("Index")

                                            tableDuplicate2.Rows.Add(row)

                                            ' count always equals the position of the row just
                                            ' added in tableDuplicate2, so Afficher_ListPlayer
                                            ' gets that row's number. For example, the first
                                            ' matching pair adds rows 0 and 1 and displays 0 then
                                            ' 1.
                                            Afficher_ListPlayer(count)
                                            count = count + 1
                                            ' A player who matches several others appears once per
                                            ' pair. If A matches both B and C, the table holds A,
                                            ' B, A, C.
                                            row = tableDuplicate2.NewRow()
                                            row("Nom") = Nom_Joueur2
                                            row("Index") = vue_triee_Players(j)("Index")

                                            tableDuplicate2.Rows.Add(row)

                                            Afficher_ListPlayer(count)

                                            count = count + 1
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Next j
            End If
        Next i
    End Sub

End Class
