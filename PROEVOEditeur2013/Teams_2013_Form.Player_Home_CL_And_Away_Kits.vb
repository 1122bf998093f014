' Fills the kit editor controls of Teams_2013_Form from one stored row, either from
' Table_CL_Kits_2013 for the home player kit or from Table_Teams_2013 for the away player kit.
' Each method rebuilds the two slot combo boxes and finds the row by the team ID read from
' Table_Teams_2013. It then branches on the ActivPlHome value: 0 uses the regular kit slot range,
' 1 uses the extra slot range and 255 shows the base kit. In DB_MODE the derived kit, font and
' numbers slot numbers go to the Lire_ readers, with the _DLC variants for the extra range; the
' other edit modes only update the slot fields. After the branch, both methods copy the same set
' of layout, colour and badge columns into shared form controls, so whichever method ran last
' decides what is shown.
Partial Public Class Teams_2013_Form
    Inherits Form

    ''' <summary>
    ''' Loads the home player kit for the team at row SI4 of Table_Teams_2013 from
    ''' Table_CL_Kits_2013. The CL row is found by team ID through Find_Index_CL_Kits, so SI4 and
    ''' the CL row index can differ.
    ''' </summary>
    Private Sub Afficher_CL_Kits_Player_Home(ByVal SI4 As Integer)
        ' The list is rebuilt on every call so that item index k always maps to slot 2k plus
        ' Slots_First_Kits_Pl_2013. The stored PlHomeLoc value is used below as this item index,
        ' so the order of the Add calls must not change.
        ComboBox_kit_loc.Items.Clear()
        For J = 0 To Parametres_2013.NB_Kits_2013 - 1


            ' Slots advance by two per kit: with a first slot S, the items read S, S+2, S+4 and so
            ' on, NB_Kits_2013 entries in all. The same 2 * loc + S formula gives
            ' Kit_Player_Position in DB_MODE, which keeps the shown number and the slot that is
            ' read in step.
            ComboBox_kit_loc.Items.Add(2 * J + Parametres_2013.Slots_First_Kits_Pl_2013)

        Next
        ' The trailing N/A item sits at index NB_Kits_2013, after every real slot, and the Text
        ' assignments to N/A below point at it.
        ComboBox_kit_loc.Items.Add("N/A")
        ComboBox_dt0f_LOC.Items.Clear()
        For J = 0 To Parametres_2013.NB_ExtraKits_2013 - 1

            ' Same layout for the extra slot range: NB_ExtraKits_2013 items stepping by two from
            ' ExtraSlots_First_Kits_Pl_2013, followed by its own N/A entry.
            ComboBox_dt0f_LOC.Items.Add(2 * J + Parametres_2013.ExtraSlots_First_Kits_Pl_2013)

        Next
        ComboBox_dt0f_LOC.Items.Add("N/A")
        ' Only the toolstrip list's selection is checked, and SI4 is used as a row index as it
        ' stands, so a value outside Table_Teams_2013 throws. With no selection the method stops
        ' after rebuilding the lists, and the other controls keep their previous values.
        If ToolStripListTeam.SelectedIndex >= 0 Then

            Dim ID_Team As Integer = CInt((Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")))
            ' Find_Index_CL_Kits returns the row index as a string, empty when the team has no CL
            ' kit row. In that case nothing below runs and the controls keep what the previous
            ' load put in them. The lookup runs twice, once to test and once to convert.
            If Find_Index_CL_Kits(ID_Team) <> "" Then
                Dim ind As Integer = CInt(Find_Index_CL_Kits(ID_Team))
                ' ActivPlHome selects where the kit is held: 0 is the regular range, 1 the extra
                ' range, 255 none. Any other value matches no case, so the slot fields stay as
                ' they were, while the shared fields after End Select are still loaded.
                Select Case Main_Form.Table_CL_Kits_2013.Rows(ind).Item("ActivPlHome")
                    Case Is = 0

                        ' PlHomeLoc is an item index, not a slot number. For example, PlHomeLoc 3
                        ' selects the fourth item, slot S+6. A value at or beyond the item count
                        ' makes SelectedIndex throw.
                        ComboBox_kit_loc.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc")))
                        '----------------------Remplir les Chaines d'emplacement des fonts du joueur
                        TextBoxFont.Text = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Fonts_PlHome_2013
                        ' Fonts and numbers take four slots per location, against two for the kit
                        ' itself. For PlHomeLoc 3 both fields show their base plus 12. The Integer
                        ' result becomes text by implicit conversion.
                        TextBoxNumbers.Text = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Numbers_PlHome_2013
                        ' The extra range is not in use for this kit, so its combo is pointed at
                        ' its N/A item.
                        ComboBox_dt0f_LOC.Text = "N/A"

                        Dim Edit_Mode As String = Parametres_Generaux.EDIT_MODE
                        ' Only DB_MODE rereads kit, font and numbers data. The three other modes
                        ' have empty branches, so only the slot fields above change and the data
                        ' the readers last loaded stays on screen. An unlisted mode string behaves
                        ' the same way.
                        Select Case Edit_Mode
                            Case "DB_MODE"
                                ' These three positions repeat the formulas used for the displayed
                                ' fields, so the data that is read matches what the combo and text
                                ' boxes show.
                                Dim Kit_Player_Position As Integer = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 2 + Parametres_2013.Slots_First_Kits_Pl_2013
                                Dim Fonts_Player_Position As Integer = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Fonts_PlHome_2013
                                Dim Numbers_Player_Position As Integer = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Numbers_PlHome_2013
                                ' The second argument is True here and False in the away loader.
                                ' The regular-range readers are used because ActivPlHome is 0.
                                Lire_Kits_Data(Kit_Player_Position, True)
                                Lire_Font_Data(Fonts_Player_Position)
                                Lire_Numbers_Data(Numbers_Player_Position)
                            Case "KITSERVER_MODE"


                            Case "OF_KITSERVER_MODE"


                            Case "OF_MODE"


                        End Select


                    ' Extra-range case: the regular combo shows N/A, and the slot fields use the
                    ' ExtraSlots bases with the same stride of 4 per location.
                    Case Is = 1
                        ComboBox_kit_loc.Text = "N/A"
                        '----------------------Remplir les Chaines d'emplacement des fonts halfs du joueur
                        TextBoxFont.Text = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Fonts_PlHome_2013
                        TextBoxNumbers.Text = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Numbers_PlHome_2013
                        ' Here PlHomeLoc indexes the extra-range list, so it must be below
                        ' NB_ExtraKits_2013 plus one. For example, PlHomeLoc 2 selects slot
                        ' ExtraSlots_First_Kits_Pl_2013 + 4.
                        ComboBox_dt0f_LOC.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc")))

                        Dim Edit_Mode As String = Parametres_Generaux.EDIT_MODE
                        Select Case Edit_Mode
                            Case "DB_MODE"
                                ' Same 2 * loc stride against the extra kit base. The _DLC readers
                                ' handle this range and take the same True argument as the regular
                                ' path.
                                Dim Kit_Player_Position As Integer = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 2 + Parametres_2013.ExtraSlots_First_Kits_Pl_2013
                                Dim Fonts_Player_Position As Integer = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Fonts_PlHome_2013
                                Dim Numbers_Player_Position As Integer = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Numbers_PlHome_2013
                                Lire_Kits_Data_DLC(Kit_Player_Position, True)
                                Lire_Font_Data_DLC(Fonts_Player_Position)
                                Lire_Numbers_Data_DLC(Numbers_Player_Position)
                            Case "KITSERVER_MODE"


                            Case "OF_KITSERVER_MODE"


                            Case "OF_MODE"

                        End Select


                    ' No stored kit: both slot combos go to N/A and the fields show dashes. No
                    ' reader is called and only the base kit picture is drawn.
                    Case Is = 255

                        ComboBox_kit_loc.Text = "N/A"
                        '----------------------Remplir les Chaines d'emplacement des fonts halfs du joueur
                        TextBoxFont.Text = "---"
                        TextBoxNumbers.Text = "---"
                        ComboBox_dt0f_LOC.Text = "N/A"
                        ' Image.FromFile throws if the file is missing.
                        Show_Base_Kit()

                End Select
                '---------Model------------------
                NumericUpDown_Kit_Model.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome3DModel")))
                '---------Collar----------------
                NumericUpDown_Collar.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeCollar")))
                '-------------------------------
                CheckBox_Kit_Flag.Checked = CBool((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeFlag")))

                '---------------------Back Name Pos------------------------------------
                ComboBox_Backname_Pos.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeBackNameLoc")))

                '---------------------Shape Name------------------------------------
                ComboBox_NameShape.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeNameShape")))

                '---------------------Short Number Pos--------------------------------
                ComboBox_Short_Num_Pos.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeShortNumPos")))
                '---------------------Front Number Pos----------------------------------
                ComboBox_Front_Num_Pos.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeFrontNumPos")))
                '---------------------Sleeves Badges----------------------------------
                ComboBox_Sleeves_Badges.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeSleeve")))
                '-------------------------------Shirt Color-----------------------------------
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeShirtColor"), PictureBoxShirtColor)
                '-------------------------------Short Color-----------------------------------
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeShortColor"), PictureBoxShortColor)
                '-------------------------------Socks Color-----------------------------------
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeSocksColor"), PictureBoxSocksColor)

                '-------------------------------Back Number Pos LR------------------------
                NumericUpDown119.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeBack_Num_Pos_LR")))

                '-------------------------------Back Number Size-----------------------------
                NumericUpDown120.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeBack_Num_Size")))

                '-------------------------------Front Number Size-----------------------------
                NumericUpDown116.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeFront_Num_Size")))
                '--------------------------Front Number Pos UD-------------------------
                NumericUpDown117.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeFront_Num_Pos_UD")))
                '---------------------------Front Number Pos LR-----------------------
                NumericUpDown118.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeFront_Num_Pos_LR")))

                '-------------------------------Short Number Size-----------------------------
                NumericUpDown113.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeShort_Num_Size")))
                '---------------------------Short Number Pos LR-----------------------------
                NumericUpDown111.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeShort_Num_Pos_LR")))
                '-------------------------Short Number Pos UD-------------------------------
                NumericUpDown112.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeShort_Num_Pos_UD")))
                '-------------------------------Font Pos Up-----------------------------
                NumericUpDown114.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Font_Pos")))
                '-------------------------------Font Size-----------------------------
                NumericUpDown115.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Font_Size")))
                '----------------------------------Kit Type---------------------------
                ComboBox_Kit_Type.SelectedIndex = CInt((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Tecfit")))
                '-------------------------------Icon Form--------------------------------------
                NumericUpDown_Icon_Form.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Icon_Form")))
                '-------------------------------Second Shirt Color-----------------------------------
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHomeSecondShirtColor"), PictureBox_Second_Shirt_Color)
                ' The sleeve badge positions, like every assignment from the model onward, run for
                ' all ActivPlHome values, 255 included. NumericUpDown.Value throws if the stored
                ' value lies outside the control's Minimum to Maximum range, and the controls
                ' after it are then left unchanged.
                NumericUpDown184.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Long_Sleeve_Badge_Left_Pos")))
                NumericUpDown185.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Short_Sleeve_Badge_Left_Pos")))
                NumericUpDown183.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Long_Sleeve_Badge_Right_Pos")))
                NumericUpDown186.Value = CDec((Main_Form.Table_CL_Kits_2013.Rows(ind).Item("PlHome_Short_Sleeve_Badge_Right_Pos")))

            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the away player kit for the team at row SI4. Here the row comes from Table_Teams_2013
    ''' itself through Find_Index_Team, and the fonts and numbers fields use the PlAway bases. The
    ''' slot lists are rebuilt exactly as in the home loader, so the item-index rules there hold
    ''' here too.
    ''' </summary>
    Private Sub Afficher_Kits_Player_Away(ByVal SI4 As Integer)

        ComboBox_kit_loc.Items.Clear()
        For J = 0 To Parametres_2013.NB_Kits_2013 - 1


            ComboBox_kit_loc.Items.Add(2 * J + Parametres_2013.Slots_First_Kits_Pl_2013)

        Next
        ComboBox_kit_loc.Items.Add("N/A")
        ComboBox_dt0f_LOC.Items.Clear()
        For J = 0 To Parametres_2013.NB_ExtraKits_2013 - 1

            ComboBox_dt0f_LOC.Items.Add(2 * J + Parametres_2013.ExtraSlots_First_Kits_Pl_2013)

        Next
        ComboBox_dt0f_LOC.Items.Add("N/A")


        If ToolStripListTeam.SelectedIndex >= 0 Then
            Dim ID_Team As Integer = CInt((Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")))
            ' An empty string from Find_Index_Team means no row for this ID, and the method then
            ' leaves every kit control as it was.
            If Find_Index_Team(ID_Team) <> "" Then
                Dim ind As Integer = CInt(Find_Index_Team(ID_Team))

                ' Same three-way branch on the stored kit state as the home loader. Any other
                ' value skips straight to the shared fields.
                Select Case Main_Form.Table_Teams_2013.Rows(ind).Item("ActivPlHome")
                    Case Is = 0

                        ComboBox_kit_loc.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc")))
                        '----------------------Remplir les Chaines d'emplacement des fonts du joueur
                        TextBoxFont.Text = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Fonts_PlAway_2013
                        ' Stride 4 again, now from the away fonts and numbers bases; location 1,
                        ' for example, gives base plus 4.
                        TextBoxNumbers.Text = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Numbers_PlAway_2013
                        ComboBox_dt0f_LOC.Text = "N/A"

                        Dim Edit_Mode As String = Parametres_Generaux.EDIT_MODE
                        Select Case Edit_Mode
                            Case "DB_MODE"
                                Dim Kit_Player_Position As Integer = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 2 + Parametres_2013.Slots_First_Kits_Pl_2013
                                Dim Fonts_Player_Position As Integer = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Fonts_PlAway_2013
                                Dim Numbers_Player_Position As Integer = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.Slots_First_Numbers_PlAway_2013
                                ' The second argument is False here, against True in the home
                                ' loader, so the same Lire_Kits_Data reader serves both kits.
                                Lire_Kits_Data(Kit_Player_Position, False)
                                Lire_Font_Data(Fonts_Player_Position)
                                Lire_Numbers_Data(Numbers_Player_Position)
                            ' This branch is empty, as are the two below: no data is reread and
                            ' only the slot fields are refreshed.
                            Case "KITSERVER_MODE"

                            Case "OF_KITSERVER_MODE"


                            Case "OF_MODE"


                        End Select


                    Case Is = 1

                        ComboBox_kit_loc.Text = "N/A"
                        '----------------------Remplir les Chaines d'emplacement des fonts halfs du joueur
                        TextBoxFont.Text = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Fonts_PlAway_2013
                        TextBoxNumbers.Text = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Numbers_PlAway_2013
                        ' This selects by index in the extra-range list. The regular list was set
                        ' to N/A just above, so only one combo shows a real slot at a time.
                        ComboBox_dt0f_LOC.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc")))

                        Dim Edit_Mode As String = Parametres_Generaux.EDIT_MODE
                        Select Case Edit_Mode
                            Case "DB_MODE"
                                ' Extra-range positions go to the _DLC readers, again with False
                                ' for the away kit.
                                Dim Kit_Player_Position As Integer = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 2 + Parametres_2013.ExtraSlots_First_Kits_Pl_2013
                                Dim Fonts_Player_Position As Integer = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Fonts_PlAway_2013
                                Dim Numbers_Player_Position As Integer = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlHomeLoc"))) * 4 + Parametres_2013.ExtraSlots_First_Numbers_PlAway_2013
                                Lire_Kits_Data_DLC(Kit_Player_Position, False)
                                Lire_Font_Data_DLC(Fonts_Player_Position)
                                Lire_Numbers_Data_DLC(Numbers_Player_Position)
                            Case "KITSERVER_MODE"

                            Case "OF_KITSERVER_MODE"


                            Case "OF_MODE"


                        End Select


                    ' No stored kit: dashes in both slot fields, the base kit shown, and no reader
                    ' called.
                    Case Is = 255

                        ComboBox_kit_loc.Text = "N/A"
                        '----------------------Remplir les Chaines d'emplacement des fonts halfs du joueur
                        TextBoxFont.Text = "---"
                        TextBoxNumbers.Text = "---"
                        ComboBox_dt0f_LOC.Text = "N/A"
                        ' The base image file must exist; Image.FromFile throws otherwise.
                        Show_Base_Kit()

                End Select
                '---------Model------------------
                NumericUpDown_Kit_Model.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway3DModel")))
                '---------Collar----------------
                NumericUpDown_Collar.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayCollar")))

                '-------------------------------
                CheckBox_Kit_Flag.Checked = CBool((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayFlag")))

                '---------------------Back Name Pos------------------------------------
                ComboBox_Backname_Pos.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayBackNameLoc")))

                '---------------------Shape Name------------------------------------
                ComboBox_NameShape.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayNameShape")))

                '---------------------Short Number Pos--------------------------------
                ComboBox_Short_Num_Pos.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayShortNumPos")))
                '---------------------Front Number Pos----------------------------------
                ComboBox_Front_Num_Pos.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayFrontNumPos")))
                '---------------------Sleeves Badges----------------------------------
                ComboBox_Sleeves_Badges.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwaySleeve")))
                '-------------------------------Shirt Color-----------------------------------
                AfficherColor(Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayShirtColor"), PictureBoxShirtColor)
                '-------------------------------Short Color-----------------------------------
                AfficherColor(Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayShortColor"), PictureBoxShortColor)
                '-------------------------------Socks Color-----------------------------------
                AfficherColor(Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwaySocksColor"), PictureBoxSocksColor)

                '-------------------------------Back Number Pos LR------------------------
                NumericUpDown119.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayBack_Num_Pos_LR")))

                '-------------------------------Back Number Size-----------------------------
                NumericUpDown120.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayBack_Num_Size")))

                '-------------------------------Front Number Size-----------------------------
                NumericUpDown116.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayFront_Num_Size")))
                '--------------------------Front Number Pos UD-------------------------
                NumericUpDown117.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayFront_Num_Pos_UD")))
                '---------------------------Front Number Pos LR-----------------------
                NumericUpDown118.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayFront_Num_Pos_LR")))

                '-------------------------------Short Number Size-----------------------------
                NumericUpDown113.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayShort_Num_Size")))
                '---------------------------Short Number Pos LR-----------------------------
                NumericUpDown111.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayShort_Num_Pos_LR")))
                '-------------------------Short Number Pos UD-------------------------------
                NumericUpDown112.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwayShort_Num_Pos_UD")))
                '-------------------------------Font Pos Up-----------------------------
                NumericUpDown114.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Font_Pos")))
                '-------------------------------Font Size-----------------------------
                NumericUpDown115.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Font_Size")))
                '----------------------------------Kit Type---------------------------
                ComboBox_Kit_Type.SelectedIndex = CInt((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Tecfit")))
                '-------------------------------Icon Form--------------------------------------
                NumericUpDown_Icon_Form.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Icon_Form")))
                '-------------------------------Second Shirt Color-----------------------------------
                AfficherColor(Main_Form.Table_Teams_2013.Rows(ind).Item("PlAwaySecondShirtColor"), PictureBox_Second_Shirt_Color)
                ' The sleeve badge positions close the shared block that runs after every branch.
                ' Out-of-range values make NumericUpDown.Value throw, so any badge controls after
                ' the failing one stay unchanged.
                NumericUpDown184.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Long_Sleeve_Badge_Left_Pos")))
                NumericUpDown185.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Short_Sleeve_Badge_Left_Pos")))
                NumericUpDown183.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Long_Sleeve_Badge_Right_Pos")))
                NumericUpDown186.Value = CDec((Main_Form.Table_Teams_2013.Rows(ind).Item("PlAway_Short_Sleeve_Badge_Right_Pos")))
            End If
        End If

    End Sub

End Class
