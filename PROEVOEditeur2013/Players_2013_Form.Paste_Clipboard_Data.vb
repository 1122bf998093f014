Imports PROEVOEditeur2013.PES2013db.PES2013
Imports System.Data.OleDb
Imports Be.Windows.Forms
Imports ComponentFactory.Krypton.Toolkit


Partial Public Class Players_2013_Form
    Inherits Form


    ''' <summary>
    ''' Fills the selected player's row from a text profile on the clipboard, read one "Label:
    ''' value" line at a time.
    ''' </summary>
    Private Sub PasteClipboardDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteClipboardDataToolStripMenuItem.Click

        ' The selected index of ToolStripComboBox1 is the list mode. It decides below which table
        ' turns a list position into a player row.
        Dim indexCombo As Integer = ToolStripComboBox1.SelectedIndex
        ' PlayerIndex is a row position in Main_Form.Table_Players_2013, and every write below
        ' uses it with Rows(...). It is not the PlayerID value.
        Dim PlayerIndex As Integer = -1
        Dim nplayer As Integer

        ' SelectedIndex is -1 when nothing is selected. The value is also kept so that the same
        ' list position can be selected again after the list is rebuilt at the end.
        nplayer = ToolStripListPlayer.SelectedIndex
        ' The list position is mapped to a row of Table_Players_2013 through the "Index" column of
        ' whichever table feeds the list in the current mode. With no selection, or with a mode
        ' not listed here, PlayerIndex stays -1 and nothing is pasted.
        Select Case indexCombo
            ' Nine mode values share one mapping here. A new mode that also fills the list from
            ' vue_triee has to be added to this list, or pasting in that mode does nothing.
            Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                ' The guard avoids indexing a view or table with -1. That would throw outside the
                ' Try block below, so its Catch would not handle it.
                If nplayer >= 0 Then
                    ' In these modes vue_triee feeds the list, so its order matches the list
                    ' position, not the order of the table.
                    PlayerIndex = vue_triee(nplayer)("Index")
                End If

            ' In this mode the list comes from TableFormationListPlayer_2013, read by raw row
            ' position. That table's rows must stay in the order the list shows them.
            Case 3

                If nplayer >= 0 Then
                    ' The Index value is an Object converted implicitly to Integer. A DBNull in
                    ' that column would throw here, outside the Try.
                    PlayerIndex = Main_Form.TableFormationListPlayer_2013.Rows(nplayer)("Index")
                End If

            Case 9

                If nplayer >= 0 Then
                    ' Mode 9 reads tableDuplicate by row position in the same way, so that table's
                    ' row order must match the list.
                    PlayerIndex = tableDuplicate.Rows(nplayer)("Index")
                End If

            Case 10

                If nplayer >= 0 Then
                    ' Mode 10 does the same with tableDuplicate2.
                    PlayerIndex = tableDuplicate2.Rows(nplayer)("Index")
                End If
            Case 11

                If nplayer >= 0 Then
                    ' Mode 11 uses tableSearch, again by raw row position.
                    PlayerIndex = tableSearch.Rows(nplayer)("Index")
                End If

        End Select

        ' From here on, every write targets Table_Players_2013.Rows(PlayerIndex).
        If PlayerIndex < 0 Then Exit Sub

        ' Without text on the clipboard, nothing is changed and no message is shown.
        If Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
            ' rsp receives the whole clipboard text as one string.
            Dim rsp As String
            Dim DV As New DataView(Main_Form.Table_Nationalites_2013)

            DV.Sort = "Nationalite_PSD"

            ' GetData returns an Object, which is converted implicitly to String here.
            rsp = Clipboard.GetDataObject.GetData(DataFormats.Text)
            ' ControlChars.NewLine is CR followed by LF, so this keeps only the LF. Splitting on
            ' it leaves a trailing CR on each line, and the Trim calls on each value remove it
            ' before the value is stored or converted.
            Dim NewLine As String = ControlChars.NewLine.ToString.Substring(1, 1)
            ' ligne holds one entry per clipboard line, each still ending with its CR except
            ' possibly the last.
            Dim ligne() As String
            ' tableau is declared as Object, so calls such as tableau(1).trim and tableau.length
            ' are late-bound on the String array that Split returns. Each branch overwrites it for
            ' the current line only.
            Dim tableau As Object
            Dim champ As String
            ' foot keeps its value from one line to the next. A Foot line therefore only affects
            ' SB, WB, SMF and WF when it comes before the Position line in the pasted text.
            Dim foot As String
            ' Moteur holds the raw foot code, position holds the first listed code, and pos holds
            ' each code in turn inside the flag loop.
            Dim Moteur, pos, position As String
            Dim Nom, NomDos As String
            Dim sidefav As String
            ' i walks the pieces of the split Position line.
            Dim i As Integer
            ' Jdata holds the nationality name before it is trimmed and looked up.
            Dim Jdata As String
            Dim FindNat As String
            ' Posn receives every nationality row whose Nationalite_PSD matches the pasted name.
            Dim Posn() As DataRow
            Dim nat_id As Object
            Dim Lgpos As String
            Dim Color As String

            ' Most branches reuse draw for the trimmed value after the colon.
            Dim draw As String
            Dim blessure As String
            ' valeur holds the height or weight text after its unit is removed.
            Dim valeur As Object
            ' The one-character string is passed as the separator, so the text is cut at every LF.
            ' Empty lines and lines with unknown labels match no branch and are ignored.
            ligne = rsp.Split(NewLine)

            ' Between BeginEdit and EndEdit the writes below are held as proposed values of the
            ' row, so CancelEdit in the Catch can discard all of them at once.
            Main_Form.Table_Players_2013.Rows(PlayerIndex).BeginEdit()
            ' Everything from the flag reset to EndEdit is inside this Try. An error on any line
            ' stops the loop at that line, and later lines are not read.
            Try

            ' All skill and position flags are cleared before parsing, so only the flags named in
            ' the pasted text end up True. Ratings and other fields absent from the text keep
            ' their old values.
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P01") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P02") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P03") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P04") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P05") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P06") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P07") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P08") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P09") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P10") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P11") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P11") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P12") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P13") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P14") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P15") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P16") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P17") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P18") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PasseSansControle") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Exterieur") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("ToucheLongue") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S04") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S05") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S06") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S07") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S08") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S09") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S10") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S11") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S12") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S13") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S14") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S15") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S16") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S17") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S18") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S19") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S20") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S21") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S22") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S23") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S24") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S25") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S26") = False

            ' The position flags are cleared as a group as well. If the text has no Position line,
            ' every one of them ends False.
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("CF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("SS") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RWF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LWF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("AMF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("CMF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("DMF") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LB") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RB") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("CB") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("SW") = False
            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("GK") = False


            ' Reset for every paste, so a missing Foot line cannot leave a side from an earlier
            ' paste. With foot empty, SB, WB, SMF and WF set no position at all.
            foot = ""
            ' sidefav is cleared for the same reason, so an unrecognised Side code writes an empty
            ' string to Coteprefere.
            sidefav = ""
            ' Branches are tested in order and the first StartsWith match wins, with a
            ' case-sensitive comparison. A new label that begins with an existing label must go
            ' above it, or the shorter label will take its lines.
            For Each champ In ligne
                ' Name lines may carry a leading space. Only the text between the first and second
                ' colon is kept, so a name containing a colon is cut there.
                If champ.StartsWith("Name") Or champ.StartsWith(" Name") Then
                    ' A line that starts with a known label but has no colon gives a one-element
                    ' array, so tableau(1) throws. The edit is then cancelled and the error
                    ' message is shown. The same holds for every branch that reads tableau(1).
                    tableau = champ.Split(":")
                    Nom = tableau(1).trim

                    ' The stored name is the trimmed text, so " Name:  ABC " stores ABC.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Nom") = Nom

                ElseIf champ.StartsWith("Shirt Name") Or champ.StartsWith(" Shirt Name") Then
                    ' Shirt Name lines are tested after Name, but "Shirt Name" does not start with
                    ' "Name" or " Name", so the earlier branch never takes them.
                    tableau = champ.Split(":")
                    NomDos = tableau(1).trim
                    ' The shirt name is stored as the trimmed text, with no case change or length
                    ' check in this code.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("NomDos") = NomDos
                ElseIf champ.StartsWith("Foot") Or champ.StartsWith(" Foot") Then
                    tableau = champ.Split(":")
                    ' Moteur is matched case-sensitively, so "r" or "Right" is not recognised.
                    Moteur = tableau(1).trim
                    ' Only R and L are recognised. Any other code leaves foot at its earlier
                    ' value, and that value is still written to PiedFort below.
                    Select Case Moteur
                        Case "R"
                            ' foot is set only to Right or Left here. These two strings are what
                            ' the SB, WB, SMF and WF cases below compare against.
                            foot = "Right"
                        Case "L"
                            foot = "Left"
                    End Select
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PiedFort") = foot

                ElseIf champ.StartsWith("Side") Then
                    ' Side lines set only Coteprefere. The position code resolution below reads
                    ' foot, not sidefav.
                    tableau = champ.Split(":")
                    ' Lgpos accepts only R, L and B, matched case-sensitively.
                    Lgpos = tableau(1).trim
                    Color = ""
                    Select Case Lgpos
                        Case "R"
                            ' "Side: B" writes Both to Coteprefere.
                            sidefav = "Right"
                        Case "L"
                            sidefav = "Left"
                        Case "B"
                            sidefav = "Both"
                    End Select

                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Coteprefere") = sidefav
                ElseIf champ.StartsWith("Position") Then
                    ' Splitting on colon, comma and asterisk turns "Position: CF, SS*, AMF" into
                    ' "Position", " CF", " SS", "", " AMF". Element 1 is the first listed code and
                    ' becomes the registered position. The star marks are dropped.
                    tableau = champ.Split(":"c, ","c, "*"c)
                    ' Lg counts every piece, including the label and the empty pieces a star
                    ' leaves. For "Position: CF, SS*, AMF" it is 5.
                    Dim Lg As Integer = tableau.length
                    ' With "Position:" and nothing after it, position is empty and matches no
                    ' case, so the registered position is left unchanged.
                    position = tableau(1).trim
                    ' Codes not listed here leave Positionenregistree at its previous value, and
                    ' so do SB, WB, SMF or WF when foot is neither Right nor Left. SWP and CWP are
                    ' stored as SW.
                    Select Case position
                        ' Matching is case-sensitive, so "cf" registers nothing and sets no flag.
                        Case "GK"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "GK"
                        Case "SW"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "SW"
                        Case "SWP"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "SW"
                        Case "CWP"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "SW"
                        Case "CB"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "CB"
                        Case "SB"
                            ' Worked case: with "Foot: R" on an earlier line, "Position: SB*, CB"
                            ' registers RB.
                            Select Case foot

                                Case "Right"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RB"
                                Case "Left"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LB"


                            End Select
                        Case "LB"
                            ' LB and RB written directly are registered as given, whatever the
                            ' foot.
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LB"
                        Case "RB"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RB"
                        Case "DMF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "DMF"
                        Case "WB"
                            ' WB is registered as a midfield side, RMF or LMF, not as a back
                            ' position.
                            Select Case foot

                                Case "Right"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RMF"
                                Case "Left"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LMF"
                            End Select
                        Case "CMF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "CMF"
                        Case "SMF"
                            ' SMF resolves to the same RMF or LMF pair as WB.
                            Select Case foot
                                Case "Right"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RMF"
                                Case "Left"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LMF"
                            End Select

                        Case "LMF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LMF"
                        Case "RMF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RMF"
                        Case "AMF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "AMF"
                        Case "WF"
                            ' WF resolves to RWF or LWF according to foot.
                            Select Case foot
                                Case "Right"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RWF"
                                Case "Left"
                                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LWF"
                            End Select

                        Case "LWF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "LWF"
                        Case "RWF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "RWF"

                        Case "SS"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "SS"
                        Case "CF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Positionenregistree") = "CF"

                    End Select
                    ' The loop starts at element 0, the "Position" label, which matches no case.
                    ' Every listed code, including the registered one, sets its flag.
                    For i = 0 To Lg - 1
                        ' Worked case: "Position: SB*, CB" with foot Right splits into "Position",
                        ' " SB", "", " CB". The trimmed codes set RB True, LB False and CB True,
                        ' while "Position" and the empty piece match nothing.
                        pos = tableau(i).trim

                        Select Case pos
                            Case "GK"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("GK") = True
                            Case "SW"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("SW") = True
                            ' SWP and CWP set the SW flag, matching how they are registered above.
                            Case "SWP"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("SW") = True
                            Case "CWP"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("SW") = True
                            Case "CB"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("CB") = True
                            Case "SB"
                                ' With a known foot, the opposite-side flag is cleared as well. An
                                ' LB listed earlier on the same line is turned off again by a
                                ' later SB with foot Right. WB, SMF and WF behave the same way.
                                Select Case foot

                                    Case "Right"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LB") = False
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RB") = True
                                    Case "Left"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LB") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RB") = False
                                    Case "Both"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LB") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RB") = True

                                End Select
                            ' LB and RB listed directly set only their own flag and clear nothing.
                            Case "LB"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LB") = True
                            Case "RB"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RB") = True
                            Case "DMF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("DMF") = True
                            Case "WB"
                                Select Case foot
                                    Case "Right"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = False
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = True
                                    Case "Left"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = False
                                    Case "Both"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = True

                                End Select

                            Case "CMF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("CMF") = True
                            Case "SMF"
                                Select Case foot
                                    Case "Right"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = False
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = True
                                    Case "Left"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = False
                                    Case "Both"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = True
                                End Select

                            Case "LMF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LMF") = True
                            Case "RMF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RMF") = True
                            Case "AMF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("AMF") = True
                            Case "WF"
                                Select Case foot
                                    Case "Right"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LWF") = False
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RWF") = True
                                    Case "Left"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LWF") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RWF") = False
                                    Case "Both"
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LWF") = True
                                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RWF") = True
                                End Select

                            Case "LWF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("LWF") = True
                            Case "RWF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("RWF") = True
                            Case "SS"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("SS") = True
                            Case "CF"
                                Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("CF") = True

                        End Select
                    Next


                ElseIf champ.StartsWith("Nationality") Then
                    ' Only the text between the first and second colon is used as the nationality
                    ' name.
                    tableau = champ.Split(":")
                    ' Splitting on the null character keeps the whole value unless it contains
                    ' one. The Trim below then removes spaces and the trailing CR.
                    Jdata = tableau(1).Split(New Char)(0)

                    ' Quotes are doubled for the filter syntax. With no wildcard, LIKE compares
                    ' the whole name, and the DataTable's case-sensitivity setting decides whether
                    ' letter case matters.
                    FindNat = "Nationalite_PSD LIKE '" & Jdata.Trim.Replace("'", "''") & "' "
                    Posn = Main_Form.Table_Nationalites_2013.Select(FindNat)
                    ' If no nationality row matches, Posn is empty and this line throws. Every
                    ' field of the row returns to its value from before the paste. The first column of
                    ' the first matching row is stored as the nationality id.
                    nat_id = Posn(0)(0)
                    ' The value is stored as read from that first column, with no conversion in
                    ' this code.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Nationalite") = nat_id

                ElseIf champ.StartsWith("Age") Then
                    ' Splitting on colon and parentheses turns "Age: 1990 (23)" into "Age", " 1990
                    ' ", "23", "". When the first value is above 45, the value in parentheses is
                    ' stored instead. "Age: 23" stores 23 directly.
                    tableau = champ.Split(":"c, "("c, ")"c)
                    ' For "Age: 23" the split gives "Age" and " 23", so draw is "23".
                    draw = tableau(1).trim

                    ' The string is converted to a number for this comparison, so non-numeric text
                    ' throws here.
                    If draw > 45 Then
                        ' For "Age: 1990" with no value in parentheses there are only two pieces,
                        ' so tableau(2) throws and the whole paste is cancelled.
                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Age") = CInt(tableau(2).trim)

                    Else
                        Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Age") = CInt(draw)

                    End If
                ElseIf champ.StartsWith("Height") Then
                    tableau = champ.Split(":")
                    ' draw still holds the unit here, and the unit is removed on the next line.
                    draw = tableau(1).trim
                    ' "Height: 181 cm" leaves "181 " once the unit is removed, and Trim gives 181.
                    ' A value written without the unit is converted as it stands.
                    valeur = draw.Replace("cm", "")
                    ' Replace removes every "cm" in the text, not only a trailing one. "Height:
                    ' 181cm" also gives 181.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Taille") = CInt(valeur.trim)
                ElseIf champ.StartsWith("Weight") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' "Weight: 75 kg" becomes "75 " and is stored as 75. "KG" in capitals is not
                    ' removed, so CInt throws and the paste is cancelled.
                    valeur = draw.Replace("kg", "")
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Poids") = CInt(valeur.trim)
                ElseIf champ.StartsWith("Attack") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' CInt throws on empty or non-numeric text. That stops the paste, and every
                    ' field of the row returns to its value from before the paste. Every rating branch
                    ' below follows the same rule.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Attaque") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Defence") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' "Defence" is tested before "Def Awareness", but "Def Awareness" does not
                    ' start with "Defence", so each label reaches its own branch.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Defense") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Header") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Tete") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Dribble Accuracy") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' "Dribble Accuracy" and "Dribble Speed" differ after the first word, so their
                    ' order in the chain does not matter.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PrDribble") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Short Pass Accuracy") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PrPasseCourte") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Short Pass Speed") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' "Short Pass Speed" and "Short Pass Accuracy" are kept apart the same way.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("VtPasseCourte") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Long Pass Accuracy") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PrPasseLongue") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Long Pass Speed") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("VtPasseLongue") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Shot Accuracy") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PrecisionTir") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Place Kicking") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Place Kicking is stored in the PrecisionCF column.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PrecisionCF") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Swerve") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Effet") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Ball Control") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Ball Control is stored in the Technique column.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Technique") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Weak Foot Accuracy") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PrPiedFaible") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Weak Foot Frequency") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("FrPiedFaible") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Goal Keeping Skills") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Goal Keeping Skills is stored in the TechniqueGardien column.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("TechniqueGardien") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Response") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Reaction") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Explosive Power") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Explosive Power is stored in the Agilite column.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Agilite") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Dribble Speed") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("VtDribble") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Top Speed") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("VitesseMaximum") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Body Balance") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Equilibre") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Stamina") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Stamina goes to ConditionPhysique, while Form below goes to Endurance.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("ConditionPhysique") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Kicking Power") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PuissanceTir") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Jump") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Jump is stored in the Detente column.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Detente") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Injury Tolerance") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    blessure = ""
                    ' Letter grades become numbers: A = 3, B = 2, C = 1. Any other text is stored
                    ' as given. In every case the column receives a string, not an Integer.
                    Select Case draw
                        ' "Injury Tolerance: B" stores "2".
                        Case "A"
                            blessure = "3"
                        Case "B"
                            blessure = "2"
                        Case "C"
                            blessure = "1"
                        Case Else
                            blessure = draw

                    End Select

                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("FrequenceBlessure") = (blessure.Trim)
                ElseIf champ.StartsWith("Atk Awareness") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' Atk Awareness goes to the Agressivite column, and Def Awareness below goes
                    ' to Acceleration.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Agressivite") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Def Awareness") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Acceleration") = CInt(draw.Trim)

                ElseIf champ.StartsWith("Form") Then
                    ' "Form" is tested after "Foot", and neither label is a prefix of the other,
                    ' so Foot lines never reach this branch.
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Endurance") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Tenacity") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Mental") = CInt(draw.Trim)
                ElseIf champ.StartsWith("Teamwork") Then
                    tableau = champ.Split(":")
                    draw = tableau(1).trim
                    ' The column name contains an apostrophe and is passed to Item as it stands.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Jeud'equipe") = CInt(draw.Trim)
                ElseIf champ.StartsWith("P01") Then
                    ' Only the start of the line is checked and anything after the code is
                    ' ignored, so "P05: anything" still sets P05 True. The same holds for every P
                    ' and S flag below.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P01") = True
                ElseIf champ.StartsWith("P02") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P02") = True
                ElseIf champ.StartsWith("P03") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P03") = True
                ElseIf champ.StartsWith("P04") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P04") = True
                ElseIf champ.StartsWith("P05") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P05") = True
                ElseIf champ.StartsWith("P06") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P06") = True
                ElseIf champ.StartsWith("P07") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P07") = True
                ElseIf champ.StartsWith("P08") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P08") = True
                ElseIf champ.StartsWith("P09") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P09") = True

                ElseIf champ.StartsWith("P10") Then
                    ' "P10" to "P18" do not start with "P01" to "P09", so the earlier branches
                    ' never take them.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P10") = True
                ElseIf champ.StartsWith("P11") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P11") = True
                ElseIf champ.StartsWith("P12") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P12") = True
                ElseIf champ.StartsWith("P13") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P13") = True
                ElseIf champ.StartsWith("P14") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P14") = True
                ElseIf champ.StartsWith("P15") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P15") = True
                ElseIf champ.StartsWith("P16") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P16") = True
                ElseIf champ.StartsWith("P17") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P17") = True
                ElseIf champ.StartsWith("P18") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("P18") = True

                ElseIf champ.StartsWith("S01") Then
                    ' S01 to S03 are stored in named columns instead of S01 to S03. They are
                    ' cleared together with the other flags before parsing.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("PasseSansControle") = True
                ElseIf champ.StartsWith("S02") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Exterieur") = True
                ElseIf champ.StartsWith("S03") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("ToucheLongue") = True
                ElseIf champ.StartsWith("S04") Then
                    ' From S04 on, each code sets the column of the same name.
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S04") = True
                ElseIf champ.StartsWith("S05") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S05") = True
                ElseIf champ.StartsWith("S06") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S06") = True
                ElseIf champ.StartsWith("S07") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S07") = True
                ElseIf champ.StartsWith("S08") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S08") = True
                ElseIf champ.StartsWith("S09") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S09") = True
                ElseIf champ.StartsWith("S10") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S10") = True
                ElseIf champ.StartsWith("S11") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S11") = True
                ElseIf champ.StartsWith("S12") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S12") = True
                ElseIf champ.StartsWith("S13") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S13") = True
                ElseIf champ.StartsWith("S14") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S14") = True
                ElseIf champ.StartsWith("S15") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S15") = True
                ElseIf champ.StartsWith("S16") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S16") = True
                ElseIf champ.StartsWith("S17") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S17") = True
                ElseIf champ.StartsWith("S18") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S18") = True
                ElseIf champ.StartsWith("S19") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S19") = True
                ElseIf champ.StartsWith("S20") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S20") = True
                ElseIf champ.StartsWith("S21") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S21") = True
                ElseIf champ.StartsWith("S22") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S22") = True
                ElseIf champ.StartsWith("S23") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S23") = True
                ElseIf champ.StartsWith("S24") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S24") = True
                ElseIf champ.StartsWith("S25") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S25") = True
                ElseIf champ.StartsWith("S26") Then
                    Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("S26") = True
                ElseIf champ.StartsWith("ATTACK / DEFENCE AWARENESS") Then
                    ' The label must be in capitals to match. "Attack" is tested earlier but does
                    ' not match "ATTACK" in a case-sensitive comparison.
                    tableau = champ.Split(":")
                    draw = tableau(1).trim

                    ' Matched case-sensitively, so lowercase text or an unknown value leaves
                    ' Attack_Level unchanged. DEF = 3, BAL = 2, OFF = 1.
                    Select Case draw
                        Case "DEF"
                            ' Attack_Level receives an Integer, unlike FrequenceBlessure, which
                            ' receives text.
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Attack_Level") = 3
                        Case "BAL"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Attack_Level") = 2
                        Case "OFF"
                            Main_Form.Table_Players_2013.Rows(PlayerIndex).Item("Attack_Level") = 1

                    End Select
                End If

            Next
                ' EndEdit is inside the Try, so an error raised while committing the row is also
                ' caught and the edit cancelled.
                Main_Form.Table_Players_2013.Rows(PlayerIndex).EndEdit()
            Catch ex As Exception
                ' CancelEdit is called on the same row that BeginEdit opened, before any message
                ' is shown.
                Main_Form.Table_Players_2013.Rows(PlayerIndex).CancelEdit()
                ' The message is the exception text itself, for example the CInt conversion error
                ' or the index error from a missing colon.
                MessageBox.Show(ex.Message, "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Leaving here skips the list rebuild and the OK message after a cancelled paste.
                Exit Sub
            End Try
            ' The list is rebuilt to show the new values, and then the previous list position is
            ' selected again.
            AfficherListPlayer()
            ' Selection is restored by position, not by player, so it points at the same row only
            ' if the rebuilt list keeps the same order.
            ToolStripListPlayer.SelectedIndex = nplayer
            ' The OK message appears only after EndEdit has succeeded.
            MessageBox.Show("OK !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

End Class
