Imports System.IO

''' <summary>
''' The main editor of the program's older version. Its players, teams, nationalities, formations
''' and boots tables now live on Main_2013_Form and Players_2013_Form, and their callers use those;
''' this form keeps only what the 2013 forms have no place for: the boots paths' check boxes of
''' Expand_Boots, the team map controls of Map_Editor, the multi-zlib table of
''' FindMultiZlibAndDecompress, and the team IDs, chants and kit colour readers of ML_Editor.
''' </summary>
Public Class Editeur

    Public tableMultiZlib As DataTable

    ''' <summary>
    ''' Fills TableIDTeams from the team list (Path_ID_Teams_cfg): one semicolon-separated line per
    ''' team after a header line, with the team's ID and name in the second and third fields.
    ''' Without the file the table stays as it is.
    ''' </summary>
    Public Sub LireIDTeams()
        If Not File.Exists(Path_ID_Teams_cfg) Then Exit Sub
        Main_Form.TableIDTeams.Clear()
        Dim Lignes() As String = File.ReadAllLines(Path_ID_Teams_cfg, System.Text.Encoding.Default)
        For a As Integer = 1 To Lignes.Length - 1
            Dim tabl() As String = Split(Lignes(a), ";")
            Dim row As DataRow = Main_Form.TableIDTeams.NewRow()
            row("ID") = tabl(1)
            row("Name") = tabl(2)
            Main_Form.TableIDTeams.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Fills TableChants from the chants list (Path_Chants_cfg): one semicolon-separated line per
    ''' chant after a header line, with ID, Slot, DefaultTeam, Pattern_Slot and Pattern_Teams.
    ''' Without the file the table stays as it is.
    ''' </summary>
    Public Sub LireChants()
        If Not File.Exists(Path_Chants_cfg) Then Exit Sub
        Main_Form.TableChants.Clear()
        Dim Lignes() As String = File.ReadAllLines(Path_Chants_cfg, System.Text.Encoding.Default)
        For a As Integer = 1 To Lignes.Length - 1
            Dim tabl() As String = Split(Lignes(a), ";")
            Dim row As DataRow = Main_Form.TableChants.NewRow()
            For c As Integer = 0 To Main_Form.TableChants.Columns.Count - 1
                row(c) = tabl(c)
            Next
            Main_Form.TableChants.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' Shows a 16-bit kit colour in Picture: red, green and blue on 5 bits each from the lowest
    ''' bits, each scaled to 0-255, as the colour pickers of ML_Editor write them.
    ''' </summary>
    Public Sub AfficherColor(ByVal Color_Value As Integer, ByVal Picture As PictureBox)
        Picture.BackColor = Color.FromArgb(CInt((Color_Value And 31) / 31 * 255), CInt(((Color_Value >> 5) And 31) / 31 * 255), CInt(((Color_Value >> 10) And 31) / 31 * 255))
    End Sub

End Class
