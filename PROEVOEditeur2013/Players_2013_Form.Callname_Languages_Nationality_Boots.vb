' Handles the player form's callname-language menu, the nationality and boots pickers, and the
' link that opens the countries editor. Each language handler checks its own menu item and
' unchecks the other nine, shows that language's image, and reloads callnames according to
' EDIT_MODE and Version_DLC_OF. In DB_MODE and OF_KITSERVER_MODE with a nonzero Version_DLC_OF,
' the handler first checks that the language's extra DLC file exists. It then sets the shared
' Callnames_dt03_Unz to that language's buffer and runs Lire_Callnames_DB,
' Charger_ComboBox_Player_Callnames and AfficherListPlayer in that order. In OF_MODE the work is
' handed to Main_2013_Form.Lire_Callnames_OF with the language name. The boots combo is filled in
' table-row order, so its selected index is passed straight to AfficherBoot as a row index.
Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects English callnames. Every language handler below follows this same layout and differs
    ''' only in its three-letter path and buffer suffix, its resource image and its name strings, so
    ''' a change to one usually has to be made in all nine.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        ' These ten assignments make the menu behave like a radio group: exactly one item ends up
        ' checked. Adding a language means adding a line for it to every handler.
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = True
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        ' The image is swapped before any data is reloaded, so it changes even when the reload
        ' below is skipped.
        PictureBox_Callnames.Image = My.Resources.English
        ' EDIT_MODE is compared as exact strings. A value matching none of the cases reloads
        ' nothing; only the check marks, image and status text change.
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    ' When Version_DLC_OF is 0, this branch is empty and the callnames already
                    ' loaded are kept.
                    Case 0

                    Case Else
                        ' If the English extra DLC file is missing, the previous callname buffer
                        ' and lists stay as they were.
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_ENG_Data_DB) = True Then
                            ' The shared buffer is replaced before the three calls run. The test
                            ' above only checks that the file path exists; the data itself is
                            ' taken from the in-memory Extra_DLC buffer, not read from the file
                            ' here.
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_ENG_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            ' The player list is refreshed last, after the callnames are read and
                            ' the callname combo is rebuilt.
                            AfficherListPlayer()
                        End If
                End Select
            ' A VB Case does not fall through, so KITSERVER_MODE does nothing here; it does not
            ' share the OF_KITSERVER_MODE steps below.
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                ' Uses the same steps as DB_MODE: with Version_DLC_OF nonzero and the file
                ' present, the buffer is swapped and both lists are reloaded.
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_ENG_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_ENG_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                ' In OF_MODE the language is passed by name. No file check is made here, and
                ' Version_DLC_OF is not consulted.
                Main_2013_Form.Lire_Callnames_OF("English")
        End Select
        ' The status text is set in every mode, whether or not a reload actually happened.
        ToolStripStatusLabel1.Text = "Callnames change to English version"
    End Sub


    ''' <summary>
    ''' Selects French callnames, using the FRE path and buffer and the name "French" for OF_MODE.
    ''' </summary>
    Private Sub FrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = True
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.French
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        ' If the French file is absent, the earlier callnames stay loaded even
                        ' though the status says French.
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_FRE_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_FRE_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        ' This is the OF_KITSERVER_MODE copy of the DB_MODE branch above; the two
                        ' must be kept identical.
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_FRE_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_FRE_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("French")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to French version"
    End Sub


    ''' <summary>
    ''' Selects German callnames, using the GER path and buffer and the name "German" for OF_MODE.
    ''' </summary>
    Private Sub GermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = True
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.German
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        ' The German DLC file only has to exist. The data comes from
                        ' Extra_DLC_Callnames_DB_GER_dt0f_Unz.
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_GER_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_GER_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_GER_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_GER_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("German")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to German version"
    End Sub


    ''' <summary>
    ''' Selects Greek callnames, using the GRE path and buffer and the name "Greek" for OF_MODE.
    ''' </summary>
    Private Sub GreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = True
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.Greek
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        ' With Version_DLC_OF equal to 0, this check is never reached.
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_GRE_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_GRE_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_GRE_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_GRE_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("Greek")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to Greek version"
    End Sub


    ''' <summary>
    ''' Selects Italian callnames, using the ITA path and buffer and the name "Italian" for OF_MODE.
    ''' </summary>
    Private Sub ItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = True
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.Italian
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_ITA_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_ITA_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_ITA_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_ITA_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("Italian")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to Italian version"
    End Sub


    ''' <summary>
    ''' Selects Japanese callnames, using the JAP path and buffer and the name "Japanese" for
    ''' OF_MODE.
    ''' </summary>
    Private Sub JapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = True
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.Japanese
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_JAP_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_JAP_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_JAP_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_JAP_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("Japanese")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to Japanese version"
    End Sub

    ''' <summary>
    ''' Selects Mexican callnames, using the MEX path and buffer and the name "Mexican" for OF_MODE.
    ''' </summary>
    Private Sub MexicanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MexicanToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = True
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.Mexican
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_MEX_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_MEX_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_MEX_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_MEX_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("Mexican")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to Mexican version"
    End Sub


    ''' <summary>
    ''' Selects Portuguese callnames, using the POR path and buffer and the name "Portuguese" for
    ''' OF_MODE.
    ''' </summary>
    Private Sub PortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = True
        SpanishToolStripMenuItem.Checked = False
        PictureBox_Callnames.Image = My.Resources.Portuguese
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_POR_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_POR_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_POR_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_POR_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                Main_2013_Form.Lire_Callnames_OF("Portuguese")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to Portuguese version"
    End Sub


    ''' <summary>
    ''' Selects Spanish callnames, using the SPA path and buffer and the name "Spanish" for OF_MODE.
    ''' </summary>
    Private Sub SpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToolStripMenuItem.Click
        BrasilianToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = False
        FrenchToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = False
        GreekToolStripMenuItem.Checked = False
        ItalianToolStripMenuItem.Checked = False
        JapaneseToolStripMenuItem.Checked = False
        MexicanToolStripMenuItem.Checked = False
        PortugueseToolStripMenuItem.Checked = False
        SpanishToolStripMenuItem.Checked = True
        PictureBox_Callnames.Image = My.Resources.Spanish
        Select Case EDIT_MODE
            Case "DB_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_SPA_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_SPA_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "KITSERVER_MODE"
            Case "OF_KITSERVER_MODE"
                Select Case Version_DLC_OF
                    Case 0

                    Case Else
                        If System.IO.File.Exists(Path_Extra_DLC_Callnames_SPA_Data_DB) = True Then
                            Callnames_dt03_Unz = Extra_DLC_Callnames_DB_SPA_dt0f_Unz
                            Lire_Callnames_DB()
                            Charger_ComboBox_Player_Callnames()
                            AfficherListPlayer()
                        End If
                End Select
            Case "OF_MODE"
                ' The string passed here is the same name used in the status text below.
                Main_2013_Form.Lire_Callnames_OF("Spanish")
        End Select
        ToolStripStatusLabel1.Text = "Callnames change to Spanish version"
    End Sub

    ''' <summary>
    ''' Fills the nationality image combo with one entry per row of
    ''' Main_Form.Table_Nationalites_2013. Each entry uses the row position as both its image index
    ''' and its value.
    ''' </summary>
    Public Sub Charger_ComboBox_Player_Nationality()
        ' The items are cleared first, so calling this again rebuilds the list instead of
        ' appending duplicates.
        ImageComboBox_Nationality_Player.Properties.Items.Clear()

        ' With an empty table the loop body never runs and the combo is left empty.
        For i As Integer = 0 To Main_Form.Table_Nationalites_2013.Rows.Count - 1

            Dim itm As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            ' Row 5 gets ImageIndex 5 and Value 5. The combo's image list must therefore be in the
            ' same order as the table rows, and a stored value of 5 points back to row 5.
            itm.ImageIndex = i
            ' Only the English name column is shown, whatever callname language is selected.
            itm.Description = Main_Form.Table_Nationalites_2013.Rows(i).Item("Name_English").ToString
            itm.Value = i

            ImageComboBox_Nationality_Player.Properties.Items.Add(itm)

        Next

    End Sub

    ''' <summary>
    ''' Each click creates a new Countries_2013_Form and hands it to Main_Form.CheckMdiChildren;
    ''' this handler does not show the form itself.
    ''' </summary>
    Private Sub LinkLabel_Edit_Countries_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Edit_Countries.LinkClicked
        Dim FRM As New Countries_2013_Form
        Main_Form.CheckMdiChildren(FRM)
    End Sub

    ''' <summary>
    ''' Fills the boots combo with one text entry per row of Main_Form.Table_Boots_2013, in row
    ''' order.
    ''' </summary>
    Public Sub Charger_ComboBox_Player_Boots()
        ' Clearing first keeps repeated calls from adding duplicate entries.
        ComboBox_Boots_Player.Items.Clear()

        For i As Integer = 0 To Main_Form.Table_Boots_2013.Rows.Count - 1

            ' Row 3 with Nom "X" becomes the text "3-X". The item is a plain string, so later code
            ' recovers the row from the list position, not from this text.
            ComboBox_Boots_Player.Items.Add(i & "-" & Main_Form.Table_Boots_2013.Rows(i).Item("Nom"))

        Next
    End Sub

    ''' <summary>
    ''' Runs whenever the boots selection changes, whether the user or code changes it.
    ''' </summary>
    Private Sub ComboBox_Boots_Player_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Boots_Player.SelectedIndexChanged

        ' Because items were added in row order, SelectedIndex equals the boots table row. When
        ' nothing is selected it is -1, and that value is passed on unchanged.
        AfficherBoot(ComboBox_Boots_Player.SelectedIndex)

    End Sub

End Class
