''' <summary>
''' Lets the user pick one of 1500 face/hair slot pairs for the player open in BAL_Editor and push
''' that choice into the editor's controls. On load, LireFaceList builds tableFace by pairing each
''' line of Faces.txt with face slot 727+n and hair slot 4319+n, and looks up which linked players
''' in Main_Form.Table_Players_2013 already hold each slot. AfficherAllListFace then fills
''' ListViewFaces with the same 1500 pairs and wraps tableFace in vueFaceTriee. The use and import
''' handlers read the selected list row's slots and write them into BAL_Editor. The import handlers
''' also copy a chosen .bin into the kitserver folder and update tableFace through vueFaceTriee, so
''' list row n and view row n must describe the same slot pair.
''' </summary>
Public Class FaceRelinkBAL
    ''' <summary>
    ''' vueFaceTriee has no sort or filter, so its row n is tableFace row n; the import handlers
    ''' rely on that to reach the table row matching list item n.
    ''' </summary>
    Public vueFaceList, vueHairList, vueFaceTriee, vueFaceTriee2, vueFaceTriee3, vueFaceTriee4 As DataView
    Public tableFace As DataTable
    Public rowFaceList As DataRow
    Public tableHair As DataTable
    Public rowHairList As DataRow
    Dim SI As Integer

    ''' <summary>
    ''' Label1 holds the name of the player being edited, which is written into the list and used in
    ''' imported file names. LireFaceList must run first because AfficherAllListFace wraps tableFace
    ''' in a view.
    ''' </summary>
    Private Sub FaceRelinkBAL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Label1.Text = BAL_Editor.TextNom.Text
        LireFaceList()
        AfficherAllListFace()
    End Sub

    Public Sub LireFaceList()

        ' Faces.txt supplies one default face name per slot, read in order, so its line n belongs
        ' to face slot 727+n.
        Dim reader As New System.IO.StreamReader(Application.StartupPath & "\Ressources\Faces.txt", System.Text.Encoding.ASCII)

        'Création des colones du tableau
        tableFace = New DataTable

        Dim SLOTFACE As DataColumn
        ' Every column is a string, so slot numbers are stored as their text.
        SLOTFACE = tableFace.Columns.Add("SlotFace", Type.GetType("System.String"))
        Dim NOMFACE As DataColumn
        NOMFACE = tableFace.Columns.Add("NomFace", Type.GetType("System.String"))
        Dim INDEXFACE As DataColumn
        INDEXFACE = tableFace.Columns.Add("IndexFace", Type.GetType("System.String"))
        Dim SLOTHAIR As DataColumn
        SLOTHAIR = tableFace.Columns.Add("SlotHair", Type.GetType("System.String"))
        Dim NOMHAIR As DataColumn
        NOMHAIR = tableFace.Columns.Add("NomHair", Type.GetType("System.String"))
        Dim INDEXHAIR As DataColumn
        INDEXHAIR = tableFace.Columns.Add("IndexHair", Type.GetType("System.String"))
        Dim DEFAULTFACE As DataColumn
        DEFAULTFACE = tableFace.Columns.Add("DefaultFace", Type.GetType("System.String"))

        ' Main_Form.Table_Players_2013 must have the columns FaceSlot, HairSlot, LinkingFace, LinkingHair, Nom
        ' and Index.
        vueFaceList = New DataView(Main_Form.Table_Players_2013)
        ' Sorting by the slot column is what lets Find below search by slot number. The filter
        ' keeps only players flagged as using a linked face, so slots held by other players show
        ' as free.
        vueFaceList.Sort = "FaceSlot"
        vueFaceList.RowFilter = "LinkingFace =  True"
        vueHairList = New DataView(Main_Form.Table_Players_2013)
        vueHairList.Sort = "HairSlot"
        vueHairList.RowFilter = "LinkingHair =  True"

        Dim SFACE, SHAIR As Integer
        Dim result, result2 As String
        Dim compteur As Integer = 0

        ' i only counts the 1500 passes while compteur drives the slots: pass 0 gives face 727 and
        ' hair 4319, and the last pass gives 2226 and 5818.
        For i = 727 To 2226

            SFACE = compteur + 727
            ' Find returns the position of a matching row in the filtered view, or -1 when no
            ' linked player holds that slot; if several players hold it, only one of them is
            ' shown.
            result = vueFaceList.Find(SFACE)
            SHAIR = compteur + 4319
            result2 = vueHairList.Find(SHAIR)

            'creer les rows

            rowFaceList = tableFace.NewRow

            'Remplir les cellules 
            rowFaceList("DefaultFace") = reader.ReadLine
            rowFaceList("SlotFace") = SFACE

            ' A free slot shows "-" and an empty index.
            If result >= 0 Then
                rowFaceList("NomFace") = vueFaceList(result).Item("Nom")
                rowFaceList("IndexFace") = vueFaceList(result).Item("Index")
            Else
                rowFaceList("NomFace") = "-"
                rowFaceList("IndexFace") = ""
            End If

            rowFaceList("SlotHair") = SHAIR


            If result2 >= 0 Then
                rowFaceList("NomHair") = vueHairList(result2).Item("Nom")
                rowFaceList("IndexHair") = vueHairList(result2).Item("Index")
            Else
                rowFaceList("NomHair") = "-"
                rowFaceList("IndexHair") = ""
            End If

            'Ajouter cette row au tableau
            tableFace.Rows.Add(rowFaceList)

            compteur = compteur + 1

        Next i

    End Sub

    Private Sub AfficherAllListFace()

        ' Faces.txt is opened again so the list text starts at the file's first line, matching
        ' DefaultFace in tableFace row by row.
        Dim reader As New System.IO.StreamReader(Application.StartupPath & "\Ressources\Faces.txt", System.Text.Encoding.ASCII)
        Dim SFACE, SHAIR As Integer
        ListViewFaces.Items.Clear()

        'ATTRIBUTION du tableau a la dataview
        vueFaceTriee = New DataView(tableFace)

        ' Item columns are default face name, face slot, face owner, hair slot and hair owner. The
        ' owner columns start empty and fill only when this form assigns the slot; occupants found
        ' by LireFaceList appear only in the table.
        For i = 0 To 1499
            Dim Lvi As New ListViewItem
            Lvi.Text = reader.ReadLine

            SFACE = i + 727
            SHAIR = i + 4319

            Lvi.SubItems.Add(SFACE)
            Lvi.SubItems.Add("")
            Lvi.SubItems.Add(SHAIR)
            Lvi.SubItems.Add("")

            ListViewFaces.Items.Add(Lvi)
        Next

        'Affichage du contenu dans le DataGridView
        Show_Tables.DataGridView1.DataSource = vueFaceTriee
    End Sub

    Private Sub ButtonUseFaceAndHair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUseFaceAndHair.Click
        ' Any exception, including SelectedIndices.Item(0) failing when no row is selected, ends
        ' in the same message.
        Try
            ' The editor is switched to special mode before its slot boxes are filled.
            BAL_Editor.ComboBoxFaceMode.SelectedItem = "Special"
            Dim index As Integer
            Dim sFace, sHair As Integer

            index = ListViewFaces.SelectedIndices.Item(0)
            ' Slots are parsed back from the list text; row 3, for example, gives face 730 and
            ' hair 4322.
            sFace = CInt(ListViewFaces.Items.Item(index).SubItems(1).Text)
            sHair = CInt(ListViewFaces.Items.Item(index).SubItems(3).Text)

            BAL_Editor.ComboBoxSpecialFace.Enabled = True
            BAL_Editor.ComboBoxSpecialHair.Enabled = True
            BAL_Editor.CheckBoxSpecialFace.Checked = True
            BAL_Editor.CheckBoxSpecialHair.Checked = True
            ' This only sets the editor's controls and the list's display. Neither tableFace nor
            ' Main_Form.Table_Players_2013 is written here.
            BAL_Editor.ComboBoxSpecialFace.Text = sFace
            BAL_Editor.ComboBoxSpecialHair.Text = sHair
            ' Both owner columns of the row are marked with the edited player's name.
            ListViewFaces.Items.Item(index).SubItems(2).Text = Label1.Text
            ListViewFaces.Items.Item(index).SubItems(4).Text = Label1.Text

        Catch exp As Exception
            MsgBox("Select a slot before !")
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the steps of ButtonUseFaceAndHair_Click for the double-clicked row, without the Try
    ''' guard, so it depends on a row being selected.
    ''' </summary>
    Private Sub ListViewFaces_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewFaces.DoubleClick
        BAL_Editor.ComboBoxFaceMode.SelectedItem = "Special"
        Dim index As Integer
        Dim sFace, sHair As Integer

        index = ListViewFaces.SelectedIndices.Item(0)
        sFace = CInt(ListViewFaces.Items.Item(index).SubItems(1).Text)
        sHair = CInt(ListViewFaces.Items.Item(index).SubItems(3).Text)

        BAL_Editor.ComboBoxSpecialFace.Enabled = True
        BAL_Editor.ComboBoxSpecialHair.Enabled = True
        BAL_Editor.CheckBoxSpecialFace.Checked = True
        BAL_Editor.CheckBoxSpecialHair.Checked = True
        BAL_Editor.ComboBoxSpecialFace.Text = sFace
        BAL_Editor.ComboBoxSpecialHair.Text = sHair
        ListViewFaces.Items.Item(index).SubItems(2).Text = Label1.Text
        ListViewFaces.Items.Item(index).SubItems(4).Text = Label1.Text
    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Only the dialog is closed; slot choices were already pushed into BAL_Editor by the
        ' handlers.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing here undoes the editor changes the handlers already made.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets only the face side; the editor's hair check box and combo are left as they were.
    ''' </summary>
    Private Sub ButtonUseFaceOnly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUseFaceOnly.Click
        Try
            BAL_Editor.ComboBoxFaceMode.SelectedItem = "Special"
            Dim index As Integer
            Dim sFace As Integer

            index = ListViewFaces.SelectedIndices.Item(0)
            sFace = CInt(ListViewFaces.Items.Item(index).SubItems(1).Text)

            BAL_Editor.ComboBoxSpecialFace.Enabled = True
            BAL_Editor.CheckBoxSpecialFace.Checked = True
            BAL_Editor.ComboBoxSpecialFace.Text = sFace
            ListViewFaces.Items.Item(index).SubItems(2).Text = Label1.Text

        Catch exp As Exception
            MsgBox("Select a slot before !")
        End Try
    End Sub

    Private Sub BtnImportFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImportFace.Click
        Dim FileName As String
        Dim NomSelec As String
        OpenFileDialog1.Title = "Choose your face file "
        OpenFileDialog1.FileName = "face_unnamed_xxxx.bin"
        OpenFileDialog1.Filter = "(*.bin)|*.bin"
        ' If the file dialog is cancelled, nothing is changed.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        FileName = OpenFileDialog1.SafeFileName
        NomSelec = OpenFileDialog1.FileName
        Try
            BAL_Editor.ComboBoxFaceMode.SelectedItem = "Special"
            ' FACESLOT is the list position, not a slot number; the slot number itself is read
            ' from the row's text.
            Dim FACESLOT As Integer = ListViewFaces.SelectedIndices.Item(0)
            Dim fs As Integer = CInt(ListViewFaces.Items.Item(FACESLOT).SubItems(1).Text)
            Dim NOM As String = Label1.Text
            ' The chosen file overwrites any existing one named face_<name>_<slot>.bin under the
            ' kitserver cv06.img folder; a player named Nom on list row 3, for example, gets
            ' face_Nom_730.bin.
            My.Computer.FileSystem.CopyFile(NomSelec, Parametres_Generaux.Path_Kitserver & "\img\cv06.img\face_" & NOM & "_" & fs & ".bin", True)
            ' The BAL editor's player gets the special face; importing a face alone clears his
            ' hair link, so he no longer uses a special hair slot.
            BAL_Editor.CheckBoxSpecialFace.Checked = True
            BAL_Editor.CheckBoxSpecialHair.Checked = False
            BAL_Editor.ComboBoxSpecialFace.Enabled = True
            BAL_Editor.ComboBoxSpecialHair.Enabled = False
            BAL_Editor.ComboBoxSpecialFace.Text = fs
            ' Writing through the view changes tableFace row FACESLOT, which is also the table
            ' shown in Show_Tables' grid.
            vueFaceTriee(FACESLOT).Item("SlotFace") = fs
            vueFaceTriee(FACESLOT).Item("NomFace") = Label1.Text
            ListViewFaces.Items.Item(FACESLOT).SubItems(2).Text = Label1.Text

        Catch exp As Exception
            MsgBox("Select a slot before !")
        End Try
    End Sub

    Private Sub ButtonImportHair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportHair.Click
        Dim FileName As String
        Dim NomSelec As String
        OpenFileDialog1.Title = "Choose your hair file "
        OpenFileDialog1.FileName = "hair_unnamed_xxxx.bin"
        OpenFileDialog1.Filter = "(*.bin)|*.bin"
        ' If the file dialog is cancelled, nothing is changed.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        FileName = OpenFileDialog1.SafeFileName
        NomSelec = OpenFileDialog1.FileName
        Try
            BAL_Editor.ComboBoxFaceMode.SelectedItem = "Special"
            Dim FACESLOT As Integer = ListViewFaces.SelectedIndices.Item(0)
            Dim fs As Integer = CInt(ListViewFaces.Items.Item(FACESLOT).SubItems(1).Text)
            Dim hs As Integer = CInt(ListViewFaces.Items.Item(FACESLOT).SubItems(3).Text)
            Dim NOM As String = Label1.Text
            ' Uses the same naming as the face import but keyed by the hair slot, so list row 3
            ' gives hair_<name>_4322.bin.
            My.Computer.FileSystem.CopyFile(NomSelec, Parametres_Generaux.Path_Kitserver & "\img\cv06.img\hair_" & NOM & "_" & hs & ".bin", True)
            ' Both links are set, since the hair slot is always the one paired with the face slot
            ' on that row.
            BAL_Editor.CheckBoxSpecialFace.Checked = True
            BAL_Editor.CheckBoxSpecialHair.Checked = True
            BAL_Editor.ComboBoxSpecialFace.Enabled = True
            BAL_Editor.ComboBoxSpecialHair.Enabled = True
            BAL_Editor.ComboBoxSpecialFace.Text = fs
            BAL_Editor.ComboBoxSpecialHair.Text = hs
            ' Both halves of the table row are updated so the table agrees with the list.
            vueFaceTriee(FACESLOT).Item("SlotFace") = fs
            vueFaceTriee(FACESLOT).Item("SlotHair") = hs
            vueFaceTriee(FACESLOT).Item("NomFace") = Label1.Text
            vueFaceTriee(FACESLOT).Item("NomHair") = Label1.Text
            ListViewFaces.Items.Item(FACESLOT).SubItems(2).Text = Label1.Text
            ListViewFaces.Items.Item(FACESLOT).SubItems(4).Text = Label1.Text

        Catch exp As Exception
            MsgBox("Select a slot before !")
        End Try
    End Sub
End Class
