' Copies a Master League team's kit choices from the editor form into the kits09LM record,
' previews the chosen logo and stadium, and shows the About box. A separate renderer class paints
' checked toolbar buttons. Each of the four kits (goalkeeper and player, home and away) has two
' location lists that are kept mutually exclusive: picking a real entry in one resets the other to
' N/A and fills four text boxes with numbers computed from the picked index. The save button then
' reads which list of each pair is set to choose the kit's activation flag and location, and
' copies seven attribute lists. Kit colours do not wait for save: each colour box click packs the
' chosen colour into five bits per channel and writes it to kits09LM at once.
Imports checksum.checksum
Partial Public Class ML_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each kit is settled by its pair of location lists. If both are N/A, activation is 255,
    ''' location is 254 and the other kit fields keep their old values. If only the first list (the
    ''' cv0f one for home kits, ComboBox72 or ComboBox63 for away) is set, activation is 1. If only
    ''' the second is set, activation is 0. In both set cases the location is that list's
    ''' SelectedIndex and the seven attribute lists are stored as indexes. If both lists show
    ''' something other than N/A, no branch runs and the kit is left unchanged; the change handlers
    ''' below normally keep that state from arising.
    ''' </summary>
    Private Sub ButtonSavekitsML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSavekitsML.Click
        If (ComboBoxGKH_cv0f.SelectedItem = "N/A") And (ComboBoxGKH_cv06.SelectedItem = "N/A") Then
            kits09LM.ActivGKHome = 255
            kits09LM.GKHomeLocation = 254
        ElseIf (ComboBoxGKH_cv0f.SelectedItem <> "N/A") And (ComboBoxGKH_cv06.SelectedItem = "N/A") Then
            kits09LM.ActivGKHome = 1
            ' Both set branches share the same seven attribute boxes, so switching a kit from one
            ' location list to the other keeps its model, collar, flag and number settings.
            kits09LM.GKHomeLocation = ComboBoxGKH_cv0f.SelectedIndex
            kits09LM.GKHome3DModel = ComboBox98.SelectedIndex
            kits09LM.GKHomeCollar = ComboBox97.SelectedIndex
            kits09LM.GKHomeFlag = ComboBox96.SelectedIndex
            kits09LM.GKHomeBackNameLoc = ComboBox95.SelectedIndex
            kits09LM.GKHomeNameShape = ComboBox94.SelectedIndex
            kits09LM.GKHomeShortNumLoc = ComboBox93.SelectedIndex
            kits09LM.GKHomeFrontNumLoc = ComboBox92.SelectedIndex
        ElseIf (ComboBoxGKH_cv0f.SelectedItem = "N/A") And (ComboBoxGKH_cv06.SelectedItem <> "N/A") Then
            kits09LM.ActivGKHome = 0
            kits09LM.GKHomeLocation = ComboBoxGKH_cv06.SelectedIndex
            kits09LM.GKHome3DModel = ComboBox98.SelectedIndex
            kits09LM.GKHomeCollar = ComboBox97.SelectedIndex
            kits09LM.GKHomeFlag = ComboBox96.SelectedIndex
            kits09LM.GKHomeBackNameLoc = ComboBox95.SelectedIndex
            kits09LM.GKHomeNameShape = ComboBox94.SelectedIndex
            kits09LM.GKHomeShortNumLoc = ComboBox93.SelectedIndex
            kits09LM.GKHomeFrontNumLoc = ComboBox92.SelectedIndex
        End If
        If (ComboBoxPLH_cv0f.SelectedItem = "N/A") And (ComboBoxPLH_cv06.SelectedItem = "N/A") Then
            kits09LM.ActivPlHome = 255
            kits09LM.PlHomeLocation = 254
        ElseIf (ComboBoxPLH_cv0f.SelectedItem <> "N/A") And (ComboBoxPLH_cv06.SelectedItem = "N/A") Then
            kits09LM.ActivPlHome = 1
            kits09LM.PlHomeLocation = ComboBoxPLH_cv0f.SelectedIndex
            kits09LM.PlHome3DModel = ComboBox89.SelectedIndex
            kits09LM.PlHomeCollar = ComboBox88.SelectedIndex
            kits09LM.PlHomeFlag = ComboBox87.SelectedIndex
            kits09LM.PlHomeBackNameLoc = ComboBox86.SelectedIndex
            kits09LM.PlHomeNameShape = ComboBox85.SelectedIndex
            kits09LM.PlHomeShortNumLoc = ComboBox84.SelectedIndex
            kits09LM.PlHomeFrontNumLoc = ComboBox83.SelectedIndex
        ElseIf (ComboBoxPLH_cv0f.SelectedItem = "N/A") And (ComboBoxPLH_cv06.SelectedItem <> "N/A") Then
            kits09LM.ActivPlHome = 0
            kits09LM.PlHomeLocation = ComboBoxPLH_cv06.SelectedIndex
            kits09LM.PlHome3DModel = ComboBox89.SelectedIndex
            kits09LM.PlHomeCollar = ComboBox88.SelectedIndex
            kits09LM.PlHomeFlag = ComboBox87.SelectedIndex
            kits09LM.PlHomeBackNameLoc = ComboBox86.SelectedIndex
            kits09LM.PlHomeNameShape = ComboBox85.SelectedIndex
            kits09LM.PlHomeShortNumLoc = ComboBox84.SelectedIndex
            kits09LM.PlHomeFrontNumLoc = ComboBox83.SelectedIndex
        End If
        ' Away goalkeeper pair: ComboBox72 takes the role of the first (cv0f) list and ComboBox73
        ' the second (cv06), matching their change handlers below; ComboBox80 down to ComboBox74
        ' hold its attributes.
        If (ComboBox72.SelectedItem = "N/A") And (ComboBox73.SelectedItem = "N/A") Then
            kits09LM.ActivGKAway = 255
            kits09LM.GKAwayLocation = 254
        ElseIf (ComboBox72.SelectedItem <> "N/A") And (ComboBox73.SelectedItem = "N/A") Then
            kits09LM.ActivGKAway = 1
            kits09LM.GKAwayLocation = ComboBox72.SelectedIndex
            kits09LM.GKAway3DModel = ComboBox80.SelectedIndex
            kits09LM.GKAwayCollar = ComboBox79.SelectedIndex
            kits09LM.GKAwayFlag = ComboBox78.SelectedIndex
            kits09LM.GKAwayBackNameLoc = ComboBox77.SelectedIndex
            kits09LM.GKAwayNameShape = ComboBox76.SelectedIndex
            kits09LM.GKAwayShortNumLoc = ComboBox75.SelectedIndex
            kits09LM.GKAwayFrontNumLoc = ComboBox74.SelectedIndex
        ElseIf (ComboBox72.SelectedItem = "N/A") And (ComboBox73.SelectedItem <> "N/A") Then
            kits09LM.ActivGKAway = 0
            kits09LM.GKAwayLocation = ComboBox73.SelectedIndex
            kits09LM.GKAway3DModel = ComboBox80.SelectedIndex
            kits09LM.GKAwayCollar = ComboBox79.SelectedIndex
            kits09LM.GKAwayFlag = ComboBox78.SelectedIndex
            kits09LM.GKAwayBackNameLoc = ComboBox77.SelectedIndex
            kits09LM.GKAwayNameShape = ComboBox76.SelectedIndex
            kits09LM.GKAwayShortNumLoc = ComboBox75.SelectedIndex
            kits09LM.GKAwayFrontNumLoc = ComboBox74.SelectedIndex
        End If
        ' Away player pair: ComboBox63 is the first (cv0f) list and ComboBox64 the second (cv06);
        ' ComboBox71 down to ComboBox65 hold its attributes.
        If (ComboBox63.SelectedItem = "N/A") And (ComboBox64.SelectedItem = "N/A") Then
            kits09LM.ActivPlAway = 255
            kits09LM.PlAwayLocation = 254
        ElseIf (ComboBox63.SelectedItem <> "N/A") And (ComboBox64.SelectedItem = "N/A") Then
            kits09LM.ActivPlAway = 1
            kits09LM.PlAwayLocation = ComboBox63.SelectedIndex
            kits09LM.PlAway3DModel = ComboBox71.SelectedIndex
            kits09LM.PlAwayCollar = ComboBox70.SelectedIndex
            kits09LM.PlAwayFlag = ComboBox69.SelectedIndex
            kits09LM.PlAwayBackNameLoc = ComboBox68.SelectedIndex
            kits09LM.PlAwayNameShape = ComboBox67.SelectedIndex
            kits09LM.PlAwayShortNumLoc = ComboBox66.SelectedIndex
            kits09LM.PlAwayFrontNumLoc = ComboBox65.SelectedIndex
        ElseIf (ComboBox63.SelectedItem = "N/A") And (ComboBox64.SelectedItem <> "N/A") Then
            kits09LM.ActivPlAway = 0
            kits09LM.PlAwayLocation = ComboBox64.SelectedIndex
            kits09LM.PlAway3DModel = ComboBox71.SelectedIndex
            kits09LM.PlAwayCollar = ComboBox70.SelectedIndex
            kits09LM.PlAwayFlag = ComboBox69.SelectedIndex
            kits09LM.PlAwayBackNameLoc = ComboBox68.SelectedIndex
            kits09LM.PlAwayNameShape = ComboBox67.SelectedIndex
            kits09LM.PlAwayShortNumLoc = ComboBox66.SelectedIndex
            kits09LM.PlAwayFrontNumLoc = ComboBox65.SelectedIndex
        End If
    End Sub
    ''' <summary>
    ''' Loads the 128 and 64 pixel previews from files named by the selected index under the
    ''' start-up folder. For example, index 12 reads Ressources\Flags\128x128\12.Png and the
    ''' matching 64x64 file. Backslashes become forward slashes before loading.
    ''' </summary>
    Private Sub ComboBoxLogoML_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLogoML.SelectedIndexChanged
        Try
            Dim logo As Integer = ComboBoxLogoML.SelectedIndex
            Me.PictureBoxLogo128ML.Image = Image.FromFile((Application.StartupPath & "\Ressources\Flags\128x128\" & logo & ".Png").Replace("\", "/"))
            Me.PictureBoxLogo64ML.Image = Image.FromFile((Application.StartupPath & "\Ressources\Flags\64x64\" & logo & ".Png").Replace("\", "/"))
        Catch ex As Exception
            ' Any load failure falls back to the embedded default flags for both boxes, even if
            ' the 128 pixel image had already loaded. Examples are a missing file, or index -1
            ' when nothing is selected, which asks for -1.Png.
            Me.PictureBoxLogo128ML.Image = My.Resources.flag128
            Me.PictureBoxLogo64ML.Image = My.Resources.flag64
        End Try
    End Sub
    Private Sub ComboBoxStadeML_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxStadeML.SelectedIndexChanged
        Dim valeur As Integer = ComboBoxStadeML.SelectedIndex
        Select Case valeur
            Case 0
                PictureBoxStadeML.Image = My.Resources.NoStadiumPreview
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            Case 6
            Case 7
            Case 8
            Case 9
            Case 10
            Case 11
            Case 12
            Case 13
            Case 14
            Case 15
            Case 16
            Case 17
            Case 18
            Case 19
            Case 20
        End Select
    End Sub
    ''' <summary>
    ''' Lets the user pick the home goalkeeper colour, shows it on the box and writes it to
    ''' kits09LM.GKHomeColor straight away, independent of the save button. A cancelled dialog
    ''' changes nothing.
    ''' </summary>
    Private Sub PictureBoxGKHomeColorML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxGKHomeColorML.Click
        Dim RR5, GG5, BB5 As Integer, svalr, svalg, svalb, conv, cchaine As String
        Dim CRF, CBF, CGF, CGF1, CGF2 As String
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBoxGKHomeColorML.BackColor = ColorDialog1.Color
            ' Each 0–255 channel is scaled to 0–31. The division yields a Double, and storing it
            ' in an Integer rounds to nearest with ties to even. So 255 gives 31, 0 gives 0, and
            ' 128 gives about 15.56 and so 16.
            RR5 = Me.PictureBoxGKHomeColorML.BackColor.R / 255 * 31
            GG5 = Me.PictureBoxGKHomeColorML.BackColor.G / 255 * 31
            BB5 = Me.PictureBoxGKHomeColorML.BackColor.B / 255 * 31
            svalr = DecToBin(RR5).PadLeft(5, "0"c)
            svalg = DecToBin(GG5).PadLeft(5, "0"c)
            svalb = DecToBin(BB5).PadLeft(5, "0"c)
            ' Each channel is padded above to the five binary digits the concatenation below
            ' takes, so 8 gives 01000; a zero channel is already 00000 here.
            If (svalr = "0") Then
                svalr = "00000"
            End If
            If (svalg = "0") Then
                svalg = "00000"
            End If
            If (svalb = "0") Then
                svalb = "00000"
            End If
            ' The bit string is a leading 1, then blue, green and red at five bits each, 16 digits
            ' in all. For example, pure red (255,0,0) gives 1000000000011111 and pure blue gives
            ' 1111110000000000.
            conv = 1 & svalb & svalg & svalr
            cchaine = BinToHex(conv)
            CRF = Mid(cchaine, 1, 2)
            CBF = Mid(cchaine, 3, 2)
            CGF = CBF & CRF
            CGF1 = HexToDec(CGF)
            ' The stored colour comes from the whole hex string from BinToHex, in its original
            ' character order, run through HexToDec and CInt.
            CGF2 = HexToDec(cchaine)
            kits09LM.GKHomeColor = CInt(CGF2)
        End If
    End Sub
    ''' <summary>
    ''' Same colour conversion as the home goalkeeper box, stored in kits09LM.PlHomeColor.
    ''' </summary>
    Private Sub PictureBoxPlHomeColorML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxPlHomeColorML.Click
        Dim RR5, GG5, BB5 As Integer, svalr, svalg, svalb, conv, cchaine As String
        Dim CRF, CBF, CGF, CGF1, CGF2 As String
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBoxPlHomeColorML.BackColor = ColorDialog1.Color
            RR5 = Me.PictureBoxPlHomeColorML.BackColor.R / 255 * 31
            GG5 = Me.PictureBoxPlHomeColorML.BackColor.G / 255 * 31
            BB5 = Me.PictureBoxPlHomeColorML.BackColor.B / 255 * 31
            svalr = DecToBin(RR5).PadLeft(5, "0"c)
            svalg = DecToBin(GG5).PadLeft(5, "0"c)
            svalb = DecToBin(BB5).PadLeft(5, "0"c)
            If (svalr = "0") Then
                svalr = "00000"
            End If
            If (svalg = "0") Then
                svalg = "00000"
            End If
            If (svalb = "0") Then
                svalb = "00000"
            End If
            conv = 1 & svalb & svalg & svalr
            cchaine = BinToHex(conv)
            CRF = Mid(cchaine, 1, 2)
            CBF = Mid(cchaine, 3, 2)
            CGF = CBF & CRF
            CGF1 = HexToDec(CGF)
            CGF2 = HexToDec(cchaine)
            kits09LM.PlHomeColor = CInt(CGF2)
        End If
    End Sub
    ''' <summary>
    ''' Same colour conversion as the home goalkeeper box, stored in kits09LM.GKAwayColor.
    ''' </summary>
    Private Sub PictureBoxGKAwayColorML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxGKAwayColorML.Click
        Dim RR5, GG5, BB5 As Integer, svalr, svalg, svalb, conv, cchaine As String
        Dim CRF, CBF, CGF, CGF1, CGF2 As String
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBoxGKAwayColorML.BackColor = ColorDialog1.Color
            RR5 = Me.PictureBoxGKAwayColorML.BackColor.R / 255 * 31
            GG5 = Me.PictureBoxGKAwayColorML.BackColor.G / 255 * 31
            BB5 = Me.PictureBoxGKAwayColorML.BackColor.B / 255 * 31
            svalr = DecToBin(RR5).PadLeft(5, "0"c)
            svalg = DecToBin(GG5).PadLeft(5, "0"c)
            svalb = DecToBin(BB5).PadLeft(5, "0"c)
            If (svalr = "0") Then
                svalr = "00000"
            End If
            If (svalg = "0") Then
                svalg = "00000"
            End If
            If (svalb = "0") Then
                svalb = "00000"
            End If
            conv = 1 & svalb & svalg & svalr
            cchaine = BinToHex(conv)
            CRF = Mid(cchaine, 1, 2)
            CBF = Mid(cchaine, 3, 2)
            CGF = CBF & CRF
            CGF1 = HexToDec(CGF)
            CGF2 = HexToDec(cchaine)
            kits09LM.GKAwayColor = CInt(CGF2)
        End If
    End Sub
    ''' <summary>
    ''' Same colour conversion as the home goalkeeper box, stored in kits09LM.PlAwayColor.
    ''' </summary>
    Private Sub PictureBoxPlAwayColorML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxPlAwayColorML.Click
        Dim RR5, GG5, BB5 As Integer, svalr, svalg, svalb, conv, cchaine As String
        Dim CRF, CBF, CGF, CGF1, CGF2 As String
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBoxPlAwayColorML.BackColor = ColorDialog1.Color
            RR5 = Me.PictureBoxPlAwayColorML.BackColor.R / 255 * 31
            GG5 = Me.PictureBoxPlAwayColorML.BackColor.G / 255 * 31
            BB5 = Me.PictureBoxPlAwayColorML.BackColor.B / 255 * 31
            svalr = DecToBin(RR5).PadLeft(5, "0"c)
            svalg = DecToBin(GG5).PadLeft(5, "0"c)
            svalb = DecToBin(BB5).PadLeft(5, "0"c)
            If (svalr = "0") Then
                svalr = "00000"
            End If
            If (svalg = "0") Then
                svalg = "00000"
            End If
            If (svalb = "0") Then
                svalb = "00000"
            End If
            conv = 1 & svalb & svalg & svalr
            cchaine = BinToHex(conv)
            CRF = Mid(cchaine, 1, 2)
            CBF = Mid(cchaine, 3, 2)
            CGF = CBF & CRF
            CGF1 = HexToDec(CGF)
            CGF2 = HexToDec(cchaine)
            kits09LM.PlAwayColor = CInt(CGF2)
        End If
    End Sub
    ''' <summary>
    ''' A real entry here forces the partner cv0f list to N/A. TextBox226 and TextBox225 then get
    ''' index*4+2271 and index*4+3295, and the partner's two boxes are blanked with ---. For
    ''' example, index 5 gives 2291 and 3315. The empty N/A branch matters: when the partner handler
    ''' forces this list to N/A, any change event that raises ends here without touching the partner
    ''' or the text boxes.
    ''' </summary>
    Private Sub ComboBoxGKH_cv06_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxGKH_cv06.SelectedIndexChanged
        If Me.ComboBoxGKH_cv06.Text = "N/A" Then
        Else
            Me.ComboBoxGKH_cv0f.Text = "N/A"
            Me.TextBox226.Text = Me.ComboBoxGKH_cv06.SelectedIndex * 4 + 2271
            Me.TextBox225.Text = Me.ComboBoxGKH_cv06.SelectedIndex * 4 + 3295
            Me.TextBox224.Text = "---"
            Me.TextBox223.Text = "---"
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the cv06 handler, filling the other two boxes with bases 134 and 646. Index 5
    ''' gives 154 and 666.
    ''' </summary>
    Private Sub ComboBoxGKH_cv0f_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxGKH_cv0f.SelectedIndexChanged
        If Me.ComboBoxGKH_cv0f.Text = "N/A" Then
        Else
            Me.ComboBoxGKH_cv06.Text = "N/A"
            Me.TextBox226.Text = "---"
            Me.TextBox225.Text = "---"
            Me.TextBox224.Text = Me.ComboBoxGKH_cv0f.SelectedIndex * 4 + 134
            Me.TextBox223.Text = Me.ComboBoxGKH_cv0f.SelectedIndex * 4 + 646
        End If
    End Sub
    ''' <summary>
    ''' Away goalkeeper bases are one above the home goalkeeper ones: 2272/3296 here and 135/647 for
    ''' ComboBox72. Player home and player away follow at +2 and +3. So for any index the four kits
    ''' take consecutive numbers in the order goalkeeper home, goalkeeper away, player home, player
    ''' away, and each index step adds 4. Within a pair the second box is 1024 above the first for
    ''' the cv06-style list and 512 above for the cv0f-style list.
    ''' </summary>
    Private Sub ComboBox73_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox73.SelectedIndexChanged
        If Me.ComboBox73.Text = "N/A" Then
        Else
            Me.ComboBox72.Text = "N/A"
            Me.TextBox218.Text = Me.ComboBox73.SelectedIndex * 4 + 2272
            Me.TextBox217.Text = Me.ComboBox73.SelectedIndex * 4 + 3296
            Me.TextBox216.Text = "---"
            Me.TextBox215.Text = "---"
        End If
    End Sub
    ''' <summary>
    ''' Away goalkeeper first list. It clears ComboBox73 and its boxes, then fills TextBox216 and
    ''' TextBox215 from bases 135 and 647; index 0 gives 135 and 647.
    ''' </summary>
    Private Sub ComboBox72_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox72.SelectedIndexChanged
        If Me.ComboBox72.Text = "N/A" Then
        Else
            Me.ComboBox73.Text = "N/A"
            Me.TextBox218.Text = "---"
            Me.TextBox217.Text = "---"
            Me.TextBox216.Text = Me.ComboBox72.SelectedIndex * 4 + 135
            Me.TextBox215.Text = Me.ComboBox72.SelectedIndex * 4 + 647
        End If
    End Sub
    ''' <summary>
    ''' Player home second list, with bases 2273 and 3297. Index 2 gives 2281 and 3305.
    ''' </summary>
    Private Sub ComboBoxPLH_cv06_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxPLH_cv06.SelectedIndexChanged
        If Me.ComboBoxPLH_cv06.Text = "N/A" Then
        Else
            Me.ComboBoxPLH_cv0f.Text = "N/A"
            Me.TextBox222.Text = Me.ComboBoxPLH_cv06.SelectedIndex * 4 + 2273
            Me.TextBox221.Text = Me.ComboBoxPLH_cv06.SelectedIndex * 4 + 3297
            Me.TextBox220.Text = "---"
            Me.TextBox219.Text = "---"
        End If
    End Sub
    ''' <summary>
    ''' Player home first list, with bases 136 and 648. Index 2 gives 144 and 656.
    ''' </summary>
    Private Sub ComboBoxPLH_cv0f_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxPLH_cv0f.SelectedIndexChanged
        If Me.ComboBoxPLH_cv0f.Text = "N/A" Then
        Else
            Me.ComboBoxPLH_cv06.Text = "N/A"
            Me.TextBox222.Text = "---"
            Me.TextBox221.Text = "---"
            Me.TextBox220.Text = Me.ComboBoxPLH_cv0f.SelectedIndex * 4 + 136
            Me.TextBox219.Text = Me.ComboBoxPLH_cv0f.SelectedIndex * 4 + 648
        End If
    End Sub
    ''' <summary>
    ''' Player away second list, with bases 2274 and 3298. It blanks TextBox198 and TextBox197,
    ''' which belong to ComboBox63.
    ''' </summary>
    Private Sub ComboBox64_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox64.SelectedIndexChanged
        If Me.ComboBox64.Text = "N/A" Then
        Else
            Me.ComboBox63.Text = "N/A"
            Me.TextBox214.Text = Me.ComboBox64.SelectedIndex * 4 + 2274
            Me.TextBox213.Text = Me.ComboBox64.SelectedIndex * 4 + 3298
            Me.TextBox198.Text = "---"
            Me.TextBox197.Text = "---"
        End If
    End Sub
    ''' <summary>
    ''' Player away first list, with bases 137 and 649. It blanks TextBox214 and TextBox213, which
    ''' belong to ComboBox64.
    ''' </summary>
    Private Sub ComboBox63_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox63.SelectedIndexChanged
        If Me.ComboBox63.Text = "N/A" Then
        Else
            Me.ComboBox64.Text = "N/A"
            Me.TextBox214.Text = "---"
            Me.TextBox213.Text = "---"
            Me.TextBox198.Text = Me.ComboBox63.SelectedIndex * 4 + 137
            Me.TextBox197.Text = Me.ComboBox63.SelectedIndex * 4 + 649
        End If
    End Sub
    ''' <summary>
    ''' Shows the editor name with the version string from Parametres_Generaux in an information box
    ''' with a single OK button.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("Master League Editor " + Parametres_Generaux.ML_Editor_Version + vbCrLf + "Kestrelwing© 2008/2009", "About P.E.E.S. | Master League Editor", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class


''' <summary>
''' Toolbar renderer that gives toggle buttons (CheckOnClick) a solid CornflowerBlue face while they
''' are checked. Every other item is drawn by the standard professional renderer.
''' </summary>
Public Class MyRenderer
    Inherits ToolStripProfessionalRenderer

    Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
        ' TryCast yields Nothing for items that are not a ToolStripButton, so those always take
        ' the base path.
        Dim btn = TryCast(e.Item, ToolStripButton)
        If btn IsNot Nothing AndAlso btn.CheckOnClick AndAlso btn.Checked Then
            ' The rectangle starts at the origin with the item's size, so it covers the whole
            ' button in the item's own drawing space. The base method is not called in this
            ' branch, so the blue fill replaces its checked highlight rather than sitting on top
            ' of it.
            Dim r As New Rectangle(Point.Empty, e.Item.Size)

            e.Graphics.FillRectangle(Brushes.CornflowerBlue, r)

        Else
            MyBase.OnRenderButtonBackground(e)
        End If
    End Sub

End Class
