' Draws a team's starting eleven on the form's pitch: from one row of Main_Form.Table_Teams_2013
' it finds the team's formation record, marks the captain, fills each slot's number and name
' labels, and moves the ten outfield slots to pixel points computed from the stored
' PlayerPositionX_PT1 and PlayerPositionY_PT1 values. Slot order is fixed everywhere: index 0 is
' the goalkeeper and indexes 1 to 10 map to P2 to P11, for the Cap value, the table rows and the
' dvOrder items alike. Texts come from TableFormationTmp_2013 or from dvOrder, depending on
' EDIT_MODE, while positions always come from TableFormationTmp_2013, so both must already hold
' the team's players when this runs. Failures while reading player data end in a message box;
' failures in the team and formation lookups are not caught here.
Partial Public Class Teams_2013_Form
   Inherits System.Windows.Forms.Form

#Region "Modifier Formation"
   ''' <summary>
   ''' SI4 is a row index into Main_Form.Table_Teams_2013, not a team ID. The team's ID is read from
   ''' that row and used to locate the formation record. The method returns nothing and acts only on
   ''' the form's labels.
   ''' </summary>
   Private Sub AfficherPositionJoueur_PT1(ByVal SI4 As Integer)
      ' An out-of-range SI4 or a missing ID column throws here, outside the Try block below, so
      ' the exception goes to the caller rather than to the message box.
      Dim IDequipe As Integer = Main_Form.Table_Teams_2013.Rows(SI4)("ID")

      ' When the lookup returns an empty string, the whole method does nothing, and every label
      ' keeps the previous team's captain mark, texts and positions.
      If (Find_Index_Formation(IDequipe) <> "") Then
         ' The lookup is called a second time rather than reused, and its result is converted to
         ' an Integer row index into Main_Form.Table_Formations_2013. A result that cannot convert
         ' throws here, outside the Try.
         Dim indFormation As Integer = Find_Index_Formation(IDequipe)
         ' CapRow is inferred as Object because a DataRow cell is Object, so each CapRow = n test
         ' below is decided at run time by converting the cell value. For example, a stored 3
         ' selects the branch that gives LabelControl_P4 the captain icon.
         Dim CapRow = Main_Form.Table_Formations_2013.Rows(indFormation)("Cap")
         ' Pixel coordinates exist only for slots P2 to P11. The goalkeeper labels are never moved
         ' by this method, so they keep whatever location they already had.
         Dim x2, y2, x3, y3, x4, y4, x5, y5, x6, y6, x7, y7, x8, y8, x9, y9 As Int32
         Dim x10, y10, x11, y11 As Int32

         ' Cap holds the captain's row index, 0 for the goalkeeper through 10 for P11, in the same
         ' row order the labels below use. Every branch sets all eleven images, so the previous
         ' team's captain mark is cleared. A value outside 0 to 10 matches no branch and leaves
         ' every main image as it was.
         LabelControl_GK.Appearance.HoverImage = Nothing
         LabelControl_GK.Appearance.PressedImage = Nothing
         ' Only this branch sets hover and pressed images, so the two Nothing assignments just
         ' above are what remove the selected-captain variants once the captain is someone else.
         ' The other ten labels' hover and pressed images are never changed here.
         If CapRow = 0 Then
            ' The goalkeeper label is the only one that gets separate selected-captain images for
            ' hover and press, on top of its captain icon.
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
         ElseIf CapRow = 1 Then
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
         ElseIf CapRow = 2 Then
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
         ElseIf CapRow = 3 Then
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
         ElseIf CapRow = 4 Then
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
         ElseIf CapRow = 5 Then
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
         ElseIf CapRow = 6 Then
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
         ElseIf CapRow = 7 Then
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
         ElseIf CapRow = 8 Then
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
         ElseIf CapRow = 9 Then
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
         ElseIf CapRow = 10 Then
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
         End If

         ' The Catch reports every failure in this block to the user, such as fewer than 11 rows in the
         ' table or view, a DBNull cell or a failed conversion. Updating stops at the failing
         ' line, so earlier labels show the new team while later ones keep what they showed
         ' before.
         Try
            Select Case EDIT_MODE
               ' DB_MODE and KITSERVER_MODE read the same data, row by row from
               ' TableFormationTmp_2013, with row index equal to slot index. An EDIT_MODE that no
               ' Case names leaves every number and name label unchanged, but the positions below
               ' are still moved.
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

                  ' Name labels use the same row index as the number labels above, so each slot's
                  ' number and name come from one row.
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
               ' Both OF modes take texts from dvOrder by position in the view, not from
               ' TableFormationTmp_2013. The coordinates below still come from
               ' TableFormationTmp_2013 rows, so a label shows its player at that player's place
               ' only when dvOrder item n and table row n hold the same player.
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

            ' Positions are read from TableFormationTmp_2013 in every mode. Assigning the cell to
            ' an Int32 converts it first, so a fractional stored value is rounded before scaling,
            ' not after.
            x2 = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionX_PT1")
            ' Scales the stored X to a pixel X and shifts it 10 pixels left. A stored 104 gives
            ' 2.7211538461538463 * 104 - 10 = 273, and a stored 0 gives -10. CInt rounds the
            ' product to the nearest integer.
            x2 = CInt(2.7211538461538463 * x2 - 10)
            y2 = Main_Form.TableFormationTmp_2013.Rows(1)("PlayerPositionY_PT1")
            ' The Y axis is flipped: a larger stored Y gives a smaller pixel Y, higher on the
            ' form. A stored 12 gives 365 - 91.25 - 10 = 263.75, rounded to 264, and a stored 0
            ' gives 355.
            y2 = CInt(365 - 7.604166666666667 * y2 - 10)
            ' Sets the number label's top-left corner. The name label is placed from these same
            ' coordinates, so the two always move together.
            LabelControl_P2.Location = New Point(x2, y2)
            ' The name label goes 15 pixels left of and 22 pixels below the number label. With
            ' stored values of 104 and 12, P2's number sits at (273, 264) and its name at (258,
            ' 286).
            LabelP2.Location = New Point(x2 - 15, y2 + 22)

            ' Each block from here on repeats the P2 steps for the next row: row n drives
            ' LabelControl_P(n+1) and LabelP(n+1), with the same scale, flip and name offset.
            x3 = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionX_PT1")
            x3 = CInt(2.7211538461538463 * x3 - 10)
            y3 = Main_Form.TableFormationTmp_2013.Rows(2)("PlayerPositionY_PT1")
            y3 = CInt(365 - 7.604166666666667 * y3 - 10)
            LabelControl_P3.Location = New Point(x3, y3)
            LabelP3.Location = New Point(x3 - 15, y3 + 22)

            x4 = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionX_PT1")
            x4 = CInt(2.7211538461538463 * x4 - 10)
            y4 = Main_Form.TableFormationTmp_2013.Rows(3)("PlayerPositionY_PT1")
            y4 = CInt(365 - 7.604166666666667 * y4 - 10)
            LabelControl_P4.Location = New Point(x4, y4)
            LabelP4.Location = New Point(x4 - 15, y4 + 22)

            x5 = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionX_PT1")
            x5 = CInt(2.7211538461538463 * x5 - 10)
            y5 = Main_Form.TableFormationTmp_2013.Rows(4)("PlayerPositionY_PT1")
            y5 = CInt(365 - 7.604166666666667 * y5 - 10)
            LabelControl_P5.Location = New Point(x5, y5)
            LabelP5.Location = New Point(x5 - 15, y5 + 22)

            x6 = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionX_PT1")
            x6 = CInt(2.7211538461538463 * x6 - 10)
            y6 = Main_Form.TableFormationTmp_2013.Rows(5)("PlayerPositionY_PT1")
            y6 = CInt(365 - 7.604166666666667 * y6 - 10)
            LabelControl_P6.Location = New Point(x6, y6)
            LabelP6.Location = New Point(x6 - 15, y6 + 22)

            x7 = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionX_PT1")
            x7 = CInt(2.7211538461538463 * x7 - 10)
            y7 = Main_Form.TableFormationTmp_2013.Rows(6)("PlayerPositionY_PT1")
            y7 = CInt(365 - 7.604166666666667 * y7 - 10)
            LabelControl_P7.Location = New Point(x7, y7)
            LabelP7.Location = New Point(x7 - 15, y7 + 22)

            x8 = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionX_PT1")
            x8 = CInt(2.7211538461538463 * x8 - 10)
            y8 = Main_Form.TableFormationTmp_2013.Rows(7)("PlayerPositionY_PT1")
            y8 = CInt(365 - 7.604166666666667 * y8 - 10)
            LabelControl_P8.Location = New Point(x8, y8)
            LabelP8.Location = New Point(x8 - 15, y8 + 22)

            x9 = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionX_PT1")
            x9 = CInt(2.7211538461538463 * x9 - 10)
            y9 = Main_Form.TableFormationTmp_2013.Rows(8)("PlayerPositionY_PT1")
            y9 = CInt(365 - 7.604166666666667 * y9 - 10)
            LabelControl_P9.Location = New Point(x9, y9)
            LabelP9.Location = New Point(x9 - 15, y9 + 22)

            x10 = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionX_PT1")
            x10 = CInt(2.7211538461538463 * x10 - 10)
            y10 = Main_Form.TableFormationTmp_2013.Rows(9)("PlayerPositionY_PT1")
            y10 = CInt(365 - 7.604166666666667 * y10 - 10)
            LabelControl_P10.Location = New Point(x10, y10)
            LabelP10.Location = New Point(x10 - 15, y10 + 22)

            ' Row 10 drives the last slot, P11. Row 0, the goalkeeper, is read for its texts only
            ' and never for coordinates.
            x11 = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionX_PT1")
            x11 = CInt(2.7211538461538463 * x11 - 10)
            y11 = Main_Form.TableFormationTmp_2013.Rows(10)("PlayerPositionY_PT1")
            y11 = CInt(365 - 7.604166666666667 * y11 - 10)
            LabelControl_P11.Location = New Point(x11, y11)
            LabelP11.Location = New Point(x11 - 15, y11 + 22)
         Catch ex As Exception
            ' Shows only the exception's message, without its type or stack. Nothing is rethrown,
            ' so the caller cannot tell that the update stopped early.
            System.Windows.Forms.MessageBox.Show(ex.Message)
         End Try

      End If
   End Sub
#End Region

End Class
