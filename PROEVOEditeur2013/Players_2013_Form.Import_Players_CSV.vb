' Imports a players CSV into the shared Main_Form.Table_Players_2013 table, overwriting existing
' rows in place rather than adding new ones. The click handler asks for a file and opens a reader
' in the encoding chosen by Import_Encoding. It skips the first line as a header and writes the
' fields of each following line, by fixed position, into the table row at the same position.
' Nationality is the one field that is translated: its English name is looked up in
' Main_Form.Table_Nationalites_2013 and the matching ID is stored. Progress shows on Main_Form's
' progress bar, and a confirmation message and AfficherListPlayer follow a completed pass.
Imports System.IO
Imports System.Data.OleDb
Imports System.IO.Stream
Imports System.Text
Imports Be.Windows.Forms
Imports System.Xml.Serialization
Imports System.Drawing.Imaging
Imports Microsoft.Office.Interop
Imports Microsoft.Win32
Imports System.Media

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads exactly Rows.Count + 1 lines from the file: the header and then one line per existing
    ''' player row. Row order in the file must match row order in the table, because PlayerID is
    ''' overwritten from the file rather than used to find the row. No rows are added or removed, so
    ''' if the file has more players than the table, its extra lines are never read.
    ''' </summary>
    Private Sub ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1.Click

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog1.Title = "Open .csv file"
        ' The proposed file name is built from Original_Game_Version followed by
        ' _Players_export.csv.
        OpenFileDialog1.FileName = Original_Game_Version + "_Players_export.csv"
        OpenFileDialog1.Filter = "(*.csv)|*.csv"

        ' Cancelling leaves the table untouched, and since no reader has been opened yet there is
        ' nothing to close.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Dim nationalitesview As DataView
        Dim Nati As Integer
        Dim row As String
        ' Holds the String array returned by Split; it is declared Object, so each theArray(i) is
        ' read late-bound.
        Dim theArray As Object
        ' Starts as Nothing so the Finally block can tell whether a reader was ever opened.
        Dim datastreamreader2 As System.IO.StreamReader = Nothing

        ' The bar restarts from zero on each import; its Maximum is set inside the loop.
        Main_Form.ToolStripProgressBar1.Minimum = 0
        Main_Form.ToolStripProgressBar1.Value = 0

        ' Import_Encoding picks how the file's bytes are decoded: 0 the system default code page,
        ' 1 ASCII, 2 UTF-16 little-endian, 3 UTF-8. Only these four values create a reader; any
        ' other value leaves datastreamreader2 as Nothing. A byte order mark at the start of the
        ' file still wins, because this StreamReader constructor detects it.
        Select Case Import_Encoding
            Case 0
                datastreamreader2 = New System.IO.StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.[Default])
            Case 1
                datastreamreader2 = New System.IO.StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.ASCII)
            Case 2
                datastreamreader2 = New System.IO.StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.Unicode)
            Case 3
                datastreamreader2 = New System.IO.StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.UTF8)
        End Select

        ' A view over the nationalities table, used only to turn the English country name in field
        ' 5 into its ID.
        nationalitesview = New DataView(Main_Form.Table_Nationalites_2013)

        Dim Recordtoimport As Integer
        Dim result As Integer
        Try
        ' Runs from 0 to Rows.Count inclusive. With 3 players it reads 4 lines: iteration 0
        ' consumes the header, and iterations 1 to 3 fill rows 0 to 2.
        For Recordtoimport = 0 To Main_Form.Table_Players_2013.Rows.Count
            ' Set to the row count on every pass. PerformStep runs Rows.Count + 1 times including
            ' the header, and a progress bar never goes past its Maximum.
            Main_Form.ToolStripProgressBar1.Maximum = Main_Form.Table_Players_2013.Rows.Count
            ' ReadLine returns Nothing once the file runs out, so the file needs at least
            ' Rows.Count lines after the header for the loop to finish.
            row = datastreamreader2.ReadLine()
            ' The delimiter is chosen line by line: any semicolon in the line makes it
            ' semicolon-separated, otherwise commas are used. Split does not treat quotes
            ' specially, so a field containing the delimiter becomes two elements and shifts every
            ' later index by one.
            If row.Contains(";") Then
                theArray = Split(row, ";")
            Else
                theArray = Split(row, ",")
            End If

            ' Skips the header at iteration 0; each later line N goes to table row N - 1.
            If Recordtoimport > 0 Then

                ' Fields are taken by fixed position, so the file's column order must match this
                ' mapping exactly, and the header text itself is never checked. Each value arrives
                ' as a String, and the DataRow converts it to the column's type, raising an
                ' exception if it cannot.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PlayerID") = theArray(0) ' Player ID
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Nom") = theArray(1) ' Player Name
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("NomDos") = theArray(2) ' Player shirt Name
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("EspacementLettre") = theArray(3) ' Player letter spacing
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Age") = theArray(4) ' Player age
                'codenationality start here

                nationalitesview.Sort = "Name_English"
                ' Find relies on the Sort key set just above. It returns the index of the row
                ' whose Name_English equals field 5, or -1 when no row does.
                result = nationalitesview.Find(theArray(5))
                ' An unknown name leaves the row's existing Nationalite unchanged rather than
                ' clearing it or failing.
                If result >= 0 Then
                    ' The ID is read as text and implicitly converted back to Integer in Nati
                    ' before it is stored.
                    Nati = nationalitesview.Item(result)("ID").ToString
                    Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Nationalite") = Nati
                End If
                'codenationality end here

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PiedFort") = theArray(6) ' Player foot
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Coteprefere") = theArray(7) ' Player side
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Taille") = theArray(8) ' Player height
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Poids") = theArray(9) ' Player weigh

                ' Fields 10 to 24 hold the registered position and then one compatibility value
                ' per position, GK through CF, in this fixed order.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Positionenregistree") = theArray(10) ' Position
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("GK") = theArray(11) ' GK compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("SW") = theArray(12) ' SW compatibility

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("CB") = theArray(13) ' CB compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("LB") = theArray(14) ' LB compatibility

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("RB") = theArray(15) ' RB compatibility

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("DMF") = theArray(16) ' DMF compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("CMF") = theArray(17) ' CMF compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("LMF") = theArray(18) ' LMF compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("RMF") = theArray(19) ' RMF compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("AMF") = theArray(20) ' AMF compatibility

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("LWF") = theArray(21) ' LWF compatibility

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("RWF") = theArray(22) ' RWF compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("SS") = theArray(23) ' SS compatibility
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("CF") = theArray(24) ' CF compatibility

                ' Fields 25 to 53 map one to one onto the ability columns below, in the order
                ' written here.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Attaque") = theArray(25) ' AttackSecond
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Defense") = theArray(26) ' DefenseSecond
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Tete") = theArray(27) ' Tete
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PrDribble") = theArray(28) ' PrDribble

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PrPasseCourte") = theArray(29) ' Prpassecourte
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("VtPasseCourte") = theArray(30) ' VtPasseCourte
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PrPasseLongue") = theArray(31) ' PrPasseLongue
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("VtPasseLongue") = theArray(32) ' VtPasseLongue

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PrecisionTir") = theArray(33) ' PrecisionTir
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PrecisionCF") = theArray(34) ' PrecisionCF


                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Effet") = theArray(35) ' Effet
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Technique") = theArray(36) ' Technique

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PrPiedFaible") = theArray(37) ' PrPiedFaible
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("FrPiedFaible") = theArray(38) ' FrPiedFaible

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("TechniqueGardien") = theArray(39) ' TechniqueGardien

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Reaction") = theArray(40) ' Reaction
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Agilite") = theArray(41) ' Agilite
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("VtDribble") = theArray(42) ' VtDribble

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("VitesseMaximum") = theArray(43) 'VitesseMaximum
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Equilibre") = theArray(44) ' Equilibre
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("ConditionPhysique") = theArray(45) 'ConditionPhysique
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("PuissanceTir") = theArray(46) ' PuissanceTir

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Detente") = theArray(47) ' Detente

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("FrequenceBlessure") = theArray(48) ' FrequenceBlessure
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Agressivite") = theArray(49) ' Agressivite
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Acceleration") = theArray(50) ' Acceleration
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Endurance") = theArray(51) ' Endurance
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Mental") = theArray(52) ' Mental

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Jeud'equipe") = theArray(53) ' Jeudequipe
                ' Fields 54 to 71 fill P01 to P18, so Pn takes field 53 + n; for example, P01
                ' comes from field 54.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P01") = theArray(54) ' P01
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P02") = theArray(55) ' P02
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P03") = theArray(56) ' P03
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P04") = theArray(57) ' P04
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P05") = theArray(58) ' P05
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P06") = theArray(59) ' P06
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P07") = theArray(60) ' P07
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P08") = theArray(61) ' P08
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P09") = theArray(62) ' P09
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P10") = theArray(63) ' P10
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P11") = theArray(64) ' P11
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P12") = theArray(65) ' P12
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P13") = theArray(66) ' P13
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P14") = theArray(67) ' P14
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P15") = theArray(68) ' P15
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P16") = theArray(69) ' P16
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P17") = theArray(70) ' P17
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("P18") = theArray(71) ' P18

                ' Fields 72 to 74 sit between the P and S blocks, so the S block starts at field
                ' 75.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Passesanscontrole") = theArray(72) ' Ballcontrol


                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Exterieur") = theArray(73) ' Exterieur

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("ToucheLongue") = theArray(74) ' ToucheLongue

                ' Fields 75 to 97 fill S04 to S26, so Sn takes field 71 + n; for example, S10
                ' comes from field 81.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S04") = theArray(75) ' S04
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S05") = theArray(76) ' S05
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S06") = theArray(77) ' S06
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S07") = theArray(78) ' S07
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S08") = theArray(79) ' S08
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S09") = theArray(80) ' S09
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S10") = theArray(81) ' S10
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S11") = theArray(82) ' S11
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S12") = theArray(83) ' S12
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S13") = theArray(84) ' S13
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S14") = theArray(85) ' S14
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S15") = theArray(86) ' S15
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S16") = theArray(87) ' S16
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S17") = theArray(88) ' S17
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S18") = theArray(89) ' S18
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S19") = theArray(90) ' S19
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S20") = theArray(91) ' S20
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S21") = theArray(92) ' S21
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S22") = theArray(93) ' S22
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S23") = theArray(94) ' S23
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S24") = theArray(95) ' S24


                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S25") = theArray(96) ' S25
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("S26") = theArray(97) ' S26

                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("MouvDribble") = theArray(98) ' MouvDribble
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("CoupFranc") = theArray(99) ' CoupFranc
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("TirauBut") = theArray(100) ' TirauBut
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Degagement") = theArray(101) ' Degagement
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Danseapresbut1") = theArray(102) ' Danseapresbut1
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Danseapresbut2") = theArray(103) ' Danseapresbut2
                ' Fields 104 to 107 are never read, but the line still needs those positions so
                ' that Untucked lands on field 108. Each line needs at least 117 fields, indexes 0
                ' to 116, or reading a missing index raises an exception.
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Untucked") = theArray(108) ' Untucked
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Tight_kit") = theArray(109) ' Tight_kit
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("FaceMode") = theArray(110) ' FaceMode
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("FaceSlot") = theArray(111) ' FaceSlot
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("HairMode") = theArray(112) ' HairMode
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("HairSlot") = theArray(113) ' HairSlot
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Reputation") = theArray(114) ' Reputation
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("Boots") = theArray(115) ' Boots
                Main_Form.Table_Players_2013.Rows(Recordtoimport - 1)("TypedeProgression") = theArray(116) ' TypedeProgression
            End If

            ' Steps once for every line including the header; the size of each step comes from the
            ' progress bar's Step setting.
            Main_Form.ToolStripProgressBar1.PerformStep()
        Next

        Finally
            ' Runs whether the loop finishes or throws, so the file is released even when a line
            ' fails to convert. The exception is not caught here and propagates after the close,
            ' and rows written before the failing line keep their new values.
            If datastreamreader2 IsNot Nothing Then datastreamreader2.Close()
        End Try
        ' Reached only when every line was imported without an exception; SafeFileName shows the
        ' file name without its folder.
        MessageBox.Show(OpenFileDialog1.SafeFileName & " have been imported !", "PEES Import Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Called only after the table has been fully updated and the reader closed.
        AfficherListPlayer()
    End Sub


End Class
