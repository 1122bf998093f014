''' <summary>
''' The teams database (Teams_DB_dt04_Unz) is a container: a UInt32 block count at 0, then one
''' 12-byte entry per block from byte 8 (offset, length, text offset). Load_Teams_DB_Datas lists
''' the blocks in Table_Teams_DB_Datas_2013 and copies each into BlockTeams_Manager;
''' Save_Teams_DB_Datas_In_Database puts them back, so a block whose length changed moves the data
''' behind it and the offsets that point there.
''' </summary>
Module Teams_DB_Datas_2013

    Public Sub Load_Teams_DB_Datas()
        Main_Form.Table_Teams_DB_Datas_2013.Clear()

        Dim NB_Blocks As Integer = CInt(BitConverter.ToUInt32(Teams_DB_dt04_Unz, 0))
        For i As Integer = 0 To NB_Blocks - 1
            Dim Offset As UInteger = BitConverter.ToUInt32(Teams_DB_dt04_Unz, 8 + i * 12)
            Dim Lenght As UInteger = BitConverter.ToUInt32(Teams_DB_dt04_Unz, 12 + i * 12)

            Dim row As DataRow = Main_Form.Table_Teams_DB_Datas_2013.NewRow
            row("Block") = i
            row("Offset") = Offset
            row("Lenght") = Lenght
            Main_Form.Table_Teams_DB_Datas_2013.Rows.Add(row)

            ' BlockTeams_Manager holds 101 blocks; an empty block gets an empty array.
            ReDim BlockTeams_Manager(i)(CInt(Lenght) - 1)
            Buffer.BlockCopy(Teams_DB_dt04_Unz, CInt(Offset), BlockTeams_Manager(i), 0, CInt(Lenght))
        Next
    End Sub

    Public Sub Save_Teams_DB_Datas_In_Database()
        Teams_2013_Form.Save_DB_Teams_Manager()
        Teams_2013_Form.Save_DB_Teams_Banners()
        Dim Buff() As Byte = Teams_DB_dt04_Unz
        Dim NB_Blocks As Integer = CInt(BitConverter.ToUInt32(Buff, 0))

        For i As Integer = 0 To Main_Form.Table_Teams_DB_Datas_2013.Rows.Count - 1
            Dim Offset As Integer = CInt(BitConverter.ToUInt32(Buff, 8 + i * 12))
            Dim Ancienne As Integer = CInt(BitConverter.ToUInt32(Buff, 12 + i * 12))
            Dim Bloc() As Byte = BlockTeams_Manager(i)
            Dim Delta As Integer = Bloc.Length - Ancienne

            Dim Nouveau(Buff.Length + Delta - 1) As Byte
            Buffer.BlockCopy(Buff, 0, Nouveau, 0, Offset)
            Buffer.BlockCopy(Bloc, 0, Nouveau, Offset, Bloc.Length)
            Buffer.BlockCopy(Buff, Offset + Ancienne, Nouveau, Offset + Bloc.Length, Buff.Length - Offset - Ancienne)
            Buffer.BlockCopy(BitConverter.GetBytes(Bloc.Length), 0, Nouveau, 12 + i * 12, 4)

            ' Offsets of blocks and texts stored behind this block move with them.
            If Delta <> 0 Then
                For j As Integer = 0 To NB_Blocks - 1
                    For Each Champ As Integer In {8 + j * 12, 16 + j * 12}
                        Dim Valeur As Long = BitConverter.ToUInt32(Buff, Champ)
                        If Valeur > Offset AndAlso Valeur <= Buff.Length Then
                            Buffer.BlockCopy(BitConverter.GetBytes(CUInt(Valeur + Delta)), 0, Nouveau, Champ, 4)
                        End If
                    Next
                Next
            End If
            Buff = Nouveau

            Main_Form.Table_Teams_DB_Datas_2013.Rows(i)("Offset") = BitConverter.ToUInt32(Buff, 8 + i * 12)
            Main_Form.Table_Teams_DB_Datas_2013.Rows(i)("Lenght") = CUInt(Bloc.Length)
        Next

        Teams_DB_dt04_Unz = Buff
    End Sub

End Module
