' Copies an edited 32-slot formation back into the roster arrays, draws the second team list with
' position colours and flags, and drives drag-and-drop between the two team lists. The save
' methods look up the team's roster index from Table_Teams_2013. They then write shirt numbers
' into numbers_OF2013 and four-byte player IDs into rosters_OF2013. The list drawing reaches each
' slot's player row through its Index column and uses lazily created shared fonts. Each ItemDrag
' handler first decides which list accepts drops, from the selected source and the two ComboLST
' indexes, shows that on Label177 and Label178, and then starts the drag; the DragOver handlers
' record the hovered row and whether Ctrl makes it a copy.
Imports PROEVOEditeur2013.ModuleBase
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the 32 slots of TableFormationTmp1_2013 into the roster of the team in row SI4 of
    ''' Table_Teams_2013. If Find_Index_Rosters returns an empty string for that team ID, no slot is
    ''' written and nothing signals it.
    ''' </summary>
    Private Sub SaveTeamdansTableFormationTMP1(ByVal SI4 As Integer)
        Dim IDTeam As Integer
        For i = 0 To 31
            IDTeam = Main_Form.Table_Teams_2013.Rows(SI4)("ID")

            ' An empty result from Find_Index_Rosters means the team has no roster entry. Any
            ' other result is parsed as the row to use in both numbers_OF2013 and rosters_OF2013.
            If (Find_Index_Rosters(IDTeam) <> "") Then
                Dim Index As Integer = CInt(Find_Index_Rosters(IDTeam)) 'l'index dans la table 

                numbers_OF2013(Index)(i) = Main_Form.TableFormationTmp1_2013.Rows(i)("N°")

                ' Slot i owns bytes 4*i to 4*i+3 of the team's roster array, so slot 5 fills bytes
                ' 20 to 23. The first four bytes of BitConverter's encoding of the player ID are
                ' copied, in the machine's byte order.
                Buffer.BlockCopy(BitConverter.GetBytes(Main_Form.TableFormationTmp1_2013.Rows(i)("IDJoueur")), 0, rosters_OF2013(Index), 4 * i, 4)

            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as SaveTeamdansTableFormationTMP1, but takes the slots from TableFormationTmp2_2013.
    ''' </summary>
    Private Sub SaveTeamdansTableFormationTMP2(ByVal SI4 As Integer)
        Dim IDTeam As Integer
        For i = 0 To 31
            IDTeam = Main_Form.Table_Teams_2013.Rows(SI4)("ID")

            If (Find_Index_Rosters(IDTeam) <> "") Then
                Dim Index As Integer = CInt(Find_Index_Rosters(IDTeam)) 'l'index dans la table 

                numbers_OF2013(Index)(i) = Main_Form.TableFormationTmp2_2013.Rows(i)("N°")

                Buffer.BlockCopy(BitConverter.GetBytes(Main_Form.TableFormationTmp2_2013.Rows(i)("IDJoueur")), 0, rosters_OF2013(Index), 4 * i, 4)

            End If
        Next
    End Sub

    Private Bold_List_Font, Regular_List_Font As Font

    ''' <summary>
    ''' The fonts of the team and player lists, made once on first use, after the main form's Load
    ''' has set Calibri_FF, and shared by every redraw.
    ''' </summary>
    Private ReadOnly Property FontBoldListTeam As Font
        Get
            If Bold_List_Font Is Nothing Then Bold_List_Font = New Font(Calibri_FF, 9, FontStyle.Bold)
            Return Bold_List_Font
        End Get
    End Property

    ''' <summary>
    ''' Regular counterpart of FontBoldListTeam, used for the name and number of slots 11 to 31.
    ''' </summary>
    Private ReadOnly Property FontRegularListTeam As Font
        Get
            If Regular_List_Font Is Nothing Then Regular_List_Font = New Font(Calibri_FF, 9, FontStyle.Regular)
            Return Regular_List_Font
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds ListView2 from the 32 rows of TableFormationTmp_OF2_2013, one list row per slot, in
    ''' slot order.
    ''' </summary>
    Public Sub AfficherListTeam2_2013_OF2(ByVal SI4 As Integer)
        ' Sorting on ID lets View.Find look up a nationality row by its ID and return its position
        ' in the view.
        Dim View As New DataView(Main_Form.Table_Nationalites_2013)
        View.Sort = "ID"

        Dim Color As Color = Color.Empty
        Dim colorLine As Color = Color.Empty
        ListView2.Items.Clear()
        Dim Position As String
        For i = 0 To 31

            ' The Index column holds a row number in Table_Players_2013_OF2, not a player ID.
            Dim IndexPlayer As Integer = CInt(Main_Form.TableFormationTmp_OF2_2013.Rows(i)("Index"))
            Position = CStr(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("PositionEnregistree"))

            ' The position picks the row's background colour by role: GK orange, defenders
            ' turquoise, midfielders green-yellow, forwards red. A position not listed here keeps
            ' the colour of the previous slot, or Color.Empty on the first slot.
            Select Case Position

                Case ("GK")
                    colorLine = Color.Orange

                Case ("SW")
                    colorLine = Color.Turquoise

                Case ("SWP")
                    colorLine = Color.Turquoise

                Case ("CB")
                    colorLine = Color.Turquoise

                Case ("RB")
                    colorLine = Color.Turquoise

                Case ("LB")
                    colorLine = Color.Turquoise

                Case ("SB")
                    colorLine = Color.Turquoise

                Case ("DMF")
                    colorLine = Color.GreenYellow

                Case ("WB")
                    colorLine = Color.GreenYellow

                Case ("CMF")
                    colorLine = Color.GreenYellow

                Case ("RMF")
                    colorLine = Color.GreenYellow

                Case ("LMF")
                    colorLine = Color.GreenYellow

                Case ("SMF")
                    colorLine = Color.GreenYellow

                Case ("AMF")
                    colorLine = Color.GreenYellow

                Case ("LWF")
                    colorLine = Color.Red

                Case ("RWF")
                    colorLine = Color.Red

                Case ("WF")
                    colorLine = Color.Red

                Case ("SS")
                    colorLine = Color.Red

                Case ("CF")
                    colorLine = Color.Red

            End Select
            Dim lv As New Windows.Forms.ListViewItem()

            ' Needed so that each sub-item's own colours and font are drawn instead of the item's.
            lv.UseItemStyleForSubItems = False

            ' Player ID 0 is shown as an empty slot with no flag. Row IndexPlayer must still exist,
            ' because its position is read above.
            If CInt(Main_Form.TableFormationTmp_OF2_2013.Rows(i)("IDJoueur")) > 0 Then

                Dim Nat As Integer
                Dim Nationality As Integer

                Nat = CInt(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("Nationalite"))

                Nationality = View.Find(Nat)
                ' The flag image comes from the nationality row's Index column, used as the
                ' position in the image list.
                lv.ImageIndex = View(Nationality)("Index").ToString
                ' Slots 0 to 10 get black text in the position cell and a bold name and number.
                ' Later slots get grey position text and a regular name and number.
                Select Case i
                    Case 0 To 10
                        lv.SubItems.Add(CStr(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("PositionEnregistree")), colorLine, Color.Black, FontBoldListTeam)
                    Case Else
                        lv.SubItems.Add(CStr(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("PositionEnregistree")), colorLine, Color.Gray, FontBoldListTeam)

                End Select

                Select Case i
                    Case 0 To 10
                        lv.SubItems.Add(CStr(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("Nom")), Color.Black, Color.Empty, FontBoldListTeam)
                        lv.SubItems.Add(CStr(Main_Form.TableFormationTmp_OF2_2013.Rows(i)("N°")), Color.Black, Color.Empty, FontBoldListTeam)
                    Case 11 To 23
                        lv.SubItems.Add(CStr(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("Nom")), Color.Black, Color.Empty, FontRegularListTeam)
                        lv.SubItems.Add(CStr(Main_Form.TableFormationTmp_OF2_2013.Rows(i)("N°")), Color.Black, Color.Empty, FontRegularListTeam)

                    Case Else

                        lv.SubItems.Add(CStr(Main_Form.Table_Players_2013_OF2.Rows(IndexPlayer)("Nom")), Color.Black, Color.Empty, FontRegularListTeam)
                        lv.SubItems.Add(CStr(Main_Form.TableFormationTmp_OF2_2013.Rows(i)("N°")), Color.Black, Color.Empty, FontRegularListTeam)
                End Select
            Else
                ' An empty slot gets two blank sub-items and keeps the default image index, so it
                ' shows no position colour or flag.
                lv.SubItems.Add("")
                lv.SubItems.Add("")
            End If
            ListView2.Items.Add(lv)
        Next

        Dim k As Integer
        For j As Integer = 0 To 31
            For k = j + 1 To 31
                If Main_Form.TableFormationTmp_OF2_2013.Rows(j)("N°") = Main_Form.TableFormationTmp_OF2_2013.Rows(k)("N°") Then
                    If Main_Form.TableFormationTmp_OF2_2013.Rows(j)("N°") <> 255 Then

                    End If
                End If
            Next
        Next



    End Sub

    ''' <summary>
    ''' Before a drag starts from ListView1, sets which list may receive it and shows that on
    ''' Label177 and Label178. Image 9 marks a list that accepts drops and image 10 one that does
    ''' not. If SelectedItem matches none of the three strings, the earlier AllowDrop values stay.
    ''' </summary>
    Private Sub ListView1_ItemDrag(ByVal sender As Object, ByVal e As ItemDragEventArgs) Handles ListView1.ItemDrag
        Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
            Case ("[PES 2013] OF")
                ListView1.AllowDrop = True
                ListView2.AllowDrop = True
                Label177.ImageIndex = 9
                Label178.ImageIndex = 9

            Case ("[PES 2013] OF2")
                ListView1.AllowDrop = True
                ListView2.AllowDrop = False
                Label177.ImageIndex = 9
                Label178.ImageIndex = 10

            Case ("[PES 2011] OF2")
                ListView1.AllowDrop = True
                ListView2.AllowDrop = False
                Label177.ImageIndex = 9
                Label178.ImageIndex = 10

        End Select

        ' When CheckBoxSM is checked, the two ComboLST indexes override the settings above.
        ' ListView1 keeps accepting drops, and ListView2 accepts only when ComboLST1 is above 57
        ' and ComboLST2 is from 57 to 211. For example, 100 and 150 open both lists, while equal
        ' indexes, or 100 and 300, leave only ListView1 open. ComboLST1 at exactly 57, or
        ' ComboLST2 at exactly 212, matches no branch unless the two are equal, and keeps the
        ' settings above.
        If (CheckBoxSM.Checked = True) Then
            If (ComboLST1.SelectedIndex = ComboLST2.SelectedIndex) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = False
                Label178.ImageIndex = 10
            ElseIf (ComboLST1.SelectedIndex < 57) And (ComboLST2.SelectedIndex < 57) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = False
                Label178.ImageIndex = 10
            ElseIf (ComboLST1.SelectedIndex < 57) And (ComboLST2.SelectedIndex < 212) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = False
                Label178.ImageIndex = 10
            ElseIf (ComboLST1.SelectedIndex < 57) And (ComboLST2.SelectedIndex > 212) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = False
                Label178.ImageIndex = 10
            ElseIf (ComboLST1.SelectedIndex > 57) And (ComboLST2.SelectedIndex < 57) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = False
                Label178.ImageIndex = 10
            ElseIf (ComboLST1.SelectedIndex > 57) And (ComboLST2.SelectedIndex < 212) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST1.SelectedIndex > 57) And (ComboLST2.SelectedIndex > 212) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = False
                Label178.ImageIndex = 10
            End If
        End If

        If sender Is Nothing Then Return

        If (TypeOf sender Is ListView) Then
            Dim s As ListView = DirectCast(sender, ListView)
            ' Drags out of ListView1 are started on the list itself and offer only Move.
            s.DoDragDrop(e.Item, DragDropEffects.Move)
            s = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Mirror of ListView1_ItemDrag for drags out of ListView2, with the roles of the two lists and
    ''' the two combo boxes swapped.
    ''' </summary>
    Private Sub ListView2_ItemDrag(ByVal sender As Object, ByVal e As ItemDragEventArgs) Handles ListView2.ItemDrag

        Select Case ComboBox_Show_OF2_ListTeam2.SelectedItem
            Case ("[PES 2013] OF")
                ListView1.AllowDrop = True
                ListView2.AllowDrop = True
                Label177.ImageIndex = 9
                Label178.ImageIndex = 9

            Case ("[PES 2013] OF2")
                ListView1.AllowDrop = True
                ListView2.AllowDrop = False
                Label177.ImageIndex = 9
                Label178.ImageIndex = 10

            Case ("[PES 2011] OF2")
                ListView1.AllowDrop = True
                ListView2.AllowDrop = False
                Label177.ImageIndex = 9
                Label178.ImageIndex = 10

        End Select

        ' With CheckBoxSM checked, ListView2 keeps accepting drops, and ListView1 accepts only
        ' when ComboLST2 is above 57 and ComboLST1 is from 57 to 211. For example, 150 and 100
        ' open both lists, while equal indexes open only ListView2.
        If (CheckBoxSM.Checked = True) Then
            If (ComboLST1.SelectedIndex = ComboLST2.SelectedIndex) Then
                ListView1.AllowDrop = False
                Label177.ImageIndex = 10
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST2.SelectedIndex < 57) And (ComboLST1.SelectedIndex < 63) Then
                ListView1.AllowDrop = False
                Label177.ImageIndex = 10
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST2.SelectedIndex < 57) And (ComboLST1.SelectedIndex < 212) Then
                ListView1.AllowDrop = False
                Label177.ImageIndex = 10
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST2.SelectedIndex < 57) And (ComboLST1.SelectedIndex > 212) Then
                ListView1.AllowDrop = False
                Label177.ImageIndex = 10
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST2.SelectedIndex > 57) And (ComboLST1.SelectedIndex < 57) Then
                ListView1.AllowDrop = False
                Label177.ImageIndex = 10
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST2.SelectedIndex > 57) And (ComboLST1.SelectedIndex < 212) Then
                ListView1.AllowDrop = True
                Label177.ImageIndex = 9
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            ElseIf (ComboLST2.SelectedIndex > 57) And (ComboLST1.SelectedIndex > 212) Then

                ListView1.AllowDrop = False
                Label177.ImageIndex = 10
                ListView2.AllowDrop = True
                Label178.ImageIndex = 9
            End If
        End If

        ' The drag is started on the form rather than on the list and offers Copy as well as Move,
        ' so a Ctrl drop can copy.
        Me.DoDragDrop(e.Item, DragDropEffects.Copy Or DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Tracks the ListView1 row under the cursor while a ListViewItem is dragged over it; any other
    ''' kind of data is ignored.
    ''' </summary>
    Private Sub ListView1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListView1.DragOver
        If sender Is Nothing Then Return

        If (TypeOf sender Is ListView) Then

            If e.Data.GetDataPresent(GetType(ListViewItem)) Then

                ' Screen coordinates from the event are turned into the list's client coordinates
                ' before hit-testing.
                Dim pt As Point = ListView1.PointToClient(New Point(e.X, e.Y))
                Dim dragToItem As ListViewItem = ListView1.GetItemAt(pt.X, pt.Y)
                ' Over empty space no row is recorded and the effect is left unchanged.
                If dragToItem Is Nothing Then Return
                ' IndexInsertion is a form field, so the hovered row is kept after this event
                ' ends.
                IndexInsertion = dragToItem.Index


                ' KeyState 9 means the left button (1) plus Ctrl (8) and nothing else. Ctrl with
                ' Shift gives 13 and falls through to Move. The ctrlPress field is shared by both
                ' lists.
                If e.KeyState = 9 Then
                    e.Effect = DragDropEffects.Copy
                    ctrlPress = 1
                Else
                    ' Selecting the hovered row highlights the drop target during a move; a copy
                    ' leaves the selection as it is.
                    ListView1.Items(IndexInsertion).Selected = True
                    e.Effect = DragDropEffects.Move
                    ctrlPress = 0
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same as ListView1_DragOver but for ListView2, recording the hovered row in IndexInsertion2.
    ''' </summary>
    Private Sub ListView2_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles ListView2.DragOver
        If sender Is Nothing Then Return

        If TypeOf sender Is ListView Then

            If e.Data.GetDataPresent(GetType(ListViewItem)) Then

                Dim pt As Point = ListView2.PointToClient(New Point(e.X, e.Y))
                Dim dragToItem As ListViewItem = ListView2.GetItemAt(pt.X, pt.Y)
                If dragToItem Is Nothing Then Return
                IndexInsertion2 = dragToItem.Index


                If e.KeyState = 9 Then
                    e.Effect = DragDropEffects.Copy
                    ctrlPress = 1
                Else
                    ListView2.Items(IndexInsertion2).Selected = True
                    e.Effect = DragDropEffects.Move
                    ctrlPress = 0
                End If

            End If
        End If
    End Sub

End Class
