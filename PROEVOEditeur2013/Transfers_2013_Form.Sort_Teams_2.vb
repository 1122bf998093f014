Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Tri des équipes 2"

    ''' <summary>
    ''' Refills ComboLST2 with one entry per team whose key falls in ID_Start..ID_End, both ends
    ''' inclusive. The sorted, filtered view is kept in vue_triee_Teams_2, so view row k matches
    ''' combo item k. If ID_Start is greater than ID_End, the loop never runs and the list is left
    ''' cleared and empty.
    ''' </summary>
    Public Sub Tri_Teams_2(ID_Start As Integer, ID_End As Integer)
        ' An EDIT_MODE that matches none of these cases leaves ComboLST2 and vue_triee_Teams_2 as
        ' they were, not even cleared.
        Select Case EDIT_MODE
            ' Each of the three branches clears ComboLST2 and rebuilds vue_triee_Teams_2 the same
            ' way; they differ only in the sort column, the filter column and what bounds the
            ' loop. Any change to how a team is named has to be repeated in every branch.
            Case "DB_MODE"
                ' Clearing first keeps repeated calls from stacking a new range on top of the
                ' previous one.
                ComboLST2.Items.Clear()
                ' A new view is built on every call, so a sort or filter from an earlier range or
                ' mode never carries over.
                vue_triee_Teams_2 = New DataView(Main_Form.Table_Teams_2013)
                ' Ascending order is what lets the loop treat view position 0 as the team with
                ' Index ID_Start, position 1 as ID_Start + 1, and so on. Any other sort breaks the
                ' link between the loop counter and the row being read.
                vue_triee_Teams_2.Sort = "Index ASC"

                ' Assigning an Integer to a String without an explicit conversion compiles only
                ' with Option Strict Off. The same setting is needed for the Object-to-Integer and
                ' Object-to-String comparisons further down.
                Dim ID_First_String As String
                ' The Integer is converted to its text form so it can be spliced into the filter
                ' expression; for example, 25 becomes '25'.
                ID_First_String = ID_Start

                ' The upper bound goes through the same implicit conversion. A negative value
                ' keeps its sign, so -1 becomes '-1' in the filter text.
                Dim ID_Last_String As String
                ID_Last_String = ID_End

                ' This is an inclusive range on the Index column. The loop below reads exactly
                ' ID_End - ID_Start + 1 rows from this view by position, so each Index value in
                ' the range must be present exactly once. A gap, or a range that runs past the
                ' last team, leaves the view shorter than the loop expects and the positional read
                ' fails. A duplicate pushes the last rows of the range out of reach.
                vue_triee_Teams_2.RowFilter = "Index >=  '" + ID_First_String + "' and Index <=  '" + ID_Last_String + "' "
                Dim Number_Of_Teams As Integer
                ' Index is a local loop counter that happens to share its name with the Index
                ' column. In this method, bare Index means the counter and "Index" in quotes means
                ' the column.
                Dim Index As Integer
                ' ID receives the column value through an implicit conversion from Object to
                ' Integer. A DBNull or non-numeric Index cell therefore makes the assignment throw
                ' instead of yielding a number.
                Dim ID As Integer

                Number_Of_Teams = vue_triee_Teams_2.Count

                ' Index - ID_Start is the 0-based position in the sorted view. For ID_Start = 100
                ' and ID_End = 102, the loop reads view rows 0, 1 and 2.
                For Index = ID_Start To ID_End
                    ' ID is the team's Index column value, not the loop counter. It is then used
                    ' as a row position in Table_Teams_2013, so the name read below belongs to
                    ' this team only while row n of the table holds Index n.
                    ID = vue_triee_Teams_2(Index - ID_Start)("Index")

                    ' A team gets an entry only when Language_OF matches one of these cases. Any
                    ' other value adds nothing for every team, so the list ends empty and no
                    ' longer lines up with the view rows.
                    Select Case Language_OF

                        ' English names are read from Teamname1; every other language reads a
                        ' column named after that language.
                        Case "English"
                            ' The cell is compared as an Object against a String. A DBNull cell
                            ' cannot be compared with a string this way, so a missing name raises
                            ' an exception rather than reaching the placeholder.
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname1") = "" Then
                                ' An empty name is listed as a placeholder built from the team's
                                ' Index, with a space before the number: ID 57 gives
                                ' "unnamed_team_ 57". The placeholder keeps the item count equal
                                ' to the number of view rows read.
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ' The cell value is added to the list as it is, without first
                                ' converting it to a String.
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname1"))
                            End If

                        ' French and German read columns spelled TeamName_ with a capital N, while
                        ' the rest use Teamname_. A DataRow lookup by name falls back to a
                        ' case-insensitive match, so either spelling finds the column as long as
                        ' no two columns differ only by case.
                        Case "French"
                            If Main_Form.Table_Teams_2013.Rows(ID)("TeamName_French") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("TeamName_French"))
                            End If


                        Case "German"
                            If Main_Form.Table_Teams_2013.Rows(ID)("TeamName_German") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("TeamName_German"))
                            End If

                        ' Every language case repeats the English pattern. It tests its own column
                        ' for an empty string, then adds either the placeholder or that cell.
                        Case "Italian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Italian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Italian"))
                            End If


                        Case "Spanish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Spanish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Spanish"))
                            End If

                        Case "Japanese"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Japanese") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Japanese"))
                            End If


                        Case "Korean"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Korean") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Korean"))
                            End If

                        Case "Chinese"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Chinese") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Chinese"))
                            End If


                        ' USA, Mexican and Brasilian are separate Language_OF values with their
                        ' own columns. When their column is empty they get the placeholder, never
                        ' the Teamname1, Teamname_Spanish or Teamname_Portugues name.
                        Case "USA"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_USA") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_USA"))
                            End If

                        Case "Polish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Polish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Polish"))
                            End If

                        ' The case label and the column both use the spelling Portugues.
                        ' Language_OF must carry exactly this text for the branch to match.
                        Case "Portugues"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Portugues") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Portugues"))
                            End If

                        Case "Mexican"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Mexican") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Mexican"))
                            End If


                        Case "Russian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Russian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Russian"))
                            End If

                        Case "Greek"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Greek") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Greek"))
                            End If


                        Case "Swedish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Swedish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Swedish"))
                            End If


                        Case "Dutch"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Dutch") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Dutch"))
                            End If


                        Case "Brasilian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Brasilian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Brasilian"))
                            End If

                        Case "Turkish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Turkish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Turkish"))
                            End If


                        ' Unknown is matched like any other language value and reads its own
                        ' Teamname_Unknown column. It is not a catch-all for unmatched values,
                        ' which add nothing.
                        Case "Unknown"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Unknown") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Unknown"))
                            End If


                        ' Arabic is the last language handled. A Language_OF value beyond these
                        ' cases needs a case here and in both other branches, or the list stays
                        ' empty for it.
                        Case "Arabic"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Arabic") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Arabic"))
                            End If

                    End Select

                Next Index


            ' This mode lists teams the same way as DB_MODE: sorted and filtered by Index, with
            ' the same requirement that every Index in the range is present once.
            Case "KITSERVER_MODE"
                ' The clear runs before any read, and there is no error handling. If a row lookup
                ' throws partway through the loop, the list keeps only the entries added before
                ' the failure.
                ComboLST2.Items.Clear()
                ' Assigning a new view replaces the whole field. After this line it reflects only
                ' the current mode and range, with no trace of the earlier sort or filter.
                vue_triee_Teams_2 = New DataView(Main_Form.Table_Teams_2013)
                ' The ascending sort is required for the positional read in the loop, exactly as
                ' in DB_MODE.
                vue_triee_Teams_2.Sort = "Index ASC"

                Dim ID_First_String As String
                ' This is the same implicit Integer-to-String conversion, so ID_Start 0 becomes
                ' '0' in the filter text.
                ID_First_String = ID_Start

                Dim ID_Last_String As String
                ID_Last_String = ID_End

                ' The bounds are Index values here, as in DB_MODE.
                vue_triee_Teams_2.RowFilter = "Index >=  '" + ID_First_String + "' and Index <=  '" + ID_Last_String + "' "
                Dim Number_Of_Teams As Integer
                ' Here too the loop counter runs over Index values, from ID_Start to ID_End, and
                ' is turned into a view position by subtracting ID_Start.
                Dim Index As Integer
                ' ID gets the Index cell through the same implicit Object-to-Integer conversion,
                ' which throws on DBNull.
                Dim ID As Integer

                Number_Of_Teams = vue_triee_Teams_2.Count

                ' This is the same positional read as in DB_MODE: view row Index - ID_Start.
                For Index = ID_Start To ID_End
                    ' A gap breaks this read. With ID_Start = 10 and ID_End = 12 but Index 11
                    ' missing, the view holds only 10 and 12. The third pass then asks for view
                    ' row 2 and fails.
                    ID = vue_triee_Teams_2(Index - ID_Start)("Index")

                    ' This language list must match the DB_MODE one case for case; both branches
                    ' read the same table and the same column for each language.
                    Select Case Language_OF

                        Case "English"
                            ' Column names here must stay identical to those in the other two
                            ' branches, or the same language would show different names depending
                            ' on EDIT_MODE.
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname1") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname1"))
                            End If

                        Case "French"
                            If Main_Form.Table_Teams_2013.Rows(ID)("TeamName_French") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("TeamName_French"))
                            End If


                        Case "German"
                            If Main_Form.Table_Teams_2013.Rows(ID)("TeamName_German") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("TeamName_German"))
                            End If

                        Case "Italian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Italian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Italian"))
                            End If


                        Case "Spanish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Spanish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Spanish"))
                            End If

                        Case "Japanese"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Japanese") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Japanese"))
                            End If


                        ' The placeholder uses ID, the Index cell, not the loop counter. In this
                        ' branch the two are equal whenever the range has no gaps or duplicates.
                        Case "Korean"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Korean") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Korean"))
                            End If

                        Case "Chinese"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Chinese") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Chinese"))
                            End If


                        Case "USA"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_USA") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_USA"))
                            End If

                        Case "Polish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Polish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Polish"))
                            End If

                        Case "Portugues"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Portugues") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Portugues"))
                            End If

                        Case "Mexican"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Mexican") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Mexican"))
                            End If


                        ' Like the other cases, Russian adds exactly one item per pass, which
                        ' keeps combo item k matched with view row k.
                        Case "Russian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Russian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Russian"))
                            End If

                        Case "Greek"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Greek") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Greek"))
                            End If


                        Case "Swedish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Swedish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Swedish"))
                            End If


                        Case "Dutch"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Dutch") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Dutch"))
                            End If


                        Case "Brasilian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Brasilian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Brasilian"))
                            End If

                        Case "Turkish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Turkish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Turkish"))
                            End If


                        Case "Unknown"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Unknown") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Unknown"))
                            End If


                        ' This is the last language case in the KITSERVER_MODE branch; an
                        ' unmatched Language_OF leaves the list cleared and empty.
                        Case "Arabic"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Arabic") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Arabic"))
                            End If

                    End Select

                Next Index


            ' Both OF modes order and filter teams by Order_Base instead of Index, so in these
            ' modes ID_Start and ID_End are Order_Base values.
            Case "OF_MODE", "OF_KITSERVER_MODE"
                ' Clearing comes first here as well, so a failed lookup leaves a partial list.
                ComboLST2.Items.Clear()
                ' The view is built from the same shared table as in the other modes; only the
                ' sort and the filter differ.
                vue_triee_Teams_2 = New DataView(Main_Form.Table_Teams_2013)
                ' With this sort, the combo items follow Order_Base order, while each entry still
                ' names the team found through its Index column.
                vue_triee_Teams_2.Sort = "Order_Base Asc"


                ' In this branch the bounds are Order_Base values turned into text, so ID_Start 20
                ' becomes '20' in the filter.
                Dim ID_First_String As String
                ID_First_String = ID_Start

                Dim ID_Last_String As String
                ID_Last_String = ID_End

                ' This is an inclusive Order_Base range. As in Tri_Teams_1, an empty range (no base
                ' teams in the teams list) shows all the teams.
                vue_triee_Teams_2.RowFilter = "Order_Base >=  '" + ID_First_String + "' and Order_Base <=  '" + ID_Last_String + "' "
                ' Clearing RowFilter keeps the Order_Base sort. The fallback therefore lists every
                ' current row of the table in Order_Base order, and the count read next covers all
                ' of them.
                If vue_triee_Teams_2.Count = 0 Then vue_triee_Teams_2.RowFilter = ""
                ' Here Number_Of_Teams, not ID_End, sets how many rows are read, so the loop
                ' cannot run past the end of the view.
                Dim Number_Of_Teams As Integer
                Dim Index As Integer
                Dim ID As Integer

                ' The count is read after the fallback. If the table has no rows at all it stays
                ' 0, and the loop runs from ID_Start to ID_Start - 1, so nothing is added.
                Number_Of_Teams = vue_triee_Teams_2.Count

                ' For ID_Start = 20 and four teams in the view, the loop reads view rows 0 to 3,
                ' in Order_Base order.
                For Index = ID_Start To ID_Start + Number_Of_Teams - 1
                    ' The Index column, not Order_Base, selects the table row and supplies the
                    ' number shown in the placeholder.
                    ID = vue_triee_Teams_2(Index - ID_Start)("Index")

                    ' As in the other modes, an unmatched Language_OF adds no items.
                    Select Case Language_OF

                        ' Because the loop length comes from the view, gaps or duplicate
                        ' Order_Base values do not break the positional read here, unlike in the
                        ' Index modes. ID_End only narrows the filter.
                        Case "English"
                            ' Rows(ID) is a position in the unsorted table. An Index value at or
                            ' beyond the table's row count makes this lookup throw.
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname1") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname1"))
                            End If

                        ' French and German keep the TeamName_ spelling in this branch too,
                        ' matching the other two branches.
                        Case "French"
                            If Main_Form.Table_Teams_2013.Rows(ID)("TeamName_French") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("TeamName_French"))
                            End If

                        Case "German"
                            If Main_Form.Table_Teams_2013.Rows(ID)("TeamName_German") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("TeamName_German"))
                            End If

                        Case "Italian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Italian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Italian"))
                            End If


                        Case "Spanish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Spanish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Spanish"))
                            End If

                        Case "Japanese"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Japanese") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Japanese"))
                            End If

                        Case "Korean"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Korean") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Korean"))
                            End If

                        Case "Chinese"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Chinese") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Chinese"))
                            End If

                        ' An Order_Base range can hold teams whose Index values are far apart.
                        ' Each entry still resolves through its own Index, so Order_Base 20 with
                        ' Index 305 reads table row 305.
                        Case "USA"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_USA") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_USA"))
                            End If

                        Case "Polish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Polish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Polish"))
                            End If

                        Case "Portugues"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Portugues") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Portugues"))
                            End If

                        Case "Mexican"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Mexican") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Mexican"))
                            End If

                        ' Each pass adds exactly one item, whichever language matches. The count
                        ' of items therefore equals Number_Of_Teams, and item k names the team in
                        ' view row k.
                        Case "Russian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Russian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Russian"))
                            End If

                        Case "Greek"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Greek") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Greek"))
                            End If

                        Case "Swedish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Swedish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Swedish"))
                            End If

                        Case "Dutch"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Dutch") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Dutch"))
                            End If

                        Case "Brasilian"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Brasilian") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Brasilian"))
                            End If

                        Case "Turkish"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Turkish") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Turkish"))
                            End If

                        ' Unknown reads Teamname_Unknown in this branch as well. It is a language
                        ' value of its own, not a default for the others.
                        Case "Unknown"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Unknown") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Unknown"))
                            End If

                        ' This is the last case in the third copy of the language list. All three
                        ' copies must list the same values and columns to keep the modes
                        ' consistent.
                        Case "Arabic"
                            If Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Arabic") = "" Then
                                ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ComboLST2.Items.Add(Main_Form.Table_Teams_2013.Rows(ID)("Teamname_Arabic"))
                            End If

                    End Select

                Next Index

        End Select


    End Sub

#End Region


End Class
