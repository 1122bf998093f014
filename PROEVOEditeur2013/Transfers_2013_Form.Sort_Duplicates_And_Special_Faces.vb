' Fills the form's ListPlayer box with players from Main_Form.Table_Players_2013. It shows either
' pairs of probable duplicates, or players linked to a face slot up to a computed limit. Both
' routines clear ListPlayer and replace the shared field vue_triee_Players with a new DataView
' over that table, so whichever ran last decides what the view holds. The duplicate search also
' rebuilds the shared tableDuplicate, which records the name and Index of each matched row. It
' picks the fields to compare from the six Search_*_Option flags set elsewhere on the form.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports FreeImageAPI
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports FreeImageAPI.Plugins
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Fonctions"

    ''' <summary>
    ''' Runs a pairwise comparison over every filtered player, so the work grows with the square of
    ''' the player count. Which fields must match depends on the exact combination of the six
    ''' Search_*_Option flags. Only eight combinations are handled; any other combination leaves
    ''' both ListPlayer and tableDuplicate empty.
    ''' </summary>
    Private Sub TriJoueursDuplicate()

        Dim PlayerName As String
        Dim PlayerName2 As String
        Dim nbr_Players As Integer

        ' tableDuplicate is rebuilt on each call, so results of an earlier search are dropped. Its
        ' Index column is Int16, so each copied Index has to fit in -32768..32767.
        tableDuplicate = New DataTable()
        tableDuplicate.Columns.Add("Nom", Type.GetType("System.String"))
        tableDuplicate.Columns.Add("Index", Type.GetType("System.Int16"))

        ListPlayer.Items.Clear()

        ' The view is sorted by Index, so in each reported pair the first row's Index is never
        ' greater than the second's.
        vue_triee_Players = New DataView(Main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "Index ASC"
        ' Rows with PlayerID 0 or below, or with an empty Nom, never enter the comparison,
        ' whatever flags are set.
        vue_triee_Players.RowFilter = "PlayerID >0 and Nom <> '' "
        ' Taken after the filter is applied, so both loops run only over the visible rows of the
        ' view.
        nbr_Players = vue_triee_Players.Count

        Dim i As Integer
        Dim j As Integer
        Dim compteur As Integer
        Dim compteur_Liste As Integer
        ' Running count of rows added to tableDuplicate; it is used only by the all-fields block
        ' to tell Afficher_ListPlayer the position of the row just added.
        compteur_Liste = 0

        ' All six flags set: name, nationality, age, height, weight and Positionenregistree must
        ' all match. Each of these If blocks tests every flag, so at most one block runs per call.
        If Search_Name_Option = True And Search_Nationality_Option = True And Search_Age_Option = True And Search_Height_Option = True And Search_Weight_Option = True And Search_Position_Option = True Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                ' A second guard against empty names, in addition to the RowFilter.
                If PlayerName = "" Then Continue For
                ' Starting j at i + 1 compares each unordered pair once and never a row with
                ' itself. A player can still appear several times: three matching rows at
                ' positions 0, 1 and 2 give pairs (0,1), (0,2) and (1,2), so six rows are added,
                ' each player twice.
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    ' Names match regardless of letter case, using ordinal comparison: "SMITH" and
                    ' "smith" are a match.
                    If String.Equals(PlayerName, PlayerName2, StringComparison.OrdinalIgnoreCase) Then
                        ' The Item values are Object, so = here is a late-bound Visual Basic
                        ' comparison of whatever types the columns hold.
                        If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                            If vue_triee_Players(i).Item("Age") = vue_triee_Players(j).Item("Age") Then
                                If vue_triee_Players(i).Item("Taille") = vue_triee_Players(j).Item("Taille") Then
                                    If vue_triee_Players(i).Item("Poids") = vue_triee_Players(j).Item("Poids") Then
                                        If vue_triee_Players(i).Item("Positionenregistree") = vue_triee_Players(j).Item("Positionenregistree") Then
                                            ' Both members of the pair go into tableDuplicate, the
                                            ' first from row i and the second from row j.
                                            row = tableDuplicate.NewRow()
                                            row.Item("Nom") = PlayerName
                                            row.Item("Index") = vue_triee_Players(i).Item("Index")
                                            tableDuplicate.Rows.Add(row)
                                            ' Called with the position that the row just added
                                            ' holds in tableDuplicate: 0 for the first row, 1 for
                                            ' the second, and so on.
                                            Afficher_ListPlayer(compteur_Liste)
                                            compteur_Liste += 1
                                            row = tableDuplicate.NewRow()
                                            row.Item("Nom") = PlayerName2
                                            row.Item("Index") = vue_triee_Players(j).Item("Index")
                                            tableDuplicate.Rows.Add(row)
                                            Afficher_ListPlayer(compteur_Liste)
                                            compteur_Liste += 1
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next j
            Next i
        End If

        ' Same match as the all-fields case except Positionenregistree is ignored, so players with
        ' the same profile but different positions are reported.
        If Search_Name_Option = True And Search_Nationality_Option = True And Search_Age_Option = True And Search_Height_Option = True And Search_Weight_Option = True And Search_Position_Option = False Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                If PlayerName = "" Then Continue For
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If String.Equals(PlayerName, PlayerName2, StringComparison.OrdinalIgnoreCase) Then
                        If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                            If vue_triee_Players(i).Item("Age") = vue_triee_Players(j).Item("Age") Then
                                If vue_triee_Players(i).Item("Taille") = vue_triee_Players(j).Item("Taille") Then
                                    If vue_triee_Players(i).Item("Poids") = vue_triee_Players(j).Item("Poids") Then
                                        row = tableDuplicate.NewRow()
                                        row.Item("Nom") = PlayerName
                                        row.Item("Index") = vue_triee_Players(i).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        row = tableDuplicate.NewRow()
                                        row.Item("Nom") = PlayerName2
                                        row.Item("Index") = vue_triee_Players(j).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        ' Names are added to ListPlayer in the same order as the
                                        ' rows in tableDuplicate, so list item n and table row n
                                        ' describe the same player.
                                        ListPlayer.Items.Add(PlayerName)
                                        ListPlayer.Items.Add(PlayerName2)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next j
            Next i
        End If

        ' Name, nationality, age and height must match; weight and position are ignored.
        If Search_Name_Option = True And Search_Nationality_Option = True And Search_Age_Option = True And Search_Height_Option = True And Search_Weight_Option = False And Search_Position_Option = False Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                If PlayerName = "" Then Continue For
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If String.Equals(PlayerName, PlayerName2, StringComparison.OrdinalIgnoreCase) Then
                        If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                            If vue_triee_Players(i).Item("Age") = vue_triee_Players(j).Item("Age") Then
                                If vue_triee_Players(i).Item("Taille") = vue_triee_Players(j).Item("Taille") Then
                                    row = tableDuplicate.NewRow()
                                    row.Item("Nom") = PlayerName
                                    row.Item("Index") = vue_triee_Players(i).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    row = tableDuplicate.NewRow()
                                    row.Item("Nom") = PlayerName2
                                    row.Item("Index") = vue_triee_Players(j).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    ListPlayer.Items.Add(PlayerName)
                                    ListPlayer.Items.Add(PlayerName2)
                                End If
                            End If
                        End If
                    End If
                Next j
            Next i
        End If

        ' Name, nationality and age must match.
        If Search_Name_Option = True And Search_Nationality_Option = True And Search_Age_Option = True And Search_Height_Option = False And Search_Weight_Option = False And Search_Position_Option = False Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                If PlayerName = "" Then Continue For
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If String.Equals(PlayerName, PlayerName2, StringComparison.OrdinalIgnoreCase) Then
                        If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                            If vue_triee_Players(i).Item("Age") = vue_triee_Players(j).Item("Age") Then
                                row = tableDuplicate.NewRow()
                                row.Item("Nom") = PlayerName
                                row.Item("Index") = vue_triee_Players(i).Item("Index")
                                tableDuplicate.Rows.Add(row)
                                row = tableDuplicate.NewRow()
                                row.Item("Nom") = PlayerName2
                                row.Item("Index") = vue_triee_Players(j).Item("Index")
                                tableDuplicate.Rows.Add(row)
                                ListPlayer.Items.Add(PlayerName)
                                ListPlayer.Items.Add(PlayerName2)
                            End If
                        End If
                    End If
                Next j
            Next i
        End If

        ' Only name and nationality must match, so two players with the same name and country are
        ' paired even if their ages differ.
        If Search_Name_Option = True And Search_Nationality_Option = True And Search_Age_Option = False And Search_Height_Option = False And Search_Weight_Option = False And Search_Position_Option = False Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                If PlayerName = "" Then Continue For
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If String.Equals(PlayerName, PlayerName2, StringComparison.OrdinalIgnoreCase) Then
                        If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                            row = tableDuplicate.NewRow()
                            row.Item("Nom") = PlayerName
                            row.Item("Index") = vue_triee_Players(i).Item("Index")
                            tableDuplicate.Rows.Add(row)
                            row = tableDuplicate.NewRow()
                            row.Item("Nom") = PlayerName2
                            row.Item("Index") = vue_triee_Players(j).Item("Index")
                            tableDuplicate.Rows.Add(row)
                            ListPlayer.Items.Add(PlayerName)
                            ListPlayer.Items.Add(PlayerName2)
                        End If
                    End If
                Next j
            Next i
        End If

        ' Only the name is compared (case-insensitive), the loosest of the handled combinations.
        If Search_Name_Option = True And Search_Nationality_Option = False And Search_Age_Option = False And Search_Height_Option = False And Search_Weight_Option = False And Search_Position_Option = False Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                If PlayerName = "" Then Continue For
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If String.Equals(PlayerName, PlayerName2, StringComparison.OrdinalIgnoreCase) Then
                        row = tableDuplicate.NewRow()
                        row.Item("Nom") = PlayerName
                        row.Item("Index") = vue_triee_Players(i).Item("Index")
                        tableDuplicate.Rows.Add(row)
                        row = tableDuplicate.NewRow()
                        row.Item("Nom") = PlayerName2
                        row.Item("Index") = vue_triee_Players(j).Item("Index")
                        tableDuplicate.Rows.Add(row)
                        ListPlayer.Items.Add(PlayerName)
                        ListPlayer.Items.Add(PlayerName2)
                    End If
                Next j
            Next i
        End If

        ' Name is not compared: nationality, age, height and weight must match. Pairs may
        ' therefore show two different names. There is no empty-name guard here, but the RowFilter
        ' has already removed rows with an empty Nom.
        If Search_Name_Option = False And Search_Nationality_Option = True And Search_Age_Option = True And Search_Height_Option = True And Search_Weight_Option = True And Search_Position_Option = False Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                        If vue_triee_Players(i).Item("Age") = vue_triee_Players(j).Item("Age") Then
                            If vue_triee_Players(i).Item("Taille") = vue_triee_Players(j).Item("Taille") Then
                                If vue_triee_Players(i).Item("Poids") = vue_triee_Players(j).Item("Poids") Then
                                    row = tableDuplicate.NewRow()
                                    row.Item("Nom") = PlayerName
                                    row.Item("Index") = vue_triee_Players(i).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    row = tableDuplicate.NewRow()
                                    row.Item("Nom") = PlayerName2
                                    row.Item("Index") = vue_triee_Players(j).Item("Index")
                                    tableDuplicate.Rows.Add(row)
                                    ListPlayer.Items.Add(PlayerName)
                                    ListPlayer.Items.Add(PlayerName2)
                                End If
                            End If
                        End If
                    End If
                Next j
            Next i
        End If

        ' Like the previous block but Positionenregistree must match as well; the names still are
        ' not compared.
        If Search_Name_Option = False And Search_Nationality_Option = True And Search_Age_Option = True And Search_Height_Option = True And Search_Weight_Option = True And Search_Position_Option = True Then
            For i = 0 To nbr_Players - 1
                compteur = 0
                PlayerName = CStr(vue_triee_Players(i).Item("Nom"))
                For j = i + 1 To nbr_Players - 1
                    PlayerName2 = CStr(vue_triee_Players(j).Item("Nom"))
                    If vue_triee_Players(i).Item("Nationalite") = vue_triee_Players(j).Item("Nationalite") Then
                        If vue_triee_Players(i).Item("Age") = vue_triee_Players(j).Item("Age") Then
                            If vue_triee_Players(i).Item("Taille") = vue_triee_Players(j).Item("Taille") Then
                                If vue_triee_Players(i).Item("Poids") = vue_triee_Players(j).Item("Poids") Then
                                    If vue_triee_Players(i).Item("Positionenregistree") = vue_triee_Players(j).Item("Positionenregistree") Then
                                        row = tableDuplicate.NewRow()
                                        row.Item("Nom") = PlayerName
                                        row.Item("Index") = vue_triee_Players(i).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        row = tableDuplicate.NewRow()
                                        row.Item("Nom") = PlayerName2
                                        row.Item("Index") = vue_triee_Players(j).Item("Index")
                                        tableDuplicate.Rows.Add(row)
                                        ListPlayer.Items.Add(PlayerName)
                                        ListPlayer.Items.Add(PlayerName2)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next j
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Lists players whose face is linked, ordered by face slot. Unlike the duplicate search, it
    ''' does not touch tableDuplicate, but it replaces vue_triee_Players with its own view.
    ''' </summary>
    Public Sub TriJoueursParSpecialFaces_Index()

        ListPlayer.Items.Clear()

        vue_triee_Players = New DataView(Main_Form.Table_Players_2013)
        vue_triee_Players.Sort = "FaceSlot ASC"
        ' The slot limit is the sum of NB_Faces_2013 and NB_ExtraFaces_2013, turned into text for
        ' the filter string. For example, 100 faces and 20 extra faces give "120".
        Dim str As String = CStr(Parametres_2013.NB_Faces_2013 + Parametres_2013.NB_ExtraFaces_2013)
        ' Keeps rows with a positive PlayerID, LinkingFace set to True, and FaceSlot no greater
        ' than the limit. The limit is inserted as a quoted literal in the filter expression.
        vue_triee_Players.RowFilter = "PlayerID >0 and LinkingFace = True and FaceSlot <= '" & str & "' "
        Dim nbr_Players As Integer = vue_triee_Players.Count
        Dim i As Integer
        ' Passes each position in the filtered, slot-sorted view, from 0 to Count - 1, to
        ' Afficher_ListPlayer.
        For i = 0 To nbr_Players - 1
            Afficher_ListPlayer(i)
        Next i

    End Sub

#End Region

End Class
