' Lets the user load a zlib-compressed banner file, list its entries in a grid, and rewrite it
' with more entries. Loading decompresses the file into src_Banners_Preview. It then reads a table
' of 12-byte records (block offset, block length, text offset) that starts at byte 8, copies each
' block into Block_Banners_Preview and fills Table_Banners_Preview. Expanding rebuilds the whole
' uncompressed image from that table and those blocks, so a load must happen first. Compression
' runs on BackgroundWorker1, and its completion handler overwrites the loaded file with the
' result.
Imports System.IO
Imports System.Text
Public Class Expand_Banners


    ''' <summary>
    ''' Count of records kept by Load_Banners_Data; Expand_Nb_Banners_Preview treats the first
    ''' Nb_Banners rows and blocks as the existing data.
    ''' </summary>
    Private Nb_Banners As Integer
    Private Nb_Banners_Avant As Integer
    ''' <summary>
    ''' Record count read from the first four bytes by Load_Banners_Preview, whereas Nb_Banners is
    ''' derived by scanning the content.
    ''' </summary>
    Private Nb_Banners_Preview As Integer
    Private Nb_Extra_Boots_Preview As Integer
    Private Nrow As DataRow
    Dim First_Slot As Integer
    Dim Nb_Blocks_Banners As Integer
    ''' <summary>
    ''' Rebuilt uncompressed image, filled on the UI thread and then compressed by
    ''' BackgroundWorker1.
    ''' </summary>
    Private Tmp_2306_Unz As Byte()
    ''' <summary>
    ''' Compressed result, written back to Path_Banners_Preview_File when the worker completes.
    ''' </summary>
    Private Tmp_2306 As Byte()
    Private pourcent As Integer

    Private Sub Expand_Banners_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "P.E.E.S. | Expand Banners Wizard " + Parametres_Generaux.Expand_Banners_Wizard_Version

        DataGridView2.DataSource = Nothing

        ' A path remembered from an earlier load is reopened automatically; without one, adding
        ' stays disabled until a file is picked.
        If ExistFile(Path_Banners_Preview_File) Then
            CheckBox2.Checked = True
            Button_Add_Banners.Enabled = True
            Call Load_Banners_Data(Path_Banners_Preview_File)
            Call Afficher_Banners()
        Else
            CheckBox2.Checked = False
            Button_Add_Banners.Enabled = False
        End If

    End Sub

    Private Sub Button_Load_Banners_Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load_Banners_Preview.Click

        OpenFileDialog1.Title = "Open unnamed" + Banners_Preview_Filename + " file from " + Banners_Preview_IMG
        OpenFileDialog1.FileName = "unnamed" + Banners_Preview_Filename
        OpenFileDialog1.Filter = "(" + Banners_Preview_Filename_Search + ")|" + Banners_Preview_Filename_Search + "|All files (*.*)|*.*"

        ' Cancelling leaves the current path, table and blocks untouched.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Path_Banners_Preview_File = OpenFileDialog1.FileName

        Call Load_Banners_Data(Path_Banners_Preview_File)
        Call Afficher_Banners()


        CheckBox2.Checked = True
        Button_Add_Banners.Enabled = True

    End Sub
    ''' <summary>
    ''' Loader that takes the record count from the first four bytes instead of scanning, and also
    ''' fills the "Text" column.
    ''' </summary>
    Public Sub Load_Banners_Preview(ByVal filename As String)

        Table_Banners_Preview.Clear()

        Path_Banners_Preview_File = filename

        BeforeDecompress(filename)

        src_Banners_Preview = New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(filename))

        Nb_Banners_Preview = BitConverter.ToUInt32(src_Banners_Preview, 0)

        Dim Offset_Texte_Final As Integer
        Dim First_Texte As Integer
        Dim Offset_Text_Banner As Integer
        Dim Lenght_Texte_Final As Integer

        Dim utf8 As New UTF8Encoding()

        ' The text window is the distance between the first two text offsets (the values at 16 and
        ' 28 belong to records 0 and 1). For example, 0x200 and 0x240 give 64 bytes. Every
        ' banner's text is read with that same length and cut at the first null character.
        Lenght_Texte_Final = BitConverter.ToUInt32(src_Banners_Preview, 28) - BitConverter.ToUInt32(src_Banners_Preview, 16)

        For i As Integer = 0 To Nb_Banners_Preview - 1

            Nrow = Table_Banners_Preview.NewRow
            Nrow.Item("Index") = i

            ' Record i occupies bytes 8+i*12 through 19+i*12; for i=2 the block offset is at 32,
            ' the length at 36 and the text offset at 40.
            Offset_Texte_Final = BitConverter.ToUInt32(src_Banners_Preview, 8 + i * 12)
            First_Texte = BitConverter.ToUInt32(src_Banners_Preview, 12 + i * 12)
            Offset_Text_Banner = BitConverter.ToUInt32(src_Banners_Preview, 16 + i * 12)

            Nrow.Item("Offset") = Offset_Texte_Final
            Nrow.Item("Lenght") = First_Texte
            Nrow.Item("Offset_Text") = Offset_Text_Banner

            Nrow.Item("Text") = utf8.GetString(src_Banners_Preview, Offset_Text_Banner, Lenght_Texte_Final).Split(vbNullChar)(0)

            ReDim Block_Banners_Preview(i)(First_Texte - 1)
            Buffer.BlockCopy(src_Banners_Preview, Offset_Texte_Final, Block_Banners_Preview(i), 0, First_Texte)


            Table_Banners_Preview.Rows.Add(Nrow)

        Next

    End Sub

    ''' <summary>
    ''' Loader used by this form. It derives the record count from the data itself, keeps only
    ''' records whose blocks can be located, and sets the spinner to the kept count.
    ''' </summary>
    Private Sub Load_Banners_Data(ByVal filename As String)

        Table_Banners_Preview.Clear()


        src_Banners_Preview = New PESLib.Misc.Zlib().DeCompress(File.ReadAllBytes(filename))

        Dim j As Integer
        Dim Lenght As Integer
        Dim utf8 As New UTF8Encoding()
        Dim a As Integer = 0

        Dim tmp_byte As Integer
        Dim tmp_string As String
        Dim Offset As UInteger
        Dim Offset_Text As UInteger
        Dim i As Integer

        j = 0
        Lenght = src_Banners_Preview.Length

        ' Load Banners Data
        For i = 0 To Lenght - 1

            tmp_byte = src_Banners_Preview(i)

            If tmp_byte = &H57 Then

                tmp_string = utf8.GetString(src_Banners_Preview, i, 4)

                If tmp_string = "WE00" Then
                    j = j + 1

                End If

            End If

        Next


        Nb_Banners = j

        For i = 0 To Nb_Banners - 1

            Offset = BitConverter.ToUInt32(src_Banners_Preview, 8 + i * 12)
            Lenght = BitConverter.ToUInt32(src_Banners_Preview, 12 + i * 12)
            Offset_Text = BitConverter.ToUInt32(src_Banners_Preview, 16 + i * 12)

            ' A block offset beyond the end of the data is replaced by the end of the previous
            ' record (its offset plus its length), so the block is taken to follow its predecessor
            ' directly.
            If Offset > src_Banners_Preview.Length Then

                Nrow = Table_Banners_Preview.NewRow
                Nrow.Item("Index") = i

                Offset = BitConverter.ToUInt32(src_Banners_Preview, 8 + (i - 1) * 12) + BitConverter.ToUInt32(src_Banners_Preview, 12 + (i - 1) * 12)

                Nrow.Item("Offset") = Offset
                Nrow.Item("Lenght") = Lenght
                Nrow.Item("Offset_Text") = Offset_Text

                ' Blocks are stored under the kept-row counter a, not under i, so once a record
                ' has been dropped the "Index" column and the block slot differ.
                ReDim Block_Banners_Preview(a)(Lenght - 1)
                Buffer.BlockCopy(src_Banners_Preview, Offset, Block_Banners_Preview(a), 0, Lenght)

                Table_Banners_Preview.Rows.Add(Nrow)

                a = a + 1

            Else

                ' A record whose block would run past the end of the buffer is dropped entirely:
                ' no row, no block, and a does not advance.
                If (Offset + Lenght) <= src_Banners_Preview.Length Then

                    Nrow = Table_Banners_Preview.NewRow
                    Nrow.Item("Index") = i
                    Nrow.Item("Offset") = Offset
                    Nrow.Item("Lenght") = Lenght
                    Nrow.Item("Offset_Text") = Offset_Text

                    ReDim Block_Banners_Preview(a)(Lenght - 1)
                    Buffer.BlockCopy(src_Banners_Preview, Offset, Block_Banners_Preview(a), 0, Lenght)

                    Table_Banners_Preview.Rows.Add(Nrow)

                    a = a + 1

                End If

            End If

        Next

        Nb_Banners = a
        ' The minimum is lowered first because assigning a NumericUpDown a Value below its Minimum
        ' throws.
        If NUD_Nb_Banners.Minimum > Nb_Banners Then NUD_Nb_Banners.Minimum = Nb_Banners
        NUD_Nb_Banners.Value = Nb_Banners

    End Sub

    ''' <summary>
    ''' Binds the table to the grid and sets the spinner's floor to the larger of the current row
    ''' count and Parametres_2011.NB_Banners_Base, so the wanted count can only grow.
    ''' </summary>
    Private Sub Afficher_Banners()

        NUD_Nb_Banners.Value = Table_Banners_Preview.Rows.Count

        If Table_Banners_Preview.Rows.Count < Parametres_2011.NB_Banners_Base Then
            NUD_Nb_Banners.Minimum = Parametres_2011.NB_Banners_Base
        Else
            NUD_Nb_Banners.Minimum = Table_Banners_Preview.Rows.Count
        End If

        DataGridView2.DataSource = Table_Banners_Preview

    End Sub

    ''' <summary>
    ''' Builds the enlarged image in Tmp_2306_Unz and then starts compression. A fresh table gets
    ''' one row per wanted banner. Existing rows keep their lengths but have their offsets shifted
    ''' by the growth of the record table. Added rows are appended after them with copies of a
    ''' template block. Finally the header, the records and the blocks are written into one buffer.
    ''' </summary>
    Public Sub Expand_Nb_Banners_Preview()

        Dim LenghtBnewBoots As Integer
        Dim tmp_array As Byte()
        Dim LenghtBtmpBoots As Integer
        Dim lenght As Integer
        Dim NB_Extra_Banners As Integer


        Dim Nb_Banners_Wanted As Integer
        Dim OBJ_Lenght, i As Integer
        Dim Extra_Banners_First_Offset As Integer
        Dim tmp_array2 As Byte()

        ' Prevents a second expansion from replacing Tmp_2306_Unz while the worker is still
        ' compressing it.
        If BackgroundWorker1.IsBusy Then Exit Sub

        Nb_Banners_Wanted = CInt(NUD_Nb_Banners.Value)

        Dim Table_Tmp_Boots As DataTable
        Table_Tmp_Boots = Table_Banners_Preview.Clone()


        ' Every row starts with text offset &HFFFFFFF0, and the loops below never change that
        ' column, so all rebuilt records carry this value.
        For i = 0 To Nb_Banners_Wanted - 1
            Nrow = Table_Tmp_Boots.NewRow()
            Nrow.Item("Index") = i
            Dim lenght1 As Integer = 0
            Dim offset1 As Integer = 0
            Dim offset2 As UInteger = &HFFFFFFF0UI

            Nrow.Item("Offset") = lenght1
            Nrow.Item("Lenght") = offset1
            Nrow.Item("Offset_Text") = offset2

            Table_Tmp_Boots.Rows.Add(Nrow)
        Next


        ' The fourth loaded block (slot 3) is the template for every added banner, so at least
        ' four blocks must have been loaded.
        tmp_array2 = Block_Banners_Preview(3)



        OBJ_Lenght = Nb_Banners_Wanted * 12
        tmp_array = New Byte(OBJ_Lenght - 1) {}


        ' End Address - Start Address = Lenght
        LenghtBnewBoots = OBJ_Lenght
        ' Growing the record table by 12 bytes per added banner pushes every existing block down
        ' by the same amount. For example, expanding 10 records to 12 gives 144 - 120 = 24, so a
        ' block at 0x100 moves to 0x118.
        LenghtBtmpBoots = Nb_Banners * 12
        lenght = LenghtBnewBoots - LenghtBtmpBoots

        For i = 0 To Nb_Banners_Wanted - 1

            Select Case i

                Case 0 To Nb_Banners - 1

                    Table_Tmp_Boots.Rows(i).Item("Offset") = Table_Banners_Preview.Rows(i).Item("Offset") + lenght
                    Table_Tmp_Boots.Rows(i).Item("Lenght") = Table_Banners_Preview.Rows(i).Item("Lenght")

                ' Added banners are laid end to end after the previous row, and each one receives
                ' its own copy of the template block in Block_Banners_Preview.
                Case Nb_Banners To Nb_Banners_Wanted - 1

                    Table_Tmp_Boots.Rows(i).Item("Offset") = Table_Tmp_Boots.Rows(i - 1).Item("Offset") + Table_Tmp_Boots.Rows(i - 1).Item("Lenght")
                    Table_Tmp_Boots.Rows(i).Item("Lenght") = tmp_array2.Length

                    NB_Extra_Banners = tmp_array2.Length

                    ReDim Block_Banners_Preview(i)(NB_Extra_Banners - 1)
                    Buffer.BlockCopy(tmp_array2, 0, Block_Banners_Preview(i), 0, NB_Extra_Banners)

            End Select

        Next


        ' The last row's offset plus its length marks the end of the image, so this value sizes
        ' the whole buffer.
        Extra_Banners_First_Offset = Table_Tmp_Boots.Rows(Nb_Banners_Wanted - 1).Item("Offset") + Table_Tmp_Boots.Rows(Nb_Banners_Wanted - 1).Item("Lenght")
        ReDim Tmp_2306_Unz(Extra_Banners_First_Offset - 1)
        Buffer.BlockCopy(src_Banners_Preview, 0, Tmp_2306_Unz, 0, 8)
        ' The first 8 header bytes are kept from the source. Their low two bytes are then
        ' overwritten with the new count in little-endian order; for example, 12 becomes 0C 00.
        Buffer.BlockCopy(BitConverter.GetBytes(Nb_Banners_Wanted), 0, Tmp_2306_Unz, 0, 2)

        Dim OffsetText As UInteger
        Dim Offset As Integer
        Dim len As Integer

        For i = 0 To Nb_Banners_Wanted - 1

            Offset = Table_Tmp_Boots.Rows(i).Item("Offset")
            len = Table_Tmp_Boots.Rows(i).Item("Lenght")
            OffsetText = Table_Tmp_Boots.Rows(i).Item("Offset_Text")

            Buffer.BlockCopy(BitConverter.GetBytes(Offset), 0, Tmp_2306_Unz, 8 + i * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(len), 0, Tmp_2306_Unz, 12 + i * 12, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(OffsetText), 0, Tmp_2306_Unz, 16 + i * 12, 4)

            ' Each block lands at its shifted offset, after its 12-byte record has been written.
            Buffer.BlockCopy(Block_Banners_Preview(i), 0, Tmp_2306_Unz, Offset, len)

        Next

        MessageBox.Show("This may take lot of time !" & vbCrLf & "Thanks for being patient !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ' The bar uses the marquee style because compression reports no percentage; the completion
        ' handler switches it to a full continuous bar.
        ProgressBar1.Style = ProgressBarStyle.Marquee
        BackgroundWorker1.RunWorkerAsync()


    End Sub

    ''' <summary>
    ''' Runs off the UI thread and touches only the two byte-array fields, not any control.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Tmp_2306 = New PESLib.Misc.Zlib().Compress(Tmp_2306_Unz)

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Dim TestProgress = e.ProgressPercentage
        ProgressBar1.Value = e.ProgressPercentage

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after compression and overwrites the originally loaded path with the
    ''' compressed image.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.Value = 100
        MessageBox.Show("File compressed !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        File.WriteAllBytes(Path_Banners_Preview_File, Tmp_2306)
        MessageBox.Show("File expanded and saved !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    ''' <summary>
    ''' Expansion needs both a loaded file (CheckBox2) and the add option ticked; with the option
    ''' unticked, the click does nothing.
    ''' </summary>
    Private Sub Button_Add_Banners_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add_Banners.Click

        If CheckBox2.Checked Then


            If CheckBox_Add_Balls_Preview.Checked Then
                Expand_Nb_Banners_Preview()
            End If

        Else
            MessageBox.Show("You have to load unnamed_2738.bin !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged


        ' The label shows the loaded file's name without extension, in bold while it is loaded.
        If CheckBox2.Checked Then
            CheckBox2.Font = New Font("Trebuchet MS", 9, FontStyle.Bold)
            CheckBox2.Text = Path.GetFileNameWithoutExtension(Path_Banners_Preview_File) & " loaded (preview)"
        Else
            CheckBox2.Font = New Font("Trebuchet MS", 8, FontStyle.Regular)
            CheckBox2.Text = Path.GetFileNameWithoutExtension(Path_Banners_Preview_File) & " not loaded (preview)"
        End If


    End Sub

    Private Sub CheckBox_Add_Balls_Preview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Add_Balls_Preview.CheckedChanged

        ' With no file path, the box can stay checked but displays OFF with the delete icon.
        If CheckBox_Add_Balls_Preview.Checked Then
            If Path_Banners_Preview_File = "" Then
                CheckBox_Add_Balls_Preview.Font = Me.Font
                CheckBox_Add_Balls_Preview.Text = "OFF"
                PictureBox_Balls_Preview.BackgroundImage = My.Resources.delete2
            Else
                CheckBox_Add_Balls_Preview.Font = New Font("Arial", 9, FontStyle.Bold)
                CheckBox_Add_Balls_Preview.Text = "ON"
                PictureBox_Balls_Preview.BackgroundImage = My.Resources.OK
            End If
        Else
            CheckBox_Add_Balls_Preview.Font = Me.Font
            CheckBox_Add_Balls_Preview.Text = "OFF"
            PictureBox_Balls_Preview.BackgroundImage = My.Resources.delete2
        End If


    End Sub

    Private Sub Button_Quit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Quit.Click

        Me.Close()

    End Sub

End Class
