' Finds players in the 2013 player table that look like copies of one another, and lists the
' players whose face is linked to a slot within the face count; both results go into the form's
' ToolStripListPlayer. TriJoueursDuplicate builds a DataView over Main_Form.Table_Players_2013,
' sorts and filters it, then compares every pair of rows on the fields chosen by the
' Parametres_Generaux search options. Each matching pair is recorded both in tableDuplicate and in
' the list. TriJoueursParSpecialFaces_Index reuses the same vue_triee field with its own sort and
' filter and lists names only. Both methods clear the list and replace vue_triee, so whichever ran
' last decides what the list and the view hold.
Imports System.Data.SqlClient
Imports Be.Windows.Forms
Imports FreeImageAPI
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Microsoft.Office.Interop

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Sort Players & Set Special Faces visible slot"
    'sort players duplicate by index
    Private Sub TriJoueursDuplicate()
        ' tableDuplicate is rebuilt on every call, so the pairs from an earlier search are
        ' dropped. It gets one row for each player in a matched pair, keeping the player's Index
        ' alongside the name.
        tableDuplicate = New DataTable
        tableDuplicate.Columns.Add("Nom", Type.GetType("System.String"))
        ' The Index column is typed Int16, so each stored Index is converted to a 16-bit value
        ' when the row is filled.
        tableDuplicate.Columns.Add("Index", Type.GetType("System.Int16"))
        ' The list is cleared before any branch runs. If the current mix of search options matches
        ' none of the blocks below, the list ends up empty.
        ToolStripListPlayer.Items.Clear()
        vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Players_2013)
        ' Sorting by Index ascending means that in every pair (i, j) found below, the first player
        ' has the lower Index. This also makes the output follow the Index order of the first
        ' member of each pair.
        vue_triee.Sort = "Index ASC"
        ' Rows with PlayerID of 0 or below, or with a blank name, are left out. The positions 0 to
        ' Count-1 used by the loops therefore index only the filtered rows.
        vue_triee.RowFilter = "PlayerID >0 and Nom <> '' "
        Dim nom As String
        Dim nom_test As String
        ' The count is read once, and the loops rely on the view staying the same during the scan.
        Dim nbjoueurs_test As Integer = vue_triee.Count
        Dim compteur_duplicata As Integer
        ' Each of the eight If blocks tests all six search flags, so at most one block runs per
        ' call. Any other mix, such as name and age without nationality, matches no block and adds
        ' nothing. VB's And does not short-circuit, so every flag is passed through CBool on each
        ' test.
        If CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And CBool(Parametres_Generaux.Search_Age_Option) And CBool(Parametres_Generaux.Search_Height_Option) And CBool(Parametres_Generaux.Search_Weight_Option) And CBool(Parametres_Generaux.Search_Position_Option) Then
            ' Each row i is compared only with the rows after it, so each unordered pair is
            ' checked once. For n rows that makes n(n-1)/2 comparisons, for example 499,500 pairs
            ' for 1,000 players.
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                If nom <> "" Then
                    For j = i + 1 To nbjoueurs_test - 1
                        nom_test = vue_triee(j).Item("Nom")
                        ' Names are compared by ordinal code with case ignored. "Silva" and
                        ' "SILVA" match, but an accented spelling does not match the unaccented
                        ' one.
                        If String.Equals(nom, nom_test, StringComparison.OrdinalIgnoreCase) Then
                            ' The nested tests mean a pair is recorded only if it agrees on every
                            ' field this block checks. Each field is compared with = on the row
                            ' values.
                            If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                                If vue_triee(i).Item("Age") = vue_triee(j).Item("Age") Then
                                    If vue_triee(i).Item("Taille") = vue_triee(j).Item("Taille") Then
                                        If vue_triee(i).Item("Poids") = vue_triee(j).Item("Poids") Then
                                            If vue_triee(i).Item("Positionenregistree") = vue_triee(j).Item("Positionenregistree") Then
                                                ' Both members of the pair are appended, i first and
                                                ' then j. A player who matches several others is
                                                ' listed once per pair. Three identical rows at
                                                ' positions 0, 1 and 2 give the pairs (0,1), (0,2)
                                                ' and (1,2): six table rows and six list entries,
                                                ' with each player shown twice.
                                                row = tableDuplicate.NewRow()
                                                row("Nom") = nom
                                                ' The Index is taken from the view row, not the loop
                                                ' position, so it points back to the player's own
                                                ' record.
                                                row("Index") = vue_triee(i).Item("Index")
                                                tableDuplicate.Rows.Add(row)
                                                row = tableDuplicate.NewRow()
                                                row("Nom") = nom_test
                                                row("Index") = vue_triee(j).Item("Index")
                                                tableDuplicate.Rows.Add(row)
                                                ' List items are added in the same order as the
                                                ' table rows. The k-th list entry and the k-th row
                                                ' of tableDuplicate therefore describe the same
                                                ' player, and both additions must stay together and
                                                ' in this order.
                                                ToolStripListPlayer.Items.Add(nom)
                                                ToolStripListPlayer.Items.Add(nom_test)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Same pairwise scan, with position ignored: a pair must agree on name, nationality, age,
        ' height and weight.
        If CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And CBool(Parametres_Generaux.Search_Age_Option) And CBool(Parametres_Generaux.Search_Height_Option) And CBool(Parametres_Generaux.Search_Weight_Option) And Not CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                If nom <> "" Then
                    For j = i + 1 To nbjoueurs_test - 1
                        nom_test = vue_triee(j).Item("Nom")
                        If String.Equals(nom, nom_test, StringComparison.OrdinalIgnoreCase) Then
                            If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                                If vue_triee(i).Item("Age") = vue_triee(j).Item("Age") Then
                                    If vue_triee(i).Item("Taille") = vue_triee(j).Item("Taille") Then
                                        If vue_triee(i).Item("Poids") = vue_triee(j).Item("Poids") Then
                                            row = tableDuplicate.NewRow()
                                            row("Nom") = nom
                                            row("Index") = vue_triee(i).Item("Index")
                                            tableDuplicate.Rows.Add(row)
                                            row = tableDuplicate.NewRow()
                                            row("Nom") = nom_test
                                            row("Index") = vue_triee(j).Item("Index")
                                            tableDuplicate.Rows.Add(row)
                                            ToolStripListPlayer.Items.Add(nom)
                                            ToolStripListPlayer.Items.Add(nom_test)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Weight and position are ignored here. A pair must agree on name, nationality, age and
        ' height.
        If CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And CBool(Parametres_Generaux.Search_Age_Option) And CBool(Parametres_Generaux.Search_Height_Option) And Not CBool(Parametres_Generaux.Search_Weight_Option) And Not CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                If nom <> "" Then
                    For j = i + 1 To nbjoueurs_test - 1
                        nom_test = vue_triee(j).Item("Nom")
                        If String.Equals(nom, nom_test, StringComparison.OrdinalIgnoreCase) Then
                            If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                                If vue_triee(i).Item("Age") = vue_triee(j).Item("Age") Then
                                    If vue_triee(i).Item("Taille") = vue_triee(j).Item("Taille") Then
                                        row = tableDuplicate.NewRow()
                                        row("Nom") = nom
                                        row("Index") = vue_triee(i).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        row = tableDuplicate.NewRow()
                                        row("Nom") = nom_test
                                        row("Index") = vue_triee(j).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        ToolStripListPlayer.Items.Add(nom)
                                        ToolStripListPlayer.Items.Add(nom_test)
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Only name, nationality and age are compared, so players of different build with the same
        ' name and age from one country are paired.
        If CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And CBool(Parametres_Generaux.Search_Age_Option) And Not CBool(Parametres_Generaux.Search_Height_Option) And Not CBool(Parametres_Generaux.Search_Weight_Option) And Not CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                If nom <> "" Then
                    For j = i + 1 To nbjoueurs_test - 1
                        nom_test = vue_triee(j).Item("Nom")
                        If String.Equals(nom, nom_test, StringComparison.OrdinalIgnoreCase) Then
                            If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                                If vue_triee(i).Item("Age") = vue_triee(j).Item("Age") Then
                                    row = tableDuplicate.NewRow()
                                    row("Nom") = nom
                                    row("Index") = vue_triee(i).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    row = tableDuplicate.NewRow()
                                    row("Nom") = nom_test
                                    row("Index") = vue_triee(j).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    ToolStripListPlayer.Items.Add(nom)
                                    ToolStripListPlayer.Items.Add(nom_test)
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Name and nationality alone decide a match, so every same-named player of one nationality
        ' is paired with every other.
        If CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And Not CBool(Parametres_Generaux.Search_Age_Option) And Not CBool(Parametres_Generaux.Search_Height_Option) And Not CBool(Parametres_Generaux.Search_Weight_Option) And Not CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                If nom <> "" Then
                    For j = i + 1 To nbjoueurs_test - 1
                        nom_test = vue_triee(j).Item("Nom")
                        If String.Equals(nom, nom_test, StringComparison.OrdinalIgnoreCase) Then
                            If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                                row = tableDuplicate.NewRow()
                                row("Nom") = nom
                                row("Index") = vue_triee(i).Item("Index")
                                tableDuplicate.Rows.Add(row)
                                row = tableDuplicate.NewRow()
                                row("Nom") = nom_test
                                row("Index") = vue_triee(j).Item("Index")
                                tableDuplicate.Rows.Add(row)
                                ToolStripListPlayer.Items.Add(nom)
                                ToolStripListPlayer.Items.Add(nom_test)
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Name is the only test. Any two players whose names differ only in letter case form a
        ' pair, whatever their other data.
        If CBool(Parametres_Generaux.Search_Name_Option) And Not CBool(Parametres_Generaux.Search_Nationality_Option) And Not CBool(Parametres_Generaux.Search_Age_Option) And Not CBool(Parametres_Generaux.Search_Height_Option) And Not CBool(Parametres_Generaux.Search_Weight_Option) And Not CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                If nom <> "" Then
                    For j = i + 1 To nbjoueurs_test - 1
                        nom_test = vue_triee(j).Item("Nom")
                        If String.Equals(nom, nom_test, StringComparison.OrdinalIgnoreCase) Then
                            row = tableDuplicate.NewRow()
                            row("Nom") = nom
                            row("Index") = vue_triee(i).Item("Index")
                            tableDuplicate.Rows.Add(row)
                            row = tableDuplicate.NewRow()
                            row("Nom") = nom_test
                            row("Index") = vue_triee(j).Item("Index")
                            tableDuplicate.Rows.Add(row)
                            ToolStripListPlayer.Items.Add(nom)
                            ToolStripListPlayer.Items.Add(nom_test)
                        End If
                    Next
                End If
            Next
        End If
        ' The name is not compared in this block. Players who share nationality, age, height and
        ' weight are paired even when their names differ, and each list entry shows the player's
        ' own name. Common combinations of these values can produce many pairs.
        If Not CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And CBool(Parametres_Generaux.Search_Age_Option) And CBool(Parametres_Generaux.Search_Height_Option) And CBool(Parametres_Generaux.Search_Weight_Option) And Not CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                For j = i + 1 To nbjoueurs_test - 1
                    nom_test = vue_triee(j).Item("Nom")
                    If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                        If vue_triee(i).Item("Age") = vue_triee(j).Item("Age") Then
                            If vue_triee(i).Item("Taille") = vue_triee(j).Item("Taille") Then
                                If vue_triee(i).Item("Poids") = vue_triee(j).Item("Poids") Then
                                    row = tableDuplicate.NewRow()
                                    row("Nom") = nom
                                    row("Index") = vue_triee(i).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    row = tableDuplicate.NewRow()
                                    row("Nom") = nom_test
                                    row("Index") = vue_triee(j).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    ToolStripListPlayer.Items.Add(nom)
                                    ToolStripListPlayer.Items.Add(nom_test)
                                End If
                            End If
                        End If
                    End If
                Next
            Next
        End If
        ' As in the block above, but position must match as well. The name is still read only so
        ' that it can be shown.
        If Not CBool(Parametres_Generaux.Search_Name_Option) And CBool(Parametres_Generaux.Search_Nationality_Option) And CBool(Parametres_Generaux.Search_Age_Option) And CBool(Parametres_Generaux.Search_Height_Option) And CBool(Parametres_Generaux.Search_Weight_Option) And CBool(Parametres_Generaux.Search_Position_Option) Then
            For i = 0 To nbjoueurs_test - 1
                compteur_duplicata = 0
                nom = vue_triee(i).Item("Nom")
                For j = i + 1 To nbjoueurs_test - 1
                    nom_test = vue_triee(j).Item("Nom")
                    If vue_triee(i).Item("Nationalite") = vue_triee(j).Item("Nationalite") Then
                        If vue_triee(i).Item("Age") = vue_triee(j).Item("Age") Then
                            If vue_triee(i).Item("Taille") = vue_triee(j).Item("Taille") Then
                                If vue_triee(i).Item("Poids") = vue_triee(j).Item("Poids") Then
                                    If vue_triee(i).Item("Positionenregistree") = vue_triee(j).Item("Positionenregistree") Then
                                        row = tableDuplicate.NewRow()
                                        row("Nom") = nom
                                        row("Index") = vue_triee(i).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        row = tableDuplicate.NewRow()
                                        row("Nom") = nom_test
                                        row("Index") = vue_triee(j).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        ToolStripListPlayer.Items.Add(nom)
                                        ToolStripListPlayer.Items.Add(nom_test)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            Next
        End If
    End Sub
    'sort faces
    Sub TriJoueursParSpecialFaces_Index()
        ' The previous list, whether it came from a duplicate search or from this method, is
        ' cleared first.
        ToolStripListPlayer.Items.Clear()
        vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Players_2013)
        ' Sorting by FaceSlot ascending makes the list show the players in slot order.
        vue_triee.Sort = "FaceSlot ASC"
        ' The upper bound for face slots comes from the regular and extra face counts in
        ' Parametres_2013. It is held as a string so it can be spliced into the filter text.
        Dim nb_faces_sup As String = Parametres_2013.NB_Faces_2013 + Parametres_2013.NB_ExtraFaces_2013
        ' Only players with a positive PlayerID, LinkingFace set to True and a FaceSlot not above
        ' the bound are kept. The bound is inserted as a quoted literal in the filter expression.
        vue_triee.RowFilter = "PlayerID >0 and LinkingFace = True and FaceSlot <= '" & nb_faces_sup & "' "
        ' The count is taken after the filter is applied, so the loop covers only the matching
        ' players.
        Dim nbjoueurs As Integer = vue_triee.Count
        For i = 0 To nbjoueurs - 1
            ' Only names are added. No table of Index values is built here, so tableDuplicate
            ' keeps whatever the last duplicate search left in it.
            ToolStripListPlayer.Items.Add(vue_triee(i).Item("Nom"))
        Next
    End Sub
#End Region

End Class
