' Fills the form's ListView1 with the teams from Main_Form's Table_Teams_2013 whose key lies
' between two bounds, reading them through a DataView kept in vue_triee2_DB. EDIT_MODE chooses the
' key: the Index column in DB_MODE, or the Order_Base column sorted ascending in OF_MODE and
' OF_KITSERVER_MODE. Each listed row shows the team ID, its abbreviation and the team name column
' picked by Language_OF. The list and the view are rebuilt on each call, so showing a new range
' only takes a new call.
Imports System.Data
Imports System.Math


Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' ID_Start and ID_End are inclusive bounds on the key column. An EDIT_MODE value matched by no
    ''' Case leaves the ListView and the view exactly as they were.
    ''' </summary>
    Sub Tri_Teams_DB(ByVal ID_Start As Integer, ByVal ID_End As Integer)

        Select Case EDIT_MODE

            Case "DB_MODE"
                Dim Index As Integer
                Dim Index1 As String, Index2 As String
                Dim Count_ID_2 As Integer

                ' Clearing first stops repeated calls from adding to the rows of the previous
                ' range.
                ListView1.Items.Clear()
                ' A new view replaces the previous one, so vue_triee2_DB keeps the latest filter
                ' after this returns. No Sort is set in this mode, so rows come in the table's own
                ' row order.
                vue_triee2_DB = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)

                Index1 = CStr(ID_Start) : Index2 = CStr(ID_End)
                ' The bounds are written as quoted literals, so the comparison follows the Index
                ' column's type. For example, ID_Start 0 and ID_End 19 give "Index >= '0' and
                ' Index <= '19' ".
                vue_triee2_DB.RowFilter = "Index >=  '" & Index1 & "' and Index <=  '" & Index2 & "' "

                Count_ID_2 = vue_triee2_DB.Count
                Dim Selected_Item As ListViewItem
                ' The view's Count and positional indexer both reflect the filter, so this loop
                ' visits only the rows in range. A range with no matching rows leaves the list
                ' empty.
                For Index = 0 To Count_ID_2 - 1

                    Selected_Item = New ListViewItem
                    ' Column 0 holds the ID as text.
                    Selected_Item.Text = CStr(vue_triee2_DB(Index)("ID"))
                    Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamAbrev"))

                    ' The third column is the name in the language set by Language_OF. A value
                    ' matched by no Case adds no name, so that row has only the ID and
                    ' abbreviation columns.
                    Select Case Language_OF
                        Case "English"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName1"))
                        Case "French"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_French"))
                        Case "German"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_German"))
                        Case "Italian"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Italian"))
                        Case "Spanish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Spanish"))
                        Case "Japanese"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Japanese"))
                        Case "Korean"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Korean"))
                        Case "Chinese"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Chinese"))
                        Case "USA"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_USA"))
                        Case "Polish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Polish"))
                        Case "Portugues"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Portugues"))
                        Case "Mexican"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Mexican"))
                        Case "Russian"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Russian"))
                        Case "Greek"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Greek"))
                        Case "Swedish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Swedish"))
                        Case "Dutch"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Dutch"))
                        Case "Brasilian"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Brasilian"))
                        Case "Turkish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Turkish"))
                        Case "Unknown"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Unk"))
                        Case "Arabic"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Arabic"))
                    End Select

                    ListView1.Items.Add(Selected_Item)

                Next

            ' This mode does nothing: the list is not cleared and keeps whatever it showed before.
            Case "KITSERVER_MODE"

            Case "OF_MODE", "OF_KITSERVER_MODE"

                ' This branch matches DB_MODE except that the key is Order_Base and the rows are
                ' sorted on it.
                Dim Index As Integer
                Dim Index1 As String, Index2 As String
                Dim Count_ID_2 As Integer

                ListView1.Items.Clear()
                vue_triee2_DB = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013)

                ' The sort makes the positional reads below follow ascending Order_Base rather
                ' than table order.
                vue_triee2_DB.Sort = "Order_Base ASC"

                Index1 = CStr(ID_Start) : Index2 = CStr(ID_End)

                ' The same inclusive bounds apply to Order_Base, again as quoted literals compared
                ' by the column's type.
                vue_triee2_DB.RowFilter = "Order_Base >=  '" & Index1 & "' and Order_Base <=  '" & Index2 & "' "

                Count_ID_2 = vue_triee2_DB.Count


                Dim Selected_Item As ListViewItem
                ' Because the view is both sorted and filtered, position 0 is the in-range row
                ' with the lowest Order_Base.
                For Index = 0 To Count_ID_2 - 1

                    Selected_Item = New ListViewItem
                    Selected_Item.Text = CStr(vue_triee2_DB(Index)("ID"))
                    Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamAbrev"))

                    ' This uses the same language-to-column mapping as in DB_MODE, and an
                    ' unmatched Language_OF again leaves the row without a name column.
                    Select Case Language_OF
                        Case "English"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName1"))
                        Case "French"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_French"))
                        Case "German"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_German"))
                        Case "Italian"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Italian"))
                        Case "Spanish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Spanish"))
                        Case "Japanese"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Japanese"))
                        Case "Korean"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Korean"))
                        Case "Chinese"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Chinese"))
                        Case "USA"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_USA"))
                        Case "Polish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Polish"))
                        Case "Portugues"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Portugues"))
                        Case "Mexican"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Mexican"))
                        Case "Russian"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Russian"))
                        Case "Greek"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Greek"))
                        Case "Swedish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Swedish"))
                        Case "Dutch"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Dutch"))
                        Case "Brasilian"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Brasilian"))
                        Case "Turkish"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Turkish"))
                        Case "Unknown"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Unk"))
                        Case "Arabic"
                            Selected_Item.SubItems.Add(vue_triee2_DB(Index)("TeamName_Arabic"))
                    End Select

                    ' Items are added one by one in view order, so the ListView shows ascending
                    ' Order_Base unless the ListView applies its own sorting.
                    ListView1.Items.Add(Selected_Item)

                Next

        End Select
    End Sub


End Class
