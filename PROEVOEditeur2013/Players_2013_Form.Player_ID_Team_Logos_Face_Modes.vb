' Shows a player's face and hair textures, edits the player ID, draws team logos into three panels
' and fills the face and hair selection lists on the 2013 players form. Player handlers first turn
' the position selected in ToolStripListPlayer into a row of Main_Form.Table_Players_2013, using
' the list source chosen in ToolStripComboBox1, whose rows carry an "Index" column. Logo drawing
' maps a team's IDLogo to a slot with Find_Slot_Logo, then reads the image from the flags data,
' from src or from a PNG file, depending on EDIT_MODE and on which slot range the slot falls in.
' Mode combo handlers rebuild the dependent lists on every change. They pick a default entry only
' while the combo has focus, so changes made by code keep the selection that code sets.
Imports System.IO
Imports Microsoft.VisualBasic

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Usual Functions"

#Region "Show CAC"

    ''' <summary>
    ''' Reads a face texture only when the row's FaceMode is "Special" and the face toggle is
    ''' checked; any other case empties the preview. FaceSlot is 1-based, so FaceSlot 3 reads slot
    ''' First_Face_Slot_2013 + 2.
    ''' </summary>
    Private Sub Afficher_Face(ByVal index As Integer)
        If Main_Form.Table_Players_2013.Rows(index).Item("FaceMode").ToString = "Special" Then
            If Me.ToolStripButton_Show_Face_Texture.Checked = True Then
                Lire_Face_Data(Main_Form.Table_Players_2013.Rows(index).Item("FaceSlot") + First_Face_Slot_2013 - 1)
            Else
                PictureBox_Face_Preview.BackgroundImage = Nothing
            End If
        Else
            PictureBox_Face_Preview.BackgroundImage = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Afficher_Face for the hair preview: FaceMode, not a hair mode, decides.
    ''' HairSlot 1 maps to First_Hair_Slot_2013.
    ''' </summary>
    Private Sub Afficher_Hair(ByVal index As Integer)
        If Main_Form.Table_Players_2013.Rows(index).Item("FaceMode").ToString = "Special" Then
            If Me.ToolStripButton_Show_Hair_Texture.Checked = True Then
                Lire_Hair_Data(Main_Form.Table_Players_2013.Rows(index).Item("HairSlot") + First_Hair_Slot_2013 - 1)
            Else
                PictureBox_Hairs_Preview.BackgroundImage = Nothing
            End If
        Else
            PictureBox_Hairs_Preview.BackgroundImage = Nothing
        End If
    End Sub

#End Region

#Region "Change & Sort ID"

    ''' <summary>
    ''' Acts only on Enter. The selected list position is mapped back to a players-table row through
    ''' whichever source the list mode fills the list from: the sorted view, the formation list, one
    ''' of the two duplicate tables or the search table.
    ''' </summary>
    Private Sub TextBoxID_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxID.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim selection As Integer = ToolStripComboBox1.SelectedIndex
            Dim Selection_ListPlayer As Integer = ToolStripListPlayer.SelectedIndex
            ' The list position is stored in ListIndex before any check, so it is updated even
            ' when no row is written.
            ListIndex = Selection_ListPlayer
            ' Stays -1 when nothing is selected or the list mode is not one of the listed cases,
            ' and then nothing is written.
            Dim index As Integer = -1
            Select Case selection
                Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                    If Selection_ListPlayer >= 0 Then
                        index = vue_triee(Selection_ListPlayer).Item("Index")
                    End If
                Case 3
                    If Selection_ListPlayer >= 0 Then
                        index = Main_Form.TableFormationListPlayer_2013.Rows(Selection_ListPlayer).Item("Index")
                    End If
                Case 9
                    If Selection_ListPlayer >= 0 Then
                        index = tableDuplicate.Rows(Selection_ListPlayer).Item("Index")
                    End If
                Case 10
                    If Selection_ListPlayer >= 0 Then
                        index = tableDuplicate2.Rows(Selection_ListPlayer).Item("Index")
                    End If
                Case 11
                    If Selection_ListPlayer >= 0 Then
                        index = tableSearch.Rows(Selection_ListPlayer).Item("Index")
                    End If
            End Select

            If index >= 0 Then
                ' Text that is not a number or does not fit in an Integer is rejected, and the
                ' row is left unchanged. Reading the value back shows it normalised, so "007"
                ' becomes 7.
                Try
                    Main_Form.Table_Players_2013.Rows(index).Item("PlayerID") = CInt(TextBoxID.Text)
                Catch ex As InvalidCastException
                    Return
                Catch ex As OverflowException
                    Return
                End Try
                TextBoxID.Text = Main_Form.Table_Players_2013.Rows(index).Item("PlayerID")
                ' Unchecking raises CheckedChanged, which makes the ID box read-only again, so
                ' each accepted edit relocks it.
                CheckBox_Edit_Player_ID.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlocks or locks TextBoxID. The Window or Control back color and the open or closed lock
    ''' image show which state it is in.
    ''' </summary>
    Private Sub CheckBox_Edit_Player_ID_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Edit_Player_ID.CheckedChanged
        If CheckBox_Edit_Player_ID.Checked = True Then
            TextBoxID.ReadOnly = False
            TextBoxID.BackColor = Color.FromKnownColor(KnownColor.Window)
            Me.CheckBox_Edit_Player_ID.BackgroundImage = My.Resources.lock_open
        Else
            TextBoxID.ReadOnly = True
            TextBoxID.BackColor = Color.FromKnownColor(KnownColor.Control)
            Me.CheckBox_Edit_Player_ID.BackgroundImage = My.Resources.lock_edit
        End If
    End Sub

#End Region

#End Region

#Region "FONCTIONS DEDIEES AU 2013"

#Region "Team_Logos"

    ''' <summary>
    ''' Draws the logo of a team row into Panel_Team1. A logo ID with no slot puts the placeholder
    ''' flag in place first and keeps 99999 as the slot. In DB_MODE and KITSERVER_MODE nothing else
    ''' is drawn, so the panel keeps its previous image unless the placeholder was set. Both OF
    ''' modes split slots into ranges. Slots 0 to NB_Teams_Logos_128_2013 are read from the 128
    ''' flags data in OF_KITSERVER_MODE or from a PNG file in OF_MODE. The next 51 slots are emblems
    ''' cut from src. Anything else gets the placeholder.
    ''' </summary>
    Private Sub Afficher_Logos_Panel_Team1(ByVal Index_Team As Integer)

        Dim Slot_Logo As Integer
        Dim ID_Logo As Integer = Main_Form.Table_Teams_2013.Rows(Index_Team).Item("IDLogo")

        If Find_Slot_Logo(ID_Logo) = 99999 Then
            Panel_Team1.BackgroundImage = My.Resources.flag128
            Slot_Logo = 99999
        Else
            Slot_Logo = Find_Slot_Logo(ID_Logo)
        End If

        Select Case EDIT_MODE
            Case "DB_MODE"

            Case "KITSERVER_MODE"
                'skipped as not necessary since 1,80 Kits/Menu/...

            Case "OF_KITSERVER_MODE"

                Select Case Slot_Logo
                    ' The range includes NB_Teams_Logos_128_2013 itself, so emblem slots begin one
                    ' above it.
                    Case 0 To NB_Teams_Logos_128_2013 'on affiche le logo de la Base de données
                        Lire_Logos128_Data(Slot_Logo, Panel_Team1)

                    Case NB_Teams_Logos_128_2013 + 1 To NB_Teams_Logos_128_2013 + 51
                        'on affiche le logo d'OF
                        Dim emblem_data(Data_Logos_Lenght_2013 - 1) As Byte
                        ' Emblems are fixed-size blocks stored one after another. With N =
                        ' NB_Teams_Logos_128_2013, slot N + 1 reads at Offset_Logos_OF_2013 and
                        ' slot N + 3 reads at Offset_Logos_OF_2013 + 2 * Data_Logos_Lenght_2013.
                        Buffer.BlockCopy(src, Offset_Logos_OF_2013 + ((Slot_Logo - NB_Teams_Logos_128_2013 - 1) * Data_Logos_Lenght_2013), _
                              emblem_data, 0, Data_Logos_Lenght_2013)
                        Dim emblemLogo As New PesEmblem.Grafika.Emblem
                        emblemLogo.Bytes = emblem_data
                        Panel_Team1.BackgroundImage = emblemLogo.Bitmap
                    Case Else
                        Panel_Team1.BackgroundImage = My.Resources.flag128
                End Select

            Case "OF_MODE"
                Select Case Slot_Logo
                    Case 0 To NB_Teams_Logos_128_2013
                        ' The file is looked up as <startup
                        ' folder>\Ressources\Flags\128x128\<slot>.png. The load uses forward
                        ' slashes, which Windows also accepts. Image.FromFile keeps the file open
                        ' for as long as the image is in use.
                        If File.Exists(Application.StartupPath & "\" & "Ressources" & "\" & "Flags" & "\" & "128x128" & "\" & Slot_Logo & ".png") Then
                            Panel_Team1.BackgroundImage = Image.FromFile((Application.StartupPath & "\" & "Ressources" & "\" & "Flags" & "\" & "128x128" & "\" & Slot_Logo & ".png").Replace("\", "/"))
                        Else
                            Panel_Team1.BackgroundImage = My.Resources.flag128
                        End If

                    Case NB_Teams_Logos_128_2013 + 1 To NB_Teams_Logos_128_2013 + 51


                        Dim emblem_data(Data_Logos_Lenght_2013 - 1) As Byte
                        Buffer.BlockCopy(src, Offset_Logos_OF_2013 + ((Slot_Logo - NB_Teams_Logos_128_2013 - 1) * Data_Logos_Lenght_2013), _
                              emblem_data, 0, Data_Logos_Lenght_2013)
                        Dim emblemLogo As New PesEmblem.Grafika.Emblem
                        emblemLogo.Bytes = emblem_data
                        Panel_Team1.BackgroundImage = emblemLogo.Bitmap
                    Case Else
                        Panel_Team1.BackgroundImage = My.Resources.flag128
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Same logic as Afficher_Logos_Panel_Team1, drawing into Panel_Team2.
    ''' </summary>
    Private Sub Afficher_Logos_Panel_Team2(ByVal Index_Team As Integer)


        Dim Slot_Logo As Integer
        Dim ID_Logo As Integer = Main_Form.Table_Teams_2013.Rows(Index_Team).Item("IDLogo")

        If Find_Slot_Logo(ID_Logo) = 99999 Then
            Panel_Team2.BackgroundImage = My.Resources.flag128
            Slot_Logo = 99999
        Else
            Slot_Logo = Find_Slot_Logo(ID_Logo)
        End If

        Select Case EDIT_MODE
            Case "DB_MODE"

            Case "KITSERVER_MODE"
                'skipped as not necessary since 1,80 Kits/Menu/...

            Case "OF_KITSERVER_MODE"

                Select Case Slot_Logo
                    Case 0 To NB_Teams_Logos_128_2013 'on affiche le logo de la Base de données
                        Lire_Logos128_Data(Slot_Logo, Panel_Team2)

                    Case NB_Teams_Logos_128_2013 + 1 To NB_Teams_Logos_128_2013 + 51
                        'on affiche le logo d'OF
                        Dim emblem_data(Data_Logos_Lenght_2013 - 1) As Byte
                        Buffer.BlockCopy(src, Offset_Logos_OF_2013 + ((Slot_Logo - NB_Teams_Logos_128_2013 - 1) * Data_Logos_Lenght_2013), _
                              emblem_data, 0, Data_Logos_Lenght_2013)
                        Dim emblemLogo As New PesEmblem.Grafika.Emblem
                        emblemLogo.Bytes = emblem_data
                        Panel_Team2.BackgroundImage = emblemLogo.Bitmap
                    Case Else
                        Panel_Team2.BackgroundImage = My.Resources.flag128
                End Select

            Case "OF_MODE"
                Select Case Slot_Logo
                    Case 0 To NB_Teams_Logos_128_2013
                        If File.Exists(Application.StartupPath & "\" & "Ressources" & "\" & "Flags" & "\" & "128x128" & "\" & Slot_Logo & ".png") Then
                            Panel_Team2.BackgroundImage = Image.FromFile((Application.StartupPath & "\" & "Ressources" & "\" & "Flags" & "\" & "128x128" & "\" & Slot_Logo & ".png").Replace("\", "/"))
                        Else
                            Panel_Team2.BackgroundImage = My.Resources.flag128
                        End If

                    Case NB_Teams_Logos_128_2013 + 1 To NB_Teams_Logos_128_2013 + 51


                        Dim emblem_data(Data_Logos_Lenght_2013 - 1) As Byte
                        Buffer.BlockCopy(src, Offset_Logos_OF_2013 + ((Slot_Logo - NB_Teams_Logos_128_2013 - 1) * Data_Logos_Lenght_2013), _
                              emblem_data, 0, Data_Logos_Lenght_2013)
                        Dim emblemLogo As New PesEmblem.Grafika.Emblem
                        emblemLogo.Bytes = emblem_data
                        Panel_Team2.BackgroundImage = emblemLogo.Bitmap
                    Case Else
                        Panel_Team2.BackgroundImage = My.Resources.flag128
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Same logic as Afficher_Logos_Panel_Team1, drawing into Panel_Team3.
    ''' </summary>
    Private Sub Afficher_Logos_Panel_Team3(ByVal Index_Team As Integer)

        Dim Slot_Logo As Integer
        Dim ID_Logo As Integer = Main_Form.Table_Teams_2013.Rows(Index_Team).Item("IDLogo")

        If Find_Slot_Logo(ID_Logo) = 99999 Then
            Panel_Team3.BackgroundImage = My.Resources.flag128
            Slot_Logo = 99999
        Else
            Slot_Logo = Find_Slot_Logo(ID_Logo)
        End If

        Select Case EDIT_MODE
            Case "DB_MODE"

            Case "KITSERVER_MODE"
                'skipped as not necessary since 1,80 Kits/Menu/...

            Case "OF_KITSERVER_MODE"

                Select Case Slot_Logo
                    Case 0 To NB_Teams_Logos_128_2013 'on affiche le logo de la Base de données
                        Lire_Logos128_Data(Slot_Logo, Panel_Team3)

                    Case NB_Teams_Logos_128_2013 + 1 To NB_Teams_Logos_128_2013 + 51
                        'on affiche le logo d'OF
                        Dim emblem_data(Data_Logos_Lenght_2013 - 1) As Byte
                        Buffer.BlockCopy(src, Offset_Logos_OF_2013 + ((Slot_Logo - NB_Teams_Logos_128_2013 - 1) * Data_Logos_Lenght_2013), _
                              emblem_data, 0, Data_Logos_Lenght_2013)
                        Dim emblemLogo As New PesEmblem.Grafika.Emblem
                        emblemLogo.Bytes = emblem_data
                        Panel_Team3.BackgroundImage = emblemLogo.Bitmap
                    Case Else
                        Panel_Team3.BackgroundImage = My.Resources.flag128
                End Select

            Case "OF_MODE"
                Select Case Slot_Logo
                    Case 0 To NB_Teams_Logos_128_2013
                        If File.Exists(Application.StartupPath & "\" & "Ressources" & "\" & "Flags" & "\" & "128x128" & "\" & Slot_Logo & ".png") Then
                            Panel_Team3.BackgroundImage = Image.FromFile((Application.StartupPath & "\" & "Ressources" & "\" & "Flags" & "\" & "128x128" & "\" & Slot_Logo & ".png").Replace("\", "/"))
                        Else
                            Panel_Team3.BackgroundImage = My.Resources.flag128
                        End If

                    Case NB_Teams_Logos_128_2013 + 1 To NB_Teams_Logos_128_2013 + 51


                        Dim emblem_data(Data_Logos_Lenght_2013 - 1) As Byte
                        Buffer.BlockCopy(src, Offset_Logos_OF_2013 + ((Slot_Logo - NB_Teams_Logos_128_2013 - 1) * Data_Logos_Lenght_2013), _
                              emblem_data, 0, Data_Logos_Lenght_2013)
                        Dim emblemLogo As New PesEmblem.Grafika.Emblem
                        emblemLogo.Bytes = emblem_data
                        Panel_Team3.BackgroundImage = emblemLogo.Bitmap
                    Case Else
                        Panel_Team3.BackgroundImage = My.Resources.flag128
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Looks up a logo ID in Table_Logos_2013 with a DataView filter and returns the Slot of the
    ''' first matching row. The "ID &gt;0" term means an ID of 0 or below never matches. No match
    ''' returns 99999, which the callers test for directly.
    ''' </summary>
    Private Function Find_Slot_Logo(ByVal Index As Integer) As Integer

        Dim dv As New DataView
        dv.Table = Main_Form.Table_Logos_2013
        Dim MyStr As String
        MyStr = Index.ToString
        ' The ID is compared with a quoted string, so the DataView converts the value to the
        ' column's type before comparing.
        dv.RowFilter = "ID >0 and ID =  '" & MyStr & "' "

        If dv.Count <> 0 Then
            Return dv.Item(0).Item("Slot")
        Else
            Return 99999
        End If

    End Function

    ''' <summary>
    ''' Decodes one entry of Table_Logos_128 into the given panel. The entry's Offset and Lenght
    ''' locate a zlib-compressed block in Flags_128_dt04, which is inflated and then decoded into an
    ''' image.
    ''' </summary>
    Private Sub Lire_Logos128_Data(ByVal Index As Integer, ByVal panel As Panel)

        ' Reloads the logo count from the UInt32 at byte 16 of Flags_128_dt04 on every call. The
        ' callers have already tested their slot ranges against the old value by this point.
        NB_Teams_Logos_128_2013 = BitConverter.ToUInt32(Flags_128_dt04, 16)

        ' The stored offset is shifted by 16 bytes (&H10) before the copy.
        Dim Logo128_Offset As Long = (Main_Form.Table_Logos_128.Rows(Index).Item("Offset")) + &H10
        Dim Logo128_Lenght As Long
        Logo128_Lenght = CLng(Main_Form.Table_Logos_128.Rows(Index).Item("Lenght"))
        Dim Logo128_Text As String = Main_Form.Table_Logos_128.Rows(Index).Item("Text")

        If Logo128_Lenght = 0 Then
            ' A zero length shows the placeholder. ReDim with upper bound 0 still leaves the
            ' shared subfile buffer one byte long.
            ReDim Logo128_Subfile(CInt(Logo128_Lenght))
            panel.BackgroundImage = My.Resources.flag128
        Else
            ' An upper bound of length - 1 gives exactly Lenght bytes. For example, a length of
            ' 500 gives indices 0 to 499.
            ReDim Logo128_Subfile(CInt(Logo128_Lenght - 1))
            Buffer.BlockCopy(Flags_128_dt04, CInt(Logo128_Offset), Logo128_Subfile, 0, CInt(Logo128_Lenght))
            ' Logo128_Subfile and Logo128_bin_Unz are shared fields, overwritten by each call.
            Logo128_bin_Unz = (New PESLib.Misc.Zlib).DeCompress(Logo128_Subfile)
            panel.BackgroundImage = Image.FromStream(Decode_Image(Logo128_bin_Unz))

        End If

    End Sub

#End Region

#Region "Faces/Hairs"

    ''' <summary>
    ''' Clears and refills both special lists with NB_Faces_2013 entries each. Entry k shows
    ''' First_Face_Slot_2013 + k or First_Hair_Slot_2013 + k, and clearing first keeps repeated
    ''' calls from adding duplicates.
    ''' </summary>
    Public Sub ChargerComboSpecialFaceHair()

        ComboBoxSpecialFace.Items.Clear()
        ComboBoxSpecialHair.Items.Clear()

        Dim compte As Integer

        For compte = 0 To NB_Faces_2013 - 1
            ComboBoxSpecialFace.Items.Add(compte + First_Face_Slot_2013)
            ComboBoxSpecialHair.Items.Add(compte + First_Hair_Slot_2013)
        Next

    End Sub

    ''' <summary>
    ''' Builds one placeholder per scan slot ("1-No Data", "2-No Data", and so on). Each placeholder
    ''' is then replaced by the name of a matching .bin file found at the top level of OF_Folder.
    ''' </summary>
    Public Sub ChargerFaceScan()

        ComboBoxScanFaceFile.Items.Clear()
        Dim compte As Integer

        For compte = 0 To NB_Faces_Scan_2013 - 1
            ComboBoxScanFaceFile.Items.Add(CStr(compte + 1) & "-No Data")
        Next

        For Each fichier As String In My.Computer.FileSystem.GetFiles _
(OF_Folder, FileIO.SearchOption.SearchTopLevelOnly, "*.bin")
            ' The test is case-sensitive and runs on the full path, folder names included.
            If fichier.Contains("FACE") Then
                Dim Short_Fichier As String = Path.GetFileName(fichier)
                Dim index_playerid As Integer
                ' Characters 5 to 7 of the file name give the scan number. For example,
                ' "FACE012.bin" yields 12 and replaces entry 11. A name with no three digits
                ' there, or a number outside 1 to NB_Faces_Scan_2013, makes the conversion or the
                ' item assignment throw.
                index_playerid = Short_Fichier.Substring(4, 3)
                ComboBoxScanFaceFile.Items(index_playerid - 1) = Short_Fichier
            End If
        Next

    End Sub

#End Region

#End Region


    Private Sub ButtonFacesRelink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFacesRelink.Click

        ' Opens the relink dialog modally, so this handler waits until it closes.
        FaceRelink.ShowDialog()

    End Sub

    ''' <summary>
    ''' Rebuilds the special face list for the chosen face mode. Mode 0 gets a single disabled "1".
    ''' Mode 1 lists the regular face slots followed by the extra slots. Mode 2 lists 0 to 1799,
    ''' disabled. Mode 3 lists scan numbers 1 to NB_Faces_Scan_2013 and reloads the scan file names.
    ''' </summary>
    Private Sub ComboBoxFaceMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFaceMode.SelectedIndexChanged


        ComboBoxSpecialFace.Items.Clear()

        Select Case ComboBoxFaceMode.SelectedIndex

            Case 0

                ComboBoxScanFaceFile.Enabled = False
                ComboBoxSpecialFace.Enabled = False
                ComboBoxSpecialFace.Items.Add("1")

            Case 1
                ComboBoxScanFaceFile.Enabled = False
                ComboBoxSpecialFace.Enabled = True

                ' compte runs over the regular faces first, then over the extra faces.
                For compte = 0 To NB_Faces_2013 + NB_ExtraFaces_2013 - 1
                    Select Case compte
                        Case 0 To NB_Faces_2013 - 1
                            ComboBoxSpecialFace.Items.Add(compte + First_Face_Slot_2013)
                        Case NB_Faces_2013 To NB_Faces_2013 + NB_ExtraFaces_2013
                            ' Extra entries restart at First_ExtraFace_Slot_2013. For example,
                            ' compte = NB_Faces_2013 + 2 shows First_ExtraFace_Slot_2013 + 2
                            ' followed by " /dtof.img".
                            ComboBoxSpecialFace.Items.Add((compte + First_ExtraFace_Slot_2013 - NB_Faces_2013) & " /dtof.img")
                    End Select
                Next

            Case 2
                ComboBoxScanFaceFile.Enabled = False
                ComboBoxSpecialFace.Enabled = False
                For compte = 0 To 1799
                    ComboBoxSpecialFace.Items.Add(compte)
                Next

            Case 3
                ComboBoxScanFaceFile.Enabled = True
                ComboBoxSpecialFace.Enabled = True

                For compte = 0 To NB_Faces_Scan_2013 - 1
                    ComboBoxSpecialFace.Items.Add(compte + 1)
                Next

                ChargerFaceScan()

        End Select

        ' Defaults are applied only when the user changed the mode, which is when the combo has
        ' focus.
        If ComboBoxFaceMode.Focused = True Then
            Select Case ComboBoxFaceMode.SelectedIndex

                Case 0
                    ' Setting Text selects the entry with that exact text: the only item in mode
                    ' 0, and the second item of the 0-based list in mode 2.
                    ComboBoxSpecialFace.Text = 1
                    ComboBoxScanFaceFile.Enabled = False
                Case 1
                    ComboBoxSpecialFace.SelectedIndex = 0
                    ComboBoxScanFaceFile.Enabled = False
                Case 2
                    ComboBoxSpecialFace.Text = 1
                    ComboBoxScanFaceFile.Enabled = False
                Case 3
                    ' Choosing index 0 raises ComboBoxSpecialFace_SelectedIndexChanged, which
                    ' moves the scan file list to the same index.
                    ComboBoxSpecialFace.SelectedIndex = 0
                    ComboBoxScanFaceFile.Enabled = True
                    ChargerFaceScan()
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Enables the bin text box only in mode 1 and keeps the scan file list in step in mode 3. When
    ''' the user picked the entry, it also sets LinkingFace on the selected player's row. The row is
    ''' resolved from the list source the same way as in TextBoxID_KeyUp.
    ''' </summary>
    Private Sub ComboBoxSpecialFace_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSpecialFace.SelectedIndexChanged

        Select Case ComboBoxFaceMode.SelectedIndex

            Case 0
                TextBoxBinFace.Enabled = False
            Case 1
                TextBoxBinFace.Enabled = True
            Case 2
                TextBoxBinFace.Enabled = False
            Case 3
                TextBoxBinFace.Enabled = False
                ' Both scan lists are built with NB_Faces_Scan_2013 entries in the same order, so
                ' an equal index means the same scan number.
                ComboBoxScanFaceFile.SelectedIndex = ComboBoxSpecialFace.SelectedIndex
        End Select

        ' Only a choice made by the user writes to the table; filling the list from code does not.
        If ComboBoxSpecialFace.Focused = True Then
            Dim selection As Integer = ToolStripComboBox1.SelectedIndex

            Dim Selection_ListPlayer As Integer = ToolStripListPlayer.SelectedIndex

            Dim index As Integer
            Select Case selection
                Case 0, 1, 2, 4, 5, 6, 7, 8, 12
                    If Selection_ListPlayer >= 0 Then
                        index = vue_triee(Selection_ListPlayer).Item("Index")
                        ' The first entry counts as unlinked and any later entry as linked. For
                        ' example, in mode 1, First_Face_Slot_2013 sets False and
                        ' First_Face_Slot_2013 + 1 sets True.
                        Select Case ComboBoxSpecialFace.SelectedIndex
                            Case 0
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = False
                            Case Else
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = True
                        End Select
                    End If
                Case 3
                    If Selection_ListPlayer >= 0 Then
                        index = Main_Form.TableFormationListPlayer_2013.Rows(Selection_ListPlayer).Item("Index")
                        Select Case ComboBoxSpecialFace.SelectedIndex
                            Case 0
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = False
                            Case Else
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = True
                        End Select
                    End If

                Case 9
                    If Selection_ListPlayer >= 0 Then
                        index = tableDuplicate.Rows(Selection_ListPlayer).Item("Index")
                        Select Case ComboBoxSpecialFace.SelectedIndex
                            Case 0
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = False
                            Case Else
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = True
                        End Select
                    End If
                Case 10
                    If Selection_ListPlayer >= 0 Then
                        index = tableDuplicate2.Rows(Selection_ListPlayer).Item("Index")
                        Select Case ComboBoxSpecialFace.SelectedIndex
                            Case 0
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = False
                            Case Else
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = True
                        End Select
                    End If
                Case 11
                    If Selection_ListPlayer >= 0 Then
                        index = tableSearch.Rows(Selection_ListPlayer).Item("Index")
                        Select Case ComboBoxSpecialFace.SelectedIndex
                            Case 0
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = False
                            Case Else
                                Main_Form.Table_Players_2013.Rows(index).Item("LinkingFace") = True
                        End Select
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the special hair list for the chosen hair mode. Mode 0 lists 1 to 370, disabled,
    ''' with the hair edit picture enabled. Mode 1 lists the regular and extra hair slots, like face
    ''' mode 1, and enables the bin text box instead of the edit picture. Mode 2 lists 1 to 370 and
    ''' enables the list.
    ''' </summary>
    Private Sub ComboBoxHairMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHairMode.SelectedIndexChanged

        ComboBoxSpecialHair.Items.Clear()

        Select Case ComboBoxHairMode.SelectedIndex

            Case 0
                PictureBox_Edit_Hairs.Enabled = True
                TextBoxBinHair.Enabled = False
                ComboBoxSpecialHair.Enabled = False
                For compte = 1 To 370
                    ComboBoxSpecialHair.Items.Add(compte)
                Next

            Case 1
                PictureBox_Edit_Hairs.Enabled = False
                TextBoxBinHair.Enabled = True
                ComboBoxSpecialHair.Enabled = True
                For compte = 0 To NB_Faces_2013 + NB_ExtraFaces_2013 - 1
                    Select Case compte
                        Case 0 To NB_Faces_2013 - 1
                            ComboBoxSpecialHair.Items.Add(compte + First_Hair_Slot_2013)
                        Case NB_Faces_2013 To NB_Faces_2013 + NB_ExtraFaces_2013
                            ' Extra hair entries count from First_ExtraHair_Slot_2013, with the
                            ' same offset arithmetic as the face list.
                            ComboBoxSpecialHair.Items.Add((compte + First_ExtraHair_Slot_2013 - NB_Faces_2013) & " /dtof.img")
                    End Select
                Next

            Case 2
                PictureBox_Edit_Hairs.Enabled = True
                TextBoxBinHair.Enabled = False
                ComboBoxSpecialHair.Enabled = True
                For compte = 1 To 370
                    ComboBoxSpecialHair.Items.Add((compte))
                Next

        End Select

        ' As with the face mode, a default is chosen only for a change the user made.
        If ComboBoxHairMode.Focused = True Then
            Select Case ComboBoxHairMode.SelectedIndex

                Case 0
                    ' Text 112 selects the item "112", which is index 111 because the list starts
                    ' at 1.
                    ComboBoxSpecialHair.Text = 112
                Case 1
                    ComboBoxSpecialHair.SelectedIndex = 0
                Case 2
                    ComboBoxSpecialHair.Text = 112
            End Select
        End If

    End Sub

End Class
