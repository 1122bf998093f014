' Lets the user link a team's kits to a numbered kit slot, either a regular slot or an extra dt0f
' slot, by writing ActivPlHome/PlHomeLoc style columns in main_form's team table or its CL kits
' table. Three list views show the same data from two sides. ListViewKits lists every team with
' the slot numbers its kits resolve to. ListView1 and ListView2 list every regular and extra slot
' with the names of the teams using it. Each handler writes to the DataTable first, then rebuilds
' all three lists and the counters from the tables, so the views keep no state of their own.
' ComboBox1 picks the base or CL table, and CheckBox_Use_Kits_Map switches the target team from
' the global current team to the row picked in ListViewKits.
Imports System.Data.FileIO
Public Class KitsRelink

    Public row As DataRow
    ''' <summary>
    ''' SI is the row picked in ListViewKits and is used directly as a row index into
    ''' Table_Teams_2013, which works because AfficherAllListKits adds one item per table row in
    ''' table order; IDKit is the slot index picked in ListView1 or ListView2 and is the value
    ''' stored in the Loc columns.
    ''' </summary>
    Dim SI, IDKit As Integer
    Dim path As String = ""

    Private Sub KitsRelink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES 2013 | Kits Relink " + Kits_Relink_Version
        ' Only OF_MODE disables ComboBox1, which leaves the table choice at whatever it already
        ' holds; the other three listed modes let the user switch between the base and CL tables.
        Select Case EDIT_MODE
            Case "DB_MODE"
                ComboBox1.Enabled = True
            Case "KITSERVER_MODE"
                ComboBox1.Enabled = True
            Case "OF_KITSERVER_MODE"
                ComboBox1.Enabled = True
            Case "OF_MODE"
                ComboBox1.Enabled = False
        End Select
        ' The lists must be built before the selection below, because the current slot is selected
        ' by item index in ListView1 or ListView2 and those items exist only once
        ' AfficherAllListKits2 and AfficherAllListKits3 have run.
        AfficherAllListKits()
        AfficherAllListKits2()
        AfficherAllListKits3()
        ' Current_Team_Index is a row index into Table_Teams_2013; its ID is then looked up again
        ' with Find_Index_Team, and an empty result from that lookup skips the whole slot preview.
        Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
        If Not (Find_Index_Team(id) = "") Then
            Dim Index_Team As Integer = Find_Index_Team(id)
            GroupControl1.Text = main_form.Table_Teams_2013.Rows(Index_Team).Item("Teamname1").ToString
            ' ActivPlHome picks which list PlHomeLoc indexes: 0 is a regular slot in ListView1, 1
            ' an extra dt0f slot in ListView2, 255 no link. For example ActivPlHome 1 with
            ' PlHomeLoc 4 selects the fifth row of ListView2, scrolls it to the top and copies its
            ' 'GK / Pl' slot text into TextBox2.
            Select Case main_form.Table_Teams_2013.Rows(Index_Team).Item("ActivPlHome")
                Case 0
                    Dim link As Integer = main_form.Table_Teams_2013.Rows(Index_Team).Item("PlHomeLoc")
                    Me.ListView1.Focus()
                    Me.ListView1.Items(link).Selected = True
                    Me.ListView1.TopItem = Me.ListView1.Items(link)
                    TextBox2.Text = Me.ListView1.Items(link).SubItems(1).Text
                Case 1
                    Dim link As Integer = main_form.Table_Teams_2013.Rows(Index_Team).Item("PlHomeLoc")
                    Me.ListView2.Focus()
                    Me.ListView2.Items(link).Selected = True
                    Me.ListView2.TopItem = Me.ListView2.Items(link)
                    TextBox2.Text = Me.ListView2.Items(link).SubItems(1).Text
                Case 255
                    TextBox2.Text = " Not relinked"
            End Select
        End If
        ' The three counters read the freshly built lists, so they have to run after the Afficher
        ' calls.
        FreeKitsSlot()
        FreeKitsSlot2()
        Teams_Not_Relinked()
    End Sub


    ''' <summary>
    ''' Rebuilds ListViewKits with one item per Table_Teams_2013 row, in table order, so an item
    ''' index equals a row index. Each item holds the team name and three slot cells built from
    ''' ActivPlHome and PlHomeLoc. Three more cells are added from that team's row in
    ''' Table_CL_Kits_2013, but only when such a row exists. A slot number is PlHomeLoc times two
    ''' plus a base constant; extra slots use the ExtraSlots bases and get ' /dt0f' appended.
    ''' </summary>
    Private Sub AfficherAllListKits() ' fonction d'affichage de tt les liste dans listview
        ListViewKits.Items.Clear()
        Dim id As Integer
        For i = 0 To main_form.Table_Teams_2013.Rows.Count - 1
            Dim item As New ListViewItem
            item.Text = main_form.Table_Teams_2013.Rows(i).Item("Teamname1")
            ' Values other than 0, 1 and 255 match no Case and add no cell, which shifts every
            ' later cell of this item one column to the left.
            Select Case main_form.Table_Teams_2013.Rows(i).Item("ActivPlHome") ' GK
                Case 0
                    ' Example: PlHomeLoc 7 gives 14 + Slots_First_Kits_GK_2013, so consecutive kit
                    ' indexes land two slot numbers apart.
                    item.SubItems.Add(CInt(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")) * 2 + Slots_First_Kits_GK_2013)
                Case 1
                    ' + binds tighter than &, so the slot number is summed first and ' /dt0f' is
                    ' appended to the result as text; PlHomeLoc 3 shows as (6 +
                    ' ExtraSlots_First_Kits_GK_2013) followed by ' /dt0f'.
                    item.SubItems.Add(CInt(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")) * 2 + ExtraSlots_First_Kits_GK_2013 & " /dt0f")
                Case 255
                    ' This '----' marker is what Teams_Not_Relinked looks for in cell 2.
                    item.SubItems.Add("----")
            End Select
            ' This player-slot cell becomes SubItems(2), the cell read by Teams_Not_Relinked and
            ' ListViewKits_SelectedIndexChanged.
            Select Case main_form.Table_Teams_2013.Rows(i).Item("ActivPlHome")
                Case 0
                    item.SubItems.Add(CInt(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")) * 2 + Slots_First_Kits_Pl_2013)
                Case 1
                    item.SubItems.Add(CInt(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")) * 2 + ExtraSlots_First_Kits_Pl_2013 & " /dt0f")
                Case 255
                    item.SubItems.Add("----")
            End Select
            Select Case main_form.Table_Teams_2013.Rows(i).Item("ActivPlHome")
                Case 0
                    item.SubItems.Add(CInt(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")) * 2 + Slots_First_Kits_Pl_2013)
                Case 1
                    item.SubItems.Add(CInt(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")) * 2 + ExtraSlots_First_Kits_Pl_2013 & " /dt0f")
                Case 255
                    item.SubItems.Add("----")
            End Select

            ' The ID links the team to its optional row in Table_CL_Kits_2013, so cells past index
            ' 3 exist only for teams that have a CL row.
            id = main_form.Table_Teams_2013.Rows(i).Item("ID")


            ' IF IL Y A DES CHOSES DANS LA TB CL_KITS
            If Not (Find_Index_CL_Kits(id) = "") Then
                ' j is a row index into Table_CL_Kits_2013, which is read with the same
                ' ActivPlHome/PlHomeLoc rules and the same bases as the team row above.
                Dim j As Integer = Find_Index_CL_Kits(id)

                Select Case main_form.Table_CL_Kits_2013.Rows(j).Item("ActivPlHome") ' GK
                    Case 0
                        item.SubItems.Add(CInt(main_form.Table_CL_Kits_2013.Rows(j).Item("PlHomeLoc")) * 2 + Slots_First_Kits_GK_2013)
                    Case 1
                        item.SubItems.Add(CInt(main_form.Table_CL_Kits_2013.Rows(j).Item("PlHomeLoc")) * 2 + ExtraSlots_First_Kits_GK_2013 & " /dt0f")
                    Case 255
                        item.SubItems.Add("----")
                End Select

                Select Case main_form.Table_CL_Kits_2013.Rows(j).Item("ActivPlHome")
                    Case 0
                        item.SubItems.Add(CInt(main_form.Table_CL_Kits_2013.Rows(j).Item("PlHomeLoc")) * 2 + Slots_First_Kits_Pl_2013)
                    Case 1
                        item.SubItems.Add(CInt(main_form.Table_CL_Kits_2013.Rows(j).Item("PlHomeLoc")) * 2 + ExtraSlots_First_Kits_Pl_2013 & " /dt0f")
                    Case 255
                        item.SubItems.Add("----")
                End Select

                Select Case main_form.Table_CL_Kits_2013.Rows(j).Item("ActivPlHome")
                    Case 0
                        item.SubItems.Add(CInt(main_form.Table_CL_Kits_2013.Rows(j).Item("PlHomeLoc")) * 2 + Slots_First_Kits_Pl_2013)
                    Case 1
                        item.SubItems.Add(CInt(main_form.Table_CL_Kits_2013.Rows(j).Item("PlHomeLoc")) * 2 + ExtraSlots_First_Kits_Pl_2013 & " /dt0f")
                    Case 255
                        item.SubItems.Add("----")
                End Select
            End If
            ListViewKits.Items.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds ListView1 as a fixed list of NB_Kits_2013 regular slots. It then writes, into each
    ''' slot's third cell, the names of every team row and CL kit row whose ActivPlHome is 0 and
    ''' whose PlHomeLoc points at that slot. An empty third cell therefore means a free slot, which
    ''' is what FreeKitsSlot counts.
    ''' </summary>
    Private Sub AfficherAllListKits2() ' fonction d'affichage de tt les liste dans listview
        ListView1.Items.Clear()
        Dim z As Integer
        For i = 0 To NB_Kits_2013 - 1
            Dim item As New ListViewItem
            item.Text = i
            ' The item text is the slot index, and the second cell shows both slot numbers; i = 2
            ' gives (4 + GK base) ' / ' (4 + player base), because + is applied before the &
            ' joins.
            item.SubItems.Add(i * 2 + Slots_First_Kits_GK_2013 & " / " & i * 2 + Slots_First_Kits_Pl_2013)
            ' The empty third cell has to exist before the loops below index SubItems(2) to fill
            ' it.
            item.SubItems.Add("")
            ListView1.Items.Add(item)
        Next
        For i = 0 To main_form.Table_Teams_2013.Rows.Count - 1
            Select Case main_form.Table_Teams_2013.Rows(i).Item("ActivPlHome")
                Case 0
                    ' PlHomeLoc is used directly as an item index, so besides the < 256 check it
                    ' must be below NB_Kits_2013 for ListView1.Items to find it; this method has
                    ' no Try of its own.
                    If main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc") < 256 Then
                        ' The first user writes its name alone, and each later user is appended
                        ' after ', ', turning 'A' into 'A, B'.
                        If ListView1.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = "" Then
                            ListView1.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = main_form.Table_Teams_2013.Rows(i).Item("Teamname1")
                        Else
                            ListView1.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = ListView1.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text & ", " & main_form.Table_Teams_2013.Rows(i).Item("Teamname1")
                        End If
                    End If
                ' ActivPlHome 1 (extra slot) and 255 (no link) leave ListView1 untouched; extra
                ' slots are placed by AfficherAllListKits3.
                Case 1
                Case 255
            End Select
        Next

        ' AFFICHAGE DE LA LIST DE KITS POUR CSL TEAMS
        Dim nm2 As String = ""
        For i = 0 To main_form.Table_CL_Kits_2013.Rows.Count - 1
            ' CL rows are keyed by team ID. The label uses the team name when Find_Index_Team
            ' finds that ID, and otherwise falls back to the raw ID, as in '[CL] - 12'.
            z = main_form.Table_CL_Kits_2013.Rows(i).Item("ID")
            nm2 = "[CL] - " & z
            If Not (Find_Index_Team(z) = "") Then
                Dim x As Integer = Find_Index_Team(z)
                nm2 = "[CL] - " & main_form.Table_Teams_2013.Rows(x).Item("Teamname1")
            End If

            'home
            Select Case main_form.Table_CL_Kits_2013.Rows(i).Item("ActivPlHome")
                Case 0
                    ' CL kit rows share the regular slot range with team rows, so a slot used by
                    ' both shows as 'TeamName, [CL] - TeamName'.
                    If main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc") < 256 Then
                        If ListView1.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = "" Then
                            ListView1.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = nm2
                        Else
                            ListView1.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = ListView1.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text & ", " & nm2
                        End If
                    End If
                Case 1
                Case 255
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Same process as AfficherAllListKits2, but for the NB_ExtraKits_2013 extra dt0f slots in
    ''' ListView2. Only rows with ActivPlHome 1 are placed, and here PlHomeLoc must be below 128
    ''' instead of 256.
    ''' </summary>
    Private Sub AfficherAllListKits3() ' Fonction d'affichage des liste pour miseàjour dt0f
        ListView2.Items.Clear()
        Dim z As Integer
        For i = 0 To NB_ExtraKits_2013 - 1
            Dim item As New ListViewItem
            item.Text = i
            ' The slot numbers use the ExtraSlots bases with the same doubling; i = 1 gives (2 +
            ' ExtraSlots GK base) ' / ' (2 + ExtraSlots player base).
            item.SubItems.Add(i * 2 + ExtraSlots_First_Kits_GK_2013 & " / " & i * 2 + ExtraSlots_First_Kits_Pl_2013)
            item.SubItems.Add("")
            ListView2.Items.Add(item)
        Next
        For i = 0 To main_form.Table_Teams_2013.Rows.Count - 1
            Select Case main_form.Table_Teams_2013.Rows(i).Item("ActivPlHome")
                Case 0
                Case 1
                    ' As with ListView1, PlHomeLoc is an item index into ListView2, so it also has
                    ' to be below NB_ExtraKits_2013.
                    If main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc") < 128 Then
                        If ListView2.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = "" Then
                            ListView2.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = main_form.Table_Teams_2013.Rows(i).Item("Teamname1")
                        Else
                            ListView2.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = ListView2.Items(main_form.Table_Teams_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text & ", " & main_form.Table_Teams_2013.Rows(i).Item("Teamname1")
                        End If
                    End If
                Case 255
            End Select
        Next

        ' AFFICHAGE DE LA LIST DE KITS POUR CSL TEAMS
        Dim nm2 As String = ""
        For i = 0 To main_form.Table_CL_Kits_2013.Rows.Count - 1
            z = main_form.Table_CL_Kits_2013.Rows(i).Item("ID")
            ' Same '[CL] - ' labelling as in AfficherAllListKits2, falling back to the ID when no
            ' team row has it.
            nm2 = "[CL] - " & z
            If Not (Find_Index_Team(z) = "") Then
                Dim x As Integer = Find_Index_Team(z)
                nm2 = "[CL] - " & main_form.Table_Teams_2013.Rows(x).Item("Teamname1")
            End If

            'home
            Select Case main_form.Table_CL_Kits_2013.Rows(i).Item("ActivPlHome")
                Case 0
                Case 1
                    If main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc") < 128 Then
                        If ListView2.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = "" Then
                            ListView2.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = nm2
                        Else
                            ListView2.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text = ListView2.Items(main_form.Table_CL_Kits_2013.Rows(i).Item("PlHomeLoc")).SubItems(2).Text & ", " & nm2
                        End If
                    End If
                Case 255
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Counts the regular slots whose user cell is empty and shows the result in TextBox1. It reads
    ''' ListView1, so AfficherAllListKits2 must have run first and ListView1 must hold at least
    ''' NB_Kits_2013 items.
    ''' </summary>
    Private Sub FreeKitsSlot()
        Dim kits As Integer = 0
        For i = 0 To NB_Kits_2013 - 1
            If ListView1.Items(i).SubItems(2).Text = "" Then
                kits += 1
            End If
        Next
        TextBox1.Text = kits
    End Sub

    ''' <summary>
    ''' Same count for the extra dt0f slots in ListView2, written to TextBox3.
    ''' </summary>
    Private Sub FreeKitsSlot2()
        Dim kits As Integer = 0
        For i = 0 To NB_ExtraKits_2013 - 1
            If ListView2.Items(i).SubItems(2).Text = "" Then
                kits += 1
            End If
        Next
        TextBox3.Text = kits
    End Sub

    ''' <summary>
    ''' Counts the teams whose cell 2 is '----', meaning ActivPlHome 255, and shows the result in
    ''' TextBox4. It walks NB_Teams_DB_2013 items of ListViewKits, so that many items must exist.
    ''' </summary>
    Private Sub Teams_Not_Relinked()
        Dim kits As Integer = 0
        For i = 0 To NB_Teams_DB_2013 - 1
            If ListViewKits.Items(i).SubItems(2).Text = "----" Then
                kits += 1
            End If
        Next
        TextBox4.Text = kits
    End Sub

    ''' <summary>
    ''' Links the target team to the double-clicked regular slot by writing ActivPlHome 0 and
    ''' PlHomeLoc equal to the slot index. ComboBox1 picks the table written: 0 for the team table,
    ''' 1 for the CL kits table. CheckBox_Use_Kits_Map picks the team: unchecked uses
    ''' Current_Team_Index, checked uses the row selected in ListViewKits. Only the player-home link
    ''' changes here; ButtonUseSlot_Click sets all three links at once.
    ''' </summary>
    Public Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Select Case ComboBox1.SelectedIndex
            Case 0 ' BASE
                Select Case CheckBox_Use_Kits_Map.Checked
                    Case False
                        Try
                            Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
                            If Not (Find_Index_Team(id) = "") Then
                                ' The slot index is read before any write, so when no slot is
                                ' selected SelectedIndices(0) throws, the Catch shows the hint,
                                ' and the table is left as it was.
                                Dim j As Integer = Find_Index_Team(id)
                                ' FIN SELECTION
                                IDKit = Me.ListView1.SelectedIndices(0)
                                TextBox2.Text = Me.ListView1.Items(IDKit).SubItems(1).Text
                                main_form.Table_Teams_2013.Rows(j).Item("ActivPlHome") = 0
                                main_form.Table_Teams_2013.Rows(j).Item("PlHomeLoc") = IDKit
                                ' Teams_Form is kept in sync only while its kit selector shows
                                ' indexes 0 to 2. The regular slot combo then gets IDKit and the
                                ' dt0f combo is set to 'N/A'; for indexes 3 to 5 nothing is
                                ' pushed.
                                Select Case Teams_Form.ToolStripComboBox_Kits.SelectedIndex
                                    Case 0, 1, 2
                                        Teams_Form.ComboBox_kit_loc.SelectedIndex = IDKit
                                        Teams_Form.ComboBox_dt0f_LOC.Text = "N/A"
                                    Case 3, 4, 5

                                End Select
                                ' Rebuilding all three lists redraws the slot owners and the team
                                ' cells, but only TextBox1's free count is recounted here;
                                ' TextBox4 is refreshed at the end of the handler.
                                AfficherAllListKits2()
                                AfficherAllListKits()
                                AfficherAllListKits3()
                                FreeKitsSlot()
                            End If
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                    Case True
                        ' In map mode SI is read from ListViewKits first and IDKit second, so both
                        ' lists need a selection or the Catch fires before anything is written.
                        Try
                            ' debut selection
                            SI = Me.ListViewKits.SelectedIndices(0)
                            ' FIN SELECTION
                            IDKit = ListView1.SelectedIndices(0)
                            TextBox2.Text = Me.ListView1.Items(IDKit).SubItems(1).Text
                            main_form.Table_teams_2013.Rows(SI).Item("ActivPlHome") = 0
                            main_form.Table_teams_2013.Rows(SI).Item("PlHomeLoc") = IDKit
                            AfficherAllListKits2()
                            AfficherAllListKits()
                            AfficherAllListKits3()
                            FreeKitsSlot()
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists and a Team in the right list !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                End Select
            ' The CL branch writes Table_CL_Kits_2013 instead, finding the team's CL row by its
            ' ID. A team without such a row gets a message and no write.
            Case 1 ' CL
                Select Case CheckBox_Use_Kits_Map.Checked
                    Case False
                        Try
                            Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
                            If Not (Find_Index_CL_Kits(id) = "") Then
                                Dim j As Integer = Find_Index_CL_Kits(id)
                                ' FIN SELECTION
                                IDKit = Me.ListView1.SelectedIndices(0)
                                TextBox2.Text = Me.ListView1.Items(IDKit).SubItems(1).Text
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("ActivPlHome") = 0
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("PlHomeLoc") = IDKit
                                ' For CL edits Teams_Form is synced only when its kit selector is
                                ' on indexes 3 to 5, the opposite range from the base branch.
                                Select Case Teams_Form.ToolStripComboBox_Kits.SelectedIndex
                                    Case 0, 1, 2

                                    Case 3, 4, 5
                                        Teams_Form.ComboBox_kit_loc.SelectedIndex = IDKit
                                        Teams_Form.ComboBox_dt0f_LOC.Text = "N/A"
                                End Select
                            Else
                                MessageBox.Show("Team have not CL Kits slot in table !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                            ' Unlike in the base branch, the rebuild sits outside the If here, so
                            ' it also runs when the team has no CL row.
                            AfficherAllListKits2()
                            AfficherAllListKits()
                            AfficherAllListKits3()
                            FreeKitsSlot()
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                    Case True
                        Try
                            ' debut selection
                            SI = Me.ListViewKits.SelectedIndices(0)
                            ' FIN SELECTION
                            IDKit = ListView1.SelectedIndices(0)
                            TextBox2.Text = Me.ListView1.Items(IDKit).SubItems(1).Text
                            ' In map mode the CL row is found through the ID of base team row SI,
                            ' because ListViewKits items are team rows and not CL rows; TextBox2
                            ' has already changed by this point even when no CL row exists.
                            If Not (Find_Index_CL_Kits(main_form.Table_Teams_2013.Rows(SI).Item("ID")) = "") Then
                                Dim j As Integer = Find_Index_CL_Kits(main_form.Table_Teams_2013.Rows(SI).Item("ID"))
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("ActivPlHome") = 0
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("PlHomeLoc") = IDKit
                            Else
                                MessageBox.Show("Team have not CL Kits slot in table !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                            AfficherAllListKits2()
                            AfficherAllListKits()
                            AfficherAllListKits3()
                            FreeKitsSlot()
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists and a Team in the right list !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                End Select
        End Select

        ' This runs after every branch, including the error paths, so TextBox4 is refreshed even
        ' when nothing was written.
        Teams_Not_Relinked()
    End Sub


    ''' <summary>
    ''' Same as ListView1_DoubleClick, but for the extra dt0f slots: ActivPlHome is set to 1, IDKit
    ''' comes from ListView2 and TextBox3 is recounted. Double-clicking the fourth extra slot stores
    ''' ActivPlHome 1 and PlHomeLoc 3, which AfficherAllListKits then shows as (6 + ExtraSlots base)
    ''' ' /dt0f'.
    ''' </summary>
    Private Sub ListView2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.DoubleClick
        Select Case ComboBox1.SelectedIndex
            Case 0 ' BASE
                Select Case CheckBox_Use_Kits_Map.Checked
                    Case False
                        Try
                            Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
                            If Not (Find_Index_Team(id) = "") Then
                                Dim j As Integer = Find_Index_Team(id)
                                ' FIN SELECTION
                                IDKit = Me.ListView2.SelectedIndices(0)
                                TextBox2.Text = Me.ListView2.Items(IDKit).SubItems(1).Text
                                main_form.Table_Teams_2013.Rows(j).Item("ActivPlHome") = 1
                                main_form.Table_Teams_2013.Rows(j).Item("PlHomeLoc") = IDKit
                                ' While Teams_Form shows the base kits (indexes 0 to 2), its
                                ' regular combo is set to 'N/A' and its dt0f combo gets the extra
                                ' slot index.
                                Select Case Teams_Form.ToolStripComboBox_Kits.SelectedIndex
                                    Case 0, 1, 2
                                        Teams_Form.ComboBox_kit_loc.Text = "N/A"
                                        Teams_Form.ComboBox_dt0f_LOC.SelectedIndex = IDKit
                                    Case 3, 4, 5

                                End Select
                                AfficherAllListKits2()
                                AfficherAllListKits()
                                AfficherAllListKits3()
                                FreeKitsSlot2()
                            End If
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                    Case True
                        Try
                            ' debut selection
                            SI = Me.ListViewKits.SelectedIndices(0)
                            ' FIN SELECTION
                            IDKit = ListView2.SelectedIndices(0)
                            TextBox2.Text = Me.ListView2.Items(IDKit).SubItems(1).Text
                            main_form.Table_teams_2013.Rows(SI).Item("ActivPlHome") = 1
                            main_form.Table_teams_2013.Rows(SI).Item("PlHomeLoc") = IDKit
                            AfficherAllListKits2()
                            AfficherAllListKits()
                            AfficherAllListKits3()
                            FreeKitsSlot2()
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists and a Team in the right list !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                End Select
            ' The CL branch finds the team's CL row by ID, and Teams_Form is synced only for
            ' selector indexes 3 to 5.
            Case 1 ' CL
                Select Case CheckBox_Use_Kits_Map.Checked
                    Case False
                        Try
                            Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
                            If Not (Find_Index_CL_Kits(id) = "") Then
                                Dim j As Integer = Find_Index_CL_Kits(id)
                                ' FIN SELECTION
                                IDKit = Me.ListView2.SelectedIndices(0)
                                TextBox2.Text = Me.ListView2.Items(IDKit).SubItems(1).Text
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("ActivPlHome") = 1
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("PlHomeLoc") = IDKit
                                Select Case Teams_Form.ToolStripComboBox_Kits.SelectedIndex
                                    Case 0, 1, 2

                                    Case 3, 4, 5
                                        Teams_Form.ComboBox_kit_loc.Text = "N/A"
                                        Teams_Form.ComboBox_dt0f_LOC.SelectedIndex = IDKit

                                End Select
                            Else
                                MessageBox.Show("Team have not CL Kits slot in table !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                            AfficherAllListKits2()
                            AfficherAllListKits()
                            AfficherAllListKits3()
                            FreeKitsSlot2()
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                    Case True
                        Try
                            ' debut selection
                            SI = Me.ListViewKits.SelectedIndices(0)
                            ' FIN SELECTION
                            IDKit = ListView2.SelectedIndices(0)
                            TextBox2.Text = Me.ListView2.Items(IDKit).SubItems(1).Text
                            If Not (Find_Index_CL_Kits(main_form.Table_Teams_2013.Rows(SI).Item("ID")) = "") Then
                                Dim j As Integer = Find_Index_CL_Kits(main_form.Table_Teams_2013.Rows(SI).Item("ID"))
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("ActivPlHome") = 1
                                main_form.Table_Cl_Kits_2013.Rows(j).Item("PlHomeLoc") = IDKit
                            Else
                                MessageBox.Show("Team have not CL Kits slot in table !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                            AfficherAllListKits2()
                            AfficherAllListKits()
                            AfficherAllListKits3()
                            FreeKitsSlot2()
                        Catch ex As Exception
                            MessageBox.Show("Select a Kit Slot in the left lists and a Team in the right list !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Try
                End Select
        End Select

        Teams_Not_Relinked()
    End Sub

    ''' <summary>
    ''' Links all three kits of the team (GK home, player home and player away) to the regular slot
    ''' selected in ListView1 in one step. It always writes Table_Teams_2013, whatever ComboBox1
    ''' holds. The Activ columns become 0 and the Loc columns all take the same index, so slot index
    ''' 5 gives GKHomeLoc, PlHomeLoc and PlAwayLoc all equal to 5.
    ''' </summary>
    Private Sub ButtonUseSlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUseSlot.Click
        Select Case CheckBox_Use_Kits_Map.Checked
            Case False
                Try
                    Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
                    If Not (Find_Index_Team(id) = "") Then
                        Dim j As Integer = Find_Index_Team(id)
                        ' FIN SELECTION
                        IDKit = ListView1.SelectedIndices(0)
                        TextBox2.Text = Me.ListView1.Items(IDKit).SubItems(1).Text
                        main_form.Table_Teams_2013.Rows(j).Item("ActivGKHome") = 0
                        main_form.Table_Teams_2013.Rows(j).Item("GKHomeLoc") = IDKit
                        main_form.Table_Teams_2013.Rows(j).Item("ActivPlHome") = 0
                        main_form.Table_Teams_2013.Rows(j).Item("PlHomeLoc") = IDKit
                        main_form.Table_Teams_2013.Rows(j).Item("ActivPlAway") = 0
                        main_form.Table_Teams_2013.Rows(j).Item("PlAwayLoc") = IDKit
                        ' Teams_Form's regular slot combo is set whatever its kit selector shows,
                        ' unlike in the double-click handlers.
                        Teams_Form.ComboBox_kit_loc.SelectedIndex = IDKit
                        AfficherAllListKits2()
                        AfficherAllListKits()
                        AfficherAllListKits3()
                        FreeKitsSlot()
                    End If
                Catch ex As Exception
                    MessageBox.Show("Select a Kit Slot in the left lists !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            ' Map mode writes to ListViewKits row SI and does not touch Teams_Form.
            Case True
                Try
                    ' debut selection
                    SI = Me.ListViewKits.SelectedIndices(0)
                    ' FIN SELECTION
                    IDKit = ListView1.SelectedIndices(0)
                    TextBox2.Text = Me.ListView1.Items(IDKit).SubItems(1).Text
                    main_form.Table_teams_2013.Rows(SI).Item("ActivGKHome") = 0
                    main_form.Table_teams_2013.Rows(SI).Item("GKHomeLoc") = IDKit
                    main_form.Table_teams_2013.Rows(SI).Item("ActivPlHome") = 0
                    main_form.Table_teams_2013.Rows(SI).Item("PlHomeLoc") = IDKit
                    main_form.Table_teams_2013.Rows(SI).Item("ActivPlAway") = 0
                    main_form.Table_teams_2013.Rows(SI).Item("PlAwayLoc") = IDKit

                    AfficherAllListKits2()
                    AfficherAllListKits()
                    AfficherAllListKits3()
                    FreeKitsSlot()
                Catch ex As Exception
                    MessageBox.Show("Select a Kit Slot in the left lists and a Team in the right list !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
        End Select

        Teams_Not_Relinked()
    End Sub
    ''' <summary>
    ''' Extra-slot counterpart of ButtonUseSlot_Click: all three Activ columns become 1 and all
    ''' three Loc columns take the index selected in ListView2. Teams_Form's regular combo is set to
    ''' 'N/A' and its dt0f combo is set, in unchecked mode only.
    ''' </summary>
    Private Sub Button_UseSlot_dt0f_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UseSlot_dt0f.Click
        Select Case CheckBox_Use_Kits_Map.Checked
            Case False
                Try
                Dim id As Integer = main_form.Table_Teams_2013.Rows(Current_Team_Index).Item("ID")
                If Not (Find_Index_Team(id) = "") Then
                    Dim j As Integer = Find_Index_Team(id)
                    ' FIN SELECTION
                    IDKit = ListView2.SelectedIndices(0)
                    TextBox2.Text = Me.ListView2.Items(IDKit).SubItems(1).Text
                    main_form.Table_Teams_2013.Rows(j).Item("ActivGKHome") = 1
                    main_form.Table_Teams_2013.Rows(j).Item("GKHomeLoc") = IDKit
                    main_form.Table_Teams_2013.Rows(j).Item("ActivPlHome") = 1
                    main_form.Table_Teams_2013.Rows(j).Item("PlHomeLoc") = IDKit
                    main_form.Table_Teams_2013.Rows(j).Item("ActivPlAway") = 1
                    main_form.Table_Teams_2013.Rows(j).Item("PlAwayLoc") = IDKit
                    Teams_Form.ComboBox_kit_loc.Text = "N/A"
                    Teams_Form.ComboBox_dt0f_LOC.SelectedIndex = IDKit
                    AfficherAllListKits2()
                    AfficherAllListKits()
                    AfficherAllListKits3()
                    FreeKitsSlot2()
                End If
                Catch ex As Exception
                    MessageBox.Show("Select a Kit Slot in the left lists !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            Case True
                Try
                    ' debut selection
                    SI = Me.ListViewKits.SelectedIndices(0)
                    ' FIN SELECTION
                    IDKit = ListView2.SelectedIndices(0)
                    TextBox2.Text = Me.ListView2.Items(IDKit).SubItems(1).Text
                    main_form.Table_teams_2013.Rows(SI).Item("ActivGKHome") = 1
                    main_form.Table_teams_2013.Rows(SI).Item("GKHomeLoc") = IDKit
                    main_form.Table_teams_2013.Rows(SI).Item("ActivPlHome") = 1
                    main_form.Table_teams_2013.Rows(SI).Item("PlHomeLoc") = IDKit
                    main_form.Table_teams_2013.Rows(SI).Item("ActivPlAway") = 1
                    main_form.Table_teams_2013.Rows(SI).Item("PlAwayLoc") = IDKit
                    AfficherAllListKits2()
                    AfficherAllListKits()
                    AfficherAllListKits3()
                    FreeKitsSlot2()
                Catch ex As Exception
                    MessageBox.Show("Select a Kit Slot in the left lists and a Team in the right list !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
        End Select

        Teams_Not_Relinked()
    End Sub

    ''' <summary>
    ''' Only in map mode, this previews the picked team: the group title gets its name, and TextBox2
    ''' shows its GK cell and its first player cell joined by '/'. If several items are selected,
    ''' the last one in the loop is the one left shown.
    ''' </summary>
    Private Sub ListViewKits_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewKits.SelectedIndexChanged
        Select Case CheckBox_Use_Kits_Map.Checked
            Case False
            Case True
                Dim index As ListView.SelectedIndexCollection = ListViewKits.SelectedIndices
                For Each i As Integer In index
                    GroupControl1.Text = ListViewKits.Items(i).SubItems(0).Text
                    TextBox2.Text = ListViewKits.Items(i).SubItems(1).Text + "/" + ListViewKits.Items(i).SubItems(2).Text
                Next
        End Select


    End Sub

    ''' <summary>
    ''' These handlers only set DialogResult and close the form; the table edits were made earlier,
    ''' when each slot was chosen.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Bold text marks map mode as active, and unchecking restores the form's own font.
    ''' </summary>
    Private Sub CheckBox_Use_Kits_Map_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Use_Kits_Map.CheckedChanged
        If CheckBox_Use_Kits_Map.Checked = True Then
            CheckBox_Use_Kits_Map.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            CheckBox_Use_Kits_Map.Font = Me.Font
        End If
    End Sub
End Class
