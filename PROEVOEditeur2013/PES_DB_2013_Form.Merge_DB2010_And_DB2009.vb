' Copies player data from older game-version tables into the shared 2013 player table held on
' Main_Form, then writes that table out as a CSV file. Merge_DB2010 reads Table_Players_2010 and
' Merge_DB2009 reads Table_Players_2009. Both match rows by the 2013 ID against the source
' PlayerID and overwrite name, nationality, age, height, weight and position. A sorted view over
' Table_Nationalites_2013 turns numeric nationality codes into English names. Each merge sets a
' version flag on a matched row, raises its Update counter and steps Main_Form's toolbar progress
' bar once per 2013 row. Both methods change the same table, so running one after the other layers
' their changes, and the later call's values win for shared fields.
Imports System.Data.SqlClient
Imports System.Text
Imports FreeImageAPI

Partial Public Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Merges Table_Players_2010 into Table_PES_Database_2013 in place. For each 2013 row it scans
    ''' every 2010 row, so the work grows with the product of both row counts. Rows with no matching
    ''' PlayerID are left as they were, but they are still part of the export at the end.
    ''' </summary>
    Private Sub Merge_DB2010()
        ' DataView.Find searches on the sort key, so the view must be sorted by ID before the
        ' lookups below. Find returns a position within this sorted view, which is why the name is
        ' read back through the view rather than the table.
        Dim View_Nationality As DataView = New DataView(Main_Form.Table_Nationalites_2013)
        View_Nationality.Sort = "ID"

        Dim Nationality As String
        Dim Index_PES As Integer

        Dim NBLengthProgBar As Integer

        ' The bar starts empty. Its Maximum is set inside the loop to the 2013 row count, which
        ' matches the one PerformStep per outer row.
        Main_Form.ToolStripProgressBar1.Minimum = 0
        Main_Form.ToolStripProgressBar1.Value = 0

        Dim IndexLengthProgBar As Integer = 0

        For b = 0 To Main_Form.Table_PES_Database_2013.Rows.Count - 1
            Main_Form.ToolStripProgressBar1.Maximum = Main_Form.Table_PES_Database_2013.Rows.Count

            ' Every source row is tested, not just the first match. If two 2010 rows share a
            ' PlayerID, both are applied in turn, the last one's values stay and Update is raised
            ' twice.
            For a = 0 To Main_Form.Table_Players_2010.Rows.Count - 1
                If Main_Form.Table_PES_Database_2013.Rows(b)("ID") = Main_Form.Table_Players_2010.Rows(a)("PlayerID") Then

                    ' IDs below 65535 are marked Fake False and have Real_Name cleared. IDs of
                    ' 65535 and above go to the Else branch, which writes the same fields but sets
                    ' Fake True and leaves Real_Name as it was.
                    If Main_Form.Table_PES_Database_2013.Rows(b)("ID") < 65535 Then
                        Main_Form.Table_PES_Database_2013.Rows(b)("Name") = Main_Form.Table_Players_2010.Rows(a)("Nom")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Real_Name") = ""

                        ' Codes above 4096 have 4096 taken off before the lookup. A Nationalite of
                        ' 4100 is looked up as ID 4, while exactly 4096 is not greater and is
                        ' looked up as 4096 itself.
                        If Main_Form.Table_Players_2010.Rows(a)("Nationalite") > 4096 Then
                            ' Find returns -1 when no nationality has this ID. The row then keeps
                            ' its current Nationality, and the merge carries on.
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2010.Rows(a)("Nationalite") - 4096)
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        Else
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2010.Rows(a)("Nationalite"))
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        End If

                        ' Index_PES holds the result of whichever Find ran above, so this guard
                        ' skips the write exactly when that lookup failed, and Nationality is only
                        ' read when it was just assigned.
                        If Index_PES >= 0 Then Main_Form.Table_PES_Database_2013.Rows(b)("Nationality") = Nationality
                        ' These fields are copied as they stand from the 2010 row's columns into
                        ' the differently named 2013 columns, with no conversion in this code.
                        Main_Form.Table_PES_Database_2013.Rows(b)("Age") = Main_Form.Table_Players_2010.Rows(a)("Age")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Height") = Main_Form.Table_Players_2010.Rows(a)("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Weight") = Main_Form.Table_Players_2010.Rows(a)("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Position") = Main_Form.Table_Players_2010.Rows(a)("Positionenregistree")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Fake") = False

                        ' Update grows by one for each matching source row, and it keeps counting
                        ' across every merge run against the table.
                        Main_Form.Table_PES_Database_2013.Rows(b)("Update") += 1

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.4")

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.6")
                        ' Only the PES2010_1.7 flag is set to True here. Flags set by earlier
                        ' merges keep their values, so they still show on the row.
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.7") = True

                    Else
                        ' Same copy as above, for IDs of 65535 or more, with Real_Name not
                        ' touched.
                        Main_Form.Table_PES_Database_2013.Rows(b)("Name") = Main_Form.Table_Players_2010.Rows(a)("Nom")

                        If Main_Form.Table_Players_2010.Rows(a)("Nationalite") > 4096 Then
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2010.Rows(a)("Nationalite") - 4096)
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        Else
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2010.Rows(a)("Nationalite"))
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        End If

                        If Index_PES >= 0 Then Main_Form.Table_PES_Database_2013.Rows(b)("Nationality") = Nationality
                        Main_Form.Table_PES_Database_2013.Rows(b)("Age") = Main_Form.Table_Players_2010.Rows(a)("Age")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Height") = Main_Form.Table_Players_2010.Rows(a)("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Weight") = Main_Form.Table_Players_2010.Rows(a)("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Position") = Main_Form.Table_Players_2010.Rows(a)("Positionenregistree")
                        ' Fake is True for these high IDs. Apart from Real_Name, this is the only
                        ' written value that differs from the other branch.
                        Main_Form.Table_PES_Database_2013.Rows(b)("Fake") = True

                        Main_Form.Table_PES_Database_2013.Rows(b)("Update") += 1

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.4")

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.6")
                        ' The PES2010_1.7 flag is set for high IDs too, so every matched row
                        ' carries it whichever branch ran.
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2010_1.7") = True

                    End If
                End If
            Next
            ' Steps once per 2013 row, whether or not it matched, so the bar follows the outer
            ' loop only.
            Main_Form.ToolStripProgressBar1.PerformStep()
        Next

        ' Writes the whole merged table to Ressources\DB under the application's startup folder,
        ' with ";" separators and UTF-8 encoding. The file name carries the same version tag as
        ' the flag set above.
        Export_Datatable_To_CSV(Main_Form.Table_PES_Database_2013, "ID", Application.StartupPath & "\Ressources\DB\Konami_Players_DB_2010_1.7.csv", ";", System.Text.Encoding.UTF8)

    End Sub


    ''' <summary>
    ''' Same merge as Merge_DB2010, but with Table_Players_2009 as the source. It sets PES2009_1.4
    ''' instead of PES2010_1.7, leaves the PES2010 columns alone and exports to its own file.
    ''' </summary>
    Private Sub Merge_DB2009()
        Dim View_Nationality As DataView = New DataView(Main_Form.Table_Nationalites_2013)
        View_Nationality.Sort = "ID"

        Dim Nationality As String
        Dim Index_PES As Integer

        Dim NBLengthProgBar As Integer

        Main_Form.ToolStripProgressBar1.Minimum = 0
        Main_Form.ToolStripProgressBar1.Value = 0

        Dim IndexLengthProgBar As Integer = 0

        For b = 0 To Main_Form.Table_PES_Database_2013.Rows.Count - 1
            Main_Form.ToolStripProgressBar1.Maximum = Main_Form.Table_PES_Database_2013.Rows.Count

            For a = 0 To Main_Form.Table_Players_2009.Rows.Count - 1
                If Main_Form.Table_PES_Database_2013.Rows(b)("ID") = Main_Form.Table_Players_2009.Rows(a)("PlayerID") Then

                    ' Same 65535 split as in Merge_DB2010: below it the row is marked not Fake and
                    ' Real_Name is emptied.
                    If Main_Form.Table_PES_Database_2013.Rows(b)("ID") < 65535 Then
                        Main_Form.Table_PES_Database_2013.Rows(b)("Name") = Main_Form.Table_Players_2009.Rows(a)("Nom")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Real_Name") = ""

                        ' Same 4096 offset as in Merge_DB2010, so a Nationalite of 4097 is looked
                        ' up as ID 1.
                        If Main_Form.Table_Players_2009.Rows(a)("Nationalite") > 4096 Then
                            ' Find returns -1 when no nationality has this ID. The row then keeps
                            ' its current Nationality, and the merge carries on.
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2009.Rows(a)("Nationalite") - 4096)
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        Else
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2009.Rows(a)("Nationalite"))
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        End If

                        If Index_PES >= 0 Then Main_Form.Table_PES_Database_2013.Rows(b)("Nationality") = Nationality
                        Main_Form.Table_PES_Database_2013.Rows(b)("Age") = Main_Form.Table_Players_2009.Rows(a)("Age")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Height") = Main_Form.Table_Players_2009.Rows(a)("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Weight") = Main_Form.Table_Players_2009.Rows(a)("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Position") = Main_Form.Table_Players_2009.Rows(a)("Positionenregistree")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Fake") = False

                        Main_Form.Table_PES_Database_2013.Rows(b)("Update") += 1

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3")
                        ' Sets only the PES2009_1.4 flag. PES2010 flags are not written here, so a
                        ' row merged earlier by Merge_DB2010 keeps its PES2010_1.7 flag.
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.4") = True

                    Else
                        Main_Form.Table_PES_Database_2013.Rows(b)("Name") = Main_Form.Table_Players_2009.Rows(a)("Nom")

                        If Main_Form.Table_Players_2009.Rows(a)("Nationalite") > 4096 Then
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2009.Rows(a)("Nationalite") - 4096)
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        Else
                            Index_PES = View_Nationality.Find(Main_Form.Table_Players_2009.Rows(a)("Nationalite"))
                            If Index_PES >= 0 Then Nationality = View_Nationality(Index_PES)("Name_English")
                        End If

                        If Index_PES >= 0 Then Main_Form.Table_PES_Database_2013.Rows(b)("Nationality") = Nationality
                        Main_Form.Table_PES_Database_2013.Rows(b)("Age") = Main_Form.Table_Players_2009.Rows(a)("Age")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Height") = Main_Form.Table_Players_2009.Rows(a)("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Weight") = Main_Form.Table_Players_2009.Rows(a)("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(b)("Position") = Main_Form.Table_Players_2009.Rows(a)("Positionenregistree")
                        ' High IDs are marked Fake, and Real_Name keeps its value.
                        Main_Form.Table_PES_Database_2013.Rows(b)("Fake") = True

                        Main_Form.Table_PES_Database_2013.Rows(b)("Update") += 1

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(b)("PES2009_1.4") = True
                    End If
                End If
            Next
            ' One step per 2013 row, as in Merge_DB2010.
            Main_Form.ToolStripProgressBar1.PerformStep()
        Next

        ' Exports the full 2013 table to a file separate from Merge_DB2010's, so running both
        ' merges leaves two CSV files, each a snapshot of the table after that merge.
        Export_Datatable_To_CSV(Main_Form.Table_PES_Database_2013, "ID", Application.StartupPath & "\Ressources\DB\Konami_Players_DB_2009_1.4.csv", ";", System.Text.Encoding.UTF8)

    End Sub

End Class
