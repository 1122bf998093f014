' Draws one team's starting eleven on the formation panel of Teams_2013_Form, using the coordinate
' columns suffixed PT4. A single routine finds the team's formation row and marks the captain's
' slot by giving it a different icon. It then writes shirt numbers and names into eleven pairs of
' labels and moves the ten outfield pairs to screen points scaled from stored pitch coordinates.
' Team and formation rows come from tables held on Main_Form. Numbers and names come from
' TableFormationTmp_2013 or dvOrder, depending on the global edit mode, while coordinates are
' always read from TableFormationTmp_2013, so those sources must already hold the selected team's
' players when this runs.
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports PES2013Lib
Imports System
Imports System.Math
Imports PROEVOEditeur2013.Parametres_Generaux
Imports PROEVOEditeur2013.clubs_functions_2013

Partial Public Class Teams_2013_Form

    ''' <summary>
    ''' SI4 is a row position in Main_Form.Table_Teams_2013, not a team ID; the ID is read from that
    ''' row. Nothing is returned: the result is the state of the LabelControl_* controls (number and
    ''' icon) and the Label* controls (name). The goalkeeper's number, name and icon are set, but
    ''' its Location is never changed here, so it keeps wherever it already is.
    ''' </summary>
    Private Sub AfficherPositionJoueur_PT4(ByVal SI4 As Integer)
        Dim ID_Team As Integer
        Dim Index_Formation As Integer


        ' SI4 must be a valid row position in the table's current row order. The ID cell is
        ' converted to Integer on assignment.
        ID_Team = Main_Form.Table_Teams_2013.Rows(SI4)("ID")

        ' Find_Index_Formation runs twice, once for this test and once for the value. An empty
        ' result skips the whole routine, leaving the previously shown team's icons, numbers,
        ' names and positions on screen.
        If Find_Index_Formation(ID_Team) <> "" Then

            ' The result is converted to Integer and used as a row index into
            ' Table_Formations_2013. This conversion and the team lookup above sit outside the
            ' Try, so a failure here reaches the caller instead of the message box below.
            Index_Formation = Find_Index_Formation(ID_Team)

            ' X5–X14 and Y5–Y14 first hold the raw stored coordinates of rows 1 to 10, and X1–X10
            ' and Y1–Y10 receive the pixel positions of slots P2 to P11. X5–X10 and Y5–Y10 play
            ' both roles, and each raw value is used before the same variable is overwritten with
            ' a later slot's pixels, so the positioning blocks must keep their order.
            Dim X1, Y1, X2, Y2, X3, Y3, X4, Y4, X5, Y5, X6, Y6, X7, Y7, X8, Y8, X9, Y9, X10, Y10, X11, Y11, X12, Y12, X13, Y13, X14, Y14 As Integer


            ' Only the goalkeeper label is ever given hover and pressed images, in case 0. They
            ' are cleared first so the captain highlight does not stay on the goalkeeper after the
            ' captain moves to another slot.
            LabelControl_GK.Appearance.HoverImage = Nothing
            LabelControl_GK.Appearance.PressedImage = Nothing
            ' Cap is the captain's slot: 0 is the goalkeeper and n (1 to 10) is label P(n+1). For
            ' example, Cap = 3 gives P4 the Form_icon0_Cap image. Each case resets the other ten
            ' slots to Form_icon0, so one captain icon shows. There is no Case Else, so any other
            ' value leaves all eleven images as the last call set them, with only the goalkeeper's
            ' hover and pressed images cleared.
            Select Case Main_Form.Table_Formations_2013.Rows(Index_Formation)("Cap")

                ' Outfield captains get no hover or pressed image in any case, so only a
                ' goalkeeper captain changes look when hovered or pressed.
                Case Is = 0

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

                ' Cases 1 to 10 share one pattern: slot P(Cap+1) gets the captain icon and every
                ' other slot, the goalkeeper included, gets the plain icon.
                Case Is = 1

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

                Case Is = 2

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

                Case Is = 3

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

                Case Is = 4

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

                Case Is = 5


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

                Case Is = 6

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

                Case Is = 7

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

                Case Is = 8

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

                Case Is = 9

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

                Case Is = 10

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

            '---------------------------------------------------------------------------------------------

            Try
                ' Everything from here to the last position is inside one Try whose Catch
                ' reports the error. The update stops at the first failure, such as fewer than 11
                ' rows, a DBNull number or name (which VB cannot convert to String), or a
                ' coordinate that is not numeric. Labels and positions set before that point stay
                ' as they are.
                Select Case (Parametres_Generaux.EDIT_MODE)

                    ' DB_MODE and KITSERVER_MODE run identical code: row 0 fills the goalkeeper
                    ' and row n fills P(n+1). Any EDIT_MODE value not listed leaves numbers and
                    ' names untouched and goes straight on to positioning.
                    Case "DB_MODE"


                        LabelControl_GK.Text = Main_Form.TableFormationTmp_2013.Rows(0)("N°")
                        LabelControl_P2.Text = Main_Form.TableFormationTmp_2013.Rows(1)("N°")
                        LabelControl_P3.Text = Main_Form.TableFormationTmp_2013.Rows(2)("N°")
                        LabelControl_P4.Text = Main_Form.TableFormationTmp_2013.Rows(3)("N°")
                        LabelControl_P5.Text = Main_Form.TableFormationTmp_2013.Rows(4)("N°")
                        LabelControl_P6.Text = Main_Form.TableFormationTmp_2013.Rows(5)("N°")
                        LabelControl_P7.Text = Main_Form.TableFormationTmp_2013.Rows(6)("N°")
                        LabelControl_P8.Text = Main_Form.TableFormationTmp_2013.Rows(7)("N°")
                        LabelControl_P9.Text = Main_Form.TableFormationTmp_2013.Rows(8)("N°")
                        LabelControl_P10.Text = Main_Form.TableFormationTmp_2013.Rows(9)("N°")
                        LabelControl_P11.Text = Main_Form.TableFormationTmp_2013.Rows(10)("N°")

                        ' Names go into the separate Label* controls, while LabelControl_* carries
                        ' the number and the icon. Both controls of a slot are moved together
                        ' below.
                        LabelGK.Text = Main_Form.TableFormationTmp_2013.Rows(0)("Nom")
                        LabelP2.Text = Main_Form.TableFormationTmp_2013.Rows(1)("Nom")
                        LabelP3.Text = Main_Form.TableFormationTmp_2013.Rows(2)("Nom")
                        LabelP4.Text = Main_Form.TableFormationTmp_2013.Rows(3)("Nom")
                        LabelP5.Text = Main_Form.TableFormationTmp_2013.Rows(4)("Nom")
                        LabelP6.Text = Main_Form.TableFormationTmp_2013.Rows(5)("Nom")
                        LabelP7.Text = Main_Form.TableFormationTmp_2013.Rows(6)("Nom")
                        LabelP8.Text = Main_Form.TableFormationTmp_2013.Rows(7)("Nom")
                        LabelP9.Text = Main_Form.TableFormationTmp_2013.Rows(8)("Nom")
                        LabelP10.Text = Main_Form.TableFormationTmp_2013.Rows(9)("Nom")
                        LabelP11.Text = Main_Form.TableFormationTmp_2013.Rows(10)("Nom")

                    Case "KITSERVER_MODE"

                        LabelControl_GK.Text = Main_Form.TableFormationTmp_2013.Rows(0)("N°")
                        LabelControl_P2.Text = Main_Form.TableFormationTmp_2013.Rows(1)("N°")
                        LabelControl_P3.Text = Main_Form.TableFormationTmp_2013.Rows(2)("N°")
                        LabelControl_P4.Text = Main_Form.TableFormationTmp_2013.Rows(3)("N°")
                        LabelControl_P5.Text = Main_Form.TableFormationTmp_2013.Rows(4)("N°")
                        LabelControl_P6.Text = Main_Form.TableFormationTmp_2013.Rows(5)("N°")
                        LabelControl_P7.Text = Main_Form.TableFormationTmp_2013.Rows(6)("N°")
                        LabelControl_P8.Text = Main_Form.TableFormationTmp_2013.Rows(7)("N°")
                        LabelControl_P9.Text = Main_Form.TableFormationTmp_2013.Rows(8)("N°")
                        LabelControl_P10.Text = Main_Form.TableFormationTmp_2013.Rows(9)("N°")
                        LabelControl_P11.Text = Main_Form.TableFormationTmp_2013.Rows(10)("N°")

                        LabelGK.Text = Main_Form.TableFormationTmp_2013.Rows(0)("Nom")
                        LabelP2.Text = Main_Form.TableFormationTmp_2013.Rows(1)("Nom")
                        LabelP3.Text = Main_Form.TableFormationTmp_2013.Rows(2)("Nom")
                        LabelP4.Text = Main_Form.TableFormationTmp_2013.Rows(3)("Nom")
                        LabelP5.Text = Main_Form.TableFormationTmp_2013.Rows(4)("Nom")
                        LabelP6.Text = Main_Form.TableFormationTmp_2013.Rows(5)("Nom")
                        LabelP7.Text = Main_Form.TableFormationTmp_2013.Rows(6)("Nom")
                        LabelP8.Text = Main_Form.TableFormationTmp_2013.Rows(7)("Nom")
                        LabelP9.Text = Main_Form.TableFormationTmp_2013.Rows(8)("Nom")
                        LabelP10.Text = Main_Form.TableFormationTmp_2013.Rows(9)("Nom")
                        LabelP11.Text = Main_Form.TableFormationTmp_2013.Rows(10)("Nom")

                    ' The OF modes take numbers and names from dvOrder by position instead.
                    ' Coordinates below still come from TableFormationTmp_2013, so in these modes
                    ' a slot's name and its location come from different sources, paired only by
                    ' index.
                    Case "OF_MODE", "OF_KITSERVER_MODE"

                        LabelControl_GK.Text = dvOrder(0)("N°")
                        LabelControl_P2.Text = dvOrder(1)("N°")
                        LabelControl_P3.Text = dvOrder(2)("N°")
                        LabelControl_P4.Text = dvOrder(3)("N°")
                        LabelControl_P5.Text = dvOrder(4)("N°")
                        LabelControl_P6.Text = dvOrder(5)("N°")
                        LabelControl_P7.Text = dvOrder(6)("N°")
                        LabelControl_P8.Text = dvOrder(7)("N°")
                        LabelControl_P9.Text = dvOrder(8)("N°")
                        LabelControl_P10.Text = dvOrder(9)("N°")
                        LabelControl_P11.Text = dvOrder(10)("N°")

                        LabelGK.Text = dvOrder(0)("Nom")
                        LabelP2.Text = dvOrder(1)("Nom")
                        LabelP3.Text = dvOrder(2)("Nom")
                        LabelP4.Text = dvOrder(3)("Nom")
                        LabelP5.Text = dvOrder(4)("Nom")
                        LabelP6.Text = dvOrder(5)("Nom")
                        LabelP7.Text = dvOrder(6)("Nom")
                        LabelP8.Text = dvOrder(7)("Nom")
                        LabelP9.Text = dvOrder(8)("Nom")
                        LabelP10.Text = dvOrder(9)("Nom")
                        LabelP11.Text = dvOrder(10)("Nom")

                End Select

                ' Positioning starts at row 1 (slot P2); row 0 is never moved. Stored X is scaled
                ' by 566/208, so 208 stored units span 566 pixels. Stored Y is scaled by 365/48,
                ' so 48 units span 365 pixels.
                X5 = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT4")
                ' The stored value is rounded to Integer when read into X5. The / is
                ' floating-point division, and the result is rounded again on assignment. Example:
                ' X = 104 gives 566/208*104 = 283, minus 10 = 273; X = 0 gives -10 and X = 208
                ' gives 556.
                X1 = 566 / 208 * X5 - 10

                Y5 = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT4")

                ' Y is flipped, so a larger stored Y is higher on screen: Y = 0 gives 355 and Y =
                ' 48 gives -10. Example: Y = 24 gives 365 - 182.5 - 10 = 172.5, which VB's Integer
                ' conversion rounds to the even neighbour, 172.
                Y1 = 365 - (365 / 48 * Y5) - 10

                ' Location is in pixels relative to the label's parent container, so a negative
                ' result places part of the label outside it.
                LabelControl_P2.Location = New Point(X1, Y1)

                ' The name label sits 15 pixels left of and 22 below its number control. For
                ' example, (273, 172) puts the name at (258, 194). Every block repeats these
                ' offsets, so a change must be made in all ten.
                LabelP2.Location = New Point(X1 - 15, Y1 + 22)

                '-------------------------------------------------------------------------------

                X6 = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT4")
                ' Each following block repeats the same two formulas for the next row. The pixel
                ' variable's number trails the raw one by four (raw X6 feeds pixel X2).
                X2 = 566 / 208 * X6 - 10

                Y6 = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT4")
                Y2 = 365 - (365 / 48 * Y6) - 10

                LabelControl_P3.Location = New Point(X2, Y2)

                LabelP3.Location = New Point(X2 - 15, Y2 + 22)

                '-------------------------------------------------------------------------------

                X7 = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT4")
                X3 = 566 / 208 * X7 - 10

                Y7 = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT4")
                Y3 = 365 - (365 / 48 * Y7) - 10

                LabelControl_P4.Location = New Point(X3, Y3)

                LabelP4.Location = New Point(X3 - 15, Y3 + 22)

                '-------------------------------------------------------------------------------

                X8 = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT4")
                X4 = 566 / 208 * X8 - 10

                Y8 = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT4")
                Y4 = 365 - (365 / 48 * Y8) - 10

                LabelControl_P5.Location = New Point(X4, Y4)

                LabelP5.Location = New Point(X4 - 15, Y4 + 22)

                '-------------------------------------------------------------------------------

                X9 = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT4")
                ' X5 and Y5 are overwritten here with P6's pixel position. Their raw row-1 values
                ' were already used by the first block, which is why that block must run before
                ' this one.
                X5 = 566 / 208 * X9 - 10

                Y9 = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT4")
                Y5 = 365 - (365 / 48 * Y9) - 10

                LabelControl_P6.Location = New Point(X5, Y5)

                LabelP6.Location = New Point(X5 - 15, Y5 + 22)

                '-------------------------------------------------------------------------------

                X10 = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT4")
                X6 = 566 / 208 * X10 - 10

                Y10 = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT4")
                Y6 = 365 - (365 / 48 * Y10) - 10

                LabelControl_P7.Location = New Point(X6, Y6)

                LabelP7.Location = New Point(X6 - 15, Y6 + 22)

                '-------------------------------------------------------------------------------

                X11 = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT4")
                X7 = 566 / 208 * X11 - 10

                Y11 = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT4")
                Y7 = 365 - (365 / 48 * Y11) - 10

                LabelControl_P8.Location = New Point(X7, Y7)

                LabelP8.Location = New Point(X7 - 15, Y7 + 22)

                '-------------------------------------------------------------------------------

                X12 = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT4")
                X8 = 566 / 208 * X12 - 10

                Y12 = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT4")
                Y8 = 365 - (365 / 48 * Y12) - 10

                LabelControl_P9.Location = New Point(X8, Y8)

                LabelP9.Location = New Point(X8 - 15, Y8 + 22)

                '-------------------------------------------------------------------------------

                X13 = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT4")
                X9 = 566 / 208 * X13 - 10

                Y13 = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT4")
                Y9 = 365 - (365 / 48 * Y13) - 10

                LabelControl_P10.Location = New Point(X9, Y9)

                LabelP10.Location = New Point(X9 - 15, Y9 + 22)

                '-------------------------------------------------------------------------------

                X14 = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT4")
                ' Row 10 is the last row read. A stored value large enough that the scaled result
                ' leaves Integer range raises an OverflowException on assignment, which the Catch
                ' reports.
                X10 = 566 / 208 * X14 - 10

                Y14 = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT4")
                Y10 = 365 - (365 / 48 * Y14) - 10

                LabelControl_P11.Location = New Point(X10, Y10)

                ' This is the last move. If no exception occurs, all ten outfield slots now match
                ' rows 1 to 10.
                LabelP11.Location = New Point(X10 - 15, Y10 + 22)

            Catch ex As Exception
                ' Only the exception text is shown, with no sign of which slot failed. The routine
                ' then returns normally through End If.
                MessageBox.Show(ex.Message)
            End Try


        End If
    End Sub


End Class
