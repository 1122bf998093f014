' Fills the team drop-down on the teams form with one entry per row of Main_Form.Table_Teams_2013,
' in ascending Order_Base order, showing each team under the name column for the current
' Language_OF setting. The sorted view is kept in vue_triee, which is not declared in this method
' and so outlives the call. Item i of the drop-down therefore lines up with row i of that view
' after the call. Rows whose name in the chosen language is an empty string get a numbered
' placeholder, so the item count always equals the row count for a known language.
Imports System.Data.OleDb
Imports System.Math
Imports PROEVOEditeur2013.PesEdit
Imports PROEVOEditeur2013.PESDatabase
Imports PROEVOEditeur2013.Parametres_Generaux

Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the list from scratch on every call. Each branch of the Select Case follows the
    ''' same pattern and differs only in the column it reads, so a new language needs its own Case
    ''' with its column name.
    ''' </summary>
    Sub Tri_All_Teams()

        ' Clearing first keeps repeated calls from appending a second copy of every team.
        Me.ToolStripListTeam.Items.Clear()

        ' The view wraps the shared table rather than copying its rows, so its row order comes
        ' from the view's sort, not from the table.
        vue_triee = New DataView(Main_Form.Table_Teams_2013)
        ' Sorting on Order_Base fixes the display order. For example, rows with Order_Base 7, 2
        ' and 5 appear as 2, 5, 7, and list index 0 is the row with 2.
        vue_triee.Sort = "Order_Base ASC"

        ' i counts positions in the sorted view, so it is also the index of the item being added.
        ' A table with no rows leaves the list empty.
        For i As Integer = 0 To vue_triee.Count - 1

            ' Language_OF selects the column. A value matching none of the cases adds nothing for
            ' any row, leaving the list empty.
            Select Case Language_OF

                Case "English"

                    ' Only an exact empty string triggers the placeholder. Any other text,
                    ' including spaces, is shown as it stands.
                    If vue_triee(i)("Teamname1") = "" Then
                        ' The placeholder uses the sorted position, not Order_Base. The fourth row
                        ' in order (i = 3) shows as "unnamed_team_ 3", with the space kept before
                        ' the number.
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        ' The cell value itself is added as the item, so the list displays the
                        ' stored English name.
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname1"))
                    End If

                ' From here on, each language reads its own column and falls back to the same
                ' placeholder. Only the column name differs between branches.
                Case "French"
                    If vue_triee(i)("TeamName_French") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("TeamName_French"))
                    End If

                Case "German"
                    If vue_triee(i)("TeamName_German") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("TeamName_German"))
                    End If

                Case "Italian"

                    If vue_triee(i)("Teamname_Italian") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Italian"))
                    End If

                Case "Spanish"

                    If vue_triee(i)("Teamname_Spanish") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Spanish"))
                    End If

                Case "Japanese"

                    If vue_triee(i)("Teamname_Japanese") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Japanese"))
                    End If

                Case "Korean"

                    If vue_triee(i)("Teamname_Korean") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Korean"))
                    End If

                Case "Chinese"

                    If vue_triee(i)("Teamname_Chinese") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Chinese"))
                    End If

                Case "USA"

                    If vue_triee(i)("Teamname_USA") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_USA"))
                    End If

                Case "Polish"

                    If vue_triee(i)("Teamname_Polish") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Polish"))
                    End If

                ' The case strings and column names are matched as written, for example
                ' "Portugues" and "Brasilian", so Language_OF must hold exactly these spellings.
                Case "Portugues"

                    If vue_triee(i)("Teamname_Portugues") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Portugues"))
                    End If

                Case "Mexican"

                    If vue_triee(i)("Teamname_Mexican") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Mexican"))
                    End If

                Case "Russian"

                    If vue_triee(i)("Teamname_Russian") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Russian"))
                    End If

                Case "Greek"

                    If vue_triee(i)("Teamname_Greek") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Greek"))
                    End If

                Case "Swedish"

                    If vue_triee(i)("Teamname_Swedish") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Swedish"))
                    End If

                Case "Dutch"

                    If vue_triee(i)("Teamname_Dutch") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Dutch"))
                    End If

                Case "Brasilian"

                    If vue_triee(i)("Teamname_Brasilian") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Brasilian"))
                    End If

                Case "Turkish"

                    If vue_triee(i)("Teamname_Turkish") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Turkish"))
                    End If

                ' "Unknown" maps to the TeamName_Unk column, following the same rule of a
                ' placeholder when the value is empty.
                Case "Unknown"

                    If vue_triee(i)("TeamName_Unk") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("TeamName_Unk"))
                    End If
                ' Arabic is the last language handled, and nothing follows the Select Case inside
                ' the loop, so every row adds at most one item.
                Case "Arabic"

                    If vue_triee(i)("Teamname_Arabic") = "" Then
                        Me.ToolStripListTeam.Items.Add("unnamed_team_ " & i)

                    Else
                        Me.ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Arabic"))
                    End If
            End Select

        Next


    End Sub

End Class
