' Builds the team list shown in ToolStripListTeam from the main form's Table_Teams_2013, using a
' DataView held in the shared field vue_triee. Tri_All_Teams rebuilds the view over every team,
' sorted by Order_Base, and adds one name per row in the language set by Language_OF. Tri_Teams
' narrows the view to a range of keys, chosen by EDIT_MODE, and empties the list without adding
' items. In the OF modes Tri_Teams reuses the current view, so a view must already exist, for
' example one built by Tri_All_Teams.
Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Item k of the list names row k of the sorted view, provided Language_OF matches one of the
    ''' cases, so a list position can be used to read the matching row from vue_triee.
    ''' </summary>
    Sub Tri_All_Teams()
        ' Clearing first stops names from an earlier fill from staying in the list and shifting
        ' the match between list position and view row.
        ToolStripListTeam.Items.Clear()
        ' A fresh view drops any RowFilter set earlier by Tri_Teams, so every team row is listed.
        vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)
        ' Order_Base sets the display order, and Tri_Teams filters on this same column in the OF
        ' modes.
        vue_triee.Sort = "Order_Base ASC"
        Dim i As Integer
        For i = 0 To vue_triee.Count - 1
            ' Each case reads a different name column of the same row. A Language_OF value that
            ' matches no case adds nothing, which leaves the list empty while the view still holds
            ' every row.
            Select Case Parametres_Generaux.Language_OF
                Case "English"
                    ' An empty name is replaced by a placeholder built from the view position. For
                    ' example, the third sorted row (i = 2) shows "unnamed_team_ 2", so the number
                    ' follows the sort position and not the team's Index.
                    If vue_triee(i)("Teamname1") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname1"))
                    End If
                Case "French"
                    If vue_triee(i)("TeamName_French") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("TeamName_French"))
                    End If

                Case "German"
                    If vue_triee(i)("TeamName_German") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("TeamName_German"))
                    End If

                Case "Italian"
                    If vue_triee(i)("Teamname_Italian") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Italian"))
                    End If

                Case "Spanish"
                    If vue_triee(i)("Teamname_Spanish") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Spanish"))
                    End If

                Case "Japanese"
                    If vue_triee(i)("Teamname_Japanese") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Japanese"))
                    End If

                Case "Korean"
                    If vue_triee(i)("Teamname_Korean") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Korean"))
                    End If

                Case "Chinese"
                    If vue_triee(i)("Teamname_Chinese") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Chinese"))
                    End If


                Case "USA"
                    If vue_triee(i)("Teamname_USA") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_USA"))
                    End If
                Case "Polish"
                    If vue_triee(i)("Teamname_Polish") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Polish"))
                    End If
                Case "Portugues"
                    If vue_triee(i)("Teamname_Portugues") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Portugues"))
                    End If
                Case "Mexican"
                    If vue_triee(i)("Teamname_Mexican") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Mexican"))
                    End If
                Case "Russian"
                    If vue_triee(i)("Teamname_Russian") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Russian"))
                    End If

                Case "Greek"
                    If vue_triee(i)("Teamname_Greek") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Greek"))
                    End If

                Case "Swedish"
                    If vue_triee(i)("Teamname_Swedish") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Swedish"))
                    End If
                Case "Dutch"
                    If vue_triee(i)("Teamname_Dutch") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Dutch"))
                    End If
                Case "Brasilian"
                    If vue_triee(i)("Teamname_Brasilian") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Brasilian"))
                    End If
                Case "Turkish"
                    If vue_triee(i)("Teamname_Turkish") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Turkish"))
                    End If
                Case "Unknown"
                    If vue_triee(i)("Teamname_Unknown") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Unknown"))
                    End If
                Case "Arabic"
                    If vue_triee(i)("Teamname_Arabic") = "" Then
                        ToolStripListTeam.Items.Add("unnamed_team_ " & i)
                    Else
                        ToolStripListTeam.Items.Add(vue_triee(i)("Teamname_Arabic"))
                    End If

            End Select


        Next i


    End Sub

    ''' <summary>
    ''' Limits vue_triee to teams whose key lies between ID_Start and ID_End, bounds included. The
    ''' key is Index in the DB and kitserver modes and Order_Base in the OF modes. Any other
    ''' EDIT_MODE leaves both the list and the view unchanged.
    ''' </summary>
    Sub Tri_Teams(ByVal ID_Start As Integer, ByVal ID_End As Integer)
        Select Case Parametres_Generaux.EDIT_MODE
            Case "DB_MODE"
                ToolStripListTeam.Items.Clear()
                ' A new view starts with no sort, so the filtered rows keep table order rather
                ' than Order_Base order.
                vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)
                ' The integer bounds become text for the filter expression. With ID_Start = 5 and
                ' ID_End = 9, the filter reads Index >=  '5' and Index <=  '9'.
                Dim startIndex As String = ID_Start
                Dim EndIndex As String = ID_End
                vue_triee.RowFilter = "Index >=  '" & startIndex & "' and Index <=  '" & EndIndex & "' "
            Case "KITSERVER_MODE"

                ' Uses the same new view and Index range as DB_MODE.
                ToolStripListTeam.Items.Clear()
                vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)
                Dim startIndex As String = ID_Start
                Dim EndIndex As String = ID_End
                vue_triee.RowFilter = "Index >=  '" & startIndex & "' and Index <=  '" & EndIndex & "' "
            Case "OF_MODE", "OF_KITSERVER_MODE"
                ' No new view is built here. The sort and filter go onto the existing vue_triee,
                ' so it must already have been set by an earlier call such as Tri_All_Teams.
                ToolStripListTeam.Items.Clear()
                Dim startIndex As String = ID_Start
                Dim EndIndex As String = ID_End
                vue_triee.Sort = "Order_Base ASC"
                ' The filter uses the same column as the sort, so it keeps one unbroken run of the
                ' sorted rows. It also replaces any filter set earlier on this view.
                vue_triee.RowFilter = "Order_Base >=  '" & startIndex & "' and Order_Base <=  '" & EndIndex & "' "
        End Select
    End Sub

End Class
