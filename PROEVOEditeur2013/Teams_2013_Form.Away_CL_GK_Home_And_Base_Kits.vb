' Loads one kit of the selected team into a shared set of kit editor controls. The Champions
' League player away kit comes from the CL kits table, and the goalkeeper home kit comes from the
' teams table. Both loaders rebuild the two slot combos and find the team's row by the ID taken
' from teams row SI4. They then branch on ActivPlHome: 0 uses a regular slot, 1 an extra slot and
' 255 falls back to Show_Base_Kit. In DB_MODE they pass the computed kit, font and number slots to
' the Lire_* readers, then copy the attribute columns into the same controls, so whichever loader
' ran last decides what the form shows.
Imports ComponentFactory.Krypton.Toolkit
Imports Be.Windows.Forms
Imports ManagedWinapi
Imports ListHelper2013.ListView2013
Imports Be.Windows.Forms.HexBox
Imports DevExpress.Utils
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.Runtime.Serialization.Formatters.Binary
Imports pesedit
Imports ManagedWinapi.Windows
Imports TGE.Zlib
Imports System.Data.OleDb

Partial Public Class Teams_2013_Form
    Inherits Form

    ''' <summary>
    ''' SI4 is a row index into Main_Form.Table_Teams_2013 and is used only to fetch the team ID.
    ''' All kit values come from the CL kits row found for that ID.
    ''' </summary>
    Private Sub Afficher_CL_Kits_Player_Away(ByVal SI4 As Integer)

        Dim Index_Cart As Integer

        Dim NewTeam_ID As Integer
        Dim Index As Integer
        Dim Kit_Player_Slot As Integer
        Dim Font_Player_Slot As Integer
        Dim Number_Player_Slot As Integer

        'Lecture infos du kit

        'Nbre Cartouches et cartouche supplémentaire
        ComboBox_kit_loc.Items.Clear()

        ' Regular location i maps to kit slot 2*i + Slots_First_Kits_Pl_2013, so a combo index
        ' equals the stored location. For example, with NB_Kits_2013 = 3 the items are first,
        ' first+2 and first+4, followed by N/A at index 3.
        For Index_Cart = 0 To NB_Kits_2013 - 1

            ComboBox_kit_loc.Items.Add(2 * Index_Cart + Slots_First_Kits_Pl_2013)
        Next
        ' N/A is added after every real slot, so real locations keep indices 0 to NB_Kits_2013 - 1
        ' and N/A sits at index NB_Kits_2013.
        ComboBox_kit_loc.Items.Add("N/A")

        ' The extra-kit combo is built the same way from the extra base and count, and it is the
        ' combo that case 1 selects into.
        ComboBox_dt0f_LOC.Items.Clear()
        For Index_Cart = 0 To NB_ExtraKits_2013 - 1

            ComboBox_dt0f_LOC.Items.Add(2 * Index_Cart + ExtraSlots_First_Kits_Pl_2013)
        Next
        ComboBox_dt0f_LOC.Items.Add("N/A")

        ' With no team selected nothing below runs. The controls then keep the previous team's
        ' values, except the two combos, which were just rebuilt and have no selection.
        If ToolStripListTeam.SelectedIndex >= 0 Then


            NewTeam_ID = Main_Form.Table_Teams_2013.Rows(SI4)("ID")


            ' An empty result from Find_Index_CL_Kits means the team has no CL kit row, and every
            ' control except the combos is left as it was. Otherwise the search runs again and its
            ' result is converted implicitly to Integer.
            If Find_Index_CL_Kits(NewTeam_ID) <> "" Then
                Index = Find_Index_CL_Kits(NewTeam_ID)

                ' ActivPlHome selects where the kit lives: 0 for regular slots, 1 for extra slots,
                ' 255 for no kit. Any other value sets none of the slot fields, but the attribute
                ' columns below are still loaded.
                Select Case Main_Form.Table_CL_Kits_2013.Rows(Index)("ActivPlHome")

                    Case 0 'aucun extra Kit
                        ' PlHomeLoc serves as both the combo index and the location number. A
                        ' value above NB_Kits_2013 makes SelectedIndex throw
                        ' ArgumentOutOfRangeException.
                        ComboBox_kit_loc.SelectedIndex = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer)
                        ' Fonts and numbers use four slots per location, while kits use two. For
                        ' example, PlHomeLoc = 3 gives font slot 12 +
                        ' Slots_First_Fonts_PlAway_2013 and kit slot 6 + Slots_First_Kits_Pl_2013.
                        TextBoxFont.Text = (CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Fonts_PlAway_2013).ToString
                        TextBoxNumbers.Text = (CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Numbers_PlAway_2013).ToString
                        ComboBox_dt0f_LOC.Text = "N/A"

                        ' Only DB_MODE reads slot data. In the other three modes this branch ends
                        ' after filling the combos and text boxes.
                        Select Case EDIT_MODE

                            Case "DB_MODE"

                                ' These repeat the formulas shown in the text boxes and combo, so
                                ' the readers receive the same slot numbers the user sees.
                                Kit_Player_Slot = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 2 + Slots_First_Kits_Pl_2013
                                Font_Player_Slot = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Fonts_PlAway_2013
                                Number_Player_Slot = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Numbers_PlAway_2013

                                ' This loader passes False where the goalkeeper loader passes
                                ' True, the only difference in how the two call the kit reader.
                                Lire_Kits_Data(Kit_Player_Slot, False)
                                Lire_Font_Data(Font_Player_Slot)
                                Lire_Numbers_Data(Number_Player_Slot)

                            Case "KITSERVER_MODE"
                            Case "OF_KITSERVER_MODE"
                            Case "OF_MODE"
                        End Select

                    Case 1
                        ComboBox_kit_loc.Text = "N/A"
                        TextBoxFont.Text = (CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Fonts_PlAway_2013).ToString
                        TextBoxNumbers.Text = (CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Numbers_PlAway_2013).ToString
                        ' Here the location indexes the extra-slot combo, and the regular combo
                        ' shows N/A. A location past NB_ExtraKits_2013 throws just as in case 0.
                        ComboBox_dt0f_LOC.SelectedIndex = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer)


                        Select Case EDIT_MODE

                            Case "DB_MODE"

                                ' The slots come from the ExtraSlots_ bases with the same steps of
                                ' two and four as the regular branch. For example, location 1
                                ' gives kit slot 2 + ExtraSlots_First_Kits_Pl_2013.
                                Kit_Player_Slot = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 2 + ExtraSlots_First_Kits_Pl_2013
                                Font_Player_Slot = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Fonts_PlAway_2013
                                Number_Player_Slot = CType(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Numbers_PlAway_2013


                                ' The _DLC readers take the extra-slot numbers, mirroring the
                                ' three regular readers above.
                                Lire_Kits_Data_DLC(Kit_Player_Slot, False)
                                Lire_Font_Data_DLC(Font_Player_Slot)
                                Lire_Numbers_Data_DLC(Number_Player_Slot)

                            Case "KITSERVER_MODE"
                            Case "OF_KITSERVER_MODE"
                            Case "OF_MODE"

                        End Select

                    Case 255

                        ComboBox_kit_loc.Text = "N/A"
                        TextBoxFont.Text = "---"
                        TextBoxNumbers.Text = "---"
                        ComboBox_dt0f_LOC.Text = "N/A"

                        ' With no kit, the panel shows the base image, fonts and numbers show ---
                        ' and no slot reader runs.
                        Show_Base_Kit()

                End Select

                ' Attribute columns are read after every branch, including 255, from the away
                ' columns of the same row. NumericUpDown.Value throws ArgumentOutOfRangeException
                ' outside the control's Minimum to Maximum, and the implicit conversions throw on
                ' DBNull.
                NumericUpDown_Kit_Model.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway3DModel")
                NumericUpDown_Collar.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayCollar")
                CheckBox_Kit_Flag.Checked = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayFlag")
                ' Each of these SelectedIndex assignments needs the stored value to fall within
                ' that combo's item count, which this method does not set.
                ComboBox_Backname_Pos.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayBackNameLoc")
                ComboBox_NameShape.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayNameShape")
                ComboBox_Short_Num_Pos.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayShortNumPos")
                ComboBox_Front_Num_Pos.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayFrontNumPos")
                ComboBox_Sleeves_Badges.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwaySleeve")
                'Jeu de couleurs
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayShirtColor"), PictureBoxShirtColor)
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayShortColor"), PictureBoxShortColor)
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwaySocksColor"), PictureBoxSocksColor)
                ' The numbered NumericUpDown controls are shared with the goalkeeper loader, which
                ' fills them from its own columns in the same order.
                NumericUpDown119.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayBack_Num_Pos_LR")
                NumericUpDown120.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayBack_Num_Size")
                NumericUpDown116.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayFront_Num_Size")
                NumericUpDown117.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayFront_Num_Pos_UD")
                NumericUpDown118.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayFront_Num_Pos_LR")
                NumericUpDown113.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayShort_Num_Size")
                NumericUpDown111.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayShort_Num_Pos_LR")
                NumericUpDown112.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwayShort_Num_Pos_UD")
                NumericUpDown114.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Font_Pos")
                NumericUpDown115.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Font_Size")
                ComboBox_Kit_Type.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Tecfit")
                NumericUpDown_Icon_Form.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Icon_Form")
                ' The second shirt colour goes through the same AfficherColor rendering as the
                ' three colours above, into its own picture box.
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAwaySecondShirtColor"), PictureBox_Second_Shirt_Color)
                NumericUpDown184.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Long_Sleeve_Badge_Left_Pos")
                NumericUpDown185.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Short_Sleeve_Badge_Left_Pos")
                NumericUpDown183.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Long_Sleeve_Badge_Right_Pos")
                NumericUpDown186.Value = Main_Form.Table_CL_Kits_2013.Rows(Index)("PlAway_Short_Sleeve_Badge_Right_Pos")


            End If

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the CL away loader, except the row is looked up with Find_Index_Team in
    ''' Table_Teams_2013 itself and the slot bases are the goalkeeper ones.
    ''' </summary>
    Private Sub Afficher_Kits_GK_Home(ByVal SI4 As Integer)

        Dim Index_Cart As Integer

        Dim NewTeam_ID As Integer
        Dim Index As Integer
        Dim Kit_Player_Slot As Integer
        Dim Font_Player_Slot As Integer
        Dim Number_Player_Slot As Integer

        'Lecture infos du kit

        'Nbre Cartouches et cartouche supplémentaire
        ComboBox_kit_loc.Items.Clear()

        ' Goalkeeper kit slots start at Slots_First_Kits_GK_2013 but keep the step of two per
        ' location, so combo index and location still coincide.
        For Index_Cart = 0 To NB_Kits_2013 - 1

            ComboBox_kit_loc.Items.Add(2 * Index_Cart + Slots_First_Kits_GK_2013)
        Next
        ComboBox_kit_loc.Items.Add("N/A")

        ' Extra goalkeeper slots use ExtraSlots_First_Kits_GK_2013 with the same count and step as
        ' the player extra slots.
        ComboBox_dt0f_LOC.Items.Clear()
        For Index_Cart = 0 To NB_ExtraKits_2013 - 1

            ComboBox_dt0f_LOC.Items.Add(2 * Index_Cart + ExtraSlots_First_Kits_GK_2013)
        Next
        ComboBox_dt0f_LOC.Items.Add("N/A")

        If ToolStripListTeam.SelectedIndex >= 0 Then


            NewTeam_ID = Main_Form.Table_Teams_2013.Rows(SI4)("ID")


            ' Index is the row returned by the ID search, not SI4 itself, and an empty result
            ' skips the whole load apart from the combos.
            If Find_Index_Team(NewTeam_ID) <> "" Then
                Index = Find_Index_Team(NewTeam_ID)

                ' The branch reads the row's ActivPlHome and PlHomeLoc columns, while the
                ' attributes further down come from the GKHome columns.
                Select Case Main_Form.Table_Teams_2013.Rows(Index)("ActivPlHome")

                    Case 0 'aucun extra Kit
                        ComboBox_kit_loc.SelectedIndex = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer)
                        ' For example, PlHomeLoc = 2 gives font slot 8 +
                        ' Slots_First_Fonts_GKHome_2013 and kit slot 4 + Slots_First_Kits_GK_2013.
                        TextBoxFont.Text = (CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Fonts_GKHome_2013).ToString
                        TextBoxNumbers.Text = (CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Numbers_GKHome_2013).ToString
                        ComboBox_dt0f_LOC.Text = "N/A"

                        Select Case EDIT_MODE

                            Case "DB_MODE"

                                Kit_Player_Slot = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 2 + Slots_First_Kits_GK_2013
                                Font_Player_Slot = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Fonts_GKHome_2013
                                Number_Player_Slot = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + Slots_First_Numbers_GKHome_2013

                                ' True is passed where the player away loader passes False.
                                Lire_Kits_Data(Kit_Player_Slot, True)
                                Lire_Font_Data(Font_Player_Slot)
                                Lire_Numbers_Data(Number_Player_Slot)

                            Case "KITSERVER_MODE"
                            Case "OF_KITSERVER_MODE"
                            Case "OF_MODE"
                        End Select

                    Case 1
                        ComboBox_kit_loc.Text = "N/A"
                        TextBoxFont.Text = (CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Fonts_GKHome_2013).ToString
                        TextBoxNumbers.Text = (CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Numbers_GKHome_2013).ToString
                        ' The extra combo holds NB_ExtraKits_2013 real items, so the stored
                        ' location must stay below that count or SelectedIndex throws.
                        ComboBox_dt0f_LOC.SelectedIndex = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer)


                        Select Case EDIT_MODE

                            Case "DB_MODE"

                                Kit_Player_Slot = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 2 + ExtraSlots_First_Kits_GK_2013
                                Font_Player_Slot = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Fonts_GKHome_2013
                                Number_Player_Slot = CType(Main_Form.Table_Teams_2013.Rows(Index)("PlHomeLoc"), Integer) * 4 + ExtraSlots_First_Numbers_GKHome_2013


                                ' Slots here use the ExtraSlots_ goalkeeper bases, so the DLC
                                ' readers see the same numbers shown in the text boxes.
                                Lire_Kits_Data_DLC(Kit_Player_Slot, True)
                                Lire_Font_Data_DLC(Font_Player_Slot)
                                Lire_Numbers_Data_DLC(Number_Player_Slot)

                            Case "KITSERVER_MODE"
                            Case "OF_KITSERVER_MODE"
                            Case "OF_MODE"

                        End Select

                    Case 255

                        ComboBox_kit_loc.Text = "N/A"
                        TextBoxFont.Text = "---"
                        TextBoxNumbers.Text = "---"
                        ComboBox_dt0f_LOC.Text = "N/A"

                        ' As in the away loader, no reader runs and the panel image is replaced by
                        ' the base kit.
                        Show_Base_Kit()

                End Select

                ' These columns load for every ActivPlHome value and are subject to the same range
                ' and DBNull exceptions as in the away loader.
                NumericUpDown_Kit_Model.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome3DModel")
                NumericUpDown_Collar.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeCollar")
                CheckBox_Kit_Flag.Checked = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeFlag")
                ComboBox_Backname_Pos.SelectedIndex = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeBackNameLoc")
                ComboBox_NameShape.SelectedIndex = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeNameShape")
                ComboBox_Short_Num_Pos.SelectedIndex = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeShortNumPos")
                ComboBox_Front_Num_Pos.SelectedIndex = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeFrontNumPos")
                ComboBox_Sleeves_Badges.SelectedIndex = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeSleeve")
                'Jeu de couleurs
                AfficherColor(Main_Form.Table_Teams_2013.Rows(Index)("GKHomeShirtColor"), PictureBoxShirtColor)
                AfficherColor(Main_Form.Table_Teams_2013.Rows(Index)("GKHomeShortColor"), PictureBoxShortColor)
                AfficherColor(Main_Form.Table_Teams_2013.Rows(Index)("GKHomeSocksColor"), PictureBoxSocksColor)
                NumericUpDown119.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeBack_Num_Pos_LR")
                NumericUpDown120.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeBack_Num_Size")
                NumericUpDown116.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeFront_Num_Size")
                NumericUpDown117.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeFront_Num_Pos_UD")
                NumericUpDown118.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeFront_Num_Pos_LR")
                NumericUpDown113.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeShort_Num_Size")
                NumericUpDown111.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeShort_Num_Pos_LR")
                NumericUpDown112.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHomeShort_Num_Pos_UD")
                NumericUpDown114.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Font_Pos")
                NumericUpDown115.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Font_Size")
                ComboBox_Kit_Type.SelectedIndex = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Tecfit")
                NumericUpDown_Icon_Form.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Icon_Form")
                AfficherColor(Main_Form.Table_Teams_2013.Rows(Index)("GKHomeSecondShirtColor"), PictureBox_Second_Shirt_Color)
                NumericUpDown184.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Long_Sleeve_Badge_Left_Pos")
                NumericUpDown185.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Short_Sleeve_Badge_Left_Pos")
                NumericUpDown183.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Long_Sleeve_Badge_Right_Pos")
                NumericUpDown186.Value = Main_Form.Table_Teams_2013.Rows(Index)("GKHome_Short_Sleeve_Badge_Right_Pos")


            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the base kit image for a team with no kit. The file is copied into a new bitmap, so it
    ''' is not kept locked, and the image shown before is disposed. Image.FromFile throws if the
    ''' file is missing.
    ''' </summary>
    Private Sub Show_Base_Kit()
        ' The current image is captured before it is replaced and disposed only after the panel
        ' holds the new bitmap, so the panel never paints a disposed image.
        Dim Old_Kit_Image As Image = Panel_Kit.BackgroundImage
        Using Base_Kit_Image As Image = Image.FromFile(Parametres_Generaux.Path_Kit_Base)
            Panel_Kit.BackgroundImage = New Bitmap(Base_Kit_Image)
        End Using
        ' The panel may have had no image yet, hence the check before disposing.
        If Old_Kit_Image IsNot Nothing Then Old_Kit_Image.Dispose()
    End Sub

End Class
