' Shows boot preview images and keeps the player form's appearance and accessory controls in step
' with their settings. AfficherBoot picks the image source from the edit mode. It can read zlib
' archives out of the dt0c/dt0f files, read archive buffers already held in memory, or load PNG
' files from Ressources\Boots named by a zero-padded boot ID. The kitserver readers use
' Boots_bin_Unz and Extra_DLC_Boots_Preview_Unz as they are, so those buffers must be filled
' before those readers run. The other handlers map numeric or combo selections to text box
' colours, restyle check boxes, and keep a card count that is shown as "n/11".
Imports System.IO
Imports PESLib

Partial Public Class Players_2013_Form
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Indices below NB_Boots_DB_2013 go to the main boot archive, and higher ones go to the extra
	''' DLC archive with the index rebased. For example, if NB_Boots_DB_2013 were 50, index 53 would
	''' read image 3 of the DLC archive. An edit mode matching no case leaves the preview untouched.
	''' </summary>
	Private Sub AfficherBoot(ByVal index As Integer)

		Select Case Parametres_Generaux.EDIT_MODE

			Case "DB_MODE"
				Select Case index
					Case 0 To NB_Boots_DB_2013 - 1
						Lire_Boots_Preview_DB(Slot_Boots_Preview_2013, index) 'index
					Case Else
						Lire_Extra_DLC_Boots_Preview_DB(Extra_DLC_Boots_Preview_2013, index - NB_Boots_DB_2013)
				End Select


			Case "KITSERVER_MODE"
				' Both preview files must exist. If either is missing, nothing is drawn and the
				' previous preview stays on screen.
				If ExistFile(Path_Boots_Preview_File) And ExistFile(Path_Extra_DLC_Boots_Preview_File) Then
					Select Case index
						Case 0 To NB_Boots_DB_2013 - 1
							Lire_Boots_Preview_Kitserver(Slot_Boots_Preview_2013, index) 'index

						Case Else
							Lire_Extra_DLC_Boots_Preview_Kitserver(Extra_DLC_Boots_Preview_2013, index - NB_Boots_DB_2013)

					End Select
				End If


			Case "OF_KITSERVER_MODE"
				If ExistFile(Path_Boots_Preview_File) And ExistFile(Path_Extra_DLC_Boots_Preview_File) Then
					Select Case index
						Case 0 To NB_Boots_DB_2013 - 1
							Lire_Boots_Preview_Kitserver(Slot_Boots_Preview_2013, index) 'index
							' Marks the tool strip label with the ks13_16 resource icon, so the
							' user can see the image came from the in-memory archive rather than a
							' PNG.
							ToolStripLabel2.Image = My.Resources.ks13_16

						Case Else
							Lire_Extra_DLC_Boots_Preview_Kitserver(Extra_DLC_Boots_Preview_2013, index - NB_Boots_DB_2013)
							ToolStripLabel2.Image = My.Resources.ks13_16
					End Select
				Else

					' Fallback when the archive files are absent: the boot's ID from
					' Main_Form.Table_Boots_2013 is left-padded to four digits to build the PNG
					' name, so ID "7" becomes edit_spike_0007.tex.png. IDs of four or more
					' characters are used unchanged.
					Dim txt_Path As String
					txt_Path = Main_Form.Table_Boots_2013.Rows(index)("ID")
					Select Case txt_Path.Length
						Case 1
							txt_Path = "000" & txt_Path
						Case 2
							txt_Path = "00" & txt_Path
						Case 3
							txt_Path = "0" & txt_Path
					End Select

					If (ExistFile(Application.StartupPath & "\Ressources\Boots\edit_spike_" & txt_Path & ".tex.png") = True) Then
						' The PNG is set as BackgroundImage, while the archive readers set Image.
						' Whichever property was set last by the other path is not cleared here.
						PictureBoxBoots.BackgroundImage = System.Drawing.Image.FromFile((Application.StartupPath & "\Ressources\Boots\edit_spike_" & txt_Path & ".tex.png").Replace("\", "/"))
					Else
						PictureBoxBoots.BackgroundImage = Nothing
					End If
				End If

			' OF_MODE only ever looks for the PNG file and never touches the archives.
			Case "OF_MODE"
				Dim txt_Path As String
				txt_Path = Main_Form.Table_Boots_2013.Rows(index)("ID")
				Select Case txt_Path.Length
					Case 1
						txt_Path = "000" & txt_Path
					Case 2
						txt_Path = "00" & txt_Path
					Case 3
						txt_Path = "0" & txt_Path
				End Select

				If (ExistFile(Application.StartupPath & "\Ressources\Boots\edit_spike_" & txt_Path & ".tex.png") = True) Then
					PictureBoxBoots.BackgroundImage = System.Drawing.Image.FromFile((Application.StartupPath & "\Ressources\Boots\edit_spike_" & txt_Path & ".tex.png").Replace("\", "/"))
				Else
					PictureBoxBoots.BackgroundImage = Nothing
				End If
		End Select
	End Sub

	''' <summary>
	''' Reads the compressed block described by row Slot of table_dt0c (columns Offset and Taille),
	''' unpacks it into Boots_bin_Unz, then extracts entry Index_Image and displays it.
	''' </summary>
	Public Sub Lire_Boots_Preview_DB(ByVal Slot As Integer, ByVal Index_Image As Integer)
		Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
		Dim offset As Long 'DEV
		Dim imageSize As Long 'DEV
		offset = table_dt0c.Rows(Slot)("Offset")
		imageSize = table_dt0c.Rows(Slot)("Taille")

		' An empty row closes the stream and clears only BackgroundImage, so an Image drawn
		' earlier stays visible.
		If imageSize = 0 Then
			Stream_dt0c.Close()
			PictureBoxBoots.BackgroundImage = Nothing
			Exit Sub
		End If

		' VB array bounds are upper indexes, so this allocates exactly imageSize bytes.
		FileTmp = New Byte(imageSize - 1) {}
		Stream_dt0c.Seek(offset, SeekOrigin.Begin)
		Stream_dt0c.Read(FileTmp, 0, imageSize)
		Stream_dt0c.Close()


		' Overwrites the shared buffer, so later calls to Lire_Boots_Preview_Kitserver will read
		' from this archive.
		Boots_bin_Unz = New Misc.Zlib().DeCompress(FileTmp)

		' The first UInt32 of the unpacked archive holds its entry count.
		Dim TotalFilesInArchive As Integer = BitConverter.ToUInt32(Boots_bin_Unz, 0)
		Dim Subfile_Offset As Long
		Dim Subfile_Size As Long

		' Entries are 12 bytes each, starting at byte 8. The offset is at 8 + 12*i and the size is
		' at 12 + 12*i, so for i = 2 they are read from bytes 32 and 36. The offset is relative to
		' the start of the unpacked buffer.
		Subfile_Offset = BitConverter.ToUInt32(Boots_bin_Unz, 8 + (Index_Image * 12))
		Subfile_Size = BitConverter.ToUInt32(Boots_bin_Unz, 12 + (Index_Image * 12)) 'DEV

		' An empty entry clears both picture properties, so no stale boot stays on screen.
		If Subfile_Size = 0 Then
			PictureBoxBoots.Image = Nothing
			PictureBoxBoots.BackgroundImage = Nothing
			Exit Sub
		End If

		Boots_Subfile = New Byte(Subfile_Size - 1) {}
		Buffer.BlockCopy(Boots_bin_Unz, Subfile_Offset, Boots_Subfile, 0, Subfile_Size)

		' Decode_Image turns the raw entry bytes into a stream that Image.FromStream can load as a
		' bitmap.
		PictureBoxBoots.Image = Image.FromStream(Decode_Image(Boots_Subfile))

	End Sub

	''' <summary>
	''' Does no file access and uses whatever Boots_bin_Unz currently holds. Only Index_Image
	''' affects the result, and the entry table is parsed the same way as in Lire_Boots_Preview_DB.
	''' </summary>
	Public Sub Lire_Boots_Preview_Kitserver(ByVal Slot As Integer, ByVal Index_Image As Integer)

		Dim TotalFilesInArchive As Integer = BitConverter.ToUInt32(Boots_bin_Unz, 0)
		Dim Subfile_Offset As Long
		Dim Subfile_Size As Long

		Subfile_Offset = BitConverter.ToUInt32(Boots_bin_Unz, 8 + (Index_Image * 12))
		Subfile_Size = BitConverter.ToUInt32(Boots_bin_Unz, 12 + (Index_Image * 12)) 'DEV

		If Subfile_Size = 0 Then
			PictureBoxBoots.Image = Nothing
			PictureBoxBoots.BackgroundImage = Nothing
			Exit Sub
		End If

		Boots_Subfile = New Byte(Subfile_Size - 1) {}
		Buffer.BlockCopy(Boots_bin_Unz, Subfile_Offset, Boots_Subfile, 0, Subfile_Size)

		PictureBoxBoots.Image = Image.FromStream(Decode_Image(Boots_Subfile))

	End Sub

	''' <summary>
	''' Same steps as Lire_Boots_Preview_DB, but against dt0f and table_dt0f. The unpacked archive
	''' is kept in Extra_DLC_Boots_Preview_Unz for the DLC kitserver reader, while the extracted
	''' entry still goes into the shared Boots_Subfile.
	''' </summary>
	Private Sub Lire_Extra_DLC_Boots_Preview_DB(ByVal Slot As Integer, ByVal Index_Image As Integer)

		Stream_dt0f = New FileStream(Path_dt0f, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
		Dim offset As Long 'DEV
		Dim imageSize As Long 'DEV
		offset = table_dt0f.Rows(Slot)("Offset")
		imageSize = table_dt0f.Rows(Slot)("Taille")

		If imageSize = 0 Then
			Stream_dt0f.Close()
			PictureBoxBoots.BackgroundImage = Nothing
			Exit Sub
		End If

		FileTmp = New Byte(imageSize - 1) {}
		Stream_dt0f.Seek(offset, SeekOrigin.Begin)
		Stream_dt0f.Read(FileTmp, 0, imageSize)
		Stream_dt0f.Close()


		Extra_DLC_Boots_Preview_Unz = New Misc.Zlib().DeCompress(FileTmp)

		Dim TotalFilesInArchive As Integer = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 0)
		Dim Subfile_Offset As Long
		Dim Subfile_Size As Long

		Subfile_Offset = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 8 + (Index_Image * 12))
		Subfile_Size = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 12 + (Index_Image * 12)) 'DEV

		If Subfile_Size = 0 Then
			PictureBoxBoots.Image = Nothing
			PictureBoxBoots.BackgroundImage = Nothing
			Exit Sub
		End If

		Boots_Subfile = New Byte(Subfile_Size - 1) {}
		Buffer.BlockCopy(Extra_DLC_Boots_Preview_Unz, Subfile_Offset, Boots_Subfile, 0, Subfile_Size)

		PictureBoxBoots.Image = Image.FromStream(Decode_Image(Boots_Subfile))

	End Sub

	''' <summary>
	''' Reads entry Index_Image from the DLC buffer already in memory, using the same 12-byte entry
	''' layout as the other readers.
	''' </summary>
	Private Sub Lire_Extra_DLC_Boots_Preview_Kitserver(ByVal Slot As Integer, ByVal Index_Image As Integer)
		Dim TotalFilesInArchive As Integer = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 0)
		Dim Subfile_Offset As Long
		Dim Subfile_Size As Long

		Subfile_Offset = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 8 + (Index_Image * 12))
		Subfile_Size = BitConverter.ToUInt32(Extra_DLC_Boots_Preview_Unz, 12 + (Index_Image * 12)) 'DEV

		If Subfile_Size = 0 Then
			PictureBoxBoots.Image = Nothing
			PictureBoxBoots.BackgroundImage = Nothing
			Exit Sub
		End If

		Boots_Subfile = New Byte(Subfile_Size - 1) {}
		Buffer.BlockCopy(Extra_DLC_Boots_Preview_Unz, Subfile_Offset, Boots_Subfile, 0, Subfile_Size)

		PictureBoxBoots.Image = Image.FromStream(Decode_Image(Boots_Subfile))

	End Sub

	Private Sub NUDSkinColor_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NUDSkinColor.ValueChanged

		' Convert.ToInt32 rounds the decimal value. Values 1 to 6 get a colour, and anything else
		' falls back to the system Control colour.
		Select Case Convert.ToInt32(NUDSkinColor.Value)
			Case 1
				TextBoxSkinColor.BackColor = Color.MistyRose
			Case 2
				TextBoxSkinColor.BackColor = Color.Khaki
			Case 3
				TextBoxSkinColor.BackColor = Color.HotPink
			Case 4
				TextBoxSkinColor.BackColor = Color.Chocolate
			Case 5
				TextBoxSkinColor.BackColor = Color.SaddleBrown
			Case 6
				TextBoxSkinColor.BackColor = Color.Black
			Case Else
				TextBoxSkinColor.BackColor = Color.FromName("Control")
		End Select
	End Sub

	Private Sub NumericUpDown_EyesColor2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_EyesColor2.ValueChanged

		' Values 1 to 9 set a colour. There is no Case Else, so any other value keeps the previous
		' colour.
		Select Case NumericUpDown_EyesColor2.Value
			Case 1
				TextBox285.BackColor = Color.Black
			Case 2
				TextBox285.BackColor = Color.Gray
			Case 3
				TextBox285.BackColor = Color.Green
			Case 4
				TextBox285.BackColor = Color.Blue
			Case 5
				TextBox285.BackColor = Color.Cyan
			Case 6
				TextBox285.BackColor = Color.SaddleBrown
			Case 7
				TextBox285.BackColor = Color.Chocolate
			Case 8
				TextBox285.BackColor = Color.Orange
			Case 9
				TextBox285.BackColor = Color.Yellow
		End Select
	End Sub

	''' <summary>
	''' The swatch shows a colour only while the undershorts box is checked. Indexes 0 to 6 have
	''' colours, and any other index, including -1 for no selection, resets to Control.
	''' </summary>
	Private Sub ComboBoxCUS_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCUS.SelectedIndexChanged

		Dim i As Integer
		i = ComboBoxCUS.SelectedIndex

		If CheckBoxUndershort.Checked = True Then

			Select Case i
				Case 0
					TextBoxCUS.BackColor = Color.White
				Case 1
					TextBoxCUS.BackColor = Color.Black
				Case 2
					TextBoxCUS.BackColor = Color.Red
				Case 3
					TextBoxCUS.BackColor = Color.Blue
				Case 4
					TextBoxCUS.BackColor = Color.Yellow
				Case 5
					TextBoxCUS.BackColor = Color.Green
				Case 6
					TextBoxCUS.BackColor = Color.Purple
				Case Else
					TextBoxCUS.BackColor = Color.FromName("Control")
			End Select

		Else
			TextBoxCUS.BackColor = Color.FromName("Control")
		End If

	End Sub

	''' <summary>
	''' Same scheme as the undershorts combo, with an eighth colour, Cyan, at index 7. The FBL, WBR
	''' and WBL handlers below follow this same mapping for their own controls.
	''' </summary>
	Private Sub ComboBoxCFBR_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCFBR.SelectedIndexChanged

		Dim i As Integer
		i = ComboBoxCFBR.SelectedIndex

		If CheckBoxFBR.Checked = True Then

			Select Case i
				Case 0
					TextBoxCFBR.BackColor = Color.White
				Case 1
					TextBoxCFBR.BackColor = Color.Black
				Case 2
					TextBoxCFBR.BackColor = Color.Red
				Case 3
					TextBoxCFBR.BackColor = Color.Blue
				Case 4
					TextBoxCFBR.BackColor = Color.Yellow
				Case 5
					TextBoxCFBR.BackColor = Color.Green
				Case 6
					TextBoxCFBR.BackColor = Color.Purple
				Case 7
					TextBoxCFBR.BackColor = Color.Cyan
				Case Else
					TextBoxCFBR.BackColor = Color.FromName("Control")
			End Select

		Else
			TextBoxCFBR.BackColor = Color.FromName("Control")
		End If

	End Sub

	''' <summary>
	''' Mirror of the FBR handler for the FBL combo, check box and swatch.
	''' </summary>
	Private Sub ComboBoxCFBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCFBL.SelectedIndexChanged

		Dim i As Integer
		i = ComboBoxCFBL.SelectedIndex

		If CheckBoxFBL.Checked = True Then

			Select Case i
				Case 0
					TextBoxCFBL.BackColor = Color.White
				Case 1
					TextBoxCFBL.BackColor = Color.Black
				Case 2
					TextBoxCFBL.BackColor = Color.Red
				Case 3
					TextBoxCFBL.BackColor = Color.Blue
				Case 4
					TextBoxCFBL.BackColor = Color.Yellow
				Case 5
					TextBoxCFBL.BackColor = Color.Green
				Case 6
					TextBoxCFBL.BackColor = Color.Purple
				Case 7
					TextBoxCFBL.BackColor = Color.Cyan
				Case Else
					TextBoxCFBL.BackColor = Color.FromName("Control")
			End Select

		Else
			TextBoxCFBL.BackColor = Color.FromName("Control")
		End If

	End Sub

	''' <summary>
	''' Mirror of the FBR handler for the WBR combo, check box and swatch.
	''' </summary>
	Private Sub ComboBoxCWBR_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCWBR.SelectedIndexChanged

		Dim i As Integer
		i = ComboBoxCWBR.SelectedIndex

		If CheckBoxWBR.Checked = True Then

			Select Case i
				Case 0
					TextBoxCWBR.BackColor = Color.White
				Case 1
					TextBoxCWBR.BackColor = Color.Black
				Case 2
					TextBoxCWBR.BackColor = Color.Red
				Case 3
					TextBoxCWBR.BackColor = Color.Blue
				Case 4
					TextBoxCWBR.BackColor = Color.Yellow
				Case 5
					TextBoxCWBR.BackColor = Color.Green
				Case 6
					TextBoxCWBR.BackColor = Color.Purple
				Case 7
					TextBoxCWBR.BackColor = Color.Cyan
				Case Else
					TextBoxCWBR.BackColor = Color.FromName("Control")
			End Select

		Else
			TextBoxCWBR.BackColor = Color.FromName("Control")
		End If

	End Sub

	''' <summary>
	''' Mirror of the FBR handler for the WBL combo, check box and swatch.
	''' </summary>
	Private Sub ComboBoxCWBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCWBL.SelectedIndexChanged

		Dim i As Integer
		i = ComboBoxCWBL.SelectedIndex

		If CheckBoxWBL.Checked = True Then

			Select Case i
				Case 0
					TextBoxCWBL.BackColor = Color.White
				Case 1
					TextBoxCWBL.BackColor = Color.Black
				Case 2
					TextBoxCWBL.BackColor = Color.Red
				Case 3
					TextBoxCWBL.BackColor = Color.Blue
				Case 4
					TextBoxCWBL.BackColor = Color.Yellow
				Case 5
					TextBoxCWBL.BackColor = Color.Green
				Case 6
					TextBoxCWBL.BackColor = Color.Purple
				Case 7
					TextBoxCWBL.BackColor = Color.Cyan
				Case Else
					TextBoxCWBL.BackColor = Color.FromName("Control")
			End Select

		Else
			TextBoxCWBL.BackColor = Color.FromName("Control")
		End If

	End Sub

	''' <summary>
	''' Checked shows bold Arial 9 with the caption "AUTO". Unchecked restores the form's font with
	''' the caption "OFF". The next four handlers restyle their check boxes the same way with their
	''' own captions.
	''' </summary>
	Private Sub CheckBoxGloves_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxGloves.CheckedChanged

		If CheckBoxGloves.Checked = True Then
			CheckBoxGloves.Font = New Font("Arial", 9, FontStyle.Bold)
			CheckBoxGloves.Text = "AUTO"
		Else
			CheckBoxGloves.Font = Me.Font
			CheckBoxGloves.Text = "OFF"
		End If

	End Sub

	Private Sub CheckBoxTape_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxTape.CheckedChanged

		If CheckBoxTape.Checked = True Then
			CheckBoxTape.Font = New Font("Arial", 9, FontStyle.Bold)
			CheckBoxTape.Text = "ON"
		Else
			CheckBoxTape.Font = Me.Font
			CheckBoxTape.Text = "OFF"
		End If

	End Sub

	Private Sub CheckBox_tight_kit_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_tight_kit.CheckedChanged

		If CheckBox_tight_kit.Checked = True Then
			CheckBox_tight_kit.Font = New Font("Arial", 9, FontStyle.Bold)
			CheckBox_tight_kit.Text = "Tight"
		Else
			CheckBox_tight_kit.Font = Me.Font
			CheckBox_tight_kit.Text = "Baggy"
		End If

	End Sub

	Private Sub CheckBox_Untucked_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Untucked.CheckedChanged

		If CheckBox_Untucked.Checked = True Then
			CheckBox_Untucked.Font = New Font("Arial", 9, FontStyle.Bold)
			CheckBox_Untucked.Text = "Untucked"
		Else
			CheckBox_Untucked.Font = Me.Font
			CheckBox_Untucked.Text = "Tucked In"
		End If

	End Sub

	Private Sub CheckBox85_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox85.CheckedChanged

		If CheckBox85.Checked = True Then
			CheckBox85.Font = New Font("Arial", 9, FontStyle.Bold)
			CheckBox85.Text = "ON"
		Else
			CheckBox85.Font = Me.Font
			CheckBox85.Text = "OFF"
		End If

	End Sub

	''' <summary>
	''' Checking enables the colour combo and repaints the swatch from the current index. This
	''' mapping differs slightly from ComboBoxCUS_SelectedIndexChanged: index 7 resets to Control,
	''' and other unmatched indexes such as -1 leave the colour as it was. Unchecking disables the
	''' combo and always resets the swatch.
	''' </summary>
	Private Sub CheckBoxUndershort_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxUndershort.CheckedChanged

		Dim i As Integer
		i = ComboBoxCUS.SelectedIndex

		If CheckBoxUndershort.Checked = True Then
			CheckBoxUndershort.Font = New Font("Arial", 9, FontStyle.Bold)
			ComboBoxCUS.Enabled = True
			Select Case i
				Case 0
					TextBoxCUS.BackColor = Color.White
				Case 1
					TextBoxCUS.BackColor = Color.Black
				Case 2
					TextBoxCUS.BackColor = Color.Red
				Case 3
					TextBoxCUS.BackColor = Color.Blue
				Case 4
					TextBoxCUS.BackColor = Color.Yellow
				Case 5
					TextBoxCUS.BackColor = Color.Green
				Case 6
					TextBoxCUS.BackColor = Color.Purple
				Case 7
					TextBoxCUS.BackColor = Color.FromName("Control")
			End Select

			Exit Sub
		End If

		CheckBoxUndershort.Font = Me.Font
		ComboBoxCUS.Enabled = False

		TextBoxCUS.BackColor = Color.FromName("Control")

	End Sub

	''' <summary>
	''' Checking re-enables the combo and repaints the swatch with the same mapping as
	''' ComboBoxCFBR_SelectedIndexChanged. This restores the colour that was greyed out while the
	''' box was off.
	''' </summary>
	Private Sub CheckBoxFBR_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxFBR.CheckedChanged

		Dim i As Integer
		i = ComboBoxCFBR.SelectedIndex

		If CheckBoxFBR.Checked = True Then
			CheckBoxFBR.Font = New Font("Arial", 9, FontStyle.Bold)
			ComboBoxCFBR.Enabled = True

			Select Case i
				Case 0
					TextBoxCFBR.BackColor = Color.White
				Case 1
					TextBoxCFBR.BackColor = Color.Black
				Case 2
					TextBoxCFBR.BackColor = Color.Red
				Case 3
					TextBoxCFBR.BackColor = Color.Blue
				Case 4
					TextBoxCFBR.BackColor = Color.Yellow
				Case 5
					TextBoxCFBR.BackColor = Color.Green
				Case 6
					TextBoxCFBR.BackColor = Color.Purple
				Case 7
					TextBoxCFBR.BackColor = Color.Cyan
				Case Else
					TextBoxCFBR.BackColor = Color.FromName("Control")
			End Select

			Exit Sub
		End If

		CheckBoxFBR.Font = Me.Font
		ComboBoxCFBR.Enabled = False

		TextBoxCFBR.BackColor = Color.FromName("Control")
	End Sub

	''' <summary>
	''' Same enable-and-repaint behaviour as the FBR check box, for the FBL controls.
	''' </summary>
	Private Sub CheckBoxFBL_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxFBL.CheckedChanged

		Dim i As Integer
		i = ComboBoxCFBL.SelectedIndex

		If CheckBoxFBL.Checked = True Then
			CheckBoxFBL.Font = New Font("Arial", 9, FontStyle.Bold)
			ComboBoxCFBL.Enabled = True

			Select Case i
				Case 0
					TextBoxCFBL.BackColor = Color.White
				Case 1
					TextBoxCFBL.BackColor = Color.Black
				Case 2
					TextBoxCFBL.BackColor = Color.Red
				Case 3
					TextBoxCFBL.BackColor = Color.Blue
				Case 4
					TextBoxCFBL.BackColor = Color.Yellow
				Case 5
					TextBoxCFBL.BackColor = Color.Green
				Case 6
					TextBoxCFBL.BackColor = Color.Purple
				Case 7
					TextBoxCFBL.BackColor = Color.Cyan
				Case Else
					TextBoxCFBL.BackColor = Color.FromName("Control")
			End Select

			Exit Sub
		End If

		CheckBoxFBL.Font = Me.Font
		ComboBoxCFBL.Enabled = False

		TextBoxCFBL.BackColor = Color.FromName("Control")
	End Sub

	''' <summary>
	''' Same enable-and-repaint behaviour as the FBR check box, for the WBR controls.
	''' </summary>
	Private Sub CheckBoxWBR_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxWBR.CheckedChanged

		Dim i As Integer
		i = ComboBoxCWBR.SelectedIndex

		If CheckBoxWBR.Checked = True Then
			CheckBoxWBR.Font = New Font("Arial", 9, FontStyle.Bold)
			ComboBoxCWBR.Enabled = True

			Select Case i
				Case 0
					TextBoxCWBR.BackColor = Color.White
				Case 1
					TextBoxCWBR.BackColor = Color.Black
				Case 2
					TextBoxCWBR.BackColor = Color.Red
				Case 3
					TextBoxCWBR.BackColor = Color.Blue
				Case 4
					TextBoxCWBR.BackColor = Color.Yellow
				Case 5
					TextBoxCWBR.BackColor = Color.Green
				Case 6
					TextBoxCWBR.BackColor = Color.Purple
				Case 7
					TextBoxCWBR.BackColor = Color.Cyan
				Case Else
					TextBoxCWBR.BackColor = Color.FromName("Control")
			End Select

			Exit Sub
		End If

		CheckBoxWBR.Font = Me.Font
		ComboBoxCWBR.Enabled = False

		TextBoxCWBR.BackColor = Color.FromName("Control")
	End Sub

	''' <summary>
	''' Same enable-and-repaint behaviour as the FBR check box, for the WBL controls.
	''' </summary>
	Private Sub CheckBoxWBL_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxWBL.CheckedChanged

		Dim i As Integer
		i = ComboBoxCWBL.SelectedIndex

		If CheckBoxWBL.Checked = True Then
			CheckBoxWBL.Font = New Font("Arial", 9, FontStyle.Bold)
			ComboBoxCWBL.Enabled = True

			Select Case i
				Case 0
					TextBoxCWBL.BackColor = Color.White
				Case 1
					TextBoxCWBL.BackColor = Color.Black
				Case 2
					TextBoxCWBL.BackColor = Color.Red
				Case 3
					TextBoxCWBL.BackColor = Color.Blue
				Case 4
					TextBoxCWBL.BackColor = Color.Yellow
				Case 5
					TextBoxCWBL.BackColor = Color.Green
				Case 6
					TextBoxCWBL.BackColor = Color.Purple
				Case 7
					TextBoxCWBL.BackColor = Color.Cyan
				Case Else
					TextBoxCWBL.BackColor = Color.FromName("Control")
			End Select

			Exit Sub
		End If

		CheckBoxWBL.Font = Me.Font
		ComboBoxCWBL.Enabled = False

		TextBoxCWBL.BackColor = Color.FromName("Control")
	End Sub

	''' <summary>
	''' Shows 11 minus Count_Cards over 11. Count_Cards = 3 gives "8/11", and any negative count
	''' shows "11/11". The two remaining branches build the same text, so Count_Cards = 13 gives
	''' "-2/11".
	''' </summary>
	Private Sub Remaining_Cards()

		Dim NbrCardsRemaining As Integer
		NbrCardsRemaining = Count_Cards - 11
		If Count_Cards < 0 Then
			Label1034.Text = "11/11"
		ElseIf Count_Cards > 11 Then
			Label1034.Text = 11 - Count_Cards & "/11"
		Else
			Label1034.Text = 11 - Count_Cards & "/11"
		End If


	End Sub

	Private Sub CheckEdit_P01_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckEdit_P01.CheckedChanged

		Dim m_Remaining_Cards As Boolean = True

		' m_Remaining_Cards is always True, so its case is the checked branch. Checking adds one
		' card with a bold Tahoma 9 font, and unchecking removes one with a regular Tahoma 8 font.
		Select Case CheckEdit_P01.Checked

			Case False
				CheckEdit_P01.Font = New Font("Tahoma", 8, FontStyle.Regular)
				Count_Cards = Count_Cards - 1

			Case m_Remaining_Cards
				CheckEdit_P01.Font = New Font("Tahoma", 9, FontStyle.Bold)
				Count_Cards = Count_Cards + 1

		End Select

		' Refreshes the label after every toggle, so it always reflects the updated Count_Cards.
		Remaining_Cards()

	End Sub

End Class
