' Fills the goalkeeper home kit area of the teams editor from the CL kits table and keeps the
' small preview panels and the larger KitsView window in step with the kit option controls.
' Afficher_CL_Kits_GK_Home rebuilds the two slot lists, then sets location, font, number and
' option controls from the selected team's row. Setting those controls also raises the change
' handlers below, so the order of assignments decides which values remain. Slot lists and text
' boxes share one layout: kit slots step by 2 per location, font and number slots by 4.
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.Office.Interop

Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form


#Region "Kits"

    ''' <summary>
    ''' SI4 is a row index into Main_Form.Table_Teams_2013; the team's ID from that row locates its
    ''' row in Table_CL_Kits_2013.
    ''' </summary>
    Private Sub Afficher_CL_Kits_GK_Home(ByVal SI4 As Integer)

        Dim i, j, K, L, M, n, P, q, r, s, t, u, v As Integer
        ComboBox_kit_loc.Items.Clear()
        ' Item j is slot 2*j + Slots_First_Kits_GK_2013, so SelectedIndex equals the stored
        ' location index; "N/A" is appended last and sits at index NB_Kits_2013.
        For j = 0 To NB_Kits_2013 - 1
            ComboBox_kit_loc.Items.Add(2 * j + Slots_First_Kits_GK_2013)
        Next
        ComboBox_kit_loc.Items.Add("N/A")
        'DT0F

        ComboBox_dt0f_LOC.Items.Clear()

        For j = 0 To NB_ExtraKits_2013 - 1
            ComboBox_dt0f_LOC.Items.Add(2 * j + ExtraSlots_First_Kits_GK_2013)
        Next
        ComboBox_dt0f_LOC.Items.Add("N/A")


        ' With no team selected in the tool strip list, nothing is loaded and the lists stay
        ' freshly filled with no selection.
        If ToolStripListTeam.SelectedIndex >= 0 Then
            i = Main_Form.Table_Teams_2013.Rows(SI4).Item("ID")
            ' An empty result means the team has no CL kits row, and every control below keeps its
            ' previous value.
            If Not Find_Index_CL_Kits(i) = "" Then
                K = Find_Index_CL_Kits(i)
                ' The activation value picks the slot family: 0 uses the regular slots, 1 uses the
                ' extra slots, 255 uses neither. Any other value matches no case, so the text
                ' boxes keep their previous contents while the options below still load.
                Select Case Main_Form.Table_CL_Kits_2013.Rows(K).Item("ActivPlHome")
                    Case 0 'Activation des kits et des polices
                        ' This raises ComboBox_kit_loc_SelectedIndexChanged, which writes font and
                        ' number slots from ToolStripComboBox_Kits. The two lines after it
                        ' overwrite them with GK home values. Example: location 3 gives font slot
                        ' 12 + Slots_First_Fonts_GKHome_2013.
                        ComboBox_kit_loc.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc")
                        TextBoxFont.Text = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + Slots_First_Fonts_GKHome_2013
                        TextBoxNumbers.Text = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + Slots_First_Numbers_GKHome_2013
                        ' If this raises the dt0f handler, it returns at once because the text is
                        ' "N/A", leaving the text boxes as just set.
                        ComboBox_dt0f_LOC.Text = "N/A"
                        ' Only DB_MODE reads slot data here; the other edit modes only show the
                        ' slot numbers.
                        Select Case EDIT_MODE
                            Case "DB_MODE"
                                ' Kit slots step by 2 and font and number slots by 4. Example:
                                ' location 3 reads kit slot 6 + Slots_First_Kits_GK_2013, which
                                ' matches the combo item shown.
                                M = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 2 + Slots_First_Kits_GK_2013
                                s = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + Slots_First_Fonts_GKHome_2013
                                t = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + Slots_First_Numbers_GKHome_2013
                                Lire_Kits_Data(M, True)
                                Lire_Font_Data(s)
                                Lire_Numbers_Data(t)
                            Case "KITSERVER_MODE"

                            Case "OF_KITSERVER_MODE"

                            Case "OF_MODE"

                        End Select

                    Case 1 'données caractéristiques seulement
                        ComboBox_kit_loc.Text = "N/A"
                        TextBoxFont.Text = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + ExtraSlots_First_Fonts_GKHome_2013
                        TextBoxNumbers.Text = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + ExtraSlots_First_Numbers_GKHome_2013

                        ' This runs after the text boxes are filled, so the dt0f handler's values
                        ' are the ones left. They equal the lines above only when
                        ' ToolStripComboBox_Kits is at index 2.
                        ComboBox_dt0f_LOC.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc")
                        Select Case EDIT_MODE
                            Case "DB_MODE"
                                P = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 2 + ExtraSlots_First_Kits_GK_2013
                                q = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + ExtraSlots_First_Fonts_GKHome_2013
                                r = Main_Form.Table_CL_Kits_2013.Rows(K).Item("PlHomeLoc") * 4 + ExtraSlots_First_Numbers_GKHome_2013
                                Lire_Kits_Data_DLC(P, True)
                                Lire_Font_Data_DLC(q)
                                Lire_Numbers_Data_DLC(r)
                            Case "KITSERVER_MODE"

                            Case "OF_KITSERVER_MODE"

                            Case "OF_MODE"

                        End Select


                    Case 255 'rien
                        ComboBox_kit_loc.Text = "N/A"
                        TextBoxFont.Text = "---"
                        TextBoxNumbers.Text = "---"
                        ComboBox_dt0f_LOC.Text = "N/A"
                        ' Neither location list keeps a slot here, and the text boxes show "---"
                        ' in place of slot numbers.
                        Show_Base_Kit()
                End Select
                ' These options load for every activation value. Each assignment throws if the
                ' stored value is outside the control's range or item count.
                NumericUpDown_Kit_Model.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome3DModel")
                NumericUpDown_Collar.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeCollar")
                CheckBox_Kit_Flag.Checked = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeFlag")
                ComboBox_Backname_Pos.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeBackNameLoc")
                ' Setting the name shape after the backname position lets shapes 2 and 3 move
                ' Panel9 to y 14, overriding the y 12 set for position 1.
                ComboBox_NameShape.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeNameShape")

                ComboBox_Short_Num_Pos.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeShortNumPos")
                ComboBox_Front_Num_Pos.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeFrontNumPos")
                ComboBox_Sleeves_Badges.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeSleeve")
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeShirtColor"), PictureBoxShirtColor)
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeShortColor"), PictureBoxShortColor)
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeSocksColor"), PictureBoxSocksColor)

                ' These numeric boxes hold number and font placement values. Assigning Value
                ' outside Minimum to Maximum raises ArgumentOutOfRangeException.
                NumericUpDown119.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeBack_Num_Pos_LR")
                NumericUpDown120.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeBack_Num_Size")
                NumericUpDown116.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeFront_Num_Size")
                NumericUpDown117.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeFront_Num_Pos_UD")
                NumericUpDown118.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeFront_Num_Pos_LR")
                NumericUpDown113.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeShort_Num_Size")
                NumericUpDown111.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeShort_Num_Pos_LR")
                NumericUpDown112.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeShort_Num_Pos_UD")
                NumericUpDown114.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Font_Pos")
                NumericUpDown115.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Font_Size")
                ' The stored value is used directly as an item index of ComboBox_Kit_Type.
                ComboBox_Kit_Type.SelectedIndex = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Tecfit")
                NumericUpDown_Icon_Form.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Icon_Form")
                AfficherColor(Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHomeSecondShirtColor"), PictureBox_Second_Shirt_Color)
                NumericUpDown184.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Long_Sleeve_Badge_Left_Pos")
                NumericUpDown185.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Short_Sleeve_Badge_Left_Pos")
                NumericUpDown183.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Long_Sleeve_Badge_Right_Pos")
                NumericUpDown186.Value = Main_Form.Table_CL_Kits_2013.Rows(K).Item("GKHome_Short_Sleeve_Badge_Right_Pos")


            End If

        End If

    End Sub


    ''' <summary>
    ''' ShowDialog is modal, so this form waits until KitsRelink closes.
    ''' </summary>
    Private Sub ToolStripButton_Kits_Relink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Kits_Relink.Click

        KitsRelink.ShowDialog()

    End Sub


    ''' <summary>
    ''' Show is not modal, so KitsView stays open while the handlers below keep moving its panels.
    ''' </summary>
    Private Sub Panel_Kit_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_Kit.DoubleClick

        KitsView.Show()

    End Sub


    ''' <summary>
    ''' Runs for user picks and for assignments from Afficher_CL_Kits_GK_Home.
    ''' ToolStripComboBox_Kits index 0, 1 or 2 selects the PlHome, PlAway or GKHome slot bases; any
    ''' other index leaves the text boxes alone. Example: index 1 with location 2 gives font slot 8
    ''' + Slots_First_Fonts_PlAway_2013.
    ''' </summary>
    Private Sub ComboBox_kit_loc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_kit_loc.SelectedIndexChanged

        If ComboBox_kit_loc.Text = "N/A" Then Exit Sub
        ' Clearing the extra list keeps only one of the two location lists holding a slot at a
        ' time.
        ComboBox_dt0f_LOC.Text = "N/A"
        Select Case ToolStripComboBox_Kits.SelectedIndex
            Case 0
                TextBoxFont.Text = ComboBox_kit_loc.SelectedIndex * 4 + Slots_First_Fonts_PlHome_2013
                TextBoxNumbers.Text = ComboBox_kit_loc.SelectedIndex * 4 + Slots_First_Numbers_PlHome_2013
            Case 1
                TextBoxFont.Text = ComboBox_kit_loc.SelectedIndex * 4 + Slots_First_Fonts_PlAway_2013
                TextBoxNumbers.Text = ComboBox_kit_loc.SelectedIndex * 4 + Slots_First_Numbers_PlAway_2013
            Case 2
                TextBoxFont.Text = ComboBox_kit_loc.SelectedIndex * 4 + Slots_First_Fonts_GKHome_2013
                TextBoxNumbers.Text = ComboBox_kit_loc.SelectedIndex * 4 + Slots_First_Numbers_GKHome_2013
        End Select

    End Sub

    ''' <summary>
    ''' Mirrors the regular location handler but uses the ExtraSlots bases and clears the regular
    ''' list instead.
    ''' </summary>
    Private Sub ComboBox_dt0f_LOC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_dt0f_LOC.SelectedIndexChanged

        If ComboBox_dt0f_LOC.Text = "N/A" Then Exit Sub
        ComboBox_kit_loc.Text = "N/A"
        Select Case ToolStripComboBox_Kits.SelectedIndex
            Case 0
                TextBoxFont.Text = ComboBox_dt0f_LOC.SelectedIndex * 4 + ExtraSlots_First_Fonts_PlHome_2013
                TextBoxNumbers.Text = ComboBox_dt0f_LOC.SelectedIndex * 4 + ExtraSlots_First_Numbers_PlHome_2013
            Case 1
                TextBoxFont.Text = ComboBox_dt0f_LOC.SelectedIndex * 4 + ExtraSlots_First_Fonts_PlAway_2013
                TextBoxNumbers.Text = ComboBox_dt0f_LOC.SelectedIndex * 4 + ExtraSlots_First_Numbers_PlAway_2013
            Case 2
                TextBoxFont.Text = ComboBox_dt0f_LOC.SelectedIndex * 4 + ExtraSlots_First_Fonts_GKHome_2013
                TextBoxNumbers.Text = ComboBox_dt0f_LOC.SelectedIndex * 4 + ExtraSlots_First_Numbers_GKHome_2013
        End Select

    End Sub

    ''' <summary>
    ''' Value 0 removes the picture but leaves Label903 with its previous text. Values above 8 match
    ''' no case and keep the last picture. Image.FromFile throws if the file is missing under the
    ''' startup path.
    ''' </summary>
    Private Sub NumericUpDown_Collar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Collar.ValueChanged

        Select Case NumericUpDown_Collar.Value
            Case 0 : PictureBox_Collar.BackgroundImage = Nothing
            Case 1 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_001.tex.png") : Label903.Text = "On Round"
            Case 2 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_002.tex.png") : Label903.Text = "Off Round"
            Case 3 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_003.tex.png") : Label903.Text = "On V Shape"
            Case 4 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_004.tex.png") : Label903.Text = "Off V Shape"
            Case 5 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_005.tex.png") : Label903.Text = "??"
            Case 6 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_006.tex.png") : Label903.Text = "??"
            Case 7 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_007.tex.png") : Label903.Text = "??"
            Case 8 : PictureBox_Collar.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Edit mode/edit_collar_008.tex.png") : Label903.Text = "??"
        End Select

    End Sub

    ''' <summary>
    ''' KitsView coordinates are this form's doubled, for example (220, 12) becomes (440, 24). Index
    ''' 0 hides the name panel and disables the shape list. Index 1 enables the shape list, so its
    ''' image comes from the shape handler. Index 2 sets a fixed image itself.
    ''' </summary>
    Private Sub ComboBox_Backname_Pos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Backname_Pos.SelectedIndexChanged

        Select Case ComboBox_Backname_Pos.SelectedIndex
            Case 0
                ComboBox_NameShape.Enabled = False
                Panel9.Visible = False
                KitsView.Panel9.Visible = False
            Case 1
                NumericUpDown114.Value = 24
                ComboBox_NameShape.Enabled = True
                Panel9.Location = New Point(220, 12)
                Panel9.Visible = True
                KitsView.Panel9.Location = New Point(440, 24)
                KitsView.Panel9.Visible = True
            Case 2
                NumericUpDown114.Value = 2
                ComboBox_NameShape.Enabled = False
                Panel9.Location = New Point(220, 100)
                Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_1 .png")
                Panel9.Visible = True
                KitsView.Panel9.Location = New Point(440, 200)
                KitsView.Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_1 .png")
                KitsView.Panel9.Visible = True

        End Select

    End Sub


    ''' <summary>
    ''' Shapes 0 and 1 only swap the image and keep the panel location set by the backname handler.
    ''' Shapes 2 and 3 also move it to y 14, which is y 28 in KitsView.
    ''' </summary>
    Private Sub ComboBox_NameShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_NameShape.SelectedIndexChanged

        Select Case ComboBox_NameShape.SelectedIndex
            Case 0
                Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_1 .png")
                KitsView.Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_1 .png")

            Case 1
                Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_2 .png")
                KitsView.Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_2 .png")
            Case 2
                Panel9.Location = New Point(220, 14)
                Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_3 .png")
                KitsView.Panel9.Location = New Point(440, 28)
                KitsView.Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_3 .png")
            Case 3

                Panel9.Location = New Point(220, 14)
                Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_4 .png")
                KitsView.Panel9.Location = New Point(440, 28)
                KitsView.Panel9.BackgroundImage = Image.FromFile(Application.StartupPath & "/Ressources/Kits/Back_font_4 .png")

        End Select

    End Sub

    ''' <summary>
    ''' Index 0 hides the front number panel in both views. Indexes 1 and 2 place it at two fixed
    ''' spots, with KitsView using doubled coordinates such as (91, 62) to (182, 124).
    ''' </summary>
    Private Sub ComboBox_Front_Num_Pos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Front_Num_Pos.SelectedIndexChanged

        Select Case ComboBox_Front_Num_Pos.SelectedIndex
            Case 0
                Panel11.Visible = False
                KitsView.Panel11.Visible = False
            Case 1
                Panel11.Location = New Point(91, 62)
                Panel11.Visible = True
                KitsView.Panel11.Location = New Point(182, 124)
                KitsView.Panel11.Visible = True
            Case 2
                Panel11.Location = New Point(63, 40)
                Panel11.Visible = True
                KitsView.Panel11.Location = New Point(126, 80)
                KitsView.Panel11.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Works like the front number handler for the shorts number panel. Index 1 maps (145, 227)
    ''' here to (290, 454) in KitsView.
    ''' </summary>
    Private Sub ComboBox_Short_Num_Pos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Short_Num_Pos.SelectedIndexChanged

        Select Case ComboBox_Short_Num_Pos.SelectedIndex
            Case 0
                Panel10.Visible = False
                KitsView.Panel10.Visible = False
            Case 1
                Panel10.Location = New Point(145, 227)
                Panel10.Visible = True
                KitsView.Panel10.Location = New Point(290, 454)
                KitsView.Panel10.Visible = True
            Case 2
                Panel10.Location = New Point(39, 213)
                Panel10.Visible = True
                KitsView.Panel10.Location = New Point(78, 426)
                KitsView.Panel10.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Gives a visible cue for the flag option: bold 9 point when checked, regular 8 point
    ''' otherwise. A new Font object is created on each change.
    ''' </summary>
    Private Sub CheckBox_Kit_FLag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Kit_Flag.CheckedChanged

        If CheckBox_Kit_Flag.Checked Then
            CheckBox_Kit_Flag.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
        Else
            CheckBox_Kit_Flag.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
        End If

    End Sub


#End Region

End Class
