' Loads the kit block and the formation block from the byte buffer src into the editor's tables,
' one record per team slot. Each method copies its whole block out of src at a fixed offset and
' cuts it into equal records. It then hands each record to a shared parser object (kits13 or
' form13_OF) and copies that object's properties into a per-slot row of Table_Kits_2013 or
' Table_Formations_2013. When Find_Index_Team matches the record's team ID, the matching
' Table_Teams_2013 row also receives a link ID, and for kits the full set of kit values. Those
' team rows are written by index, so they must already exist before either method runs. The
' class-level row variable and both parser objects are reused for every slot, so each record's
' values must be read before the next record is assigned.
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

#Region "Official File"
    ''' <summary>
    ''' Fills Table_Kits_2013 with one row per team slot and copies each kit's values into the team
    ''' row it belongs to. It stores the raw bytes both as one block (Kits_Data_OF2013) and as
    ''' per-slot arrays (kits_OF2013). A second call allocates fresh arrays but adds rows again to
    ''' tables that may already hold them.
    ''' </summary>
    Sub Lire_Kits_OF()
        ' VB array bounds give the upper index, hence the minus one. For example, 3 slots of 100
        ' bytes make an array of 300 bytes, indices 0 to 299, which exactly fits the copy below.
        Parametres_2013.Kits_Data_OF2013 = New Byte(Parametres_2013.NB_Max_Teams_OF_2013 * Parametres_2013.Data_Kits_Lenght_2013 - 1) {}
        ' The kit region is copied out of src in a single call so that the slicing below works on
        ' offsets relative to the block, not to src. BlockCopy throws if src is shorter than
        ' Offset_OF_Kits_2013 plus the block size, and nothing is then added to any table.
        System.Buffer.BlockCopy(src, Parametres_2013.Offset_OF_Kits_2013, Parametres_2013.Kits_Data_OF2013, _
                                0, Parametres_2013.NB_Max_Teams_OF_2013 * Parametres_2013.Data_Kits_Lenght_2013)
        ' Every slot is visited, including slots whose team ID matches no team, so Table_Kits_2013
        ' always receives NB_Max_Teams_OF_2013 rows per call.
        For i As Integer = 0 To Parametres_2013.NB_Max_Teams_OF_2013 - 1
            ' Each slot gets its own array so that the kits_OF2013 entries hold separate bytes. If
            ' one buffer were shared, every entry would end up with the last record's contents.
            Parametres_2013.kits_OF2013(i) = New Byte(Parametres_2013.Data_Kits_Lenght_2013 - 1) {}
            ' The source offset is record length times slot index. With 100-byte records, slot 2
            ' takes bytes 200 to 299 of the block.
            System.Buffer.BlockCopy(Parametres_2013.Kits_Data_OF2013, Parametres_2013.Data_Kits_Lenght_2013 * i, Parametres_2013.kits_OF2013(i), _
                                    0, Parametres_2013.Data_Kits_Lenght_2013)
            ' Assigning the record switches kits13 to this slot. Every property read below
            ' describes slot i until the next iteration overwrites it.
            Parametres_2013.kits13.KitsData = Parametres_2013.kits_OF2013(i)

            ' The slot row is added before the team lookup, so even an unmatched kit appears in
            ' Table_Kits_2013. Its Index column holds the slot's position in the file.
            row = Parametres_Generaux.Main_Form.Table_Kits_2013.NewRow
            row.Item("Index") = i
            row.Item("ID") = Parametres_2013.kits13.IDTeam
            Parametres_Generaux.Main_Form.Table_Kits_2013.Rows.Add(row)

            ' The lookup result is a string. When it is empty, only the Table_Teams_2013 update is
            ' skipped; the kit row above has already been added.
            If (Find_Index_Team(Parametres_2013.kits13.IDTeam) = "") Then
                Continue For
            End If
            ' Find_Index_Team is called a second time here for the same ID. CInt raises
            ' InvalidCastException on a non-numeric string, and Rows(j) throws if j is outside the
            ' table's row range.
            Dim j As Integer = CInt(Find_Index_Team(Parametres_2013.kits13.IDTeam))

            ' ID_Kits receives the same ID that was used for the lookup, recording which kit
            ' record fed this team row.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("ID_Kits") = Parametres_2013.kits13.IDTeam
            ' Two leading columns are followed by three blocks with the same layout: goalkeeper
            ' home, player home and player away. DataRow.Item throws ArgumentException for a
            ' column name the table lacks, so a new kit field needs both a table column and an
            ' assignment in the matching block.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeLoc") = Parametres_2013.kits13.PlHomeLocation
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("ActivPlHome") = Parametres_2013.kits13.ActivPlHome
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome3DModel") = Parametres_2013.kits13.GKHome3DModel
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeCollar") = Parametres_2013.kits13.GKHomeCollar
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeFlag") = Parametres_2013.kits13.GKHomeFlag
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeBackNameLoc") = Parametres_2013.kits13.GKHomeBackNameLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeNameShape") = Parametres_2013.kits13.GKHomeNameShape
            ' Column names do not always match property names. The NumPos columns take the NumLoc
            ' properties, and the Icon_Form columns take Icon_Formation, so go by the code when
            ' mapping a column to its property.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeShortNumPos") = Parametres_2013.kits13.GKHomeShortNumLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeFrontNumPos") = Parametres_2013.kits13.GKHomeFrontNumLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeShirtColor") = Parametres_2013.kits13.GKHome_Shirt_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeShortColor") = Parametres_2013.kits13.GKHome_Short_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeSocksColor") = Parametres_2013.kits13.GKHome_Socks_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeSecondShirtColor") = Parametres_2013.kits13.GKHome_Shirt_Second_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeSleeve") = Parametres_2013.kits13.GKHomeSleeve
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeBack_Num_Pos_LR") = Parametres_2013.kits13.GKHomeBack_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeBack_Num_Size") = Parametres_2013.kits13.GKHomeBack_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeFront_Num_Size") = Parametres_2013.kits13.GKHomeFront_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeFront_Num_Pos_UD") = Parametres_2013.kits13.GKHomeFront_Num_Pos_UD
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeFront_Num_Pos_LR") = Parametres_2013.kits13.GKHomeFront_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeShort_Num_Size") = Parametres_2013.kits13.GKHomeShort_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeShort_Num_Pos_LR") = Parametres_2013.kits13.GKHomeShort_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHomeShort_Num_Pos_UD") = Parametres_2013.kits13.GKHomeShort_Num_Pos_UD
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Font_Pos") = Parametres_2013.kits13.GKHome_Font_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Font_Size") = Parametres_2013.kits13.GKHome_Font_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Tecfit") = Parametres_2013.kits13.GKHome_Tecfit
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Icon_Form") = Parametres_2013.kits13.GKHome_Icon_Formation
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Long_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.GKHome_Long_Sleeve_Badge_Left_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Short_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.GKHome_Short_Sleeve_Badge_Left_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Long_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.GKHome_Long_Sleeve_Badge_Right_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("GKHome_Short_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.GKHome_Short_Sleeve_Badge_Right_Pos
            ' The player home block repeats the goalkeeper home columns with the PlHome prefix, in
            ' the same order.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome3DModel") = Parametres_2013.kits13.PlHome3DModel
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeCollar") = Parametres_2013.kits13.PlHomeCollar
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeFlag") = Parametres_2013.kits13.PlHomeFlag
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeBackNameLoc") = Parametres_2013.kits13.PlHomeBackNameLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeNameShape") = Parametres_2013.kits13.PlHomeNameShape
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeShortNumPos") = Parametres_2013.kits13.PlHomeShortNumLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeFrontNumPos") = Parametres_2013.kits13.PlHomeFrontNumLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeShirtColor") = Parametres_2013.kits13.PlHome_Shirt_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeShortColor") = Parametres_2013.kits13.PlHome_Short_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeSocksColor") = Parametres_2013.kits13.PlHome_Socks_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeSecondShirtColor") = Parametres_2013.kits13.PlHome_Shirt_Second_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeSleeve") = Parametres_2013.kits13.PlHomeSleeve
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeBack_Num_Pos_LR") = Parametres_2013.kits13.PlHomeBack_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeBack_Num_Size") = Parametres_2013.kits13.PlHomeBack_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeFront_Num_Size") = Parametres_2013.kits13.PlHomeFront_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeFront_Num_Pos_UD") = Parametres_2013.kits13.PlHomeFront_Num_Pos_UD
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeFront_Num_Pos_LR") = Parametres_2013.kits13.PlHomeFront_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeShort_Num_Size") = Parametres_2013.kits13.PlHomeShort_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeShort_Num_Pos_LR") = Parametres_2013.kits13.PlHomeShort_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHomeShort_Num_Pos_UD") = Parametres_2013.kits13.PlHomeShort_Num_Pos_UD
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Font_Pos") = Parametres_2013.kits13.PlHome_Font_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Font_Size") = Parametres_2013.kits13.PlHome_Font_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Tecfit") = Parametres_2013.kits13.PlHome_Tecfit
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Icon_Form") = Parametres_2013.kits13.PlHome_Icon_Formation
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Long_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlHome_Long_Sleeve_Badge_Left_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Short_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlHome_Short_Sleeve_Badge_Left_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Long_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlHome_Long_Sleeve_Badge_Right_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlHome_Short_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlHome_Short_Sleeve_Badge_Right_Pos
            ' The player away block uses the same layout with the PlAway prefix. No goalkeeper
            ' away columns are written by this method.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway3DModel") = Parametres_2013.kits13.PlAway3DModel
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayCollar") = Parametres_2013.kits13.PlAwayCollar
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayFlag") = Parametres_2013.kits13.PlAwayFlag
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayBackNameLoc") = Parametres_2013.kits13.PlAwayBackNameLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayNameShape") = Parametres_2013.kits13.PlAwayNameShape
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayShortNumPos") = Parametres_2013.kits13.PlAwayShortNumLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayFrontNumPos") = Parametres_2013.kits13.PlAwayFrontNumLoc
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayShirtColor") = Parametres_2013.kits13.PlAway_Shirt_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayShortColor") = Parametres_2013.kits13.PlAway_Short_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwaySocksColor") = Parametres_2013.kits13.PlAway_Socks_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwaySecondShirtColor") = Parametres_2013.kits13.PlAway_Shirt_Second_Color
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwaySleeve") = Parametres_2013.kits13.PlAwaySleeve
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayBack_Num_Pos_LR") = Parametres_2013.kits13.PlAwayBack_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayBack_Num_Size") = Parametres_2013.kits13.PlAwayBack_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayFront_Num_Size") = Parametres_2013.kits13.PlAwayFront_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayFront_Num_Pos_UD") = Parametres_2013.kits13.PlAwayFront_Num_Pos_UD
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayFront_Num_Pos_LR") = Parametres_2013.kits13.PlAwayFront_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayShort_Num_Size") = Parametres_2013.kits13.PlAwayShort_Num_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayShort_Num_Pos_LR") = Parametres_2013.kits13.PlAwayShort_Num_Pos_LR
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAwayShort_Num_Pos_UD") = Parametres_2013.kits13.PlAwayShort_Num_Pos_UD
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Font_Pos") = Parametres_2013.kits13.PlAway_Font_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Font_Size") = Parametres_2013.kits13.PlAway_Font_Size
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Tecfit") = Parametres_2013.kits13.PlAway_Tecfit
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Icon_Form") = Parametres_2013.kits13.PlAway_Icon_Formation
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Long_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlAway_Long_Sleeve_Badge_Left_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Short_Sleeve_Badge_Left_Pos") = Parametres_2013.kits13.PlAway_Short_Sleeve_Badge_Left_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Long_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlAway_Long_Sleeve_Badge_Right_Pos
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("PlAway_Short_Sleeve_Badge_Right_Pos") = Parametres_2013.kits13.PlAway_Short_Sleeve_Badge_Right_Pos

        Next
        ' The log entry is only written once the loop completes; any exception thrown inside the
        ' loop leaves the method before this point.
        MyLog.Write("Read Kits from OF", cLog.LEVEL._NORMAL)
    End Sub

    ''' <summary>
    ''' Fills Table_Formations_2013 with one row per team slot, holding names, set-piece and tactics
    ''' values. Each matching team row only gets its ID_Formation link. It mirrors Lire_Kits_OF,
    ''' with its own offset, record length and parser object form13_OF.
    ''' </summary>
    Sub Lire_Formations_OF()
        ' The size rule matches the kit block: slot count times Data_Formations_Lenght_2013, minus
        ' one for the VB upper bound.
        Parametres_2013.Formations_Data_OF2013 = New Byte(Parametres_2013.NB_Max_Teams_OF_2013 * Parametres_2013.Data_Formations_Lenght_2013 - 1) {}
        ' The whole formation region is copied at once. BlockCopy throws if src ends before
        ' Offset_OF_Formations_2013 plus the block size.
        System.Buffer.BlockCopy(src, Parametres_2013.Offset_OF_Formations_2013, Parametres_2013.Formations_Data_OF2013, _
                                0, Parametres_2013.NB_Max_Teams_OF_2013 * Parametres_2013.Data_Formations_Lenght_2013)
        ' Every slot is visited, so the table gains exactly NB_Max_Teams_OF_2013 rows per call
        ' unless an exception stops the loop.
        For i As Integer = 0 To Parametres_2013.NB_Max_Teams_OF_2013 - 1
            ' A separate array per slot keeps the formation_OF2013 entries from sharing bytes.
            Parametres_2013.formation_OF2013(i) = New Byte(Parametres_2013.Data_Formations_Lenght_2013 - 1) {}
            ' The slice starts at record length times i, the same arithmetic as the kit slicing.
            System.Buffer.BlockCopy(Parametres_2013.Formations_Data_OF2013, Parametres_2013.Data_Formations_Lenght_2013 * i, Parametres_2013.formation_OF2013(i), _
                                    0, Parametres_2013.Data_Formations_Lenght_2013)
            ' From here on, form13_OF describes slot i. Its properties are read before the next
            ' iteration reassigns formationData.
            Parametres_2013.form13_OF.formationData = Parametres_2013.formation_OF2013(i)

            ' Unlike the kit loop, every column is filled before Rows.Add further down. A failure
            ' on any column name therefore leaves this slot's row out of the table.
            row = Parametres_Generaux.Main_Form.Table_Formations_2013.NewRow
            row.Item("Index") = i
            row.Item("ID") = Parametres_2013.form13_OF.IDTeam
            ' TeamName1 takes the TeamName property; the other name columns share their property's
            ' suffix. A new name column needs both a table column and a line in this group.
            row.Item("TeamName1") = Parametres_2013.form13_OF.TeamName
            row.Item("TeamName_French") = Parametres_2013.form13_OF.TeamName_French
            row.Item("TeamName_German") = Parametres_2013.form13_OF.TeamName_German
            row.Item("TeamName_Italian") = Parametres_2013.form13_OF.TeamName_Italian
            row.Item("TeamName_Spanish") = Parametres_2013.form13_OF.TeamName_Spanish
            row.Item("TeamName_Japanese") = Parametres_2013.form13_OF.TeamName_Japanese
            row.Item("TeamName_Korean") = Parametres_2013.form13_OF.TeamName_Korean
            row.Item("TeamName_Chinese") = Parametres_2013.form13_OF.TeamName_Chinese
            row.Item("TeamName_USA") = Parametres_2013.form13_OF.TeamName_USA
            row.Item("TeamName_Polish") = Parametres_2013.form13_OF.TeamName_Polish
            row.Item("TeamName_Portugues") = Parametres_2013.form13_OF.TeamName_Portugues
            row.Item("TeamName_Mexican") = Parametres_2013.form13_OF.TeamName_Mexican
            row.Item("TeamName_Russian") = Parametres_2013.form13_OF.TeamName_Russian
            row.Item("TeamName_Greek") = Parametres_2013.form13_OF.TeamName_Greek
            row.Item("TeamName_Swedish") = Parametres_2013.form13_OF.TeamName_Swedish
            row.Item("TeamName_Dutch") = Parametres_2013.form13_OF.TeamName_Dutch
            row.Item("TeamName_Brasilian") = Parametres_2013.form13_OF.TeamName_Brasilian
            row.Item("TeamName_Turkish") = Parametres_2013.form13_OF.TeamName_Turkish
            row.Item("TeamName_Unk") = Parametres_2013.form13_OF.TeamName_Unk
            row.Item("TeamName_Arabic") = Parametres_2013.form13_OF.TeamName_Arabic
            row.Item("TeamAbrev") = Parametres_2013.form13_OF.TeamAbrev
            ' FKL through CKR copy properties of the same name. Pen and Cap take Penalties and
            ' Capitaine, so these two column names differ from their sources.
            row.Item("FKL") = Parametres_2013.form13_OF.FKL
            row.Item("FKS") = Parametres_2013.form13_OF.FKS
            row.Item("FK2") = Parametres_2013.form13_OF.FK2
            row.Item("CKL") = Parametres_2013.form13_OF.CKL
            row.Item("CKR") = Parametres_2013.form13_OF.CKR
            row.Item("Pen") = Parametres_2013.form13_OF.Penalties
            row.Item("Cap") = Parametres_2013.form13_OF.Capitaine
            ' The four preset tactics columns come before the per-preset groups below, which use
            ' the PT1 to PT4 suffixes.
            row.Item("Preset_Tactics_1") = Parametres_2013.form13_OF.Preset_Tactics_1
            row.Item("Preset_Tactics_2") = Parametres_2013.form13_OF.Preset_Tactics_2
            row.Item("Preset_Tactics_3") = Parametres_2013.form13_OF.Preset_Tactics_3
            row.Item("Preset_Tactics_4") = Parametres_2013.form13_OF.Preset_Tactics_4
            ' Only Down, Up and Left Tactical_Assistance columns are filled here.
            row.Item("Tactical_Assistance_Down") = Parametres_2013.form13_OF.Tactical_Assistance_Down
            row.Item("Tactical_Assistance_Up") = Parametres_2013.form13_OF.Tactical_Assistance_Up
            row.Item("Tactical_Assistance_Left") = Parametres_2013.form13_OF.Tactical_Assistance_Left
            row.Item("CB_Overlap") = Parametres_2013.form13_OF.CB_Overlap
            ' Three Player_Join_Attack columns, numbered 1 to 3, each copied from the property of
            ' the same name.
            row.Item("Player_Join_Attack_1") = Parametres_2013.form13_OF.Player_Join_Attack_1
            row.Item("Player_Join_Attack_2") = Parametres_2013.form13_OF.Player_Join_Attack_2
            row.Item("Player_Join_Attack_3") = Parametres_2013.form13_OF.Player_Join_Attack_3

            ' The PT1 group has seven columns: support, range, switch, attacking style, pressing,
            ' defensive line and compactness. PT2, PT3 and PT4 repeat the same seven in the same
            ' order, so a new per-preset value needs four lines, one per group.
            row.Item("Player_Support_PT1") = Parametres_2013.form13_OF.Player_Support_PT1
            row.Item("Support_Range_PT1") = Parametres_2013.form13_OF.Support_Range_PT1
            row.Item("Position_Switch_PT1") = Parametres_2013.form13_OF.Position_Switch_PT1
            row.Item("Attacking_Style_PT1") = Parametres_2013.form13_OF.Attacking_Style_PT1
            row.Item("Pressing_PT1") = Parametres_2013.form13_OF.Pressing_PT1
            row.Item("Defensive_Line_PT1") = Parametres_2013.form13_OF.Defensive_Line_PT1
            row.Item("Compactness_PT1") = Parametres_2013.form13_OF.Compactness_PT1

            ' Second group, same seven columns with the PT2 suffix.
            row.Item("Player_Support_PT2") = Parametres_2013.form13_OF.Player_Support_PT2
            row.Item("Support_Range_PT2") = Parametres_2013.form13_OF.Support_Range_PT2
            row.Item("Position_Switch_PT2") = Parametres_2013.form13_OF.Position_Switch_PT2
            row.Item("Attacking_Style_PT2") = Parametres_2013.form13_OF.Attacking_Style_PT2
            row.Item("Pressing_PT2") = Parametres_2013.form13_OF.Pressing_PT2
            row.Item("Defensive_Line_PT2") = Parametres_2013.form13_OF.Defensive_Line_PT2
            row.Item("Compactness_PT2") = Parametres_2013.form13_OF.Compactness_PT2

            ' Third group, same seven columns with the PT3 suffix.
            row.Item("Player_Support_PT3") = Parametres_2013.form13_OF.Player_Support_PT3
            row.Item("Support_Range_PT3") = Parametres_2013.form13_OF.Support_Range_PT3
            row.Item("Position_Switch_PT3") = Parametres_2013.form13_OF.Position_Switch_PT3
            row.Item("Attacking_Style_PT3") = Parametres_2013.form13_OF.Attacking_Style_PT3
            row.Item("Pressing_PT3") = Parametres_2013.form13_OF.Pressing_PT3
            row.Item("Defensive_Line_PT3") = Parametres_2013.form13_OF.Defensive_Line_PT3
            row.Item("Compactness_PT3") = Parametres_2013.form13_OF.Compactness_PT3

            ' Fourth group, same seven columns with the PT4 suffix.
            row.Item("Player_Support_PT4") = Parametres_2013.form13_OF.Player_Support_PT4
            row.Item("Support_Range_PT4") = Parametres_2013.form13_OF.Support_Range_PT4
            row.Item("Position_Switch_PT4") = Parametres_2013.form13_OF.Position_Switch_PT4
            row.Item("Attacking_Style_PT4") = Parametres_2013.form13_OF.Attacking_Style_PT4
            row.Item("Pressing_PT4") = Parametres_2013.form13_OF.Pressing_PT4
            row.Item("Defensive_Line_PT4") = Parametres_2013.form13_OF.Defensive_Line_PT4
            row.Item("Compactness_PT4") = Parametres_2013.form13_OF.Compactness_PT4


            ' The row is added before the team lookup, so unmatched formations still appear in
            ' Table_Formations_2013 in slot order.
            Parametres_Generaux.Main_Form.Table_Formations_2013.Rows.Add(row)
            ' An empty lookup result skips only the team link; the formation row is already added.
            If (Find_Index_Team(Parametres_2013.form13_OF.IDTeam) = "") Then Continue For

            ' The same lookup runs again. A non-numeric result makes CInt throw, and an index
            ' beyond Table_Teams_2013's rows makes Rows(j) throw.
            Dim j As Integer = CInt(Find_Index_Team(Parametres_2013.form13_OF.IDTeam))
            ' Only the link ID is written to the team row. The formation values stay in
            ' Table_Formations_2013.
            Parametres_Generaux.Main_Form.Table_Teams_2013.Rows(j).Item("ID_Formation") = Parametres_2013.form13_OF.IDTeam
        Next

        ' This log line is reached only when every slot has been processed without an exception.
        MyLog.Write("Read Formations from OF", cLog.LEVEL._NORMAL)
    End Sub
#End Region


End Class
