' Decodes a zlib-compressed league file into a table of per-league entries and raw per-league byte
' blocks, shows that table, fills a league picker, and lists the teams in an index range.
' Load_League_Data_DB sets Nb_Leagues, Table_Leagues_DB and Block_Leagues_DB.
' Afficher_Leagues_Data_DB and Charger_Combobox_League read those values, so the load must run
' before either of them. Tri_Teams_1 works separately, taking each team's ID and a name in the
' current Language_OF from vue_triee_Teams_1.
Imports System.IO
Imports System.Text
Imports System.Data

Partial Public Class DB_League_Manager_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists in ListView11 each team whose Index lies from ID_Start to ID_End, one item per row,
    ''' with the ID as its text and a localized name as its only subitem.
    ''' </summary>
    Public Sub Tri_Teams_1(ID_Start As Integer, ID_End As Integer)

        Dim a, b As String
        Dim c, d, Index_ID As Integer

        ListView11.Items.Clear()
        vue_triee2 = New DataView(Main_Form.Table_ID_Teams_2013)

        a = ID_Start
        b = ID_End

        ' Both bounds are inclusive, so Tri_Teams_1(0, 9) keeps rows with Index 0 through 9.
        vue_triee2.RowFilter = "Index >=  '" & a & "' and Index <=  '" & b & "' "
        c = vue_triee2.Count

        For d = 0 To c - 1

            ' The filtered row only supplies the ID, which Find_Index_IDTeam maps to a position in
            ' vue_triee_Teams_1, and that row supplies everything displayed.
            Index_ID = Find_Index_IDTeam(vue_triee2(d)("ID"))
            Dim nouvelItem As New ListViewItem


            nouvelItem.Text = vue_triee_Teams_1(Index_ID)("ID")


            ' A Language_OF value not listed here adds no subitem, so the item shows only its ID.
            Select Case Language_OF

                Case "English"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName1"))

                Case "French"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_French"))
                Case "German"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_German"))
                Case "Italian"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Italian"))
                Case "Spanish"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Spanish"))
                Case "Japanese"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Japanese"))
                Case "Korean"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Korean"))
                Case "Chinese"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Chinese"))

                Case "USA"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_USA"))


                Case "Polish"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Polish"))
                Case "Portugues"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Portugues"))

                Case "Mexican"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Mexican"))
                Case "Russian"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Russian"))
                Case "Greek"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Greek"))

                Case "Swedish"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Swedish"))
                Case "Dutch"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Dutch"))
                Case "Brasilian"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Brasilian"))
                Case "Turkish"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Turkish"))
                ' The "Unknown" setting reads the TeamName_Unk column.
                Case "Unknown"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Unk"))

                Case "Arabic"
                    nouvelItem.SubItems.Add(vue_triee_Teams_1(Index_ID)("TeamName_Arabic"))

            End Select


            ListView11.Items.Add(nouvelItem)


        Next

    End Sub

    ''' <summary>
    ''' Fills ComboBox_League with one entry per league counted in Nb_Leagues.
    ''' </summary>
    Private Sub Charger_Combobox_League()
        Dim n, i As Integer
        Dim Str As String

        ComboBox_League.Items.Clear()

        Dim SR As New StreamReader(Path_Leagues_Manager_cfg, System.Text.Encoding.Default)
        Try


        For i = 0 To Nb_Leagues - 1
            n = i

            ' Only the first NB_Leagues_DB_2013 leagues take a name, one line each in file order,
            ' and any league beyond that shows "???". With Nb_Leagues 10 and NB_Leagues_DB_2013 8,
            ' the first eight lines fill entries 0 to 7 and entries 8 and 9 read "???".
            If n >= 0 AndAlso n <= NB_Leagues_DB_2013 - 1 Then
                Str = SR.ReadLine
                ComboBox_League.Items.Add(Str)

            ElseIf n >= NB_Leagues_DB_2013 AndAlso n <= Nb_Leagues - 1 Then
                ComboBox_League.Items.Add("???")

            End If

        Next i

        Finally
            ' Closes the reader even if a read or Add throws.
            SR.Close()
        End Try

        ' Needs at least one entry, since this assignment throws on an empty list.
        ComboBox_League.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' After an 8-byte header, each league entry is 12 bytes: offset, length and text offset, each
    ''' 32 bits. The entries are read in sequence from the stream, while each league's bytes are
    ''' copied straight from the decompressed array at its own offset.
    ''' </summary>
    Public Sub Load_League_Data_DB(filename As String)
        Dim size, Value, i_end_limit, i, i02, K, zero As Integer
        Dim ms As MemoryStream
        Dim br As BinaryReader

        Table_Leagues_DB.Clear()

        Path_Leagues_Data_DB = filename
        mZlib.BeforeDecompress(filename)

        Leagues_DB_dt04_Unz = (New PESLib.Misc.Zlib).DeCompress(File.ReadAllBytes(filename))

        ms = New MemoryStream(Leagues_DB_dt04_Unz, True)
        br = New BinaryReader(ms)

        Dim Data_Length As Long = Leagues_DB_dt04_Unz.LongLength

        ms.Seek(0, SeekOrigin.Begin)
        Dim Count_Leagues As UInteger = br.ReadUInt32

        ' The second header word is read so the stream moves to the first entry.
        K = br.ReadUInt32

        ' Rejects a count the entry table cannot hold: 44 bytes of data allow (44 - 8) \ 12 = 3
        ' entries. Comparing as Long makes a huge UInt32 fail here before CInt could overflow.
        If CLng(Count_Leagues) > (Data_Length - 8) \ 12 Then
            Throw New InvalidDataException("League count exceeds the size of the league data.")
        End If
        Nb_Leagues = CInt(Count_Leagues)

        For i = 0 To Nb_Leagues - 1

            Nrow = Table_Leagues_DB.NewRow

            Nrow("Index") = i

            Dim Offset_Raw As UInteger = br.ReadUInt32
            If CLng(Offset_Raw) > Data_Length Then
                Throw New InvalidDataException("League offset is outside the league data.")
            End If
            Dim offset As Integer = CInt(Offset_Raw)
            Nrow("Offset") = offset

            Dim Lenght_Raw As UInteger = br.ReadUInt32
            If CLng(Lenght_Raw) > Data_Length Then
                Throw New InvalidDataException("League length exceeds the league data.")
            End If
            Dim Lenght As Integer = CInt(Lenght_Raw)
            ' / is floating division, converted to Integer with banker's rounding. An even length
            ' stays as it is, and an odd one lands on a multiple of four: 5 becomes 2.5, then 2,
            ' giving 4 bytes, and 7 becomes 3.5, then 4, giving 8 bytes.
            Dim Lenght_div As Integer = Lenght / 2

            Dim Id_Team_Lenght_div As Integer = Lenght_div * 2

            ' Uses the rounded size, because that is the byte count copied, and Long addition
            ' keeps the sum from overflowing.
            If CLng(offset) + CLng(Id_Team_Lenght_div) > Data_Length Then
                Throw New InvalidDataException("League block extends beyond the league data.")
            End If

            Nrow("Lenght") = Id_Team_Lenght_div

            Dim Offset_Text As Integer = br.ReadInt32
            Nrow("Offset_Text") = Offset_Text

            Table_Leagues_DB.Rows.Add(Nrow)

            ' Block_Leagues_DB must already have an outer slot at i. A zero length gives an empty
            ' block and copies nothing.
            ReDim Block_Leagues_DB(i)(Id_Team_Lenght_div - 1)
            System.Buffer.BlockCopy(Leagues_DB_dt04_Unz, offset, Block_Leagues_DB(i), 0, Id_Team_Lenght_div)

        Next

        br.Close()
        ms.Close()

    End Sub

    ''' <summary>
    ''' Binds DataGridView11 to Table_Leagues_DB itself, so the grid shows the rows from the last
    ''' Load_League_Data_DB.
    ''' </summary>
    Private Sub Afficher_Leagues_Data_DB()
        ToolStripStatusLabel1.Text = Path_Leagues_Data_DB
        TextBoxNbFiles66.Text = Nb_Leagues
        DataGridView11.DataSource = Table_Leagues_DB

    End Sub


End Class
