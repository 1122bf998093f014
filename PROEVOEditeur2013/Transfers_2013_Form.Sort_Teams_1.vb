' Fills the ComboLST1 drop-down with the names of a range of teams from
' Main_Form.Table_Teams_2013, in the language held by Language_OF. Tri_Teams_1 chooses its path
' from EDIT_MODE. The DB and kitserver modes sort and filter a DataView on the Index column and
' expect one row for each Index in the range. The OF modes use the Order_Base column and fall back
' to every team when the range matches nothing. In every path each view row gives an Index, which
' is then used as a row position in the table to read the name, and a blank name is replaced by a
' generated label.
Imports System.Windows.Forms
Imports System.Data.OleDb

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds ComboLST1 for the teams whose Index (or Order_Base, in the OF modes) runs from
    ''' ID_Start to ID_End, both ends included. EDIT_MODE and Language_OF must be set, and
    ''' Main_Form.Table_Teams_2013 must be filled, before the call. The sorted view is left in the
    ''' form field vue_triee_Teams_1, so after the call combo position k matches view row k whenever
    ''' every row produced an item. An EDIT_MODE outside the four handled strings leaves both the
    ''' combo and that field as they were.
    ''' </summary>
    Sub Tri_Teams_1(ByVal ID_Start As Integer, ByVal ID_End As Integer)

        ' The mode is matched as an exact string, so a value with other case or extra spaces
        ' matches no branch and the method then does nothing at all.
        Select Case EDIT_MODE
            ' DB_MODE reads teams by Index value. The range ID_Start..ID_End must be a run of
            ' consecutive Index values that are all present in the table.
            Case "DB_MODE"

                ' ID_Team_db takes the Index of the current view row and is then used as the row
                ' position in the table.
                Dim nombre_valeurs_DB, ID_Team_db As Integer

                ' Clearing first makes each call replace the list rather than add to the list from
                ' an earlier call, which keeps combo positions in step with view positions.
                ComboLST1.Items.Clear()

                ' A new view is built on each call over the shared teams table and stored in the
                ' form field, replacing the view from the previous call.
                vue_triee_Teams_1 = New System.Data.DataView(Main_Form.Table_Teams_2013)
                ' Ascending Index order puts the lowest Index of the range at view position 0, and
                ' the loop below relies on that order.
                vue_triee_Teams_1.Sort = "Index ASC"

                Dim start, ending As String

                ' The integer bounds become text here because they are joined into the filter
                ' expression string.
                start = ID_Start
                ending = ID_End

                ' Only rows whose Index falls within the two bounds, ends included, stay visible.
                ' The bounds are written inside quotes in the expression.
                vue_triee_Teams_1.RowFilter = "Index >=  '" & start & "' and Index <=  '" & ending & "' "

                nombre_valeurs_DB = vue_triee_Teams_1.Count

                ' The loop runs ID_End - ID_Start + 1 times whatever the view holds, so the
                ' filtered view must hold at least that many rows. When ID_Start is greater than
                ' ID_End it runs zero times and the combo stays empty.
                For i = ID_Start To ID_End Step 1
                    ' i - ID_Start turns the team number into a view position: with ID_Start = 10,
                    ' i = 12 reads position 2. The Index read back then picks a row by position in
                    ' Table_Teams_2013.Rows, so each row must sit at the position equal to its
                    ' Index, for example Index 12 at Rows(12).
                    ID_Team_db = vue_triee_Teams_1(i - ID_Start).Item("Index")
                    ' Language_OF picks the name column to show. A value that matches none of the
                    ' cases adds nothing for that team, so the combo then holds fewer items than
                    ' the view has rows.
                    Select Case Language_OF
                        Case "English"
                            ' English names come from Teamname1, while every other language uses a
                            ' column with a language suffix. An empty name is shown as
                            ' "unnamed_team_ " followed by the Index, for example "unnamed_team_
                            ' 12", so the entry is never blank and still fills its slot in the
                            ' combo.
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname1") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ' The cell value itself is added as the item, so the combo shows
                                ' whatever text the cell holds.
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname1"))
                            End If
                        ' Each language case below follows the English pattern with its own
                        ' column: an empty name gives the generated label, and any other value is
                        ' shown as stored.
                        Case "French"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_French") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_French"))
                            End If
                        Case "German"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_German") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_German"))
                            End If
                        Case "Italian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Italian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Italian"))
                            End If
                        Case "Spanish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Spanish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Spanish"))
                            End If
                        Case "Japanese"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Japanese") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Japanese"))
                            End If
                        Case "Korean"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Korean") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Korean"))
                            End If
                        Case "Chinese"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Chinese") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Chinese"))
                            End If
                        ' USA, Mexican and Brasilian are handled as language values in their own
                        ' right, each with its own name column.
                        Case "USA"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_USA") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_USA"))
                            End If
                        Case "Polish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Polish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Polish"))
                            End If
                        ' The case label and the column both use this spelling, so Language_OF
                        ' must hold exactly "Portugues" for this branch to run.
                        Case "Portugues"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Portugues") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Portugues"))
                            End If
                        Case "Mexican"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Mexican") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Mexican"))
                            End If
                        Case "Russian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Russian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Russian"))
                            End If
                        Case "Greek"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Greek") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Greek"))
                            End If
                        Case "Swedish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Swedish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Swedish"))
                            End If
                        Case "Dutch"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Dutch") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Dutch"))
                            End If
                        Case "Brasilian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Brasilian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Brasilian"))
                            End If
                        Case "Turkish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Turkish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Turkish"))
                            End If
                        ' "Unknown" is one more language value with its own column, not a
                        ' catch-all. A Language_OF missing from this list still adds nothing.
                        Case "Unknown"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Unknown") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Unknown"))
                            End If
                        ' Arabic is the last case. After it the loop moves on to the next team in
                        ' the range.
                        Case "Arabic"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Arabic") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Arabic"))
                            End If
                    End Select

                Next i

            ' KITSERVER_MODE takes the same steps as DB_MODE: sort on Index, an inclusive Index
            ' filter, and one combo item for each number from ID_Start to ID_End.
            Case "KITSERVER_MODE"

                Dim nombre_valeurs_DB, ID_Team_db As Integer

                ' The list is cleared before filling so that combo positions start at 0 along with
                ' the view rows.
                ComboLST1.Items.Clear()

                ' The form field is replaced by a new view sorted on Index, as in DB_MODE.
                vue_triee_Teams_1 = New System.Data.DataView(Main_Form.Table_Teams_2013)
                vue_triee_Teams_1.Sort = "Index ASC"

                Dim start, ending As String

                start = ID_Start
                ending = ID_End

                ' The same inclusive Index range as DB_MODE, with the integer bounds passed as
                ' quoted text.
                vue_triee_Teams_1.RowFilter = "Index >=  '" & start & "' and Index <=  '" & ending & "' "

                nombre_valeurs_DB = vue_triee_Teams_1.Count

                ' As in DB_MODE, the loop expects one view row for each number in the range. With
                ' bounds 10 and 12 it reads view positions 0, 1 and 2.
                For i = ID_Start To ID_End Step 1
                    ' The Index read from the view is used directly as a position in
                    ' Table_Teams_2013.Rows, so a table whose row positions differ from their
                    ' Index values would show the wrong names.
                    ID_Team_db = vue_triee_Teams_1(i - ID_Start).Item("Index")
                    ' The same language cases and column names as DB_MODE apply, and the same
                    ' empty-name label is used.
                    Select Case Language_OF
                        Case "English"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname1") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname1"))
                            End If
                        Case "French"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_French") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_French"))
                            End If
                        Case "German"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_German") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_German"))
                            End If
                        Case "Italian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Italian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Italian"))
                            End If
                        Case "Spanish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Spanish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Spanish"))
                            End If
                        Case "Japanese"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Japanese") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Japanese"))
                            End If
                        Case "Korean"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Korean") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Korean"))
                            End If
                        Case "Chinese"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Chinese") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Chinese"))
                            End If
                        Case "USA"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_USA") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_USA"))
                            End If
                        Case "Polish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Polish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Polish"))
                            End If
                        Case "Portugues"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Portugues") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Portugues"))
                            End If
                        Case "Mexican"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Mexican") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Mexican"))
                            End If
                        Case "Russian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Russian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Russian"))
                            End If
                        Case "Greek"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Greek") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Greek"))
                            End If
                        Case "Swedish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Swedish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Swedish"))
                            End If
                        Case "Dutch"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Dutch") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Dutch"))
                            End If
                        Case "Brasilian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Brasilian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Brasilian"))
                            End If
                        Case "Turkish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Turkish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Turkish"))
                            End If
                        Case "Unknown"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Unknown") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Unknown"))
                            End If
                        Case "Arabic"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Arabic") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Arabic"))
                            End If
                    End Select

                Next i

            ' Both OF modes share this branch. They order and filter teams by Order_Base rather
            ' than Index, so here the bounds are Order_Base values and the combo lists the teams
            ' in Order_Base order.
            Case "OF_MODE", "OF_KITSERVER_MODE"

                Dim nombre_valeurs_DB, ID_Team_db As Integer

                ' Clearing keeps the list in step with the new view, as in the other branches.
                ComboLST1.Items.Clear()

                ' The new view replaces the one in the form field, and its row order becomes the
                ' order of the combo items.
                vue_triee_Teams_1 = New System.Data.DataView(Main_Form.Table_Teams_2013)
                ' Ascending Order_Base order puts the team with the lowest Order_Base in range at
                ' view position 0, whatever its Index.
                vue_triee_Teams_1.Sort = "Order_Base Asc"

                Dim start, ending As String

                ' The bounds become text so they can be joined into the Order_Base filter below.
                start = ID_Start
                ending = ID_End

                ' Keeps rows whose Order_Base lies between the two bounds, both ends included.
                vue_triee_Teams_1.RowFilter = "Order_Base >=  '" & start & "' and Order_Base <=  '" & ending & "' "
                ' A teams list without the base teams numbers every team after them, so a range of
                ' base teams is empty: the list then shows all the teams.
                If vue_triee_Teams_1.Count = 0 Then vue_triee_Teams_1.RowFilter = ""

                ' This count decides how many times the loop runs, so it covers either the
                ' filtered teams or, after the filter reset above, every row of the table.
                nombre_valeurs_DB = vue_triee_Teams_1.Count

                ' i - ID_Start is a position in the view sorted by Order_Base, one for each team it
                ' holds. For example, ID_Start = 5 with three teams reads positions 0, 1, 2.
                For i = ID_Start To ID_Start + nombre_valeurs_DB - 1 Step 1
                    ' The Index from the view row, not the loop counter, selects the table row, so
                    ' a name is read from Rows(Index) even though the list follows Order_Base
                    ' order. For example, if position 0 holds Order_Base 5 with Index 40, the
                    ' first item comes from Rows(40).
                    ID_Team_db = vue_triee_Teams_1(i - ID_Start).Item("Index")
                    ' The same language cases apply as in the other branches. Any Language_OF
                    ' outside them adds nothing for that row, leaving the combo shorter than the
                    ' view.
                    Select Case Language_OF
                        Case "English"
                            ' English again reads Teamname1. A blank name becomes "unnamed_team_ "
                            ' and the Index, so the label names the table row, not the Order_Base.
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname1") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname1"))
                            End If
                        Case "French"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_French") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_French"))
                            End If
                        Case "German"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_German") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("TeamName_German"))
                            End If
                        Case "Italian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Italian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Italian"))
                            End If
                        Case "Spanish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Spanish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Spanish"))
                            End If
                        Case "Japanese"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Japanese") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Japanese"))
                            End If
                        Case "Korean"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Korean") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Korean"))
                            End If
                        Case "Chinese"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Chinese") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Chinese"))
                            End If
                        Case "USA"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_USA") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_USA"))
                            End If
                        Case "Polish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Polish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Polish"))
                            End If
                        Case "Portugues"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Portugues") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Portugues"))
                            End If
                        Case "Mexican"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Mexican") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Mexican"))
                            End If
                        Case "Russian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Russian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Russian"))
                            End If
                        Case "Greek"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Greek") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Greek"))
                            End If
                        Case "Swedish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Swedish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Swedish"))
                            End If
                        Case "Dutch"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Dutch") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Dutch"))
                            End If
                        Case "Brasilian"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Brasilian") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Brasilian"))
                            End If
                        Case "Turkish"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Turkish") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Turkish"))
                            End If
                        ' "Unknown" is matched as a literal language value with its own column.
                        Case "Unknown"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Unknown") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Unknown"))
                            End If
                        ' Arabic is the last case, and this is the last branch of the mode
                        ' selection.
                        Case "Arabic"
                            If Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Arabic") = "" Then
                                ComboLST1.Items.Add("unnamed_team_ " & ID_Team_db)

                            Else
                                ComboLST1.Items.Add(Main_Form.Table_Teams_2013.Rows(ID_Team_db).Item("Teamname_Arabic"))
                            End If

                    End Select

                Next i

        End Select



    End Sub


End Class
