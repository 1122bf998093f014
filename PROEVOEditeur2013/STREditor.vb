' Edits the text strings inside a zlib-compressed STR container. The open handlers copy the chosen
' file into a temp folder, inflate it to a ".unz" file and parse its block table into tableStrData
' and the block combo. Picking a block parses that block's line table from the byte buffer DestUn1
' into tableBlockTmp and the list view. Pressing Enter in the text box patches that line's bytes
' in DestUn1 and rewrites the ".unz" file at once. Saving deflates the ".unz" file and copies it
' over the original, so an Open must come before any edit or save. The export handlers write block
' names and line texts to text files in a chosen encoding.
Imports System.ComponentModel
Imports System.Text
Imports System.IO
Public Class STREditor

    ''' <summary>
    ''' Sets the window title and appends the editor version string.
    ''' </summary>
    Private Sub STREditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PEES | STR Editor " & STR_Editor_Version
    End Sub

    ''' <summary>
    ''' Menu entry for opening a file; the toolbar open button runs the same steps.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        OFD1.Title = "Select your STR file "
        OFD1.FileName = ""
        OFD1.Filter = "(*.bin)|*.bin|Tous les fichiers (*.*)|*.*"
        ' Cancelling returns before any field changes, so the paths and tables from an earlier
        ' open stay in place.
        If OFD1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        TmpSTRpathfile = OFD1.FileName
        TmpSTRfilename = OFD1.SafeFileName

        ToolStripStatusLabel1.Text = OFD1.FileName
        BeforeDecompress(OFD1.FileName)

        ' The working copy lives under the program's tmp\tmp2 folder with the original file name,
        ' so opening two files with the same name reuses the same path.
        TmpFile = Application.StartupPath & "\tmp\tmp2\" & TmpSTRfilename

        ' Overwrite is allowed so that reopening a file replaces the earlier working copy; the
        ' original file stays unchanged until a save.
        My.Computer.FileSystem.CopyFile(TmpSTRpathfile, TmpFile, True)

        TmpFileUnz = TmpFile & ".unz"

        ' The inflated bytes go to a sibling file ending in ".unz". Later edits and saves read
        ' this file.
        File.WriteAllBytes(TmpFileUnz, (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(TmpFile)))

        ' Parses the inflated file and fills tableStrData and the combo before they are bound
        ' below.
        ReadSTR(TmpFileUnz)

        ' The block table is also shown in the grid of the Show_Tables form.
        Show_Tables.DataGridView1.DataSource = tableStrData
        ' Selecting entry 0 raises SelectedIndexChanged, which loads the first block's lines into
        ' the list view.
        ComboBoxBlock.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Holds one row per block, filled by ReadSTR or ReadSTR_bytes; each row index equals the combo
    ''' index and the block number.
    ''' </summary>
    Public tableStrData As DataTable
    Public rowStrData As DataRow
    ''' <summary>
    ''' Holds the lines of the block selected in the combo and is rebuilt on each selection. Its row
    ''' order matches the list view items, which KeyUp relies on when it uses one index for both.
    ''' </summary>
    Private tableBlockTmp As DataTable
    Private rowBlockTmp As DataRow

    Public srcUn1() As Byte
    ''' <summary>
    ''' Holds the whole decompressed STR file in memory; every block and line offset indexes into
    ''' it, and KeyUp patches it in place.
    ''' </summary>
    Public DestUn1() As Byte

    ''' <summary>
    ''' Full path of the file the user opened; save copies the recompressed data back to this path.
    ''' </summary>
    Private TmpSTRpathfile As String = ""
    Private TmpSTRfilename As String = ""


    ''' <summary>
    ''' Working copy of the compressed file; save also uses it as the target of the fresh
    ''' compression.
    ''' </summary>
    Private TmpFile As String = ""
    ''' <summary>
    ''' Decompressed working file; ReadSTR loads it and KeyUp rewrites it after every edit.
    ''' </summary>
    Private TmpFileUnz As String = ""
    Private srcZlib() As Byte
    ''' <summary>
    ''' Parses the block table of a decompressed STR file. As read here, a UInt32 block count sits
    ''' at byte 0, followed by 12-byte entries from byte 8, each holding the block offset, the block
    ''' length and the offset of the block's name. For block 2 these fields sit at bytes 32, 36 and
    ''' 40.
    ''' </summary>
    Private Sub ReadSTR(ByVal filename As String)
        ' An empty path returns before anything is cleared, leaving the earlier table and buffer
        ' in place.
        If filename = "" Then Exit Sub
        ' Keeps the bytes so the block and export handlers can read lines without reopening the
        ' file.
        DestUn1 = File.ReadAllBytes(filename)

        ' A new table is built on each call, so rows from a previously opened file are dropped;
        ' the open handlers rebind the grid to the new table afterwards.
        tableStrData = New DataTable
        Dim colIndex As DataColumn = tableStrData.Columns.Add("Index", Type.GetType("System.Int16"))
        tableStrData.Columns.Add("Offset", Type.GetType("System.Int32"))
        tableStrData.Columns.Add("Lenght", Type.GetType("System.Int32"))
        tableStrData.Columns.Add("OffsetName", Type.GetType("System.Int32"))
        tableStrData.Columns.Add("Name", Type.GetType("System.String"))
        ' A count of zero gives an empty table and an empty combo.
        Dim numbertext As Integer = BitConverter.ToUInt32(DestUn1, 0)
        Dim utf8 As New System.Text.UTF8Encoding

        ComboBoxBlock.Items.Clear()
        For i = 0 To numbertext - 1
            rowStrData = tableStrData.NewRow()
            rowStrData("Index") = i
            ' Block numbers are added to the combo here. Its items are cleared before the loop.
            ComboBoxBlock.Items.Add(i)
            ' The 8 + i*12 skips the count and four more header bytes that are not read, so the
            ' entry for block 0 starts at byte 8.
            Dim posi As Integer = BitConverter.ToUInt32(DestUn1, 8 + i * 12)
            rowStrData("Offset") = posi

            Dim lenght As Integer = BitConverter.ToUInt32(DestUn1, 12 + i * 12)
            rowStrData("Lenght") = lenght
            Dim posiname As Integer = BitConverter.ToUInt32(DestUn1, 16 + i * 12)
            rowStrData("OffsetName") = posiname
            ' The name is always taken as 8 UTF-8 bytes, so a shorter name keeps its trailing NUL
            ' characters; the export handlers strip these by splitting on Chr(0).
            Dim namebl As String = utf8.GetString(DestUn1, posiname, 8)
            rowStrData("Name") = namebl
            tableStrData.Rows.Add(rowStrData)
        Next
    End Sub

    ''' <summary>
    ''' Parses like ReadSTR but from a byte array already in memory. It leaves the temp files alone,
    ''' so TmpFileUnz still names whatever file was last opened.
    ''' </summary>
    Public Sub ReadSTR_bytes(ByVal source() As Byte)
        ' Arrays are assigned by reference, so later KeyUp patches also land in the caller's
        ' array.
        DestUn1 = source
        tableStrData = New DataTable
        Dim colIndex As DataColumn = tableStrData.Columns.Add("Index", Type.GetType("System.Int16"))
        tableStrData.Columns.Add("Offset", Type.GetType("System.Int32"))
        tableStrData.Columns.Add("Lenght", Type.GetType("System.Int32"))
        tableStrData.Columns.Add("OffsetName", Type.GetType("System.Int32"))
        tableStrData.Columns.Add("Name", Type.GetType("System.String"))
        Dim numbertext As Integer = BitConverter.ToUInt32(DestUn1, 0)
        Dim utf8 As New System.Text.UTF8Encoding

        For i = 0 To numbertext - 1
            rowStrData = tableStrData.NewRow()
            rowStrData("Index") = i
            ComboBoxBlock.Items.Add(i)
            Dim posi As Integer = BitConverter.ToUInt32(DestUn1, 8 + i * 12)
            rowStrData("Offset") = posi

            Dim lenght As Integer = BitConverter.ToUInt32(DestUn1, 12 + i * 12)
            rowStrData("Lenght") = lenght
            Dim posiname As Integer = BitConverter.ToUInt32(DestUn1, 16 + i * 12)
            rowStrData("OffsetName") = posiname
            Dim namebl As String = utf8.GetString(DestUn1, posiname, 8)
            rowStrData("Name") = namebl
            tableStrData.Rows.Add(rowStrData)
        Next
    End Sub

    ''' <summary>
    ''' Needs an earlier open: TmpFileUnz holds the edited decompressed bytes, which are compressed
    ''' again and copied over the opened file.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        ' The compressed bytes are written to TmpFile, the copy TmpFileUnz was named from.
        ' The next line then copies the new compressed bytes over the original file.
        File.WriteAllBytes(TmpFile, (New PESLib.Misc.Zlib).Compress(File.ReadAllBytes(TmpFileUnz)))

        My.Computer.FileSystem.CopyFile(TmpFile, TmpSTRpathfile, True)
        MsgBox("File saved")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Toolbar counterpart of the Open menu entry, with identical steps.
    ''' </summary>
    Private Sub ToolStripBtnOpen_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnOpen.Click
        OFD1.Title = "Select your STR file "
        OFD1.FileName = ""
        OFD1.Filter = "(*.bin)|*.bin|Tous les fichiers (*.*)|*.*"
        If OFD1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        TmpSTRpathfile = OFD1.FileName
        TmpSTRfilename = OFD1.SafeFileName
        ToolStripStatusLabel1.Text = OFD1.FileName
        BeforeDecompress(OFD1.FileName)

        TmpFile = Application.StartupPath & "\tmp\tmp2\" & TmpSTRfilename

        My.Computer.FileSystem.CopyFile(TmpSTRpathfile, TmpFile, True)
        TmpFileUnz = TmpFile & ".unz"

        File.WriteAllBytes(TmpFileUnz, (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(TmpFile)))

        ReadSTR(TmpFileUnz)

        Show_Tables.DataGridView1.DataSource = tableStrData
        ComboBoxBlock.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Loads the lines of the chosen block. A block starts with an Int32 line count, followed by
    ''' 12-byte line entries from byte 8: an Int32 row id, an Int16 Max byte size, an Int16 Used
    ''' byte count and an Int32 text offset relative to the block start. Example: for a block at 256
    ''' and line p=3, the id is at 300, Max at 304, Used at 306 and the offset at 308.
    ''' </summary>
    Private Sub ComboBoxBlock_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxBlock.SelectedIndexChanged
        ListView1.Items.Clear()
        Dim colIndex As DataColumn

        Dim index As Integer = ComboBoxBlock.SelectedIndex
        tableBlockTmp = New DataTable
        colIndex = tableBlockTmp.Columns.Add("OffsetBlock", Type.GetType("System.Int32"))
        tableBlockTmp.Columns.Add("Used", Type.GetType("System.Int16"))
        tableBlockTmp.Columns.Add("Text", Type.GetType("System.String"))
        tableBlockTmp.Columns.Add("Max", Type.GetType("System.Int16"))

        ' The block offset stored in the table is absolute within DestUn1.
        Dim posiblock As Integer = CInt(tableStrData.Rows(index).Item("Offset"))
        Dim nblines As Int32 = BitConverter.ToInt32(DestUn1, posiblock)
        ' The current-block exports read this count back to know how many list items to write.
        TextBoxNbLine.Text = nblines
        TextBoxStringName.Text = CStr(tableStrData.Rows(index).Item("Name"))
        Dim utf8 As New System.Text.UTF8Encoding
        For p = 0 To nblines - 1
            rowBlockTmp = tableBlockTmp.NewRow()
            Dim lvi As New ListViewItem
            Dim rowid As Int32 = BitConverter.ToInt32(DestUn1, posiblock + 8 + p * 12)
            Dim max As Int16 = BitConverter.ToInt16(DestUn1, posiblock + 12 + p * 12)
            rowBlockTmp("Max") = max

            Dim used As Int16 = BitConverter.ToInt16(DestUn1, posiblock + 14 + p * 12)
            rowBlockTmp("Used") = used
            Dim offset As Int32 = BitConverter.ToInt32(DestUn1, posiblock + 16 + p * 12)
            rowBlockTmp("OffsetBlock") = offset

            ' Each text is read at its full Max size, so padding NULs appear in the decoded text;
            ' Used is displayed but does not shorten it.
            Dim text = utf8.GetString(DestUn1, posiblock + offset, max)
            rowBlockTmp("Text") = text
            tableBlockTmp.Rows.Add(rowBlockTmp)
            ' The list view columns are text, row id, Max and Used; the click handlers, KeyUp and
            ' the exports read sub-items by these positions.
            lvi.Text = CStr(tableBlockTmp.Rows(p).Item("Text"))

            lvi.SubItems.Add(rowid)
            lvi.SubItems.Add(max)
            lvi.SubItems.Add(used)
            ListView1.Items.Add(lvi)



        Next
    End Sub

    ''' <summary>
    ''' Copies the clicked line's text into the edit box and caps the box length at that line's Max
    ''' column.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As System.EventArgs) Handles ListView1.Click
        ' With no selection SelectedIndices(0) throws, and the empty Catch ignores it.
        Try
            Dim pass As Integer = ListView1.SelectedIndices(0)
            TextBoxStrText.Text = ListView1.Items.Item(pass).SubItems(0).Text
            TextBoxStrText.MaxLength = CInt(ListView1.Items.Item(pass).SubItems(2).Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Does the same as the click handler but runs on selection changes such as keyboard moves; an
    ''' empty selection runs no iterations.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Dim selected As ListView.SelectedIndexCollection = ListView1.SelectedIndices
        Try
            For Each pass As Integer In selected
                TextBoxStrText.Text = ListView1.Items.Item(pass).SubItems(0).Text
                TextBoxStrText.MaxLength = CInt(ListView1.Items.Item(pass).SubItems(2).Text)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Enter, writes the edited text into DestUn1 and the ".unz" file. The change reaches the
    ''' original file only after a save.
    ''' </summary>
    Private Sub TextBoxStrText_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxStrText.KeyUp
        Try
            Dim index As Integer = ComboBoxBlock.SelectedIndex
            ' Throws when nothing is selected, and the Catch then drops the key press, so
            ' poselected is never below zero inside the If.
            Dim poselected As Integer = ListView1.SelectedIndices(0)
            Dim utf8 As New System.Text.UTF8Encoding
            If e.KeyCode = Keys.Enter AndAlso poselected >= 0 Then
                ' Both the table and the list view are updated, so later edits and the
                ' current-block exports see the new text.
                tableBlockTmp.Rows(poselected).Item("Text") = TextBoxStrText.Text
                ' Used is the UTF-8 byte count of the text with trailing NULs removed, capped at
                ' Max. Example: "Héllo" with Max 16 gives 6, because é takes two bytes; 20 bytes
                ' of text with Max 16 gives 16.
                Dim usedlen As Integer = Math.Min(utf8.GetByteCount(TextBoxStrText.Text.TrimEnd(ChrW(0))), CInt(tableBlockTmp.Rows(poselected).Item("Max")))
                tableBlockTmp.Rows(poselected).Item("Used") = usedlen
                ListView1.Items(poselected).SubItems(0).Text = TextBoxStrText.Text
                ListView1.Items(poselected).SubItems(3).Text = usedlen

                ' This is the block start in DestUn1; the line entry and text offsets below are
                ' relative to it.
                Dim offsetblockname As Integer = CInt(tableStrData.Rows(index).Item("Offset"))
                Dim offsetblocktxt As Integer = CInt(tableBlockTmp.Rows(poselected).Item("OffsetBlock"))
                Dim maxsize As Integer = CInt(tableBlockTmp.Rows(poselected).Item("Max"))

                ' Used holds the UTF-8 byte count of the text without padding, the same unit as
                ' Max.
                Dim usedbyte() As Byte = BitConverter.GetBytes(tableBlockTmp.Rows(poselected).Item("Used"))
                Dim txtbyte() As Byte = utf8.GetBytes(tableBlockTmp.Rows(poselected).Item("Text"))
                ' Resizing to Max cuts longer text and zero-fills shorter text, so exactly Max
                ' bytes are written and the text slot never grows. Example: "Hi" with Max 10
                ' becomes 'H', 'i' and eight zero bytes.
                Array.Resize(txtbyte, maxsize)
                ' Offset 14 + poselected*12 from the block start is this line's Used field, where
                ' the block loader reads it; two bytes are copied to match its Int16 size.
                Buffer.BlockCopy(usedbyte, 0, DestUn1, offsetblockname + 14 + (poselected * 12), 2)
                ' The text goes to the block start plus the line's stored offset and overwrites
                ' the whole slot.
                Buffer.BlockCopy(txtbyte, 0, DestUn1, offsetblockname + offsetblocktxt, maxsize)
                ' Rewriting the whole working file after each edit keeps it in step with DestUn1,
                ' and save compresses that file.
                My.Computer.FileSystem.WriteAllBytes(TmpFileUnz, DestUn1, False)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Toolbar counterpart of the Save menu entry; only the confirmation message differs.
    ''' </summary>
    Private Sub ToolStripBtnSave_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripBtnSave.Click
        File.WriteAllBytes(TmpFile, (New PESLib.Misc.Zlib).Compress(File.ReadAllBytes(TmpFileUnz)))

        My.Computer.FileSystem.CopyFile(TmpFile, TmpSTRpathfile, True)
        MessageBox.Show("File saved", "STR Editor", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    ''' <summary>
    ''' Writes the selected line of the current block to a text file as one "id=text" line under a
    ''' header and a block tag.
    ''' </summary>
    Private Sub EportCurrentTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EportCurrentTextToolStripMenuItem.Click
        If ListView1.SelectedIndices.Count > 0 AndAlso Not ListView1.SelectedIndices(0) = -1 Then
            Dim file As String
            Dim index As Integer = ComboBoxBlock.SelectedIndex
            Dim id_selected As Integer = ListView1.SelectedIndices(0)

            ' An empty output directory setting falls back to the Docs folder under the program
            ' directory. The file name combines the opened file's name, the block number and the
            ' block name up to its first NUL, so every export of one block goes to the same file
            ' and replaces it.
            If Output_Directory = "" Then
                file = Application.StartupPath & "\Docs\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            Else
                file = Output_Directory & "\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            End If

            Dim writer As StreamWriter = Nothing


            ' Export_Encoding selects the file encoding: 0 is the system default, 1 ASCII, 2
            ' UTF-16 and 3 UTF-8.
            Select Case Export_Encoding
                Case 0
                    writer = New StreamWriter(file, False, System.Text.Encoding.Default)
                Case 1
                    writer = New StreamWriter(file, False, System.Text.Encoding.ASCII)
                Case 2
                    writer = New StreamWriter(file, False, System.Text.Encoding.Unicode)
                Case 3
                    writer = New StreamWriter(file, False, System.Text.Encoding.UTF8)

            End Select
            writer.WriteLine("# STR Editor Export Current text" & vbNewLine & " ")
            writer.WriteLine("# " & My.Application.Info.Title.ToString)
            writer.WriteLine("# " & My.Application.Info.Version.ToString)
            writer.WriteLine("# " & Date.Now)
            writer.WriteLine("# File : " & Path.GetFileName(ToolStripStatusLabel1.Text))
            writer.WriteLine(" ")
            writer.WriteLine("# *******************************************")
            writer.WriteLine(" ")
            writer.WriteLine("[Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & "]")
            ' Sub-item 1 is the row id and sub-item 0 the text, so the output line reads
            ' "id=text".
            writer.WriteLine(ListView1.Items(id_selected).SubItems(1).Text & "=" & ListView1.Items(id_selected).SubItems(0).Text)
            writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes every line of the selected block from the list view, so edits made through KeyUp are
    ''' included.
    ''' </summary>
    Private Sub ExportCurrentBlockToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportCurrentBlockToolStripMenuItem.Click
        If Not ComboBoxBlock.SelectedIndex = -1 Then
            Dim file As String
            Dim index As Integer = ComboBoxBlock.SelectedIndex

            If Output_Directory = "" Then
                file = Application.StartupPath & "\Docs\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            Else
                file = Output_Directory & "\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            End If

            Dim writer As StreamWriter = Nothing

            Select Case Export_Encoding
                Case 0
                    writer = New StreamWriter(file, False, System.Text.Encoding.Default)
                Case 1
                    writer = New StreamWriter(file, False, System.Text.Encoding.ASCII)
                Case 2
                    writer = New StreamWriter(file, False, System.Text.Encoding.Unicode)
                Case 3
                    writer = New StreamWriter(file, False, System.Text.Encoding.UTF8)

            End Select
            writer.WriteLine("# STR Editor Export Current Block" & vbNewLine & " ")
            writer.WriteLine("# " & My.Application.Info.Title.ToString)
            writer.WriteLine("# " & My.Application.Info.Version.ToString)
            writer.WriteLine("# " & Date.Now)
            writer.WriteLine("# File : " & Path.GetFileName(ToolStripStatusLabel1.Text))
            writer.WriteLine(" ")
            writer.WriteLine("# *******************************************")
            writer.WriteLine(" ")
            writer.WriteLine("[Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & "]")
            ' The count comes from the text box set when the block was loaded, which matches the
            ' number of list items.
            Dim lines As Integer = CInt(TextBoxNbLine.Text)
            For p = 0 To lines - 1
                writer.WriteLine(ListView1.Items(p).SubItems(1).Text & "=" & ListView1.Items(p).SubItems(0).Text)
            Next
            writer.Close()
        End If

    End Sub

    ''' <summary>
    ''' Writes all blocks into one file, reading lines straight from DestUn1 rather than from the
    ''' list view. Edits are still included because KeyUp patches DestUn1.
    ''' </summary>
    Private Sub ExportAllBlocksToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportAllBlocksToolStripMenuItem.Click
        Dim file As String
        If Output_Directory = "" Then
            file = Application.StartupPath & "\Docs\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_AllBlocks.txt"
        Else
            file = Output_Directory & "\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_AllBlocks.txt"
        End If
        Dim writer As StreamWriter = Nothing
        ' The Finally closes the writer even when reading or writing fails.
        Try


        Select Case Export_Encoding
            Case 0
                writer = New StreamWriter(file, False, System.Text.Encoding.Default)
            Case 1
                writer = New StreamWriter(file, False, System.Text.Encoding.ASCII)
            Case 2
                writer = New StreamWriter(file, False, System.Text.Encoding.Unicode)
            Case 3
                writer = New StreamWriter(file, False, System.Text.Encoding.UTF8)

        End Select
        writer.WriteLine("# STR Editor Export All blocks" & vbNewLine & " ")
        writer.WriteLine("# " & My.Application.Info.Title.ToString)
        writer.WriteLine("# " & My.Application.Info.Version.ToString)
        writer.WriteLine("# " & Date.Now)
        writer.WriteLine("# File : " & Path.GetFileName(ToolStripStatusLabel1.Text))
        writer.WriteLine(" ")
        writer.WriteLine("# *******************************************")
        writer.WriteLine(" ")

        ' Reads the block count again from byte 0 of the buffer; it matches the table's row count
        ' because both come from the same bytes.
        Dim numbertext As Integer = BitConverter.ToUInt32(DestUn1, 0)

        For i = 0 To numbertext - 1
            writer.WriteLine("[Block" & i & " - " & tableStrData.Rows(i).Item("Name").Split(Chr(0))(0) & "]")
            Dim utf8 As New System.Text.UTF8Encoding
            Dim posiblock As Integer = CInt(tableStrData.Rows(i).Item("Offset"))
            ' Uses the same line entry layout as the block loader: count first, then 12-byte
            ' entries from offset 8.
            Dim nblines As Int32 = BitConverter.ToInt32(DestUn1, posiblock)
            For p = 0 To nblines - 1
                Dim rowid As Int32 = BitConverter.ToInt32(DestUn1, posiblock + 8 + p * 12)
                Dim max As Int16 = BitConverter.ToInt16(DestUn1, posiblock + 12 + p * 12)
                Dim used As Int16 = BitConverter.ToInt16(DestUn1, posiblock + 14 + p * 12)

                Dim offset As Int32 = BitConverter.ToInt32(DestUn1, posiblock + 16 + p * 12)
                ' Texts are read at their full Max size, so padding NULs are written to the file
                ' as well.
                writer.WriteLine(rowid & "=" & utf8.GetString(DestUn1, posiblock + offset, max))
            Next
            writer.WriteLine(" ")
        Next
        Finally
            If writer IsNot Nothing Then writer.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the other current-text export, wired to a second menu item.
    ''' </summary>
    Private Sub ExportCurrentTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportCurrentTextToolStripMenuItem.Click
        If ListView1.SelectedIndices.Count > 0 AndAlso Not ListView1.SelectedIndices(0) = -1 Then
            Dim file As String
            Dim index As Integer = ComboBoxBlock.SelectedIndex
            Dim id_selected As Integer = ListView1.SelectedIndices(0)

            If Output_Directory = "" Then
                file = Application.StartupPath & "\Docs\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            Else
                file = Output_Directory & "\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            End If

            Dim writer As StreamWriter = Nothing


            Select Case Export_Encoding
                Case 0
                    writer = New StreamWriter(file, False, System.Text.Encoding.Default)
                Case 1
                    writer = New StreamWriter(file, False, System.Text.Encoding.ASCII)
                Case 2
                    writer = New StreamWriter(file, False, System.Text.Encoding.Unicode)
                Case 3
                    writer = New StreamWriter(file, False, System.Text.Encoding.UTF8)

            End Select
            writer.WriteLine("# STR Editor Export Current text" & vbNewLine & " ")
            writer.WriteLine("# " & My.Application.Info.Title.ToString)
            writer.WriteLine("# " & My.Application.Info.Version.ToString)
            writer.WriteLine("# " & Date.Now)
            writer.WriteLine("# File : " & Path.GetFileName(ToolStripStatusLabel1.Text))
            writer.WriteLine(" ")
            writer.WriteLine("# *******************************************")
            writer.WriteLine(" ")
            writer.WriteLine("[Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & "]")
            writer.WriteLine(ListView1.Items(id_selected).SubItems(1).Text & "=" & ListView1.Items(id_selected).SubItems(0).Text)
            writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the other current-block export, wired to a second menu item.
    ''' </summary>
    Private Sub ExportCurrentBlockToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExportCurrentBlockToolStripMenuItem1.Click
        If Not ComboBoxBlock.SelectedIndex = -1 Then
            Dim file As String
            Dim index As Integer = ComboBoxBlock.SelectedIndex

            If Output_Directory = "" Then
                file = Application.StartupPath & "\Docs\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            Else
                file = Output_Directory & "\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & ".txt"
            End If

            Dim writer As StreamWriter = Nothing


            Select Case Export_Encoding
                Case 0
                    writer = New StreamWriter(file, False, System.Text.Encoding.Default)
                Case 1
                    writer = New StreamWriter(file, False, System.Text.Encoding.ASCII)
                Case 2
                    writer = New StreamWriter(file, False, System.Text.Encoding.Unicode)
                Case 3
                    writer = New StreamWriter(file, False, System.Text.Encoding.UTF8)

            End Select
            writer.WriteLine("# STR Editor Export Current Block" & vbNewLine & " ")
            writer.WriteLine("# " & My.Application.Info.Title.ToString)
            writer.WriteLine("# " & My.Application.Info.Version.ToString)
            writer.WriteLine("# " & Date.Now)
            writer.WriteLine("# File : " & Path.GetFileName(ToolStripStatusLabel1.Text))
            writer.WriteLine(" ")
            writer.WriteLine("# *******************************************")
            writer.WriteLine(" ")
            writer.WriteLine("[Block" & ComboBoxBlock.SelectedIndex & " - " & tableStrData.Rows(index).Item("Name").Split(Chr(0))(0) & "]")
            Dim lines As Integer = CInt(TextBoxNbLine.Text)
            For p = 0 To lines - 1
                writer.WriteLine(ListView1.Items(p).SubItems(1).Text & "=" & ListView1.Items(p).SubItems(0).Text)
            Next
            writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' Produces the same output as the other all-blocks handler, wired to a second menu item.
    ''' </summary>
    Private Sub ExportAllBlocksToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExportAllBlocksToolStripMenuItem1.Click
        Dim file As String
        If Output_Directory = "" Then
            file = Application.StartupPath & "\Docs\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_AllBlocks.txt"
        Else
            file = Output_Directory & "\STREditor_" & Path.GetFileName(ToolStripStatusLabel1.Text) & "_AllBlocks.txt"
        End If
        Dim writer As StreamWriter = Nothing


        Select Case Export_Encoding
            Case 0
                writer = New StreamWriter(file, False, System.Text.Encoding.Default)
            Case 1
                writer = New StreamWriter(file, False, System.Text.Encoding.ASCII)
            Case 2
                writer = New StreamWriter(file, False, System.Text.Encoding.Unicode)
            Case 3
                writer = New StreamWriter(file, False, System.Text.Encoding.UTF8)

        End Select
        writer.WriteLine("# STR Editor Export All blocks" & vbNewLine & " ")
        writer.WriteLine("# " & My.Application.Info.Title.ToString)
        writer.WriteLine("# " & My.Application.Info.Version.ToString)
        writer.WriteLine("# " & Date.Now)
        writer.WriteLine("# File : " & Path.GetFileName(ToolStripStatusLabel1.Text))
        writer.WriteLine(" ")
        writer.WriteLine("# *******************************************")
        writer.WriteLine(" ")


        Dim numbertext As Integer = BitConverter.ToUInt32(DestUn1, 0)

        For i = 0 To numbertext - 1
            writer.WriteLine("[Block" & i & " - " & tableStrData.Rows(i).Item("Name").Split(Chr(0))(0) & "]")
            Dim utf8 As New System.Text.UTF8Encoding
            Dim posiblock As Integer = CInt(tableStrData.Rows(i).Item("Offset"))
            Dim nblines As Int32 = BitConverter.ToInt32(DestUn1, posiblock)
            For p = 0 To nblines - 1
                Dim rowid As Int32 = BitConverter.ToInt32(DestUn1, posiblock + 8 + p * 12)
                Dim max As Int16 = BitConverter.ToInt16(DestUn1, posiblock + 12 + p * 12)
                Dim used As Int16 = BitConverter.ToInt16(DestUn1, posiblock + 14 + p * 12)

                Dim offset As Int32 = BitConverter.ToInt32(DestUn1, posiblock + 16 + p * 12)
                ' Each line is written as the row id, "=", and the text decoded from its Max-byte
                ' slot.
                writer.WriteLine(rowid & "=" & utf8.GetString(DestUn1, posiblock + offset, max))
            Next
            writer.WriteLine(" ")
        Next
        writer.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("STR Editor " & STR_Editor_Version & vbNewLine & Editor_Copyright, "About P.E.E.S. | STR Editor", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
