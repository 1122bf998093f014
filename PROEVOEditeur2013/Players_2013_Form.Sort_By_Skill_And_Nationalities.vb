' Lists the players who carry a chosen special-ability flag, and fills a combo box with
' nationality names; both read tables owned by Main_Form. The ability search builds a new filtered
' DataView over the 2013 players table and keeps it in the shared field vue_triee. It then copies
' the Nom column of each matching row into the player list strip. The nationality method copies
' the Name_English column of the first NB_Nationalities_DB_2013 rows of the nationalities table
' into the selection combo. Both methods clear their target control first, so a repeated call
' replaces the list instead of adding to it, and both need the Main_Form tables loaded before they
' run.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps an ability index to one boolean column of the players table and lists the names of
    ''' players whose flag is set. Indexes 0 to 17 select P01 to P18 (index plus one), and 18 to 20
    ''' select the named columns Passesanscontrole, Exterieur and ToucheLongue. Indexes 21 to 43
    ''' select S04 to S26 (index minus 17); for example, index 5 gives P06 and index 25 gives S08.
    ''' An index outside 0 to 43 matches no case, which leaves the list empty and vue_triee holding
    ''' an unfiltered view.
    ''' </summary>
    Private Sub TriJoueursParCapaciteSpec(ByVal IndexCap As Integer)
        ' Cleared before the case is chosen, so an earlier result never stays mixed into a new
        ' search, even when the index matches no case.
        ToolStripListPlayer.Items.Clear()
        ' A new view is made on every call, so any filter left on vue_triee by an earlier call is
        ' dropped here. Other code that reads vue_triee afterwards sees this call's filtered rows.
        vue_triee = New DataView(Main_Form.Table_Players_2013)
        ' Each case repeats the same filter-and-fill steps and differs only in the flag column
        ' named in the filter string. Adding an ability therefore means adding a case with its own
        ' column and index.
        Select Case IndexCap

            Case 0 'Rapidité
                ' The PlayerID >0 clause drops rows whose id is zero or negative, so only rows
                ' with a positive id can appear, whatever flag is chosen.
                vue_triee.RowFilter = "PlayerID >0 and P01 = True"
                ' Count is the number of rows that pass the filter; with no matches the loop body
                ' never runs and the list stays empty. No Sort is set on the view, so names come
                ' in the table's row order.
                For i = 0 To vue_triee.Count - 1
                    ' Adds the raw Nom cell value as the item and keeps no PlayerID with it. Two
                    ' players with the same name therefore show as separate but identical entries.
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 1 'Aggressivité
                vue_triee.RowFilter = "PlayerID >0 and P02 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 2 'Volonté
                vue_triee.RowFilter = "PlayerID >0 and P03 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 3 'Agilité
                vue_triee.RowFilter = "PlayerID >0 and P04 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            Case 4 'Equilibre
                vue_triee.RowFilter = "PlayerID >0 and P05 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 5 'Force
                vue_triee.RowFilter = "PlayerID >0 and P06 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            Case 6 'Réception
                vue_triee.RowFilter = "PlayerID >0 and P07 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 7 'Rebond
                vue_triee.RowFilter = "PlayerID >0 and P08 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 8 'Relance
                vue_triee.RowFilter = "PlayerID >0 and P09 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 9 'Endurance
                vue_triee.RowFilter = "PlayerID >0 and P10 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            Case 10 'Dribbles courts
                vue_triee.RowFilter = "PlayerID >0 and P11 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 11 'Dribbles longs
                vue_triee.RowFilter = "PlayerID >0 and P12 = True "
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            Case 12 'Mouvements avec balles
                vue_triee.RowFilter = "PlayerID >0 and P13 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 13 'Mouvements longue portée
                vue_triee.RowFilter = "PlayerID >0 and P14 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            Case 14 'Stabilité longue portée
                vue_triee.RowFilter = "PlayerID >0 and P15 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 15 'Frappe spéciale
                vue_triee.RowFilter = "PlayerID >0 and P16 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 16 'Catch
                vue_triee.RowFilter = "PlayerID >0 and P17 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 17 'Magic
                vue_triee.RowFilter = "PlayerID >0 and P18 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            ' From here the column is chosen by name rather than by a numbered P column, so these
            ' three indexes do not follow the index-plus-one rule.
            Case 18 'Passes sans contrôle : 20
                vue_triee.RowFilter = "PlayerID >0 and Passesanscontrole = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 19 'Exterieur
                vue_triee.RowFilter = "PlayerID >0 and Exterieur = True "
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 20 'Touche longue
                vue_triee.RowFilter = "PlayerID >0 and ToucheLongue = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next


            ' The S series starts at S04 for index 21, so the S column number is always the index
            ' minus 17, and S01 to S03 cannot be reached from this method.
            Case 21 'Tir en mouvement
                vue_triee.RowFilter = "PlayerID >0 and S04 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 22 'Tir excentré
                vue_triee.RowFilter = "PlayerID >0 and S05 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 23 'Coup franc
                vue_triee.RowFilter = "PlayerID >0 and S06 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next

            Case 24 'Tir à effet
                vue_triee.RowFilter = "PlayerID >0 and S07 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 25 'Effet fusée
                vue_triee.RowFilter = "PlayerID >0 and S08 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 26 'Tir à la volée
                vue_triee.RowFilter = "PlayerID >0 and S09 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 27 'Tir de la tête
                vue_triee.RowFilter = "PlayerID >0 and S10 = True"

                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next


            Case 28 'Plongeon de boxeur
                vue_triee.RowFilter = "PlayerID >0 and S11 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 29 'Reaction vitesse
                vue_triee.RowFilter = "PlayerID >0 and S12 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next


            Case 30 'Reprise de volée
                vue_triee.RowFilter = "PlayerID >0 and S13 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next


            Case 31 'Effet
                vue_triee.RowFilter = "PlayerID >0 and S14 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 32 'jouets techniques
                vue_triee.RowFilter = "PlayerID >0 and S15 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 33 'Jouet 1 tocage
                vue_triee.RowFilter = "PlayerID >0 and S16 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 34 'Jouet 3 tocage arriere
                vue_triee.RowFilter = "PlayerID >0 and S17 = True "
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 35 'Jouer 7 Feinte de passe et tire'
                vue_triee.RowFilter = "PlayerID >0 and S18 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 36 'Interception
                vue_triee.RowFilter = "PlayerID >0 and S19 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 37 'Relance longue
                vue_triee.RowFilter = "PlayerID >0 and S20 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            ' Indexes 38 to 40 filter on S21 to S23 in the same way as the labelled cases and keep
            ' the index-minus-17 rule.
            Case 38
                vue_triee.RowFilter = "PlayerID >0 and S21 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 39
                vue_triee.RowFilter = "PlayerID >0 and S22 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 40
                vue_triee.RowFilter = "PlayerID >0 and S23 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 41 'Catch
                vue_triee.RowFilter = "PlayerID >0 and S24 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 42 'Pénalty
                vue_triee.RowFilter = "PlayerID >0 and S25 = True "
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
            Case 43 'Passe legere
                vue_triee.RowFilter = "PlayerID >0 and S26 = True"
                For i = 0 To vue_triee.Count - 1
                    ToolStripListPlayer.Items.Add(vue_triee.Item(i)("Nom"))
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Fills the selection combo with English nationality names taken by row position, so the combo
    ''' item at position i matches row i of the nationalities table.
    ''' </summary>
    Private Sub AfficherNationalitesOF1()
        ' Clearing first stops the combo from doubling its entries when this method is called
        ' again.
        ToolStripComboSelec.Items.Clear()

        ' NB_Nationalities_DB_2013 sets how many rows are read. Zero leaves the combo empty, and a
        ' value above the table's row count makes Rows(i) throw an exception once i passes the
        ' last row.
        For i = 0 To NB_Nationalities_DB_2013 - 1
            ' Each item is the raw cell value, so the combo shows only the English name and keeps
            ' no other column of the nationality row with it.
            ToolStripComboSelec.Items.Add(Main_Form.Table_Nationalites_2013.Rows(i)("Name_English"))

        Next
    End Sub

End Class
