' Updates the shared player reference table from the player table just read, then saves it as a
' CSV file. Merge_DB2012 walks every reference row and scans the whole player table for rows whose
' PlayerID equals its ID. For each match it copies name, nationality, age, height, weight and
' position into the reference row, counts the update and flags the row in the PES2012_4.00 column.
' IDs below 65535 are marked as not fake and get their Real_Name cleared, while the rest are
' marked fake. Both tables and the progress bar belong to Main_Form and are changed in place, so
' the export at the end writes the merged state.
Imports PROEVOEditeur2013.Parametres_Generaux

Partial Public Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each reference row scans every player row, so the work grows with the product of the two
    ''' tables' row counts. If several player rows share one PlayerID, each is applied in turn: the
    ''' last one's values remain, and Update rises once per match.
    ''' </summary>
    Private Sub Merge_DB2012()
        Dim Ligne_Players As Integer

        ' The view's Sort must be set to ID before any Find call, because DataView.Find searches
        ' on the sort key. The view is built once and reused for every nationality lookup in both
        ' branches.
        Dim View_Nationalities As New DataView(Main_Form.Table_Nationalites_2013)
        View_Nationalities.Sort = "ID"

        ' Holds the English nationality name found by the lookup, or Nothing when the lookup
        ' fails. Both branches reassign it on every match, so a name from an earlier player never
        ' carries over to the next row.
        Dim Nom_Nationalite As String
        Dim Index_Nationalite_IDTEAM As Integer
        Dim Index_Nationalite_IDTEAM2 As Integer


        ' The bar starts from zero, and its Maximum is set from the reference table's row count
        ' inside the loop.
        Main_Form.ToolStripProgressBar1.Minimum = 0
        Main_Form.ToolStripProgressBar1.Value = 0

        Ligne_Players = 0
        ' The outer loop runs over reference rows. Maximum is set to the same row count on each
        ' pass, and the PerformStep call at the end of each pass moves the bar forward.
        For Ligne_DB As Integer = 0 To Main_Form.Table_PES_Database_2013.Rows.Count - 1
            Main_Form.ToolStripProgressBar1.Maximum = Main_Form.Table_PES_Database_2013.Rows.Count
            ' The inner loop scans all player rows for each reference row; it has no early exit,
            ' so later matches are still applied.
            For Ligne_Players = 0 To Main_Form.Table_Players_2013.Rows.Count - 1
                ' A reference row is changed only when its ID equals a player row's PlayerID.
                ' Reference rows with no matching player keep every column as it was, including
                ' Update and PES2012_4.00.
                If Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("ID") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("PlayerID") Then
                    ' IDs under 65535 take this branch, which sets Fake to False and clears
                    ' Real_Name. An ID of 65535 or above, for example 70000, takes the Else
                    ' branch, which sets Fake to True and leaves Real_Name untouched.
                    If Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("ID") < 65535 Then
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Name") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nom")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Real_Name") = ""

                        ' A nationality code above 4096 has 4096 subtracted before the lookup,
                        ' while a code of 4096 or lower is looked up unchanged. For example, 4101
                        ' is searched as 5, 12 is searched as 12, and 4096 itself is searched as
                        ' 4096.
                        If Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nationalite") > 4096 Then
                            ' Find returns -1 when no nationality has that ID; the row then keeps
                            ' its current nationality.
                            Index_Nationalite_IDTEAM = View_Nationalities.Find(Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nationalite") - 4096)
                            If Index_Nationalite_IDTEAM >= 0 Then Nom_Nationalite = View_Nationalities.Item(Index_Nationalite_IDTEAM).Item("Name_English") Else Nom_Nationalite = Nothing
                        Else
                            Index_Nationalite_IDTEAM2 = View_Nationalities.Find(Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nationalite"))
                            If Index_Nationalite_IDTEAM2 >= 0 Then Nom_Nationalite = View_Nationalities.Item(Index_Nationalite_IDTEAM2).Item("Name_English") Else Nom_Nationalite = Nothing
                        End If

                        ' Only a found name overwrites Nationality, so a code missing from the
                        ' nationality table keeps the row's previous nationality.
                        If Nom_Nationalite IsNot Nothing Then Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Nationality") = Nom_Nationalite
                        ' Age, Height, Weight and Position are copied straight from the player
                        ' row's Age, Taille, Poids and Positionenregistree columns, with no
                        ' conversion.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Age") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Age")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Height") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Weight") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Position") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Positionenregistree")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Fake") = False
                        ' Update counts how many times this row has been matched across merges. A
                        ' row holding 3 becomes 4 here, and rises again on each further matching
                        ' player row in this same run.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Update") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Update") + 1
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("First_Name") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("First_Name")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.6")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.7") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.7")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_0.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_1.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_2.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_7.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_7.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_0.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_1.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_2.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_3.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_3.00")
                        ' Marks the row as present in this merge. Rows that no player matched keep
                        ' whatever value this column held before.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_4.00") = True
                    Else
                        ' Same copy as the branch above, except that Real_Name is left as it was
                        ' and Fake is set to True.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Name") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nom")
                        ' Same offset rule as above: a code above 4096 is reduced by 4096 before
                        ' the Find, and any other code is searched as is.
                        If Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nationalite") > 4096 Then
                            Index_Nationalite_IDTEAM = View_Nationalities.Find(Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nationalite") - 4096)
                            If Index_Nationalite_IDTEAM >= 0 Then Nom_Nationalite = View_Nationalities.Item(Index_Nationalite_IDTEAM).Item("Name_English") Else Nom_Nationalite = Nothing
                        Else
                            Index_Nationalite_IDTEAM2 = View_Nationalities.Find(Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Nationalite"))
                            If Index_Nationalite_IDTEAM2 >= 0 Then Nom_Nationalite = View_Nationalities.Item(Index_Nationalite_IDTEAM2).Item("Name_English") Else Nom_Nationalite = Nothing
                        End If
                        ' As in the first branch, a failed lookup leaves the existing Nationality
                        ' in place.
                        If Nom_Nationalite IsNot Nothing Then Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Nationality") = Nom_Nationalite
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Age") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Age")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Height") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Weight") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Position") = Main_Form.Table_Players_2013.Rows(Ligne_Players).Item("Positionenregistree")
                        ' Fake is True only for rows whose ID is 65535 or above, the opposite of
                        ' the first branch.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Fake") = True
                        ' The count rises by one per match here too, so rows in both ID ranges
                        ' track their merges the same way.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Update") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("Update") + 1
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("First_Name") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("First_Name")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2008_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2009_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.6")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.7") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2010_1.7")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_0.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_1.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_2.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_7.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2011_7.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_0.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_1.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_2.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_3.00") = Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_3.00")
                        ' Rows in this ID range are flagged the same way as the rest, so the flag
                        ' does not tell the two branches apart; Fake does that.
                        Main_Form.Table_PES_Database_2013.Rows(Ligne_DB).Item("PES2012_4.00") = True
                    End If
                End If
            Next
            ' The bar advances once per reference row, whether or not any player row matched it.
            Main_Form.ToolStripProgressBar1.PerformStep()
        Next
        ' Writes the whole merged table, not just the changed rows, into the Ressources\DB folder
        ' under the application's startup path. The file uses semicolons as separators and UTF-8
        ' encoding, and "ID" is passed as the column argument. The export runs only after every
        ' reference row has been processed.
        ModuleBase.Export_Datatable_To_CSV(Main_Form.Table_PES_Database_2013, "ID", Application.StartupPath & "\Ressources\DB\" & "Konami_Players_DB_2012_4.00" & ".csv", ";", System.Text.Encoding.UTF8)
    End Sub

End Class
