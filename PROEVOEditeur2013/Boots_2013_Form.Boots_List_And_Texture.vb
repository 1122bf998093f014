' Loads the boots section of a decompressed database buffer into a shared DataTable, one row per
' fixed-length record, and lets the user browse, filter by brand, edit one boot or bulk-edit
' stats. The list box only holds names, so the DataView kept in vue_triee is what turns a list
' position back into a table row; every routine that refills the list also rebuilds that view, and
' the selection and accept handlers depend on the two staying in step. Selecting a boot fills the
' editors and, depending on EDIT_MODE and the toolbar toggles, loads its texture, preview, brand
' and 3D images either from the dt0c archive or from kitserver files on disk. Rows below
' NB_Boots_DB_2013 use base slots, and later rows use extra DLC slots counted from that boundary.
Imports System.IO
Imports PESLib
Imports System.Drawing.Imaging
Partial Public Class Boots_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds Table_Boots_2013 from Boots_dt04_Unz, so it must run before any of the list
    ''' routines below; it clears the table first, so calling it again replaces all rows rather than
    ''' adding to them.
    ''' </summary>
    Public Sub Lire_Boots_DB()
        Parametres_Generaux.Main_Form.Table_Boots_2013.Clear()

        ' Header layout: a 32-bit entry count at 0x0, then one 12-byte entry per section, with its
        ' offset at 0x8 + 12*i and its length 4 bytes later. For entry 1 that is offset 0x14 and
        ' length 0x18.
        Dim NB_Entries As Integer = CInt(BitConverter.ToUInt32(Boots_dt04_Unz, &H0))
        Dim BootsOffset(NB_Entries - 1) As Object
        Dim BootsLength(NB_Entries - 1) As Object

        For i As Integer = 0 To NB_Entries - 1
            BootsOffset(i) = BitConverter.ToUInt32(Boots_dt04_Unz, &H8 + i * &HC)
            BootsLength(i) = BitConverter.ToUInt32(Boots_dt04_Unz, &HC + i * &HC)
        Next
        ' Only entry 0 is used. Its offset is kept in a shared field, and its bytes are copied out
        ' as the boots record block.
        Offset_DB_04_Boots_2013 = BootsOffset(0)
        ReDim Boots_Data_OF2013(CInt(BootsLength(0) - 1))
        Buffer.BlockCopy(Boots_dt04_Unz, Offset_DB_04_Boots_2013, Boots_Data_OF2013, 0, CInt(BootsLength(0)))
        ' "\" is integer division, so a partial trailing record is dropped. For example, 4000 bytes
        ' of 40-byte records gives 100 boots.
        NB_Boots = Boots_Data_OF2013.Length \ Data_Boots_Lenght_2013
        For i As Integer = 0 To NB_Boots - 1
            ' Only each inner array is allocated here, so boots_OF2013 must already have at least
            ' NB_Boots elements, or this line throws.
            ReDim boots_OF2013(i)(Data_Boots_Lenght_2013 - 1)
            Buffer.BlockCopy(Boots_Data_OF2013, Data_Boots_Lenght_2013 * i, boots_OF2013(i), 0, Data_Boots_Lenght_2013)

            ' Setting BootsData hands the record to Boots13, and every property read below is
            ' taken from it; the assignment must therefore come before the reads on each pass.
            Boots13.BootsData = boots_OF2013(i)

            row = Parametres_Generaux.Main_Form.Table_Boots_2013.NewRow
            ' Index is the 1-based position of the record in the block, so sorting on it, as
            ' Tri_All_Boots does, restores file order.
            row("Index") = i + 1
            row("ID") = Boots13.ID
            row("Nom") = Boots13.BootsName
            row("Shot_Power") = Boots13.Shot_Power
            row("Shot_Accuracy") = Boots13.Shot_Accuracy
            row("Acceleration") = Boots13.Acceleration
            row("Top_Speed") = Boots13.Top_Speed
            row("Swerve") = Boots13.Swerve
            row("Material") = Boots13.Material
            row("Color") = Boots13.Color
            row("Order") = Boots13.Order
            row("Brand") = Boots13.Brand
            row("Location") = Boots13.Location
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Add(row)

        Next
    End Sub

    ''' <summary>
    ''' Item 0 lists every boot, and items 1 to 6 filter on one exact brand string. Setting
    ''' SelectedIndex to 0 raises ToolStripListBoots_SelectedIndexChanged, which loads the first
    ''' listed boot into the editors.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        Select Case ToolStripComboBox1.SelectedIndex
            Case 0
                Tri_All_Boots()
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

            Case 1
                Tri_Boots("Adidas")
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

            Case 2
                Tri_Boots("Nike")
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

            Case 3
                Tri_Boots("Puma")
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

            Case 4
                Tri_Boots("Umbro")
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

            Case 5
                Tri_Boots("Konami")
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

            Case 6
                Tri_Boots("Mizuno")
                ToolStripStatusLabelNumberBoots.Text = ToolStripListBoots.Items.Count & " boots found "
                ToolStripListBoots.SelectedIndex = 0

        End Select
    End Sub

    ''' <summary>
    ''' Replaces vue_triee with a view sorted by Index, then adds names in that same order, so list
    ''' position j is row j of the view.
    ''' </summary>
    Public Sub Tri_All_Boots()
        ToolStripListBoots.Items.Clear()
        vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Boots_2013)
        vue_triee.Sort = "Index ASC"
        Dim i As Integer = vue_triee.Count
        For j As Integer = 0 To i - 1
            ToolStripListBoots.Items.Add(vue_triee.Item(j).Item("Nom"))
        Next
    End Sub

    ''' <summary>
    ''' The row filter keeps only rows whose Brand equals the given text exactly; with no Sort set,
    ''' the matches keep their table order. vue_triee is replaced, so later lookups resolve
    ''' positions against the filtered rows.
    ''' </summary>
    Public Sub Tri_Boots(ByVal Brand As String)
        ToolStripListBoots.Items.Clear()
        vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Boots_2013)
        Dim couleur As String = Brand
        vue_triee.RowFilter = "Brand =  '" & couleur & "' "
        Dim i As Integer = vue_triee.Count
        For j As Integer = 0 To i - 1
            ToolStripListBoots.Items.Add(vue_triee.Item(j).Item("Nom"))
        Next
    End Sub

    ''' <summary>
    ''' The Accept button is disabled until the user picks a boot. The list is filled straight from
    ''' table order, and vue_triee is rebuilt with no sort or filter, so its positions match table
    ''' rows one for one.
    ''' </summary>
    Public Sub Afficher_Boots_Datas()
        Button_Accept_Boots.Enabled = False
        ToolStripListBoots.Items.Clear()
        vue_triee = New DataView(Parametres_Generaux.Main_Form.Table_Boots_2013)
        For i As Integer = 0 To Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count - 1
            ToolStripListBoots.Items.Add(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i).Item("Nom"))
        Next

        ' NB_Boots is set from the table row count, which can differ from what Lire_Boots_DB
        ' parsed if rows were added by other code.
        NB_Boots = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count
        ToolStripStatusLabelNumberBoots.Text = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count & " boots"
    End Sub

    Private Sub ToolStripListBoots_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripListBoots.SelectedIndexChanged
        Button_Accept_Boots.Enabled = True
        Dim View As New DataView
        View.Table = Parametres_Generaux.Main_Form.Table_Boots_2013
        View.Sort = "Order ASC"

        ' A list position is not a table index once the list is filtered: the third Nike boot may
        ' be table row 40. The row is found through vue_triee, and this table index drives every
        ' slot number below.
        Dim index As Integer = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.IndexOf(vue_triee.Item(ToolStripListBoots.SelectedIndex).Row)

        TextBox_Boots_ID.Text = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("ID").ToString
        TextBox_Boots_Name.Text = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Nom").ToString
        TextBox_Boots_Material.Text = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Material").ToString
        TextBox_Boots_Color.Text = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Color").ToString

        ' A TrackBar throws ArgumentOutOfRangeException if given a value outside its Minimum and
        ' Maximum, so stored stats must fit the trackbar ranges.
        TrackBar_Shot_Power.Value = CInt(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Shot_Power"))
        TrackBar_Shot_Acc.Value = CInt(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Shot_Accuracy"))
        TrackBar_Acceleration.Value = CInt(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Acceleration"))
        TrackBar13.Value = CInt(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Top_Speed"))
        TrackBar12.Value = CInt(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Swerve"))
        ComboBox_Boots_Brand.SelectedItem = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Brand")
        ' The table index decides the image source. Rows 0 to NB_Boots_DB_2013 - 1 use base slots;
        ' later rows use DLC slots counted from zero. If NB_Boots_DB_2013 is 50, row 52 shows
        ' "Slot : 3" and texture slot First_Extra_DLC_Boots_Texture_Slot_2013 + 2.
        Select Case index
            Case 0 To NB_Boots_DB_2013 - 1

                ToolStripTextBox_Bin_Boots_Texture.Text = First_Boot_Slot_2013 + index
                ToolStripTextBox_Img_Boots_Texture.Text = Boots_IMG_2013

                ' All base boots share one preview slot, so the preview readers get that slot plus
                ' the boot's index to choose its image inside it.
                ToolStripTextBox_Bin_Boots_Preview.Text = Slot_Boots_Preview_2013
                ToolStripTextBox_Img_Boots_Preview.Text = Boots_Preview_IMG_2013

                ToolStripLabel_Slot.Text = "Slot : " & index + 1

                ToolStripTextBox_Bin_Boots_Brand.Text = First_Boot_Brand_Slot_2013 + index
                ToolStripTextBox_Img_Boots_Brand.Text = Boots_IMG_2013

                ToolStripTextBox_Bin_Boots_3DModel.Text = First_Boot_3D_Preview_Slot_2013 + index
                ToolStripTextBox_Img_Boots_3dModel.Text = Boots_IMG_2013

                ' DB_MODE reads images from the archive, and OF_KITSERVER_MODE reads them from
                ' per-slot kitserver files. KITSERVER_MODE loads no images. OF_MODE loads the
                ' preview only.
                Select Case EDIT_MODE
                    Case "DB_MODE"
                        If ToolStripButton_Show_Boots_Texture.Checked Then
                            ' Texture, brand and 3D slots are absolute: the table index plus the
                            ' first slot of that image type.
                            Lire_Boots_Texture_DB(index + First_Boot_Slot_2013)
                        End If

                        If ToolStripButton_Show_Boots_Preview.Checked Then
                            Lire_Boots_Preview_DB(Slot_Boots_Preview_2013, index)
                        End If

                        If ToolStripButton_Show_Boots_Brand.Checked Then
                            Lire_Boots_Brand_DB(index + First_Boot_Brand_Slot_2013)
                        End If

                        If ToolStripButton_Show_3D_Boots_Preview.Checked Then
                            Lire_Boots_3DModel(index + First_Boot_3D_Preview_Slot_2013)
                        End If

                    Case "KITSERVER_MODE"


                    Case "OF_KITSERVER_MODE"
                        If ToolStripButton_Show_Boots_Texture.Checked Then
                            Lire_Boots_Texture_Kitserver(index + First_Boot_Slot_2013)
                        End If

                        If ToolStripButton_Show_Boots_Preview.Checked Then
                            Lire_Boots_Preview_Kitserver(Slot_Boots_Preview_2013, index)
                        End If

                        If ToolStripButton_Show_Boots_Brand.Checked Then
                            Lire_Boots_Brand_Kitserver(index + First_Boot_Brand_Slot_2013)
                        End If

                        If ToolStripButton_Show_3D_Boots_Preview.Checked Then
                            Lire_Boots_3DModel_Kitserver(index + First_Boot_3D_Preview_Slot_2013)
                        End If
                    Case "OF_MODE"

                        If ToolStripButton_Show_Boots_Preview.Checked Then
                            Lire_Boots_Preview_DB(Slot_Boots_Preview_2013, index)
                        End If

                        If ToolStripButton_Show_Boots_Texture.Checked Then
                        End If




                End Select


            ' DLC boots: each slot number is rebased by subtracting NB_Boots_DB_2013, so the first
            ' DLC row maps to the first DLC slot of each type.
            Case Else
                ToolStripTextBox_Bin_Boots_Texture.Text = First_Extra_DLC_Boots_Texture_Slot_2013 + index - NB_Boots_DB_2013
                ToolStripTextBox_Img_Boots_Texture.Text = Extra_DLC_Boots_IMG_2013

                ToolStripTextBox_Bin_Boots_Preview.Text = Extra_DLC_Boots_Preview_2013
                ToolStripTextBox_Img_Boots_Preview.Text = Extra_DLC_Boots_IMG_2013

                ToolStripLabel_Slot.Text = "Slot : " & index - NB_Boots_DB_2013 + 1

                ToolStripTextBox_Bin_Boots_Brand.Text = First_Extra_DLC_Boots_Brand_Slot_2013 + index - NB_Boots_DB_2013
                ToolStripTextBox_Img_Boots_Brand.Text = Extra_DLC_Boots_IMG_2013

                ToolStripTextBox_Bin_Boots_3DModel.Text = First_Extra_DLC_Boots_3D_Preview_Slot_2013 + index - NB_Boots_DB_2013
                ToolStripTextBox_Img_Boots_3dModel.Text = Extra_DLC_Boots_IMG_2013

                Select Case EDIT_MODE
                    ' For DLC rows in DB_MODE, only the preview is loaded from the archive.
                    Case "DB_MODE"
                        If ToolStripButton_Show_Boots_Preview.Checked Then
                            Lire_Extra_DLC_Boots_Preview_DB(Extra_DLC_Boots_Preview_2013, (index - NB_Boots_DB_2013))
                        End If


                    Case "KITSERVER_MODE"

                    ' Each DLC kitserver reader gets an absolute DLC slot, except the preview
                    ' reader, which gets the shared preview slot and a rebased index.
                    Case "OF_KITSERVER_MODE"
                        If ToolStripButton_Show_Boots_Texture.Checked Then
                            Lire_Boots_Texture_Kitserver_DLC(First_Extra_DLC_Boots_Texture_Slot_2013 + index - NB_Boots_DB_2013)
                        End If


                        If ToolStripButton_Show_Boots_Preview.Checked Then
                            Lire_Boots_Preview_Kitserver_DLC(Extra_DLC_Boots_Preview_2013, (index - NB_Boots_DB_2013))

                        End If


                        If ToolStripButton_Show_Boots_Brand.Checked Then
                            Lire_Boots_Brand_Kitserver_DLC(First_Extra_DLC_Boots_Brand_Slot_2013 + index - NB_Boots_DB_2013)

                        End If

                        If ToolStripButton_Show_3D_Boots_Preview.Checked Then
                            Lire_Boots_3DModel_Kitserver_DLC(First_Extra_DLC_Boots_3D_Preview_Slot_2013 + index - NB_Boots_DB_2013)

                        End If

                    Case "OF_MODE"

                        If ToolStripButton_Show_Boots_Preview.Checked Then

                            Lire_Extra_DLC_Boots_Preview_DB(Extra_DLC_Boots_Preview_2013, (index - NB_Boots_DB_2013))
                        End If

                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Writes the editor values back to the row found through vue_triee, the same mapping the
    ''' selection handler used, so the right row is updated even in a filtered list.
    ''' </summary>
    Private Sub Button_Accept_Boots_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept_Boots.Click
        If ToolStripListBoots.SelectedIndex >= 0 Then

            Dim index As Integer = Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.IndexOf(vue_triee.Item(ToolStripListBoots.SelectedIndex).Row)

            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("ID") = TextBox_Boots_ID.Text
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Nom") = TextBox_Boots_Name.Text

            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Shot_Power") = TrackBar_Shot_Power.Value
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Shot_Accuracy") = TrackBar_Shot_Acc.Value
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Acceleration") = TrackBar_Acceleration.Value
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Top_Speed") = TrackBar13.Value
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Swerve") = TrackBar12.Value
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Material") = TextBox_Boots_Material.Text
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Color") = TextBox_Boots_Color.Text
            Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("Brand") = ComboBox_Boots_Brand.SelectedItem
            ' The list entry is renamed in place instead of refilling the list. A boot whose brand
            ' was changed therefore stays in a brand-filtered list until a filter is chosen again.
            ToolStripListBoots.Items(ToolStripListBoots.SelectedIndex) = TextBox_Boots_Name.Text
        Else
            MessageBox.Show("Select a boot", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Sets each checked stat to the same NumericUpDown value on every row, whatever filter is
    ''' shown; unchecked stats are left as they were. Afficher_Boots_Datas then relists all boots,
    ''' which drops any brand filter.
    ''' </summary>
    Private Sub Button_Accept_Boots_Stats_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept_Boots_Stats_Edit.Click
        For i As Integer = 0 To Parametres_Generaux.Main_Form.Table_Boots_2013.Rows.Count - 1
            If CheckBox_SP.Checked Then
                Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i).Item("Shot_Power") = NumericUpDown_SP.Value
            End If
            If CheckBox_SA.Checked Then
                Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i).Item("Shot_Accuracy") = NumericUpDown_SA.Value
            End If
            If CheckBox_Acc.Checked Then
                Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i).Item("Acceleration") = NumericUpDown_Acc.Value
            End If
            If CheckBox_TS.Checked Then
                Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i).Item("Top_Speed") = NumericUpDown_TS.Value
            End If
            If CheckBox_SW.Checked Then
                Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(i).Item("Swerve") = NumericUpDown_SW.Value
            End If
        Next
        Afficher_Boots_Datas()
    End Sub

    ''' <summary>
    ''' Reloads the table from the boots data path, then relists every boot and rebuilds vue_triee.
    ''' </summary>
    Public Sub Refresh_List_Boots()
        Expand_Boots.Load_Boots_Data(Parametres_Generaux.Path_Boots_Data_DB)
        Afficher_Boots_Datas()
    End Sub

    ''' <summary>
    ''' These ValueChanged handlers also fire when the selection handler loads a boot, so each label
    ''' tracks its trackbar whether the value came from the user or from the table.
    ''' </summary>
    Private Sub TrackBar16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Shot_Power.ValueChanged
        Label1242.Text = TrackBar_Shot_Power.Value.ToString
    End Sub

    Private Sub TrackBar15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Shot_Acc.ValueChanged
        Label1241.Text = TrackBar_Shot_Acc.Value.ToString
    End Sub

    Private Sub TrackBar14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Acceleration.ValueChanged
        Label1240.Text = TrackBar_Acceleration.Value.ToString
    End Sub

    Private Sub TrackBar13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.ValueChanged
        Label1239.Text = TrackBar13.Value.ToString
    End Sub

    Private Sub TrackBar12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.ValueChanged
        Label1238.Text = TrackBar12.Value.ToString
    End Sub

    ''' <summary>
    ''' Shows the decoded preview for a table row, but only when the preview toggle is on and both
    ''' preview files exist.
    ''' </summary>
    Private Sub AfficherBoot(ByVal index As Integer)
        Dim ID_Ex As Boolean = True

        ' ID_Ex is always True, so the second case is the toggle-on branch.
        Select Case ToolStripButton_Show_Boots_Preview.Checked
            Case False
                Dim Boots_ID As Integer = CInt(Parametres_Generaux.Main_Form.Table_Boots_2013.Rows(index).Item("ID"))
            Case ID_Ex
                If ExistFile(Path_Boots_Preview_File) And ExistFile(Path_Extra_DLC_Boots_Preview_File) = True Then
                    Select Case index
                        ' The base/DLC split here uses NB_Boots_Base, not NB_Boots_DB_2013: rows
                        ' past it are read from the DLC preview block at index - NB_Boots_Base.
                        Case 0 To NB_Boots_Base - 1

                            PictureBox_Boots_Preview.BackgroundImage = System.Drawing.Image.FromStream(Traitement_Images.Decode_Image(Block_Boots_Preview(index)))
                        Case Else
                            PictureBox_Boots_Preview.BackgroundImage = System.Drawing.Image.FromStream(Traitement_Images.Decode_Image(Block_Extra_DLC_Boots_Preview(index - NB_Boots_Base)))

                    End Select
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Reads one slot from the dt0c archive. table_dt0c gives the slot's offset and compressed
    ''' size, the compressed bytes are read and inflated, and the first subfile of the inflated
    ''' container is decoded into the texture picture.
    ''' </summary>
    Public Sub Lire_Boots_Texture_DB(ByVal Slot As Integer)
        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)

        Dim Offset, Taille As Long

        Offset = table_dt0c.Rows(Slot).Item("Offset")
        Taille = table_dt0c.Rows(Slot).Item("Taille")

        ' An empty slot clears both images. The stream is closed before exiting because the
        ' Finally below is not reached on this path.
        If Taille = 0 Then
            PictureBox_Boots_Texture.BackgroundImage = Nothing
            PictureBox_Boots_Texture.Image = Nothing
            Stream_dt0c.Close()
            Exit Sub
        End If

        ReDim FileTmp(CInt(Taille - 1))
        Try
            Stream_dt0c.Seek(Offset, SeekOrigin.Begin)
            Stream_dt0c.Read(FileTmp, 0, CInt(Taille))
        Finally
            ' The file is closed as soon as the compressed bytes are read, so it is not held open
            ' while the data is inflated and decoded.
            Stream_dt0c.Close()
        End Try
        Boots_bin_Unz = New Misc.Zlib().DeCompress(FileTmp)

        Dim Subfile_Count As Integer
        Dim Subfile_base_Offset As Long
        Dim Subfile_Taille As Long

        ' Container header: subfile count at 0x0, and the first subfile's offset at 0x8 and size
        ' at 0xC. Only that first subfile is shown.
        Subfile_Count = BitConverter.ToUInt32(Boots_bin_Unz, &H0)
        Subfile_base_Offset = BitConverter.ToUInt32(Boots_bin_Unz, &H8)
        Subfile_Taille = BitConverter.ToUInt32(Boots_bin_Unz, &HC)

        ' A zero size allocates a one-element array instead of ReDim(-1), and nothing is copied
        ' into it.
        If Subfile_Taille = 0 Then
            ReDim Boots_Subfile(CInt(Subfile_Taille))
        Else
            ReDim Boots_Subfile(CInt(Subfile_Taille - 1))
        End If
        Buffer.BlockCopy(Boots_bin_Unz, Subfile_base_Offset, Boots_Subfile, 0, CInt(Subfile_Taille))

        PictureBox_Boots_Texture.Image = System.Drawing.Image.FromStream(Traitement_Images.Decode_Image(Boots_Subfile))

    End Sub

    ''' <summary>
    ''' The kitserver form of the texture reader. The slot's file is found by name in the graphics
    ''' folder, read whole, inflated, and its first subfile decoded as in Lire_Boots_Texture_DB.
    ''' </summary>
    Public Sub Lire_Boots_Texture_Kitserver(ByVal Slot As Integer)

        Path_Boots_Texture = String.Empty
        If Directory.Exists(Path_Kitserver_Graphics_Folder) = True Then
            Dim myFile As String
            ' A file name must end in "_<slot>.bin". Slot 12 matches "x_12.bin" but not
            ' "x_112.bin". If several files match, the last one listed wins. If none match,
            ' Path_Boots_Texture is left empty and the texture is cleared.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Graphics_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                myFile = foundFile
                Path_Boots_Texture = myFile
            Next
        End If

        If File.Exists(Path_Boots_Texture) = True Then
            Dim Taille As Long
            mZlib.BeforeDecompress(Path_Boots_Texture)
            Boots_bin_Unz = New Misc.Zlib().DeCompress(File.ReadAllBytes(Path_Boots_Texture))
            Dim Subfile_Count As Integer
            Dim Subfile_base_Offset As Long

            Subfile_Count = BitConverter.ToUInt32(Boots_bin_Unz, &H0)
            Subfile_base_Offset = BitConverter.ToUInt32(Boots_bin_Unz, &H8)
            Taille = BitConverter.ToUInt32(Boots_bin_Unz, &HC)

            ' A zero-size subfile clears both images and exits before anything is allocated.
            If Taille = 0 Then

                PictureBox_Boots_Texture.BackgroundImage = Nothing
                PictureBox_Boots_Texture.Image = Nothing
                Exit Sub
            End If
            ReDim Boots_Subfile(CInt(Taille - 1))
            Buffer.BlockCopy(Boots_bin_Unz, Subfile_base_Offset, Boots_Subfile, 0, CInt(Taille))
            PictureBox_Boots_Texture.Image = System.Drawing.Image.FromStream(Traitement_Images.Decode_Image(Boots_Subfile))

        Else
            ' With no matching file, only Image is cleared; BackgroundImage is left as it was.
            PictureBox_Boots_Texture.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Lire_Boots_Texture_Kitserver, but it searches the extra DLC folder and expects
    ''' an absolute DLC slot. Both write the shared Path_Boots_Texture and Boots_bin_Unz, so those
    ''' fields describe the last texture loaded, base or DLC.
    ''' </summary>
    Public Sub Lire_Boots_Texture_Kitserver_DLC(ByVal Slot As Integer)

        Path_Boots_Texture = String.Empty
        If Directory.Exists(Path_Kitserver_Extra_DLC_Folder) = True Then
            Dim myFile As String
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Path_Kitserver_Extra_DLC_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*_" & Slot & ".bin")
                myFile = foundFile
                Path_Boots_Texture = myFile
            Next
        End If

        If File.Exists(Path_Boots_Texture) = True Then
            Dim Taille As Long
            mZlib.BeforeDecompress(Path_Boots_Texture)
            Boots_bin_Unz = New Misc.Zlib().DeCompress(File.ReadAllBytes(Path_Boots_Texture))
            Dim Subfile_Count As Integer
            Dim Subfile_base_Offset As Long

            Subfile_Count = BitConverter.ToUInt32(Boots_bin_Unz, &H0)
            Subfile_base_Offset = BitConverter.ToUInt32(Boots_bin_Unz, &H8)
            Taille = BitConverter.ToUInt32(Boots_bin_Unz, &HC)

            If Taille = 0 Then

                PictureBox_Boots_Texture.BackgroundImage = Nothing
                PictureBox_Boots_Texture.Image = Nothing
                Exit Sub
            End If
            ReDim Boots_Subfile(CInt(Taille - 1))
            Buffer.BlockCopy(Boots_bin_Unz, Subfile_base_Offset, Boots_Subfile, 0, CInt(Taille))
            PictureBox_Boots_Texture.Image = System.Drawing.Image.FromStream(Traitement_Images.Decode_Image(Boots_Subfile))

        Else
            PictureBox_Boots_Texture.Image = Nothing
        End If
    End Sub

End Class
