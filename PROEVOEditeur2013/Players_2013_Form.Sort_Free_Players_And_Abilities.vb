' Fills the form's player list, ToolStripListPlayer, with names taken from
' Main_Form.Table_Players_2013. One routine lists only players with no national selection, team,
' Other or Classic link, ordered by Index. The other lists every player ordered by one chosen
' ability, from highest to lowest. Both clear the list first and replace the shared field
' vue_triee with a fresh DataView, then add one name per view row in view order. After either
' call, list entry i holds the Nom of vue_triee row i.
Option Explicit On
Imports System.Math

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Trier Joueur"
    ''' <summary>
    ''' Builds the list of unattached players: each must have a positive PlayerID and no link to a
    ''' selection, team, Other or Classic group, and must not be of type 'ML Young'.
    ''' </summary>
    Private Sub TriJoueursSansClubETselection()
        Dim Nom As String
        ' The list is cleared before refilling; without this, names would be appended after those
        ' from an earlier sort.
        ToolStripListPlayer.Items.Clear()
        ' A new view is built each time, so no sort or filter from a previous call on vue_triee
        ' carries over.
        vue_triee = New DataView(Main_Form.Table_Players_2013)
        vue_triee.Sort = "Index ASC"
        ' A negative value in SelNat, Team, Other and Classic counts as "no link". A row with Team
        ' = 5 is left out, while one with all four at -1, PlayerID 12 and type other than 'ML
        ' Young' is kept.
        vue_triee.RowFilter = "PlayerID >0 and SelNat < 0 and Team < 0 and Other < 0 and Classic < 0 and PlayerType <> 'ML Young' "
        Dim NUM_LIGNE As Integer
        ' If the filter matches nothing, Count is 0 and the loop body never runs, leaving the list
        ' empty.
        For NUM_LIGNE = 0 To vue_triee.Count - 1
            Dim drv As DataRowView = vue_triee.Item(NUM_LIGNE)
            ' The name is cast to String before being added, whereas the ability sort adds the raw
            ' cell value.
            Nom = CType(drv("Nom"), String)
            ToolStripListPlayer.Items.Add(Nom)
        Next
    End Sub
    ''' <summary>
    ''' Lists all players, unfiltered, sorted descending on the ability column picked by IndexCap (0
    ''' to 28). For example, IndexCap 2 sorts on Tete, so the player with the highest Tete value
    ''' comes first.
    ''' </summary>
    Private Sub TriJoueursParCapacite(ByVal IndexCap As Integer)
        ToolStripListPlayer.Items.Clear()
        ' Unlike the first routine, no RowFilter is set, so every row of the table, whatever its
        ' PlayerID or links, is listed.
        vue_triee = New DataView(Main_Form.Table_Players_2013)
        Dim NUM_LIGNE As Integer
        ' Every case sets only the Sort column and then runs the same loop that copies Nom values
        ' into the list in view order.
        Select Case IndexCap
            Case 0
                vue_triee.Sort = "Attaque DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ' The cell value is added as an object; the list shows its text form.
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 1
                vue_triee.Sort = "Defense DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 2
                ' The Case numbers are the positions used to choose the ability; changing a column
                ' name here changes which ability that position sorts on.
                vue_triee.Sort = "Tete DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 3
                vue_triee.Sort = "PrDribble DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 4
                vue_triee.Sort = "PrPasseCourte DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 5
                vue_triee.Sort = "VtPasseCourte DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 6
                vue_triee.Sort = "PrPasseLongue DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 7
                vue_triee.Sort = "VtPasseLongue DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 8
                vue_triee.Sort = "PrecisionTir DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 9
                vue_triee.Sort = "PrecisionCF DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 10
                vue_triee.Sort = "Effet DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 11
                vue_triee.Sort = "Technique DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 12
                ' Cases 12 and 13 sort on the two weak-foot columns, PrPiedFaible and
                ' FrPiedFaible.
                vue_triee.Sort = "PrPiedFaible DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 13
                vue_triee.Sort = "FrPiedFaible DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 14
                vue_triee.Sort = "TechniqueGardien DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next

            ' Cases 14 to 16 sort on TechniqueGardien, Reaction and Agilite.
            Case 15
                vue_triee.Sort = "Reaction DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 16
                vue_triee.Sort = "Agilite DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 17
                vue_triee.Sort = "VtDribble DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 18
                ' Sorting is on the stored column value, so players tie-break in whatever order
                ' the view leaves equal values.
                vue_triee.Sort = "Vitessemaximum DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 19
                vue_triee.Sort = "Equilibre DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 20
                vue_triee.Sort = "ConditionPhysique DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 21
                vue_triee.Sort = "PuissanceTir DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 22
                vue_triee.Sort = "Detente DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 23
                ' Descending order puts the highest FrequenceBlessure value first, as for every
                ' other ability here.
                vue_triee.Sort = "FrequenceBlessure DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 24
                vue_triee.Sort = "Agressivite DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 25
                vue_triee.Sort = "Acceleration DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 26
                vue_triee.Sort = "Endurance DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 27
                vue_triee.Sort = "Mental DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next
            Case 28
                ' The column name contains an apostrophe and must match the table's column name
                ' exactly for the sort to apply.
                vue_triee.Sort = "Jeud'Equipe DESC"
                For NUM_LIGNE = 0 To vue_triee.Count - 1
                    Dim drv = vue_triee.Item(NUM_LIGNE)
                    ToolStripListPlayer.Items.Add(drv("Nom"))
                Next

            ' For any IndexCap outside 0 to 28, nothing is added: the list stays empty after the
            ' clear, and vue_triee is left as an unsorted, unfiltered view of the whole table.
            Case Else

        End Select

    End Sub
#End Region

End Class
