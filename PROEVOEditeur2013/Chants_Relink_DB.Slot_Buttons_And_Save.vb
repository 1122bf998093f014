Partial Public Class Chants_Relink_DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' OK only closes the dialog. Slot values reach the chants table only through BtnSave_Chants.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is set before Close so that the caller of ShowDialog receives OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' Setting DialogResult on a form shown with ShowDialog already ends the modal loop, so the
        ' Close that follows matters when the form was shown with Show, where DialogResult alone
        ' does not dismiss it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel does not undo a save already made with BtnSave_Chants, because those writes go
    ''' straight into the team's row.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel is the only signal this handler gives the caller to ignore the dialog. Values
        ' typed into the slot controls stay in the controls and are not copied anywhere by this
        ' button.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        ' Close mirrors OK_Button_Click, so both buttons dismiss the form the same way and differ
        ' only in the result the caller reads.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the active slots contiguous from slot 0. A count of N enables slots 0 to N-1, then
    ''' zeroes and disables slots N to 8. For example, 3 enables slots 0, 1 and 2, and clears and
    ''' disables slots 3 to 8. Lowering the count loses the zeroed chant numbers, and raising it
    ''' again does not bring them back.
    ''' </summary>
    Private Sub NumericUpDown_Nb_Slots_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Nb_Slots.ValueChanged
        ' The value is a Decimal. Anything outside 0 to 9 matches no Case, and then no slot is
        ' changed.
        Select Case NumericUpDown_Nb_Slots.Value
            ' No slot is active, so every chant number is zeroed and every slot control is
            ' disabled.
            Case 0
                ' Assigning 0 to Value throws ArgumentOutOfRangeException if a slot's Minimum is
                ' above 0, so every slot control must allow 0.
                Me.NumericUpDown_Chants_Slot_0.Value = 0
                ' Each slot control whose value actually changes raises its own ValueChanged
                ' event. Assigning the 0 a slot already holds raises none.
                Me.NumericUpDown_Chants_Slot_1.Value = 0
                Me.NumericUpDown_Chants_Slot_2.Value = 0
                Me.NumericUpDown_Chants_Slot_3.Value = 0
                Me.NumericUpDown_Chants_Slot_4.Value = 0
                Me.NumericUpDown_Chants_Slot_5.Value = 0
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                ' A disabled NumericUpDown still holds a readable Value, and BtnSave_Chants reads
                ' Value without checking Enabled. So it is the zeroing above, not the disabling,
                ' that keeps inactive slots at 0 in the saved row.
                Me.NumericUpDown_Chants_Slot_0.Enabled = False
                Me.NumericUpDown_Chants_Slot_1.Enabled = False
                Me.NumericUpDown_Chants_Slot_2.Enabled = False
                Me.NumericUpDown_Chants_Slot_3.Enabled = False
                Me.NumericUpDown_Chants_Slot_4.Enabled = False
                Me.NumericUpDown_Chants_Slot_5.Enabled = False
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                ' Image combo boxes are only disabled, never reset, so a slot switched off keeps
                ' its earlier image choice and BtnSave_Chants still writes that choice to the row.
                Me.ComboBox_Chants_Slot_0.Enabled = False
                Me.ComboBox_Chants_Slot_1.Enabled = False
                Me.ComboBox_Chants_Slot_2.Enabled = False
                Me.ComboBox_Chants_Slot_3.Enabled = False
                Me.ComboBox_Chants_Slot_4.Enabled = False
                Me.ComboBox_Chants_Slot_5.Enabled = False
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Case 1 leaves one active slot. For example, lowering the count from 4 to 1 clears
            ' the chant numbers that slots 1, 2 and 3 held, and assigns 0 again to slots 4 to 8.
            Case 1
                ' Slot 0 keeps its chant number. Only slots at or above the new count are zeroed.
                Me.NumericUpDown_Chants_Slot_1.Value = 0
                Me.NumericUpDown_Chants_Slot_2.Value = 0
                Me.NumericUpDown_Chants_Slot_3.Value = 0
                Me.NumericUpDown_Chants_Slot_4.Value = 0
                Me.NumericUpDown_Chants_Slot_5.Value = 0
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                ' Slot 0 is enabled here rather than assumed, because the count may be rising from
                ' 0, and the Case 0 branch disabled every slot.
                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = False
                Me.NumericUpDown_Chants_Slot_2.Enabled = False
                Me.NumericUpDown_Chants_Slot_3.Enabled = False
                Me.NumericUpDown_Chants_Slot_4.Enabled = False
                Me.NumericUpDown_Chants_Slot_5.Enabled = False
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                ' Every branch gives each slot's combo box the same Enabled state as its number
                ' control, so the two always switch on and off as a pair.
                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = False
                Me.ComboBox_Chants_Slot_2.Enabled = False
                Me.ComboBox_Chants_Slot_3.Enabled = False
                Me.ComboBox_Chants_Slot_4.Enabled = False
                Me.ComboBox_Chants_Slot_5.Enabled = False
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Each Case N zeroes exactly 9 - N slots, from slot N to slot 8. Here that is seven
            ' slots, 2 to 8, while slots 0 and 1 keep whatever numbers they had.
            Case 2
                Me.NumericUpDown_Chants_Slot_2.Value = 0
                Me.NumericUpDown_Chants_Slot_3.Value = 0
                Me.NumericUpDown_Chants_Slot_4.Value = 0
                Me.NumericUpDown_Chants_Slot_5.Value = 0
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                ' Enabling does not touch Value. A slot that comes back into range therefore shows
                ' whatever it last held, which is 0 if an earlier, lower count cleared it.
                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = False
                Me.NumericUpDown_Chants_Slot_3.Enabled = False
                Me.NumericUpDown_Chants_Slot_4.Enabled = False
                Me.NumericUpDown_Chants_Slot_5.Enabled = False
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                ' Within a branch the order of these assignments does not matter, since none of
                ' them reads another control's state.
                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = False
                Me.ComboBox_Chants_Slot_3.Enabled = False
                Me.ComboBox_Chants_Slot_4.Enabled = False
                Me.ComboBox_Chants_Slot_5.Enabled = False
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Moving the count straight from 9 to 3, for example by typing it, runs only this
            ' branch. It zeroes slots 3 to 8 in one pass, and the branches for the counts 8 down
            ' to 4 never run.
            Case 3
                Me.NumericUpDown_Chants_Slot_3.Value = 0
                Me.NumericUpDown_Chants_Slot_4.Value = 0
                Me.NumericUpDown_Chants_Slot_5.Value = 0
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                ' Every branch writes out the full enable list instead of flipping only the slot
                ' at the boundary. So the resulting state depends only on the new count, not on
                ' the count it came from.
                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = False
                Me.NumericUpDown_Chants_Slot_4.Enabled = False
                Me.NumericUpDown_Chants_Slot_5.Enabled = False
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = False
                Me.ComboBox_Chants_Slot_4.Enabled = False
                Me.ComboBox_Chants_Slot_5.Enabled = False
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Case 4 leaves slots 0 to 3 editable with their values intact. Slots 4 to 8 are
            ' cleared and locked.
            Case 4
                Me.NumericUpDown_Chants_Slot_4.Value = 0
                Me.NumericUpDown_Chants_Slot_5.Value = 0
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = True
                Me.NumericUpDown_Chants_Slot_4.Enabled = False
                Me.NumericUpDown_Chants_Slot_5.Enabled = False
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = True
                Me.ComboBox_Chants_Slot_4.Enabled = False
                Me.ComboBox_Chants_Slot_5.Enabled = False
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Case 5 keeps the five lower slots active. Lowering from 7 to 5 clears the numbers
            ' that slots 5 and 6 held, and slots 7 and 8 get 0 again whatever they contained.
            Case 5
                Me.NumericUpDown_Chants_Slot_5.Value = 0
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = True
                Me.NumericUpDown_Chants_Slot_4.Enabled = True
                Me.NumericUpDown_Chants_Slot_5.Enabled = False
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = True
                Me.ComboBox_Chants_Slot_4.Enabled = True
                Me.ComboBox_Chants_Slot_5.Enabled = False
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Case 6 leaves three slots above the count, so three values are reset and three
            ' controls of each kind are disabled.
            Case 6
                Me.NumericUpDown_Chants_Slot_6.Value = 0
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = True
                Me.NumericUpDown_Chants_Slot_4.Enabled = True
                Me.NumericUpDown_Chants_Slot_5.Enabled = True
                Me.NumericUpDown_Chants_Slot_6.Enabled = False
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = True
                Me.ComboBox_Chants_Slot_4.Enabled = True
                Me.ComboBox_Chants_Slot_5.Enabled = True
                Me.ComboBox_Chants_Slot_6.Enabled = False
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Case 7 clears only slots 7 and 8. Both controls are disabled from here on, so the
            ' user cannot put a number back into them until the count rises again.
            Case 7
                Me.NumericUpDown_Chants_Slot_7.Value = 0
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = True
                Me.NumericUpDown_Chants_Slot_4.Enabled = True
                Me.NumericUpDown_Chants_Slot_5.Enabled = True
                Me.NumericUpDown_Chants_Slot_6.Enabled = True
                Me.NumericUpDown_Chants_Slot_7.Enabled = False
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = True
                Me.ComboBox_Chants_Slot_4.Enabled = True
                Me.ComboBox_Chants_Slot_5.Enabled = True
                Me.ComboBox_Chants_Slot_6.Enabled = True
                Me.ComboBox_Chants_Slot_7.Enabled = False
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' Case 8 is the only branch that clears a single slot. Slots 0 to 7 keep their values,
            ' and only slot 8 is zeroed and locked.
            Case 8
                Me.NumericUpDown_Chants_Slot_8.Value = 0

                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = True
                Me.NumericUpDown_Chants_Slot_4.Enabled = True
                Me.NumericUpDown_Chants_Slot_5.Enabled = True
                Me.NumericUpDown_Chants_Slot_6.Enabled = True
                Me.NumericUpDown_Chants_Slot_7.Enabled = True
                Me.NumericUpDown_Chants_Slot_8.Enabled = False

                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = True
                Me.ComboBox_Chants_Slot_4.Enabled = True
                Me.ComboBox_Chants_Slot_5.Enabled = True
                Me.ComboBox_Chants_Slot_6.Enabled = True
                Me.ComboBox_Chants_Slot_7.Enabled = True
                Me.ComboBox_Chants_Slot_8.Enabled = False
            ' With all nine slots active, no value is reset. Slots that were enabled again keep
            ' the 0 they were given earlier.
            Case 9
                ' For example, raising the count from 2 to 9 turns on seven number controls and
                ' seven combo boxes, for slots 2 to 8, in this single branch.
                Me.NumericUpDown_Chants_Slot_0.Enabled = True
                Me.NumericUpDown_Chants_Slot_1.Enabled = True
                Me.NumericUpDown_Chants_Slot_2.Enabled = True
                Me.NumericUpDown_Chants_Slot_3.Enabled = True
                Me.NumericUpDown_Chants_Slot_4.Enabled = True
                Me.NumericUpDown_Chants_Slot_5.Enabled = True
                Me.NumericUpDown_Chants_Slot_6.Enabled = True
                Me.NumericUpDown_Chants_Slot_7.Enabled = True
                Me.NumericUpDown_Chants_Slot_8.Enabled = True

                ' All nine combo boxes become selectable again. No branch changes SelectedIndex,
                ' so each image choice made before a slot was switched off reappears as it was.
                Me.ComboBox_Chants_Slot_0.Enabled = True
                Me.ComboBox_Chants_Slot_1.Enabled = True
                Me.ComboBox_Chants_Slot_2.Enabled = True
                Me.ComboBox_Chants_Slot_3.Enabled = True
                Me.ComboBox_Chants_Slot_4.Enabled = True
                Me.ComboBox_Chants_Slot_5.Enabled = True
                Me.ComboBox_Chants_Slot_6.Enabled = True
                Me.ComboBox_Chants_Slot_7.Enabled = True
                Me.ComboBox_Chants_Slot_8.Enabled = True
        End Select
    End Sub

    Private Sub Button_Listen_Slot_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_0.Click

    End Sub

    Private Sub Button_Listen_Slot_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_1.Click

    End Sub

    Private Sub Button_Listen_Slot_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_2.Click

    End Sub

    Private Sub Button_Listen_Slot_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_3.Click

    End Sub

    Private Sub Button_Listen_Slot_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_4.Click

    End Sub

    Private Sub Button_Listen_Slot_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_5.Click

    End Sub

    Private Sub Button_Listen_Slot_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_6.Click

    End Sub

    Private Sub Button_Listen_Slot_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_7.Click

    End Sub

    Private Sub Button_Listen_Slot_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Listen_Slot_8.Click

    End Sub

    ''' <summary>
    ''' Copies the dialog's current slot state into the team's chants row in Table_Chants_2013 on
    ''' the main form. It writes the nine chant numbers first, then the nine image indexes, then the
    ''' count. Nothing is validated first, so every value the controls hold is written as it stands.
    ''' If Find_Index_Team_Chants returns text that is not a number, the later conversion to Integer
    ''' throws InvalidCastException.
    ''' </summary>
    Private Sub BtnSave_Chants_Click(sender As System.Object, e As System.EventArgs) Handles BtnSave_Chants.Click
        ' The team comes from the row at Current_Team_Index in Table_Teams_2013, and its ID column
        ' is converted to Integer. That ID is the key used to find the team's chants row.
        Dim Current_Team_ID As Integer = Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(Current_Team_Index)("ID")

        ' When the lookup returns an empty string, nothing is written and the user gets no
        ' message, so the save silently does nothing.
        If Not Find_Index_Team_Chants(Current_Team_ID) = "" Then
            ' The lookup runs a second time and its result is converted to Integer. It must be a
            ' valid row index into Table_Chants_2013.
            Dim Index_TeamChants As Integer = Find_Index_Team_Chants(Current_Team_ID)

            ' All nine slots are written whatever Nb_Slots says. Slots above the count hold 0 only
            ' because the Nb_Slots handler zeroed them when the count was lowered.
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_0") = NumericUpDown_Chants_Slot_0.Value
            ' NumericUpDown.Value is a Decimal, and the DataRow converts it to the Slot column's
            ' type on assignment, throwing if that column cannot hold it. The row is updated one
            ' column at a time, so a failure partway through leaves the columns already written in
            ' place.
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_1") = NumericUpDown_Chants_Slot_1.Value
            ' Each line looks the row up again through Main_Form, but always with the same
            ' Index_TeamChants, so all nineteen writes land in one row.
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_2") = NumericUpDown_Chants_Slot_2.Value
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_3") = NumericUpDown_Chants_Slot_3.Value
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_4") = NumericUpDown_Chants_Slot_4.Value
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_5") = NumericUpDown_Chants_Slot_5.Value
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_6") = NumericUpDown_Chants_Slot_6.Value
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_7") = NumericUpDown_Chants_Slot_7.Value
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_8") = NumericUpDown_Chants_Slot_8.Value

            ' Every slot's image is written, including disabled ones. SelectedIndex is -1 when a
            ' combo box has no selection, and that -1 is stored as-is.
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_0_img") = ComboBox_Chants_Slot_0.SelectedIndex
            ' SelectedIndex is a position in the combo box's item list, not the item text. The
            ' saved image values therefore mean the same image only while the combo boxes list
            ' their items in the same order.
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_1_img") = ComboBox_Chants_Slot_1.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_2_img") = ComboBox_Chants_Slot_2.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_3_img") = ComboBox_Chants_Slot_3.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_4_img") = ComboBox_Chants_Slot_4.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_5_img") = ComboBox_Chants_Slot_5.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_6_img") = ComboBox_Chants_Slot_6.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_7_img") = ComboBox_Chants_Slot_7.SelectedIndex
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Slot_8_img") = ComboBox_Chants_Slot_8.SelectedIndex

            ' The count is stored next to the slot values so that the active range travels with
            ' the row.
            Parametres_Generaux.Main_Form.Table_Chants_2013.Rows(Index_TeamChants)("Nb_Slots") = NumericUpDown_Nb_Slots.Value
        End If
    End Sub


End Class
