' Drives the leagues form's search toolbar, the display of a league emblem read from a kitserver
' .bin file, and the filtering of the team list by team index range. Typing searches the league
' list only when none of the mode buttons or the case-sensitive button is checked, and the three
' mode buttons exclude each other. Emblem loading finds the slot's file, decompresses it, cuts one
' subfile out using offsets read from the header, and decodes it. The result is both shown and
' kept for FreeImage in the Parametres_2013 fields and the form's stream and image fields.
Imports System.IO
Imports FreeImageAPI

Partial Public Class Leagues_2013_Form
    Inherits System.Windows.Forms.Form

    'L'émblème PNG 64x64 à afficher dans le PES

    Private Sub ToolStripTextRecherche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextRecherche.TextChanged

        ' Live lookup runs only when no search mode and no case-sensitive option is checked; with
        ' any of them on, each keystroke returns here without searching.
        If ToolStripButtonSearchExact.Checked = True Then
            Exit Sub
        End If
        If ToolStripButtonSearchContains.Checked = True Then
            Exit Sub
        End If
        If ToolStripButtonSearchStartWith.Checked = True Then
            Exit Sub
        End If
        If ToolStripButtonCaseSensitive.Checked = True Then
            Exit Sub
        End If

        Dim i As Integer
        ' FindString returns the index of the first item whose text starts with the typed text, or
        ' -1 (NoMatches) when none does.
        i = ToolStripListLeagues.FindString(ToolStripTextRecherche.Text)
        If i <> ListBox.NoMatches Then
            ToolStripListLeagues.SelectedIndex = i
        Else
            MessageBox.Show("No League find !")
            ' Clearing changes the text, so this handler runs again on the emptied box.
            ToolStripTextRecherche.Clear()
        End If
    End Sub

    Private Sub ToolStripButtonSearchExact_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchExact.CheckedChanged
        ' Unchecking the other two mode buttons makes the three behave as a radio group. Their own
        ' handlers then run but do nothing, since they are now unchecked. The case-sensitive
        ' button stays independent.
        If ToolStripButtonSearchExact.Checked = True Then
            ToolStripButtonSearchContains.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If
    End Sub
    Private Sub ToolStripButtonSearchContains_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchContains.CheckedChanged
        If ToolStripButtonSearchContains.Checked = True Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchStartWith.Checked = False
        End If
    End Sub
    Private Sub ToolStripButtonSearchStartWith_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSearchStartWith.CheckedChanged
        If ToolStripButtonSearchStartWith.Checked = True Then
            ToolStripButtonSearchExact.Checked = False
            ToolStripButtonSearchContains.Checked = False
        End If
    End Sub

    Private Sub ToolStripTextRecherche_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextRecherche.KeyUp
        If e.KeyCode = Keys.Enter Then
            'La touche appuyee est ENTREE
        End If
    End Sub

    Private Sub ToolStripTextRecherche_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextRecherche.Click
        ' When any search mode is active, a click selects the whole query, so typing replaces it
        ' instead of appending.
        If ToolStripButtonSearchExact.Checked = True Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        ElseIf ToolStripButtonSearchContains.Checked = True Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        ElseIf ToolStripButtonSearchStartWith.Checked = True Then
            ToolStripTextRecherche.Select(0, ToolStripTextRecherche.Text.Length)
        End If
    End Sub

    ''' <summary>
    ''' Loads the emblem stored for a league slot and updates the picture box, the export button,
    ''' the context menu and the info label. When no file exists or the subfile is empty, those
    ''' controls are cleared and disabled.
    ''' </summary>
    Private Sub Lire_Leagues_Emblems_Kitserver(ByVal Slot As Integer)

        Dim FileEntry As String
        Dim File_Length As Long
        Dim header As Integer
        Dim FileOffset As Long

        ' Reset so that a path found for an earlier slot is never reused when this slot has no
        ' file.
        Parametres_2013.Path_Leagues_Emblems = ""

        If Directory.Exists(Parametres_Generaux.Path_Kitserver_Database_Folder) = True Then

            ' Searches recursively for names ending in "_" & Slot & ".bin". Slot 2 matches
            ' "x_2.bin" but not "x_12.bin", because the underscore must come right before the
            ' number. When several files match, the last one returned is kept.
            For Each FileEntry In My.Computer.FileSystem.GetFiles(Parametres_Generaux.Path_Kitserver_Database_Folder, FileIO.SearchOption.SearchAllSubDirectories, "*_" & Slot & ".bin")
                Parametres_2013.Path_Leagues_Emblems = FileEntry
            Next

        End If


        If File.Exists(Parametres_2013.Path_Leagues_Emblems) = True Then

            ' Called on the file path before the file's bytes are read and decompressed.
            Call BeforeDecompress(Parametres_2013.Path_Leagues_Emblems)
            Dim myZl As New PESLib.Misc.Zlib
            ' The whole file is decompressed into a shared buffer that the header reads and the
            ' subfile copy below index into.
            Parametres_2013.Leagues_Emblems_Unz = myZl.DeCompress(File.ReadAllBytes(Parametres_2013.Path_Leagues_Emblems))

            'Reads header
            header = BitConverter.ToUInt32(Parametres_2013.Leagues_Emblems_Unz, 0)
            ' Bytes 8 and 12 of the decompressed data hold, as 32-bit unsigned values, the start
            ' offset and the byte length of the emblem subfile.
            FileOffset = BitConverter.ToUInt32(Parametres_2013.Leagues_Emblems_Unz, 8)
            File_Length = BitConverter.ToUInt32(Parametres_2013.Leagues_Emblems_Unz, 12)

            ' A zero length means the slot has no emblem, so the display is cleared just as it is
            ' when no file exists.
            If File_Length = 0 Then
                PictureBox_Leagues.BackgroundImage = Nothing
                PictureBox_Leagues.Image = Nothing

                ContextMenuStrip_Image.Enabled = False
                ToolStripButton_Export_PNG.Enabled = False
                ToolStripLabel_Image_info.Text = ""
            Else
                ' An upper bound of File_Length - 1 gives exactly File_Length bytes. A length
                ' above Int32.MaxValue makes CInt throw OverflowException.
                ReDim Parametres_2013.Emblem_Subfile(CInt(File_Length - 1))

                ' For example, offset 16 and length 4096 copy bytes 16 through 4111. If offset
                ' plus length runs past the decompressed buffer, BlockCopy throws
                ' ArgumentException.
                Buffer.BlockCopy(Parametres_2013.Leagues_Emblems_Unz, CInt(FileOffset), Parametres_2013.Emblem_Subfile, 0, CInt(File_Length))

                Stream_League_Emblem = Traitement_Images.Decode_Image(Parametres_2013.Emblem_Subfile)
                ' Image.FromStream needs its stream to stay open for as long as the image is used,
                ' which is one reason the stream is held in a form field.
                PictureBox_Leagues.Image = Image.FromStream(Stream_League_Emblem)

                ' Reading the image advanced the stream, so it is rewound before FreeImage reads
                ' the same bytes from the start.
                Stream_League_Emblem.Seek(0, SeekOrigin.Begin)
                Ori_Image_League_Emblem = FreeImageBitmap.FromStream(Stream_League_Emblem)

                ' Height is printed before width, for example "64x64| 32bit".
                ToolStripLabel_Image_info.Text = Ori_Image_League_Emblem.Height & "x" & Ori_Image_League_Emblem.Width & "| " & Ori_Image_League_Emblem.ColorDepth & "bit"
                ContextMenuStrip_Image.Enabled = True
                ToolStripButton_Export_PNG.Enabled = True

            End If

        Else
            PictureBox_Leagues.BackgroundImage = Nothing
            PictureBox_Leagues.Image = Nothing

            ContextMenuStrip_Image.Enabled = False
            ToolStripButton_Export_PNG.Enabled = False
            ToolStripLabel_Image_info.Text = ""
        End If


    End Sub

    Private Sub ToolStripButton_Show_Emblem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Show_Emblem.Click

        ' Uses Checked as it stands when Click fires. Unchecked hides the emblem and disables
        ' export. Checked redraws the current league by passing the list's SelectedIndex, which is
        ' -1 when nothing is selected.
        Select Case ToolStripButton_Show_Emblem.Checked

            Case False
                ToolStripButton_Show_Emblem.Image = My.Resources.No_Show_16
                PictureBox_Leagues.BackgroundImage = Nothing
                PictureBox_Leagues.Image = Nothing
                ContextMenuStrip_Image.Enabled = False
                ToolStripButton_Export_PNG.Enabled = False
                ToolStripLabel_Image_info.Text = ""

            Case True
                ToolStripButton_Show_Emblem.Image = My.Resources.Show
                Call Afficher_Leagues_OF(ToolStripListLeagues.SelectedIndex)

        End Select

    End Sub

    Private Sub ComboBox_Teams_In_OF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Teams_In_OF.SelectedIndexChanged

        ' Index 0 lists every team. Each other index passes an inclusive team index range to
        ' Tri_Teams; for example, index 2 gives 34 to 47, and index 19 gives the single team 295.
        ' After each case the label shows how many items ListView11 holds. Indices outside 0 to
        ' 22, such as -1, change nothing.
        Select Case ComboBox_Teams_In_OF.SelectedIndex

            Case 0
                Call Tri_All_Teams()
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case 1
                Call Tri_Teams(0, 33)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (2)
                Call Tri_Teams(34, 47)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (3)
                Call Tri_Teams(48, 53)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (4)
                Call Tri_Teams(54, 63)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (5)
                Call Tri_Teams(64, 80)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (6)
                Call Tri_Teams(81, 87)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (7)
                Call Tri_Teams(88, 107)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (8)
                Call Tri_Teams(108, 127)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (9)
                Call Tri_Teams(128, 147)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (10)
                Call Tri_Teams(148, 165)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (11)
                Call Tri_Teams(166, 181)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count


            Case (12)
                Call Tri_Teams(182, 201)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (13)
                Call Tri_Teams(202, 225)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (14)
                Call Tri_Teams(226, 229)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (15)
                Call Tri_Teams(230, 249)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (16)
                Call Tri_Teams(250, 267)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (17)
                Call Tri_Teams(268, 285)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (18)
                Call Tri_Teams(286, 294)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (19)
                Call Tri_Teams(295, 295)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (20)
                Call Tri_Teams(296, 329)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (21)
                ' The last two ranges meet at NB_Teams_DB_2013. Index 21 stops one below it and
                ' index 22 starts on it, running to NB_Max_Teams_OF_2013 - 1, so no team index
                ' falls between them.
                Call Tri_Teams(330, Parametres_2013.NB_Teams_DB_2013 - 1)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

            Case (22)
                Call Tri_Teams(Parametres_2013.NB_Teams_DB_2013, Parametres_2013.NB_Max_Teams_OF_2013 - 1)
                LabelControl1.Text = "Nb Teams: " & ListView11.Items.Count

        End Select
    End Sub

End Class
