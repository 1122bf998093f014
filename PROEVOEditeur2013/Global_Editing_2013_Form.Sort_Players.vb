' Filters the 2013 player table by the toolbar choices and shows the result in the player grid.
' Tri_Players wraps Main_Form.Table_Players_2013 in a new DataView sorted by Index, then builds a
' RowFilter from three nested choices. The team filter combo picks which player column (SelNat,
' Classic, Team or Other, or none) is compared with the passed IDs. The players filter combo
' decides whether a position condition is added, and the position-mode combo decides whether that
' position must match or differ. Every expression also bounds Age, and the view ends up in the
' shared tableStats field, the status label and DataGridView10.
Imports PESInfo.FileManipulation
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Drawing
Imports PESInfo.Utils.Fox
Imports ComponentFactory.Krypton.Toolkit


Imports XPExplorerBar


Imports PES2013Lib
Imports PES2012Lib
Imports PES2011Lib
Imports PES2010Lib
Imports PES2009Lib
Imports PES2008Lib
Imports PESLib.Player
Imports PESLib.Player_Editing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Environment

Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Players"
    ''' <summary>
    ''' ID_Start and ID_End are compared with the column chosen by the team filter: range modes keep
    ''' values between them inclusive, By Team compares only ID_Start for equality, and By Nation
    ''' uses neither.
    ''' </summary>
    Public Sub Tri_Players(ID_Start As Integer, ID_End As Integer)
        ' Read once and placed between single quotes in every position condition below; it only
        ' matters when the players filter index is 1 to 14.
        Dim NomPositionEnregistree As String = ToolStripComboBox_Players_Filter.SelectedItem
        Dim FirstSelNat As Integer = ID_Start
        Dim LastSelNat As Integer = ID_End
        ' Both bounds are inclusive; with MinAge 20 and MaxAge 25 each expression ends in Age >=
        ' 20 And Age <= 25, and if MinAge exceeds MaxAge no row can match.
        Dim MinAge As Integer = NumericUpDown_Min_Age.Value, _
            MaxAge As Integer = NumericUpDown_Max_Age.Value

        ' Each branch rebuilds tableStats from the full player table, so filters never stack
        ' across calls; an index outside the listed cases leaves tableStats holding the view from
        ' the previous call.
        Select Case ToolStripComboBox_Teams_Filter.SelectedIndex
            Case 0 'By Nation
                tableStats = New DataView(Main_Form.Table_Players_2013)
                ' Sorting by Index keeps the grid in table order whatever filter is applied.
                tableStats.Sort = "Index ASC"
                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0 'All
                        ' By Nation adds no team condition, only the age range.
                        tableStats.RowFilter = "Age >= " & MinAge & " And Age <= " & MaxAge & " "

                    ' Indexes 1 to 14 are position entries; any other players filter index leaves
                    ' the view with no RowFilter, so every player is listed.
                    Case 1 To 14 'Position
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0 'Position recherchée
                                ' Mode 0 keeps players whose registered position equals the
                                ' selected name and mode 1 keeps all others; any other mode index
                                ' sets no filter.
                                tableStats.RowFilter = "Positionenregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                            Case 1 'Poste différent
                                tableStats.RowFilter = "Positionenregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                        End Select
                End Select
            ' By Team tests a single team: the selected row of Table_Teams_2013 goes through
            ' Find_Index_IDTeam2, and the resulting ID decides which player column is matched
            ' against ID_Start.
            Case 1 'By Team

                tableStats = New DataView(Main_Form.Table_Players_2013)
                tableStats.Sort = "Index ASC"

                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0

                        ' Exit Select here ends only the players filter Select, so an empty lookup
                        ' result leaves the view with no RowFilter and all players are counted and
                        ' shown.
                        If Find_Index_IDTeam2(Main_Form.Table_Teams_2013.Rows(ToolStripListTeam.SelectedIndex).Item("ID")) = "" Then Exit Select
                        ' The lookup runs again and is converted with CInt, so a non-empty result
                        ' must be numeric.
                        Dim LocalIDTeam As Integer = CInt(Find_Index_IDTeam2(Main_Form.Table_Teams_2013.Rows(ToolStripListTeam.SelectedIndex).Item("ID")))
                        ' Ranges are tested top to bottom and the first match wins; an ID between
                        ' 0 and Last_National_Team_2013 gives SelNat = ID_Start.
                        Select Case LocalIDTeam
                            Case 0 To Parametres_2013.Last_National_Team_2013 'Nations
                                tableStats.RowFilter = "SelNat = " & FirstSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case Parametres_2013.First_Classic_2013 To Parametres_2013.Last_Classic_2013 'Classics

                                tableStats.RowFilter = "Classic = " & FirstSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case Parametres_2013.First_Club_2013 To Parametres_2013.Last_Club_2013 'Clubs
                                tableStats.RowFilter = "Team = " & FirstSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            ' Extra clubs produce the same Team condition as ordinary clubs; only
                            ' the ID range that leads here differs.
                            Case Parametres_2013.First_Extra_Club_2013 To Parametres_2013.Last_Extra_Club_2013 'Extra Clubs
                                tableStats.RowFilter = "Team = " & FirstSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            ' Any ID outside the four ranges, including a negative one, is matched
                            ' against the Other column.
                            Case Else 'Other Teams
                                tableStats.RowFilter = "Other = " & FirstSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                        End Select

                    ' Same team classification as above with a position condition added: mode 0
                    ' requires the selected position, mode 1 excludes it.
                    Case 1 To 14
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0
                                ' Here Exit Select leaves only the position-mode Select and the
                                ' outer Select then ends, so an empty lookup again leaves the view
                                ' unfiltered.
                                If Find_Index_IDTeam2(Main_Form.Table_Teams_2013.Rows(ToolStripListTeam.SelectedIndex).Item("ID")) = "" Then Exit Select
                                Dim LocalIDTeam As Integer = CInt(Find_Index_IDTeam2(Main_Form.Table_Teams_2013.Rows(ToolStripListTeam.SelectedIndex).Item("ID")))
                                Select Case LocalIDTeam
                                    Case 0 To Parametres_2013.Last_National_Team_2013 'Nations
                                        tableStats.RowFilter = "SelNat = " & FirstSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Parametres_2013.First_Classic_2013 To Parametres_2013.Last_Classic_2013 'Classics

                                        tableStats.RowFilter = "Classic = " & FirstSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Parametres_2013.First_Club_2013 To Parametres_2013.Last_Club_2013 'Clubs
                                        tableStats.RowFilter = "Team = " & FirstSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Parametres_2013.First_Extra_Club_2013 To Parametres_2013.Last_Extra_Club_2013 'Extra Clubs
                                        tableStats.RowFilter = "Team = " & FirstSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Else 'Other Teams
                                        tableStats.RowFilter = "Other = " & FirstSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                End Select
                            Case 1
                                If Find_Index_IDTeam2(Main_Form.Table_Teams_2013.Rows(ToolStripListTeam.SelectedIndex).Item("ID")) = "" Then Exit Select
                                Dim LocalIDTeam As Integer = CInt(Find_Index_IDTeam2(Main_Form.Table_Teams_2013.Rows(ToolStripListTeam.SelectedIndex).Item("ID")))
                                Select Case LocalIDTeam
                                    Case 0 To Parametres_2013.Last_National_Team_2013 'Nations
                                        tableStats.RowFilter = "SelNat = " & FirstSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Parametres_2013.First_Classic_2013 To Parametres_2013.Last_Classic_2013 'Classics
                                        tableStats.RowFilter = "Classic = " & FirstSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Parametres_2013.First_Club_2013 To Parametres_2013.Last_Club_2013 'Clubs
                                        tableStats.RowFilter = "Team = " & FirstSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Parametres_2013.First_Extra_Club_2013 To Parametres_2013.Last_Extra_Club_2013 'Extra Clubs
                                        tableStats.RowFilter = "Team = " & FirstSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                    Case Else 'Other Teams
                                        tableStats.RowFilter = "Other = " & FirstSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                                End Select
                        End Select

                End Select


            ' Indexes 2 to 6 share one branch on SelNat; for example ID_Start 10 and ID_End 14
            ' keep SelNat 10, 11, 12, 13 and 14.
            Case 2 To 6 'By Countries

                tableStats = New DataView(Main_Form.Table_Players_2013)
                tableStats.Sort = "Index ASC"
                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0 'All
                        tableStats.RowFilter = "SelNat >= " & FirstSelNat & " And SelNat <= " & LastSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                    Case 1 To 14 'Position
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0 'Position recherchée
                                tableStats.RowFilter = "SelNat >= " & FirstSelNat & " And SelNat <= " & LastSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case 1 'Poste différent
                                tableStats.RowFilter = "SelNat >= " & FirstSelNat & " And SelNat <= " & LastSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                        End Select
                End Select
            ' Leagues compare the Classic column with the range instead of SelNat.
            Case 7 'By Leagues

                tableStats = New DataView(Main_Form.Table_Players_2013)
                tableStats.Sort = "Index ASC"
                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0

                        tableStats.RowFilter = "Classic >= " & FirstSelNat & " And Classic <= " & LastSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                    Case 1 To 14
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0
                                tableStats.RowFilter = "Classic >= " & FirstSelNat & " And Classic <= " & LastSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case 1
                                tableStats.RowFilter = "Classic >= " & FirstSelNat & " And Classic <= " & LastSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                        End Select

                End Select


            ' Indexes 8 to 17 compare the Team column with the range.
            Case 8 To 17 'By Clubs

                tableStats = New DataView(Main_Form.Table_Players_2013)
                tableStats.Sort = "Index ASC"
                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0
                        tableStats.RowFilter = "Team >= " & FirstSelNat & " And Team <= " & LastSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                    Case 1 To 14
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0
                                tableStats.RowFilter = "Team >= " & FirstSelNat & " And Team <= " & LastSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case 1
                                tableStats.RowFilter = "Team >= " & FirstSelNat & " And Team <= " & LastSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                        End Select

                End Select


            ' Index 21 is left out of this list and handled by the coach branch; the special team
            ' indexes compare the Other column with the range.
            Case 18 To 20, 22 To 23 'By Special Teams

                tableStats = New DataView(Main_Form.Table_Players_2013)
                tableStats.Sort = "Index ASC"
                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0
                        tableStats.RowFilter = "Other >= " & FirstSelNat & " And Other <= " & LastSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                    Case 1 To 14
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0
                                tableStats.RowFilter = "Other >= " & FirstSelNat & " And Other <= " & LastSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case 1
                                tableStats.RowFilter = "Other >= " & FirstSelNat & " And Other <= " & LastSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                        End Select

                End Select


            ' The coach entry filters the Team column over the range exactly as the club branch
            ' does.
            Case 21 'By Coach

                tableStats = New DataView(Main_Form.Table_Players_2013)
                tableStats.Sort = "Index ASC"
                Select Case ToolStripComboBox_Players_Filter.SelectedIndex
                    Case 0
                        tableStats.RowFilter = "Team >= " & FirstSelNat & " And Team <= " & LastSelNat & " And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                    Case 1 To 14
                        Select Case ToolStripComboBox_Filter_Pos.SelectedIndex
                            Case 0
                                tableStats.RowFilter = "Team >= " & FirstSelNat & " And Team <= " & LastSelNat & " And PositionEnregistree = '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "
                            Case 1
                                tableStats.RowFilter = "Team >= " & FirstSelNat & " And Team <= " & LastSelNat & " And PositionEnregistree <> '" & NomPositionEnregistree & "' And Age >= " & MinAge & " And Age <= " & MaxAge & " "

                        End Select

                End Select
        End Select

        ' Count applies the RowFilter, so this is the number of matching rows rather than the
        ' table size.
        ToolStripStatusLabelNumberPlayers.Text = tableStats.Count & " players found "
        ' Binding the view rather than the table makes the grid show only the filtered rows in
        ' Index order.
        DataGridView10.DataSource = tableStats

    End Sub

#End Region


End Class
