' Lays out one team's starting eleven on a pitch drawn on the Teams_2013_Form, working from the
' "PT3" coordinate columns. It first finds the team's row in Main_Form.Table_Teams_2013 and its
' formation through Find_Index_Formation. It then puts the captain badge on one of the eleven
' position markers. Next it fills each marker's number and name label, from
' Main_Form.TableFormationTmp_2013 or from dvOrder depending on EDIT_MODE. Last, it scales each
' outfield player's stored coordinates into pixel positions. The method relies on those shared
' tables and the dvOrder view already being filled for the selected team, and a failure in the
' text or position steps is reported in a message box.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports PROEVOEditeur2013.PES
Imports System.Drawing.Imaging
Partial Public Class Teams_2013_Form
    Inherits Form

    ''' <summary>
    ''' SI4 is a row index into Main_Form.Table_Teams_2013, not a team ID; an index outside that
    ''' table throws before the Try block, so the error reaches the caller instead of the message
    ''' box. Icons, texts and positions are all rewritten in place on existing controls, so calling
    ''' the method again for another team replaces the previous layout rather than adding to it.
    ''' </summary>
    Private Sub AfficherPositionJoueur_PT3(ByVal SI4 As Integer)
        Dim ID_Team As Integer
        ' The "ID" column value is converted implicitly to Integer; it is the key passed to
        ' Find_Index_Formation, and SI4 itself is not used after this line.
        ID_Team = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
        ' Find_Index_Formation is called once for this test and again on the next line. When its
        ' result equals an empty string, no icon, text or position is touched and the form keeps
        ' whatever layout it showed before.
        If Find_Index_Formation(ID_Team) <> ("") Then
            ' The lookup result is converted to an Integer and used as a row index into
            ' Main_Form.Table_Formations_2013 for the captain lookup below.
            Dim Formation_Index As Integer = Find_Index_Formation(ID_Team)
            ' C10 and C11 receive the raw X and Y values read from each formation row before
            ' scaling; they are reused for every player.
            Dim C10 As Integer
            Dim C11 As Integer

            ' M00 to M11 hold the scaled pixel coordinates. Only M10 and M11 are reused from P8
            ' onward, so every pair is written just before it is read.
            Dim M00 As Integer
            Dim M01 As Integer
            Dim M02 As Integer
            Dim M03 As Integer
            Dim M04 As Integer
            Dim M05 As Integer
            Dim M06 As Integer
            Dim M07 As Integer
            Dim M08 As Integer
            Dim M09 As Integer
            Dim M10 As Integer
            Dim M11 As Integer
            ' The goalkeeper marker's hover and pressed images are cleared first because only Case
            ' 0 sets them again. With any other captain slot, the goalkeeper marker then shows no
            ' hover or pressed image.
            LabelControl_GK.Appearance.HoverImage = Nothing
            LabelControl_GK.Appearance.PressedImage = Nothing
            ' "Cap" picks which of the eleven markers gets the captain icon: 0 is the goalkeeper
            ' marker and 1 to 10 are P2 to P11, in the same order as rows 0 to 10 used below. Any
            ' other value matches no case, so all eleven marker images keep their previous values.
            Select Case Main_Form.Table_Formations_2013.Rows(Formation_Index).Item("Cap")
                Case 0
                    ' Only this branch also gives a marker a hover and pressed image, using the
                    ' selected captain variant on the goalkeeper marker.
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_GK.Appearance.HoverImage = My.Resources.Form_icon0_sel_cap
                    LabelControl_GK.Appearance.PressedImage = My.Resources.Form_icon0_sel_cap
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 1
                    ' From here on, each case sets all eleven markers and differs only in which
                    ' one receives Form_icon0_Cap. For example, Cap = 1 puts the badge on P2,
                    ' which shows row 1 of the formation data.
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 2
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 3
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 4
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 5
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 6
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 7
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 8
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                Case 9
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0_Cap
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0
                ' Cap = 10 is the last slot handled and marks P11, the marker driven by row 10.
                Case 10
                    LabelControl_GK.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P2.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P3.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P4.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P5.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P6.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P7.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P8.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P9.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P10.Appearance.Image = My.Resources.Form_icon0
                    LabelControl_P11.Appearance.Image = My.Resources.Form_icon0_Cap
            End Select
            ' The Try covers only the label texts and positions. The icon step above is not
            ' protected, so an exception there propagates to the caller.
            Try
                ' An EDIT_MODE value other than the four listed leaves every number and name label
                ' unchanged, but the positions below are still recalculated.
                Select Case EDIT_MODE
                    Case "DB_MODE"

                        ' Rows 0 to 10 of TableFormationTmp_2013 map one to one onto the
                        ' goalkeeper marker and P2 to P11. Fewer than eleven rows raises an
                        ' exception on the first missing row, and every label set before that
                        ' point keeps its new text.
                        LabelControl_GK.Text = Main_Form.TableFormationTmp_2013.Rows(0).Item("N°")
                        LabelControl_P2.Text = Main_Form.TableFormationTmp_2013.Rows(1).Item("N°")
                        LabelControl_P3.Text = Main_Form.TableFormationTmp_2013.Rows(2).Item("N°")
                        LabelControl_P4.Text = Main_Form.TableFormationTmp_2013.Rows(3).Item("N°")
                        LabelControl_P5.Text = Main_Form.TableFormationTmp_2013.Rows(4).Item("N°")
                        LabelControl_P6.Text = Main_Form.TableFormationTmp_2013.Rows(5).Item("N°")
                        LabelControl_P7.Text = Main_Form.TableFormationTmp_2013.Rows(6).Item("N°")
                        LabelControl_P8.Text = Main_Form.TableFormationTmp_2013.Rows(7).Item("N°")
                        LabelControl_P9.Text = Main_Form.TableFormationTmp_2013.Rows(8).Item("N°")
                        LabelControl_P10.Text = Main_Form.TableFormationTmp_2013.Rows(9).Item("N°")
                        LabelControl_P11.Text = Main_Form.TableFormationTmp_2013.Rows(10).Item("N°")
                        ' The "Nom" column fills the separate name labels that sit under each
                        ' marker. The "N°" column above goes into the marker itself.
                        LabelGK.Text = Main_Form.TableFormationTmp_2013.Rows(0).Item("Nom")
                        LabelP2.Text = Main_Form.TableFormationTmp_2013.Rows(1).Item("Nom")
                        LabelP3.Text = Main_Form.TableFormationTmp_2013.Rows(2).Item("Nom")
                        LabelP4.Text = Main_Form.TableFormationTmp_2013.Rows(3).Item("Nom")
                        LabelP5.Text = Main_Form.TableFormationTmp_2013.Rows(4).Item("Nom")
                        LabelP6.Text = Main_Form.TableFormationTmp_2013.Rows(5).Item("Nom")
                        LabelP7.Text = Main_Form.TableFormationTmp_2013.Rows(6).Item("Nom")
                        LabelP8.Text = Main_Form.TableFormationTmp_2013.Rows(7).Item("Nom")
                        LabelP9.Text = Main_Form.TableFormationTmp_2013.Rows(8).Item("Nom")
                        LabelP10.Text = Main_Form.TableFormationTmp_2013.Rows(9).Item("Nom")
                        LabelP11.Text = Main_Form.TableFormationTmp_2013.Rows(10).Item("Nom")
                    ' This mode fills the texts exactly as DB_MODE does, from the same rows and
                    ' columns.
                    Case "KITSERVER_MODE"
                        LabelControl_GK.Text = Main_Form.TableFormationTmp_2013.Rows(0).Item("N°")
                        LabelControl_P2.Text = Main_Form.TableFormationTmp_2013.Rows(1).Item("N°")
                        LabelControl_P3.Text = Main_Form.TableFormationTmp_2013.Rows(2).Item("N°")
                        LabelControl_P4.Text = Main_Form.TableFormationTmp_2013.Rows(3).Item("N°")
                        LabelControl_P5.Text = Main_Form.TableFormationTmp_2013.Rows(4).Item("N°")
                        LabelControl_P6.Text = Main_Form.TableFormationTmp_2013.Rows(5).Item("N°")
                        LabelControl_P7.Text = Main_Form.TableFormationTmp_2013.Rows(6).Item("N°")
                        LabelControl_P8.Text = Main_Form.TableFormationTmp_2013.Rows(7).Item("N°")
                        LabelControl_P9.Text = Main_Form.TableFormationTmp_2013.Rows(8).Item("N°")
                        LabelControl_P10.Text = Main_Form.TableFormationTmp_2013.Rows(9).Item("N°")
                        LabelControl_P11.Text = Main_Form.TableFormationTmp_2013.Rows(10).Item("N°")
                        LabelGK.Text = Main_Form.TableFormationTmp_2013.Rows(0).Item("Nom")
                        LabelP2.Text = Main_Form.TableFormationTmp_2013.Rows(1).Item("Nom")
                        LabelP3.Text = Main_Form.TableFormationTmp_2013.Rows(2).Item("Nom")
                        LabelP4.Text = Main_Form.TableFormationTmp_2013.Rows(3).Item("Nom")
                        LabelP5.Text = Main_Form.TableFormationTmp_2013.Rows(4).Item("Nom")
                        LabelP6.Text = Main_Form.TableFormationTmp_2013.Rows(5).Item("Nom")
                        LabelP7.Text = Main_Form.TableFormationTmp_2013.Rows(6).Item("Nom")
                        LabelP8.Text = Main_Form.TableFormationTmp_2013.Rows(7).Item("Nom")
                        LabelP9.Text = Main_Form.TableFormationTmp_2013.Rows(8).Item("Nom")
                        LabelP10.Text = Main_Form.TableFormationTmp_2013.Rows(9).Item("Nom")
                        LabelP11.Text = Main_Form.TableFormationTmp_2013.Rows(10).Item("Nom")

                    ' Both OF modes take numbers and names from dvOrder by position, so its
                    ' current sort decides who appears on which marker. The coordinates below
                    ' still come from TableFormationTmp_2013, so dvOrder and that table must list
                    ' players in the same order or names and positions will not line up.
                    Case "OF_MODE", "OF_KITSERVER_MODE"
                        LabelControl_GK.Text = dvOrder(0).Item("N°")
                        LabelControl_P2.Text = dvOrder(1).Item("N°")
                        LabelControl_P3.Text = dvOrder(2).Item("N°")
                        LabelControl_P4.Text = dvOrder(3).Item("N°")
                        LabelControl_P5.Text = dvOrder(4).Item("N°")
                        LabelControl_P6.Text = dvOrder(5).Item("N°")
                        LabelControl_P7.Text = dvOrder(6).Item("N°")
                        LabelControl_P8.Text = dvOrder(7).Item("N°")
                        LabelControl_P9.Text = dvOrder(8).Item("N°")
                        LabelControl_P10.Text = dvOrder(9).Item("N°")
                        LabelControl_P11.Text = dvOrder(10).Item("N°")
                        LabelGK.Text = dvOrder(0).Item("Nom")
                        LabelP2.Text = dvOrder(1).Item("Nom")
                        LabelP3.Text = dvOrder(2).Item("Nom")
                        LabelP4.Text = dvOrder(3).Item("Nom")
                        LabelP5.Text = dvOrder(4).Item("Nom")
                        LabelP6.Text = dvOrder(5).Item("Nom")
                        LabelP7.Text = dvOrder(6).Item("Nom")
                        LabelP8.Text = dvOrder(7).Item("Nom")
                        LabelP9.Text = dvOrder(8).Item("Nom")
                        LabelP10.Text = dvOrder(9).Item("Nom")
                        LabelP11.Text = dvOrder(10).Item("Nom")

                End Select

                ' Only rows 1 to 10 are placed. The goalkeeper marker and LabelGK keep the
                ' location they already have, and row 0's PT3 coordinates are never read.
                C10 = Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionX_PT3")
                ' The X coordinate is stretched linearly, with 2.7211538461538463 equal to
                ' 283/104. For example, C10 = 104 gives 283 - 10 = 273. Assigning the Double to an
                ' Integer rounds to the nearest value, with halves going to the even neighbour.
                M10 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(1).Item("PlayerPositionY_PT3")
                ' Y is inverted so that larger stored values sit higher on the pitch, with
                ' 7.604166666666667 equal to 365/48. For example, C11 = 0 gives 355, C11 = 12
                ' gives 365 - 91.25 - 10 = 263.75, rounded to 264, and C11 = 48 gives -10.
                M11 = (365 - 7.604166666666667 * C11 - 10)
                ' The marker's top-left corner is placed at the scaled point. The -10 in both
                ' formulas moves the marker up and to the left of the raw scaled point.
                LabelControl_P2.Location = New Point(M10, M11)
                ' The name label is placed 15 pixels to the left of the marker and 22 pixels below
                ' it, so it sits under the number. Changing the marker size means changing these
                ' offsets too.
                LabelP2.Location = New Point(M10 - 10 - 5, M11 + 22)

                ' Row 2 feeds P3 through the same two formulas, using M00 and M01 instead of M10
                ' and M11. Each later block, up to P7, uses the next pair of M variables.
                C10 = Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionX_PT3")
                M00 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(2).Item("PlayerPositionY_PT3")
                M01 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P3.Location = New Point(M00, M01)
                LabelP3.Location = New Point(M00 - 10 - 5, M01 + 22)

                C10 = Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionX_PT3")
                M02 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(3).Item("PlayerPositionY_PT3")
                M03 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P4.Location = New Point(M02, M03)
                LabelP4.Location = New Point(M02 - 10 - 5, M03 + 22)

                C10 = Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionX_PT3")
                M04 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(4).Item("PlayerPositionY_PT3")
                M05 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P5.Location = New Point(M04, M05)
                LabelP5.Location = New Point(M04 - 10 - 5, M05 + 22)

                C10 = Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionX_PT3")
                M06 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(5).Item("PlayerPositionY_PT3")
                M07 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P6.Location = New Point(M06, M07)
                LabelP6.Location = New Point(M06 - 10 - 5, M07 + 22)

                C10 = Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionX_PT3")
                M08 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(6).Item("PlayerPositionY_PT3")
                M09 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P7.Location = New Point(M08, M09)
                LabelP7.Location = New Point(M08 - 10 - 5, M09 + 22)

                ' From P8 onward the blocks reuse M10 and M11. This works because each location is
                ' set right after the pair is computed.
                C10 = Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionX_PT3")
                M10 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(7).Item("PlayerPositionY_PT3")
                M11 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P8.Location = New Point(M10, M11)
                LabelP8.Location = New Point(M10 - 10 - 5, M11 + 22)

                C10 = Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionX_PT3")
                M10 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(8).Item("PlayerPositionY_PT3")
                M11 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P9.Location = New Point(M10, M11)
                LabelP9.Location = New Point(M10 - 10 - 5, M11 + 22)

                C10 = Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionX_PT3")
                M10 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(9).Item("PlayerPositionY_PT3")
                M11 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P10.Location = New Point(M10, M11)
                LabelP10.Location = New Point(M10 - 10 - 5, M11 + 22)

                ' Row 10 is the last formation row read. If TableFormationTmp_2013 has fewer rows,
                ' the loop stops with an exception at the first missing row, and the players
                ' already moved keep their new positions.
                C10 = Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionX_PT3")
                M10 = (2.7211538461538463 * C10 - 10)
                C11 = Main_Form.TableFormationTmp_2013.Rows(10).Item("PlayerPositionY_PT3")
                M11 = (365 - 7.604166666666667 * C11 - 10)
                LabelControl_P11.Location = New Point(M10, M11)
                LabelP11.Location = New Point(M10 - 10 - 5, M11 + 22)

            Catch ex As Exception
                ' Any failure inside the Try is shown only as its message text; the method then
                ' returns normally with whatever texts and positions were already applied. This
                ' covers a missing row, a DBNull that cannot become a String or an Integer, or an
                ' unset dvOrder.
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub


End Class
