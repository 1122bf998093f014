' Fills the first team list from the 2013 teams table and drives the import-option and
' player-search controls. Both team-list builders replace the form's sorted DataView field with a
' new view over Main_Form.Table_Teams_2013, ordered by Order_Base, and add one list item per view
' row. One builder shows every team under the name column for Language_OF; the other shows an
' inclusive Order_Base range using Teamname1 only. The remaining handlers enable, disable or clear
' related controls, and the search box selects the first player whose third column starts with the
' typed text.
Imports System.Data.Common
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports zlib

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Sorting Teams"

    ''' <summary>
    ''' Adds exactly one item per sorted row when Language_OF matches a case, so list index L lines
    ''' up with view row L. If Language_OF matches no case, the loop still runs but the list stays
    ''' empty.
    ''' </summary>
    Public Sub Tri_All_Teams_OF1_2013()
        ListBox_Teams_OF1_2013.Items.Clear()

        ' A fresh view is assigned on every call, so any RowFilter left by Tri_Teams_OF1_2013 is
        ' dropped and the field holds the full sorted table afterwards.
        vue_triee_Teams_OF1_2013 = New DataView(Main_Form.Table_Teams_2013)
        vue_triee_Teams_OF1_2013.Sort = "Order_Base Asc"

        ' The count is read after sorting; with an empty table it is 0, and the loop (0 To -1)
        ' adds nothing.
        Dim nombre_equipe As Integer = vue_triee_Teams_OF1_2013.Count


        ' Start - Show all teams from teams table, sorted 
        For L As Integer = 0 To nombre_equipe - 1 Step +1


            ' Language_OF picks the name column; every branch applies the same empty-name
            ' fallback, differing only in the column read.
            Select Case Language_OF

                Case "English"

                    ' An empty name is replaced by a placeholder built from the sorted position,
                    ' not from any team ID, and it keeps the space before the number: the seventh
                    ' row (L = 6) shows "unnamed_team_ 6".
                    If vue_triee_Teams_OF1_2013(L).Item("Teamname1") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname1"))

                    End If

                Case "French"

                    If vue_triee_Teams_OF1_2013(L).Item("TeamName_French") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("TeamName_French"))

                    End If


                Case "German"

                    If vue_triee_Teams_OF1_2013(L).Item("TeamName_German") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("TeamName_German"))

                    End If

                Case "Italian"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Italian") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Italian"))

                    End If

                Case "Spanish"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Spanish") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Spanish"))

                    End If

                Case "Japanese"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Japanese") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Japanese"))

                    End If


                Case "Korean"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Korean") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Korean"))

                    End If


                Case "Chinese"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Chinese") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Chinese"))

                    End If


                Case "USA"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_USA") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_USA"))

                    End If

                Case "Polish"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Polish") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Polish"))

                    End If

                Case "Portugues"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Portugues") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Portugues"))

                    End If

                Case "Mexican"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Mexican") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Mexican"))

                    End If

                Case "Russian"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Russian") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Russian"))

                    End If

                Case "Greek"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Greek") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Greek"))

                    End If

                Case "Swedish"


                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Swedish") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Swedish"))

                    End If

                Case "Dutch"


                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Dutch") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Dutch"))

                    End If

                Case "Brasilian"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Brasilian") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Brasilian"))

                    End If

                Case "Turkish"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Turkish") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Turkish"))

                    End If


                ' "Unknown" is handled like any other language, reading its own Teamname_Unknown
                ' column.
                Case "Unknown"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Unknown") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Unknown"))

                    End If

                Case "Arabic"

                    If vue_triee_Teams_OF1_2013(L).Item("Teamname_Arabic") = "" Then

                        ListBox_Teams_OF1_2013.Items.Add("unnamed_team_ " & L)

                    Else


                        ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname_Arabic"))

                    End If

            End Select

        Next L

    End Sub

    ''' <summary>
    ''' Rebuilds the list from only the rows whose Order_Base lies between ID_Start and ID_End, both
    ''' ends included. It always reads Teamname1 whatever Language_OF is, and it has no placeholder
    ''' for empty names. If ID_Start is greater than ID_End, no row passes and the list is left
    ''' empty.
    ''' </summary>
    Public Sub Tri_Teams_OF1_2013(ByVal ID_Start As Integer, ByVal ID_End As Integer)
        ListBox_Teams_OF1_2013.Items.Clear()

        vue_triee_Teams_OF1_2013 = New DataView(Main_Form.Table_Teams_2013)
        vue_triee_Teams_OF1_2013.Sort = "Order_Base Asc"

        ' The integers are converted implicitly to strings so they can be spliced into the filter
        ' text.
        Dim Debut As String = ID_Start
        Dim Fin As String = ID_End


        ' With ID_Start = 10 and ID_End = 20, the filter becomes "Order_Base >=  '10' and
        ' Order_Base <=  '20' ", with both bounds written as quoted literals. The sort set above
        ' still applies to the filtered rows.
        vue_triee_Teams_OF1_2013.RowFilter = "Order_Base >=  '" & Debut & "' and Order_Base <=  '" & Fin & "' "
        Dim nombre_equipe As Integer = vue_triee_Teams_OF1_2013.Count


        ' Start - Show all teams from teams table, sorted 

        For L As Integer = 0 To nombre_equipe - 1 Step +1

            ' List position L again matches filtered view row L, but here an empty Teamname1 is
            ' added as an empty item.
            ListBox_Teams_OF1_2013.Items.Add(vue_triee_Teams_OF1_2013(L).Item("Teamname1"))


        Next L

    End Sub

#End Region


#Region "Import Mode Options"

    ''' <summary>
    ''' Selecting import mode bolds its label, then disables and clears the national check box. This
    ''' handler and the replace-mode one mirror each other: the Checked branch of one matches the
    ''' Else branch of the other. So when the selection moves between them, the check box ends in
    ''' the same state whichever event fires first.
    ''' </summary>
    Private Sub RadioButton_Import_Mode_2013_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Import_Mode_OF2013.CheckedChanged
        If RadioButton_Import_Mode_OF2013.Checked Then
            RadioButton_Import_Mode_OF2013.Font = New Font("Arial", 9, FontStyle.Bold)
            CheckBox_Check_National_OF2013.Enabled = False
            CheckBox_Check_National_OF2013.Checked = False
        Else
            ' Font here is the form's own font, which restores the label's normal look.
            RadioButton_Import_Mode_OF2013.Font = Font
            CheckBox_Check_National_OF2013.Enabled = True
            CheckBox_Check_National_OF2013.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Replace mode is the reverse case: while it is selected, the national check box is enabled
    ''' and ticked, and leaving it disables and clears the box.
    ''' </summary>
    Private Sub RadioButton_Replace_Mode_2013_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Replace_Mode_OF2013.CheckedChanged
        If RadioButton_Replace_Mode_OF2013.Checked Then
            RadioButton_Replace_Mode_OF2013.Font = New Font("Arial", 9, FontStyle.Bold)
            CheckBox_Check_National_OF2013.Enabled = True
            CheckBox_Check_National_OF2013.Checked = True
        Else
            RadioButton_Replace_Mode_OF2013.Font = Font
            CheckBox_Check_National_OF2013.Enabled = False
            CheckBox_Check_National_OF2013.Checked = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Choosing a single team disables the four index spinners. GroupBox4 is enabled here
    ''' regardless of the roster check box, which otherwise controls that group.
    ''' </summary>
    Private Sub RadioButton_Sel_Team_OF2013_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Sel_Team_OF2013.CheckedChanged
        NUD_First_Index_OF1_2013.Enabled = False
        NUD_Last_Index_OF1_2013.Enabled = False
        NUD_First_Index_OF2_2013.Enabled = False
        NumericUpDown1.Enabled = False
        GroupBox4.Enabled = True
    End Sub

    ''' <summary>
    ''' Neither team-selection handler tests Checked, so each one runs on both checking and
    ''' unchecking. When the selection changes, the spinners' final enabled state is set by
    ''' whichever of the two handlers runs last.
    ''' </summary>
    Private Sub RadioButton_Multi_Teams_OF2013_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Multi_Teams_OF2013.CheckedChanged
        NUD_First_Index_OF1_2013.Enabled = True
        NUD_Last_Index_OF1_2013.Enabled = True
        NUD_First_Index_OF2_2013.Enabled = True
        NumericUpDown1.Enabled = True
        GroupBox4.Enabled = True
    End Sub

    ''' <summary>
    ''' Turning roster import off disables both option groups and unticks the player-numbers box.
    ''' That way a hidden, still-ticked option cannot remain selected; turning rosters back on
    ''' re-enables the box but leaves it unticked.
    ''' </summary>
    Private Sub CheckBox_Import_Rosters_OF2013_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Import_Rosters_OF2013.CheckedChanged
        If CheckBox_Import_Rosters_OF2013.Checked Then
            GroupBox4.Enabled = True
            GroupControl6.Enabled = True
            CheckBox_Import_Players_Numbers_OF2013.Enabled = True
        Else
            GroupBox4.Enabled = False
            GroupControl6.Enabled = False
            CheckBox_Import_Players_Numbers_OF2013.Enabled = False
            CheckBox_Import_Players_Numbers_OF2013.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' GroupBox7 simply follows this check box, enabled only while it is ticked.
    ''' </summary>
    Private Sub CheckBox_Imported_Player_Exist_OF1_OF2013_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Imported_Player_Exist_OF1_OF2013.CheckedChanged
        If CheckBox_Imported_Player_Exist_OF1_OF2013.Checked Then

            GroupBox7.Enabled = True

        Else

            GroupBox7.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' The search runs only in the final Else branch, which is reached when none of the four
    ''' toolstrip buttons is checked. Any checked button, case-sensitive included, routes the
    ''' keystroke to a branch with no statements.
    ''' </summary>
    Private Sub ToolStripTextRecherche_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextRecherche.TextChanged

        If ToolStripButtonSearchExact.Checked Then

        ElseIf ToolStripButtonSearchContains.Checked Then


        ElseIf ToolStripButtonSearchStartWith.Checked Then

        ElseIf ToolStripButtonCaseSensitive.Checked Then

        Else

            ' Scans the items in order and stops at the first one whose third column (SubItems
            ' index 2) starts with the text, ignoring case with invariant culture. For example,
            ' "ro" and "RO" both match "Roberto". An empty search text matches every item, so
            ' clearing the box selects the first row. Items selected earlier are not deselected
            ' here.
            For i As Integer = 0 To ListPlayer.Items.Count - 1
                If ListPlayer.Items(i).SubItems(2).Text.StartsWith(ToolStripTextRecherche.Text, StringComparison.InvariantCultureIgnoreCase) Then

                    'Sélection de l'item

                    ListPlayer.Items.Item(i).Selected = True

                    ' Setting TopItem scrolls the list so the match is the first visible row.
                    ListPlayer.TopItem = ListPlayer.Items(i)

                    ' Returning after the first hit means later matches are never selected.
                    Return
                End If
            Next

        End If

    End Sub
    ''' <summary>
    ''' The exact, contains and starts-with buttons are kept mutually exclusive, while the
    ''' case-sensitive button stays independent. Unchecking a sibling raises that sibling's
    ''' CheckedChanged event, but its Checked test fails, so no chain of events follows.
    ''' </summary>
    Private Sub ToolStripButtonSearchExact_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchExact.CheckedChanged

        If ToolStripButtonSearchExact.Checked Then

            ToolStripButtonSearchContains.Checked = False
            ToolStripButtonSearchStartWith.Checked = False

        End If

    End Sub
    ''' <summary>
    ''' Same exclusion rule seen from the contains button: ticking it unticks the exact and
    ''' starts-with buttons.
    ''' </summary>
    Private Sub ToolStripButtonSearchContains_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchContains.CheckedChanged

        If ToolStripButtonSearchContains.Checked Then

            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchStartWith.Checked = False

        End If

    End Sub


    ''' <summary>
    ''' Same exclusion rule for the starts-with button; unticking it directly leaves every search
    ''' button unchecked.
    ''' </summary>
    Private Sub ToolStripButtonSearchStartWith_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchStartWith.CheckedChanged

        If ToolStripButtonSearchStartWith.Checked Then

            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchContains.Checked = False

        End If


    End Sub

End Class
