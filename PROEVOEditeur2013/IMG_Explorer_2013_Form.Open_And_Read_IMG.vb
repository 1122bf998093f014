' Opens an IMG archive that begins with the text "AFS" and reads its header table of offset and
' size pairs. Each entry's leading bytes are probed for known signatures, and the results fill
' both the shared Main_Form.Table_Open_IMG_File table and ListViewIMG in the same order. When an
' item is selected, the entry is read again from disk using the Offset and Taille stored in that
' table. Depending on its Type, the entry is then decompressed or written to a temp file and shown
' in HexBox1. Shared fields such as Filename_IMG, Full_Path_IMG, NB_Subfile, sel_bin and
' Source_HexEditor are set here and read by the other handlers.
Imports System.Text
Imports System.IO

Partial Public Class IMG_Explorer_2013_Form
    Inherits System.Windows.Forms.Form

    Protected WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader

    Private type_file_Niveau_0 As String = ""
    Private type_file_Niveau_1 As String = ""
    Private type_subfile_Niveau_1 As String = ""
    Private type_file_Niveau_2 As String = ""
    Private type_subfile_Niveau_2 As String = ""
    Private m_PanStartPoint As New Point


    ''' <summary>
    ''' Binds the Show_Tables grid to the shared table so the grid shows whatever Read_IMG puts
    ''' there; Read_IMG binds it again after each load.
    ''' </summary>
    Private Sub IMG_Explorer_2013_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

        MyLog.Write("IMG Explorer Form loaded", cLog.LEVEL._EVENT)

        Show_Tables.DataGridView1.DataSource = Main_Form.Table_Open_IMG_File


    End Sub


    ''' <summary>
    ''' Besides the designer setup, turns on all-painting-in-WM_PAINT and double buffering so the
    ''' form repaints without flicker while the list and hex view refresh.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is needed by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.


        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)

    End Sub

#Region "Methods"

#Region "Read File"

    Private Sub ToolStripButton_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ToolStripButton_Open.Click

        OpenFileDialog1.Title = "Open IMG file"
        ' Clears the previous name so the dialog does not preselect the last file; on Cancel the
        ' currently loaded archive and its fields stay as they were.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "(*.img)|*.img|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        Else

            Filename_IMG = OpenFileDialog1.SafeFileName

            Full_Path_IMG = OpenFileDialog1.FileName

            ToolStripStatusLabel1.Text = Full_Path_IMG

            ' Gets the folder by removing the file name from the full path, e.g. "C:\data\x.img"
            ' minus "x.img" gives "C:\data\".
            Path_IMG = Full_Path_IMG.Replace(Filename_IMG, "")

            Read_IMG(OpenFileDialog1.FileName)


        End If
    End Sub

    ''' <summary>
    ''' Parses the archive in one pass over a header loop, then refreshes the status labels, the hex
    ''' view of the whole file and the grid binding, in that order.
    ''' </summary>
    Private Sub Read_IMG(filename As String)

        '  *******************************************************************************************
        '                      
        '                  Fonction lisant le contenu du fichier img
        '
        '  *******************************************************************************************

        Dim offset, _Taille, _Taille_Max As Long

        ' The progress bar's Maximum is set inside the loop to the entry count, and it advances
        ' once per pass with PerformStep.
        ToolStripProgressBar1.Minimum = 0
        ToolStripProgressBar1.Value = 0

        ListViewIMG.Items.Clear()

        Dim fix As New IO.FileInfo(filename)

        ' inputStream feeds the BinaryReader that walks the header; a second stream loads the
        ' whole file into Source, which also becomes the initial Source_HexEditor buffer.
        inputStream = New FileStream(filename, FileMode.Open, FileAccess.Read)

        Source = ModuleBase.GetStreamAsByteArray(
                        New FileStream(filename, FileMode.Open, FileAccess.Read))

        Source_HexEditor = Source

        ' Ouverture du fichier img en lecture 
        Dim reader As New BinaryReader(inputStream)
        Try


        ' Clearing the table first stops rows from a previously opened archive from mixing with
        ' the new ones; NB_Subfile starts at 0, so a file without the AFS tag reports 0 slots.
        Main_Form.Table_Open_IMG_File.Clear()
        NB_Subfile = 0

        Dim type As String

        Dim cu As New UTF8Encoding

        ' Only the first 3 bytes decide the format; if they do not decode to "AFS", no rows are
        ' added, but the Finally block and the label and hex view refresh still run.
        type = cu.GetString(reader.ReadBytes(3), 0, 3)           ' Récupération du type du fichier
        If (type = "AFS") Then

            Dim reponse As MsgBoxResult

            ' A Yes answer sets Descri_Mode, which makes every entry look up its Description
            ' through LireINI4; a No answer leaves each Description empty.
            reponse = MessageBox.Show("Do you want to load IMG file table description ?" & vbCrLf & _
                                    "(This can take many time !)", "Open IMG files ...",
                   MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            Dim Descri_Mode As Boolean = False

            If reponse = Windows.Forms.DialogResult.Yes Then

                Descri_Mode = True

            Else

                Descri_Mode = False


            End If

            ' Header layout: the entry count is a UInt32 at offset 4, followed by 8-byte records
            ' starting at offset 8, where entry i has its data offset at 8+i*8 and its size at
            ' 12+i*8.
            inputStream.Seek(&H4, SeekOrigin.Begin)
            Dim Nbr_Subfile As Integer = reader.ReadUInt32
            NB_Subfile = Nbr_Subfile
            ' The loop runs Nbr_Subfile+1 times: indexes 0 to Nbr_Subfile-1 are entries, and the
            ' extra pass only sizes the last entry's slot. Select Case takes the first matching
            ' case, so i=0 always uses the first branch, even though 0 also lies in the second
            ' range.
            For i As Integer = 0 To Nbr_Subfile

                ToolStripProgressBar1.Maximum = Nbr_Subfile

                ' Définir une nouvelle ligne pour la table 
                row = Main_Form.Table_Open_IMG_File.NewRow

                Dim subfile As String = ""
                Dim type_file_explorer As String = ""
                Dim Other_Info As String = ""
                Dim listitem2 As New ListViewItem

                Select Case i

                    Case 0 ' Premiere ligne de la table


                        ' Entry 0 is read without a Seek because, right after the count, the
                        ' stream already sits at offset 8. Its Taille_Max stays 0 until the next
                        ' pass computes it.
                        offset = reader.ReadUInt32
                        row.Item("Offset") = offset

                        _Taille = reader.ReadUInt32
                        row.Item("Taille") = _Taille

                        row.Item("Taille_Max") = 0

                        inputStream.Seek(offset, SeekOrigin.Begin)

                        ' ReadBytes returns fewer than _Taille bytes if the file ends first, so
                        ' later checks use src2.Length rather than _Taille.
                        Dim src2() As Byte = reader.ReadBytes(_Taille)

                        ' Entries under 8 bytes skip signature probing, because the WESYS test
                        ' reads bytes 3 through 7.
                        If (src2.Length < 8) Then


                            type_file_explorer = "-"
                            row.Item("Type") = type_file_explorer
                            subfile = "unnamed_" & i & ".bin"
                            row.Item("Nom") = subfile

                        Else ' Si le Subfile a une taille d'au moins 8 octets

                            ' Copies byte 3 and then byte 2, so on a little-endian machine
                            ' ToUInt16 reads bytes 2 and 3 as a big-endian value. Example: bytes
                            ' 2,3 = &H00,&H1C give 28, plus 1 = 29, so "CRI" is looked for at
                            ' bytes 29 to 31. The third byte of dst is not read.
                            Dim dst() As Byte = New Byte(0 To 2) {}

                            Buffer.BlockCopy(src2, 3, dst, 0, 1)
                            Buffer.BlockCopy(src2, 2, dst, 1, 1)

                            Dim lenght_txt As Integer = BitConverter.ToUInt16(dst, 0) + 1

                            ' An offset past the data is reset to 0, so the CRI probe then reads
                            ' from the start of the entry.
                            If (lenght_txt >= src2.Length) Then

                                lenght_txt = 0

                            End If


                            ' WESYS at byte 3 selects a subtype from bytes 2 and 1: (0,1) Multi
                            ' Files with icon 8, (1,0) Packed File with icon 0, (1,1) Packed Multi
                            ' Files with icon 7; any other pair is System File with icon 3.
                            If (cu.GetString(src2, 3, 5) = "WESYS") Then

                                Select Case src2(2)

                                    Case &H0

                                        Select Case src2(1)


                                            Case &H1

                                                type_file_explorer = "Multi Files"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 8
                                            Case Else

                                                type_file_explorer = "System File"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 3

                                        End Select


                                    Case &H1

                                        Select Case src2(1)

                                            Case &H0

                                                type_file_explorer = "Packed File"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 0

                                            Case &H1

                                                type_file_explorer = "Packed Multi Files"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 7

                                            Case Else

                                                type_file_explorer = "System File"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 3


                                        End Select
                                    Case Else


                                        type_file_explorer = "System File"
                                        row.Item("Type") = type_file_explorer
                                        subfile = "unnamed_" & i & ".bin"
                                        row.Item("Nom") = subfile
                                        listitem2.ImageIndex = 3

                                End Select


                            Else

                                ' Without WESYS, the tests run in this order and the first hit
                                ' wins: "AIX" at byte 0, "CRI" at the computed offset, "@UTF" at
                                ' byte 0, then bytes &H78,&H9C at byte 0. Anything else is Unknown
                                ' with a .unk name and keeps the default icon.
                                If (cu.GetString(src2, 0, 3) = "AIX") Then

                                    'Audio_File

                                    type_file_explorer = "AIX Audio File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".aix"
                                    row.Item("Nom") = subfile
                                    listitem2.ImageIndex = 1


                                    ' The AIX detail is the little-endian UInt16 at offset &H40,
                                    ' shown as a count, e.g. bytes &H03,&H00 give "3 ADX files".
                                    Other_Info = CStr(BitConverter.ToUInt16(src2, &H40)) & " ADX files"

                                    row.Item("Other_Info") = CStr(BitConverter.ToUInt16(src2, &H40)) & " ADX files"

                                ElseIf (cu.GetString(src2, lenght_txt, 3) = "CRI") Then

                                    ' Audio Cueball File
                                    type_file_explorer = "ADX Audio File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".adx"
                                    row.Item("Nom") = subfile
                                    listitem2.ImageIndex = 1

                                    ' Byte &H27 picks where the 15 characters of ADX detail text
                                    ' are taken from: offset &H40 when it is 1, otherwise offset
                                    ' &H2C.
                                    Dim valbyte As Integer = src2(&H27)

                                    Select Case valbyte
                                        Case 1
                                            Other_Info = cu.GetString(src2, &H40, &HF)

                                            row.Item("Other_Info") = Other_Info

                                        Case Else
                                            Other_Info = cu.GetString(src2, &H2C, &HF)

                                            row.Item("Other_Info") = Other_Info

                                    End Select


                                ElseIf (cu.GetString(src2, 0, 4) = "@UTF") Then


                                    ' CSB file 
                                    type_file_explorer = "CSB Multi Audio File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".csb"
                                    row.Item("Nom") = subfile
                                    listitem2.ImageIndex = 1


                                ElseIf (BitConverter.ToUInt16(src2, 0) = &H9C78) Then

                                    type_file_explorer = "Zlib High Compressed File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".bin"
                                    row.Item("Nom") = subfile

                                    listitem2.ImageIndex = 0


                                Else

                                    'Type Inconnu
                                    type_file_explorer = "Unknown File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".unk"
                                    row.Item("Nom") = subfile

                                End If

                            End If

                        End If

                        ' The Description is looked up by archive file name and entry index in
                        ' PES2010.dat under the startup folder, only when the user answered Yes.
                        If (Descri_Mode = False) Then

                            row.Item("Description") = ""

                        Else
                            If (Descri_Mode = True) Then

                                row.Item("Description") = modulebase.LireINI4(Filename_IMG, i, Application.StartupPath & "\PES2010.dat")

                            End If

                        End If

                        ' The row is added to the table at index i and the list item at the same
                        ' index i; SelectedIndexChanged relies on that match to find an entry's
                        ' Offset and Taille. The size uses the "##,##0" pattern, e.g. 1234567
                        ' shows as 1,234,567 in an English culture.
                        Main_Form.Table_Open_IMG_File.Rows.Add(row)

                        listitem2.Text = subfile
                        listitem2.SubItems.Add(_Taille.ToString("##,##0"))
                        ListViewIMG.Items.Add(listitem2)

                    ' From entry 1 on, an explicit Seek back into the header is needed because the
                    ' previous pass left the stream at that entry's data. Example: i=2 reads the
                    ' offset at byte 24 and the size at byte 28.
                    Case 0 To Nbr_Subfile - 1

                        inputStream.Seek(8 + (i * 8), SeekOrigin.Begin)
                        offset = reader.ReadUInt32
                        row.Item("Offset") = offset

                        _Taille = reader.ReadUInt32
                        row.Item("Taille") = _Taille

                        ' The previous entry's slot size is the distance between consecutive
                        ' offsets, which can exceed its Taille by padding; e.g. offsets 2048 and
                        ' 10240 give a Taille_Max of 8192.
                        _Taille_Max = offset - (Main_Form.Table_Open_IMG_File.Rows(i - 1).Item("Offset"))
                        Main_Form.Table_Open_IMG_File.Rows(i - 1).Item("Taille_Max") = _Taille_Max

                        inputStream.Seek(offset, SeekOrigin.Begin)

                        Dim src2() As Byte = reader.ReadBytes(_Taille)

                        ' Entries shorter than 8 bytes are not probed for a signature; they are
                        ' listed with type "-".
                        If ((src2.Length = 0) Or (src2.Length < 8)) Then


                            type_file_explorer = "-"
                            row.Item("Type") = type_file_explorer
                            subfile = "unnamed_" & i & ".bin"
                            row.Item("Nom") = subfile

                        Else

                            ' The signature probing below works the same way as for entry 0, with
                            ' the same names, icons and detail fields, so changes to the type
                            ' rules must be made in both branches.
                            Dim dst() As Byte = New Byte(0 To 2) {}

                            Buffer.BlockCopy(src2, 3, dst, 0, 1)
                            Buffer.BlockCopy(src2, 2, dst, 1, 1)

                            Dim lenght As Integer = BitConverter.ToUInt16(dst, 0) + 1

                            If (lenght >= src2.Length) Then

                                lenght = 0

                            End If


                            If (cu.GetString(src2, 3, 5) = "WESYS") Then

                                Select Case src2(2)

                                    Case &H0

                                        Select Case src2(1)

                                            Case &H1

                                                type_file_explorer = "Multi Files"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 8
                                            Case Else

                                                type_file_explorer = "System File"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 3

                                        End Select

                                    Case &H1

                                        Select Case src2(1)


                                            Case &H0

                                                type_file_explorer = "Packed File"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 0

                                            Case &H1

                                                type_file_explorer = "Packed Multi Files"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 7

                                            Case Else

                                                type_file_explorer = "System File"
                                                row.Item("Type") = type_file_explorer
                                                subfile = "unnamed_" & i & ".bin"
                                                row.Item("Nom") = subfile
                                                listitem2.ImageIndex = 3

                                        End Select
                                    Case Else


                                        type_file_explorer = "System File"
                                        row.Item("Type") = type_file_explorer
                                        subfile = "unnamed_" & i & ".bin"
                                        row.Item("Nom") = subfile
                                        listitem2.ImageIndex = 3

                                End Select


                            Else

                                If (cu.GetString(src2, 0, 3) = "AIX") Then

                                    'Audio_File

                                    type_file_explorer = "AIX Audio File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".aix"
                                    row.Item("Nom") = subfile
                                    listitem2.ImageIndex = 1


                                    Other_Info = CStr(BitConverter.ToUInt16(src2, &H40)) & " ADX files"

                                    row.Item("Other_Info") = CStr(BitConverter.ToUInt16(src2, &H40)) & " ADX files"

                                ElseIf (cu.GetString(src2, lenght, 3) = "CRI") Then

                                    type_file_explorer = "ADX Audio File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".adx"
                                    row.Item("Nom") = subfile
                                    listitem2.ImageIndex = 1

                                    Dim valbyte As Integer = src2(&H27)

                                    Select Case valbyte

                                        Case 1

                                            Other_Info = cu.GetString(src2, &H40, &HF)

                                            row.Item("Other_Info") = Other_Info

                                        Case Else

                                            Other_Info = cu.GetString(src2, &H2C, &HF)

                                            row.Item("Other_Info") = Other_Info

                                    End Select

                                ElseIf (cu.GetString(src2, 0, 4) = "@UTF") Then


                                    ' CSB file 
                                    type_file_explorer = "CSB Multi Audio File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".csb"
                                    row.Item("Nom") = subfile
                                    listitem2.ImageIndex = 1


                                ElseIf (BitConverter.ToUInt16(src2, 0) = &H9C78) Then

                                    type_file_explorer = "Zlib High Compressed File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".bin"
                                    row.Item("Nom") = subfile

                                    listitem2.ImageIndex = 0

                                Else

                                    'Type Inconnu
                                    type_file_explorer = "Unknown File"
                                    row.Item("Type") = type_file_explorer
                                    subfile = "unnamed_" & i & ".unk"
                                    row.Item("Nom") = subfile

                                End If
                            End If
                        End If

                        ' The Description rule here is the same as for entry 0.
                        If (Descri_Mode = False) Then

                            row.Item("Description") = ""

                        Else
                            If (Descri_Mode = True) Then

                                row.Item("Description") = modulebase.LireINI4(Filename_IMG, i, Application.StartupPath & "\PES2010.dat")

                            End If

                        End If


                        Main_Form.Table_Open_IMG_File.Rows.Add(row)

                        listitem2.Text = subfile
                        listitem2.SubItems.Add(_Taille.ToString("##,##0"))
                        ListViewIMG.Items.Add(listitem2)

                    ' On the extra pass, offset still holds the last entry's offset, so its slot
                    ' runs to the end of the file; e.g. a 50000-byte file with a last offset of
                    ' 40960 gives 9040.
                    Case Nbr_Subfile

                        Main_Form.Table_Open_IMG_File.Rows(i - 1).Item("Taille_Max") = fix.Length - offset


                End Select

                ToolStripProgressBar1.PerformStep()

            Next i


        End If


        Finally
        ' The Finally block closes both the stream and the reader even when parsing throws; an
        ' exception still propagates afterward, so Info_IMG, the hex view and the grid rebinding
        ' are skipped.
        inputStream.Close()
        reader.Close()
        End Try

        Info_IMG()

        ' Shows the whole archive in HexBox1 through a file-backed provider; selecting an entry
        ' later replaces it.
        hexa_editor(filename)


        Show_Tables.DataGridView1.DataSource = Main_Form.Table_Open_IMG_File

    End Sub

    ''' <summary>
    ''' Reads the archive size again from Full_Path_IMG and shows the slot count from the header,
    ''' which is 0 for a file without the AFS tag.
    ''' </summary>
    Private Sub Info_IMG()

        Dim fix As New IO.FileInfo(Full_Path_IMG)


        LabelControl1.Text = "IMG : " & Filename_IMG
        ToolStripStatusLabel_IMG.Text = "IMG : " & Filename_IMG
        ToolStripStatusLabel_Size.Text = "Size : " & GetDisplayBytes(fix.Length)
        ToolStripStatusLabel_Slots.Text = "Nb Slots : " & NB_Subfile

    End Sub

    ''' <summary>
    ''' For each selected index, reopens the archive, reads Taille bytes at Offset into Src, stores
    ''' them in SubFile_Niveau_0, and chooses a viewer from the row's Type. With several items
    ''' selected, the hex view ends up showing the last one processed.
    ''' </summary>
    Private Sub ListViewIMG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ListViewIMG.SelectedIndexChanged

        ImageListBoxControl1.Items.Clear()

        Dim mySelectedCollection As ListView.SelectedIndexCollection = ListViewIMG.SelectedIndices

        For Each sel_bin In mySelectedCollection

            inputStream = New FileStream(Full_Path_IMG, FileMode.Open, FileAccess.Read)

            Subfile = Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("Nom")

            ' CInt throws an OverflowException for an offset or size above Integer.MaxValue, so
            ' entries beyond about 2 GB cannot be opened here.
            Dim _start As Integer = CInt(Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("Offset"))
            Dim _length As Integer = CInt(Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("Taille"))
            Dim Src() As Byte

            ' A zero-length entry gets a one-byte buffer (index 0 to 0), which the zero-byte Read
            ' leaves as a single zero byte; otherwise the buffer is exactly _length bytes.
            If (_length = 0) Then

                Src = New Byte(0 To _length) {}

            Else

                Src = New Byte(0 To _length - 1) {}

            End If

            inputStream.Seek(_start, SeekOrigin.Begin)
            inputStream.Read(Src, 0, _length)
            inputStream.Close()

            SubFile_Niveau_0 = Src

            Select Case Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("type").ToString


                ' Packed Multi Files are inflated in memory and shown through an in-memory byte
                ' provider with no temp file. The inflated bytes and the row index are then passed
                ' to Read_Packed_Multi_Files.
                Case "Packed Multi Files"


                    Dim z As New PESLib.Misc.Zlib

                    Unz_SubFile_Niveau_0 = z.DeCompress(Src)

                    Source_HexEditor = Unz_SubFile_Niveau_0

                    Dim P As New Be.Windows.Forms.DynamicByteProvider(Unz_SubFile_Niveau_0)
                    HexBox1.ByteProvider = P

                    Read_Packed_Multi_Files(Unz_SubFile_Niveau_0, sel_bin)

                    Info_subfile()


                ' Multi Files are shown and parsed as stored, without decompression.
                Case "Multi Files"

                    Source_HexEditor = SubFile_Niveau_0

                    Dim P As New Be.Windows.Forms.DynamicByteProvider(SubFile_Niveau_0)
                    HexBox1.ByteProvider = P

                    Read_Multi_Files(SubFile_Niveau_0, sel_bin)

                    Info_subfile()


                ' The audio, system and unknown types all overwrite the same hexa.tmp under
                ' tmp\tmp2 in the startup folder and then show it, so each selection replaces the
                ' previous temp content.
                Case "AIX Audio File"


                    Dim file_aix As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(file_aix, Src, False)

                    hexa_editor(file_aix)

                    Info_subfile()

                Case "ADX Audio File"

                    Dim file_adx As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(file_adx, Src, False)

                    hexa_editor(file_adx)

                    Info_subfile()

                Case "CSB Multi Audio File"

                    Dim file_csb As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(file_csb, Src, False)

                    hexa_editor(file_csb)

                    Info_subfile()

                ' The raw bytes go to the temp file, and an inflated copy goes to
                ' Unz_SubFile_Niveau_0; whether the hex view shows the raw or the inflated data
                ' depends on the toolbar toggle checked in hexa_editor_decompress.
                Case "Zlib High Compressed File"

                    Dim file_packed As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(file_packed, Src, False)

                    mZlib.Uncompress(Src, Unz_SubFile_Niveau_0)

                    hexa_editor_decompress(file_packed)

                    Info_subfile()

                Case "System File"

                    Dim file_unknown As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(file_unknown, Src, False)

                    hexa_editor(file_unknown)

                    Info_subfile()

                Case "Unknown File"

                    Dim file_unknown As String = Application.StartupPath & "\tmp\tmp2\hexa.tmp"
                    My.Computer.FileSystem.WriteAllBytes(file_unknown, Src, False)

                    hexa_editor(file_unknown)

                    Info_subfile()


            End Select


            If (Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("Description") Is DBNull.Value) Then

            Else

            End If

        Next


        inputStream.Close()



    End Sub

    ''' <summary>
    ''' Looks up the row through the shared sel_bin, so it must be called while sel_bin holds the
    ''' current selection index, as the selection loop does.
    ''' </summary>
    Private Sub Info_subfile()

        Select Case Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("type").ToString


            Case "Packed Multi Files"

            Case "Multi Files"

            Case "AIX Audio File"

            Case "ADX Audio File"

            Case "CSB Multi Audio File"

            Case "System File"

            Case "Unknown File"

        End Select

    End Sub

    ''' <summary>
    ''' Installs the new file provider before disposing the old one, so HexBox1 is never left
    ''' holding a disposed provider; a provider that is not IDisposable is simply replaced.
    ''' </summary>
    Private Sub hexa_editor(ByVal filename As String)

        Dim previous As IDisposable = TryCast(HexBox1.ByteProvider, IDisposable)
        Dim P As New Be.Windows.Forms.DynamicFileByteProvider(filename, True)
        HexBox1.ByteProvider = P
        If previous IsNot Nothing Then previous.Dispose()

    End Sub


    Private Sub hexa_editor_decompress(ByVal filename As String)

        ' With ToolStripButton1 unchecked, the temp file is shown as written. With it checked, the
        ' file is first replaced by its decompressed content, chosen by the selected row's Type.
        Dim option_hexa As Boolean = ToolStripButton1.Checked

        Select Case option_hexa

            Case False

                hexa_editor(filename)

            Case True


                Select Case Main_Form.Table_Open_IMG_File.Rows(sel_bin).Item("type").ToString

                    Case "Packed Multi Files"

                        ' For Packed Multi Files, mZlib.BeforeDecompress runs on the file, and
                        ' then the file is rewritten in place with its inflated bytes before being
                        ' shown.
                        mZlib.BeforeDecompress(filename)

                        File.WriteAllBytes(filename, New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(filename)))

                        hexa_editor(filename)

                    Case "Zlib High Compressed File"

                        ' For Zlib entries, SubFile_Niveau_0 is inflated into the temp file,
                        ' replacing the raw bytes written by the caller. Types with no case here
                        ' leave HexBox1 unchanged.
                        mZlib.UncompressFile(SubFile_Niveau_0, filename)

                        hexa_editor(filename)


                End Select


        End Select

    End Sub


#End Region


#End Region


End Class
