' Writes the form's team, kit and roster/number DataTables back into byte buffers held on
' Parametres_2013. Each save method runs the same steps. For every table row it points a shared
' wrapper object (rost_numb13, team13 or kits13) at that row's byte array and assigns the table
' values through it. It then block-copies the array into a staging array at row index × record
' length. Last, it copies the whole staging array into a destination buffer at a fixed offset.
' Table row x is tied to per-record array x by position, so both must keep the same order and
' count.
#Region "Main Form Class"

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region "Form_Designer"

#Region "Tables"

#End Region

#End Region

#Region "Declarations"

#Region "Save"

#Region "Save_Data"

    ''' <summary>
    ''' Rebuilds the roster/number staging array one record per Table_Rosters_2013 row, then places
    ''' it into Rosters_DB_dt04_Unz. Each per-record array on Parametres_2013 must already have at
    ''' least Rows.Count entries; otherwise indexing by x throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub Save_Rosters_Numbers_DB()

        ' With zero rows the loop body never runs, but the final copy below still writes the
        ' staging array unchanged. Records past Rows.Count also keep whatever bytes the staging
        ' array already held.
        For x = 0 To Table_Rosters_2013.Rows.Count - 1
            ' The wrapper is re-pointed at this row's array before IDTeam is set. The first copy
            ' below reads that same array, so the ID has to be assigned first to be part of it.
            Parametres_2013.rost_numb13.Rosters_NumbersData = Parametres_2013.rosters_numbers_OF2013(x)

            ' Item returns Object and is converted implicitly on assignment. A DBNull or
            ' non-numeric cell raises InvalidCastException here and stops the whole save part-way
            ' through.
            Parametres_2013.rost_numb13.IDTeam = Table_Rosters_2013.Rows(x).Item("ID")

            ' Copies the full record into slot x, starting at Len_RN × x, where Len_RN is
            ' Data_Rosters_Numbers_Lenght_2013. For x = 2 the slot spans 2·Len_RN up to 3·Len_RN.
            ' The next two copies overwrite parts of this slot, so this one must come first.
            Buffer.BlockCopy(Parametres_2013.rosters_numbers_OF2013(x), 0,
                             Parametres_2013.Rosters_Numbers_Data_OF2013, Parametres_2013.Data_Rosters_Numbers_Lenght_2013 * x,
                             Parametres_2013.Data_Rosters_Numbers_Lenght_2013)
            ' Overlays the roster bytes just after the ID-team prefix of slot x. The target offset
            ' is Data_IDTeam_Rosters_Numbers_Lenght_2013 + Len_RN × x. The prefix length plus the
            ' roster and number lengths must fit within Len_RN, or the overlay spills into slot
            ' x+1. On the last row, an overflow past the array end makes BlockCopy throw
            ' ArgumentException.
            Buffer.BlockCopy(Parametres_2013.rosters_OF2013(x), 0,
                             Parametres_2013.Rosters_Numbers_Data_OF2013, Parametres_2013.Data_IDTeam_Rosters_Numbers_Lenght_2013 + Parametres_2013.Data_Rosters_Numbers_Lenght_2013 * x,
                             Parametres_2013.Data_Rosters_Lenght_2013)
            ' Places the number bytes right after the roster bytes, at prefix + roster length +
            ' Len_RN × x. Because this copy and the one above come after the full-record copy,
            ' rosters_OF2013 and numbers_OF2013 take precedence over the matching bytes of
            ' rosters_numbers_OF2013.
            Buffer.BlockCopy(Parametres_2013.numbers_OF2013(x), 0,
                             Parametres_2013.Rosters_Numbers_Data_OF2013, Parametres_2013.Data_IDTeam_Rosters_Numbers_Lenght_2013 + Parametres_2013.Data_Rosters_Lenght_2013 + Parametres_2013.Data_Rosters_Numbers_Lenght_2013 * x,
                             Parametres_2013.Data_Numbers_Lenght_2013)
        Next

        ' Copies the entire staging array, not just the rows written, into the destination
        ' starting at Offset_DB_04_Rosters_Numbers_2013. The destination must have at least offset
        ' + staging length bytes, or BlockCopy throws ArgumentException.
        Buffer.BlockCopy(Parametres_2013.Rosters_Numbers_Data_OF2013, 0, Parametres_2013.Rosters_DB_dt04_Unz, Parametres_2013.Offset_DB_04_Rosters_Numbers_2013, Parametres_2013.Rosters_Numbers_Data_OF2013.Length)

    End Sub

    ''' <summary>
    ''' Builds the team-name staging array from Table_Teams_2013 and places it into
    ''' Teams_Names_DB_dt04_Unz, following the same steps as the roster save.
    ''' </summary>
    Private Sub Save_Teamname_DB()

        ' Row x is written into nations_OF2013(x), so the team table must list teams in the same
        ' order as that array.
        For x = 0 To Table_Teams_2013.Rows.Count - 1
            ' Every field below is assigned through team13 after it is pointed at this row's
            ' array. The block copy at the end of the loop then takes that array as the record.
            Parametres_2013.team13.teamData = Parametres_2013.nations_OF2013(x)

            Parametres_2013.team13.IDTeam = Table_Teams_2013.Rows(x).Item("ID")
            ' Columns are read by name, so renaming a table column breaks the save at run time
            ' rather than at compile time. A DBNull cell raises InvalidCastException when it is
            ' converted for a typed property.
            Parametres_2013.team13.TeamName = Table_Teams_2013.Rows(x).Item("TeamName1")
            Parametres_2013.team13.TeamName_French = Table_Teams_2013.Rows(x).Item("TeamName_French")
            Parametres_2013.team13.TeamName_German = Table_Teams_2013.Rows(x).Item("TeamName_German")
            Parametres_2013.team13.TeamName_Italian = Table_Teams_2013.Rows(x).Item("TeamName_Italian")
            Parametres_2013.team13.TeamName_Spanish = Table_Teams_2013.Rows(x).Item("TeamName_Spanish")
            Parametres_2013.team13.TeamName_Japanese = Table_Teams_2013.Rows(x).Item("TeamName_Japanese")
            Parametres_2013.team13.TeamName_Korean = Table_Teams_2013.Rows(x).Item("TeamName_Korean")
            Parametres_2013.team13.TeamName_Chinese = Table_Teams_2013.Rows(x).Item("TeamName_Chinese")
            Parametres_2013.team13.TeamName_USA = Table_Teams_2013.Rows(x).Item("TeamName_USA")
            Parametres_2013.team13.TeamName_Polish = Table_Teams_2013.Rows(x).Item("TeamName_Polish")
            Parametres_2013.team13.TeamName_Portugues = Table_Teams_2013.Rows(x).Item("TeamName_Portugues")
            Parametres_2013.team13.TeamName_Mexican = Table_Teams_2013.Rows(x).Item("TeamName_Mexican")
            Parametres_2013.team13.TeamName_Russian = Table_Teams_2013.Rows(x).Item("TeamName_Russian")
            Parametres_2013.team13.TeamName_Greek = Table_Teams_2013.Rows(x).Item("TeamName_Greek")
            Parametres_2013.team13.TeamName_Swedish = Table_Teams_2013.Rows(x).Item("TeamName_Swedish")
            Parametres_2013.team13.TeamName_Dutch = Table_Teams_2013.Rows(x).Item("TeamName_Dutch")
            Parametres_2013.team13.TeamName_Brasilian = Table_Teams_2013.Rows(x).Item("TeamName_Brasilian")
            Parametres_2013.team13.TeamName_Turkish = Table_Teams_2013.Rows(x).Item("TeamName_Turkish")
            Parametres_2013.team13.TeamName_Unk = Table_Teams_2013.Rows(x).Item("TeamName_Unk")
            Parametres_2013.team13.TeamName_Arabic = Table_Teams_2013.Rows(x).Item("TeamName_Arabic")

            ' The abbreviation and stadium columns are read from the same row as the names, so
            ' each record pairs them with its own ID.
            Parametres_2013.team13.TeamAbrev = Table_Teams_2013.Rows(x).Item("TeamAbrev")
            Parametres_2013.team13.Stadium = Table_Teams_2013.Rows(x).Item("Stadium")

            Parametres_2013.team13.Color1 = Table_Teams_2013.Rows(x).Item("Color1")
            Parametres_2013.team13.Color2 = Table_Teams_2013.Rows(x).Item("Color2")
            Parametres_2013.team13.Color3 = Table_Teams_2013.Rows(x).Item("Color3")

            ' ActivChant, IDLogo, ID3 and Activ_Stadium_Name come from this same row, so they are
            ' saved only for teams present in the table.
            Parametres_2013.team13.ActivChant = Table_Teams_2013.Rows(x).Item("ActivChant")
            Parametres_2013.team13.IDLogo = Table_Teams_2013.Rows(x).Item("IDLogo")

            Parametres_2013.team13.ID3 = Table_Teams_2013.Rows(x).Item("ID3")

            Parametres_2013.team13.Activ_Stadium_Name = Table_Teams_2013.Rows(x).Item("Activ_Stadium_Name")

            ' Each record occupies exactly Data_TeamNames_Lenght_2013 bytes at offset length × x.
            ' A nations_OF2013 entry shorter than that length makes BlockCopy throw
            ' ArgumentException.
            Buffer.BlockCopy(Parametres_2013.nations_OF2013(x), 0,
           Parametres_2013.Teams_Data_OF2013, Parametres_2013.Data_TeamNames_Lenght_2013 * x,
           Parametres_2013.Data_TeamNames_Lenght_2013)
        Next

        ' The whole staging array is written at Offset_DB_04_Teams_Names_2013, including any slots
        ' beyond the current row count.
        Buffer.BlockCopy(Parametres_2013.Teams_Data_OF2013, 0, Parametres_2013.Teams_Names_DB_dt04_Unz, Parametres_2013.Offset_DB_04_Teams_Names_2013, Parametres_2013.Teams_Data_OF2013.Length)

    End Sub

    ''' <summary>
    ''' Writes kit settings for each Table_Kits_2013 row into kits_OF2013, then places the kit
    ''' staging array into Kits_DB_dt04_Unz. The values come from the matching team row in
    ''' Table_Teams_2013, not from the kits table.
    ''' </summary>
    Private Sub Save_kits_DB()

        ' Kit row x maps to kits_OF2013(x) and to kit slot x by position. The team row used for
        ' the values is found by ID instead.
        For x = 0 To Table_Kits_2013.Rows.Count - 1
            Parametres_2013.kits13.KitsData = Parametres_2013.kits_OF2013(x)

            ' When Find_Index_Team gives an empty string for this kit's ID, no kit field is
            ' changed. The row's array is still copied below with its existing bytes.
            If Find_Index_Team(Table_Kits_2013.Rows(x).Item("ID")) = "" Then
            Else

                ' Find_Index_Team is called a second time with the same ID, and its result is
                ' converted to an Integer row index into Table_Teams_2013.
                Dim z As Integer = Find_Index_Team(Table_Kits_2013.Rows(x).Item("ID"))
                ' Several property and column names differ, for example PlHomeShortNumLoc reads
                ' column PlHomeShortNumPos and PlHome_Icon_Formation reads PlHome_Icon_Form. Keep
                ' these pairings when renaming either side.
                Parametres_2013.kits13.PlHomeLocation = Table_Teams_2013.Rows(z).Item("PlHomeLoc")

                ' The goalkeeper home group starts here. The player home and player away groups
                ' below follow the same pattern of columns.
                Parametres_2013.kits13.ActivPlHome = Table_Teams_2013.Rows(z).Item("ActivPlHome")
                Parametres_2013.kits13.GKHome3DModel = Table_Teams_2013.Rows(z).Item("GKHome3DModel")
                Parametres_2013.kits13.GKHomeCollar = Table_Teams_2013.Rows(z).Item("GKHomeCollar")
                Parametres_2013.kits13.GKHomeFlag = Table_Teams_2013.Rows(z).Item("GKHomeFlag")
                Parametres_2013.kits13.GKHomeBackNameLoc = Table_Teams_2013.Rows(z).Item("GKHomeBackNameLoc")
                Parametres_2013.kits13.GKHomeNameShape = Table_Teams_2013.Rows(z).Item("GKHomeNameShape")
                ' The short and front number location properties read columns ending in NumPos,
                ' not NumLoc.
                Parametres_2013.kits13.GKHomeShortNumLoc = Table_Teams_2013.Rows(z).Item("GKHomeShortNumPos")
                Parametres_2013.kits13.GKHomeFrontNumLoc = Table_Teams_2013.Rows(z).Item("GKHomeFrontNumPos")
                Parametres_2013.kits13.GKHome_Shirt_Color = Table_Teams_2013.Rows(z).Item("GKHomeShirtColor")
                Parametres_2013.kits13.GKHome_Short_Color = Table_Teams_2013.Rows(z).Item("GKHomeShortColor")
                Parametres_2013.kits13.GKHome_Socks_Color = Table_Teams_2013.Rows(z).Item("GKHomeSocksColor")
                Parametres_2013.kits13.GKHome_Shirt_Second_Color = Table_Teams_2013.Rows(z).Item("GKHomeSecondShirtColor")
                Parametres_2013.kits13.GKHomeSleeve = Table_Teams_2013.Rows(z).Item("GKHomeSleeve")
                Parametres_2013.kits13.GKHomeBack_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("GKHomeBack_Num_Pos_LR")
                Parametres_2013.kits13.GKHomeBack_Num_Size = Table_Teams_2013.Rows(z).Item("GKHomeBack_Num_Size")
                Parametres_2013.kits13.GKHomeFront_Num_Size = Table_Teams_2013.Rows(z).Item("GKHomeFront_Num_Size")
                Parametres_2013.kits13.GKHomeFront_Num_Pos_UD = Table_Teams_2013.Rows(z).Item("GKHomeFront_Num_Pos_UD")
                Parametres_2013.kits13.GKHomeFront_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("GKHomeFront_Num_Pos_LR")
                Parametres_2013.kits13.GKHomeShort_Num_Size = Table_Teams_2013.Rows(z).Item("GKHomeShort_Num_Size")
                Parametres_2013.kits13.GKHomeShort_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("GKHomeShort_Num_Pos_LR")
                Parametres_2013.kits13.GKHomeShort_Num_Pos_UD = Table_Teams_2013.Rows(z).Item("GKHomeShort_Num_Pos_UD")
                Parametres_2013.kits13.GKHome_Font_Pos = Table_Teams_2013.Rows(z).Item("GKHome_Font_Pos")
                Parametres_2013.kits13.GKHome_Font_Size = Table_Teams_2013.Rows(z).Item("GKHome_Font_Size")
                Parametres_2013.kits13.GKHome_Tecfit = Table_Teams_2013.Rows(z).Item("GKHome_Tecfit")
                Parametres_2013.kits13.GKHome_Icon_Formation = Table_Teams_2013.Rows(z).Item("GKHome_Icon_Form")
                Parametres_2013.kits13.GKHome_Long_Sleeve_Badge_Left_Pos = Table_Teams_2013.Rows(z).Item("GKHome_Long_Sleeve_Badge_Left_Pos")
                Parametres_2013.kits13.GKHome_Short_Sleeve_Badge_Left_Pos = Table_Teams_2013.Rows(z).Item("GKHome_Short_Sleeve_Badge_Left_Pos")
                Parametres_2013.kits13.GKHome_Long_Sleeve_Badge_Right_Pos = Table_Teams_2013.Rows(z).Item("GKHome_Long_Sleeve_Badge_Right_Pos")
                Parametres_2013.kits13.GKHome_Short_Sleeve_Badge_Right_Pos = Table_Teams_2013.Rows(z).Item("GKHome_Short_Sleeve_Badge_Right_Pos")

                ' The player home kit settings start here. They mirror the goalkeeper fields but
                ' use Pl-prefixed columns of the same team row z.
                Parametres_2013.kits13.PlHome3DModel = Table_Teams_2013.Rows(z).Item("PlHome3DModel")
                Parametres_2013.kits13.PlHomeCollar = Table_Teams_2013.Rows(z).Item("PlHomeCollar")
                Parametres_2013.kits13.PlHomeFlag = Table_Teams_2013.Rows(z).Item("PlHomeFlag")
                Parametres_2013.kits13.PlHomeBackNameLoc = Table_Teams_2013.Rows(z).Item("PlHomeBackNameLoc")
                Parametres_2013.kits13.PlHomeNameShape = Table_Teams_2013.Rows(z).Item("PlHomeNameShape")
                Parametres_2013.kits13.PlHomeShortNumLoc = Table_Teams_2013.Rows(z).Item("PlHomeShortNumPos")
                Parametres_2013.kits13.PlHomeFrontNumLoc = Table_Teams_2013.Rows(z).Item("PlHomeFrontNumPos")
                Parametres_2013.kits13.PlHome_Shirt_Color = Table_Teams_2013.Rows(z).Item("PlHomeShirtColor")
                Parametres_2013.kits13.PlHome_Short_Color = Table_Teams_2013.Rows(z).Item("PlHomeShortColor")
                Parametres_2013.kits13.PlHome_Socks_Color = Table_Teams_2013.Rows(z).Item("PlHomeSocksColor")
                Parametres_2013.kits13.PlHome_Shirt_Second_Color = Table_Teams_2013.Rows(z).Item("PlHomeSecondShirtColor")
                Parametres_2013.kits13.PlHomeSleeve = Table_Teams_2013.Rows(z).Item("PlHomeSleeve")
                Parametres_2013.kits13.PlHomeBack_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("PlHomeBack_Num_Pos_LR")
                Parametres_2013.kits13.PlHomeBack_Num_Size = Table_Teams_2013.Rows(z).Item("PlHomeBack_Num_Size")
                Parametres_2013.kits13.PlHomeFront_Num_Size = Table_Teams_2013.Rows(z).Item("PlHomeFront_Num_Size")
                Parametres_2013.kits13.PlHomeFront_Num_Pos_UD = Table_Teams_2013.Rows(z).Item("PlHomeFront_Num_Pos_UD")
                Parametres_2013.kits13.PlHomeFront_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("PlHomeFront_Num_Pos_LR")
                Parametres_2013.kits13.PlHomeShort_Num_Size = Table_Teams_2013.Rows(z).Item("PlHomeShort_Num_Size")
                Parametres_2013.kits13.PlHomeShort_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("PlHomeShort_Num_Pos_LR")
                Parametres_2013.kits13.PlHomeShort_Num_Pos_UD = Table_Teams_2013.Rows(z).Item("PlHomeShort_Num_Pos_UD")
                Parametres_2013.kits13.PlHome_Font_Pos = Table_Teams_2013.Rows(z).Item("PlHome_Font_Pos")
                Parametres_2013.kits13.PlHome_Font_Size = Table_Teams_2013.Rows(z).Item("PlHome_Font_Size")
                Parametres_2013.kits13.PlHome_Tecfit = Table_Teams_2013.Rows(z).Item("PlHome_Tecfit")
                Parametres_2013.kits13.PlHome_Icon_Formation = Table_Teams_2013.Rows(z).Item("PlHome_Icon_Form")
                Parametres_2013.kits13.PlHome_Long_Sleeve_Badge_Left_Pos = Table_Teams_2013.Rows(z).Item("PlHome_Long_Sleeve_Badge_Left_Pos")
                Parametres_2013.kits13.PlHome_Short_Sleeve_Badge_Left_Pos = Table_Teams_2013.Rows(z).Item("PlHome_Short_Sleeve_Badge_Left_Pos")
                Parametres_2013.kits13.PlHome_Long_Sleeve_Badge_Right_Pos = Table_Teams_2013.Rows(z).Item("PlHome_Long_Sleeve_Badge_Right_Pos")
                Parametres_2013.kits13.PlHome_Short_Sleeve_Badge_Right_Pos = Table_Teams_2013.Rows(z).Item("PlHome_Short_Sleeve_Badge_Right_Pos")

                ' The player away kit settings start here, again read from team row z. No
                ' goalkeeper away fields are assigned in this method.
                Parametres_2013.kits13.PlAway3DModel = Table_Teams_2013.Rows(z).Item("PlAway3DModel")
                Parametres_2013.kits13.PlAwayCollar = Table_Teams_2013.Rows(z).Item("PlAwayCollar")
                Parametres_2013.kits13.PlAwayFlag = Table_Teams_2013.Rows(z).Item("PlAwayFlag")
                Parametres_2013.kits13.PlAwayBackNameLoc = Table_Teams_2013.Rows(z).Item("PlAwayBackNameLoc")
                Parametres_2013.kits13.PlAwayNameShape = Table_Teams_2013.Rows(z).Item("PlAwayNameShape")
                Parametres_2013.kits13.PlAwayShortNumLoc = Table_Teams_2013.Rows(z).Item("PlAwayShortNumPos")
                Parametres_2013.kits13.PlAwayFrontNumLoc = Table_Teams_2013.Rows(z).Item("PlAwayFrontNumPos")
                Parametres_2013.kits13.PlAway_Shirt_Color = Table_Teams_2013.Rows(z).Item("PlAwayShirtColor")
                Parametres_2013.kits13.PlAway_Short_Color = Table_Teams_2013.Rows(z).Item("PlAwayShortColor")
                Parametres_2013.kits13.PlAway_Socks_Color = Table_Teams_2013.Rows(z).Item("PlAwaySocksColor")
                Parametres_2013.kits13.PlAway_Shirt_Second_Color = Table_Teams_2013.Rows(z).Item("PlAwaySecondShirtColor")
                Parametres_2013.kits13.PlAwaySleeve = Table_Teams_2013.Rows(z).Item("PlAwaySleeve")
                Parametres_2013.kits13.PlAwayBack_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("PlAwayBack_Num_Pos_LR")
                Parametres_2013.kits13.PlAwayBack_Num_Size = Table_Teams_2013.Rows(z).Item("PlAwayBack_Num_Size")
                Parametres_2013.kits13.PlAwayFront_Num_Size = Table_Teams_2013.Rows(z).Item("PlAwayFront_Num_Size")
                Parametres_2013.kits13.PlAwayFront_Num_Pos_UD = Table_Teams_2013.Rows(z).Item("PlAwayFront_Num_Pos_UD")
                Parametres_2013.kits13.PlAwayFront_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("PlAwayFront_Num_Pos_LR")
                Parametres_2013.kits13.PlAwayShort_Num_Size = Table_Teams_2013.Rows(z).Item("PlAwayShort_Num_Size")
                Parametres_2013.kits13.PlAwayShort_Num_Pos_LR = Table_Teams_2013.Rows(z).Item("PlAwayShort_Num_Pos_LR")
                Parametres_2013.kits13.PlAwayShort_Num_Pos_UD = Table_Teams_2013.Rows(z).Item("PlAwayShort_Num_Pos_UD")
                Parametres_2013.kits13.PlAway_Font_Pos = Table_Teams_2013.Rows(z).Item("PlAway_Font_Pos")
                Parametres_2013.kits13.PlAway_Font_Size = Table_Teams_2013.Rows(z).Item("PlAway_Font_Size")
                Parametres_2013.kits13.PlAway_Tecfit = Table_Teams_2013.Rows(z).Item("PlAway_Tecfit")
                Parametres_2013.kits13.PlAway_Icon_Formation = Table_Teams_2013.Rows(z).Item("PlAway_Icon_Form")
                Parametres_2013.kits13.PlAway_Long_Sleeve_Badge_Left_Pos = Table_Teams_2013.Rows(z).Item("PlAway_Long_Sleeve_Badge_Left_Pos")
                Parametres_2013.kits13.PlAway_Short_Sleeve_Badge_Left_Pos = Table_Teams_2013.Rows(z).Item("PlAway_Short_Sleeve_Badge_Left_Pos")
                Parametres_2013.kits13.PlAway_Long_Sleeve_Badge_Right_Pos = Table_Teams_2013.Rows(z).Item("PlAway_Long_Sleeve_Badge_Right_Pos")
                Parametres_2013.kits13.PlAway_Short_Sleeve_Badge_Right_Pos = Table_Teams_2013.Rows(z).Item("PlAway_Short_Sleeve_Badge_Right_Pos")

            End If

            ' Each kit record fills Data_Kits_Lenght_2013 bytes at offset length × x. This copy
            ' runs whether or not a team was found for the row.
            Buffer.BlockCopy(Parametres_2013.kits_OF2013(x), 0, Parametres_2013.Kits_Data_OF2013, Parametres_2013.Data_Kits_Lenght_2013 * x, Parametres_2013.Data_Kits_Lenght_2013)
        Next

        ' Copies the full kit staging array into the destination at Offset_DB_04_Kits_2013. That
        ' offset plus Kits_Data_OF2013.Length must not exceed the destination length, or BlockCopy
        ' throws ArgumentException.
        Buffer.BlockCopy(Parametres_2013.Kits_Data_OF2013, 0, Parametres_2013.Kits_DB_dt04_Unz, Parametres_2013.Offset_DB_04_Kits_2013, Parametres_2013.Kits_Data_OF2013.Length)

    End Sub

#End Region

#End Region

#End Region

End Class

#End Region
