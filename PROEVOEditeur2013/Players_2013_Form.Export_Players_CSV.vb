Imports System.IO

Partial Public Class Players_2013_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Exports every row of Table_Players_2013 to a CSV file the user picks. The file has one
    ''' header line, then one line per player, using the configured separator and encoding.
    ''' Nationality and team codes are replaced by names, and all other fields are written as
    ''' stored.
    ''' </summary>
    Private Sub ExportAllPlayersInCsvToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportAllPlayersInCsvToolStripMenuItem.Click

        ' A new dialog object is built on every click, so nothing from an earlier export carries
        ' over through this handler. Each run starts again from the Documents folder and the
        ' suggested name set below, whatever folder or name the user picked the previous time.
        Dim SaveFileDialog1 As New SaveFileDialog
        ' The dialog opens in the user's Documents folder.
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Title only sets the caption of the dialog window. It plays no part in the chosen path or
        ' in the content of the file that gets written.
        SaveFileDialog1.Title = "Export Players in .csv file"
        ' The suggested file name and the filter text both start with Original_Game_Version. For
        ' example, a value X gives X_Players_export.csv.
        SaveFileDialog1.FileName = Parametres_Generaux.Original_Game_Version & "_Players_export.csv"
        ' A filter string is a description and a pattern joined by a pipe. With one pair here, the
        ' type list holds a single entry and the file list shows only names ending in .csv.
        ' SaveFileDialog asks before replacing an existing file by default, and that prompt comes
        ' before the writer below truncates whatever the chosen path already holds.
        SaveFileDialog1.Filter = Parametres_Generaux.Original_Game_Version & " .csv File (*.csv)|*.csv"
        ' Cancelling the dialog leaves the method without creating or touching any file.
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            ' sw stays Nothing until one of the Select Case branches below assigns it. Those
            ' constructors run outside the Try, so if opening the file fails, for example because
            ' another program holds it, the exception leaves the handler before any header text is
            ' written. With an Export_Encoding other than 0 to 3 no branch runs and sw is still
            ' Nothing, which is the case the Nothing check in the Finally block allows for.
            Dim sw As StreamWriter = Nothing

            'Create file
            'CodePage = 1252
            'ASCII = 20127
            'Unicode = 1200
            'UTF-8 = 65001


            Dim findrow As Integer


            ' A separate view is used so the nationality lookup can have its own sort order
            ' without reordering the table it reads from.
            Dim tableau_nationalites As New DataView(Parametres_Generaux.Main_Form.Table_Nationalites_2013)
            ' Find on a DataView needs Sort to be set, and it matches against the sort column, so
            ' this line is what lets the nationality code be looked up by ID below. Sorting the
            ' view leaves the row order of Table_Nationalites_2013 itself unchanged.
            tableau_nationalites.Sort = "ID"


            'parcours des joueurs 
            Dim a As Integer
            ' search holds a position in the sorted nationality view, search2 a row position in
            ' the teams table and search3 the nationality ID being looked up.
            Dim search As Integer
            ' search2 and findrow receive CInt of the SelNat and Team cells directly, while
            ' search3 goes through the cell's text first. In all three cases an empty or null cell
            ' cannot be converted, so the conversion raises an exception inside the Try and the
            ' export stops there.
            Dim search2 As Integer
            ' Because search3 is filled from the cell's ToString, a Nationalite stored as the
            ' number 12 and one stored as the text "12" both give the key 12 for the Find call.
            Dim search3 As Integer

            ' Export_Encoding picks the writer encoding: 0 is the system ANSI code page, 1 is
            ' 7-bit ASCII, 2 is UTF-16 little endian and 3 is UTF-8. The False argument overwrites
            ' any existing file at the chosen path instead of appending to it.
            Select Case (Parametres_Generaux.Export_Encoding)
                ' Encoding.Default follows the ANSI code page of the machine doing the export.
                ' Which characters survive therefore depends on that computer's regional settings,
                ' and the same table can give different bytes on two machines.
                Case (0)
                    'Default
                    sw = New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Default)
                ' ASCII covers 7-bit characters only, and any character beyond that range is
                ' written as a question mark. For example, the header label P01 Classic N°10 comes
                ' out as P01 Classic N?10, and an accented letter in a player name is lost in the
                ' same way.
                Case (1)
                    'ASCII
                    sw = New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.ASCII)
                ' Encoding.Unicode is UTF-16 little endian, so every character takes at least two
                ' bytes. The StreamWriter starts the file with the FF FE byte order mark, which
                ' tells readers which encoding follows.
                Case (2)
                    'Unicode
                    sw = New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Unicode)
                ' Encoding.UTF8 keeps every character. Because this encoding has a preamble, the
                ' StreamWriter begins the file with the three-byte UTF-8 byte order mark before
                ' the first header label.
                Case (3)
                    'UTF-8
                    sw = New StreamWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.UTF8)
            End Select

            'ColHeader
            Try

            ' Everything from the first header write to the last row runs inside this Try, which
            ' has no Catch. Any exception in between, such as a failed conversion or a bad row
            ' position, leaves the click handler after the Finally has closed the file. The lines
            ' already written stay on disk, and the success message after End Try is not shown.
            sw.Write("PlayerID")
            ' Whatever string CsvSeparator holds is inserted as-is between every pair of fields,
            ' in the header and in every row alike.
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' The header labels are plain literals and are not read from the table's column names.
            ' Name heads the Nom column and ShirtName heads NomDos, so renaming a DataTable column
            ' changes no heading, and editing a label changes no data.
            sw.Write("Name")
            ' Worked case: with a semicolon as separator, the header line starts
            ' PlayerID;Name;ShirtName; and ends with Growth Type; followed by the line break.
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("ShirtName")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' Spacing heads the EspacementLettre values in the rows.
            sw.Write("Spacing")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Age")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' In this first group, Nationality is the one column whose rows do not hold a raw
            ' cell. The rows write the Name_English text found through the nationality view, or
            ' nothing.
            sw.Write("Nationality")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Stronger Foot")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Fav. Side")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Height")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Weight")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' Registered Pos is followed by thirteen position labels, GK through CF. They match
            ' the thirteen position columns that each row writes under the same names and in the
            ' same order.
            sw.Write("Registered Pos")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("GK")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("SW")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("CB")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("LB")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("RB")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("DMF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("CMF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("LMF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("RMF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("AMF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("LWF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("RWF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("SS")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("CF")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' The 29 labels from Attack to Teamwork pair by position with the 29 stat columns from
            ' Attaque to Jeud'equipe in the row loop. The header text does not have to match the
            ' stored column name, as with Heading over Tete or Swerve over Effet.
            sw.Write("Attack")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Defence")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Heading")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Dribble Acc")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S Pass Acc")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S Pass Speed")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("L Pass Acc")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("L Pass Speed")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Shot Acc")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("FK Acc")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Swerve")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Technique")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Weak Foot Acc")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Weak Foot Freq")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("GK Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' By position, Response heads the Reaction column. Agility, Dribble Speed, Top Speed
            ' and BodyBalance below head Agilite, VtDribble, VitesseMaximum and Equilibre.
            sw.Write("Response")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Agility")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Dribble Speed")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Top Speed")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("BodyBalance")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' By position, Stamina heads ConditionPhysique. Shot Power, Jump and Injury head
            ' PuissanceTir, Detente and FrequenceBlessure.
            sw.Write("Stamina")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Shot Power")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Jump")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Injury")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' By position, ATK Awareness heads the Agressivite column and DEF Awareness Resistance
            ' heads Acceleration. Condition heads Endurance, Mentality heads Mental and Teamwork
            ' heads Jeud'equipe. Editing a label here changes only the heading text, never which
            ' stored field fills that column.
            sw.Write("ATK Awareness")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("DEF Awareness Resistance")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Condition")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Mentality")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Teamwork")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' The eighteen labels P01 to P18 match the row columns P01 to P18 in the same order.
            ' The degree-like character in this label is the first character of the header outside
            ' 7-bit ASCII, so its bytes are the first to differ between the four encodings.
            sw.Write("P01 Classic N°10")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P02 Anchor Man")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P03 Trickster")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P04 Darting Run")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P05 Mazing Run")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P06 Pinpoint Pass")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P07 Early Cross")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P08 Box To Box")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P09 Incisive Run")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P10 Long Ranger")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P11 Enforcer")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P12 Goal Poacher")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P13 Dummy Runner")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P14 Free Roaming")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P15 Talisman")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P16 Fox In The Box")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P17 Offensive Fullback")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("P18 track Back")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' The 26 S labels run in numeric order, and the row loop writes 26 values in the same
            ' order. Label S04 lands over column S04 only because exactly three values come before
            ' it in both blocks.
            sw.Write("S01 1-Touch Play")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S02 Outside Curve")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S03 Long Throw")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S04 Super-Sub")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S05 Speed Merchant")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S06 Long Range Drive")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S07 Shoulder Feint Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S08 Turning Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S09 Roulette Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S10 Flip Flap Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S11 Flicking Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S12 Scissors Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S13 Step On Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S14 Deft Touch Skills")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S15 Knuckle Shot")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S16 Jumping Volley")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S17 Scissor Kick")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S18 Heel Flick")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S19 Weighted Pass")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S20 Double Touch")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S21 Run Around")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S22 Sombrero")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S23 180 Drag")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S24 Lunging Tackle")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S25 Diving Header")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("S26 GK Long Throw")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' The six labels from Dribble Style to Goal Cel 2 head MouvDribble, CoupFranc,
            ' TirauBut, Degagement, Danseapresbut1 and Danseapresbut2, in that order.
            sw.Write("Dribble Style")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("FK Style")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Penalty Style")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Drop Kick Style")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Goal Cel 1")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Goal Cel 2")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' After the ability block, National Team and Club are the only labels whose rows are
            ' filled with a team name looked up in Table_Teams_2013. The two number labels next to
            ' them hold the raw NumeroSelNat and NumeroClub values.
            sw.Write("National Team")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("National Team Number")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Club")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Club Number")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Untucked Shirt")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Tight Kit")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Face Mode")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Face Slot")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Hair Mode")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Hair Slot")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Reputation")
            sw.Write(Parametres_Generaux.CsvSeparator)
            sw.Write("Boots")
            sw.Write(Parametres_Generaux.CsvSeparator)
            ' Growth Type is the 116th label and heads TypedeProgression, the last value each row
            ' writes.
            sw.Write("Growth Type")
            ' The header ends with a separator before the line break, and so does every data row.
            ' Each line therefore has a trailing empty field, and header and row field counts stay
            ' equal.
            sw.WriteLine(Parametres_Generaux.CsvSeparator)

            ' Players are written in the current row order of Table_Players_2013, one line each.
            ' An empty table gives a file with only the header line.
            For a = 0 To Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Count - 1

                ' Each value below must stay in the same position as its label in the header block
                ' above. A column added, removed or moved in one place and not the other shifts
                ' every later field under the wrong heading. Cells go through Write(Object), so a
                ' DBNull cell comes out as an empty field and numbers are formatted with the
                ' current culture.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PlayerID"))
                ' Row separators come from the same setting as the header's and are read again for
                ' each field. The header and the rows therefore use one separator string for the
                ' whole file.
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Nom and the other text fields are written without quotes or escaping. A name
                ' that itself contains the separator string, for example a comma when the
                ' separator is a comma, reads back as two fields and shifts every later value on
                ' that line one column to the right.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Nom"))
                ' Worked case: for a player whose PlayerID is 7 and whose Nom is ABC, with a
                ' semicolon separator, the row begins 7;ABC; before the shirt name.
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("NomDos"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("EspacementLettre"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Every cell read goes back through Main_Form to the players table and indexes row
                ' a again. Since a only changes at Next, all the reads in one pass take their
                ' values from the same player row.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Age"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                'Nationalite
                search3 = CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Nationalite").ToString)
                ' DataView.Find searches on the Sort key set above. It returns the position of the
                ' match within the sorted view, or -1 when no row has that ID. That position only
                ' means something for this view, so the row must be read back through
                ' tableau_nationalites and not through the underlying table.
                search = tableau_nationalites.Find(search3)
                ' Name_English takes the place of the numeric nationality code in the file.
                If search >= 0 Then
                    ' ToString turns a DBNull Name_English into an empty string, so a matched
                    ' nationality without a name looks the same in the file as an unmatched one.
                    ' Worked case: Nationalite 12 gives search3 = 12. If the sorted view holds ID
                    ' 12 at position 40, Find returns 40 and the Name_English of that view row is
                    ' written.
                    sw.Write(tableau_nationalites.Item(search).Item("Name_English").ToString)
                Else
                    ' Writing an empty string keeps the nationality field present. The separator
                    ' that follows then lands in the same place as in rows where a name was found.
                    sw.Write("")
                End If
                ' This separator is written after either branch and closes the nationality field.
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' PiedFort and Coteprefere fill the Stronger Foot and Fav. Side columns with their
                ' stored values. No lookup turns them into text labels.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PiedFort"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Coteprefere"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Taille and Poids are written as stored under Height and Weight, and no unit is
                ' added to either number.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Taille"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Poids"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Positionenregistree is written as its stored value under Registered Pos. Unlike
                ' the nationality and team fields, it is not turned into a name.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Positionenregistree"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' The thirteen position columns from GK to CF use the same names in the table as
                ' in the header, so each one can be matched by eye.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("GK"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("SW"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("CB"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("LB"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("RB"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("DMF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("CMF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("LMF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("RMF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("AMF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("LWF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("RWF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("SS"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("CF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Attaque starts the block of 29 stats that ends with Jeud'equipe. Each one is
                ' written exactly as stored, with no scaling or lookup.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Attaque"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Defense"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Tete"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PrDribble"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PrPasseCourte"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("VtPasseCourte"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PrPasseLongue"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("VtPasseLongue"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PrecisionTir"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PrecisionCF"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Effet"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Technique"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PrPiedFaible"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("FrPiedFaible"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("TechniqueGardien"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Reaction"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Agilite"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("VtDribble"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("VitesseMaximum"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Equilibre"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("ConditionPhysique"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("PuissanceTir"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Detente"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("FrequenceBlessure"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Agressivite"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Acceleration"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Endurance"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Mental"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' The apostrophe in this column name is only part of a string key for the DataRow
                ' indexer, so it needs no escaping in this call.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Jeud'equipe"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' P01 to P18 are written in the same order as their labels, one value each, with
                ' no lookup.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P01"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P02"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P03"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P04"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P05"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P06"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P07"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P08"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P09"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P10"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P11"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P12"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P13"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P14"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P15"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P16"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P17"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("P18"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' The first three special ability columns are read from the named fields
                ' Passesanscontrole, Exterieur and ToucheLongue. The remaining ones use their S04
                ' to S26 codes, for 26 ability columns in total.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Passesanscontrole"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Exterieur"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("ToucheLongue"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' From S04 on, each label and its column share the same code. A new ability column
                ' appended after S26 here also needs its label appended after S26 in the header.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S04"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S05"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S06"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S07"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S08"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S09"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S10"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S11"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S12"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S13"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S14"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S15"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S16"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S17"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S18"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S19"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S20"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S21"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S22"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S23"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S24"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S25"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("S26"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' MouvDribble, CoupFranc, TirauBut, Degagement and the two Danseapresbut values
                ' fill the six style and celebration columns, written as stored.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("MouvDribble"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("CoupFranc"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("TirauBut"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Degagement"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Danseapresbut1"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Danseapresbut2"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                'Selnat
                search2 = CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("SelNat"))
                ' A negative SelNat means the player has no national team. The field is then
                ' written empty rather than skipped, so every row keeps the same number of
                ' separators as the header.
                If search2 >= 0 Then
                    ' SelNat is used as a row position in Table_Teams_2013, not as a team ID
                    ' looked up by value. It only names the right team while the teams table keeps
                    ' the order those positions refer to. Example: SelNat 5 prints TeamName1 of
                    ' the sixth row.
                    sw.Write(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows.Item(search2).Item("TeamName1"))
                Else
                    ' An empty National Team field keeps the column present for players whose
                    ' SelNat is negative.
                    sw.Write("")
                End If

                ' This separator follows either SelNat branch and closes the National Team field.
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' The national team shirt number is written whether or not a national team name
                ' was found.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("NumeroSelNat"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                'Club
                findrow = CInt(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Team"))
                ' Team follows the same rule as the national team: it is a row position in
                ' Table_Teams_2013, and a negative value stands for no club, which leaves the Club
                ' field empty. The Club Number column is still written from NumeroClub in either
                ' case.
                If findrow >= 0 Then
                    ' Worked case: a Team value of 0 prints TeamName1 of the first row of
                    ' Table_Teams_2013. A value at or past that table's row count makes Rows.Item
                    ' raise an exception, which ends the export. The Finally block then closes the
                    ' partly written file.
                    sw.Write(Parametres_Generaux.Main_Form.Table_Teams_2013.Rows.Item(findrow).Item("TeamName1"))
                Else
                    ' As with the national team, the empty string keeps the Club column in place
                    ' so that the fields after it stay under their labels.
                    sw.Write("")
                End If

                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("NumeroClub"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Untucked and Tight_kit fill the Untucked Shirt and Tight Kit columns with their
                ' stored values.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Untucked"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Tight_kit"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' FaceMode, FaceSlot, HairMode and HairSlot are written as four separate raw
                ' values, in the same mode-then-slot order as their labels.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("FaceMode"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("FaceSlot"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("HairMode"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("HairSlot"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' Reputation and Boots are written as stored, with no lookup against another
                ' table.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Reputation"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("Boots"))
                sw.Write(Parametres_Generaux.CsvSeparator)
                ' TypedeProgression is the 116th and last value of the row. With the trailing
                ' separator written next, the line splits into 117 fields, the same count as the
                ' header.
                sw.Write(Parametres_Generaux.Main_Form.Table_Players_2013.Rows.Item(a).Item("TypedeProgression"))
                ' This is the same trailing separator as the header line. WriteLine appends the
                ' writer's NewLine, which is CR LF by default.
                sw.WriteLine(Parametres_Generaux.CsvSeparator)

            Next

            Finally
            ' Close flushes the buffered text and releases the file. Until it runs, the file on
            ' disk can be incomplete and held open.
                If sw IsNot Nothing Then sw.Close()
            End Try

            ' The message shows both the bare file name and the full chosen path, so the user can
            ' locate the export.
            MessageBox.Show(Path.GetFileName(SaveFileDialog1.FileName) & " have been exported and saved here :" & vbNewLine & vbNewLine & SaveFileDialog1.FileName, "PEES CSV Export Info", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

End Class
