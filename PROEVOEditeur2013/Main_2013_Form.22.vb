' Reads container files into offset tables and decompressed buffers, and loads fixed-size stadium
' records from the executable into Table_Stadiums_2013; two menu handlers start a full load from a
' chosen or preset folder. Each container reader opens its file into a form-level stream, reads a
' UInt32 entry count at byte 4, then reads one 8-byte offset/length entry per subfile from byte 8
' on, adding one DataTable row per entry. The dt04, dt0b and dt0c readers also derive TailleMax,
' the room each subfile has up to the next subfile's offset or the end of the file. Every reader
' overwrites NB_Subfile, so it holds the count from whichever reader ran last. The container
' streams stay open in their fields after reading, while Stream_exe is closed by the stadium
' loader.
Imports System.IO

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
    ''' <summary>
    ''' Scratch row shared by the form; Lire_Stadiums_DB reassigns it for each stadium row it adds.
    ''' </summary>
    Public row As DataRow

#Region "Read"
    ''' <summary>
    ''' Builds table_dt04 from the dt04 entry table and, for each subfile index that matches one of
    ''' the *_DB_2013 constants, reads that subfile into memory and decompresses it into its own
    ''' _Unz field; the flags subfile is kept raw.
    ''' </summary>
    Private Sub Read_dt04_Base_Game()
        'Fichier dt04  !!!! 
        '=========================================================================================================================================
        'Les données compressé sont contenus dans ce fichier, certaines ne sont stocké que dans ce fichier 
        '=========================================================================================================================================
        Stream_dt04 = New FileStream(Path_dt04, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        ' The reader is not disposed: disposing a BinaryReader also closes its underlying stream,
        ' and Stream_dt04 must stay open in its field.
        Dim reader4 As New BinaryReader(Stream_dt04)
        table_dt04 = New DataTable
        table_dt04.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt04.Columns.Add("Taille", Type.GetType("System.Int64"))
        table_dt04.Columns.Add("TailleMax", Type.GetType("System.Int64"))
        ' The first four bytes are skipped; the subfile count is the UInt32 at byte 4.
        Stream_dt04.Seek(4, SeekOrigin.Begin)
        Dim offset_dt04_base As Long
        Dim Length_dt04_base As Long
        Dim i As Integer
        Dim NB_Subfile_dt04 As Integer = reader4.ReadUInt32
        NB_Subfile = NB_Subfile_dt04
        Dim TailleDecompresse_Base_dt04 As Long
        Dim nomFichier_dt04 As String = ""
        Dim inter0 As Long
        Dim inter1 As String = ""

        ' The loop runs one step past the last entry. Entries 0 to NB_Subfile_dt04 - 1 are read,
        ' and the extra step i = NB_Subfile_dt04 only sets the TailleMax of the final row. With a
        ' count of 1 the range 1 To 0 is empty, so that step falls to the last case. With a count
        ' of 0, only i = 0 runs, so one row is still read and its TailleMax stays 0.
        For i = 0 To NB_Subfile_dt04
            Select Case i
                Case 0
                    'lire les offsets du signature header du fichier dt04 
                    row_dt04 = table_dt04.NewRow()
                    ' Entry i sits at byte 8 + 8 * i as two UInt32 values, offset then length; for
                    ' example, entry 3 starts at byte 32.
                    Stream_dt04.Seek(8 + i * 8, SeekOrigin.Begin)
                    offset_dt04_base = reader4.ReadUInt32
                    row_dt04("Offset") = offset_dt04_base
                    Length_dt04_base = reader4.ReadUInt32
                    row_dt04("Taille") = Length_dt04_base
                    ' TailleMax starts at 0 and is filled in on the next iteration, once the
                    ' following offset is known.
                    row_dt04("TailleMax") = 0
                    table_dt04.Rows.Add(row_dt04)
                Case 1 To NB_Subfile_dt04 - 1
                    '###### LE BASE FILE #################################################################################
                    '######################################################################################################
                    row_dt04 = table_dt04.NewRow()
                    Stream_dt04.Seek(8 + i * 8, SeekOrigin.Begin)
                    offset_dt04_base = reader4.ReadUInt32
                    row_dt04("Offset") = offset_dt04_base
                    Length_dt04_base = reader4.ReadUInt32
                    row_dt04("Taille") = Length_dt04_base
                    row_dt04("TailleMax") = 0
                    table_dt04.Rows.Add(row_dt04)
                    ' The previous row's TailleMax is the gap from its offset to this entry's
                    ' offset, whatever its own Taille. For example, offsets 64 and 512 give row i
                    ' - 1 a TailleMax of 448. The value is only meaningful if entries are stored
                    ' in ascending offset order.
                    table_dt04.Rows(i - 1)("TailleMax") = offset_dt04_base - table_dt04.Rows(i - 1)("Offset")

                    ' Only indexes that match a named constant are loaded into memory; every other
                    ' entry gets a table row and nothing more.
                    Select Case i
                        Case CL_Kits_DB_2013
                            ' A zero length means an empty slot: no buffer is allocated, and the
                            ' matching _Unz field keeps whatever it held before.
                            If Length_dt04_base <> 0 Then
                                ' VB array bounds are inclusive, so ReDim to length - 1 gives a
                                ' buffer of exactly Length_dt04_base bytes.
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                ' The stored bytes pass through BeforeDecompress_Bytes before Zlib
                                ' decompression. This seek, read, prepare, decompress order
                                ' repeats for every compressed subfile below.
                                BeforeDecompress_Bytes(FileTmp)
                                ' FileTmp is a shared scratch buffer that is reallocated for each
                                ' subfile; only the decompressed result is kept in its field.
                                CL_Kits_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Balls_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Balls_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Nationalities_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Nationalities_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Nationalities_Groups_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Nationalities_Groups_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Players_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Players_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Boots_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Boots_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Formations_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Formations_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Teams_Names_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Teams_Names_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Rosters_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Rosters_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Teams_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Teams_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Leagues_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Leagues_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Kits_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Kits_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Flags_DB_2013
                            If Length_dt04_base <> 0 Then
                                ' Unlike the other cases, this subfile is read straight into
                                ' Flags_128_dt04 with no BeforeDecompress_Bytes step and no
                                ' decompression, so the field holds the bytes exactly as stored.
                                ReDim Flags_128_dt04(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(Flags_128_dt04, 0, Length_dt04_base)

                            End If


                            '#### Cette partie ne peut être compressés car lors de l'écriture, 
                            '#### le programme compresse les data puis le data_header 
                            '#### ce qui génère un autre poids de fichier compressé.
                            '##########################################################################################################
                        Case Players_CLB_DB_2013
                            ' Same zero-length guard as above: an empty slot leaves
                            ' Players_CLB_DB_dt04_Unz untouched.
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Players_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Formations_CLB_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Formations_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

                                '###########################################################################
                            End If
                        Case Teams_Names_CLB_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                TeamsNames_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Rosters_CLB_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Rosters_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

                            End If
                        Case Teams_CLB_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Teams_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)

                            End If
                        Case Leagues_CLB_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Leagues_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                        Case Kits_CLB_DB_2013
                            If Length_dt04_base <> 0 Then
                                ReDim FileTmp(Length_dt04_base - 1)
                                Stream_dt04.Seek(offset_dt04_base, SeekOrigin.Begin)
                                Stream_dt04.Read(FileTmp, 0, Length_dt04_base)
                                BeforeDecompress_Bytes(FileTmp)
                                Kits_CLB_DB_dt04_Unz = New PESLib.Misc.Zlib().DeCompress(FileTmp)
                            End If
                    End Select
                Case NB_Subfile_dt04
                    ' On the extra final step, the last row's TailleMax runs to the end of the
                    ' file. offset_dt04_base still holds the last entry read, so a file length of
                    ' 10000 with a last offset of 9000 gives 1000.
                    table_dt04.Rows(i - 1)("TailleMax") = Stream_dt04.Length - offset_dt04_base
            End Select
        Next i
    End Sub

    ''' <summary>
    ''' Fills table_dt07 with the offset and length of each dt07 entry; it keeps no TailleMax and
    ''' loads no subfile data.
    ''' </summary>
    Private Sub Read_dt07()
        ' The stream is kept in Stream_dt07, and its reader is left undisposed, so the file stays
        ' open after this method returns.
        Stream_dt07 = New FileStream(Path_dt07, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        '############# fichier imf ####################################
        'Fichier dt07 contient fichiers compressés 
        Dim reader As New BinaryReader(Stream_dt07)
        table_dt07 = New DataTable
        table_dt07.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt07.Columns.Add("Taille", Type.GetType("System.Int64"))

        Stream_dt07.Seek(4, SeekOrigin.Begin)

        Dim NB_Subfile_dt07 As Integer = reader.ReadUInt32
        NB_Subfile = NB_Subfile_dt07
        Dim offset_dt07 As Long
        Dim Length_dt07 As Long
        ' Unlike the other readers, this loop stops at the last entry, so a count of 0 leaves
        ' table_dt07 with no rows.
        For i As Integer = 0 To NB_Subfile_dt07 - 1
            row_dt07 = table_dt07.NewRow
            Dim nomFichier_dt07 As String = ""
            Dim inter1 As String = ""

            ' Each entry is read at its computed position, byte 8 + 8 * i, rather than relying on
            ' the reader's position from the previous entry.
            Stream_dt07.Seek(8 + i * 8, SeekOrigin.Begin)
            offset_dt07 = reader.ReadUInt32
            row_dt07("Offset") = offset_dt07
            Length_dt07 = reader.ReadUInt32
            row_dt07("Taille") = Length_dt07
            table_dt07.Rows.Add(row_dt07)

        Next
    End Sub

    ''' <summary>
    ''' Builds table_dt0b with offsets, lengths and TailleMax in the same way as the dt04 table, but
    ''' loads no subfile contents.
    ''' </summary>
    Private Sub Read_dt0b()
        Stream_dt0b = New FileStream(Path_dt0b, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim reader As New BinaryReader(Stream_dt0b)
        table_dt0b = New DataTable
        table_dt0b.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt0b.Columns.Add("Taille", Type.GetType("System.Int64"))
        table_dt0b.Columns.Add("TailleMax", Type.GetType("System.Int64"))
        Stream_dt0b.Seek(4, SeekOrigin.Begin)

        Dim NB_Subfile_dt0b As Integer = reader.ReadUInt32
        NB_Subfile = NB_Subfile_dt0b
        Dim offset_dt0b As Long
        Dim Length_dt0b As Long
        Dim nomFichier_dt0b As String = ""

        Dim inter0 As Long
        Dim inter1 As String = ""
        Dim TailleHeader As Long

        ' The loop runs to NB_Subfile_dt0b inclusive; the last step only finishes the final row's
        ' TailleMax, as in Read_dt04_Base_Game.
        For i As Integer = 0 To NB_Subfile_dt0b

            Select Case i
                Case 0
                    'lire les offsets du signature header du fichier Stadium
                    row_dt0b = table_dt0b.NewRow
                    Stream_dt0b.Seek(8 + i * 8, SeekOrigin.Begin)

                    offset_dt0b = reader.ReadUInt32
                    row_dt0b("Offset") = offset_dt0b
                    Length_dt0b = reader.ReadUInt32
                    row_dt0b("Taille") = Length_dt0b
                    row_dt0b("TailleMax") = 0
                    table_dt0b.Rows.Add(row_dt0b)

                ' Each later entry adds its row and then sets the previous row's TailleMax from
                ' the gap between the two offsets.
                Case 1 To NB_Subfile_dt0b - 1

                    row_dt0b = table_dt0b.NewRow
                    Stream_dt0b.Seek(8 + i * 8, SeekOrigin.Begin)

                    offset_dt0b = reader.ReadUInt32
                    row_dt0b("Offset") = offset_dt0b
                    Length_dt0b = reader.ReadUInt32
                    row_dt0b("Taille") = Length_dt0b
                    row_dt0b("TailleMax") = 0
                    table_dt0b.Rows.Add(row_dt0b)
                    ' For example, row 4 at offset 2048 followed by entry 5 at offset 6144 gives
                    ' row 4 a TailleMax of 4096.
                    table_dt0b.Rows(i - 1)("TailleMax") = offset_dt0b - table_dt0b.Rows(i - 1)("Offset")

                Case NB_Subfile_dt0b
                    ' The last row's room runs from the last offset read to the end of the file.
                    table_dt0b.Rows(i - 1)("TailleMax") = (Stream_dt0b.Length) - offset_dt0b

            End Select

        Next
    End Sub

    ''' <summary>
    ''' Builds table_dt0c with offsets, lengths and TailleMax from the dt0c entry table, following
    ''' the same layout as dt04 and dt0b.
    ''' </summary>
    Private Sub Read_dt0c()
        Stream_dt0c = New FileStream(Path_dt0c, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        Dim reader As New BinaryReader(Stream_dt0c)
        table_dt0c = New DataTable
        table_dt0c.Columns.Add("Offset", Type.GetType("System.Int64"))
        table_dt0c.Columns.Add("Taille", Type.GetType("System.Int64"))
        table_dt0c.Columns.Add("TailleMax", Type.GetType("System.Int64"))
        Stream_dt0c.Seek(4, SeekOrigin.Begin)

        Dim NB_Subfile_dt0c As Integer = reader.ReadUInt32
        NB_Subfile = NB_Subfile_dt0c
        Dim offset_dt0c As Long
        Dim Length_dt0c As Long
        Dim nomFichier_dt0c As String = ""
        Dim inter1 As String = ""

        ' Inclusive upper bound: the step i = NB_Subfile_dt0c adds no row and only fills the last
        ' row's TailleMax.
        For i As Integer = 0 To NB_Subfile_dt0c

            Select Case i
                Case 0
                    row_dt0c = table_dt0c.NewRow
                    Stream_dt0c.Seek(8 + i * 8, SeekOrigin.Begin)

                    offset_dt0c = reader.ReadUInt32
                    row_dt0c("Offset") = offset_dt0c
                    Length_dt0c = reader.ReadUInt32
                    row_dt0c("Taille") = Length_dt0c
                    row_dt0c("TailleMax") = 0
                    table_dt0c.Rows.Add(row_dt0c)

                Case 1 To NB_Subfile_dt0c - 1

                    row_dt0c = table_dt0c.NewRow
                    Stream_dt0c.Seek(8 + i * 8, SeekOrigin.Begin)

                    offset_dt0c = reader.ReadUInt32
                    row_dt0c("Offset") = offset_dt0c
                    Length_dt0c = reader.ReadUInt32
                    row_dt0c("Taille") = Length_dt0c
                    row_dt0c("TailleMax") = 0
                    table_dt0c.Rows.Add(row_dt0c)
                    ' TailleMax of the previous row equals this offset minus that row's offset.
                    table_dt0c.Rows(i - 1)("TailleMax") = offset_dt0c - table_dt0c.Rows(i - 1)("Offset")

                Case NB_Subfile_dt0c
                    ' The final TailleMax is the file length minus offset_dt0c, which still holds
                    ' the last entry read in the previous step.
                    table_dt0c.Rows(i - 1)("TailleMax") = (Stream_dt0c.Length) - offset_dt0c

            End Select

        Next
    End Sub

    ''' <summary>
    ''' Picks the start of the stadium records in the executable from its file version, product name
    ''' and file size, then decodes each fixed-size record through Stadium13DB into one row of
    ''' Table_Stadiums_2013.
    ''' </summary>
    Public Sub Lire_Stadiums_DB()
        'Module Stadium DB 
        Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(Path_PES_EXE)
        ' Clearing first stops a reload from appending a second copy of every stadium row.
        Table_Stadiums_2013.Clear()
        Stream_exe = New FileStream(Path_PES_EXE, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)


        ' Offset_Stadiums_Infos_DB_2013 is set here but not read in this method. A version or
        ' product name that is not listed leaves the offset at its previous value.
        Select Case fvi.FileVersion
            Case "1.0.0.0"
                Select Case fvi.ProductName
                    Case "Pro Evolution Soccer 2013 DEMO"
                        Offset_Stadiums_Infos_DB_2013 = 17231952
                    Case "Pro Evolution Soccer 2013 DEMO2"
                        Offset_Stadiums_Infos_DB_2013 = 17231952
                    Case "Pro Evolution Soccer 2013"
                        Offset_Stadiums_Infos_DB_2013 = 17777624
                End Select
            Case "1.1.0.0"
                Offset_Stadiums_Infos_DB_2013 = 18143000
            Case "1.2.0.0"
                Offset_Stadiums_Infos_DB_2013 = 18143000
            Case "1.3.0.0"
                Offset_Stadiums_Infos_DB_2013 = 18143000
        End Select

        Select Case fvi.FileVersion
            Case "1.0.0.0"
                Select Case fvi.ProductName
                    Case "Pro Evolution Soccer 2013 DEMO"
                        Offset_Stadiums_DB_2013 = 17231952
                    Case "Pro Evolution Soccer 2013 DEMO2"
                        Offset_Stadiums_DB_2013 = 17231952
                    Case "Pro Evolution Soccer 2013"
                        ' Within the same version and product name, the executable's length tells
                        ' two builds apart. A length that is not listed leaves
                        ' Offset_Stadiums_DB_2013 unchanged.
                        Select Case Stream_exe.Length
                            Case 19519792
                                Offset_Stadiums_DB_2013 = 17777624
                            Case 19969024
                                Offset_Stadiums_DB_2013 = 17774552
                        End Select
                End Select
            Case "1.1.0.0"
                Select Case Stream_exe.Length
                    Case 28610480
                        Offset_Stadiums_DB_2013 = 17910128
                    Case 19877888
                        Offset_Stadiums_DB_2013 = 17907056
                End Select
            Case "1.2.0.0"
                Offset_Stadiums_DB_2013 = 18143000
            Case "1.3.0.0"
                Offset_Stadiums_DB_2013 = 18143000
        End Select

        ' Records are fixed-size and contiguous: record i starts at Offset_Stadiums_DB_2013 +
        ' Data_DB_Stadiums_Lenght_2013 * i. For example, with a record length of 100, record 3
        ' begins 300 bytes past the base offset.
        For i As Integer = 0 To NB_Stadiums_DB_2013 - 1

            ' Each slot of the jagged array gets its own buffer, so every record's bytes stay
            ' available by index after the loop.
            ReDim stadiumsDB_OF2013(i)(Data_DB_Stadiums_Lenght_2013 - 1)
            Stream_exe.Seek(Offset_Stadiums_DB_2013 + Data_DB_Stadiums_Lenght_2013 * i, SeekOrigin.Begin)
            Stream_exe.Read(stadiumsDB_OF2013(i), 0, Data_DB_Stadiums_Lenght_2013)

            ' Stadium13DB decodes its properties from the last buffer assigned, so each row must
            ' be filled before the next record is assigned.
            Stadium13DB.StadiumDataDB = stadiumsDB_OF2013(i)

            row = Me.Table_Stadiums_2013.NewRow
            row("Index") = i
            row("ID") = Stadium13DB.ID
            row("Nom") = Stadium13DB.Stadium_Name
            row("Construction") = Stadium13DB.Construction
            row("Seats") = Stadium13DB.Seats
            row("Fake") = Stadium13DB.Fake
            row("Byte_01") = Stadium13DB.Byte_01
            row("Byte_02") = Stadium13DB.Byte_02
            row("Byte_03") = Stadium13DB.Byte_03
            row("Byte_04") = Stadium13DB.Byte_04
            ' The location columns are set to empty strings here; nothing in this method fills
            ' them from the record.
            row("Continent") = ""
            row("Country") = ""
            row("City") = ""

            Me.Table_Stadiums_2013.Rows.Add(row)
        Next
        ' Only the executable stream is closed; the container streams opened by the other readers
        ' stay open.
        Stream_exe.Close()
    End Sub

#End Region

#Region "Menu Strip Item"

    Private Sub OpenSelectFolderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSelectFolderToolStripMenuItem1.Click

        FolderBrowserDialog1.Description = "Select the root folder of " & Original_Game_Version
        ' ProgramFiles is used as the dialog's root only when the system reports a path for it.
        If System.Environment.GetFolderPath(System.Environment.SpecialFolder.ProgramFiles) <> "" Then FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.ProgramFiles
        ' Cancel returns without changing Path_PES or loading anything.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Return
        Else
            ' Path_PES is stored with a trailing backslash, and then the full load runs from that
            ' folder.
            Path_PES = FolderBrowserDialog1.SelectedPath & "\"
            Charger_DB_After_DLC_1(Path_PES)
        End If
    End Sub
    Private Sub OpenWithPresetFolderToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWithPresetFolderToolStripMenuItem2.Click
        Dim BoolFolderGameExists As Boolean = True
        ' Directory.Exists returns False for an empty, null or nonexistent Path_PES, which
        ' triggers the error message and log entry below.
        Dim FolderGameExists As Boolean = Directory.Exists(Path_PES)
        If FolderGameExists = False Then
            MyLog.Write("No profil loaded for Preset Folder Loader", cLog.LEVEL._ERROR)
            MessageBox.Show("There is no profile loaded" & Chr(10) & _
                            "Go to Option => Configuration" & Chr(10) & "Create a profile => Check Load Profile at startup" & _
                            " => Save Profile", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        ElseIf (FolderGameExists = BoolFolderGameExists) Then
            Charger_DB_After_DLC_1(Path_PES)
        End If
    End Sub



#End Region


End Class
