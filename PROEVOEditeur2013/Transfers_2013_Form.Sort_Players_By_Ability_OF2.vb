' Fills the transfer form's player list and its selection combo box from tables held by
' Parametres_Generaux.Main_Form. The special-skill filter rebuilds the form-level DataView
' vuetriee_OF2013 over the 2013 players table, sets a RowFilter on it, and passes each row index
' of the filtered view to Afficher_ListPlayer_OF2013. The other routines fill ComboSelec_OF2013
' with nationality names, team names in the language held in Language_OF, position labels or
' ability labels. The nationality and team routines clear the combo first, but the position and
' ability routines only append, so the caller must clear it before them or entries pile up.
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists in ListPlayers_OF2013 the players whose flag for the chosen special skill is True. IndexCap 0
    ''' to 17 selects columns P01 to P18, and 18 to 20 select the three named columns. 21 to 43
    ''' select S04 to S26, so the S number is IndexCap minus 17 (21 gives S04, 43 gives S26). Any
    ''' other value leaves the list empty.
    ''' </summary>
    Private Sub TriJoueursParCapaciteSpec_OF2013(ByVal IndexCap As Integer)
        ' Clearing first makes each call replace the previous selection's players instead of
        ' adding to them, so an IndexCap outside 0 to 43 ends with an empty list.
        ListPlayers_OF2013.Items.Clear()
        ' A fresh view is created on every call and stored in the shared field, replacing the
        ' previous one; the indexes later passed to Afficher_ListPlayer_OF2013 count rows of this
        ' view, not rows of the underlying table.
        vuetriee_OF2013 = New DataView(Parametres_Generaux.Main_Form.Table_Players_2013_OF2)
        ' Every branch builds a filter of the form "PlayerID >0 and <column> = True", so rows with
        ' PlayerID of 0 or less never appear even when their flag is set. The trailing spaces in a
        ' few filter strings are ignored by the DataView expression parser.
        Select Case IndexCap
            Case 0
                ' Precision Header
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P01 = True"
                ' i runs over positions in the filtered view: if only three players have P01 True,
                ' the loop passes 0, 1 and 2 whatever their row numbers in the table are.
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 1
                'Passes
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P02 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 2
                'Contrôle extérieur
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P03 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 3
                'coup franc
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P04 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 4
                'corners
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P05 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 5
                'pénalty
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P06 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 6
                'centres
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P07 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 7
                'Long Throw
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P08 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 8
                'technique
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P09 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 9
                'tir
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P10 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 10
                'vitesse
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P11 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 11
                'accel
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P12 = True "
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 12
                'gardien
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P13 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 13
                'Solid
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P14 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 14
                'Jumpy
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P15 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 15
                'Speedboost
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P16 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 16
                'Rapid
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P17 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 17
                'One touch
                vuetriee_OF2013.RowFilter = "PlayerID >0 and P18 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            ' Cases 18 to 20 leave the P and S numbering and filter on named Boolean columns; case
            ' 20 tests ToucheLongue.
            Case 18
                'passes sans controle
                vuetriee_OF2013.RowFilter = "PlayerID >0 and Passesanscontrole = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 19
                'Exterieur
                vuetriee_OF2013.RowFilter = "PlayerID >0 and Exterieur = True "
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 20
                'Talons
                vuetriee_OF2013.RowFilter = "PlayerID >0 and ToucheLongue = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            ' No case filters S01, S02 or S03; the S branches start at S04.
            Case 21
                'Aggress
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S04 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 22
                'agility
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S05 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 23
                'dribbleur
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S06 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 24
                'Condition
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S07 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 25
                'stamina
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S08 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 26
                'force
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S09 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 27
                'intelligence
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S10 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 28
                'Vista
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S11 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 29
                'balance
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S12 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 30
                'Playmaker
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S13 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 31
                'te
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S14 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 32
                'Fair Play
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S15 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 33
                'Eccentricity
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S16 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 34
                'Mental
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S17 = True "
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 35
                'espace
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S18 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 36
                'opportu
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S19 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 37
                'resist
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S20 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 38
                'mental gk
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S21 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 39
                'ligne
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S22 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 40
                'physique gk
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S23 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 41
                'courtes
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S24 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            Case 42
                'longues
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S25 = True "
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next

            ' 43 is the highest value handled; anything above it falls through the Select and
            ' leaves the list empty.
            Case 43
                'motricite
                vuetriee_OF2013.RowFilter = "PlayerID >0 and S26 = True"
                For i As Integer = 0 To vuetriee_OF2013.Count - 1
                    Afficher_ListPlayer_OF2013(i)
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Lists every nationality in the table's own row order, without sorting, so combo index i
    ''' matches row i of Table_Nationalites_2013. Only the Name_English column is read, whatever
    ''' Language_OF holds.
    ''' </summary>
    Private Sub AfficherNationalites_OF2013()
        ComboSelec_OF2013.Items.Clear()
        ' An empty nationality table leaves the combo empty after the Clear above.
        For i As Integer = 0 To Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows.Count - 1
            ComboSelec_OF2013.Items.Add(Parametres_Generaux.Main_Form.Table_Nationalites_2013.Rows(i).Item("Name_English"))
        Next
    End Sub
    ''' <summary>
    ''' Lists the first NB_Teams teams in Order_Base order, showing for each the name column that
    ''' matches Language_OF, or a placeholder when Teamname1 is empty.
    ''' </summary>
    Private Sub AfficherEquipes_OF2013()
        ComboSelec_OF2013.Items.Clear()
        ' The view is stored in the form-level dvTeam and sorted by Order_Base ascending, so combo
        ' index i refers to dvTeam(i), the i-th team in that order, not to the i-th table row.
        dvTeam = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2)
        dvTeam.Sort = "Order_Base Asc"
        ' DB_MODE and KITSERVER_MODE both take NB_Teams_DB_2013, while the two OF modes take
        ' NB_Max_Teams_OF_2013. An EDIT_MODE matching none of these leaves NB_Teams at whatever
        ' value it held before.
        Select Case EDIT_MODE
            Case "DB_MODE" : NB_Teams = NB_Teams_DB_2013
            Case "KITSERVER_MODE" : NB_Teams = NB_Teams_DB_2013
            Case "OF_MODE", "OF_KITSERVER_MODE" : NB_Teams = NB_Max_Teams_OF_2013
        End Select
        ' Requires dvTeam to hold at least NB_Teams rows, since dvTeam(i) with i at or beyond the
        ' view's Count raises an exception. NB_Teams of 0 adds nothing.
        For i As Integer = 0 To NB_Teams - 1
            ' Language_OF does not change inside the loop, so the same branch is taken for every
            ' team; a value matching no case adds no entry at all and the combo stays empty.
            Select Case Language_OF
                Case "English"
                    ' Emptiness is always tested on Teamname1, even when another language column
                    ' is displayed. A team with an empty Teamname1 gets the placeholder even if
                    ' its localized name is filled, and a team with a filled Teamname1 shows its
                    ' localized column as it is.
                    If dvTeam(i)("Teamname1") = "" Then
                        ' The placeholder appends the sorted index after a space, e.g. the sixth
                        ' team in Order_Base order with no Teamname1 shows "unnamed_team_ 5".
                        ' Adding an entry either way keeps one combo item per team, so combo and
                        ' view indexes stay aligned.
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ' English is the only language that shows Teamname1 itself; every other
                        ' branch reads a separate column.
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname1"))
                    End If
                ' The remaining branches repeat the same test and differ only in the column they
                ' display, named Teamname_ followed by the language.
                Case "French"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_French"))
                    End If
                Case "German"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_German"))
                    End If
                Case "Italian"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Italian"))
                    End If
                Case "Spanish"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Spanish"))
                    End If
                Case "Japanese"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Japanese"))
                    End If
                Case "Korean"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Korean"))
                    End If
                Case "Chinese"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Chinese"))
                    End If
                Case "USA"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_USA"))
                    End If
                Case "Polish"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Polish"))
                    End If
                Case "Portugues"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Portugues"))
                    End If
                Case "Mexican"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Mexican"))
                    End If
                Case "Russian"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Russian"))
                    End If
                Case "Greek"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Greek"))
                    End If
                Case "Swedish"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Swedish"))
                    End If
                Case "Dutch"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Dutch"))
                    End If
                Case "Brasilian"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Brasilian"))
                    End If
                Case "Turkish"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Turkish"))
                    End If
                ' The Unknown setting reads the column Teamname_Unk.
                Case "Unknown"
                    If dvTeam(i)("Teamname1") = "" Then
                        ComboSelec_OF2013.Items.Add("unnamed_team_ " & i)
                    Else
                        ComboSelec_OF2013.Items.Add(dvTeam(i)("Teamname_Unk"))
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Appends one entry per element of tb_pos_2013 in array order, so the selected combo index
    ''' equals the array index; nothing is cleared here.
    ''' </summary>
    Private Sub AfficherPositionComboSelec_OF2013()
        For i As Integer = 0 To tb_pos_2013.Length - 1
            ComboSelec_OF2013.Items.Add(tb_pos_2013(i))
        Next
    End Sub
    ''' <summary>
    ''' Appends one entry per element of tb_abilities_2013 in array order without clearing, so the
    ''' combo index of each label equals its array index.
    ''' </summary>
    Private Sub AfficherCapacitesComboSelec_OF2013()
        For i As Integer = 0 To tb_abilities_2013.Length - 1
            ComboSelec_OF2013.Items.Add(tb_abilities_2013(i))
        Next
    End Sub
End Class
