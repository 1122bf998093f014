' Copies a player's appearance and accessory settings from this form's controls into one row of
' the main form's shared player table, and runs the toolbar search over the player list.
' Save_Appearance and Save_Accessories both take a row index SI and overwrite that row of
' Parametres_Generaux.Main_Form.Table_Players_2013 in place, so the caller must pass the row the
' controls were filled from. The search-mode combo enables or disables the match-option buttons
' and clears the search box. TextChanged does a prefix lookup in ToolStripListPlayer, and three
' CheckedChanged handlers keep Exact, Contains and StartWith mutually exclusive.
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports System.Windows.Forms.DataVisualization.Charting
Imports PES2013Lib.PES2013DB
Imports PES2013Lib.PES2013Manager
Imports PES2013Lib.PES2013File

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the appearance controls into row SI. SI must be a valid index into
    ''' Table_Players_2013, or the first row access throws before anything is written. A column
    ''' whose Select Case has no matching branch keeps the value the row already held.
    ''' </summary>
    Private Sub Save_Appearance(ByVal SI As Integer)


        ' The selected item objects are stored as they are, so FaceMode and HairMode receive the
        ' item rather than its index.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FaceMode") = ComboBoxFaceMode.SelectedItem
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("HairMode") = ComboBoxHairMode.SelectedItem

        '------------------ FACE MODE --------------------
        Select Case ComboBoxFaceMode.SelectedIndex
            ' The face mode decides how FaceSlot is encoded. Modes 0 and 2 store the combo's text,
            ' mode 1 stores a 1-based position and marks the face as linked, and mode 3 stores the
            ' raw 0-based position. When no mode is selected (SelectedIndex -1), no case matches
            ' and FaceSlot and LinkingFace stay unchanged.
            Case 0
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = ComboBoxSpecialFace.Text
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = False
            Case 1
                ' The +1 turns the 0-based list position into a 1-based slot, so SelectedIndex 4
                ' is saved as 5. This is the only face mode that sets LinkingFace to True.
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = ComboBoxSpecialFace.SelectedIndex + 1
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = True
            Case 2
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = ComboBoxSpecialFace.Text
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = False
            Case 3
                ' Unlike mode 1, mode 3 keeps the 0-based position with no offset, so
                ' SelectedIndex 4 is saved as 4.
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FaceSlot") = ComboBoxSpecialFace.SelectedIndex
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingFace") = False
        End Select

        '------------------ HAIR MODE --------------------
        Select Case ComboBoxHairMode.SelectedIndex
            ' Hair modes follow face modes 0 to 2 but have no mode 3 branch. Any index other than
            ' 0, 1 or 2 leaves Hairslot and LinkingHair as they were.
            Case 0
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Hairslot") = ComboBoxSpecialHair.Text
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingHair") = False
            Case 1
                ' This uses the same 1-based shift as face mode 1, so SelectedIndex 0 is stored as
                ' slot 1.
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Hairslot") = ComboBoxSpecialHair.SelectedIndex + 1
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingHair") = True
            Case 2
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Hairslot") = ComboBoxSpecialHair.Text
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LinkingHair") = False
        End Select

        ' Body measurements are copied from the numeric up-downs with no scaling. Each control's
        ' Minimum and Maximum settings are the only bounds on the stored values.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("NeckLength") = NUDNeckL.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("NeckWidth") = NUDNeckW.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("ShoulderHeight") = NUDShoulderH.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("ShoulderWidth") = NUDShoulderW.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Chest") = NUDChest.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Waist") = NUDWaist.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Arm") = NUDArm.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LegCirc") = NUDLegC.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Calf") = NUDCalf.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("LegLength") = NUDLegL.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("SkinColor") = NUDSkinColor.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("SkinTexture") = NUDSkinTexture.Value
        ' From here on, many values come from generically numbered NumericUpDown controls. The
        ' column name, not the control name, says which value each one holds, so any change to the
        ' designer layout means rechecking these pairings one by one.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Wrinkles") = NumericUpDown126.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Facial_Build") = NumericUpDown140.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Jaw_Width_Height") = NumericUpDown139.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Jaw_Width_Width") = NumericUpDown138.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Cheekbone_Size") = NumericUpDown137.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Cheek_Size") = NumericUpDown136.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Face_Size") = NumericUpDown135.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Face_Position") = NumericUpDown134.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Forehead") = NumericUpDown133.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("HeadLength") = NUDHeadL.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("HeadWidth") = NUDHeadW.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("HeadDepth") = NUDHeadD.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Shape") = NumericUpDown127.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Thickness") = NumericUpDown128.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Type") = NumericUpDown129.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Brows_Angle") = NumericUpDown145.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Brows_Height") = NumericUpDown144.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Spacing") = NumericUpDown143.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Brow_Lenght") = NumericUpDown142.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Brows_Depth_Forehead") = NumericUpDown141.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Brows_Darkness") = NumericUpDown130.Value
        ' Colour channels are stored at a quarter of their 0-255 value by integer division, giving
        ' 0-63. For example, a red of 200 saves as 50 and 255 saves as 63. The picture box's
        ' BackColor is the only source, so whatever colour it shows is what gets written.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Color1_R") = (PictureBox_Eyebrow_Color.BackColor.R \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Color2_G") = (PictureBox_Eyebrow_Color.BackColor.G \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyebrow_Color3_B") = (PictureBox_Eyebrow_Color.BackColor.B \ 4)

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes") = NumericUpDown110.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Bottom_Eyelid") = NumericUpDown109.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Shape") = NumericUpDown158.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Size_Upper") = NumericUpDown157.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Size_Lower") = NumericUpDown156.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Width") = NumericUpDown155.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Position_Height") = NumericUpDown154.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Position_Distance") = NumericUpDown153.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Inner_Eye_Corner") = NumericUpDown132.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eye_Corner") = NumericUpDown152.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes_Depth") = NumericUpDown151.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes_Pupil_Size") = NumericUpDown150.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes_Pupil_Position_Vertical") = NumericUpDown149.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes_Pupil_Position_Horizontal") = NumericUpDown159.Value
        ' Eyes_Color1 takes the combo's list position, so it becomes -1 when nothing is selected.
        ' Eyes_Color2 comes from a numeric up-down instead.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes_Color1") = ComboBox40.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Eyes_Color2") = NumericUpDown_EyesColor2.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Ear_Shape") = NumericUpDown162.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Ears_Size_Lenght") = NumericUpDown161.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Ears_Size_Width") = NumericUpDown160.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nose_Depth_Size1") = NumericUpDown176.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nose_Depth_Size2") = NumericUpDown175.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nasal_Bridge_Width_Lenght") = NumericUpDown174.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nasal_Bridge_Width_Width") = NumericUpDown173.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nasal_Bridge") = NumericUpDown172.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nose_Angle") = NumericUpDown180.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nostril_Shape_Angle") = NumericUpDown179.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nostril_Shape_Thickness") = NumericUpDown178.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Nostril_Size") = NumericUpDown177.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Type") = NumericUpDown131.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Width") = NumericUpDown170.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Position") = NumericUpDown169.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Depth_Lip_Protusion") = NumericUpDown168.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Depth") = NumericUpDown171.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Upper_Lip_Thickness") = NumericUpDown167.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Upper_Lip_Shape") = NumericUpDown166.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Lower_Lip_Thickness") = NumericUpDown165.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Lower_Lip_Shape") = NumericUpDown164.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Mouth_Shape") = NumericUpDown163.Value

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Jaw_Lenght") = NumericUpDown148.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Jaw_Width") = NumericUpDown147.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Jaw_Depth") = NumericUpDown146.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Jaw_Neck_Line") = NumericUpDown1.Value

        ' With index 0, only Beard_Type is written, and the darkness and beard colour columns keep
        ' their previous values. Case Else covers every other index, including -1 when nothing is
        ' selected. It also saves the darkness from ComboBox42's text and the beard colour,
        ' quartered as above.
        Select Case ComboBox_Beard_Type.SelectedIndex
            Case 0 ' No Beard
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Beard_Type") = ComboBox_Beard_Type.SelectedIndex
            Case Else
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Beard_Type") = ComboBox_Beard_Type.SelectedIndex
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Beard_Darkness") = ComboBox42.Text
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Beard_Color1_R") = (PictureBox_Beard_Color.BackColor.R \ 4)
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Beard_Color2_G") = (PictureBox_Beard_Color.BackColor.G \ 4)
                Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Beard_Color3_B") = (PictureBox_Beard_Color.BackColor.B \ 4)
        End Select

        ' Hair and accessory hair colours are written whatever the hair mode or beard choice,
        ' using the same divide-by-4 reduction: 128 becomes 32.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Hair_Color1_R") = (PictureBox_Hair_Color.BackColor.R \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Hair_Color2_G") = (PictureBox_Hair_Color.BackColor.G \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Hair_Color3_B") = (PictureBox_Hair_Color.BackColor.B \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Accessory_Hair_Color1_R") = (PictureBox_Acc_Hair_Color.BackColor.R \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Accessory_Hair_Color2_G") = (PictureBox_Acc_Hair_Color.BackColor.G \ 4)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Accessory_Hair_Color3_B") = (PictureBox_Acc_Hair_Color.BackColor.B \ 4)

    End Sub

    ''' <summary>
    ''' Writes the accessory, kit-wearing and motion controls into row SI, with the same valid-index
    ''' requirement as Save_Appearance. Checkboxes store Booleans and combos store their 0-based
    ''' SelectedIndex, which is -1 when nothing is selected. Each colour combo is saved whether or
    ''' not its matching checkbox is ticked.
    ''' </summary>
    Private Sub Save_Accessories(ByVal SI As Integer)
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Boots") = ComboBox_Boots_Player.SelectedIndex

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Gloves") = CheckBoxGloves.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FBR") = CheckBoxFBR.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("CFBR") = ComboBoxCFBR.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("FBL") = CheckBoxFBL.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("CFBL") = ComboBoxCFBL.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("WBR") = CheckBoxWBR.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("CWBR") = ComboBoxCWBR.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("WBL") = CheckBoxWBL.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("CWBL") = ComboBoxCWBL.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("UnderShort") = CheckBoxUndershort.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("ColorUnderShort") = ComboBoxCUS.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Tape") = CheckBoxTape.Checked

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("UniformSocks") = ComboBoxUniSocks.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("UniformSleeves") = ComboBoxUniSleeves.SelectedIndex
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Untucked") = CheckBox_Untucked.Checked
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Tight_kit") = CheckBox_tight_kit.Checked

        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Inners") = CheckBox85.Checked

        ' Motion values come from NumericUpDown.Value, except the two fields below, which read
        ' Text and so store the displayed string rather than the Decimal value.
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("MouvDribble") = NUDDribble.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("CoupFranc") = NUDCF.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("TirauBut") = NUDTAB.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Degagement") = NUDDeg.Value
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Danseapresbut1") = NUDDAB1.Text
        Parametres_Generaux.Main_Form.Table_Players_2013.Rows(SI).Item("Danseapresbut2") = NUDDAB2.Text
    End Sub

    ''' <summary>
    ''' Switching search mode empties the search box, and only mode 0 leaves the four match-option
    ''' buttons usable. Disabling a button does not change its Checked state. An option ticked in
    ''' mode 0 therefore still steers ToolStripTextRecherche_TextChanged after a switch to mode 1 or
    ''' 2.
    ''' </summary>
    Private Sub ToolStripComboBox_Search_Mode_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripComboBox_Search_Mode.SelectedIndexChanged
        ' If the box held text, clearing it raises TextChanged, so the search handler runs once
        ' more with an empty string.
        ToolStripTextRecherche.Clear()

        Select Case ToolStripComboBox_Search_Mode.SelectedIndex

            Case 0 ' By Name
                ToolStripButtonCaseSensitive.Enabled = True
                ToolStripButtonSearchContains.Enabled = True
                ToolStripButtonSearchStartWith.Enabled = True
                ToolStripButtonSearchExact.Enabled = True

            Case 1
                ToolStripButtonCaseSensitive.Enabled = False
                ToolStripButtonSearchContains.Enabled = False
                ToolStripButtonSearchStartWith.Enabled = False
                ToolStripButtonSearchExact.Enabled = False

            Case 2
                ToolStripButtonCaseSensitive.Enabled = False
                ToolStripButtonSearchContains.Enabled = False
                ToolStripButtonSearchStartWith.Enabled = False
                ToolStripButtonSearchExact.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the search box. The If chain takes the branch of the first
    ''' checked option button, and those branches hold no statements. A lookup therefore happens
    ''' only when none of the four buttons is checked.
    ''' </summary>
    Private Sub ToolStripTextRecherche_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripTextRecherche.TextChanged
        Dim itemfound As Integer

        If ToolStripButtonSearchExact.Checked = True Then

        ElseIf ToolStripButtonSearchContains.Checked = True Then

        ElseIf ToolStripButtonSearchStartWith.Checked = True Then

        ElseIf ToolStripButtonCaseSensitive.Checked = True Then

        Else
            ' Only mode 0 performs a lookup; in modes 1 and 2, typing changes nothing in the list.
            Select Case ToolStripComboBox_Search_Mode.SelectedIndex
                Case 0
                    ' FindString returns the index of the first item whose text begins with the
                    ' typed string, ignoring case, or -1 if there is none. For example, typing
                    ' "ro" selects the first entry starting with "Ro" or "ro".
                    itemfound = ToolStripListPlayer.FindString(ToolStripTextRecherche.Text)
                    If Not itemfound = -1 Then
                        ' Moving the list selection to the match raises the list's
                        ' SelectedIndexChanged, so anything attached there runs on each successful
                        ' keystroke.
                        ToolStripListPlayer.SelectedIndex = itemfound
                    Else
                        MessageBox.Show("No Player find !", "PEES Infos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Clearing after a miss raises TextChanged again with an empty string.
                        ' That nested run finishes before this call returns.
                        ToolStripTextRecherche.Clear()
                    End If

                Case 1

                Case 2

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Checking Exact unchecks Contains and StartWith. Those unchecks raise their own
    ''' CheckedChanged events, but with Checked False the If there does nothing, so the handlers do
    ''' not bounce back and forth. Unchecking Exact touches nothing, so all three options can end up
    ''' unchecked. CaseSensitive is independent of this group.
    ''' </summary>
    Private Sub ToolStripButtonSearchExact_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSearchExact.CheckedChanged
        If ToolStripButtonSearchExact.Checked = True Then
            ToolStripButtonSearchContains.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same exclusive-choice rule as the Exact handler, from the Contains side: ticking
    ''' Contains clears Exact and StartWith.
    ''' </summary>
    Private Sub ToolStripButtonSearchContains_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSearchContains.CheckedChanged
        If ToolStripButtonSearchContains.Checked = True Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same exclusive-choice rule from the StartWith side: ticking StartWith clears
    ''' Exact and Contains, and unticking it changes nothing else.
    ''' </summary>
    Private Sub ToolStripButtonSearchStartWith_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSearchStartWith.CheckedChanged
        If ToolStripButtonSearchStartWith.Checked = True Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchContains.Checked = False
        End If
    End Sub

End Class
