' Links the player selected in Players_Form to a face and hair slot by writing to
' Main_Form.Table_Players_2013. It also copies imported face or hair files into the dt0c.img
' folder, and checks or renames face files already on disk. Update_Faces_List derives one
' Table_Faces row per slot from the player links, and it must run before any list is filled,
' because the list builders read Table_Faces rows by position. The ListView is filled from the
' field vueFaceTriee, and the link and import handlers read the slot's Index from that same view
' at the selected list position, so the view and the list are always rebuilt together. After a
' change, FreeFaceSlot and FreeHairSlot recount the free slots from Table_Faces, while the disk
' checks first fill tableFaceCV06 with LoadFaceCV06 and then compare against the linked rows of
' Table_Faces.
Imports System.Windows

''' <summary>
''' Dialog that links the player selected in the players form to face and hair slots and imports or
''' renames face files. SI is the Table_Players_2013 row index that the link buttons and
''' double-click write to. It is set only in Load, and is -1 when no player is selected there.
''' </summary>
Public Class FaceRelink
    Dim SI As Integer
    ''' <summary>
    ''' Scratch row for LoadFaceCV06: each matching file fills it, and it is added to tableFaceCV06
    ''' at once, so it carries nothing between calls.
    ''' </summary>
    Dim rowFaceGDB As DataRow

    ''' <summary>
    ''' Builds Table_Faces and the full list first, then resolves SI from the Players_Form
    ''' selection. The preselection below needs the unfiltered list, where list position equals
    ''' Table_Faces row position.
    ''' </summary>
    Private Sub FaceRelink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "PEES 2013 | Faces/Hairs Relink " & Faces_Relink_Version
        SI = -1

        Update_Faces_List()
        AfficherAllListFace()
        FreeFaceSlot()
        FreeHairSlot()


        Dim Feuille_ID As Integer
        Dim Indice As Integer
        ' Feuille_ID is the Players_Form combo position and decides which source holds the row for
        ' position Indice, since each list keeps its own order. Any value not handled below leaves
        ' SI at -1.
        Feuille_ID = Players_Form.ToolStripComboBox1.SelectedIndex
        Indice = Players_Form.ToolStripListPlayer.SelectedIndex

        'Affichage du player séléctionné dans PLAYERS EDIT
        Select Case Feuille_ID

            ' These positions all read through Players_Form.vue_triee, whose Index column gives
            ' the Table_Players_2013 row.
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                If Indice >= 0 Then
                    SI = Players_Form.vue_triee.Item(Indice).Item("Index")
                    GroupControl1.Text = Main_Form.Table_Players_2013.Rows(SI).Item("Nom").ToString
                    'Sélection du player face s'il existe déjà
                    If Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True Then
                        Dim face As Integer
                        ' FaceSlot is stored one-based while list items are zero-based, so a
                        ' player linked to FaceSlot 5 selects item 4 and scrolls it to the top. A
                        ' slot of 0, or one past the list, is skipped by the range check.
                        face = Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") - 1
                        If face >= 0 AndAlso face < ListViewFaces.Items.Count Then
                            ListViewFaces.Focus()
                            ListViewFaces.Items(face).Selected = True
                            ListViewFaces.TopItem = ListViewFaces.Items(face)
                        End If
                    End If
                End If

            ' Position 3 reads the formation table, and 9, 10 and 11 read Players_Form's duplicate
            ' and search tables; the preselection is the same in each case.
            Case 3
                If Indice >= 0 Then

                    SI = Main_Form.TableFormationListPlayer_2013.Rows(Indice).Item("Index")
                    GroupControl1.Text = Main_Form.Table_Players_2013.Rows(SI).Item("Nom").ToString
                    'Sélection du player face s'il existe déjà
                    If Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True Then
                        Dim face As Integer
                        face = Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") - 1
                        If face >= 0 AndAlso face < ListViewFaces.Items.Count Then
                            ListViewFaces.Focus()
                            ListViewFaces.Items(face).Selected = True
                            ListViewFaces.TopItem = ListViewFaces.Items(face)
                        End If
                    End If

                End If

            Case 9

                If Indice >= 0 Then
                    SI = Players_Form.tableDuplicate.Rows(Indice).Item("Index")
                    GroupControl1.Text = Main_Form.Table_Players_2013.Rows(SI).Item("Nom").ToString
                    'Sélection du player face s'il existe déjà
                    If Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True Then
                        Dim face As Integer
                        face = Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") - 1
                        If face >= 0 AndAlso face < ListViewFaces.Items.Count Then
                            ListViewFaces.Focus()
                            ListViewFaces.Items(face).Selected = True
                            ListViewFaces.TopItem = ListViewFaces.Items(face)
                        End If
                    End If
                End If

            Case 10
                If Indice >= 0 Then

                    SI = Players_Form.tableDuplicate2.Rows(Indice).Item("Index")
                    GroupControl1.Text = Main_Form.Table_Players_2013.Rows(SI).Item("Nom").ToString
                    'Sélection du player face s'il existe déjà
                    If Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True Then
                        Dim face As Integer
                        face = Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") - 1
                        If face >= 0 AndAlso face < ListViewFaces.Items.Count Then
                            ListViewFaces.Focus()
                            ListViewFaces.Items(face).Selected = True
                            ListViewFaces.TopItem = ListViewFaces.Items(face)
                        End If
                    End If

                End If


            Case 11
                If Indice >= 0 Then
                    SI = Players_Form.tableSearch.Rows(Indice).Item("Index")
                    GroupControl1.Text = Main_Form.Table_Players_2013.Rows(SI).Item("Nom").ToString
                    'Sélection du player face s'il existe déjà
                    If Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True Then
                        Dim face As Integer
                        face = Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") - 1
                        If face >= 0 AndAlso face < ListViewFaces.Items.Count Then
                            ListViewFaces.Focus()
                            ListViewFaces.Items(face).Selected = True
                            ListViewFaces.TopItem = ListViewFaces.Items(face)
                        End If
                    End If
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Rebuilds the NomFace/IndexFace and NomHair/IndexHair columns of Table_Faces from the player
    ''' links. The first call adds the NB_Faces_2013 + NB_ExtraFaces_2013 slot rows: Index I, the
    ''' face and hair slot numbers of dt0c.img from First_Face/Hair_Slot_2013, then those of
    ''' dt0f.img from First_ExtraFace/Hair_Slot_2013.
    ''' </summary>
    Public Sub Update_Faces_List()

        ' The slot total is turned into text here and spliced into both row filters below.
        Dim Nb_Total_Faces As String = NB_Faces_2013 + NB_ExtraFaces_2013


        ' Both views are sorted on the slot column so that Find can look up a slot number; Find
        ' returns the position of a matching row, or -1.
        vueFaceList = New DataView(Main_Form.Table_Players_2013)
        vueFaceList.RowFilter = "LinkingFace =  True and FaceSlot <= '" & Nb_Total_Faces & "' "
        vueFaceList.Sort = ("FaceSlot ASC")

        vueHairList = New DataView(Main_Form.Table_Players_2013)
        vueHairList.RowFilter = "LinkingHair =  True and HairSlot <= '" & Nb_Total_Faces & "' "
        vueHairList.Sort = ("HairSlot ASC")

        Dim J As Integer = 0

        ' Every call walks all slots and overwrites the name and index columns. A slot whose
        ' player has moved to another slot therefore goes back to "-" and "".
        For I = 0 To NB_Faces_2013 + NB_ExtraFaces_2013 - 1
            Select Case I

                Case 0 To NB_Faces_2013 - 1
                    If Main_Form.Table_Faces.Rows.Count = I Then Main_Form.Table_Faces.Rows.Add(I + First_Face_Slot_2013, Nothing, Nothing, I + First_Hair_Slot_2013, Nothing, Nothing, "", I, Faces_IMG_2013)

                    'vue player lié à la face I
                    Dim Facejoueur As String = vueFaceList.Find(I + 1)
                    Dim Hairjoueur As String = vueHairList.Find(I + 1)
                    If Facejoueur >= 0 Then
                        Main_Form.Table_Faces.Rows(I)("NomFace") = vueFaceList.Item(Facejoueur).Item("Nom")
                        Main_Form.Table_Faces.Rows(I)("IndexFace") = vueFaceList.Item(Facejoueur).Item("Index")
                    Else
                        ' "-" marks a free slot: the free-slot lists and counts filter on exactly
                        ' this text, and the disk checks treat any other value as linked.
                        Main_Form.Table_Faces.Rows(I)("NomFace") = "-"
                        Main_Form.Table_Faces.Rows(I)("IndexFace") = ""
                    End If

                    If Hairjoueur >= 0 Then
                        Main_Form.Table_Faces.Rows(I)("NomHair") = vueHairList.Item(Hairjoueur).Item("Nom")
                        Main_Form.Table_Faces.Rows(I)("IndexHair") = vueHairList.Item(Hairjoueur).Item("Index")
                    Else
                        Main_Form.Table_Faces.Rows(I)("NomHair") = "-"
                        Main_Form.Table_Faces.Rows(I)("IndexHair") = ""
                    End If

                ' For extra slots, J restarts at 0, so the slot numbers written come from the
                ' extra bases, while the lookup key J + NB_Faces_2013 + 1 still equals I + 1. With
                ' NB_Faces_2013 = 3, row I = 3 has J = 0 and is matched with FaceSlot 4.
                Case NB_Faces_2013 To NB_Faces_2013 + NB_ExtraFaces_2013 - 1
                    If Main_Form.Table_Faces.Rows.Count = I Then Main_Form.Table_Faces.Rows.Add(J + First_ExtraFace_Slot_2013, Nothing, Nothing, J + First_ExtraHair_Slot_2013, Nothing, Nothing, "", I, Extra_Faces_IMG_2013)

                    'vue player lié à la face I
                    Dim Facejoueur As String = vueFaceList.Find(J + (NB_Faces_2013 + 1))
                    Dim Hairjoueur As String = vueHairList.Find(J + (NB_Faces_2013 + 1))
                    If Facejoueur >= 0 Then
                        Main_Form.Table_Faces.Rows(I)("NomFace") = vueFaceList.Item(Facejoueur).Item("Nom")
                        Main_Form.Table_Faces.Rows(I)("IndexFace") = vueFaceList.Item(Facejoueur).Item("Index")
                    Else
                        Main_Form.Table_Faces.Rows(I)("NomFace") = "-"
                        Main_Form.Table_Faces.Rows(I)("IndexFace") = ""
                    End If

                    If Hairjoueur >= 0 Then
                        Main_Form.Table_Faces.Rows(I)("NomHair") = vueHairList.Item(Hairjoueur).Item("Nom")
                        Main_Form.Table_Faces.Rows(I)("IndexHair") = vueHairList.Item(Hairjoueur).Item("Index")
                    Else
                        Main_Form.Table_Faces.Rows(I)("NomHair") = "-"
                        Main_Form.Table_Faces.Rows(I)("IndexHair") = ""
                    End If

                    ' J advances only in this branch, which keeps it equal to I - NB_Faces_2013.
                    J = J + 1

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Fills the list with every Table_Faces row in table order, so list item n is row n and its
    ''' Index is n. It reads NB_Faces_2013 + NB_ExtraFaces_2013 rows, so it relies on
    ''' Update_Faces_List having created them.
    ''' </summary>
    Private Sub AfficherAllListFace()

        Dim I As Integer

        ListViewFaces.Items.Clear()

        ' The new unfiltered view replaces vueFaceTriee, which the handlers read by list position,
        ' so the list must be built from this same view.
        vueFaceTriee = (New DataView(Main_Form.Table_Faces))

        For I = 0 To NB_Faces_2013 + NB_ExtraFaces_2013 - 1

            Dim lvi As ListViewItem = New ListViewItem

            ' The subitem order fixes the positions the handlers patch: subitem 2 is the face name
            ' and subitem 4 the hair name.
            lvi.Text = vueFaceTriee.Item(I).Item("DefaultFace")
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("SlotFace"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("NomFace"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("SlotHair"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("NomHair"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("Img"))
            ListViewFaces.Items.Add(lvi)

        Next

        ' The same view is also shown in the Show_Tables grid.
        Show_Tables.DataGridView1.DataSource = vueFaceTriee

    End Sub

    ''' <summary>
    ''' Lists only slots whose NomFace is "-". List item n is then the nth free row, not slot n,
    ''' which is why the handlers read the Index column. With slots 0 and 1 linked and slot 2 free,
    ''' item 0 has Index 2 and links to FaceSlot 3.
    ''' </summary>
    Private Sub AfficherFreeSlotFace()

        Dim I As Integer
        Dim Nb_faces_Vides As Integer

        ListViewFaces.Items.Clear()

        vueFaceTriee = (New DataView(Main_Form.Table_Faces))
        vueFaceTriee.RowFilter = "NomFace = '-'"
        Nb_faces_Vides = vueFaceTriee.Count

        For I = 0 To Nb_faces_Vides - 1

            Dim lvi As ListViewItem = New ListViewItem

            ' Unlike the full list, these items have no Img subitem.
            lvi.Text = vueFaceTriee.Item(I).Item("DefaultFace")
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("SlotFace"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("NomFace"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("SlotHair"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("NomHair"))
            ListViewFaces.Items.Add(lvi)

        Next
        FreeFaceSlot()
        FreeHairSlot()

        Show_Tables.DataGridView1.DataSource = vueFaceTriee

    End Sub

    ''' <summary>
    ''' Same steps as AfficherFreeSlotFace, but the filter keeps rows whose hair slot is free.
    ''' </summary>
    Private Sub AfficherFreeSlotHair()

        Dim I As Integer
        Dim Nb_Hairs_Vides As Integer

        ListViewFaces.Items.Clear()

        vueFaceTriee = (New DataView(Main_Form.Table_Faces))
        vueFaceTriee.RowFilter = "NomHair = '-'"
        Nb_Hairs_Vides = vueFaceTriee.Count

        For I = 0 To Nb_Hairs_Vides - 1

            Dim lvi As ListViewItem = New ListViewItem

            lvi.Text = vueFaceTriee.Item(I).Item("DefaultFace")
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("SlotFace"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("NomFace"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("SlotHair"))
            lvi.SubItems.Add(vueFaceTriee.Item(I).Item("NomHair"))
            ListViewFaces.Items.Add(lvi)

        Next
        FreeFaceSlot()
        FreeHairSlot()

        Show_Tables.DataGridView1.DataSource = vueFaceTriee

    End Sub

    ''' <summary>
    ''' Both checkboxes act on the one list: the box checked last sets the filter. Unchecking either
    ''' box shows the full list, even if the other stays checked.
    ''' </summary>
    Private Sub CheckBoxFaceFreeSLot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFaceFreeSLot.CheckedChanged

        'Affichage ListView des faces vides
        If CheckBoxFaceFreeSLot.Checked = True Then
            AfficherFreeSlotFace()
        Else
            AfficherAllListFace()
        End If
        FreeFaceSlot()
        FreeHairSlot()

    End Sub

    Private Sub CheckBoxHairFreeSLot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHairFreeSLot.CheckedChanged

        'Affichage ListView des cheveux vides
        If CheckBoxHairFreeSLot.Checked = True Then
            AfficherFreeSlotHair()
        Else
            AfficherAllListFace()
        End If
        FreeFaceSlot()
        FreeHairSlot()

    End Sub

    ''' <summary>
    ''' Links the selected slot as both face and hair of row SI, using the same slot number for
    ''' each.
    ''' </summary>
    Private Sub ButtonUseFaceAndHair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUseFaceAndHair.Click
        If SI < 0 Then Exit Sub

        Try
            Dim Indice As Integer
            Dim Indice2 As Integer
            Dim Id_Face As Integer
            Dim Id_Player As Integer
            Dim Id_Selected As Integer

            ' The Players_Form mode combos are set before the selection is read, so they change
            ' even when no slot is selected and the handler then stops.
            Players_Form.ComboBoxFaceMode.SelectedItem = "Special"
            Players_Form.ComboBoxHairMode.SelectedItem = "Special"

            ' With nothing selected, SelectedIndices(0) throws, and the Catch below shows the
            ' message before any table write.
            Indice = ListViewFaces.SelectedIndices(0)

            ' Id_Face is the slot's Table_Faces Index, which is valid in both the full and the
            ' free lists. For example, Index 2 gives FaceSlot and HairSlot 3, and combo position
            ' 2.
            Id_Face = vueFaceTriee.Item(Indice).Item("Index")
            Id_Selected = Players_Form.ToolStripComboBox1.SelectedIndex
            Indice2 = Players_Form.ToolStripListPlayer.SelectedIndex
            Id_Player = Players_Form.ToolStripComboSelec.SelectedIndex

            Select Case Id_Selected

                Case 0, 1, 2, 4, 5, 6, 7, 8, 12

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.vue_triee.Item(Indice2).Item("Index")

                Case 3

                    If Indice2 >= 0 Then Dim I As Integer = Main_Form.TableFormationListPlayer_2013.Rows(Indice2).Item("Index")

                Case 9

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableDuplicate.Rows(Indice2).Item("Index")

                Case 10

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableDuplicate2.Rows(Indice2).Item("Index")

                Case 11

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableSearch.Rows(Indice2).Item("Index")

            End Select

            'Attribution de la face et du cheveu au player sélectionné  
            Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True
            Main_Form.Table_Players_2013.Rows(SI).Item("LinkingHair") = True

            ' Stored one-based to match the Find(I + 1) lookups in Update_Faces_List, while the
            ' special combos below take the zero-based value.
            Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = Id_Face + 1
            Main_Form.Table_Players_2013.Rows(SI).Item("Hairslot") = Id_Face + 1
            Main_Form.Table_Players_2013.Rows(SI).Item("FaceMode") = "Special"
            Main_Form.Table_Players_2013.Rows(SI).Item("HairMode") = "Special"
            Players_Form.ComboBoxSpecialFace.Enabled = True
            Players_Form.ComboBoxSpecialHair.Enabled = True

            Players_Form.ComboBoxSpecialFace.SelectedIndex = Id_Face
            Players_Form.ComboBoxSpecialHair.SelectedIndex = Id_Face

            ' Table_Faces is refreshed, but the full list is only patched at item Indice and not
            ' rebuilt, so the scroll position and selection are kept. A free-slot list is rebuilt.
            Update_Faces_List()

            ' The name written into subitems 2 and 4 is the group caption that Load set from the
            ' player's Nom.
            ListViewFaces.Items(Indice).SubItems(2).Text = GroupControl1.Text
            ListViewFaces.Items(Indice).SubItems(4).Text = GroupControl1.Text
            RebuildFilteredList()

            FreeFaceSlot()
            FreeHairSlot()
        Catch ex As Exception
            MsgBox("Select a slot before !")
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same steps as ButtonUseFaceAndHair_Click when an item is double-clicked, without a
    ''' Try block around them.
    ''' </summary>
    Private Sub ListViewFaces_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewFaces.DoubleClick
        If SI < 0 Then Exit Sub

        Dim Indice As Integer
        Dim Indice2 As Integer
        Dim Id_Face As Integer
        Dim Id_Player As Integer
        Dim Id_Selected As Integer

        Players_Form.ComboBoxFaceMode.SelectedItem = "Special"
        Players_Form.ComboBoxHairMode.SelectedItem = "Special"

        Indice = ListViewFaces.SelectedIndices(0)

        Id_Face = vueFaceTriee.Item(Indice).Item("Index")
        Id_Selected = Players_Form.ToolStripComboBox1.SelectedIndex
        Indice2 = Players_Form.ToolStripListPlayer.SelectedIndex
        Id_Player = Players_Form.ToolStripComboSelec.SelectedIndex

        Select Case Id_Selected

            Case 0, 1, 2, 4, 5, 6, 7, 8, 12

                If Indice2 >= 0 Then Dim I As Integer = Players_Form.vue_triee.Item(Indice2).Item("Index")

            Case 3

                If Indice2 >= 0 Then Dim I As Integer = Main_Form.TableFormationListPlayer_2013.Rows(Indice2).Item("Index")

            Case 9

                If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableDuplicate.Rows(Indice2).Item("Index")

            Case 10

                If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableDuplicate2.Rows(Indice2).Item("Index")

            Case 11

                If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableSearch.Rows(Indice2).Item("Index")

        End Select

        'Attribution de la face et du cheveu au player sélectionné
        Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True
        Main_Form.Table_Players_2013.Rows(SI).Item("LinkingHair") = True

        Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = Id_Face + 1
        Main_Form.Table_Players_2013.Rows(SI).Item("Hairslot") = Id_Face + 1
        Main_Form.Table_Players_2013.Rows(SI).Item("FaceMode") = "Special"
        Main_Form.Table_Players_2013.Rows(SI).Item("HairMode") = "Special"
        Players_Form.ComboBoxSpecialFace.Enabled = True
        Players_Form.ComboBoxSpecialHair.Enabled = True

        Players_Form.ComboBoxSpecialFace.SelectedIndex = Id_Face
        Players_Form.ComboBoxSpecialHair.SelectedIndex = Id_Face

        ' Must run before RebuildFilteredList, whose free-slot filters read the names it writes;
        ' otherwise the slot just linked would stay in a free list.
        Update_Faces_List()

        ListViewFaces.Items(Indice).SubItems(2).Text = GroupControl1.Text
        ListViewFaces.Items(Indice).SubItems(4).Text = GroupControl1.Text
        RebuildFilteredList()

        FreeFaceSlot()
        FreeHairSlot()

    End Sub

    ''' <summary>
    ''' Counts the rows still marked "-" for faces into TextBox1. It reads Table_Faces as it stands,
    ''' so callers refresh that table first. Both counters reuse the vueFaceTriee2 field, and each
    ''' replaces the other's view.
    ''' </summary>
    Private Sub FreeFaceSlot()
        vueFaceTriee2 = New DataView(Main_Form.Table_Faces)
        vueFaceTriee2.RowFilter = "NomFace = '-'"
        TextBox1.Text = vueFaceTriee2.Count

    End Sub
    ''' <summary>
    ''' Same count for hair slots, written into TextBox4.
    ''' </summary>
    Private Sub FreeHairSlot()
        vueFaceTriee2 = New DataView(Main_Form.Table_Faces)
        vueFaceTriee2.RowFilter = "NomHair = '-'"
        TextBox4.Text = vueFaceTriee2.Count

    End Sub

    ''' <summary>
    ''' When the full list is showing, the filter is empty and nothing is rebuilt, so the items
    ''' patched by the caller stay as they are.
    ''' </summary>
    Private Sub RebuildFilteredList()
        ' A free-slot view drops a slot once it is linked, so the list is rebuilt to stay aligned.
        If vueFaceTriee.RowFilter = "NomFace = '-'" Then
            AfficherFreeSlotFace()
        ElseIf vueFaceTriee.RowFilter = "NomHair = '-'" Then
            AfficherFreeSlotHair()
        End If
    End Sub

    ''' <summary>
    ''' DialogResult is set before Close, so code that showed the form as a dialog receives OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same pattern as OK_Button_Click, returning Cancel.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Links only the face of row SI; the player's hair slot, hair mode and hair combo are left
    ''' unchanged.
    ''' </summary>
    Private Sub ButtonUseFaceOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUseFaceOnly.Click
        If SI < 0 Then Exit Sub

        Try
            Dim Indice As Integer
            Dim Indice2 As Integer
            Dim Id_Face As Integer
            Dim Id_Player As Integer
            Dim Id_Selected As Integer

            Players_Form.ComboBoxFaceMode.SelectedItem = "Special"

            Indice = ListViewFaces.SelectedIndices(0)

            Id_Face = vueFaceTriee.Item(Indice).Item("Index")
            Id_Selected = Players_Form.ToolStripComboBox1.SelectedIndex
            Indice2 = Players_Form.ToolStripListPlayer.SelectedIndex
            Id_Player = Players_Form.ToolStripComboSelec.SelectedIndex

            Select Case Id_Selected

                Case 0, 1, 2, 4, 5, 6, 7, 8, 12

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.vue_triee.Item(Indice2).Item("Index")

                Case 3

                    If Indice2 >= 0 Then Dim I As Integer = Main_Form.TableFormationListPlayer_2013.Rows(Indice2).Item("Index")

                Case 9

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableDuplicate.Rows(Indice2).Item("Index")

                Case 10

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableDuplicate2.Rows(Indice2).Item("Index")

                Case 11

                    If Indice2 >= 0 Then Dim I As Integer = Players_Form.tableSearch.Rows(Indice2).Item("Index")

            End Select

            'Attribution de la face au player sélectionné
            Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True
            Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = Id_Face + 1
            Main_Form.Table_Players_2013.Rows(SI).Item("FaceMode") = "Special"
            Players_Form.ComboBoxSpecialFace.Enabled = True

            Players_Form.ComboBoxSpecialFace.SelectedIndex = Id_Face

            Update_Faces_List()

            ' Only subitem 2 is patched, since the slot's hair name does not change here.
            ListViewFaces.Items(Indice).SubItems(2).Text = GroupControl1.Text
            RebuildFilteredList()


            FreeFaceSlot()
            FreeHairSlot()
        Catch ex As Exception
            MsgBox("Select a slot before !")
        End Try

    End Sub

    ''' <summary>
    ''' Scans the top level of Path_IMG_Kits_Faces for .bin files whose name ends in "_" plus a slot
    ''' number, and records each file's path, slot and name in a new tableFaceCV06. Every call
    ''' replaces the previous table.
    ''' </summary>
    Public Sub LoadFaceCV06()

        Try
            tableFaceCV06 = New DataTable
            Dim x As DataColumn
            x = tableFaceCV06.Columns.Add("FacePath", Type.GetType("System.String"))
            tableFaceCV06.Columns.Add("FaceSlot", Type.GetType("System.Int32"))
            tableFaceCV06.Columns.Add("FaceName", Type.GetType("System.String"))

            Dim MyFaceName As String = ""
            Dim MyFaceSlot As String = ""
            Dim Dirfaces As String = Path_IMG_Kits_Faces
            Dim MaFace As String
            Dim IntMaFace As Integer
            Dim i As Integer

            For Each MaFace In My.Computer.FileSystem.GetFiles(Dirfaces, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.bin") ' Liste les fichiers du dossier
                ' Each file is tested against every slot from First_Face_Slot_2013 up to
                ' NB_Faces_2013 - 1 beyond it. The leading underscore blocks partial matches: for
                ' slot 5, "x_5.bin" matches but "x_15.bin" does not.
                For i = First_Face_Slot_2013 To First_Face_Slot_2013 + NB_Faces_2013 - 1

                    If MaFace.EndsWith("_" & i & ".bin") Then
                        IntMaFace = MaFace.IndexOf("dt0c.img")
                        MyFaceName = System.IO.Path.GetFileName(MaFace)

                        rowFaceGDB = tableFaceCV06.NewRow

                        rowFaceGDB("FacePath") = MaFace
                        rowFaceGDB("FaceSlot") = i
                        rowFaceGDB("FaceName") = MyFaceName
                        tableFaceCV06.Rows.Add(rowFaceGDB)

                    End If

                Next

            Next

            Show_Tables.DataGridView1.DataSource = tableFaceCV06

        Catch ex As Exception
            ' Any error while listing, such as a missing folder, ends the scan with this message,
            ' and tableFaceCV06 keeps the rows added so far.
            MessageBox.Show("Select Kitserver folder before")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Lists every scanned face file whose slot matches the SlotFace of no linked Table_Faces row.
    ''' It reports "No error" only when the number of file-to-slot matches equals the number of
    ''' linked rows. With three linked slots and files for only two of them, the count is 2 and that
    ''' message is not shown.
    ''' </summary>
    Private Sub findFaceincv06()

        ListBox1.Items.Clear()

        Dim Nb_Faces_relinked As Integer
        Nb_Faces_relinked = 0

        ' A row counts as linked when its NomFace is anything but "-".
        vueFaceTriee3 = New DataView(Main_Form.Table_Faces)
        vueFaceTriee3.RowFilter = "NomFace <> '-'"
        Dim Nb_faces_Relinked2 As Integer = vueFaceTriee3.Count

        vueFaceTriee4 = New DataView(tableFaceCV06)
        vueFaceTriee4.Sort = ("FaceSlot ASC")

        Dim strValueF = ""
        Dim faceslot As String

        ' Files are read through vueFaceTriee4, sorted by slot, so they are reported in slot
        ' order. The view is unfiltered, so its count equals the table's row count.
        For i = 0 To tableFaceCV06.Rows.Count - 1
            Dim Face_Found As Integer
            Face_Found = 0
            strValueF = vueFaceTriee4.Item(i).Item("FaceSlot")
            Dim facename As String
            facename = vueFaceTriee4.Item(i).Item("FaceName")

            If strValueF <> "" Then

                For i2 = 0 To Nb_faces_Relinked2 - 1

                    faceslot = vueFaceTriee3.Item(i2).Item("SlotFace")

                    ' The slot is compared as text with each linked row's SlotFace.
                    If String.Equals(strValueF, faceslot, StringComparison.OrdinalIgnoreCase) Then
                        Face_Found = 1
                        Nb_Faces_relinked = Nb_Faces_relinked + 1
                    End If

                Next

                If Face_Found = 0 Then
                    ListBox1.Items.Add(facename & " not relink")
                End If

            End If

        Next

        If Nb_Faces_relinked = Nb_faces_Relinked2 Then
            ListBox1.Items.Add("No error with faces map")

        End If

    End Sub

    ''' <summary>
    ''' The scan must run first, because the check reads tableFaceCV06.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        LoadFaceCV06()
        findFaceincv06()
    End Sub

    ''' <summary>
    ''' Each scanned file whose slot is linked is renamed in place to "face_", the linked NomFace,
    ''' "_", the slot and ".bin". For example, a file for slot 7 linked to Name becomes
    ''' face_Name_7.bin. Unlinked files keep their names.
    ''' </summary>
    Private Sub Rename_Faceindt0c()
        Dim Nb_Faces_relinked As Integer
        Nb_Faces_relinked = 0
        vueFaceTriee3 = New DataView(Main_Form.Table_Faces)
        vueFaceTriee3.RowFilter = "NomFace <> '-'"
        Dim Nb_faces_Relinked2 As Integer = vueFaceTriee3.Count
        vueFaceTriee4 = New DataView(tableFaceCV06)
        vueFaceTriee4.Sort = ("FaceSlot ASC")
        Dim strValueF = ""
        Dim faceslot As String
        Dim myName As String
        Dim myFacePath As String

        For i = 0 To tableFaceCV06.Rows.Count - 1
            Dim Face_Found As Integer
            Face_Found = 0
            strValueF = vueFaceTriee4.Item(i).Item("FaceSlot")

            Dim MyOldFile As System.IO.FileInfo

            Dim facename As String
            facename = vueFaceTriee4.Item(i).Item("FaceName")

            If strValueF <> "" Then

                For i2 = 0 To Nb_faces_Relinked2 - 1
                    faceslot = vueFaceTriee3.Item(i2).Item("SlotFace")
                    myName = vueFaceTriee3.Item(i2).Item("NomFace")
                    If String.Equals(strValueF, faceslot, StringComparison.OrdinalIgnoreCase) Then

                        myFacePath = vueFaceTriee4.Item(i).Item("FacePath")
                        MyOldFile = New System.IO.FileInfo(myFacePath)
                        Try
                            ' RenameFile takes a new file name, not a path, so the file stays in
                            ' its folder. Any failure, such as an existing target or a character a
                            ' file name cannot hold, is ignored and the loop goes on.
                            My.Computer.FileSystem.RenameFile(myFacePath, "face_" & myName & "_" & strValueF & ".bin")

                        Catch ex As Exception
                        End Try

                    End If

                Next


            End If

        Next

    End Sub

    ''' <summary>
    ''' The OK message is shown even when some renames failed, because Rename_Faceindt0c swallows
    ''' those errors.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LoadFaceCV06()
        Rename_Faceindt0c()
        MsgBox("OK")
    End Sub

    ''' <summary>
    ''' Copies a chosen face file into the dt0c.img folder under Path_Kitserver_Img and links the
    ''' selected slot to the player. Nothing happens if Load found no player or if the dialog is
    ''' cancelled.
    ''' </summary>
    Private Sub BtnImportFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImportFace.Click
        If SI < 0 Then Exit Sub

        OpenFileDialog1.Title = "Choose your face file "
        OpenFileDialog1.FileName = "face_unnamed_xxxx.bin"
        OpenFileDialog1.Filter = "(*.bin)|*.bin"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else

            Dim ImportName As String
            Dim ImportPath As String
            Dim PlayerName As String

            ImportName = OpenFileDialog1.SafeFileName
            ImportPath = OpenFileDialog1.FileName


            Try
                Dim Indice As Integer
                Dim Id_Face As Integer
                Dim Id_Selected As Integer
                Dim Indice2 As Integer
                Dim I As Integer
                Dim Player_Mode As Integer
                ' Set before anything that can fail, so the mode combo shows "Special" even when
                ' the import then stops.
                Players_Form.ComboBoxFaceMode.SelectedItem = "Special"

                Indice = ListViewFaces.SelectedIndices(0)

                Id_Face = vueFaceTriee.Item(Indice).Item("Index")
                PlayerName = GroupControl1.Text
                Id_Selected = Players_Form.ToolStripComboBox1.SelectedIndex
                Indice2 = Players_Form.ToolStripListPlayer.SelectedIndex
                Player_Mode = Players_Form.ToolStripComboSelec.SelectedIndex

                ' The row written here is I, looked up again from the current Players_Form
                ' selection rather than taken from SI.
                Select Case Id_Selected

                    Case 0, 1, 2, 4, 5, 6, 7, 8, 12

                        If Indice2 >= 0 Then I = Players_Form.vue_triee.Item(Indice2).Item("Index")

                    Case 3

                        If Indice2 >= 0 Then
                            I = Main_Form.TableFormationListPlayer_2013.Rows(Indice2).Item("Index")
                        End If

                    Case 9

                        If Indice2 >= 0 Then
                            I = Players_Form.tableDuplicate.Rows(Indice2).Item("Index")
                        End If
                    Case 10

                        If Indice2 >= 0 Then
                            I = Players_Form.tableDuplicate2.Rows(Indice2).Item("Index")
                        End If

                    Case 11

                        If Indice2 >= 0 Then
                            I = Players_Form.tableSearch.Rows(Indice2).Item("Index")
                        End If

                End Select

                ' The target is "face_", the player caption, "_", the slot number and ".bin", and
                ' an existing file of that name is overwritten. In VB, + binds tighter than &, so
                ' the slot is summed first: Id_Face 2 with First_Face_Slot_2013 at 100 gives
                ' "_102.bin".
                My.Computer.FileSystem.CopyFile( _
                                           ImportPath, _
                                           Path_Kitserver_Img & "dt0c.img\face_" & PlayerName & "_" & Id_Face + First_Face_Slot_2013 & ".bin", True)

                ' The link is stored after the copy, so if the copy fails the player is not linked
                ' and the slot message is shown.
                Main_Form.Table_Players_2013.Rows(I).Item("LinkingFace") = True
                Main_Form.Table_Players_2013.Rows(I).Item("FaceSlot") = Id_Face + 1
                Main_Form.Table_Players_2013.Rows(I).Item("FaceMode") = "Special"
                Players_Form.ComboBoxSpecialFace.Enabled = True


                Players_Form.ComboBoxSpecialFace.SelectedIndex = Id_Face

                ' Table_Faces is updated through the view row instead of by Update_Faces_List, so
                ' the free-slot rebuild and count below see the slot as taken.
                vueFaceTriee.Item(Indice).Item("NomFace") = GroupControl1.Text


                ListViewFaces.Items(Indice).SubItems(2).Text = GroupControl1.Text
                RebuildFilteredList()


                FreeFaceSlot()
                FreeHairSlot()
            Catch ex As Exception
                MsgBox("Select a slot before !")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as BtnImportFace_Click, for hair. The file name uses First_Hair_Slot_2013, the
    ''' hair link is stored one-based like the face link, and only the hair count is refreshed.
    ''' </summary>
    Private Sub ButtonImportHair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportHair.Click
        If SI < 0 Then Exit Sub

        OpenFileDialog1.Title = "Choose your hair file "
        OpenFileDialog1.FileName = "hair_unnamed_xxxx.bin"
        OpenFileDialog1.Filter = "(*.bin)|*.bin"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else

            Dim ImportName As String
            Dim ImportPath As String
            Dim PlayerName As String

            ImportName = OpenFileDialog1.SafeFileName
            ImportPath = OpenFileDialog1.FileName


            Try
                Dim Indice As Integer
                Dim Id_Face As Integer
                Dim Id_Hair As Integer
                Dim Id_Selected As Integer
                Dim Indice2 As Integer
                Dim I As Integer
                Dim Player_Mode As Integer
                Players_Form.ComboBoxHairMode.SelectedItem = "Special"

                Indice = ListViewFaces.SelectedIndices(0)
                Id_Face = vueFaceTriee.Item(Indice).Item("Index")
                Id_Hair = Id_Face
                PlayerName = GroupControl1.Text
                Id_Selected = Players_Form.ToolStripComboBox1.SelectedIndex
                Indice2 = Players_Form.ToolStripListPlayer.SelectedIndex
                Player_Mode = Players_Form.ToolStripComboSelec.SelectedIndex

                Select Case Id_Selected

                    Case 0, 1, 2, 4, 5, 6, 7, 8, 12

                        If Indice2 >= 0 Then I = Players_Form.vue_triee.Item(Indice2).Item("Index")

                    Case 3

                        If Indice2 >= 0 Then
                            I = Main_Form.TableFormationListPlayer_2013.Rows(Indice2).Item("Index")
                        End If

                    Case 9

                        If Indice2 >= 0 Then
                            I = Players_Form.tableDuplicate.Rows(Indice2).Item("Index")
                        End If
                    Case 10

                        If Indice2 >= 0 Then
                            I = Players_Form.tableDuplicate2.Rows(Indice2).Item("Index")
                        End If

                    Case 11

                        If Indice2 >= 0 Then
                            I = Players_Form.tableSearch.Rows(Indice2).Item("Index")
                        End If

                End Select

                My.Computer.FileSystem.CopyFile( _
                                           ImportPath, _
                                           Path_Kitserver_Img & "dt0c.img\hair_" & PlayerName & "_" & Id_Hair + First_Hair_Slot_2013 & ".bin", True)

                Main_Form.Table_Players_2013.Rows(I).Item("LinkingHair") = True
                Main_Form.Table_Players_2013.Rows(I).Item("Hairslot") = Id_Hair + 1
                Main_Form.Table_Players_2013.Rows(I).Item("HairMode") = "Special"
                Players_Form.ComboBoxSpecialHair.Enabled = True

                Players_Form.ComboBoxSpecialHair.SelectedIndex = Id_Hair

                vueFaceTriee.Item(Indice).Item("NomHair") = GroupControl1.Text


                ListViewFaces.Items(Indice).SubItems(4).Text = GroupControl1.Text
                RebuildFilteredList()


                FreeHairSlot()
            Catch ex As Exception
                MsgBox("Select a slot before !")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Searches by prefix, ignoring case, in each item's first column only, not its subitems, and
    ''' scrolls the first match to the top.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Dim FindLV As ListViewItem = ListViewFaces.FindItemWithText(TextBox5.Text, False, 0, True)

        If Not FindLV Is Nothing Then
            ListViewFaces.TopItem = FindLV
        Else
            ' Clearing the box raises TextChanged again, which runs this search once more with
            ' empty text.
            MessageBox.Show("Aucun joueur ne correspond à la recherche !")
            TextBox5.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Unchecking a box that was checked raises its CheckedChanged handler, which rebuilds the full
    ''' list, so no free-slot filter stays set on the closed form.
    ''' </summary>
    Private Sub FaceRelink_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CheckBoxFaceFreeSLot.Checked = False
        CheckBoxHairFreeSLot.Checked = False
    End Sub


End Class
