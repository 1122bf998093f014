' Merges player details from the 2011 players table into the 2013 player database table held on
' Main_Form, then writes the merged table to a CSV file. For each 2013 row it scans every 2011 row
' for an equal player ID. On a match it copies name, nationality, age, height, weight and
' position, raises the Update counter and sets the PES2011_7.00 column. Nationality codes become
' English names through a view of the nationalities table sorted on ID. The progress bar on
' Main_Form steps once per 2013 row, and the export runs only after every row has been processed.
Imports PES2013Lib
Imports System.Data.OleDb
Imports System.Text
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads and writes the tables on Main_Form directly, so the 2013 table is edited in place.
    ''' 2013 rows with no matching PlayerID are left as they were but are still written to the CSV.
    ''' </summary>
    Private Sub Merge_DB2011()

        ' Declared once for the whole merge and never reset, so it can hold a name left over from
        ' an earlier player. For that reason the writes below test index rather than this
        ' variable.
        Dim Nationality As String
        Dim View_Nations As New DataView(Main_Form.Table_Nationalites_2013)

        ' DataView.Find searches on the Sort key, so Sort must be set to ID before any Find call;
        ' Find throws on an unsorted view.
        View_Nations.Sort = "ID"
        ' The bar starts empty; its Maximum is set inside the loop to the 2013 row count.
        Main_Form.ToolStripProgressBar1.Minimum = 0
        Main_Form.ToolStripProgressBar1.Value = 0
        Dim index As Integer = 0

        ' The inner loop scans all 2011 rows for each 2013 row, so the work is the product of the
        ' two row counts: 5000 rows against 4000 rows means 20,000,000 comparisons.
        For i = 0 To Main_Form.Table_PES_Database_2013.Rows.Count - 1

            ' Set on every pass to the same value. This makes the bar's range equal the number of
            ' PerformStep calls made below.
            Main_Form.ToolStripProgressBar1.Maximum = Main_Form.Table_PES_Database_2013.Rows.Count

            ' Nothing leaves the loop after a match. If a PlayerID appears twice in the 2011
            ' table, both rows are applied: the later row's values win and Update rises by 2.
            For j = 0 To Main_Form.Table_Players_2011.Rows.Count - 1

                ' Both Item values are Objects, so this equality is resolved at run time.
                If Main_Form.Table_PES_Database_2013.Rows(i).Item("ID") = Main_Form.Table_Players_2011.Rows(j).Item("PlayerID") Then
                    ' The branches split at 65535. ID 65534 takes this branch, with Fake set False
                    ' and Real_Name cleared. ID 65535 and above take the Else branch, with Fake
                    ' set True and Real_Name kept.
                    If Main_Form.Table_PES_Database_2013.Rows(i).Item("ID") < 65535 Then
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Name") = Main_Form.Table_Players_2011.Rows(j).Item("Nom")
                        ' Only this branch blanks Real_Name, so the shown name afterwards comes
                        ' from the 2011 Nom value alone.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Real_Name") = ""
                        ' Codes above 4096 have 4096 removed before the lookup, so 4100 looks up
                        ' nation ID 4. The code 4096 itself is not above the limit and is looked
                        ' up unchanged.
                        If Main_Form.Table_Players_2011.Rows(j).Item("Nationalite") > 4096 Then
                            ' Find returns -1 for a code missing from the nations table. Such a
                            ' player keeps the Nationality already in the 2013 row, and the merge
                            ' carries on.
                            index = View_Nations.Find(Main_Form.Table_Players_2011.Rows(j).Item("Nationalite") - 4096)
                            If index >= 0 Then Nationality = View_Nations.Item(index).Item("Name_English")
                        Else
                            index = View_Nations.Find(Main_Form.Table_Players_2011.Rows(j).Item("Nationalite"))
                            If index >= 0 Then Nationality = View_Nations.Item(index).Item("Name_English")
                        End If
                        ' Gated on index from the lookup just made. A failed lookup therefore
                        ' cannot write the stale name held in Nationality.
                        If index >= 0 Then Main_Form.Table_PES_Database_2013.Rows(i).Item("Nationality") = Nationality
                        ' The 2011 column names differ from the 2013 ones: Taille maps to Height,
                        ' Poids to Weight and Positionenregistree to Position.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Age") = Main_Form.Table_Players_2011.Rows(j).Item("Age")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Height") = Main_Form.Table_Players_2011.Rows(j).Item("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Weight") = Main_Form.Table_Players_2011.Rows(j).Item("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Position") = Main_Form.Table_Players_2011.Rows(j).Item("Positionenregistree")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Fake") = False
                        ' Adds one to the row's current Update value, so the count grows on each
                        ' merge run and on each matching 2011 row.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Update") = Main_Form.Table_PES_Database_2013.Rows(i).Item("Update") + 1

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.4")

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.6")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.7") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.7")

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_0.00") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_1.00") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_2.00") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_2.00")
                        ' Set True on every matched row, whatever its earlier value. The
                        ' earlier-release columns above keep the values they had.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_7.00") = True

                    Else
                        ' Same copy as the first branch, except Real_Name is left as it was.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Name") = Main_Form.Table_Players_2011.Rows(j).Item("Nom")
                        If Main_Form.Table_Players_2011.Rows(j).Item("Nationalite") > 4096 Then
                            index = View_Nations.Find(Main_Form.Table_Players_2011.Rows(j).Item("Nationalite") - 4096)
                            If index >= 0 Then Nationality = View_Nations.Item(index).Item("Name_English")
                        Else
                            index = View_Nations.Find(Main_Form.Table_Players_2011.Rows(j).Item("Nationalite"))
                            If index >= 0 Then Nationality = View_Nations.Item(index).Item("Name_English")
                        End If
                        If index >= 0 Then Main_Form.Table_PES_Database_2013.Rows(i).Item("Nationality") = Nationality
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Age") = Main_Form.Table_Players_2011.Rows(j).Item("Age")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Height") = Main_Form.Table_Players_2011.Rows(j).Item("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Weight") = Main_Form.Table_Players_2011.Rows(j).Item("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Position") = Main_Form.Table_Players_2011.Rows(j).Item("Positionenregistree")
                        ' High IDs are marked Fake here. The first branch clears that mark for IDs
                        ' below 65535.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Fake") = True
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("Update") = Main_Form.Table_PES_Database_2013.Rows(i).Item("Update") + 1

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2009_1.4")

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.6")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.7") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2010_1.7")

                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_0.00") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_1.00") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_2.00") = Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_2.00")
                        ' Matched rows in both branches end with this column True, so the column
                        ' marks every row that took 2011 data in this merge.
                        Main_Form.Table_PES_Database_2013.Rows(i).Item("PES2011_7.00") = True

                    End If
                End If
            Next

            ' Runs once per 2013 row, matched or not, so the bar tracks outer rows and not
            ' matches.
            Main_Form.ToolStripProgressBar1.PerformStep()

        Next

        ' Runs once, after the whole table has been merged. It writes the table, matched and
        ' unmatched rows alike, as semicolon-separated UTF-8 text to a fixed file in the
        ' Ressources\DB folder under the application's startup path, passing ID as the column
        ' name.
        Export_Datatable_To_CSV(Main_Form.Table_PES_Database_2013, "ID", Application.StartupPath & "\Ressources\DB\Konami_Players_DB_2011_7.00.csv", ";", Encoding.UTF8)

    End Sub

End Class
