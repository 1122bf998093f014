Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Math
Imports Be.Windows.Forms
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports Be.Windows.Forms.HexBox


Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills ComboLST2 with the teams of Table_Teams_2013_OF2 whose key lies in ID_Start..ID_End,
    ''' both ends included, one item per team in ascending key order. The key is Index in DB_MODE
    ''' and KITSERVER_MODE, and Order_Base in the two OF modes. In DB_MODE and KITSERVER_MODE the
    ''' range must hold exactly one row per key value, because the loop reads ID_End - ID_Start + 1
    ''' view positions. A missing value makes that read run past the end of the filtered view and
    ''' throw. A duplicate shifts the last teams of the range out of the list. The OF modes read the
    ''' teams the view holds, and all the teams when it holds none. With ID_Start greater than
    ''' ID_End the list stays cleared.
    ''' </summary>
    Sub Tri_Teams_2_OF2_2013(ByVal ID_Start As Integer, ByVal ID_End As Integer)


        ' An EDIT_MODE value that matches none of the cases leaves ComboLST2 exactly as it was,
        ' not even cleared.
        Select Case Parametres_Generaux.EDIT_MODE


            Case "DB_MODE"

                ' Cleared first because the loop only appends. Without this, the items of the
                ' previous range would stay in front of the new ones.
                Me.ComboLST2.Items.Clear()

                ' Holds the Index of the current team. It is read from the view on each pass and
                ' then serves as the row position for every name lookup and as the number in the
                ' placeholder text.
                Dim ID As Integer
                ' The view is stored in the form field vue_triee_Teams_2 and rebuilt on every
                ' call, so any sort or filter set on it before is replaced here.
                vue_triee_Teams_2 = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2)
                ' Ascending order puts key ID_Start + k at view position k, which is what the
                ' positional read in the loop relies on.
                vue_triee_Teams_2.Sort = "Index ASC"
                ' Both bounds are turned into text once here and written into the filter
                ' expression below, so the filter covers the same range the loop walks.
                Dim ID_START_STRING As String = CStr(ID_Start)
                Dim ID_END_STRING As String = CStr(ID_End)

                ' Both bounds are inclusive. With ID_Start 10 and ID_End 19 the view keeps the ten
                ' teams with Index 10 to 19.
                vue_triee_Teams_2.RowFilter = "Index >=  '" & ID_Start_STRING & "' and Index <=  '" & ID_END_STRING & "' "

                Dim Total_count As Integer
                Total_count = vue_triee_Teams_2.Count

                For I = ID_Start To ID_End

                    ' The view row only supplies the team's Index, which is then used as a row
                    ' position in the full table. Rows(ID) therefore assumes the row whose Index
                    ' is n sits at position n of Table_Teams_2013_OF2.
                    ID = vue_triee_Teams_2(I - ID_Start)("Index")

                    ' Every recognised language adds exactly one item per team, empty name or not.
                    ' That keeps combo item k matched to view position k, and so to key ID_Start +
                    ' k. A Language_OF value with no Case adds nothing for any team, so the list
                    ' ends up empty.
                    Select Case Parametres_Generaux.Language_OF
                        ' English reads the column Teamname1, while every other language reads its
                        ' own named column. Keep this mapping in step across all three branches.
                        Case "English"
                            ' An empty name gets a placeholder built from the team's Index, so a
                            ' blank team stays selectable and tells apart from other blank teams.
                            ' For Index 42 the item reads "unnamed_team_ 42".
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname1") = "" Then
                                ' The placeholder is only display text. It is a new string added
                                ' as the item, so code that reads the item back gets
                                ' "unnamed_team_ " followed by the Index, not the table's empty
                                ' name.
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ' The cell value is added as the item itself, and the combo shows
                                ' its text form. This method only reads Table_Teams_2013_OF2 and
                                ' never writes to it.
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname1"))
                            End If
                        ' French and German read columns spelled TeamName_ with a capital N, while
                        ' the later languages use Teamname_. These spellings are copied exactly in
                        ' all three branches, so renaming a column means changing every copy.
                        Case "French"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_French") = "" Then
                                ' The placeholder text is the same for every language, so
                                ' switching Language_OF changes only which column is tested and
                                ' shown.
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_French"))
                            End If
                        Case "German"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_German") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_German"))
                            End If
                        Case "Italian"
                            ' From Italian on, each column name is Teamname_ followed by the
                            ' Language_OF value, so "Polish" reads Teamname_Polish. English
                            ' (Teamname1) and the capitalised French and German columns are the
                            ' only exceptions.
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Italian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Italian"))
                            End If
                        Case "Spanish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Spanish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Spanish"))
                            End If
                        Case "Japanese"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Japanese") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Japanese"))
                            End If
                        Case "Korean"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Korean") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Korean"))
                            End If
                        Case "Chinese"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Chinese") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Chinese"))
                            End If
                        ' USA, Mexican and Brasilian each have their own Case and their own
                        ' column. An empty USA name gets the placeholder and never falls back to
                        ' the English or Spanish name.
                        Case "USA"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_USA") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_USA"))
                            End If
                        Case "Polish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Polish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Polish"))
                            End If
                        ' The Case value and the column both use the spelling Portugues, so
                        ' Language_OF must hold exactly that text for Portuguese names to appear.
                        Case "Portugues"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Portugues") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Portugues"))
                            End If
                        Case "Mexican"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Mexican") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Mexican"))
                            End If
                        Case "Russian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Russian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Russian"))
                            End If
                        Case "Greek"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Greek") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Greek"))
                            End If
                        Case "Swedish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Swedish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Swedish"))
                            End If
                        Case "Dutch"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Dutch") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Dutch"))
                            End If
                        Case "Brasilian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Brasilian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Brasilian"))
                            End If
                        Case "Turkish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Turkish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Turkish"))
                            End If
                        ' "Unknown" is an ordinary Case that reads its own column,
                        ' Teamname_Unknown. It does not catch Language_OF values matched by no
                        ' Case; those still fall through and add no item.
                        Case "Unknown"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Unknown") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Unknown"))
                            End If
                        ' Arabic is the last recognised value. A new language needs its own Case
                        ' and column here and in the two branches below, or choosing it leaves the
                        ' list empty.
                        Case "Arabic"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Arabic") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Arabic"))
                            End If
                    End Select

                Next


            ' Same steps as DB_MODE: the same Index sort and filter, and the same
            ' one-item-per-team rule.
            Case "KITSERVER_MODE"


                ' Cleared for the same reason as in DB_MODE.
                Me.ComboLST2.Items.Clear()

                ' This is a separate variable from DB_MODE's ID, because each Case block has its
                ' own scope. It plays the same role, carrying the team's Index from the view to
                ' the table lookup.
                Dim ID As Integer
                ' The field keeps the sort and filter set below after the method returns, so combo
                ' item k and view position k name the same team.
                vue_triee_Teams_2 = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2)
                ' Index order again, so view position k holds Index ID_Start + k.
                vue_triee_Teams_2.Sort = "Index ASC"
                ' The text bounds are built as in DB_MODE, and the range is again an Index range,
                ' not an Order_Base range.
                Dim ID_Start_STRING As String = CStr(ID_Start)
                Dim ID_END_STRING As String = CStr(ID_End)

                ' With ID_Start 0 and ID_End 0, the view keeps only the team whose Index is 0, and
                ' the loop below runs once.
                vue_triee_Teams_2.RowFilter = "Index >=  '" & ID_Start_STRING & "' and Index <=  '" & ID_END_STRING & "' "

                Dim Total_count As Integer
                Total_count = vue_triee_Teams_2.Count

                ' Same positional walk as in DB_MODE: item k comes from view position k.
                For I = ID_Start To ID_End

                    ' As in DB_MODE, the Index from the view is used as a row position in the full
                    ' table.
                    ID = vue_triee_Teams_2(I - ID_Start)("Index")

                    ' The language columns and the placeholder text match the DB_MODE branch, so a
                    ' change there must be repeated here and in the OF branch.
                    Select Case Parametres_Generaux.Language_OF
                        Case "English"
                            ' The blank test reads the same column that the Else branch adds. A
                            ' team that has an English name but no name in the chosen language
                            ' therefore still shows the placeholder.
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname1") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname1"))
                            End If
                        Case "French"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_French") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_French"))
                            End If
                        Case "German"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_German") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_German"))
                            End If
                        Case "Italian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Italian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Italian"))
                            End If
                        Case "Spanish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Spanish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Spanish"))
                            End If
                        Case "Japanese"
                            ' Only an exactly empty value counts as blank. A name made only of
                            ' spaces fails the test and is added as it stands, showing as a
                            ' blank-looking item with no Index.
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Japanese") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Japanese"))
                            End If
                        Case "Korean"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Korean") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Korean"))
                            End If
                        Case "Chinese"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Chinese") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Chinese"))
                            End If
                        Case "USA"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_USA") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_USA"))
                            End If
                        Case "Polish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Polish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Polish"))
                            End If
                        Case "Portugues"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Portugues") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Portugues"))
                            End If
                        Case "Mexican"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Mexican") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Mexican"))
                            End If
                        Case "Russian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Russian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Russian"))
                            End If
                        Case "Greek"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Greek") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Greek"))
                            End If
                        Case "Swedish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Swedish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Swedish"))
                            End If
                        Case "Dutch"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Dutch") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Dutch"))
                            End If
                        Case "Brasilian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Brasilian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Brasilian"))
                            End If
                        Case "Turkish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Turkish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Turkish"))
                            End If
                        Case "Unknown"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Unknown") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Unknown"))
                            End If
                        ' When the loop finishes with a recognised language, the combo holds
                        ' exactly ID_End - ID_Start + 1 items. With an unrecognised language it
                        ' holds none.
                        Case "Arabic"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Arabic") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Arabic"))
                            End If
                    End Select

                Next


            ' Both OF modes sort and filter by Order_Base instead of Index. Here ID_Start and
            ' ID_End are Order_Base values, and the list follows Order_Base order rather than
            ' Index order.
            Case "OF_MODE", "OF_KITSERVER_MODE"



                ' Cleared because this branch only appends too.
                Me.ComboLST2.Items.Clear()

                ' ID again holds the team's Index, not its Order_Base. Order_Base only decides
                ' which teams appear and in what order.
                Dim ID As Integer
                ' The field is rebuilt here too and keeps this branch's Order_Base sort after the
                ' call, so combo item k matches view position k in Order_Base order.
                vue_triee_Teams_2 = New DataView(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2)
                ' Teams that share an Order_Base value are all listed. The loop below counts view
                ' rows rather than key values, so a duplicate Order_Base adds a row and does not
                ' push another team out.
                vue_triee_Teams_2.Sort = "Order_Base Asc"
                ' The bounds are turned into text for the Order_Base filter, the same way as in
                ' the Index modes.
                Dim ID_Start_STRING As String = CStr(ID_Start)
                Dim ID_END_STRING As String = CStr(ID_End)

                ' Inclusive on both ends, as in the Index filter. With ID_Start 0 and ID_End 3,
                ' Order_Base 0 to 3 are kept, four teams.
                vue_triee_Teams_2.RowFilter = "Order_Base >=  '" & ID_Start_STRING & "' and Order_Base <=  '" & ID_END_STRING & "' "
                ' As in Tri_Teams_1, an empty range (no base teams in the teams list) shows all the
                ' teams.
                If vue_triee_Teams_2.Count = 0 Then vue_triee_Teams_2.RowFilter = ""

                ' Count is taken after the possible filter reset, so it is either the number of
                ' teams in range or the row count of the whole table. It alone sets how many items
                ' the loop adds. Reversed bounds, with ID_Start greater than ID_End, also give an
                ' empty filtered view here, so they too trigger the reset and list every team.
                Dim Total_count As Integer
                Total_count = vue_triee_Teams_2.Count

                For I = ID_Start To ID_Start + Total_count - 1

                    ' The name and the placeholder still come from Index, not Order_Base. The team
                    ' at Order_Base 10 may have any Index, and Rows(ID) looks it up by that Index
                    ' as a table position.
                    ID = vue_triee_Teams_2(I - ID_Start)("Index")

                    ' The same per-language rule applies: one item per team, Teamname1 for
                    ' English, and nothing added for a language with no Case.
                    Select Case Parametres_Generaux.Language_OF
                        Case "English"
                            ' The view read cannot pass the end here, because I - ID_Start stays
                            ' below Total_count. The table read Rows(ID) still needs the table to
                            ' hold more rows than the team's Index.
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname1") = "" Then
                                ' The placeholder carries the Index, not the Order_Base. Two blank
                                ' teams that sit next to each other in Order_Base order can
                                ' therefore show unrelated numbers, for example 57 and then 12.
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname1"))
                            End If
                        Case "French"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_French") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_French"))
                            End If
                        Case "German"
                            ' Nothing here catches a failing read, such as a column missing from
                            ' the table. Such a failure stops the loop and leaves the items added
                            ' so far in the combo, after the Clear above.
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_German") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("TeamName_German"))
                            End If
                        Case "Italian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Italian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Italian"))
                            End If
                        Case "Spanish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Spanish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Spanish"))
                            End If
                        Case "Japanese"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Japanese") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Japanese"))
                            End If
                        Case "Korean"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Korean") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Korean"))
                            End If
                        Case "Chinese"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Chinese") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Chinese"))
                            End If
                        Case "USA"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_USA") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_USA"))
                            End If
                        Case "Polish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Polish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Polish"))
                            End If
                        Case "Portugues"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Portugues") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Portugues"))
                            End If
                        Case "Mexican"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Mexican") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Mexican"))
                            End If
                        Case "Russian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Russian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Russian"))
                            End If
                        Case "Greek"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Greek") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Greek"))
                            End If
                        Case "Swedish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Swedish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Swedish"))
                            End If
                        Case "Dutch"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Dutch") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Dutch"))
                            End If
                        Case "Brasilian"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Brasilian") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Brasilian"))
                            End If
                        Case "Turkish"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Turkish") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Turkish"))
                            End If
                        ' As in the other branches, this Case reads only Teamname_Unknown and is
                        ' not a default for unmatched Language_OF values.
                        Case "Unknown"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Unknown") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Unknown"))
                            End If
                        ' Arabic closes this branch's language list. The same twenty language
                        ' values, with the same columns, appear in all three branches.
                        Case "Arabic"
                            If Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Arabic") = "" Then
                                Me.ComboLST2.Items.Add("unnamed_team_ " & ID)
                            Else
                                ' After the last item of the chosen language is added, the combo
                                ' mirrors the view position by position, in Order_Base order.
                                Me.ComboLST2.Items.Add(Parametres_Generaux.Main_Form.Table_Teams_2013_OF2.Rows(ID)("Teamname_Arabic"))
                            End If
                    End Select

                Next


        End Select

    End Sub


End Class
