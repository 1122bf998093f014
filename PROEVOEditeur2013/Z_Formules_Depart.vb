' Reads zlib-compressed game data files from fixed paths, slices them into fixed-size records and
' writes ID/name lists to .cfg files; it also exports rows of the main form's tables as
' separator-delimited text and unpacks multi-block zlib containers into PNG images. Each reader
' decompresses its file, reads a block count at offset 0 and 12-byte table entries from offset 8,
' validates every range with Verifier_Plage, then copies records into shared arrays and hands each
' to a parser object whose ID and name are written. The ball and callname readers share src_Balls,
' Offset_DB_Balls, NBBalls_1 and Nb_Blocks_un1, so whichever runs last leaves its values there.
' The exports read Main_Form tables, which must already be filled.
Imports System.IO
Imports System.Text
Imports PESLib.Misc
Imports PESLib.Players

Module Z_Formules_Depart
    ''' <summary>
    ''' Set by FindMultiZlibAndDecompress for each table entry, so after that call it holds the last
    ''' row added.
    ''' </summary>
    Public row As DataRow
    Dim NBBoots_9 As Integer
    Dim Nb_Blocks_un9 As Integer

    ''' <summary>
    ''' Shared by Lire_Balls_Data and Lire_Callnames_Data; each call overwrites what the other
    ''' stored.
    ''' </summary>
    Dim NBBalls_1 As Integer
    Dim Nb_Blocks_un1 As Integer

    ''' <summary>
    ''' Throws when the span from offset for count bytes runs past the end of data. Callers pass
    ''' Long products so the size cannot overflow Integer. Example: with 100 bytes, offset 8 and
    ''' count 96 reach 104, which is over 100, so it throws. A count of 0 at offset = length passes.
    ''' </summary>
    Private Sub Verifier_Plage(data() As Byte, offset As Long, count As Long)
        If offset < 0 OrElse count < 0 OrElse offset + count > data.LongLength Then
            Throw New InvalidDataException("Fichier de données invalide")
        End If
    End Sub

    ''' <summary>
    ''' Writes a [Boots] header, then one "ID=Name" line per record. Records are taken only from the
    ''' first block of the table.
    ''' </summary>
    Public Sub Lire_Boots_Datafile()
        Dim SW_Boots As New StreamWriter("c:\PES2013_Boots.cfg", False, System.Text.Encoding.Default)

        ' Décompression boots
        src_Boots = New Zlib().DeCompress(File.ReadAllBytes("c:\unnamed_1823.bin"))
        ' Le nombre de blocks
        Nb_Blocks_un9 = BitConverter.ToUInt32(src_Boots, 0)
        ' The table holds count entries of 12 bytes from byte 8. Checking it before building the
        ' arrays turns a corrupt count into InvalidDataException rather than a read past the
        ' buffer.
        Verifier_Plage(src_Boots, 8, CLng(Nb_Blocks_un9) * 12)
        ' These arrays have no declared type, so their elements are Object. With a count of 0 they
        ' are empty, the loop does not run, and reading Offset_Boots(0) below throws.
        Dim Offset_Boots(Nb_Blocks_un9 - 1)
        Dim Length_Boots(Nb_Blocks_un9 - 1)
        ' Each entry reads offset at +0 and length at +4; the third 4-byte field is not read.
        ' Entry 2 reads its offset at byte 32 and its length at byte 36.
        For i = 0 To Nb_Blocks_un9 - 1 ' le -1 dépend des data
            Offset_Boots(i) = BitConverter.ToUInt32(src_Boots, 8 + i * 12)
            Length_Boots(i) = BitConverter.ToUInt32(src_Boots, 12 + i * 12)

        Next
        Offset_DB_04_Boots_2012 = Offset_Boots(0)
        ' "\" is integer division, so a partial trailing record is dropped. A length of 270 with
        ' 100-byte records gives 2, so the range check then requires 200 bytes.
        NBBoots_9 = Length_Boots(0) \ Data_Boots_Lenght
        ' Checks the whole record area before any copy, so a bad offset or length throws before
        ' the cfg gets any record lines.
        Verifier_Plage(src_Boots, CLng(Offset_DB_04_Boots_2012), CLng(NBBoots_9) * Data_Boots_Lenght)
        SW_Boots.WriteLine("[Boots]")
        For i = 0 To NBBoots_9 - 1
            ' A fresh array per record keeps the entries of boots_OF2012 from sharing one buffer.
            boots_OF2012(i) = New Byte(Data_Boots_Lenght - 1) {}

            Buffer.BlockCopy(src_Boots, Offset_DB_04_Boots_2012 + Data_Boots_Lenght * i, boots_OF2012(i), 0,
                             Data_Boots_Lenght)

            ' boots11 is a single shared object. ID and BootsName are read right after each
            ' assignment, so each line reflects the record just assigned.
            boots11.BootsData = boots_OF2012(i)
            SW_Boots.WriteLine(boots11.ID & "=" & boots11.BootsName)
        Next
        SW_Boots.Close()
    End Sub
    ''' <summary>
    ''' Same layout as the boots reader, but writes no section header and joins ID and name with "-"
    ''' instead of "=".
    ''' </summary>
    Public Sub Lire_Balls_Data()
        Dim SW_Balls As New StreamWriter("c:\PES2013_Balls.cfg", False, System.Text.Encoding.Default)
        ' Décompression balls
        src_Balls = New Zlib().DeCompress(File.ReadAllBytes("c:\unnamed_1815.bin"))
        ' Le nombre de blocks
        Nb_Blocks_un1 = BitConverter.ToUInt32(src_Balls, 0)
        Verifier_Plage(src_Balls, 8, CLng(Nb_Blocks_un1) * 12)
        Dim Offset_Balls(Nb_Blocks_un1 - 1)
        Dim Length_Balls(Nb_Blocks_un1 - 1)
        For i = 0 To Nb_Blocks_un1 - 1 ' le -1 dépend des data
            Offset_Balls(i) = BitConverter.ToUInt32(src_Balls, 8 + i * 12)
            Length_Balls(i) = BitConverter.ToUInt32(src_Balls, 12 + i * 12)

        Next
        Offset_DB_Balls = Offset_Balls(0)
        ' Ball records are Data_Balls_Lenght (72) bytes.
        NBBalls_1 = Length_Balls(0) \ Data_Balls_Lenght
        Verifier_Plage(src_Balls, CLng(Offset_DB_Balls), CLng(NBBalls_1) * Data_Balls_Lenght)
        For i = 0 To NBBalls_1 - 1
            balls_OF2012(i) = New Byte(Data_Balls_Lenght - 1) {}

            Buffer.BlockCopy(src_Balls, Offset_DB_Balls + Data_Balls_Lenght * i, balls_OF2012(i), 0, Data_Balls_Lenght)
            Balls11.BallsData = balls_OF2012(i)
            SW_Balls.WriteLine(Balls11.ID & "-" & Balls11.Name)
        Next
        SW_Balls.Close()
    End Sub

    ''' <summary>
    ''' Reads callnames from the second block (index 1). That block begins with its own 4-byte
    ''' record count, followed by the records. Reuses the ball reader's shared variables and
    ''' src_Balls.
    ''' </summary>
    Public Sub Lire_Callnames_Data()
        Dim SW_Callnames As New StreamWriter("c:\Callnames.cfg", False, System.Text.Encoding.Default)
        ' Décompression callnames
        src_Balls = New Zlib().DeCompress(File.ReadAllBytes("c:\unnamed_3.bin"))
        ' Le nombre de blocks
        Nb_Blocks_un1 = BitConverter.ToUInt32(src_Balls, 0)
        Verifier_Plage(src_Balls, 8, CLng(Nb_Blocks_un1) * 12)
        Dim Offset_Balls(Nb_Blocks_un1 - 1)
        Dim Length_Balls(Nb_Blocks_un1 - 1)
        For i = 0 To Nb_Blocks_un1 - 1 ' le -1 dépend des data
            Offset_Balls(i) = BitConverter.ToUInt32(src_Balls, 8 + i * 12)
            Length_Balls(i) = BitConverter.ToUInt32(src_Balls, 12 + i * 12)

        Next
        ' Needs at least two table entries. With only one, index 1 is out of range and this line
        ' throws.
        Offset_DB_Balls = Offset_Balls(1)
        ' Confirms that the 4-byte record count inside the block is readable before it is used.
        Verifier_Plage(src_Balls, CLng(Offset_DB_Balls), 4)
        NBBalls_1 = BitConverter.ToUInt32(src_Balls, Offset_DB_Balls)
        ' Records start 4 bytes into the block, after the count. Example: a block at 0x200 with
        ' count 3 and record length L puts records at 0x204, 0x204+L and 0x204+2L.
        Verifier_Plage(src_Balls, CLng(Offset_DB_Balls) + 4, CLng(NBBalls_1) * Data_Callnames_Lenght)
        SW_Callnames.WriteLine("[callnames_OF2012]")
        For i = 0 To NBBalls_1 - 1
            callnames_OF2012(i) = New Byte(Data_Callnames_Lenght - 1) {}

            Buffer.BlockCopy(src_Balls, Offset_DB_Balls + 4 + Data_Callnames_Lenght * i, callnames_OF2012(i), 0, Data_Callnames_Lenght)
            Callnames11.CallnamesData = callnames_OF2012(i)
            SW_Callnames.WriteLine(Callnames11.ID & "=" & Callnames11.Name)
        Next
        SW_Callnames.Close()
    End Sub

    ''' <summary>
    ''' Writes to the current working directory, one line per row with eight fields joined by
    ''' CsvSeparator. Values are written as they are, with no quoting, so a separator inside a value
    ''' adds a field.
    ''' </summary>
    Public Sub Export_Callnames(Name As String)
        Dim SW_Callnames As New StreamWriter("PES2013_" & Name & "_Callnames.cfg", False, System.Text.Encoding.UTF8)
        For i As Integer = 0 To Main_Form.Table_Callnames_2013.Rows.Count - 1
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("ID"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("Callname"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("Slot1"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("Slot2"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("Slot3"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("Slot4"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.Write(Main_Form.Table_Callnames_2013.Rows(i)("Slot5"))
            SW_Callnames.Write(CsvSeparator)
            SW_Callnames.WriteLine(Main_Form.Table_Callnames_2013.Rows(i)("Slot6"))
        Next
        SW_Callnames.Close()
    End Sub
    ''' <summary>
    ''' Writes 21 language fields per row, then looks up the same ID in the 2012 table and appends
    ''' its PSD nationality and flag, which end the line. If nothing matches, no line break is
    ''' written and the next row continues on the same line. Several matches each append fields and
    ''' a break.
    ''' </summary>
    Public Sub Export_Nationalities()
        Dim SW_Nationalities As New StreamWriter("PES2013_Nationalities.cfg", False, System.Text.Encoding.UTF8)
        For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("ID"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_English"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_French"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_German"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Italian"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Spanish"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Japanese"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Korean"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Chinese"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_USA"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Polish"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Portugues"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Mexican"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Russian"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Greek"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Swedish"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Dutch"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Brasilian"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Turkish"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Unk"))
            SW_Nationalities.Write(CsvSeparator)
            SW_Nationalities.Write(Main_Form.Table_Nationalites_2013.Rows(i)("Name_Arabic"))
            SW_Nationalities.Write(CsvSeparator)
            For j As Integer = 0 To Main_Form.Table_Nationalites_2012_OF2.Rows.Count - 1

                ' Compares the two ID cells as Object values with late binding. The inner scan
                ' runs over the whole 2012 table for every 2013 row.
                If Main_Form.Table_Nationalites_2013.Rows(i)("ID") = Main_Form.Table_Nationalites_2012_OF2.Rows(j)("ID") Then
                    SW_Nationalities.Write(Main_Form.Table_Nationalites_2012_OF2.Rows(j)("Nationalite_PSD"))
                    SW_Nationalities.Write(CsvSeparator)
                    SW_Nationalities.WriteLine(Main_Form.Table_Nationalites_2012_OF2.Rows(j)("Flag_PSD"))
                End If
            Next


        Next
        SW_Nationalities.Close()



    End Sub
    ''' <summary>
    ''' Falls back to a Docs folder under the application folder when Output_Directory is empty, and
    ''' overwrites Faces.txt.
    ''' </summary>
    Public Sub Lire_Face_List()
        Dim Filepath As String
        If Output_Directory = "" Then
            Filepath = Application.StartupPath & "\Docs\Faces.txt"
        Else
            Filepath = Output_Directory & "\Faces.txt"
        End If

        Dim SW As New StreamWriter(Filepath, False, System.Text.Encoding.Default)
        Dim NB_lines As Integer
        Dim dv As New DataView(Main_Form.Table_Players_2012_OF2)
        ' Sort and filter apply to the view only. The table's row order is unchanged, and dv.Count
        ' counts only the rows that pass the filter.
        dv.Sort = "FaceSlot ASC"
        ' Keeps rows with a positive PlayerID, LinkingFace set and FaceSlot at most 1700. The
        ' names are written in ascending FaceSlot order.
        dv.RowFilter = "PlayerID >0 and LinkingFace = True and FaceSlot <= 1700"
        NB_lines = dv.Count
        For i As Integer = 0 To NB_lines - 1
            SW.WriteLine(dv(i)("Nom"))
        Next
        SW.Close()
    End Sub
    ''' <summary>
    ''' Writes "Index;ID;Name;Real_Name" for exactly the first 348 rows. A table with fewer rows
    ''' makes Rows(i) throw, and any rows after the 348th are left out.
    ''' </summary>
    Public Sub Lire_Teams_Names()
        Dim Filepath As String

        If Output_Directory = "" Then
            Filepath = Application.StartupPath & "\Docs\PES2012_Teams.cfg"
        Else
            Filepath = Output_Directory & "\PES2012_Teams.cfg"
        End If
        Dim SW As New StreamWriter(Filepath, False, System.Text.Encoding.UTF8)
        SW.WriteLine("# Index;ID;Teams Names;Real Names")
        Dim Index As Integer
        For i = 0 To 347
            ' Index is whatever Find_Index_Team returns for the row's ID, not the row position.
            Index = Find_Index_Team(Main_Form.Table_ID_Teams_2012_OF2.Rows(i)("ID"))
            SW.WriteLine(Index & ";" & Main_Form.Table_ID_Teams_2012_OF2.Rows(i)("ID") & ";" & Main_Form.Table_ID_Teams_2012_OF2.Rows(i)("Name") & ";" &
                         Main_Form.Table_ID_Teams_2012_OF2.Rows(i)("Real_Name"))
        Next
        SW.Close()
    End Sub
    
    ''' <summary>
    ''' Writes ID, Nom, Construction, Seats and Fake per stadium, joined by CsvSeparator, to the
    ''' working directory.
    ''' </summary>
    Public Sub Export_Stadiums()
        Dim SW As New StreamWriter("PES2013_Stadiums.cfg", False, System.Text.Encoding.UTF8)
        For i As Integer = 0 To Main_Form.Table_Stadiums_2013.Rows.Count - 1
            SW.Write(Main_Form.Table_Stadiums_2013.Rows(i)("ID"))
            SW.Write(CsvSeparator)
            SW.Write(Main_Form.Table_Stadiums_2013.Rows(i)("Nom"))
            SW.Write(CsvSeparator)
            SW.Write(Main_Form.Table_Stadiums_2013.Rows(i)("Construction"))
            SW.Write(CsvSeparator)
            SW.Write(Main_Form.Table_Stadiums_2013.Rows(i)("Seats"))
            SW.Write(CsvSeparator)
            SW.WriteLine(Main_Form.Table_Stadiums_2013.Rows(i)("Fake"))

        Next
        SW.Close()
    End Sub

    ''' <summary>
    ''' Header count at 0x10 and 12-byte entries from 0x18 (offset, length, third value). Each entry
    ''' goes into a new tableMultiZlib, which replaces any earlier one. Each entry with a nonzero
    ''' length is decompressed, decoded to image bytes and saved as a PNG beside the source file.
    ''' </summary>
    Public Sub FindMultiZlibAndDecompress(filename As String)
        ' La fonction cherche les "multizlib" dans un fichier pour les décompresser
        ' Filename     : Nom du fichier à rechercher

        Dim src() As Byte = File.ReadAllBytes(filename)  ' Fichier recherche
        Dim cntZlib As Integer          ' Nombre de multizlib
        Dim Dest() As Byte

        Dim posctr As DataColumn

        ' Variables dans le datarow
        Editeur.tableMultiZlib = New DataTable
        posctr = Editeur.tableMultiZlib.Columns.Add("Index", Type.GetType("System.Int16"))
        Editeur.tableMultiZlib.Columns.Add("Offset", Type.GetType("System.Int32"))
        Editeur.tableMultiZlib.Columns.Add("Lenght", Type.GetType("System.Int32"))
        Editeur.tableMultiZlib.Columns.Add("Offset?", Type.GetType("System.Int32"))


        ' Variables pour décompresser
        Dim tailleblock As Integer
        Dim Offset As Integer
        Dim Offset_Bis As Integer


        'extraction des données
        cntZlib = BitConverter.ToUInt32(src, &H10)
        ' Validates the whole entry table before the loop. Entry 2, for example, reads its offset
        ' at 0x30, its length at 0x34 and its third value at 0x38.
        Verifier_Plage(src, &H18, CLng(cntZlib) * &HC)

        Dim enc As New System.Text.UTF8Encoding()
        For i = 0 To cntZlib - 1
            ' Ajout dans la Datarow
            row = Editeur.tableMultiZlib.NewRow()
            row("Index") = i
            Offset = BitConverter.ToUInt32(src, &H18 + (i * &HC))
            row("Offset") = Offset
            tailleblock = BitConverter.ToUInt32(src, &H1C + (i * &HC))
            row("Lenght") = tailleblock
            Offset_Bis = BitConverter.ToUInt32(src, &H20 + (i * &HC))
            row("Offset?") = Offset_Bis
            Editeur.tableMultiZlib.Rows.Add(row)

            ' Décompression
            If tailleblock <> 0 Then
                ' Compressed data sits 0x10 bytes past the stored offset. Entries with length 0
                ' are still added to the table but produce no image.
                Verifier_Plage(src, CLng(Offset) + &H10, tailleblock)
                Dim block(tailleblock - 1) As Byte
                Buffer.BlockCopy(src, Offset + &H10, block, 0, tailleblock)

                Dest = New Zlib().DeCompress(block)

                ' Extraction de l'image
                Dim Imagedecode() As Byte
                Imagedecode = Decode_Image_To_Byte(Dest)
                ' Create mode replaces any existing file of this name.
                Dim stream As New FileStream(filename & i & ".png", FileMode.Create)
                stream.Write(Imagedecode, 0, Imagedecode.Length)
                stream.Close()


                ' RenameFile takes a bare name, so the file stays in the source file's folder as
                ' i.png. 0 + i is numeric, giving names like 5.png. An existing file of that name
                ' there is deleted first.
                File.Delete(Path.Combine(Path.GetDirectoryName(Path.GetFullPath(filename)), 0 + i & ".png"))
                ' Example: for C:\x\tex.bin and i = 5, the data is first written to
                ' C:\x\tex.bin5.png and then renamed to C:\x\5.png.
                My.Computer.FileSystem.RenameFile(filename & i & ".png", 0 + i & ".png")


                Try
                    ' Removes a file named after the source plus the index if it exists. Any
                    ' error, including a missing file, is ignored.
                    Kill(filename & i)
                Catch
                End Try

            End If
        Next


    End Sub

    ''' <summary>
    ''' Covers the first NB_Teams_Logos_128_2013 rows of Table_Logos_128 and skips rows whose Offset
    ''' is 0. Each line maps an ID to the row index. Names matching neither prefix produce no line.
    ''' </summary>
    Public Sub Export_ID_Logos()
        Dim SW_Logos As New StreamWriter("PES2013_Logos.cfg", False, System.Text.Encoding.UTF8)
        Dim EMB_ID As Integer
        Dim split_string, nom As String
        SW_Logos.WriteLine("[LOGOS]")
        For i As Integer = 0 To NB_Teams_Logos_128_2013 - 1
            Select Case Main_Form.Table_Logos_128.Rows(i)("Offset")
                Case 0
                Case Else
                    nom = Main_Form.Table_Logos_128.Rows(i)("Text")
                    If nom.StartsWith("emblem_8080_") Then
                        ' The four characters after the 12-character prefix are parsed as a
                        ' number, so "emblem_8080_0123" gives the line "123=i". Non-digit
                        ' characters make CInt throw.
                        EMB_ID = CInt(nom.Substring(12, 4))
                        SW_Logos.WriteLine(EMB_ID & "=" & i)

                    ElseIf nom.StartsWith("flag_8080_") Then
                        ' The three characters after the 10-character prefix are passed to
                        ' Find_ID_Team_By_Abrev, and its result is written as the key.
                        split_string = Find_ID_Team_By_Abrev(nom.Substring(10, 3))
                        SW_Logos.WriteLine(split_string & "=" & i)
                    End If


            End Select

        Next
        SW_Logos.Close()
    End Sub

    ''' <summary>
    ''' Index is the row position in Table_Teams_2013. The trailing ";" leaves the Real Names column
    ''' empty.
    ''' </summary>
    Public Sub Export_Teams_List()
        Dim SW As New StreamWriter("PES2013_Teams.cfg", False, System.Text.Encoding.UTF8)
        SW.WriteLine("# Index;ID;Teams Names;Real Names")
        For i As Integer = 0 To Main_Form.Table_Teams_2013.Rows.Count - 1

            SW.WriteLine(i & ";" & Main_Form.Table_Teams_2013.Rows(i)("ID") & ";" & Main_Form.Table_Teams_2013.Rows(i)("TeamName1") & ";")
        Next
        SW.Close()
    End Sub
    ''' <summary>
    ''' Writes the same lines as Export_Teams_List, from the same table, to PES2013_Teams_CLB.cfg.
    ''' </summary>
    Public Sub Export_Teams_COPA_List()
        Dim SW As New StreamWriter("PES2013_Teams_CLB.cfg", False, System.Text.Encoding.UTF8)
        SW.WriteLine("# Index;ID;Teams Names;Real Names")
        For i As Integer = 0 To Main_Form.Table_Teams_2013.Rows.Count - 1
            SW.WriteLine(i & ";" & Main_Form.Table_Teams_2013.Rows(i)("ID") & ";" & Main_Form.Table_Teams_2013.Rows(i)("TeamName1") & ";")
        Next
        SW.Close()
    End Sub
End Module
