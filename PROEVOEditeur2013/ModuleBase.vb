' Holds the application-wide state and general helpers used by the editor. Public fields keep file
' paths, open FileStreams, DataTables and raw byte buffers for each game data file, so every form
' reads and replaces one shared copy. The Find_ functions look up a row in one of
' Parametres_Generaux.Main_Form's tables by ID and return its index as text, so those tables must
' be filled before any lookup. The rest covers number and hexadecimal text conversion (including
' little-endian ID text), INI file access, Excel and CSV import and export, and a CRC-32 that
' make_crc writes into a save file's header after it is saved. A ToolStrip renderer that paints
' checked toggle buttons black closes the module.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Office.Interop
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices
Imports System.Text
Imports Microsoft.Win32

''' <summary>
''' As a VB module, every Public field and routine here is shared and can be used unqualified
''' anywhere in the project, so each field below is one application-wide value that any form can
''' read or overwrite.
''' </summary>
Module ModuleBase

    Public keep As Boolean

#Region "DT2013 Path Variable"
    ''' <summary>
    ''' Each Path_dt field starts as an empty string, so code that reads one before a file has been
    ''' chosen gets "" rather than Nothing.
    ''' </summary>
    Public Path_dt0b As String = ""
    Public Path_dt0c As String = ""
    Public Path_dt0f As String = ""
    Public Path_dt04 As String = ""
    Public Path_dt03 As String = ""
    Public Path_dt06 As String = ""
    Public Path_dt07 As String = ""
    Public Path_dt05 As String = ""

#End Region

#Region "2009 MASTER LEAGUE"
    Public PathSaveML As String
    Public pl As New PlayerMusic
    Public tLM As New ML
    Public kits09LM As New Kits09LM
    Public t09LM As New Team09LM
    Public kitsLM As Byte()
    Public teamLM As Byte()

#End Region

#Region "DT2013 Variables"

    Public Header_32 As Integer = 32
    Public Header_16 As Integer = 16
    Public isUpdate As Boolean = False
    Public Offset_Player_XP As Integer = 714770
    Public Offset_Player_Datas_Now As Integer = 1033044
    Public Offset_Player_Datas_Start As Integer = 3850016

    Public Nb_Blocks_un03 As Integer = 0
    Public Nb_Leagues_un12 As Integer = 0
    Public Nb_Blocks_un07 As Integer = 0
    Public Nb_Blocks_un11 As Integer = 0

    ''' <summary>
    ''' Stream_exe and the Stream_dt fields are FileStream handles held at module level, so a stream
    ''' opened by one routine stays open for the others until something closes it.
    ''' </summary>
    Public Stream_exe As FileStream
    Public dt0c_OF2 As String = ""
    Public dt0f_OF2 As String = ""

    ''' <summary>
    ''' Each data file gets a matching trio of fields: its stream, the DataTable built from it and a
    ''' DataRow slot for the row being worked on.
    ''' </summary>
    Public Stream_dt0b As FileStream
    Public table_dt0b As DataTable
    Public row_dt0b As DataRow
    Public Stream_dt0c As FileStream
    Public table_dt0c As DataTable
    Public row_dt0c As DataRow
    Public Stream_dt0f As FileStream
    Public table_dt0f As DataTable
    Public row_dt0f As DataRow

    Public Stream_dt04 As FileStream
    Public table_dt04 As DataTable
    Public row_dt04 As DataRow

    Public Stream_dt03 As FileStream
    Public table_dt03 As DataTable
    Public row_dt03 As DataRow

    Public Stream_dt06 As FileStream
    Public table_dt06 As DataTable
    Public row_dt06 As DataRow

    Public Stream_dt07 As FileStream
    Public table_dt07 As DataTable
    Public row_dt07 As DataRow

    Public Stream_dt05 As FileStream
    Public table_dt05 As DataTable
    Public row_dt05 As DataRow

    Public FileTmp As Byte()
    Public NB_Subfile As Integer

    ''' <summary>
    ''' These are jagged arrays: the outer array has a fixed 101 slots (0 To 100), and each inner
    ''' Byte() is Nothing until a block is assigned to that slot.
    ''' </summary>
    Public Block_Nationalities_Groups(0 To 100)() As Byte
    Public Block_Nationalities_Manager(0 To 100)() As Byte
    Public BlockTeams_Manager(0 To 100)() As Byte
    Public BlockTeams_Location(0 To 100)() As Byte
    Public Block_Locked_Players(0 To 100)() As Byte
    Public Block_Leagues_DB(0 To 100)() As Byte
    Public Block_Leagues_OF(0 To 100)() As Byte
    ''' <summary>
    ''' BlockTeams21 gets 261 outer slots (0 To 260) rather than 101, so team block indexes up to
    ''' 260 fit.
    ''' </summary>
    Public BlockTeams21(0 To 260)() As Byte
    Public Block_Boots_Img(0 To 100)() As Byte
    Public Block_Boots_Preview(0 To 100)() As Byte
    Public Block_Extra_DLC_Boots_Preview(0 To 100)() As Byte
    Public Block_Balls_Img(0 To 100)() As Byte
    Public Block_Balls_Preview(0 To 100)() As Byte
    Public Block_Extra_DLC_Balls_Preview(0 To 100)() As Byte
    ''' <summary>
    ''' Banners and chants get 501 outer slots (0 To 500).
    ''' </summary>
    Public Block_Banners_Preview(0 To 500)() As Byte
    Public BlockChants_DB(0 To 500)() As Byte
    Public FileTmp_Unz As Byte()
    Public Un01_dt04_Unz As Byte()
    Public Un02_Unz As Byte()
    Public Un04_dt04_Unz As Byte()
    Public Un06 As Byte()
    Public Un07_dt04_Unz As Byte()
    Public Un09_Unz As Byte()
    Public Un10_Unz As Byte()
    Public Un11_Unz As Byte()
    Public Un12_dt04_Unz As Byte()
    Public Un13_Unz As Byte()
    Public Un20_dt04 As Byte()
    Public Un21_dt04 As Byte()
    Public Un23_dt04 As Byte()
    Public Un3_dt05_Unz As Byte()

    Public Kits_bin_Unz As Byte()
    Public Kits_Subfile As Byte()

    Public Font_bin_Unz As Byte()
    Public Font_Subfile As Byte()

    Public Number_bin_Unz As Byte()
    Public Number_Subfile As Byte()
    Public Banners_Subfile As Byte()
    Public Stadiums_bin_Unz As Byte()
    Public Stadiums_Subfile As Byte()

    Public Face_bin_Unz As Byte()
    Public Face_Subfile As Byte()

    Public Hair_bin_Unz As Byte()
    Public Hair_Subfile As Byte()

    Public Logo128_bin_Unz As Byte()
    Public Logo128_Subfile As Byte()

    Public Logo64_bin_Unz As Byte()
    Public Logo64_Subfile As Byte()

    Public FileTmp2 As Byte()
    Public NB_Subfile2 As Integer

    Public FileTmp_Unz2 As Byte()

    ''' <summary>
    ''' In a VB declaration with several names and one As clause, every name takes that type, so
    ''' both tableFaceCV06 and tableFace_dt0f are DataTables.
    ''' </summary>
    Public tableFaceCV06, tableFace_dt0f As DataTable
    ''' <summary>
    ''' All six names on this line are DataViews, and each stays Nothing until a view is assigned.
    ''' </summary>
    Public vueFaceList, vueHairList, vueFaceTriee, vueFaceTriee2, vueFaceTriee3, vueFaceTriee4 As DataView
    Public tableFace As DataTable
    Public rowFaceList As DataRow

    Public tableHair As DataTable
    Public rowHairList As DataRow

    Public vueFaceList2, vueHairList2, vueFaceTriee5, vueFaceTriee6, vueFaceTriee7, vueFaceTriee8 As DataView
    Public tableFace2 As DataTable

    Public tableHair2 As DataTable

    Public vueKitsTriee, vueKitsTriee2 As DataView

    Public Selected_Team As Integer
    Public Current_Team_Index As Integer
    Public Current_Version As String
    Public New_Version As String
    Public Replaced As String
    Public g_login As String
    Public Arow As DataRow
    Public src As Byte()
    Public src_OF2008 As Byte()
    Public src_OF2009 As Byte()
    Public src_OF2010 As Byte()
    Public src_OF2011 As Byte()
    Public src_OF2012 As Byte()
    Public src_OF2013 As Byte()
    Public src2 As Byte()
    Public src3 As Byte()

    Public srcML As Byte()
    Public srcTmp As Byte()

    Public src_Nb_Players As Byte()
    Public src1163 As Byte()
    Public src1165 As Byte()

    Public BlockTeam_Manager As Byte()
    Public src_Teams_Location As Byte()
    Public src_Locked_Players As Byte()
    Public src_Nationalities_Manager As Byte()
    Public BlockTeam_Location As Byte()
    Public Block_Locked_Player As Byte()
    Public Block_League_DB As Byte()
    Public Block_League_OF As Byte()

    Public BlockTeam21 As Byte()
    ''' <summary>
    ''' BlockIMGS is a jagged array declared with no outer size, so it is Nothing until an array is
    ''' assigned to it.
    ''' </summary>
    Public BlockIMGS As Byte()()

    Public BlockImg As Byte()

    Public srcUn21 As Byte()
    Public DestUn21 As Byte()
    Public srcUn24 As Byte()
    Public DestUn24 As Byte()
    Public srcUn25 As Byte()
    Public DestUn25 As Byte()

    Public srcImg As Byte()
    Public srcImg2 As Byte()
    Public srcImg22 As Byte()
    Public srcZlib As Byte()
    Public srcImageBMP As Byte()
    Public srcImageBMPtemp As Byte()
    Public srcImagePNG As Byte()
    Public srcImagePNGtemp As Byte()
    Public src_IMG As Byte()

    Public src_Boots As Byte()
    Public src_Boots_Preview As Byte()
    Public src_Extra_DLC_Boots_Preview As Byte()
    Public src_Balls As Byte()
    Public src_Balls_Preview As Byte()
    Public src_Extra_DLC_Balls_Preview As Byte()
    Public src_Banners_Preview As Byte()
    Public BlockChant_DB As Byte()

    ''' <summary>
    ''' PFC and Calibri_FF are declared but not created here; both stay Nothing until assigned.
    ''' </summary>
    Public PFC As PrivateFontCollection
    Public Calibri_FF As FontFamily

#End Region

    ''' <summary>
    ''' These three OLE DB objects are shared by every excelToTable call, which replaces the
    ''' connection and command each time it runs.
    ''' </summary>
    Private readerRequete As OleDbDataReader
    Private connectionXLS As OleDbConnection
    Private commandXLS As OleDbCommand

    ''' <summary>
    ''' FileInfo.DirectoryName is the folder part of the path, so "C:\Games\OF\file.bin" sets
    ''' OF_Folder to "C:\Games\OF"; FileInfo does not require the file to exist.
    ''' </summary>
    Public Sub TrouverPathOF(ByVal filename As String)
        Dim fic As New FileInfo(filename)
        OF_Folder = fic.DirectoryName
    End Sub

    ''' <summary>
    ''' Filters TableIDPlayers on its ID column, reads the Index value of the first matching row and
    ''' then uses that number as a row position in the same table to fetch Name. This relies on each
    ''' row's Index equalling its position: for ID 1234 on a row whose Index is 57, the name comes
    ''' from Rows(57). Gives "" when no row matches.
    ''' </summary>
    Function Find_Player_Name(ByVal Player_ID As Long) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.TableIDPlayers
        Dim tmp As String = Player_ID.ToString
        ' The ID goes into the filter as a quoted literal, so the text becomes "ID =  '1234' ".
        Found.RowFilter = "ID =  '" & tmp & "' "

        ' With several matching rows, only the first one in the view's order is used.
        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = Parametres_Generaux.Main_Form.TableIDPlayers.Rows(var)("Name")

        Else

            result = ""

        End If

        Return result

    End Function
    ''' <summary>
    ''' Same pattern as Find_Player_Name on Table_Teams_2013, but returns the matching row's Index
    ''' as text. A missing team gives "", so callers have to test for "" before converting the
    ''' result to a number.
    ''' </summary>
    Function Find_Index_Team(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function

    ''' <summary>
    ''' Looks up Table_Formations_2013 by ID and returns the row's Index as text, or "" when no row
    ''' has that ID.
    ''' </summary>
    Function Find_Index_Formation(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Formations_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then
            Dim var As Integer = Found(0)("Index")
            result = var.ToString
        Else
            result = ""
        End If

        Return result

    End Function
    ''' <summary>
    ''' Looks up Table_Rosters_2013 by ID and returns the row's Index as text, or "" when no row has
    ''' that ID.
    ''' </summary>
    Function Find_Index_Rosters(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Rosters_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function
    ''' <summary>
    ''' Looks up Table_Kits_2013 by ID and returns the row's Index as text, or "" when no row has
    ''' that ID.
    ''' </summary>
    Function Find_Index_Kits(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Kits_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function
    ''' <summary>
    ''' Looks up Table_CL_Kits_2013 by ID and returns the row's Index as text, or "" when no row has
    ''' that ID.
    ''' </summary>
    Function Find_Index_CL_Kits(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_CL_Kits_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function
    ''' <summary>
    ''' Searches Table_Teams_Location_2013 by its ID_Team column, not ID, and keeps rows whose
    ''' Map_Texture is 0. It returns the first such row's Index as text, or "" when there is none.
    ''' </summary>
    Function Find_Index_Team_Location_World_Map(ByVal ID_Team As Integer) As String

        Dim result As String
        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_Location_2013
        Dim tmp As String = ID_Team.ToString()
        ' Together with the Map_Texture <> 0 filter in Find_Index_Team_Location_Region_Map, every
        ' location row of a team answers exactly one of the two functions.
        Found.RowFilter = "ID_Team =  '" + tmp + "' and Map_Texture = 0"

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString()

        Else

            result = ""

        End If

        Return result

    End Function
    ''' <summary>
    ''' The counterpart of the world-map lookup: same table and ID_Team filter, but keeps rows whose
    ''' Map_Texture is non-zero.
    ''' </summary>
    Function Find_Index_Team_Location_Region_Map(ByVal ID_Team As Integer) As String

        Dim result As String
        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_Location_2013
        Dim tmp As String = ID_Team.ToString()
        Found.RowFilter = "ID_Team =  '" + tmp + "' and Map_Texture <> 0"

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString()

        Else

            result = ""

        End If

        Return result

    End Function

    ''' <summary>
    ''' Looks up Table_Teams_Manager_2013 by ID and returns the row's Index as text, or "" when no
    ''' row has that ID.
    ''' </summary>
    Function Find_Index_Team_Manager_DB(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_Manager_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function

    ''' <summary>
    ''' Reads the Index_Team column of Table_ID_Teams_2013, whereas Find_Index_IDTeam2 reads the
    ''' Index column of the same row; the two can return different numbers for the same ID.
    ''' </summary>
    Function Find_Index_IDTeam(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_ID_Teams_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index_Team")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function

    ''' <summary>
    ''' Same filter as Find_Index_IDTeam but returns the Index column, giving "" when the ID is
    ''' absent.
    ''' </summary>
    Function Find_Index_IDTeam2(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_ID_Teams_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function

    ''' <summary>
    ''' Table_Chants_2013 is keyed by ID_Team, so the filter uses that column; returns the first
    ''' match's Index as text, or "".
    ''' </summary>
    Function Find_Index_Team_Chants(ByVal ID_Team As Integer) As String

        Dim result As String
        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Chants_2013
        Dim tmp As String = ID_Team.ToString()
        Found.RowFilter = "ID_Team =  '" + tmp + "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var.ToString()

        Else

            result = ""

        End If

        Return result

    End Function


    ''' <summary>
    ''' Returns the Order_Base value of the team with this ID as text, or "" when Table_Teams_2013
    ''' has no such ID.
    ''' </summary>
    Function Find_Order_Base_IDTeam(ByVal ID_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        Dim tmp As String = ID_Team.ToString
        Found.RowFilter = "ID =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Order_Base")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function


    ''' <summary>
    ''' The reverse direction of Find_Order_Base_IDTeam: filters on the Index column instead of ID
    ''' and returns that row's Order_Base as text, or "".
    ''' </summary>
    Function Find_Order_Base_IndexTeam(ByVal Index_Team As Integer) As String

        Dim result As String

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        Dim tmp As String = Index_Team.ToString
        Found.RowFilter = "Index =  '" & tmp & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Order_Base")
            result = var.ToString

        Else

            result = ""

        End If

        Return result

    End Function

    ''' <summary>
    ''' Unlike the string-returning lookups, this returns an Integer and uses -1 for "not found".
    ''' Order_Base is placed in the filter unquoted, as a number: "Order_Base = 12 ".
    ''' </summary>
    Function Find_IndexTeam_With_Order_Base(ByVal Order_Base As Integer) As Integer

        Dim result As Integer

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        Found.RowFilter = "Order_Base = " & Order_Base & " "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("Index")
            result = var

        Else

            result = -1

        End If

        Return result

    End Function

    ''' <summary>
    ''' Returns the ID of the team whose TeamAbrev matches, or -1.
    ''' </summary>
    Function Find_ID_Team_By_Abrev(ByVal Abrev As String) As Integer

        Dim result As Integer

        Dim Found As New DataView
        Found.Table = Parametres_Generaux.Main_Form.Table_Teams_2013
        ' Single quotes are doubled so an abbreviation containing one stays inside the quoted
        ' literal: O'N becomes 'O''N'.
        Found.RowFilter = "TeamAbrev =  '" & Replace(Abrev, "'", "''") & "' "

        If Found.Count <> 0 Then

            Dim var As Integer = Found(0)("ID")
            result = var

        Else

            result = -1

        End If

        Return result

    End Function

    ''' <summary>
    ''' VB's Mod keeps the sign of the dividend: -4 Mod 2 = 0 gives True, while -3 Mod 2 = -1 gives
    ''' False, so odd negatives are also reported as not even.
    ''' </summary>
    Function EstPair(ByVal n As Long) As Boolean
        Return n Mod 2 = 0
    End Function

    ''' <summary>
    ''' A parameterised property over a byte buffer: Get reads the 16-bit version number and turns
    ''' it into text, and Set writes the number for a given text into the same buffer in place.
    ''' </summary>
    Public Property Get_Version_File(ByVal source As Byte()) As String
        Get
            Dim versionUsed As String = ""
            ' Reads the two bytes at offsets 396 and 397 as a little-endian UInt16; a buffer
            ' shorter than 398 bytes makes BitConverter throw.
            Dim numVersion As UInt16 = BitConverter.ToUInt16(source, 396)
            If numVersion = 0 Then
                versionUsed = "0.00"
            ElseIf numVersion = 100 Then
                versionUsed = "1.00"
            ElseIf numVersion = 200 Then
                versionUsed = "2.00"
            ElseIf numVersion = 300 Then
                versionUsed = "3.00"
            ElseIf numVersion = 400 Then
                versionUsed = "4.00"
            End If
            ' Any stored number other than 0, 100, 200, 300 or 400 leaves versionUsed as "" and
            ' that is what is returned.
            Return versionUsed
        End Get
        Set(ByVal value As String)
            ' Text outside the five known values matches no Case, so the buffer is left unchanged.
            Dim valeurUsed As String = value
            Select Case valeurUsed
                Case "0.00"
                    ' GetBytes of an Integer yields four little-endian bytes and only the first
                    ' two are copied, so the low 16 bits are written at offset 396; for example
                    ' 300 (hex 012C) becomes the bytes 2C 01.
                    Buffer.BlockCopy(BitConverter.GetBytes(0), 0, source, 396, 2)
                Case "1.00"
                    Buffer.BlockCopy(BitConverter.GetBytes(100), 0, source, 396, 2)
                Case "2.00"
                    Buffer.BlockCopy(BitConverter.GetBytes(200), 0, source, 396, 2)
                Case "3.00"
                    Buffer.BlockCopy(BitConverter.GetBytes(300), 0, source, 396, 2)
                Case "4.00"
                    Buffer.BlockCopy(BitConverter.GetBytes(400), 0, source, 396, 2)
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Returns the file's FileVersion string from its version resource, or "None" when ExistFile
    ''' reports that the file is not there.
    ''' </summary>
    Function Get_Version_EXE(ByVal filename As String) As String
        Dim versioninfo As FileVersionInfo
        Dim version As String
        If ExistFile(filename) Then
            versioninfo = FileVersionInfo.GetVersionInfo(filename)
            version = versioninfo.FileVersion

            ' Side effect: a successful lookup also records this file as Path_PES_EXE, so later
            ' code uses the executable whose version was last read.
            Path_PES_EXE = filename

            Return version
        Else
            version = "None"
            Return version
        End If

    End Function
    ''' <summary>
    ''' Resets the four formation work tables on Main_Form to 32 blank rows each, so code that fills
    ''' them by slot always finds rows with IDLigne 0 to 31.
    ''' </summary>
    Public Sub Remplir_Tables_Formations()

        Parametres_Generaux.Main_Form.TableFormationTmp_2013.Clear()
        Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Clear()
        Parametres_Generaux.Main_Form.TableFormationTmp2_2013.Clear()

        Parametres_Generaux.Main_Form.TableFormationListPlayer_2013.Clear()

        ' IDLigne holds the loop counter, numbering the slots 0 to 31; every other column gets a
        ' neutral value, either "" for text or 0 for numbers.
        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationTmp_2013.NewRow
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX_PT1") = 0
            Arow("PlayerPositionY_PT1") = 0
            Arow("PlayerPosition_PT1") = 0
            Arow("PlayerPositionX_PT2") = 0
            Arow("PlayerPositionY_PT2") = 0
            Arow("PlayerPosition_PT2") = 0
            Arow("PlayerPositionX_PT3") = 0
            Arow("PlayerPositionY_PT3") = 0
            Arow("PlayerPosition_PT3") = 0
            Arow("PlayerPositionX_PT4") = 0
            Arow("PlayerPositionY_PT4") = 0
            Arow("PlayerPosition_PT4") = 0
            Arow("RelinkID") = ""
            Arow("ActivCL") = ""
            Parametres_Generaux.Main_Form.TableFormationTmp_2013.Rows.Add(Arow)

        Next i

        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationTmp1_2013.NewRow
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("Tactical_Assistance_Down") = 0
            Arow("Tactical_Assistance_Up") = 0
            Arow("Tactical_Assistance_Left") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0

            Parametres_Generaux.Main_Form.TableFormationTmp1_2013.Rows.Add(Arow)

        Next i

        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationTmp2_2013.NewRow
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("Tactical_Assistance_Down") = 0
            Arow("Tactical_Assistance_Up") = 0
            Arow("Tactical_Assistance_Left") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0

            Parametres_Generaux.Main_Form.TableFormationTmp2_2013.Rows.Add(Arow)

        Next i

        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationListPlayer_2013.NewRow
            Arow("IDJoueur") = 0
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Parametres_Generaux.Main_Form.TableFormationListPlayer_2013.Rows.Add(Arow)

        Next i

    End Sub

    ''' <summary>
    ''' Resets the formation tables for the older format. TableFormationTmp_OF2 and
    ''' TableFormationListPlayer_OF2 are cleared and refilled with 32 rows. The import, OF1 and show
    ''' tables further down get 32 rows appended without being cleared.
    ''' </summary>
    Public Sub Remplir_Tables_Formations_OF2010()

        Parametres_Generaux.Main_Form.TableFormationTmp_OF2.Clear()
        Parametres_Generaux.Main_Form.TableFormationListPlayer_OF2.Clear()

        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationListPlayer_OF2.NewRow
            Arow("IDJoueur") = 0
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Parametres_Generaux.Main_Form.TableFormationListPlayer_OF2.Rows.Add(Arow)

        Next i


        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationTmp_OF2.NewRow
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            ' These two columns start at 255 rather than 0, unlike the other numeric columns.
            Arow("JoueurMontantAttaque2") = 255
            Arow("JoueurMontantAttaque3") = 255
            Arow("RelinkID") = ""
            Arow("ActivCL") = ""
            Arow("PlayerSupport") = 0
            Arow("SupportRange") = 0
            Arow("PositionSwitch") = 0
            Arow("AttackingStyle") = 0
            Arow("Pressing") = 0
            Arow("DefensiveLine") = 0
            Arow("Compactness") = 0
            Arow("DefensiveStrategy") = 0
            Arow("PlayerSupportPA") = 0
            Arow("SupportRangePA") = 0
            Arow("PositionSwitchPA") = 0
            Arow("AttackingStylePA") = 0
            Arow("PressingPA") = 0
            Arow("DefensiveLinePA") = 0
            Arow("CompactnessPA") = 0
            Arow("DefensiveStrategyPA") = 0
            Arow("PlayerSupportPB") = 0
            Arow("SupportRangePB") = 0
            Arow("PositionSwitchPB") = 0
            Arow("AttackingStylePB") = 0
            Arow("PressingPB") = 0
            Arow("DefensiveLinePB") = 0
            Arow("CompactnessPB") = 0
            Arow("DefensiveStrategyPB") = 0
            Parametres_Generaux.Main_Form.TableFormationTmp_OF2.Rows.Add(Arow)

        Next i

        ' TableFormationTMPImport_OF2 is not cleared in this routine, so each call appends another
        ' 32 rows to it; the same holds for TableFormationTmpOF1 and TableShowOF2 below.
        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationTMPImport_OF2.NewRow
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            Arow("JoueurMontantAttaque2") = 255
            Arow("JoueurMontantAttaque3") = 255
            ' In the import table RelinkID and ActivCL get 0, whereas TableFormationTmp_OF2 gets
            ' "" for the same columns.
            Arow("RelinkID") = 0
            Arow("ActivCL") = 0
            Parametres_Generaux.Main_Form.TableFormationTMPImport_OF2.Rows.Add(Arow)

        Next i

        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableFormationTmpOF1.NewRow
            Arow("Nom") = ""
            Arow("N°") = 0
            Arow("Index") = 0
            Arow("IDJoueur") = 0
            Arow("IDLigne") = i
            Arow("PositionEnre") = ""
            Arow("PlayerPositionX") = 0
            Arow("PlayerPositionY") = 0
            Arow("PlayerPosition") = 0
            Arow("AttackArrow") = 0
            Arow("Defence") = 0
            Arow("Marking") = 0
            Arow("FKL") = 0
            Arow("FKS") = 0
            Arow("FK2") = 0
            Arow("CKL") = 0
            Arow("CKR") = 0
            Arow("Pen") = 0
            Arow("Cap") = 0
            Arow("GamePlanB") = 0
            Arow("GamePlanA") = 0
            Arow("GamePlanY") = 0
            Arow("GamePlanX") = 0
            Arow("OverlapCB") = 0
            Arow("JoueurMontantAttaque") = 0
            Arow("ModifierPlanJeu") = 0
            Arow("ChgtAD") = 0
            Arow("LigneArriereN") = 0
            Arow("HorsJeuN") = 0
            Arow("PlayerPositionXPA") = 0
            Arow("PlayerPositionYPA") = 0
            Arow("PlayerPositionPA") = 0
            Arow("AttackArrowPA") = 0
            Arow("DefencePA") = 0
            Arow("MarkingPA") = 0
            Arow("PlayerPositionXPB") = 0
            Arow("PlayerPositionYPB") = 0
            Arow("PlayerPositionPB") = 0
            Arow("AttackArrowPB") = 0
            Arow("DefencePB") = 0
            Arow("MarkingPB") = 0
            Arow("LigneArriereA") = 0
            Arow("HorsJeuA") = 0
            Arow("LigneArriereB") = 0
            Arow("HorsJeuB") = 0
            Parametres_Generaux.Main_Form.TableFormationTmpOF1.Rows.Add(Arow)

        Next i

        For i As Integer = 0 To 31 Step 1

            Arow = Parametres_Generaux.Main_Form.TableShowOF2.NewRow
            Arow("Nom") = ""
            Arow("IDJoueur") = 0
            Arow("Index") = 0
            Arow("N°") = 0
            Arow("IDLigne") = i
            Parametres_Generaux.Main_Form.TableShowOF2.Rows.Add(Arow)

        Next i

    End Sub

    ''' <summary>
    ''' Turns a 16-bit color given as decimal text into six-digit RGB hex text. It writes the number
    ''' in binary, cuts three 5-bit fields from fixed character positions, and scales each field
    ''' from 0–31 to 0–255. Example: "65535" becomes hex FFFF, sixteen 1s in binary, each field
    ''' "11111" is 31, 31/31*255 = 255, "FF", so the result is "FFFFFF".
    ''' </summary>
    Public Function Convert_Color_To_Hex(ByRef Color1 As String) As String
        ' Variable Déclaration.
        Dim strR, strB As String
        Dim IntB As Integer
        ' Hex takes the numeric value of the string argument, so "65535" gives "FFFF".
        Dim Byte_Result As String = Hex(Color1)
        Dim hexa_to_bin As String
        ' Convert To BINARY.
        hexa_to_bin = HexToBin(Byte_Result)
        ' SHADE BLUE.
        strB = Mid(hexa_to_bin, 2, 5)
        ' Characters 7 to 11 form the middle 5-bit field. The fields line up with the bits only
        ' when the binary text is 16 characters long, that is when the top bit is set, because
        ' HexToBin drops leading zeros.
        Dim strG As String = Mid(hexa_to_bin, 7, 5)
        ' SHADE RED.
        strR = Mid(hexa_to_bin, 12, 5)

        'SET DECIMAL value.
        IntB = BinToDec(strB)

        Dim valGreen As Integer = BinToDec(strG)
        ' SET DECIMAL value.
        Dim valRed As Integer = BinToDec(strR)

        ' Assigning the Double to an Integer rounds to the nearest value: a field "10000" is 16,
        ' 16/31*255 = 131.6, which becomes 132 and later hex "84".
        Dim C As Integer = (((IntB) / 31) * 255)
        Dim c1 As Integer = (((valGreen) / 31) * 255)
        Dim c2 As Integer = (((valRed) / 31) * 255)
        ' ----------------------------------------------------------------------------
        ' CONVERT VALUES TO HEXADECIMAL - ( as STRING ) - .
        Dim GreenC, RedC, BlueC As String
        ' Zero is padded to "00" here. A non-zero scaled value below 16, such as 8, comes back
        ' from DecToHex as the single digit "8".
        If c2 = 0 Then
            RedC = "00"
        Else
            RedC = DecToHex(c2)
        End If
        If c1 = 0 Then
            GreenC = "00"
        Else
            GreenC = DecToHex(c1)
        End If
        If C = 0 Then
            BlueC = "00"
        Else
            BlueC = DecToHex(C)
        End If
        ' The output puts the lowest field (red) first, then green, then the highest (blue).
        Return RedC & GreenC & BlueC
    End Function
    ''' <summary>
    ''' Reads the game's install folder from the HKLM registry key named in
    ''' Parametres_Generaux.PES_Key_Registry. When the key is missing it shows an error box and
    ''' returns "".
    ''' </summary>
    Public Function Find_PES() As String

        Dim PES_Dir As String = ""

        Dim rkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(Parametres_Generaux.PES_Key_Registry)

        If rkey Is Nothing Then
            MessageBox.Show(Original_Game_Version & " is not installed on this PC !", "PEES Info", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            ' Path is the installdir value of the key; an empty value leaves PES_Dir as "".
            Dim Path As String = rkey.GetValue("installdir").ToString

            If Path <> "" Then
                PES_Dir = Path
            End If
        End If

        Return PES_Dir
    End Function
    ''' <summary>
    ''' Builds the binary text by repeated division by 2, prepending each remainder: 5 gives
    ''' remainders 1, 0, 1 and the result "101". The Do loop runs at least once, so 0 gives "0".
    ''' </summary>
    Public Function DecToBin(ByVal DecVal As Long) As String
        Dim Quotient As Long
        Dim Wk As String = ""
        Quotient = DecVal
        Do
            Wk = CStr(Quotient Mod 2) & Wk
            Quotient = Quotient \ 2
        Loop Until Quotient <= 0
        DecToBin = Wk
    End Function
    ''' <summary>
    ''' Goes through a Double: hex text to number with HexToDec, then number to binary text with
    ''' DecToBin, so the result has no leading zeros ("0F" gives "1111").
    ''' </summary>
    Public Function HexToBin(ByVal HexVal As String) As String
        HexToBin = DecToBin(HexToDec(HexVal))
    End Function
    ''' <summary>
    ''' Reads the binary text left to right, doubling the running total and adding each digit:
    ''' "1011" gives ((1*2+0)*2+1)*2+1 = 11. The digit is a one-character string that VB converts to
    ''' a number for the addition.
    ''' </summary>
    Public Function BinToDec(ByVal Bin As String) As Double
        Dim i As Double
        Dim CountValue As Double
        For i = 1 To Len(Bin)
            CountValue = CountValue * 2.0 + Mid(Bin, i, 1)
        Next i
        BinToDec = CountValue
    End Function
    ''' <summary>
    ''' Accumulates base 16 left to right: "1F" gives 1*16 + 15 = 31.
    ''' </summary>
    Public Function HexToDec(ByVal HexVal As String) As Double
        Dim i As Double
        Dim tmpHexVal As String, wk As Double
        Dim CountValue As Double
        For i = 1 To Len(HexVal)
            tmpHexVal = Mid(HexVal, i, 1)
            ' Compares one-character strings, so "0" to "9" is a text range check.
            If tmpHexVal >= CStr(0) AndAlso tmpHexVal <= CStr(9) Then
                wk = Mid(HexVal, i, 1)
            Else
                ' Letters are mapped through their character code minus 55, so "A" (65) gives 10
                ' and "F" (70) gives 15. This holds for uppercase only; a lowercase "a" (97) gives
                ' 42.
                wk = Asc(Mid(HexVal, i, 1)) - 55
            End If
            CountValue = CountValue * 16.0 + wk
        Next i
        HexToDec = CountValue
    End Function
    ''' <summary>
    ''' Builds uppercase hex text by repeated division by 16 with no padding: 255 gives remainders
    ''' 15 and 15, so "FF"; 0 gives "0".
    ''' </summary>
    Public Function DecToHex(ByVal DecVal As Double) As String
        Dim Quotient As Double
        Dim Surplus As Double, Wk As String
        Dim wkHex As String
        wkHex = ""
        Quotient = DecVal
        If Quotient = 0 Then
            wkHex = "0"
        Else
            Do
                Surplus = Quotient Mod 16.0
                Select Case Surplus
                    Case 0 To 9
                        Wk = CStr(Surplus)
                    Case Else
                        ' Remainders from 10 to 15 become Chr(65) to Chr(70), the letters "A" to
                        ' "F".
                        Wk = Chr(55.0 + Surplus)
                End Select
                wkHex = Wk & wkHex
                ' Int floors the quotient so the loop ends once the value drops below 1.
                Quotient = Int(Quotient / 16.0)
            Loop Until Quotient <= 0
        End If
        DecToHex = wkHex
    End Function
    ''' <summary>
    ''' Goes through a Double: "11111111" gives 255 and then "FF".
    ''' </summary>
    Public Function BinToHex(ByVal Bin As String) As String
        BinToHex = DecToHex(BinToDec(Bin))
    End Function

    ''' <summary>
    ''' The "&amp;H" prefix makes Val read the text as hexadecimal, and the trailing "&amp;" marks
    ''' it as a Long literal: "1F" gives 31.
    ''' </summary>
    Public Function HexaToDec(ByVal ValHex As String) As Integer

        HexaToDec = Val("&H" & ValHex & "&")

    End Function

    ''' <summary>
    ''' Hex of a UInt32 gives uppercase digits with no leading zeros, so 255 gives "FF".
    ''' </summary>
    Public Function DecToHexa(ByVal ValDec As UInt32) As String

        DecToHexa = Hex(ValDec)

    End Function

    ''' <summary>
    ''' Writes the number as four little-endian bytes in hex text, as two two-byte groups separated
    ''' by a space, which is how a 32-bit ID appears in a hex view of the file. The hex digits are
    ''' built as in DecToHex and then reordered by their count. Zero returns just "0".
    ''' </summary>
    Public Function DecToHex_Player_ID(ByVal DecVal As Double) As String
        Dim Quotient As Double
        Dim Surplus As Double, Wk As String
        Dim wkHex As String
        wkHex = ""
        Quotient = DecVal
        If Quotient = 0 Then
            wkHex = "0"

        Else
            Do
                Surplus = Quotient Mod 16.0
                Select Case Surplus
                    Case 0 To 9
                        Wk = CStr(Surplus)
                    Case Else
                        Wk = Chr(55.0 + Surplus)
                End Select
                wkHex = Wk & wkHex
                Quotient = Int(Quotient / 16.0)
            Loop Until Quotient <= 0

            Dim length As Integer
            length = wkHex.Length
            ' Worked cases: 10 ("A") gives "0A00 0000"; 427 ("1AB") gives "AB01 0000"; 74565
            ' ("12345") gives "4523 0100"; hex "12345678" gives "7856 3412".
            Select Case wkHex.Length

                Case 0
                    wkHex = "0"

                Case 1
                    wkHex = "0" & wkHex & "00 0000"

                Case 2
                    wkHex = wkHex & "00 0000"

                Case 3
                    Dim val1 As String = Mid(wkHex, 1, 1)
                    Dim val2 As String = Mid(wkHex, 2, 2)
                    ' For an odd digit count the leading single digit gets a "0" in front to make
                    ' a full byte before it moves to the end.
                    wkHex = val2 + "0" + val1 + " 0000"
                Case 4
                    Dim val1 As String = Mid(wkHex, 1, 2)
                    Dim val2 As String = Mid(wkHex, 3, 2)
                    wkHex = val2 + val1 + " 0000"

                Case 5
                    Dim val1 As String = Mid(wkHex, 1, 1)
                    Dim val2 As String = Mid(wkHex, 2, 2)
                    Dim val3 As String = Mid(wkHex, 4, 2)
                    wkHex = val3 + val2 + " 0" + val1 + "00"

                Case 6
                    Dim val1 As String = Mid(wkHex, 1, 2)
                    Dim val2 As String = Mid(wkHex, 3, 2)
                    Dim val3 As String = Mid(wkHex, 5, 2)
                    wkHex = val3 + val2 + " " + val1 + "00"

                Case 7
                    Dim val1 As String = Mid(wkHex, 1, 1)
                    Dim val2 As String = Mid(wkHex, 2, 2)
                    Dim val3 As String = Mid(wkHex, 4, 2)
                    Dim val4 As String = Mid(wkHex, 6, 2)
                    wkHex = val4 + val3 + " " + val2 + " 0" + val1
                Case 8
                    Dim val1 As String = Mid(wkHex, 1, 2)
                    Dim val2 As String = Mid(wkHex, 3, 2)
                    Dim val3 As String = Mid(wkHex, 5, 2)
                    Dim val4 As String = Mid(wkHex, 7, 2)
                    wkHex = val4 + val3 + " " + val2 + val1

            End Select
        End If

        DecToHex_Player_ID = wkHex
    End Function

    ''' <summary>
    ''' The 16-bit counterpart of DecToHex_Player_ID: two little-endian bytes with no space. For
    ''' example 300 ("12C") gives "2C01" and 10 gives "0A00". Text longer than four digits matches
    ''' no Case and is returned in its plain, unreordered order.
    ''' </summary>
    Public Function DecToHex_Team_ID(ByVal DecVal As Double) As String
        Dim Quotient As Double
        Dim Surplus As Double, Wk As String
        Dim wkHex As String
        wkHex = ""
        Quotient = DecVal
        If Quotient = 0 Then
            wkHex = "0"

        Else
            Do
                Surplus = Quotient Mod 16.0
                Select Case Surplus
                    Case 0 To 9
                        Wk = CStr(Surplus)
                    Case Else
                        Wk = Chr(55.0 + Surplus)
                End Select
                wkHex = Wk & wkHex
                Quotient = Int(Quotient / 16.0)
            Loop Until Quotient <= 0

            Dim length As Integer
            length = wkHex.Length
            Select Case wkHex.Length

                Case 0
                    wkHex = "0"

                Case 1
                    wkHex = "0" & wkHex & "00"

                Case 2
                    wkHex = wkHex & "00"

                Case 3
                    Dim val1 As String = Mid(wkHex, 1, 1)
                    Dim val2 As String = Mid(wkHex, 2, 2)
                    wkHex = val2 + "0" + val1
                Case 4
                    Dim val1 As String = Mid(wkHex, 1, 2)
                    Dim val2 As String = Mid(wkHex, 3, 2)
                    wkHex = val2 + val1

            End Select
        End If

        DecToHex_Team_ID = wkHex
    End Function

    ''' <summary>
    ''' Declares the gdi32 AddFontResource call, which registers the fonts in a font file with the
    ''' system and returns how many fonts were added (0 on failure).
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="AddFontResource")>
    Public Function AddFontResource(ByVal lpFileName As String) As Integer
    End Function

    ''' <summary>
    ''' Declares user32 SendMessage with every handle and parameter passed as a 32-bit Integer.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Public Function SendMessage(ByVal hWnd As Integer, ByVal Msg As UInteger, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' Declares the Win32 WriteProfileString, which writes a key to the system's win.ini rather
    ''' than to a named INI file; SetLastError lets Marshal.GetLastWin32Error report the cause of a
    ''' failure.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="WriteProfileString", SetLastError:=True)>
    Public Function WriteProfileString(ByVal lpszSection As String, ByVal lpszKeyName As String, ByVal lpszString As String) As Integer
    End Function

    ''' <summary>
    ''' The ANSI form of the call. The caller allocates the IntPtr buffer and gives its size in
    ''' characters. On success the section's key=value lines come back separated by null characters
    ''' and the return value is the number of characters copied.
    ''' </summary>
    Public Declare Function GetPrivateProfileSection Lib "kernel32.dll" Alias "GetPrivateProfileSectionA" (ByVal lpAppName As String,
                                                                                                        ByVal lpReturnedBuffer As IntPtr,
                                                                                                        ByVal nSize As Integer,
                                                                                                        ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Fills the caller's unmanaged buffer with every section name in the file, each ending with a
    ''' null character.
    ''' </summary>
    Public Declare Function GetPrivateProfileSectionNames Lib "kernel32.dll" Alias "GetPrivateProfileSectionNamesA" (ByVal lpszReturnBuffer As IntPtr,
                                                                                                                  ByVal nSize As Integer,
                                                                                                                  ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Replaces a whole section with lpString, whose key=value pairs are separated by null
    ''' characters.
    ''' </summary>
    Public Declare Function WritePrivateProfileSection Lib "kernel32.dll" Alias "WritePrivateProfileSectionA" (ByVal lpAppName As String,
                                                                                                            ByVal lpString As String,
                                                                                                            ByVal lpFileName As String) As Long

    ''' <summary>
    ''' Declares the ANSI GetPrivateProfileInt, which returns the key read as a number, or nDefault
    ''' when the key is missing.
    ''' </summary>
    Public Declare Function GetPrivateProfileInt Lib "Kernel32" Alias "GetPrivateProfileIntA" (ByVal lpApplicationName As String,
                                                                                            ByVal lpKeyName As String,
                                                                                            ByVal nDefault As Long,
                                                                                            ByVal lpFileName As String) As Long

    ' GetPrivateProfileString, GetPrivateProfileString2 and WritePrivateProfileString, which read and write
    ' the INI files below, are those of the managed PrivateProfile module (stubs).

    Public Function LireINI(ByVal pEntete As String,
                            ByVal pVariable As String,
                            ByVal pFichier As String) As String

        ' Reads one key from an INI file. If Dir finds no file it shows a message box and returns
        ' "". Otherwise the value goes into a 255-space buffer, and "Error" is passed as the
        ' default text for a missing key.
        Dim res As String = ""

        '        Ckeck File
        '-------------------
        If Dir(pFichier) = "" Then
            ' This variant tells the user with a blocking message box; LireINI4 writes to the log
            ' instead.
            MsgBox("Fichier introuvable")
            Return res
        End If

        '          Ckeck Entete ou Variable
        '--------------------------------------------
        Dim Chaine As String = Space(255)
        ' The buffer has to be pre-filled with 255 characters because the read call writes into
        ' the existing string rather than returning a new one.
        Dim Entier As Long = GetPrivateProfileString(pEntete, pVariable, "Error", Chaine, 255, pFichier)
        ' Left keeps as many characters as the count the read call returned, dropping the unused
        ' padding spaces.
        res = Left(Chaine, Entier)


        '          Return Result
        '-------------------------------
        LireINI = res
    End Function

    Public Function LireINI_UTF(ByVal pEntete As String,
                        ByVal pVariable As String,
                        ByVal pFichier As String) As String

        ' Same steps as LireINI but reads through GetPrivateProfileString2, with "Error" as the
        ' default text.
        Dim res As String = ""

        '        Ckeck File
        '-------------------
        If Dir(pFichier) = "" Then
            MsgBox("Fichier introuvable")
            Return res
        End If

        '          Ckeck Entete ou Variable
        '--------------------------------------------
        Dim Chaine As String = Space(255)
        Dim Entier As Long = GetPrivateProfileString2(pEntete, pVariable, "Error", Chaine, 255, pFichier)
        res = Left(Chaine, Entier)


        '          Return Result
        '-------------------------------
        LireINI_UTF = res
    End Function

    Public Function LireINI2(ByVal pEntete As String,
                            ByVal pVariable As String,
                            ByVal pFichier As String) As String

        ' Same as LireINI but the default text for a missing key is "FALSE", so a missing flag
        ' reads as false.
        Dim res As String = ""

        '        Ckeck File
        '-------------------
        If Dir(pFichier) = "" Then
            MsgBox("Fichier introuvable")
            Return res
        End If

        '          Ckeck Entete ou Variable
        '--------------------------------------------
        Dim Chaine As String = Space(255)
        Dim Entier As Long = GetPrivateProfileString(pEntete, pVariable, "FALSE", Chaine, 255, pFichier)
        res = Left(Chaine, Entier)


        '          Return Result
        '-------------------------------
        LireINI2 = res
    End Function

    Public Function LireINI3(ByVal pEntete As String,
                            ByVal pVariable As String,
                            ByVal pFichier As String) As String

        ' Same as LireINI with "No callname" as the default text.
        Dim res As String = ""

        '        Ckeck File
        '-------------------
        If Dir(pFichier) = "" Then
            MsgBox("Fichier introuvable")
            Return res
        End If

        '          Ckeck Entete ou Variable
        '--------------------------------------------
        Dim Chaine As String = Space(255)
        Dim Entier As Long = GetPrivateProfileString(pEntete, pVariable, "No callname", Chaine, 255, pFichier)
        res = Left(Chaine, Entier)

        '          Return Result
        '-------------------------------
        LireINI3 = res
    End Function

    Public Function LireINI4(ByVal pEntete As String,
                            ByVal pVariable As String,
                            ByVal pFichier As String) As String

        ' Same as LireINI with an empty default. A missing file is reported through MyLog at error
        ' level instead of a message box, and the result is "".
        Dim res As String = ""

        '        Ckeck File
        '-------------------
        If Dir(pFichier) = "" Then
            ' Logs without a message box, so a missing file does not stop the user with a dialog.
            MyLog.Write("File doesn't exist or not finded", cLog.LEVEL._ERROR)
            Return res
        End If

        '          Ckeck Entete ou Variable
        '--------------------------------------------
        Dim Chaine As String = Space(255)
        Dim Entier As Long = GetPrivateProfileString(pEntete, pVariable, "", Chaine, 255, pFichier)
        res = Left(Chaine, Entier)

        '          Return Result
        '-------------------------------
        LireINI4 = res
    End Function


    Public Function LireINI5(ByVal pEntete As String,
                        ByVal pVariable As String,
                        ByVal pFichier As String) As String

        ' Same as LireINI with "0" as the default, so a missing numeric key reads as zero.
        Dim res As String = ""

        '        Ckeck File
        '-------------------
        If Dir(pFichier) = "" Then
            MsgBox("Fichier introuvable")
            Return res
        End If

        '          Ckeck Entete ou Variable
        '--------------------------------------------
        Dim Chaine As String = Space(255)
        Dim Entier As Long = GetPrivateProfileString(pEntete, pVariable, "0", Chaine, 255, pFichier)
        res = Left(Chaine, Entier)

        '          Return Result
        '-------------------------------
        LireINI5 = res
    End Function
    '-----------------------------------------------
    ' FONCTION DE LECTURE D'UNE CLE D'UN FICHIER INI
    '-----------------------------------------------    
    Function Get_Private_Profile_String(ByVal cAppName As String,
                                        ByVal cKeyName As String,
                                        ByVal cKeyDefault As String,
                                        ByRef cKeyValue As String,
                                        ByVal cProfName As String) As Integer

        ' Returns the count from the read call and passes the value back through the ByRef
        ' cKeyValue, trimmed of surrounding spaces.
        Dim nStrSize As Integer

        ' An empty key name switches to a larger 1025-character buffer and passes empty key and
        ' default strings, so a reading of the whole section has room.
        If cKeyName = "" Then
            cKeyValue = Space(1024 + 1)
            nStrSize = GetPrivateProfileString(cAppName, "", "", cKeyValue, 1024, cProfName)
        Else
            cKeyValue = Space(255)
            nStrSize = GetPrivateProfileString(cAppName, cKeyName, cKeyDefault, cKeyValue, 255, cProfName)
        End If

        ' Trim removes the leftover padding spaces from the pre-filled buffer; it does not remove
        ' any null characters in the result.
        cKeyValue = Trim(cKeyValue)
        Get_Private_Profile_String = nStrSize

    End Function

    '--------------------------------------------
    ' FONCTION D'ECRITURE D'UNE CLE D'UN FICHIER INI
    '--------------------------------------------

    Public Function EcrireINI(ByVal File As String,
                              ByVal Section As String,
                              ByVal Cle As String,
                              ByVal Valeur As String) As Boolean
        ' The arguments arrive in the order file, section, key, value but are passed on as
        ' section, key, value, file. A non-zero result counts as success.
        EcrireINI = WritePrivateProfileString(Section, Cle, Valeur, File) <> 0
    End Function

    ''' <summary>
    ''' Reads every row of one worksheet into Parametres_Generaux.Main_Form.TableXls, one column per sheet column in sheet
    ''' order.
    ''' </summary>
    Public Function excelToTable(ByVal xlsFile As String, ByVal xlsSheet As String) As DataTable

        ' Needs the Jet 4.0 OLE DB provider, which reads Excel 97–2003 .xls workbooks ("Excel
        ' 8.0").
        Dim colToAdd As DataColumn
        Dim rowToAdd As DataRow = Nothing
        Dim schemaTable As DataTable
        Dim schemaRow As DataRow

        connectionXLS = New OleDbConnection()
        commandXLS = New OleDbCommand()
        ' The file path is concatenated straight into the connection string.
        connectionXLS.ConnectionString = "Data Source=" + xlsFile + "; Provider=Microsoft.Jet.OLEDB.4.0;Extended Properties=Excel 8.0;"

        commandXLS.Connection = connectionXLS
        commandXLS.CommandType = CommandType.Text
        ' Jet addresses a worksheet as [Name$]. Any "]" is removed from the name first so it
        ' cannot close the brackets early.
        commandXLS.CommandText = "select * from [" + Replace(xlsSheet, "]", "") + "$];"
        connectionXLS.Open()
        readerRequete = commandXLS.ExecuteReader()
        schemaTable = readerRequete.GetSchemaTable

        Dim i As Integer = 0
        Do While (i < schemaTable.Rows.Count)
            schemaRow = schemaTable.Rows(i)
            Dim colName As String = schemaRow("ColumnName").ToString
            colToAdd = New DataColumn(colName)
            ' Columns go into the shared Parametres_Generaux.Main_Form.TableXls, and Columns.Add throws on a name the
            ' table already holds, so it must not have these columns before the call. The returned
            ' table is that shared instance, not a copy.
            Parametres_Generaux.Main_Form.TableXls.Columns.Add(colToAdd)
            i = i + 1
        Loop
        Do While (readerRequete.Read())

            rowToAdd = Parametres_Generaux.Main_Form.TableXls.NewRow
            Dim j As Integer = 0
            Do While (j < readerRequete.FieldCount)
                ' Values are copied by column position, which matches because the columns were
                ' added in the schema's order just above.
                rowToAdd(j) = readerRequete(j)
                j = j + 1
            Loop
            Parametres_Generaux.Main_Form.TableXls.Rows.Add(rowToAdd)

        Loop
        ' The reader and connection are closed here on the normal path only; an exception earlier
        ' leaves them to the next call, which replaces them.
        readerRequete.Close()
        connectionXLS.Close()

        excelToTable = Parametres_Generaux.Main_Form.TableXls

    End Function

    ''' <summary>
    ''' Writes a DataTable to a new workbook through Excel automation: headers in bold in row 1,
    ''' data from row 2, then the sheet is renamed and saved as filename.
    ''' </summary>
    Public Sub TableToExcel(ByVal table As DataTable, ByVal filename As String, ByVal sheetname As String)

        Dim excelApplicationClass As New Excel.ApplicationClass

        With excelApplicationClass
            .Visible = False
            .DisplayAlerts = False
            .SheetsInNewWorkbook = 1
            .Workbooks.Add()
            .Worksheets(1).Select()
            Dim numberCol As Integer = 1


            'Headers of the datatable to the excelsheet
            For j As Integer = 0 To table.Columns.Count - 1
                .Cells(1, numberCol).value = table.Columns(j).ColumnName
                .Cells(1, numberCol).EntireRow.Font.Bold = True
                numberCol += 1
            Next

            'adding the datas in datatable
            Dim numberLgn As Integer = 2
            Dim numberColi As Integer = 1

            ' Fills column by column, m being the column and k the row, so cell (k+2, m+1) holds
            ' table.Rows(k)(m).
            For m As Integer = 0 To table.Columns.Count - 1
                numberLgn = 2
                For k As Integer = 0 To table.Rows.Count - 1
                    .Cells(numberLgn, numberColi).Value = table.Rows(k).ItemArray(m)
                    numberLgn += 1
                Next
                numberColi += 1
            Next

            ' The active cell is on the only sheet of the new workbook, so renaming its worksheet
            ' renames the sheet that gets saved.
            .ActiveCell.Worksheet.Name = sheetname
            CType(.ActiveCell.Worksheet, Excel._Worksheet).SaveAs(filename)
            .Quit()
        End With

        Dim ProcExcel As Process()
        ' GetProcessesByName matches every running process called Excel, not only the instance
        ' this routine started, and each one found is killed.
        ProcExcel = System.Diagnostics.Process.GetProcessesByName("Excel")

        For Each Proc As Process In ProcExcel
            Proc.Kill()
        Next

    End Sub
    ''' <summary>
    ''' Same output as TableToExcel but filled row by row, without bold headers, and with column
    ''' widths auto-fitted before saving.
    ''' </summary>
    Public Sub TableToExcel2(ByVal table As DataTable, ByVal filename As String, ByVal sheetname As String)

        Dim excelApplicationClass As New Excel.ApplicationClass
        ' Start Excel and get Application object.
        With excelApplicationClass
            .Visible = False
            .DisplayAlerts = False
            .SheetsInNewWorkbook = 1
            .Workbooks.Add()
            .Worksheets(1).Select()
        End With

        Dim m_app_Excel As Excel.ApplicationClass = excelApplicationClass

        ' Add table headers going cell by cell.
        Dim iColumn As Integer = 0
        Dim dataDT As System.Data.DataTable = table
        For Each column As System.Data.DataColumn In dataDT.Columns
            iColumn = iColumn + 1
            m_app_Excel.Cells.Item(1, iColumn) = column.ColumnName
        Next
        Dim iRow As Integer = 0
        ' Output all the data.
        For Each row As System.Data.DataRow In dataDT.Rows
            iRow = iRow + 1
            iColumn = 0
            For Each column As System.Data.DataColumn In dataDT.Columns
                iColumn = iColumn + 1
                ' iRow + 1 moves the data one row down, below the header row.
                m_app_Excel.Cells.Item(iRow + 1, iColumn) = row(column.ColumnName)
            Next
        Next
        ' Autofit columns.
        m_app_Excel.Columns.AutoFit()

        CType(m_app_Excel.ActiveCell.Worksheet, Excel._Worksheet).Name = sheetname
        CType(m_app_Excel.ActiveCell.Worksheet, Excel._Worksheet).SaveAs(filename)

        m_app_Excel.Quit()
        m_app_Excel = Nothing

        Dim ProcExcel As Process()
        ' As in TableToExcel, every process named Excel is killed after Quit, including any the
        ' user had open.
        ProcExcel = System.Diagnostics.Process.GetProcessesByName("Excel")

        For Each Proc As Process In ProcExcel
            Proc.Kill()
        Next
    End Sub

    ''' <summary>
    ''' Writes a header line of column names, then one line per row sorted ascending by
    ''' ColumnSorted. Values are joined with separator and written as plain ToString text with no
    ''' quoting or escaping.
    ''' </summary>
    Public Sub Export_Datatable_To_CSV(ByVal Dtable As DataTable, ByVal ColumnSorted As String, ByVal filename As String, ByVal separator As String, ByVal encoding As Encoding)

        ' Append is False, so an existing file is overwritten.
        Dim sw As New StreamWriter(filename, False, encoding)
        Dim columnheader As String = ""
        For i As Integer = 0 To Dtable.Columns.Count - 1

            columnheader += Dtable.Columns(i).ColumnName.ToString
            If i < Dtable.Columns.Count - 1 Then
                columnheader += separator

            End If

        Next
        sw.WriteLine(columnheader)
        Dim DvTable As New DataView(Dtable)
        ' Sorting goes through a DataView, so the source table's own row order is not changed.
        DvTable.Sort = ColumnSorted + " ASC"
        For j As Integer = 0 To DvTable.Count - 1
            Dim columnData As String = ""
            For k As Integer = 0 To Dtable.Columns.Count - 1
                ' DvTable.Item(j)(k) reads column k of the j-th row in sorted order; a DBNull
                ' value becomes "".
                columnData += DvTable.Item(j)(k).ToString

                If k < Dtable.Columns.Count - 1 Then
                    columnData += separator
                End If

            Next
            sw.WriteLine(columnData)

        Next

        sw.Close()

    End Sub
    ''' <summary>
    ''' Category        : Function
    ''' Subcategory     : Files & Folders
    ''' Description     : Read the specified System.IO.Stream into a byte array in memory
    ''' Required Import : System.IO
    ''' </summary>
    ''' <param name="stream">The stream to get the data from</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetStreamAsByteArray(ByVal stream As System.IO.Stream) As Byte()

        ' Reads the stream's whole Length as one block; a stream longer than Integer.MaxValue
        ' bytes makes Convert.ToInt32 throw.
        Dim streamLength As Integer = Convert.ToInt32(stream.Length)
        ' Read the file into a byte array; ReadBytes reads until it has them all
        Dim fileData As Byte() = New System.IO.BinaryReader(stream).ReadBytes(streamLength)
        ' The caller's stream is closed here, so it cannot be used after this call.
        stream.Close()

        Return fileData

    End Function
    ''' <summary>
    ''' Category        : Function
    ''' Subcategory     : Conversion
    ''' Description     : Convert the specified byte array into an image
    ''' Required Import : System.IO
    '''                   System.Drawing
    ''' </summary>
    ''' <param name="buff">The byte array to convert to an image</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function StreamToImage(ByVal buff As Byte()) As Image

        ' The MemoryStream is left open because Image.FromStream needs its stream for as long as
        ' the image is in use.
        Dim stream As New System.IO.MemoryStream(buff)
        Return Image.FromStream(stream)

    End Function

    Public Function GetVersion(ByVal Version As String) As String

        Dim ArrVersion() As String = Split(Version, ".")
        Return String.Format("{0:00000}{1:00000}{2:00000}{3:00000}", Int(ArrVersion(0)), Int(ArrVersion(1)), Int(ArrVersion(2)), Int(ArrVersion(3)))

    End Function

    ''' <summary>
    ''' Tests whether a key exists under HKEY_CLASSES_ROOT by opening it and reading its default
    ''' value.
    ''' </summary>
    Public Function bCleRegistreExiste(ByVal sCle As String) As Boolean

        Dim sContent As String
        Try
            Dim x As RegistryKey = Registry.ClassesRoot
            x = x.OpenSubKey(sCle)
            ' For a missing key OpenSubKey returns Nothing, so this call throws a
            ' NullReferenceException and the Catch returns False. A key that exists returns True
            ' even when its default value is empty.
            sContent = x.GetValue("")
            ' sCle exists - maybe content is checked
            Return True
        Catch
            ' sCle is missing
            sContent = ""
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Create DataTable options ( Like the DISTINCT TSQL Keyword)
    ''' </summary>
    ''' <param name="TableSource">DataTable Source</param>
    ''' <param name="TableRetour">DataTable retour</param>
    ''' <param name="NomChamps">ColumnName</param>
    ''' <returns>DataTable</returns>
    ''' <remarks></remarks>
    Public Function SelectDistinct(ByVal TableSource As DataTable, ByVal TableRetour As DataTable, ByVal NomChamps As String) As DataTable

        ' Emulates SELECT DISTINCT on one column. Rows are sorted by NomChamps and a row is copied
        ' into TableRetour when its value differs from the previous row's. Values A, A, B keep the
        ' first A row and the B row. The return value is the TableRetour passed in, not a new
        ' table.
        Dim LastValue As Object = Nothing
        For Each dr As DataRow In TableSource.Select("", NomChamps)
            ' The first row is always imported because LastValue starts as Nothing. A DBNull value
            ' is not Nothing, so it counts as an ordinary value.
            If LastValue Is Nothing OrElse Not (Object.Equals(LastValue, dr(NomChamps))) Then
                LastValue = dr(NomChamps)
                ' ImportRow copies the row's values into TableRetour, so TableRetour's columns
                ' should match the source's.
                TableRetour.ImportRow(dr)
            End If

        Next
        Return TableRetour
    End Function

    ''' <summary>
    ''' Returns the text after the last backslash: "C:\Games\PES" gives "PES", and a path ending in
    ''' "\" gives "".
    ''' </summary>
    Function GetFolderName(ByVal directory As String) As String
        'Description: Gets the lowest level folder name from a string containing a path.
        Dim strFolders() As String
        strFolders = Split(directory, "\")
        Return strFolders(strFolders.length - 1)
    End Function

    ''' <summary>
    ''' Writes one entry to the Windows event log under AppName, creating that event source first
    ''' when it does not exist yet. Returns True on success and False on any exception.
    ''' </summary>
    Public Function WriteToEventLog(ByVal Entry As String,
                          Optional ByVal AppName As String = "VB.NET Application",
                          Optional ByVal EventType As EventLogEntryType = EventLogEntryType.Information,
                          Optional ByVal LogName As String = "Application") As Boolean
        Dim objEventLog As New EventLog()

        Try
            'Register the App as an Event Source
            If Not EventLog.SourceExists(AppName) Then
                ' Creating an event source needs administrative rights, so on a limited account
                ' this throws and the function returns False.
                EventLog.CreateEventSource(AppName, LogName)
            End If

            objEventLog.Source = AppName

            'WriteEntry is overloaded; this is one
            'of 10 ways to call it
            objEventLog.WriteEntry(Entry, EventType)
            Return True

        Catch Ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' GetBytes writes no byte-order mark, so "AB" gives exactly the two bytes 41 42.
    ''' </summary>
    Public Function StrToByteArray(ByVal str As String) As Byte()
        Dim encoding As New System.Text.UTF8Encoding()
        Return encoding.GetBytes(str)
    End Function

    ''' <summary>
    ''' Computes the reflected CRC-32 (polynomial EDB88320, start value all ones, inverted at the
    ''' end) of everything from the stream's current position to its end, reading 4096 bytes at a
    ''' time. Returns uppercase hex text, or "" if anything throws.
    ''' </summary>
    Public Function GetCRC32(ByRef FS As System.IO.Stream) As String
        Try
            ' &HFFFFFFFF is the Integer -1, meaning all 32 bits set, which is the CRC-32 start
            ' value.
            Dim crcValue As Integer = &HFFFFFFFF
            Dim bytes(4096) As Byte
            Dim readSize As Integer = 4096
            Dim count As Integer = FS.Read(bytes, 0, readSize)

            Dim crcTable(256) As Integer
            Dim dwPolynomial As Integer = &HEDB88320
            Dim lngCount As Integer
            Dim i As Integer
            Dim dwCrc As Integer
            ' Build the CRC table.
            For lngCount = 0 To 255
                dwCrc = lngCount
                For i = 8 To 1 Step -1
                    If (dwCrc And &H1) Then
                        ' VB's \ on a negative Integer is an arithmetic shift. Clearing the low
                        ' bit first makes the division exact, and masking with 7FFFFFFF clears the
                        ' copied sign bit, so together they act as a logical shift right by one.
                        dwCrc = ((dwCrc And &HFFFFFFFE) \ &H2) And &H7FFFFFFF
                        dwCrc = dwCrc Xor dwPolynomial
                    Else
                        dwCrc = ((dwCrc And &HFFFFFFFE) \ &H2) And &H7FFFFFFF
                    End If
                Next
                crcTable(lngCount) = dwCrc
            Next


            While count > 0
                Dim j As Integer
                For j = 0 To count - 1


                    ' The table index is the low byte of the running CRC combined by XOR with the
                    ' next data byte, giving a value from 0 to 255.
                    Dim index As Integer = (crcValue And &HFF) Xor bytes(j)
                    ' The same trick as in the table loop: clearing the low 8 bits makes division
                    ' by 256 exact, and the mask clears the 8 sign-filled top bits.
                    crcValue = ((crcValue And &HFFFFFF00) \ &H100) And &HFFFFFF ' nasty shr 8 with vb :/
                    crcValue = crcValue Xor crcTable(index)

                Next
                count = FS.Read(bytes, 0, readSize)
            End While
            ' Not gives the final inversion. Hex drops leading zeros, so a CRC whose top hex digit
            ' is 0 comes back with fewer than eight characters.
            Return Hex(Not (crcValue))
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Writes into a save file the CRC-32 of its data, computed by GetCRC32 over everything after
    ''' the 416-byte header and stored little-endian in the header's first four bytes. It reads the
    ''' file from disk, so it runs after the file is written.
    ''' </summary>
    Public Sub make_crc(ByVal filename As String)
        Dim data As Byte() = System.IO.File.ReadAllBytes(filename)
        ' The MemoryStream covers just data(416) to the end, so the header itself is never
        ' included in the checksum. Convert.ToUInt32 with base 16 parses GetCRC32's text even when
        ' it is shorter than eight digits.
        Dim crc As UInteger = Convert.ToUInt32(GetCRC32(New System.IO.MemoryStream(data, 416, data.Length - 416)), 16)
        Buffer.BlockCopy(BitConverter.GetBytes(crc), 0, data, 0, 4)
        System.IO.File.WriteAllBytes(filename, data)
    End Sub


    ' Utility method that returns contents of CSV file in a DataTable.
    Public Function ReturnData(ByVal ColumnNames As Boolean,
                               ByVal filename As String,
                               ByVal separator As String,
                               ByVal encoding As Encoding) As DataTable
        ' Loads a delimited text file into a new DataTable whose columns come from getColumns.
        ' Every double quote is removed before each line is split on separator. Returns Nothing if
        ' any step throws.
        Dim returnTable As DataTable
        Dim sr As StreamReader
        Dim inputLine As String
        Dim columnString As String

        Try ' Open a new DataTable.
            returnTable = New DataTable()
            ' Build the DataTable columns from the column names.
            For Each columnString In getColumns(ColumnNames, filename, separator, encoding)
                returnTable.Columns.Add(columnString)
            Next

            ' Get data.
            sr = New StreamReader(filename, encoding)
            If ColumnNames Then
                ' Skip first line with column names.
                sr.ReadLine()
            End If
            inputLine = sr.ReadLine
            Do Until IsNothing(inputLine)
                ' Removing the quotes before splitting means a quoted field containing the
                ' separator is still split into two values.
                inputLine = inputLine.Replace("""", "")
                ' Rows.Add with the split array fills columns in order; a line with more values
                ' than there are columns throws, and the Catch returns Nothing for the whole file.
                returnTable.Rows.Add(inputLine.Split(separator))
                inputLine = sr.ReadLine
            Loop
            sr.Close()
            ' Return the filled DataTable.
            Return returnTable

        Catch ex As Exception
            ' An empty file makes getColumns return Nothing, the For Each over it throws, and this
            ' returns Nothing.
            Return Nothing
        End Try
    End Function

    ' Utility method that returns an array of column names.
    Public Function getColumns(ByVal ColumnNames As Boolean,
                               ByVal filename As String,
                               ByVal separator As String,
                               ByVal encoding As Encoding) As String()
        ' Reads just the first line of the file. It returns either that line split on separator,
        ' or generated names "column1", "column2", … with one name per value in that line.
        Dim returnArray As String()
        Dim sr As StreamReader
        Dim inputLine As String
        Dim columnString As String
        Dim inputArray As String()
        Dim counter As Integer
        Dim colCount As Integer

        Try ' Read one line from the CSV file to get column names.
            sr = New StreamReader(filename, encoding)
            inputLine = sr.ReadLine
            sr.Close()
            ' An empty file leaves inputLine as Nothing, so this Split throws and the function
            ' returns Nothing.
            inputArray = inputLine.Split(separator)

            If ColumnNames Then
                Return inputArray
            Else
                ' Just set column names to "column#".
                colCount = 1
                counter = 0
                ' The array is sized from the first line's value count: a first line of three
                ' values yields column1, column2 and column3.
                returnArray = New String(inputArray.Length - 1) {}
                For Each columnString In inputArray
                    returnArray(counter) = "column" & colCount
                    colCount += 1
                    counter += 1
                Next
                ' Array returned generically.
                Return returnArray
            End If

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' A ToolStrip renderer that paints a ToolStripButton's background solid black while it is
    ''' checked and toggles on click; every other item is drawn by the base professional renderer.
    ''' </summary>
    Public Class MyRenderer

        Inherits ToolStripProfessionalRenderer

        Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)

            Dim button As ToolStripButton = TryCast(e.Item, ToolStripButton)

            ' The negated OrElse chain is true only for a ToolStripButton that has CheckOnClick
            ' set and is currently Checked.
            If Not (button Is Nothing OrElse Not button.CheckOnClick OrElse Not button.Checked) Then

                ' The Graphics passed to the renderer is in the item's own coordinates, so the
                ' rectangle starts at (0,0) and takes the item's size.
                Dim bounds As Rectangle = New Rectangle(System.Drawing.Point.Empty, e.Item.Size)

                e.Graphics.FillRectangle(Brushes.Black, bounds)

            Else
                MyBase.OnRenderButtonBackground(e)

            End If

        End Sub

    End Class

End Module
