' Merges per-player data from the players table into the master 2013 database table, then writes
' the master table out as a semicolon-separated CSV file. For each master row, every players row
' is scanned for a PlayerID equal to the master ID. On a match, the name, nationality, age,
' height, weight and position are copied across, the Update counter rises by one and the
' PES2013_2.00 flag is set. Nationality codes become English names through a sorted view of the
' nationality table, built once before the loops. The tables and the progress bar all live on
' Main_Form, so they must be filled before this runs.
Imports System.Text
Imports Microsoft.VisualBasic.ControlChars
Imports System.Environment

Partial Public Class PES_DB_2013_Form
    Inherits Form

    ''' <summary>
    ''' Runs the whole merge in one synchronous pass, comparing every master row with every players
    ''' row. With 5,000 rows on each side, that is 25 million ID comparisons. The inner loop does
    ''' not stop at the first match. If two players rows share a PlayerID, both are applied in
    ''' order, the later values win, and Update is raised once per match.
    ''' </summary>
    Private Sub Merge_DB2013()

        Dim DV_Nat As DataView
        ' The view is sorted on ID because DataView.Find searches the sort key, and Find throws
        ' when no sort is set. The same view serves every lookup, so it is built once here instead
        ' of once per match.
        DV_Nat = New DataView(Main_Form.Table_Nationalites_2013)
        DV_Nat.Sort = "ID"

        ' Nat is shared by both branches and reused from one player to the next. Each match sets
        ' it afresh, to a name or to Nothing, before it is read, so no value carries over between
        ' players.
        Dim Nat As String
        Dim IndexNat1, IndexNat2 As Integer

        ' The bar starts empty. It advances by its Step once per master row, whether or not that
        ' row found a match.
        Main_Form.ToolStripProgressBar1.Minimum = 0
        Main_Form.ToolStripProgressBar1.Value = 0

        For i As Integer = 0 To Main_Form.Table_PES_Database_2013.Rows.Count - 1

            ' Maximum is reassigned on every outer pass, but no rows are added or removed in this
            ' method, so it gets the same master row count each time.
            Main_Form.ToolStripProgressBar1.Maximum = Main_Form.Table_PES_Database_2013.Rows.Count

            For j As Integer = 0 To Main_Form.Table_Players_2013.Rows.Count - 1

                ' Master rows with no matching PlayerID are left as they were. Their Update count
                ' and their PES2013_2.00 value are not touched here.
                If Main_Form.Table_PES_Database_2013.Rows(i)("ID") = Main_Form.Table_Players_2013.Rows(j)("PlayerID") Then

                    'remplissage des données du fichier Konami_Players_DB_2013_1.00.csv 
                    'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                    If Main_Form.Table_PES_Database_2013.Rows(i)("ID") < 65535 Then
                        ' This branch handles IDs below 65535, for example 1200. It overwrites
                        ' Name, blanks Real_Name and later sets Fake to False, so a row once
                        ' marked fake is reset by this merge.
                        Main_Form.Table_PES_Database_2013.Rows(i)("Name") = Main_Form.Table_Players_2013.Rows(j)("Nom")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Real_Name") = ""

                        ' Codes above 4096 are reduced by 4096 before the lookup, so 4200 is
                        ' looked up as 104, while a code of 4096 or less is looked up as it
                        ' stands.
                        If Main_Form.Table_Players_2013.Rows(j)("Nationalite") > 4096 Then
                            ' The reduced code may be missing from the nationality table. Find returns
                            ' -1 when it is, and the row then keeps its current nationality.
                            IndexNat1 = DV_Nat.Find(Main_Form.Table_Players_2013.Rows(j)("Nationalite") - 4096)
                            If IndexNat1 >= 0 Then Nat = DV_Nat(IndexNat1)("Name_English") Else Nat = Nothing
                        Else
                            IndexNat2 = DV_Nat.Find(Main_Form.Table_Players_2013.Rows(j)("Nationalite"))
                            If IndexNat2 >= 0 Then Nat = DV_Nat(IndexNat2)("Name_English") Else Nat = Nothing
                        End If

                        ' Nat is Nothing only when the code is missing from the table.
                        If Nat IsNot Nothing Then Main_Form.Table_PES_Database_2013.Rows(i)("Nationality") = Nat
                        ' These values are copied as they are, with no conversion or range check
                        ' in this code; the target column's type decides how each is stored.
                        Main_Form.Table_PES_Database_2013.Rows(i)("Age") = Main_Form.Table_Players_2013.Rows(j)("Age")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Height") = Main_Form.Table_Players_2013.Rows(j)("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Weight") = Main_Form.Table_Players_2013.Rows(j)("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Position") = Main_Form.Table_Players_2013.Rows(j)("Positionenregistree")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Fake") = False

                        ' Update counts merges of this row. A row at 2 becomes 3 here, and rises
                        ' again for each further matching players row or each later run.
                        Main_Form.Table_PES_Database_2013.Rows(i)("Update") = Main_Form.Table_PES_Database_2013.Rows(i)("Update") + 1

                        ' From here on, each column is written back with its own current value, so
                        ' its content stays unchanged. Only the columns assigned above and the
                        ' PES2013_2.00 flag receive new data from this merge.
                        Main_Form.Table_PES_Database_2013.Rows(i)("First_Name") = Main_Form.Table_PES_Database_2013.Rows(i)("First_Name")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.4")

                        'remplissage des données du fichier Konami_Players_DB_2010_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.6")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.7") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.7")

                        'remplissage des données du fichier Konami_Players_DB_2011_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_0.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_1.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_2.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_7.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_7.00")

                        'remplissage des données du fichier Konami_Players_DB_2012_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_0.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_1.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_2.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_3.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_3.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_4.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_4.00")

                        'remplissage des données du fichier Konami_Players_DB_2013_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2013_0.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2013_0.00")

                        'remplissage d'un champ pour le fichier Konami_Players_DB_2013_2.00.csv
                        'pour savoir quel joueur est dans les fichier Konami_Players_DB_2013_1.00.csv et 2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2013_2.00") = True

                    Else

                        ' This branch handles IDs of 65535 and above, for example 70000. It copies
                        ' the same player fields as the first branch, but Real_Name keeps whatever
                        ' it held and Fake becomes True.
                        Main_Form.Table_PES_Database_2013.Rows(i)("Name") = Main_Form.Table_Players_2013.Rows(j)("Nom")

                        ' This is the same nationality lookup as in the first branch: 4097 is
                        ' looked up as 1, and an unknown code leaves the current Nationality in
                        ' place.
                        If Main_Form.Table_Players_2013.Rows(j)("Nationalite") > 4096 Then
                            IndexNat1 = DV_Nat.Find(Main_Form.Table_Players_2013.Rows(j)("Nationalite") - 4096)
                            If IndexNat1 >= 0 Then Nat = DV_Nat(IndexNat1)("Name_English") Else Nat = Nothing
                        Else
                            IndexNat2 = DV_Nat.Find(Main_Form.Table_Players_2013.Rows(j)("Nationalite"))
                            If IndexNat2 >= 0 Then Nat = DV_Nat(IndexNat2)("Name_English") Else Nat = Nothing
                        End If

                        If Nat IsNot Nothing Then Main_Form.Table_PES_Database_2013.Rows(i)("Nationality") = Nat
                        Main_Form.Table_PES_Database_2013.Rows(i)("Age") = Main_Form.Table_Players_2013.Rows(j)("Age")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Height") = Main_Form.Table_Players_2013.Rows(j)("Taille")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Weight") = Main_Form.Table_Players_2013.Rows(j)("Poids")
                        Main_Form.Table_PES_Database_2013.Rows(i)("Position") = Main_Form.Table_Players_2013.Rows(j)("Positionenregistree")
                        ' Every matched row at or above the 65535 threshold ends up with Fake set
                        ' to True, whatever it held before.
                        Main_Form.Table_PES_Database_2013.Rows(i)("Fake") = True

                        ' As in the first branch, Update is raised once per match, so duplicate
                        ' PlayerIDs raise it more than once in a single run.
                        Main_Form.Table_PES_Database_2013.Rows(i)("Update") = Main_Form.Table_PES_Database_2013.Rows(i)("Update") + 1

                        ' As in the first branch, these columns are written back with their own
                        ' values, so the data from earlier merges is kept untouched.
                        Main_Form.Table_PES_Database_2013.Rows(i)("First_Name") = Main_Form.Table_PES_Database_2013.Rows(i)("First_Name")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.0") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.1") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.2") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2008_1.2")

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.0") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.1") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.2") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.3") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.4") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2009_1.4")

                        'remplissage des données du fichier Konami_Players_DB_2010_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.0") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.0")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.1") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.1")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.2") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.2")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.3") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.3")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.4") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.4")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.5") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.5")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.6") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.6")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.7") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2010_1.7")

                        'remplissage des données du fichier Konami_Players_DB_2011_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_0.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_1.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_2.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_7.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2011_7.00")

                        'remplissage des données du fichier Konami_Players_DB_2012_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_0.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_0.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_1.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_1.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_2.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_2.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_3.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_3.00")
                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_4.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2012_4.00")

                        'remplissage des données du fichier Konami_Players_DB_2013_0.00.csv 
                        'dans les champs correspondants de Konami_Players_DB_2013_2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2013_0.00") = Main_Form.Table_PES_Database_2013.Rows(i)("PES2013_0.00")

                        'remplissage d'un champ pour le fichier Konami_Players_DB_2013_2.00.csv
                        'pour savoir quel joueur est dans les fichier Konami_Players_DB_2013_1.00.csv et 2.00.csv

                        Main_Form.Table_PES_Database_2013.Rows(i)("PES2013_2.00") = True

                    End If

                End If
            Next

            ' Stepping after the inner loop ties progress to master rows only. A row with several
            ' matches, or none, still counts as exactly one step.
            Main_Form.ToolStripProgressBar1.PerformStep()

        Next

        ' The export runs once, after every master row has been processed, so the file holds the
        ' whole merged table. It targets Ressources\DB under the application's start folder, with
        ' semicolon separators and UTF-8 encoding.
        Export_Datatable_To_CSV(Main_Form.Table_PES_Database_2013, "ID", Application.StartupPath & "\Ressources\DB\Konami_Players_DB_2013_2.00.csv", ";", System.Text.Encoding.UTF8)

    End Sub

End Class
