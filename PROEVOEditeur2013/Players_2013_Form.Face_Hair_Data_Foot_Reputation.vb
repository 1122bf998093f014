' Event handlers of the player editor form for a player's appearance, strong foot, reputation and
' attack and defence values. The hair preset combo writes LinkingHair into
' Main_Form.Table_Players_2013 through the row map of the current list mode, then refreshes a
' preview image from the Ressources folder. Face and hair previews are read from the dt0c archive
' at Path_dt0c, using the Offset and Taille of a table_dt0c row, or from a .bin file in the
' Kitserver graphics folder. Each of these is inflated with Zlib, its subfile is cut out by header
' fields and passed to Decode_Image. The decoded bytes stay in shared fields such as Face_bin_Unz,
' Face_Subfile, Hair_bin_Unz and Hair_Subfile. Strong-foot combo and radio buttons keep each other
' in sync, and the attack and defence boxes feed Attack and Defence before redrawing the radar.
Imports PROEVOEditeur2013.Parametres_Generaux
Imports PROEVOEditeur2013.ModuleBase
Imports PES2013Lib
Imports PROEVOEditeur2013.Comboboxes_Database_2013
Imports System.IO
Imports PESLib.Misc
Imports PROEVOEditeur2013.Parametres_2013
Imports PROEVOEditeur2013.ModuleProcedure_Base
Imports PROEVOEditeur2013.ModuleModifcationDonnées_2013
Imports PROEVOEditeur2013.ModuleProceduresBox

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes happen only while the combo has focus, so filling it in code when a player is shown
    ''' leaves the table alone and only reaches the preview code at Affichage.
    ''' </summary>
    Private Sub ComboBoxSpecialHair_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSpecialHair.SelectedIndexChanged
        If ComboBoxSpecialHair.Focused Then
            Dim Index As Integer
            ' The list row is mapped to a Table_Players_2013 row through whichever table backs the
            ' current list mode. Modes 0, 1, 2, 4 to 8 and 12 use vue_triee, 3 uses
            ' TableFormationListPlayer_2013, 9 uses tableDuplicate, 10 uses tableDuplicate2 and 11
            ' uses tableSearch. Any other mode writes nothing.
            Select Case ToolStripComboBox1.SelectedIndex
                Case (0), (1), (2), (4), (5), (6), (7), (8), (12)
                    Index = ToolStripListPlayer.SelectedIndex
                    ' With no player selected the write is skipped, but the preview is still
                    ' refreshed.
                    If Index < 0 Then GoTo Affichage
                    ' The view row's Index column holds the row number in Table_Players_2013; for
                    ' example, list row 5 whose Index is 120 updates row 120. Preset 0 stores
                    ' LinkingHair False, and any other preset stores True.
                    Index = CInt(vue_triee(Index).Item("Index"))
                    Select Case ComboBoxSpecialHair.SelectedIndex
                        Case (0)
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = False
                        Case Else
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = True
                    End Select
                Case (3)
                    Index = ToolStripListPlayer.SelectedIndex
                    If Index < 0 Then GoTo Affichage
                    Index = CInt(Main_Form.TableFormationListPlayer_2013.Rows(Index).Item("Index"))
                    Select Case ComboBoxSpecialHair.SelectedIndex
                        Case (0)
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = False
                        Case Else
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = True
                    End Select
                Case (9)
                    Index = ToolStripListPlayer.SelectedIndex
                    If Index < 0 Then GoTo Affichage
                    Index = CInt(tableDuplicate.Rows(Index).Item("Index"))
                    Select Case ComboBoxSpecialHair.SelectedIndex
                        Case (0)
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = False
                        Case Else
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = True
                    End Select
                Case (10)
                    Index = ToolStripListPlayer.SelectedIndex
                    If Index < 0 Then GoTo Affichage
                    Index = CInt(tableDuplicate2.Rows(Index).Item("Index"))
                    Select Case ComboBoxSpecialHair.SelectedIndex
                        Case (0)
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = False
                        Case Else
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = True
                    End Select
                Case (11)
                    Index = ToolStripListPlayer.SelectedIndex
                    If Index < 0 Then GoTo Affichage
                    Index = CInt(tableSearch.Rows(Index).Item("Index"))
                    Select Case ComboBoxSpecialHair.SelectedIndex
                        Case (0)
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = False
                        Case Else
                            Main_Form.Table_Players_2013.Rows(Index).Item("LinkingHair") = True
                    End Select
            End Select
        End If

' Reached on every selection change, focused or not, so the preview always follows the combo.
Affichage:
        ' Hair modes 0 and 2 show the preset picture and mode 1 clears it; any other mode leaves
        ' the current picture in place.
        Select Case ComboBoxHairMode.SelectedIndex

            Case (0)
                Select Case ComboBoxSpecialHair.SelectedIndex
                    ' The file number is SelectedIndex + 1 padded to three digits: index 0 gives
                    ' edit_hair_001, 9 gives edit_hair_010 and 99 gives edit_hair_100. An index of
                    ' -1 matches no case. Image.FromFile throws if the file is missing.
                    Case 0 To 8
                        PictureBox_Edit_Hairs.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Hairs\edit_hair_00" & ComboBoxSpecialHair.SelectedIndex + 1 & ".tex.png").Replace("\", "/"))
                    Case 9 To 98
                        PictureBox_Edit_Hairs.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Hairs\edit_hair_0" & ComboBoxSpecialHair.SelectedIndex + 1 & ".tex.png").Replace("\", "/"))
                    Case 99 To 998
                        PictureBox_Edit_Hairs.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Hairs\edit_hair_" & ComboBoxSpecialHair.SelectedIndex + 1 & ".tex.png").Replace("\", "/"))
                End Select
            Case (1)
                PictureBox_Edit_Hairs.BackgroundImage = Nothing
            Case (2)
                Select Case ComboBoxSpecialHair.SelectedIndex
                    Case 0 To 8
                        PictureBox_Edit_Hairs.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Hairs\edit_hair_00" & ComboBoxSpecialHair.SelectedIndex + 1 & ".tex.png").Replace("\", "/"))
                    Case 9 To 98
                        PictureBox_Edit_Hairs.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Hairs\edit_hair_0" & ComboBoxSpecialHair.SelectedIndex + 1 & ".tex.png").Replace("\", "/"))
                    Case 99 To 998
                        PictureBox_Edit_Hairs.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Hairs\edit_hair_" & ComboBoxSpecialHair.SelectedIndex + 1 & ".tex.png").Replace("\", "/"))
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Loads the face entry at row Index of table_dt0c into PictureBox_Face_Preview. Path_dt0c and
    ''' table_dt0c must be ready before the call, and the row's Offset and Taille locate the
    ''' compressed bytes in that file.
    ''' </summary>
    Private Sub Lire_Face_Data(ByVal Index As Integer)

        ' The stream is closed on both the empty-entry path and right after the read, so the file
        ' is not held open afterwards.
        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)

        Dim DossierTemp2 As String = (Application.StartupPath + "\tmp\tmp2\")
        Dim FileBin As String
        Dim File_Size As Long
        Dim File_Offset As Long

        FileBin = DossierTemp2 + "Face_Tmp"
        File_Offset = CLng(table_dt0c.Rows(Index).Item("Offset"))
        File_Size = CLng(table_dt0c.Rows(Index).Item("Taille"))

        ' A zero Taille means the slot has no face data, so the preview is cleared and nothing is
        ' decompressed.
        If File_Size = 0 Then
            Stream_dt0c.Close()
            PictureBox_Face_Preview.BackgroundImage = Nothing
            Exit Sub
        End If

        ' An upper bound of File_Size - 1 gives exactly File_Size bytes; for example, a Taille of
        ' 4096 gives indices 0 to 4095.
        ReDim FileTmp(File_Size - 1)
        Stream_dt0c.Seek(File_Offset, SeekOrigin.Begin)
        Stream_dt0c.Read(FileTmp, 0, File_Size)
        Stream_dt0c.Close()

        ' The inflated block is kept in the shared Face_bin_Unz field, not in a local.
        Face_bin_Unz = (New Zlib).DeCompress(FileTmp)

        Dim FileSize As Integer
        Dim UncompressedFileLen As Long

        ' Header fields are 32-bit unsigned values: the one at byte 32 is where the subfile starts
        ' and the one at byte 36 is its length. For example, 64 and 2048 copy bytes 64 to 2111.
        FileSize = CInt(BitConverter.ToUInt32(Face_bin_Unz, 0))
        Dim PositionDataOffset As Long = BitConverter.ToUInt32(Face_bin_Unz, 4 * 8)
        UncompressedFileLen = BitConverter.ToUInt32(Face_bin_Unz, (4 * 9))

        ' An empty subfile leaves Face_Subfile as a one-byte array and clears the preview.
        If UncompressedFileLen = 0 Then
            ReDim Face_Subfile(UncompressedFileLen)
            PictureBox_Face_Preview.BackgroundImage = Nothing
            Exit Sub
        Else
            ReDim Face_Subfile(UncompressedFileLen - 1)
        End If

        Buffer.BlockCopy(Face_bin_Unz, PositionDataOffset, Face_Subfile, 0, UncompressedFileLen)

        Dim Gap_Head_Size As Integer

        Gap_Head_Size = Face_Subfile.Length
        Dim Texture_Sans_Header() As Byte
        ReDim Texture_Sans_Header(Gap_Head_Size - 16)
        Buffer.BlockCopy(Face_Subfile, 16, Texture_Sans_Header, 0, Gap_Head_Size - 16)

        ' Decode_Image receives the whole subfile, its first 16 bytes included, and returns a
        ' stream that Image.FromStream turns into the preview.
        PictureBox_Face_Preview.BackgroundImage = Image.FromStream(Decode_Image(Face_Subfile))

    End Sub
    ''' <summary>
    ''' Loads the hair entry at row Index of table_dt0c the same way Lire_Face_Data loads a face,
    ''' but through Hair_bin_Unz and Hair_Subfile into PictureBox_Hairs_Preview, with the same
    ''' header offsets and zero-size handling.
    ''' </summary>
    Private Sub Lire_Hair_Data(ByVal Index As Integer)

        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)

        Dim DossierTemp2 As String = (Application.StartupPath + "\tmp\tmp2\")
        Dim FileBin As String
        Dim File_Size As Long
        Dim File_Offset As Long

        FileBin = DossierTemp2 + "Hair_Tmp"
        File_Offset = CLng(table_dt0c.Rows(Index).Item("Offset"))
        File_Size = CLng(table_dt0c.Rows(Index).Item("Taille"))

        ' A zero Taille clears the hair preview and closes the stream before leaving.
        If File_Size = 0 Then
            Stream_dt0c.Close()
            PictureBox_Hairs_Preview.BackgroundImage = Nothing
            Exit Sub
        End If

        ReDim FileTmp(File_Size - 1)
        Stream_dt0c.Seek(File_Offset, SeekOrigin.Begin)
        Stream_dt0c.Read(FileTmp, 0, File_Size)
        Stream_dt0c.Close()

        Hair_bin_Unz = (New Zlib).DeCompress(FileTmp)

        Dim FileSize As Integer
        Dim UncompressedFileLen As Long

        FileSize = CInt(BitConverter.ToUInt32(Hair_bin_Unz, 0))
        ' Same layout as the face entries: subfile start at byte 32 and length at byte 36 of the
        ' inflated data.
        Dim PositionDataOffset As Long = BitConverter.ToUInt32(Hair_bin_Unz, 4 * 8)
        UncompressedFileLen = BitConverter.ToUInt32(Hair_bin_Unz, (4 * 9))

        If UncompressedFileLen = 0 Then
            ReDim Hair_Subfile(UncompressedFileLen)
            PictureBox_Hairs_Preview.BackgroundImage = Nothing
            Exit Sub
        Else
            ReDim Hair_Subfile(UncompressedFileLen - 1)
        End If

        Buffer.BlockCopy(Hair_bin_Unz, PositionDataOffset, Hair_Subfile, 0, UncompressedFileLen)

        Dim Gap_Head_Size As Integer

        Gap_Head_Size = Hair_Subfile.Length
        Dim Texture_Sans_Header() As Byte
        ReDim Texture_Sans_Header(Gap_Head_Size - 16)
        Buffer.BlockCopy(Hair_Subfile, 16, Texture_Sans_Header, 0, Gap_Head_Size - 16)

        ' Decode_Image gets the full Hair_Subfile, including the 16 leading bytes.
        PictureBox_Hairs_Preview.BackgroundImage = Image.FromStream(Decode_Image(Hair_Subfile))

    End Sub

    ''' <summary>
    ''' Shows a face from the Kitserver graphics folder instead of the dt0c archive. The face file
    ''' is found by slot number in the file name, and its contents are inflated and decoded the same
    ''' way as an archive entry.
    ''' </summary>
    Private Sub Lire_Face_Kitserver(ByVal Slot As Integer)

        Dim DossierTmp As String
        Dim file_Size As Long
        Dim FileSize As Integer
        Dim PositionDataOffset As Long

        If Directory.Exists(Path_Kitserver_Graphics_Folder) Then
            ' The pattern only matches top-level files whose names end in _ followed by the slot
            ' number, for example *_12.bin for slot 12. When several files match, the last one
            ' listed is kept in Path_Faces.
            For Each DossierTmp In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                Path_Faces = DossierTmp
            Next

        End If

        ' If the folder is absent or nothing matched, Path_Faces keeps whatever value it already
        ' had, and this check decides whether anything is shown.
        If File.Exists(Path_Faces) Then

            mZlib.BeforeDecompress(Path_Faces)
            Face_bin_Unz = (New Zlib()).DeCompress(File.ReadAllBytes(Path_Faces))
            ' The header layout matches the archive entries: data offset at byte 32 and length at
            ' byte 36.
            FileSize = CInt(BitConverter.ToUInt32(Face_bin_Unz, 0))
            PositionDataOffset = BitConverter.ToUInt32(Face_bin_Unz, 4 * 8)
            file_Size = BitConverter.ToUInt32(Face_bin_Unz, (4 * 9))

            ' Unlike Lire_Face_Data, an empty subfile here leaves Face_Subfile unchanged and only
            ' clears the preview.
            If file_Size = 0 Then
                PictureBox_Face_Preview.BackgroundImage = Nothing
                Exit Sub
            End If
            ReDim Face_Subfile(file_Size - 1)
            Buffer.BlockCopy(Face_bin_Unz, PositionDataOffset, Face_Subfile, 0, file_Size)
            PictureBox_Face_Preview.BackgroundImage = Image.FromStream(Decode_Image(Face_Subfile))

        End If



    End Sub
    ''' <summary>
    ''' Only the button icon follows the checked state here; Checked itself is left to the button.
    ''' </summary>
    Private Sub ToolStripButton_Show_Face_Texture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Show_Face_Texture.Click
        Select Case ToolStripButton_Show_Face_Texture.Checked
            Case True
                ToolStripButton_Show_Face_Texture.Image = My.Resources.Show
            Case False
                ToolStripButton_Show_Face_Texture.Image = My.Resources.No_Show_16
        End Select

    End Sub
    ''' <summary>
    ''' Same icon toggle as the face texture button, for the hair texture button.
    ''' </summary>
    Private Sub ToolStripButton_Show_Hair_Texture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Show_Hair_Texture.Click
        Select Case ToolStripButton_Show_Hair_Texture.Checked
            Case True
                ToolStripButton_Show_Hair_Texture.Image = My.Resources.Show
            Case False
                ToolStripButton_Show_Hair_Texture.Image = My.Resources.No_Show_16
        End Select
    End Sub
    ''' <summary>
    ''' Copies the scan-file selection to ComboBoxSpecialFace only on user changes, so setting
    ''' either combo in code does not bounce back and forth between them.
    ''' </summary>
    Private Sub ComboBoxScanFaceFile_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxScanFaceFile.SelectedIndexChanged
        If ComboBoxScanFaceFile.Focused = True Then
            ComboBoxSpecialFace.SelectedIndex = ComboBoxScanFaceFile.SelectedIndex
        End If
    End Sub
    ''' <summary>
    ''' Type 0 disables the beard colour controls and resets the swatch to WhiteSmoke, and types 1
    ''' to 29 enable them. The picture name uses the index itself, padded to three digits with no
    ''' +1: 0 gives edit_hige_000 and 10 gives edit_hige_010.
    ''' </summary>
    Private Sub ComboBox_Beard_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Beard_Type.SelectedIndexChanged
        Select Case ComboBox_Beard_Type.SelectedIndex
            Case (0)
                ComboBox42.Enabled = False
                PictureBox_Beard_Color.Enabled = False
                PictureBox_Beard_Color.BackColor = Color.WhiteSmoke
                PictureBox_Edit_Beard.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Beards\edit_hige_00" & ComboBox_Beard_Type.SelectedIndex & ".tex.png").Replace("\", "/"))
            Case (1), (2), (3), (4), (5), (6), (7), (8), (9)
                ComboBox42.Enabled = True
                PictureBox_Beard_Color.Enabled = True
                PictureBox_Edit_Beard.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Beards\edit_hige_00" & ComboBox_Beard_Type.SelectedIndex & ".tex.png").Replace("\", "/"))
            Case (10), (11), (12), (13), (14), (15), (16), (17), (18), (19), (20), (21), (22), (23), (24), (25), (26), (27), (28), (29)
                ComboBox42.Enabled = True
                PictureBox_Beard_Color.Enabled = True
                PictureBox_Edit_Beard.BackgroundImage = Image.FromFile((Application.StartupPath + "\Ressources\Beards\edit_hige_0" & ComboBox_Beard_Type.SelectedIndex & ".tex.png").Replace("\", "/"))
        End Select
    End Sub

    ''' <summary>
    ''' The dialog starts from the swatch's red, green and blue only, so the alpha is dropped.
    ''' Cancel leaves the swatch unchanged, and OK stores the picked colour in the swatch's
    ''' BackColor.
    ''' </summary>
    Private Sub PictureBox_Beard_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Beard_Color.Click

        ColorDialog1.Color = Color.FromArgb(PictureBox_Beard_Color.BackColor.R, PictureBox_Beard_Color.BackColor.G, PictureBox_Beard_Color.BackColor.B)
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox_Beard_Color.BackColor = ColorDialog1.Color
        End If

    End Sub
    ''' <summary>
    ''' Same colour-picking flow as the beard swatch, applied to the hair swatch.
    ''' </summary>
    Private Sub PictureBox_Hair_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Hair_Color.Click
        ColorDialog1.Color = Color.FromArgb(PictureBox_Hair_Color.BackColor.R, PictureBox_Hair_Color.BackColor.G, PictureBox_Hair_Color.BackColor.B)
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox_Hair_Color.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Same colour-picking flow, applied to the hair accessory swatch.
    ''' </summary>
    Private Sub PictureBox_Acc_Hair_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Acc_Hair_Color.Click
        ColorDialog1.Color = Color.FromArgb(PictureBox_Acc_Hair_Color.BackColor.R, PictureBox_Acc_Hair_Color.BackColor.G, PictureBox_Acc_Hair_Color.BackColor.B)
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox_Acc_Hair_Color.BackColor = ColorDialog1.Color
        End If
    End Sub
    ''' <summary>
    ''' Same colour-picking flow, applied to the eyebrow swatch.
    ''' </summary>
    Private Sub PictureBox_Eyebrow_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Eyebrow_Color.Click
        ColorDialog1.Color = Color.FromArgb(PictureBox_Eyebrow_Color.BackColor.R, PictureBox_Eyebrow_Color.BackColor.G, PictureBox_Eyebrow_Color.BackColor.B)
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox_Eyebrow_Color.BackColor = ColorDialog1.Color
        End If
    End Sub
    ''' <summary>
    ''' Combo index 0 means right foot and 1 means left foot. Setting the radio buttons raises their
    ''' CheckedChanged handlers, which swap the foot images.
    ''' </summary>
    Private Sub ComboPiedFort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboPiedFort.SelectedIndexChanged
        Select Case ComboPiedFort.SelectedIndex
            Case (0)
                RadioButton_Left_Foot.Checked = False
                RadioButton_Right_Foot.Checked = True
            Case (1)
                RadioButton_Left_Foot.Checked = True
                RadioButton_Right_Foot.Checked = False
        End Select
    End Sub
    ''' <summary>
    ''' The combo is only written when the user clicked this radio button, which stops the combo and
    ''' radio handlers from feeding each other. Both images are set in either branch, so whichever
    ''' button's event runs last leaves the pair consistent.
    ''' </summary>
    Private Sub RadioButton_Left_Foot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Left_Foot.CheckedChanged
        If RadioButton_Left_Foot.Checked Then
            If RadioButton_Left_Foot.Focused Then
                ComboPiedFort.SelectedIndex = 1
            End If

            RadioButton_Left_Foot.BackgroundImage = My.Resources.Left_foot_ON
            RadioButton_Right_Foot.BackgroundImage = My.Resources.Right_foot_OFF
        Else
            RadioButton_Left_Foot.BackgroundImage = My.Resources.Left_foot_OFF
            RadioButton_Right_Foot.BackgroundImage = My.Resources.Right_foot_ON
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the left-foot handler: a user click selects combo index 0, and the images are
    ''' swapped in both branches.
    ''' </summary>
    Private Sub RadioButton_Right_Foot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Right_Foot.CheckedChanged
        If RadioButton_Right_Foot.Checked Then
            If RadioButton_Right_Foot.Focused Then
                ComboPiedFort.SelectedIndex = 0
            End If
            RadioButton_Left_Foot.BackgroundImage = My.Resources.Left_foot_OFF
            RadioButton_Right_Foot.BackgroundImage = My.Resources.Right_foot_ON
        Else
            RadioButton_Left_Foot.BackgroundImage = My.Resources.Left_foot_ON
            RadioButton_Right_Foot.BackgroundImage = My.Resources.Right_foot_OFF
        End If
    End Sub
    ''' <summary>
    ''' Maps Overall into reputation bands: below 70 gives 1, then one more step for every three
    ''' points up to 85 and above, which gives 7. For example, Overall 80 gives 5. A value outside 0
    ''' to 99 leaves the reputation unchanged. Setting Value raises ValueChanged, which redraws the
    ''' stars.
    ''' </summary>
    Private Sub Button_Calculate_Reputation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Calculate_Reputation.Click

        Select Case Overall
            Case 0 To 69
                NumericUpDownReputation.Value = 1
            Case 70 To 72
                NumericUpDownReputation.Value = 2
            Case 73 To 75
                NumericUpDownReputation.Value = 3
            Case 76 To 78
                NumericUpDownReputation.Value = 4
            Case 79 To 81
                NumericUpDownReputation.Value = 5
            Case 82 To 84
                NumericUpDownReputation.Value = 6
            Case 85 To 99
                NumericUpDownReputation.Value = 7
        End Select
    End Sub
    ''' <summary>
    ''' A value of N fills the first N of the seven star boxes, in the order 24, 25, 28, 30, 31, 32,
    ''' 33, and empties the rest. Zero empties them all, and any other value leaves them as they
    ''' are.
    ''' </summary>
    Private Sub NumericUpDownReputation_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownReputation.ValueChanged

        Select Case NumericUpDownReputation.Value
            Case (0)
                PictureBox24.Image = Nothing
                PictureBox25.Image = Nothing
                PictureBox28.Image = Nothing
                PictureBox30.Image = Nothing
                PictureBox31.Image = Nothing
                PictureBox32.Image = Nothing
                PictureBox33.Image = Nothing
            Case (1)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = Nothing
                PictureBox28.Image = Nothing
                PictureBox30.Image = Nothing
                PictureBox31.Image = Nothing
                PictureBox32.Image = Nothing
                PictureBox33.Image = Nothing
            Case (2)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = My.Resources.Rep2
                PictureBox28.Image = Nothing
                PictureBox30.Image = Nothing
                PictureBox31.Image = Nothing
                PictureBox32.Image = Nothing
                PictureBox33.Image = Nothing
            Case (3)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = My.Resources.Rep2
                PictureBox28.Image = My.Resources.Rep2
                PictureBox30.Image = Nothing
                PictureBox31.Image = Nothing
                PictureBox32.Image = Nothing
                PictureBox33.Image = Nothing
            Case (4)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = My.Resources.Rep2
                PictureBox28.Image = My.Resources.Rep2
                PictureBox30.Image = My.Resources.Rep2
                PictureBox31.Image = Nothing
                PictureBox32.Image = Nothing
                PictureBox33.Image = Nothing
            Case (5)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = My.Resources.Rep2
                PictureBox28.Image = My.Resources.Rep2
                PictureBox30.Image = My.Resources.Rep2
                PictureBox31.Image = My.Resources.Rep2
                PictureBox32.Image = Nothing
                PictureBox33.Image = Nothing
            Case (6)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = My.Resources.Rep2
                PictureBox28.Image = My.Resources.Rep2
                PictureBox30.Image = My.Resources.Rep2
                PictureBox31.Image = My.Resources.Rep2
                PictureBox32.Image = My.Resources.Rep2
                PictureBox33.Image = Nothing
            Case (7)
                PictureBox24.Image = My.Resources.Rep2
                PictureBox25.Image = My.Resources.Rep2
                PictureBox28.Image = My.Resources.Rep2
                PictureBox30.Image = My.Resources.Rep2
                PictureBox31.Image = My.Resources.Rep2
                PictureBox32.Image = My.Resources.Rep2
                PictureBox33.Image = My.Resources.Rep2
        End Select

    End Sub
    ''' <summary>
    ''' Starts charmap.exe from the Ressources folder and returns at once without waiting for it.
    ''' </summary>
    Private Sub Button_character_Map_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_character_Map.Click
        Dim Process As New Process
        Process.StartInfo.FileName = Application.StartupPath + "\Ressources\charmap.exe"
        Process.Start()
    End Sub

    ''' <summary>
    ''' Values under 50 set Attack to 50, so the radar never goes below 50. Values from 50 to 99 are
    ''' copied, and the box is coloured by band; for example, 85 gives Attack 85 on yellow. A value
    ''' above 99 matches no case, so Attack and the colour keep their old values.
    ''' </summary>
    Private Sub NUDAttaque_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDAttaque.ValueChanged
        Select Case NUDAttaque.Value
            Case 0 To 49
                Attack = 50
                NUDAttaque.BackColor = Color.White
            Case 50 To 74
                Attack = NUDAttaque.Value
                NUDAttaque.BackColor = Color.White
            Case 75 To 79
                Attack = NUDAttaque.Value
                NUDAttaque.BackColor = Color.GreenYellow

            Case 80 To 89
                Attack = NUDAttaque.Value
                NUDAttaque.BackColor = Color.Yellow

            Case 90 To 94
                Attack = NUDAttaque.Value
                NUDAttaque.BackColor = Color.Orange

            Case 95 To 99
                Attack = NUDAttaque.Value
                NUDAttaque.BackColor = Color.Red


        End Select

        ' The radar is redrawn on every change, including when no band matched.
        Afficher_Radar()
    End Sub
    ''' <summary>
    ''' Same bands and floor as the attack box, but stored in Defence; for example, 40 sets Defence
    ''' to 50 while the box still shows 40.
    ''' </summary>
    Private Sub NUDDefense_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDDefense.ValueChanged
        Select Case NUDDefense.Value
            Case 0 To 49
                Defence = 50
                NUDDefense.BackColor = Color.White
            Case 50 To 74
                Defence = NUDDefense.Value
                NUDDefense.BackColor = Color.White
            Case 75 To 79
                Defence = NUDDefense.Value
                NUDDefense.BackColor = Color.GreenYellow

            Case 80 To 89
                Defence = NUDDefense.Value
                NUDDefense.BackColor = Color.Yellow

            Case 90 To 94
                Defence = NUDDefense.Value
                NUDDefense.BackColor = Color.Orange

            Case 95 To 99
                Defence = NUDDefense.Value
                NUDDefense.BackColor = Color.Red


        End Select

        ' Redraws the radar after every defence change, using the current Attack and Defence
        ' values.
        Afficher_Radar()
    End Sub
End Class
