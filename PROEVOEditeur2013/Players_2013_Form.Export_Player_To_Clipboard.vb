Imports System.Drawing.Imaging
Imports System.Math


Imports System.Security.Cryptography

Imports Microsoft.Office.Interop
Imports Checksum

Imports PROEVOEditeur2013.BlackJumboDog.XExcel
Imports System.Runtime.InteropServices

Imports PES2013Lib
Imports FreeImageAPI

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a text sheet for the player selected in ToolStripListPlayer, using forum tags such as
    ''' [b], [u] and [color=...], and puts it on the clipboard. Nothing is written back to the
    ''' tables. Every value is read from the Table_Players_2013 row reached through the list's Index
    ''' column.
    ''' </summary>
    Private Sub ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem.Click

        ' TeamID receives the player's Team cell and is then used as a row position in
        ' Table_Teams_2013. The Object cell is converted to Integer when it is assigned.
        Dim TeamID As Integer
        Dim teamname As String

        ' Each Texte or Text variable holds one formatted fragment of the sheet. All of them are
        ' filled before the single large concatenation that builds CommentairePlayerLine, so none
        ' may be read before its own reset or Select Case has run.
        Dim TextePrPiedFaible As String
        ' CommentairePlayerLine collects the whole sheet. It is first assigned the fixed body,
        ' then grows by one append per set card flag and by the closing headings, and is finally
        ' handed to the clipboard as one string.
        Dim CommentairePlayerLine As String
        ' TextRB, TextDMF and TextCMF are position slots. Each is either empty or a comma-prefixed
        ' coloured code such as ", [color=blue]RB[/color]", so the slots can be chained without
        ' checking which ones are set.
        Dim TextRB As String
        Dim TextDMF As String
        Dim TextCMF As String
        ' TextePositionsPlayer carries only the registered position, wrapped in the colour of its
        ' group. It stays empty when Positionenregistree matches no known code.
        Dim TextePositionsPlayer As String
        ' TextGK, TextSW, TextCB and TextLB use the same slot format. The leading comma and space
        ' in each slot separate the entries once the asterisk has been printed.
        Dim TextGK As String
        Dim TextSW As String
        Dim TextCB As String
        Dim TextLB As String
        ' TexteFrPiedFaible holds the weak-foot frequency entry. It is coloured for 6, 7 and 8,
        ' left plain otherwise, and placed between bold tags in the body.
        Dim TexteFrPiedFaible As String

        ' agebis holds the computed birth year, which is printed after the "xx/xx/" placeholder on
        ' the Age line.
        Dim agebis As Integer
        ' TextLMF is an ordinary position slot. The RMF and AMF slots have no dedicated variables
        ' and borrow texteFoot and TexteSide.
        Dim TextLMF As String
        ' texteFoot has two roles in sequence. It first stores the RMF slot, then, once the
        ' positions line is built, the strong-foot letter L or R.
        Dim texteFoot As String
        ' TexteSide likewise first stores the AMF slot and later the preferred-side letter L, R or
        ' B.
        Dim TexteSide As String
        ' TextLWF and TextRWF are the winger slots. They are printed in that order, after AMF and
        ' before SS and CF.
        Dim TextLWF As String
        Dim TextRWF As String
        ' TexteAttack receives OFF, BAL or DEF from Attack_Level and appears only on the last line
        ' of the sheet.
        Dim TexteAttack As String

        ' TextSS and TextCF close the positions list, and CF is the final slot in the
        ' concatenation.
        Dim TextSS As String
        Dim TextCF As String
        ' forme1 becomes the Form entry of the sheet even though its value comes from the
        ' Endurance column.
        Dim forme1 As String
        ' TexteFrequenceBlessure holds the Injury Tolerance entry. Unlike forme1, its Select Case
        ' has no fallback, so it can remain empty.
        Dim TexteFrequenceBlessure As String

        ' PositionsDetailsPlayer is the finished Positions entry: the registered position, the
        ' yellow asterisk, then every other flagged position in slot order.
        Dim PositionsDetailsPlayer As String
        ' Nationality2 holds two nationality-table columns joined by a space, read from the row
        ' found through myDataView.
        Dim Nationality2 As String
        ' myDataView is created anew on each click over Table_Nationalites_2013 and serves only
        ' the ID lookup, so its sort leaves other views of that table untouched.
        Dim myDataView As DataView

        ' Index_P2 is a position inside myDataView as sorted by ID, not a row position in the
        ' table. It only has meaning when read back through the same view.
        Dim Index_P2 As Integer

        ' ligne is the row position of the selected player in Table_Players_2013. Every column
        ' read after the source lookup goes through Rows(ligne), so a wrong value here moves the
        ' whole sheet to another player.
        Dim ligne As Integer

        ' selection is the index chosen in ToolStripComboBox1. It decides which table or view is
        ' treated as the source behind the player list.
        Dim selection As Integer
        Dim selectionTeam As Integer
        ' selectionTeam_Line is the selected row of ToolStripListPlayer and is -1 when nothing is
        ' selected.
        Dim selectionTeam_Line As Integer


        ' The indexes are read once at the start, and the rest of the handler works from these
        ' captured values rather than rereading the controls.
        selection = ToolStripComboBox1.SelectedIndex
        selectionTeam = ToolStripComboSelec.SelectedIndex
        selectionTeam_Line = ToolStripListPlayer.SelectedIndex

        ' Because of this early exit, the selectionTeam_Line >= 0 test inside each Case below
        ' always passes when it is reached, so nothing later has to handle a missing list
        ' selection.
        If selectionTeam_Line < 0 Then
            Exit Sub
        End If

        ' The first combo decides which table backs the player list, so the same list row number
        ' is translated through the matching source. Cases 0–2, 4–8 and 12 read the sorted view, 3
        ' the formation list, 9 and 10 the two duplicate tables, and 11 the search table. Each
        ' source carries an "Index" column holding a row position in Table_Players_2013, and every
        ' later read uses that position.
        Select Case selection

            ' The Index cell comes back as an Object and is converted to Integer at run time when
            ' assigned to ligne. A cell that cannot become an Integer throws at that assignment.
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12

                ' SelectedIndex is -1 when no list row is selected, and the lookup runs only for a
                ' real row. vue_triee is read by position in its current sort, so its sort must
                ' match the order the list displays.
                If selectionTeam_Line >= 0 Then

                    'la correspondance est l'index avec la table principale !!! 
                    ligne = vue_triee.Item(selectionTeam_Line)("Index")

                End If

            ' Unlike the sources in the following cases, this table is reached through
            ' Parametres_Generaux.Main_Form, the same object that owns Table_Players_2013 and the
            ' other tables read later in the handler.
            Case 3

                ' Rows.Item reads by position, so the list must show this table's rows in the
                ' table's own order. If the list were re-sorted on its own, the same row number
                ' would point at another player.
                If selectionTeam_Line >= 0 Then

                    'la correspondance est l'index avec la table principale !!!
                    ligne = Parametres_Generaux.Main_Form.TableFormationListPlayer_2013.Rows.Item(selectionTeam_Line)("Index")

                End If

            ' tableDuplicate, tableDuplicate2 and tableSearch are referenced without
            ' qualification. Whatever fills them must keep an Index column holding valid row
            ' positions in Table_Players_2013.
            Case 9

                ' Same positional rule as above, applied to tableDuplicate.
                If selectionTeam_Line >= 0 Then

                    'la correspondance est l'index avec la table principale !!!
                    ligne = tableDuplicate.Rows.Item(selectionTeam_Line)("Index")

                End If

            ' Choice 9 maps to tableDuplicate and choice 10 to tableDuplicate2. Swapping these
            ' tables would read the Index column of the wrong one.
            Case 10

                ' Same positional rule, applied to tableDuplicate2.
                If selectionTeam_Line >= 0 Then

                    'la correspondance est l'index avec la table principale !!!
                    ligne = tableDuplicate2.Rows.Item(selectionTeam_Line)("Index")

                End If

            ' When choice 11 is active, the list must show the rows of tableSearch in that table's
            ' own order for the positional read to land on the shown player.
            Case 11

                ' Same positional rule, applied to tableSearch.
                If selectionTeam_Line >= 0 Then

                    'la correspondance est l'index avec la table principale !!!
                    ligne = tableSearch.Rows.Item(selectionTeam_Line)("Index")

                End If

        End Select


        ' TeamID comes from the player row itself, not from the list source. The club printed is
        ' therefore the one recorded in Table_Players_2013, even when the list was built from a
        ' formation, duplicate or search table.
        TeamID = Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Team")

        ' A negative Team value gives an empty club name. A non-negative value is used directly as
        ' a row position in Table_Teams_2013, so row N of that table must hold team N.
        If TeamID >= 0 Then
            ' ToString turns the Teamname1 cell into text. A DBNull cell becomes an empty string,
            ' and the Club line then shows only its bold tags.
            teamname = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(TeamID)("Teamname1").ToString()
        Else
            ' The empty name still passes through the same template, so a negative Team value
            ' prints "Club: [b][/b]".
            teamname = ""
        End If


        ' Every slot starts empty, so a position whose flag is false adds nothing to the
        ' concatenation further down.
        TextePositionsPlayer = ""
        ' Each slot gets a defined String value before the Select Case, because every assignment
        ' below sits inside an If on that slot's flag.
        TextGK = ""
        TextSW = ""
        TextCB = ""
        TextLB = ""
        TextRB = ""
        TextDMF = ""
        TextCMF = ""
        TextLMF = ""
        ' texteFoot and TexteSide are reset here in their slot role. They are reset a second time
        ' after the positions line is assembled, before their foot and side role begins.
        texteFoot = ""
        TexteSide = ""
        TextLWF = ""
        TextRWF = ""
        TextSS = ""
        TextCF = ""

        ' The registered position sets both the colour of the main entry and which slot is held
        ' back. Colours follow the position groups: orange for GK, blue for SW, CB, LB and RB,
        ' green for DMF, CMF, LMF, RMF and AMF, and red for LWF, RWF, SS and CF. A value that
        ' matches none of the cases leaves every slot empty, so the Positions line shows only the
        ' asterisk.
        Select Case Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree")
            ' Only the case that matches the registered position runs. A GK main entry is printed
            ' even when the GK flag itself is false, because the main entry depends only on
            ' Positionenregistree.
            Case "GK"
                ' The main entry is built from the cell value rather than the literal "GK", so the
                ' printed text is exactly the string that matched the case.
                TextePositionsPlayer = "[color=orange]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    ' The slot of the registered position is set to "" even when its flag is true.
                    ' The main position is then printed once, before the asterisk, and is not
                    ' repeated among the other positions. Every case below follows the same
                    ' pattern for its own slot.
                    TextGK = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    ' Here SW is a secondary position, so a true SW flag adds a comma-prefixed
                    ' blue SW after the asterisk. Secondary entries take the colour of their own
                    ' group, not the orange of the main entry.
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    ' The RMF text is stored in texteFoot. It survives only until the positions
                    ' line is assembled, after which texteFoot is overwritten with the foot
                    ' letter.
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    ' Likewise, the AMF text lives in TexteSide only until PositionsDetailsPlayer
                    ' is built.
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    ' Example: a registered GK with the GK and CF flags set gives
                    ' "[color=orange]GK[/color][color=yellow]*[/color], [color=red]CF[/color]",
                    ' since the GK slot is held back and CF is the only other slot filled.
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' From SW to RB the main entry is blue. Each case repeats the same fifteen flag checks
            ' and differs only in the colour of the main entry and in which slot is held back.
            Case "SW"
                TextePositionsPlayer = "[color=blue]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    ' For a registered SW, a true GK flag lists GK in orange directly after the
                    ' asterisk, ahead of every other secondary entry, because TextGK is the first
                    ' slot in the concatenation.
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' The secondary slots in this case carry the same text as in every other case.
            ' Changing a colour or label for one position means editing its slot in every case,
            ' not only here.
            Case "CB"
                TextePositionsPlayer = "[color=blue]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' Example: a registered LB with the LB, RB and LMF flags set gives
            ' "[color=blue]LB[/color][color=yellow]*[/color], [color=blue]RB[/color],
            ' [color=green]LMF[/color]".
            Case "LB"
                TextePositionsPlayer = "[color=blue]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' A registered RB whose only set flag is RB prints just
            ' "[color=blue]RB[/color][color=yellow]*[/color]", because the held-back slot stays
            ' empty and no other slot is filled.
            Case "RB"
                TextePositionsPlayer = "[color=blue]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' From DMF to AMF the main entry is green, and the held-back slot again matches the
            ' registered position.
            Case "DMF"
                ' For DMF the main entry turns green, while secondary defensive slots keep their
                ' blue colour. One Positions line can therefore mix colours from several groups.
                TextePositionsPlayer = "[color=green]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' Example: a registered CMF with the CMF, DMF and AMF flags set gives
            ' "[color=green]CMF[/color][color=yellow]*[/color], [color=green]DMF[/color],
            ' [color=green]AMF[/color]". DMF comes first because its slot precedes the AMF slot
            ' held in TexteSide.
            Case "CMF"
                TextePositionsPlayer = "[color=green]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' Only TextLMF is held back here. A player registered as LMF who also has RMF set
            ' shows RMF after the asterisk through texteFoot.
            Case "LMF"
                TextePositionsPlayer = "[color=green]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' Here the held-back slot is texteFoot, the variable that carries RMF. It stays empty
            ' until it is refilled later with the foot letter.
            Case "RMF"
                TextePositionsPlayer = "[color=green]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' For AMF the held-back slot is TexteSide. Example: a registered AMF with the AMF, CMF
            ' and SS flags set gives "[color=green]AMF[/color][color=yellow]*[/color],
            ' [color=green]CMF[/color], [color=red]SS[/color]".
            Case "AMF"
                TextePositionsPlayer = "[color=green]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' From LWF to CF the main entry is red. The checks that follow are identical to the
            ' cases above apart from the held-back slot.
            Case "LWF"
                ' From this case on, the main entry is red, the same colour the forward slots
                ' carry as secondary entries in every other case.
                TextePositionsPlayer = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' A registered RWF with the LWF and RWF flags set prints
            ' "[color=red]RWF[/color][color=yellow]*[/color], [color=red]LWF[/color]". Only the
            ' registered position comes before the asterisk, whatever its place in the slot order.
            Case "RWF"
                TextePositionsPlayer = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' Only TextSS is held back here. With the CF flag set, CF is still printed and is the
            ' last item on the line.
            Case "SS"
                TextePositionsPlayer = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ""
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ", [color=red]CF[/color]"
                End If

            ' With CF held back, the Positions line of a registered CF ends with the last earlier
            ' slot that is set, or with the asterisk alone when no other flag is true.
            Case "CF"
                TextePositionsPlayer = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Positionenregistree") & "[/color]"

                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("GK") = True Then
                    TextGK = ", [color=orange]GK[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SW") = True Then
                    TextSW = ", [color=blue]SW[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CB") = True Then
                    TextCB = ", [color=blue]CB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LB") = True Then
                    TextLB = ", [color=blue]LB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RB") = True Then
                    TextRB = ", [color=blue]RB[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("DMF") = True Then
                    TextDMF = ", [color=green]DMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CMF") = True Then
                    TextCMF = ", [color=green]CMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LMF") = True Then
                    TextLMF = ", [color=green]LMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RMF") = True Then
                    texteFoot = ", [color=green]RMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("AMF") = True Then
                    TexteSide = ", [color=green]AMF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("LWF") = True Then
                    TextLWF = ", [color=red]LWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("RWF") = True Then
                    TextRWF = ", [color=red]RWF[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("SS") = True Then
                    TextSS = ", [color=red]SS[/color]"
                End If
                If Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("CF") = True Then
                    TextCF = ""
                End If

        End Select


        ' Slot order here fixes the printed order: the registered position, then a yellow
        ' asterisk, then GK, SW, CB, LB, RB, DMF, CMF, LMF, RMF, AMF, LWF, RWF, SS and CF. The
        ' RMF and AMF slots are texteFoot and TexteSide, which are reused for foot and side just
        ' below. This line must therefore stay before those reassignments, or the
        ' list would show "L", "R" or "B" in place of the RMF and AMF entries. Example: a
        ' registered CB with the CB, LB and DMF flags set gives
        ' "[color=blue]CB[/color][color=yellow]*[/color], [color=blue]LB[/color],
        ' [color=green]DMF[/color]".
        PositionsDetailsPlayer = TextePositionsPlayer & "[color=yellow]*[/color]" & TextGK & TextSW & TextCB & TextLB & TextRB & TextDMF & TextCMF & TextLMF & texteFoot & TexteSide & TextLWF & TextRWF & TextSS & TextCF


        ' texteFoot still holds the RMF position text at this point, so it is cleared first. A
        ' PiedFort value other than "Left" or "Right" then leaves the Foot line empty instead of
        ' repeating that leftover text.
        texteFoot = ""
        ' The strong foot prints as a single letter inside bold tags. For example, a PiedFort of
        ' Right gives "Foot: [b]R[/b]".
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PiedFort"))
            Case "Left"
                texteFoot = "L"
            Case "Right"
                texteFoot = "R"
        End Select


        ' TexteSide gets the same treatment because it still holds the AMF text. Only "Left",
        ' "Right" and "Both" map to a letter; any other Coteprefere value prints an empty Side
        ' line.
        TexteSide = ""
        ' Example: a Coteprefere of Both prints "Side: [b]B[/b]". Left and Right give the same
        ' letters as the foot does, so the Foot and Side lines can read alike.
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Coteprefere"))
            Case "Left"
                TexteSide = "L"
            Case "Right"
                TexteSide = "R"
            Case "Both"
                TexteSide = "B"
        End Select


        ' The view is built over the live table, so the lookup sees the nationality rows as they
        ' stand at the moment of the click.
        myDataView = New DataView(Parametres_Generaux.Main_Form.Table_Nationalites_2013)
        ' DataView.Find searches on the Sort key, so Sort has to be set to "ID" before the Find
        ' call. The sort applies only to this new view, not to the nationality table itself.
        myDataView.Sort = "ID"

        ' Find returns the row's position within the sorted view, which is why the next line
        ' indexes the same view and not the table. The player's Nationalite value must exist as an
        ' ID in Table_Nationalites_2013 for the lookup to reach a row.
        Index_P2 = myDataView.Find((Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Nationalite")))

        ' The nationality entry joins Nationalite_PSD and Flag_PSD with a single space.
        Nationality2 = myDataView.Item(Index_P2)("Nationalite_PSD") & " " & myDataView.Item(Index_P2)("Flag_PSD")

        ' DateTime.Now is read once and only its Year is used. Month and day play no part in the
        ' birth-year calculation.
        Dim DateActuelle As DateTime = DateTime.Now

        ' An age gives only a birth year: the current year minus Age. Day and month are printed as
        ' "xx/xx/" on the sheet. For example, Age 25 exported in year Y prints "xx/xx/" followed
        ' by Y − 25. The result depends on the clock of the machine running the export, since it
        ' comes from DateTime.Now.
        agebis = DateActuelle.Year - (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Age"))


        ' The injury entry starts empty and stays that way unless one of the listed values
        ' matches, so other values need no assignment of their own.
        TexteFrequenceBlessure = ""
        ' Only 3, 2 and 1 produce text: 3 in red, 2 in orange, 1 as a plain number. With no Case
        ' Else, any other value, including 0, leaves the entry empty, and the Injury Tolerance
        ' line shows bare bold tags.
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrequenceBlessure"))
            Case 3
                TexteFrequenceBlessure = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrequenceBlessure") & "[/color]"
            Case 2
                TexteFrequenceBlessure = "[color=orange]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrequenceBlessure") & "[/color]"
            Case 1
                ' CStr is used here because no tags surround the value. In the coloured branches,
                ' the & operator performs the conversion to text.
                TexteFrequenceBlessure = CStr(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrequenceBlessure"))
        End Select


        ' This reset is replaced on every path that completes, because the Select Case below ends
        ' with Case Else, unlike the injury entry.
        forme1 = ""
        ' The Form line is fed from the Endurance column. 8 is wrapped in red, 7 in orange and 6
        ' in yellow; every other value, including ones outside that range, is printed as a plain
        ' number through CStr. Example: 7 becomes "[color=orange]7[/color]".
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Endurance"))
            Case 8
                forme1 = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Endurance") & "[/color]"
            Case 7
                forme1 = "[color=orange]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Endurance") & "[/color]"
            Case 6
                forme1 = "[color=yellow]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Endurance") & "[/color]"
            Case Else
                ' Example: an Endurance of 5 falls through to Case Else and prints "Form:
                ' [b]5[/b]", while 8 prints "Form: [b][color=red]8[/color][/b]".
                forme1 = CStr(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Endurance"))
        End Select


        ' Example: a PrPiedFaible of 6 gives "[color=yellow]6[/color]", which lands inside the
        ' bold tags of the Weak Foot Accuracy line.
        TextePrPiedFaible = ""
        ' Weak-foot accuracy uses the same 8/7/6 colouring as the Form line. Any other value is
        ' printed plain, so the entry is never empty for a numeric value.
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPiedFaible"))
            Case 8
                TextePrPiedFaible = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPiedFaible") & "[/color]"
            Case 7
                TextePrPiedFaible = "[color=orange]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPiedFaible") & "[/color]"
            Case 6
                TextePrPiedFaible = "[color=yellow]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPiedFaible") & "[/color]"
            Case Else
                TextePrPiedFaible = CStr(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPiedFaible"))
        End Select


        ' As with the accuracy entry, Case Else fills the value, so this empty string is always
        ' replaced when the cell converts to text.
        TexteFrPiedFaible = ""
        ' Weak-foot frequency follows the same scheme as the accuracy above, so the two lines stay
        ' consistent when read side by side.
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrPiedFaible"))
            Case 8
                TexteFrPiedFaible = "[color=red]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrPiedFaible") & "[/color]"
            Case 7
                TexteFrPiedFaible = "[color=orange]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrPiedFaible") & "[/color]"
            Case 6
                TexteFrPiedFaible = "[color=yellow]" & Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrPiedFaible") & "[/color]"
            Case Else
                TexteFrPiedFaible = CStr(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("FrPiedFaible"))
        End Select


        ' TexteAttack starts empty, so an Attack_Level outside 0–4 prints as nothing rather than
        ' as an unassigned value.
        TexteAttack = ""
        ' Attack_Level folds five values into three labels: 0 and 1 both give OFF, 2 gives BAL,
        ' and 3 and 4 both give DEF. Any value outside 0–4 leaves TexteAttack empty, and the last
        ' line of the sheet then prints nothing between its bold tags.
        Select Case (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Attack_Level"))
            ' Example: an Attack_Level of 1 gives OFF, and the sheet ends with "[b][u]ATTACK /
            ' DEFENCE AWARENESS: [/b][/u][b]OFF[/b]".
            Case 0
                TexteAttack = "OFF"
            Case 1
                TexteAttack = "OFF"
            Case 2
                ' 2 is the only value that maps to BAL.
                TexteAttack = "BAL"
            Case 3
                ' 3 and 4 both end as DEF, so the printed label does not tell them apart.
                TexteAttack = "DEF"
            Case 4
                TexteAttack = "DEF"
        End Select

        ' The fixed part of the sheet ends with the PLAYER INDEX CARDS heading, so the card lines
        ' appended below land under it. Double line breaks separate the identity, nationality and
        ' age, body, and foot and side groups. The red section headings follow the preceding line
        ' directly. Labels and columns do not share names, so keep these pairs when editing: Form
        ' from Endurance, Injury Tolerance from FrequenceBlessure, Atk Awareness from Agressivite,
        ' Def Awareness from Acceleration, Response from Reaction, Explosive Power from Agilite,
        ' Ball Control from Technique, Stamina from ConditionPhysique, Jump from Detente. Each
        ' numeric rating passes through CInt before Color_Value, so a column whose value CInt
        ' cannot convert throws here. The weak-foot, injury and form entries use the strings
        ' coloured above instead.
        CommentairePlayerLine = "Club: [b]" & teamname & "[/b]" & vbCrLf & "Name: [b]" & (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Nom")) & "[/b]" & vbCrLf & "Shirt Name: [b]" & (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("NomDos")) & "[/b]" & vbCrLf & "Number: [b]" & (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("NumeroClub")) & "[/b]" & vbCrLf & "Positions: [b]" & PositionsDetailsPlayer & "[/b]" & vbCrLf & vbCrLf & "Nationality: [b]" & Nationality2 & "[/b]" & vbCrLf & "Age: [b]" & (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Age")) & " (xx/xx/" & agebis & ")" & "[/b]" & vbCrLf & vbCrLf & "Height: [b]" & (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Taille")) & " cm" & "[/b]" & vbCrLf & "Weight: [b]" & (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Poids")) & " kg" & "[/b]" & vbCrLf & vbCrLf & "Foot: [b]" & texteFoot & "[/b]" & vbCrLf & "Side: [b]" & TexteSide & "[/b]" & vbCrLf & vbCrLf & "[color=red]TECHNIQUE[/color]" & vbCrLf & "Attack: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Attaque"))) & vbCrLf & "Defence: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Defense"))) & vbCrLf & "Header Accuracy: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Tete"))) & vbCrLf & "Dribble Accuracy: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrDribble"))) & vbCrLf & "Short Pass Accuracy: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPasseCourte"))) & vbCrLf & "Short Pass Speed: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("VtPasseCourte"))) & vbCrLf & "Long Pass Accuracy: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrPasseLongue"))) & vbCrLf & "Long Pass Speed: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("VtPasseLongue"))) & vbCrLf & "Shot Accuracy: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrecisionTir"))) & vbCrLf & "Place Kicking: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PrecisionCF"))) & vbCrLf & "Swerve: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Effet"))) & vbCrLf & "Ball Control: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Technique"))) & vbCrLf & "Weak Foot Accuracy: [b]" & TextePrPiedFaible & "[/b]" & vbCrLf & "Weak Foot Frequency: [b]" & TexteFrPiedFaible & "[/b]" & vbCrLf & "Goal Keeping Skills: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("TechniqueGardien"))) & vbCrLf & "[color=red]SPEED[/color]" & vbCrLf & "Response: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Reaction"))) & vbCrLf & "Explosive Power: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Agilite"))) & vbCrLf & "Dribble Speed: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("VtDribble"))) & vbCrLf & "Top Speed: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("VitesseMaximum"))) & vbCrLf & "[color=red]PHYSICAL[/color]" & vbCrLf & "Body Balance: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Equilibre"))) & vbCrLf & "Stamina: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("ConditionPhysique"))) & vbCrLf & "Kicking Power: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("PuissanceTir"))) & vbCrLf & "Jump: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Detente"))) & vbCrLf & "Injury Tolerance: [b]" & TexteFrequenceBlessure & "[/b]" & vbCrLf & "[color=red]RESISTANCE[/color]" & vbCrLf & "Atk Awareness: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Agressivite"))) & vbCrLf & "Def Awareness: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Acceleration"))) & vbCrLf & "Form: [b]" & forme1 & "[/b]" & vbCrLf & "Tenacity: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Mental"))) & vbCrLf & "Teamwork: " & Color_Value(CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Jeud'equipe"))) & vbCrLf & vbCrLf & "[b][u]PLAYER INDEX CARDS:[/b][/u]" & vbCrLf


        ' A card line is appended only when its flag is true, one per line, in the order of these
        ' checks. Playing-style cards P01–P18 come first in orange, then skill cards in green. If
        ' no flag is set, the heading stands alone with nothing under it.
        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P01")) = True Then
            ' Each card line ends with vbCrLf, so the next card or heading starts on a new line.
            ' With only P01 set, the list under PLAYER INDEX CARDS is the single line
            ' "[color=orange][b]P01[/b][/color] - Classic n°10".
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P01[/b][/color] - Classic n°10" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P02")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P02[/b][/color] - Anchor Man" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P03")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P03[/b][/color] - Trickster" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P04")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P04[/b][/color] - Darting Run" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P05")) = True Then
            ' The code and label in each line are literal text, independent of the column name.
            ' Renaming a column means changing only the lookup key, while changing a label means
            ' editing the literal.
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P05[/b][/color] - Mazing Run" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P06")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P06[/b][/color] - Pinpoint Pass" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P07")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P07[/b][/color] - Early Cross" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P08")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P08[/b][/color] - Box To Box" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P09")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P09[/b][/color] - Incisive Run" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P10")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P10[/b][/color] - Long Ranger" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P11")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P11[/b][/color] - Enforcer" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P12")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P12[/b][/color] - Goal Poacher" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P13")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P13[/b][/color] - Dummy Runner" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P14")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P14[/b][/color] - Free Roaming" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P15")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P15[/b][/color] - Talisman" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P16")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P16[/b][/color] - Fox In The Box" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P17")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P17[/b][/color] - Offensive Fullback" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("P18")) = True Then
            ' P18 is the last playing-style card. The skill cards that follow switch the code tag
            ' from orange to green.
            CommentairePlayerLine = CommentairePlayerLine & "[color=orange][b]P18[/b][/color] - Track Back" & vbCrLf
        End If

        ' S01 to S03 come from the columns Passesanscontrole, Exterieur and ToucheLongue, not from
        ' columns named S01 to S03. From S04 on, the column name and the printed code match.
        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Passesanscontrole")) = True Then
            ' One Touch Play is labelled S01 although its flag column is Passesanscontrole.
            ' Reordering these checks changes the printed order but not which flag drives which
            ' label.
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S01[/b][/color] - One Touch Play" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("Exterieur")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S02[/b][/color] - Outside Curve" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("ToucheLongue")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S03[/b][/color] - Long Throw" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S04")) = True Then
            ' Super-Sub is the first skill whose column name matches its printed code.
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S04[/b][/color] - Super-Sub" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S05")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S05[/b][/color] - Speed Merchant" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S06")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S06[/b][/color] - Long Range Drive" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S07")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S07[/b][/color] - Shoulder Feint Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S08")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S08[/b][/color] - Turning Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S09")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S09[/b][/color] - Roulette Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S10")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S10[/b][/color] - Flip Flap Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S11")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S11[/b][/color] - Flicking Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S12")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S12[/b][/color] - Scissors Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S13")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S13[/b][/color] - Step On Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S14")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S14[/b][/color] - Deft Touch Skills" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S15")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S15[/b][/color] - Knuckle Shot" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S16")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S16[/b][/color] - Jumping Volley" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S17")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S17[/b][/color] - Scissor Kick" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S18")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S18[/b][/color] - Heel Flick" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S19")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S19[/b][/color] - Weighted Pass" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S20")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S20[/b][/color] - Double Touch" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S21")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S21[/b][/color] - Run Around" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S22")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S22[/b][/color] - Sombrero" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S23")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S23[/b][/color] - 180 Drag" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S24")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S24[/b][/color] - Lunging Tackle" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S25")) = True Then
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S25[/b][/color] - Diving Header" & vbCrLf
        End If

        If (Parametres_Generaux.Main_Form.Table_Players_2013.Rows(ligne)("S26")) = True Then
            ' S26 is the last card. After it, only the two section headings and the awareness line
            ' are appended.
            CommentairePlayerLine = CommentairePlayerLine & "[color=green][b]S26[/b][/color] - GK Long Throw" & vbCrLf
        End If

        ' The last card line already ended with a line break, so the leading vbCrLf leaves one
        ' blank line before the heading. The two trailing breaks put a blank line under it, with
        ' no content listed in this section.
        CommentairePlayerLine = CommentairePlayerLine & vbCrLf & "[b][u]SPECIAL ABILITIES:[/b][/u]" & vbCrLf & vbCrLf
        ' Because the previous heading ended with two breaks and this one starts with another, two
        ' blank lines separate SPECIAL ABILITIES from MOTION STYLE. This heading is also followed
        ' only by blank lines.
        CommentairePlayerLine = CommentairePlayerLine & vbCrLf & "[b][u]MOTION STYLE:[/b][/u]" & vbCrLf & vbCrLf

        ' This is the closing line of the sheet. It carries only the label chosen from
        ' Attack_Level, with nothing after the final line break.
        CommentairePlayerLine = CommentairePlayerLine & vbCrLf & "[b][u]ATTACK / DEFENCE AWARENESS: [/b][/u][b]" & TexteAttack & "[/b]" & vbCrLf


        ' Passing False means the text is not kept on the clipboard after this application exits.
        ' Clipboard access needs an STA thread, which the form's UI thread provides for this menu
        ' handler.
        Clipboard.SetDataObject(CommentairePlayerLine, False)


    End Sub


End Class
