Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Table_Teams_2011.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn257, Me.DataColumn258, Me.DataColumn259, Me.DataColumn260, Me.DataColumn261, Me.DataColumn262, Me.DataColumn263, Me.DataColumn264, Me.DataColumn265, Me.DataColumn266, Me.DataColumn267, Me.DataColumn268, Me.DataColumn269, Me.DataColumn270, Me.DataColumn271, Me.DataColumn272, Me.DataColumn273, Me.DataColumn274, Me.DataColumn295, Me.DataColumn296, Me.DataColumn297, Me.DataColumn298, Me.DataColumn299, Me.DataColumn300, Me.DataColumn301, Me.DataColumn302, Me.DataColumn646, Me.DataColumn647, Me.DataColumn650, Me.DataColumn651, Me.DataColumn995, Me.DataColumn1017, Me.DataColumn1018, Me.DataColumn1019, Me.DataColumn1016, Me.DataColumn1020, Me.DataColumn1021, Me.DataColumn1022, Me.DataColumn1023, Me.DataColumn1025, Me.DataColumn1026, Me.DataColumn1027, Me.DataColumn1028, Me.DataColumn1029, Me.DataColumn1030, Me.DataColumn1031, Me.DataColumn1032, Me.DataColumn1033, Me.DataColumn1034, Me.DataColumn1035, Me.DataColumn1036, Me.DataColumn1037, Me.DataColumn1038, Me.DataColumn1039, Me.DataColumn1040, Me.DataColumn1041, Me.DataColumn1042, Me.DataColumn1043, Me.DataColumn1044, Me.DataColumn1045, Me.DataColumn1046, Me.DataColumn1047, Me.DataColumn1048, Me.DataColumn1122, Me.DataColumn1123, Me.DataColumn1132, Me.DataColumn1133, Me.DataColumn1134, Me.DataColumn1135, Me.DataColumn1145, Me.DataColumn1146, Me.DataColumn1147, Me.DataColumn1148, Me.DataColumn1158, Me.DataColumn1686, Me.DataColumn1687, Me.DataColumn1688, Me.DataColumn1689, Me.DataColumn1690, Me.DataColumn1691, Me.DataColumn1692, Me.DataColumn1693, Me.DataColumn1694, Me.DataColumn1695, Me.DataColumn1720, Me.DataColumn1721, Me.DataColumn1722, Me.DataColumn1723, Me.DataColumn2304, Me.DataColumn2305, Me.DataColumn2306, Me.DataColumn2307, Me.DataColumn2308, Me.DataColumn2309, Me.DataColumn2310, Me.DataColumn2311, Me.DataColumn2312, Me.DataColumn2313, Me.DataColumn2314, Me.DataColumn2315, Me.DataColumn2316, Me.DataColumn2317, Me.DataColumn2318, Me.DataColumn2319, Me.DataColumn2320, Me.DataColumn2321, Me.DataColumn2322, Me.DataColumn2323, Me.DataColumn2324, Me.DataColumn2325, Me.DataColumn2326, Me.DataColumn2327, Me.DataColumn2328, Me.DataColumn2329, Me.DataColumn2330, Me.DataColumn2331, Me.DataColumn2332, Me.DataColumn2333, Me.DataColumn2334, Me.DataColumn2335, Me.DataColumn2336, Me.DataColumn2337, Me.DataColumn2338, Me.DataColumn2339, Me.DataColumn2340, Me.DataColumn2341, Me.DataColumn2342, Me.DataColumn2343, Me.DataColumn2364, Me.DataColumn2365, Me.DataColumn2366, Me.DataColumn2300, Me.DataColumn2164, Me.DataColumn2165, Me.DataColumn2166, Me.DataColumn2167, Me.DataColumn2168, Me.DataColumn2169, Me.DataColumn2170, Me.DataColumn2171, Me.DataColumn2172, Me.DataColumn2173, Me.DataColumn2174, Me.DataColumn2175, Me.DataColumn2176, Me.DataColumn2177, Me.DataColumn2178, Me.DataColumn2179, Me.DataColumn2180, Me.DataColumn2181, Me.DataColumn2182, Me.DataColumn2183, Me.DataColumn2184, Me.DataColumn2185, Me.DataColumn2186, Me.DataColumn2187, Me.DataColumn2188, Me.DataColumn2189, Me.DataColumn2190, Me.DataColumn2191, Me.DataColumn2192, Me.DataColumn2193, Me.DataColumn2194, Me.DataColumn2195, Me.DataColumn2196, Me.DataColumn2197, Me.DataColumn2198, Me.DataColumn2199, Me.DataColumn4051})
        Me.Table_Teams_2011.TableName = "Table_Teams_2011"
        '
        'DataColumn257
        '
        Me.DataColumn257.ColumnName = "Index"
        Me.DataColumn257.DataType = GetType(Short)
        '
        'DataColumn258
        '
        Me.DataColumn258.ColumnName = "TeamName1"
        '
        'DataColumn259
        '
        Me.DataColumn259.ColumnName = "TeamName2"
        '
        'DataColumn260
        '
        Me.DataColumn260.ColumnName = "TeamAbrev"
        '
        'DataColumn261
        '
        Me.DataColumn261.ColumnName = "Stadium"
        Me.DataColumn261.DataType = GetType(Integer)
        '
        'DataColumn262
        '
        Me.DataColumn262.ColumnName = "Chants"
        Me.DataColumn262.DataType = GetType(Short)
        '
        'DataColumn263
        '
        Me.DataColumn263.ColumnName = "Flags"
        Me.DataColumn263.DataType = GetType(Short)
        '
        'DataColumn264
        '
        Me.DataColumn264.ColumnName = "SlotFlag"
        Me.DataColumn264.DataType = GetType(Short)
        '
        'DataColumn265
        '
        Me.DataColumn265.ColumnName = "ActivChant"
        Me.DataColumn265.DataType = GetType(Boolean)
        '
        'DataColumn266
        '
        Me.DataColumn266.ColumnName = "Color1"
        '
        'DataColumn267
        '
        Me.DataColumn267.ColumnName = "Color2"
        '
        'DataColumn268
        '
        Me.DataColumn268.ColumnName = "Color3"
        '
        'DataColumn269
        '
        Me.DataColumn269.ColumnName = "ColorFlag"
        '
        'DataColumn270
        '
        Me.DataColumn270.ColumnName = "HomeStadium"
        '
        'DataColumn271
        '
        Me.DataColumn271.ColumnName = "Built"
        '
        'DataColumn272
        '
        Me.DataColumn272.ColumnName = "Capacity"
        '
        'DataColumn273
        '
        Me.DataColumn273.ColumnName = "City"
        '
        'DataColumn274
        '
        Me.DataColumn274.ColumnName = "HomeBall"
        '
        'DataColumn295
        '
        Me.DataColumn295.ColumnName = "GKHomeLoc"
        Me.DataColumn295.DataType = GetType(Short)
        '
        'DataColumn296
        '
        Me.DataColumn296.ColumnName = "GKAwayLoc"
        Me.DataColumn296.DataType = GetType(Short)
        '
        'DataColumn297
        '
        Me.DataColumn297.ColumnName = "PlHomeLoc"
        Me.DataColumn297.DataType = GetType(Short)
        '
        'DataColumn298
        '
        Me.DataColumn298.ColumnName = "PlAwayLoc"
        Me.DataColumn298.DataType = GetType(Short)
        '
        'DataColumn299
        '
        Me.DataColumn299.ColumnName = "ActivGKHome"
        Me.DataColumn299.DataType = GetType(Short)
        '
        'DataColumn300
        '
        Me.DataColumn300.ColumnName = "ActivGKAway"
        Me.DataColumn300.DataType = GetType(Short)
        '
        'DataColumn301
        '
        Me.DataColumn301.ColumnName = "ActivPlHOme"
        Me.DataColumn301.DataType = GetType(Short)
        '
        'DataColumn302
        '
        Me.DataColumn302.ColumnName = "ActivPlAway"
        Me.DataColumn302.DataType = GetType(Short)
        '
        'DataColumn646
        '
        Me.DataColumn646.ColumnName = "ID_Kits"
        Me.DataColumn646.DataType = GetType(UInt16)
        '
        'DataColumn647
        '
        Me.DataColumn647.ColumnName = "ID_Rosters"
        Me.DataColumn647.DataType = GetType(UInt16)
        '
        'DataColumn650
        '
        Me.DataColumn650.ColumnName = "ActivID1"
        Me.DataColumn650.DataType = GetType(Short)
        '
        'DataColumn651
        '
        Me.DataColumn651.ColumnName = "ActivID22"
        Me.DataColumn651.DataType = GetType(Short)
        '
        'DataColumn995
        '
        Me.DataColumn995.ColumnName = "IDLogo"
        Me.DataColumn995.DataType = GetType(Integer)
        '
        'DataColumn1017
        '
        Me.DataColumn1017.ColumnName = "GKHome3DModel"
        Me.DataColumn1017.DataType = GetType(UInt16)
        '
        'DataColumn1018
        '
        Me.DataColumn1018.ColumnName = "GKHomeCollar"
        Me.DataColumn1018.DataType = GetType(Short)
        '
        'DataColumn1019
        '
        Me.DataColumn1019.ColumnName = "GKHomeFlag"
        Me.DataColumn1019.DataType = GetType(Boolean)
        '
        'DataColumn1016
        '
        Me.DataColumn1016.ColumnName = "GKHomeBackNameLoc"
        Me.DataColumn1016.DataType = GetType(Short)
        '
        'DataColumn1020
        '
        Me.DataColumn1020.ColumnName = "GKHomeNameShape"
        Me.DataColumn1020.DataType = GetType(Short)
        '
        'DataColumn1021
        '
        Me.DataColumn1021.ColumnName = "GKHomeShortNumPos"
        Me.DataColumn1021.DataType = GetType(Short)
        '
        'DataColumn1022
        '
        Me.DataColumn1022.ColumnName = "GKHomeFrontNumPos"
        Me.DataColumn1022.DataType = GetType(Short)
        '
        'DataColumn1023
        '
        Me.DataColumn1023.ColumnName = "GKHomeShirtColor"
        '
        'DataColumn1025
        '
        Me.DataColumn1025.ColumnName = "PlHome3DModel"
        Me.DataColumn1025.DataType = GetType(UInt16)
        '
        'DataColumn1026
        '
        Me.DataColumn1026.Caption = "PlHomeCollar"
        Me.DataColumn1026.ColumnName = "PlHomeCollar"
        Me.DataColumn1026.DataType = GetType(Short)
        '
        'DataColumn1027
        '
        Me.DataColumn1027.ColumnName = "PlHomeFlag"
        Me.DataColumn1027.DataType = GetType(Boolean)
        '
        'DataColumn1028
        '
        Me.DataColumn1028.ColumnName = "PlHomeBackNameLoc"
        Me.DataColumn1028.DataType = GetType(Short)
        '
        'DataColumn1029
        '
        Me.DataColumn1029.ColumnName = "PlHomeNameShape"
        Me.DataColumn1029.DataType = GetType(Short)
        '
        'DataColumn1030
        '
        Me.DataColumn1030.ColumnName = "PlHomeShortNumPos"
        Me.DataColumn1030.DataType = GetType(Short)
        '
        'DataColumn1031
        '
        Me.DataColumn1031.ColumnName = "PlHomeFrontNumPos"
        Me.DataColumn1031.DataType = GetType(Short)
        '
        'DataColumn1032
        '
        Me.DataColumn1032.ColumnName = "PlHomeShirtColor"
        '
        'DataColumn1033
        '
        Me.DataColumn1033.ColumnName = "GKAway3DModel"
        Me.DataColumn1033.DataType = GetType(UInt16)
        '
        'DataColumn1034
        '
        Me.DataColumn1034.ColumnName = "GKAwayCollar"
        Me.DataColumn1034.DataType = GetType(Short)
        '
        'DataColumn1035
        '
        Me.DataColumn1035.ColumnName = "GKAwayFlag"
        Me.DataColumn1035.DataType = GetType(Boolean)
        '
        'DataColumn1036
        '
        Me.DataColumn1036.ColumnName = "GKAwayBackNameLoc"
        Me.DataColumn1036.DataType = GetType(Short)
        '
        'DataColumn1037
        '
        Me.DataColumn1037.ColumnName = "GKAwayNameShape"
        Me.DataColumn1037.DataType = GetType(Short)
        '
        'DataColumn1038
        '
        Me.DataColumn1038.ColumnName = "GKAwayShortNumPos"
        Me.DataColumn1038.DataType = GetType(Short)
        '
        'DataColumn1039
        '
        Me.DataColumn1039.ColumnName = "GKAwayFrontNumPos"
        Me.DataColumn1039.DataType = GetType(Short)
        '
        'DataColumn1040
        '
        Me.DataColumn1040.ColumnName = "GKAwayShirtColor"
        '
        'DataColumn1041
        '
        Me.DataColumn1041.ColumnName = "PlAway3DModel"
        Me.DataColumn1041.DataType = GetType(UInt16)
        '
        'DataColumn1042
        '
        Me.DataColumn1042.ColumnName = "PlAwayCollar"
        Me.DataColumn1042.DataType = GetType(Short)
        '
        'DataColumn1043
        '
        Me.DataColumn1043.ColumnName = "PlAwayFlag"
        Me.DataColumn1043.DataType = GetType(Boolean)
        '
        'DataColumn1044
        '
        Me.DataColumn1044.ColumnName = "PlAwayBackNameLoc"
        Me.DataColumn1044.DataType = GetType(Short)
        '
        'DataColumn1045
        '
        Me.DataColumn1045.ColumnName = "PlAwayNameShape"
        Me.DataColumn1045.DataType = GetType(Short)
        '
        'DataColumn1046
        '
        Me.DataColumn1046.ColumnName = "PlAwayShortNumPos"
        Me.DataColumn1046.DataType = GetType(Short)
        '
        'DataColumn1047
        '
        Me.DataColumn1047.ColumnName = "PlAwayFrontNumPos"
        Me.DataColumn1047.DataType = GetType(Short)
        '
        'DataColumn1048
        '
        Me.DataColumn1048.ColumnName = "PlAwayShirtColor"
        '
        'DataColumn1122
        '
        Me.DataColumn1122.ColumnName = "ID3"
        Me.DataColumn1122.DataType = GetType(UInt16)
        '
        'DataColumn1123
        '
        Me.DataColumn1123.ColumnName = "ID"
        Me.DataColumn1123.DataType = GetType(UInt16)
        '
        'DataColumn1132
        '
        Me.DataColumn1132.ColumnName = "GKHomeSleeve"
        Me.DataColumn1132.DataType = GetType(Short)
        '
        'DataColumn1133
        '
        Me.DataColumn1133.ColumnName = "PlHomeSleeve"
        Me.DataColumn1133.DataType = GetType(Short)
        '
        'DataColumn1134
        '
        Me.DataColumn1134.ColumnName = "GKAwaySleeve"
        Me.DataColumn1134.DataType = GetType(Short)
        '
        'DataColumn1135
        '
        Me.DataColumn1135.ColumnName = "PlAwaySleeve"
        Me.DataColumn1135.DataType = GetType(Short)
        '
        'DataColumn1145
        '
        Me.DataColumn1145.ColumnName = "TeamName_French"
        '
        'DataColumn1146
        '
        Me.DataColumn1146.ColumnName = "TeamName_German"
        '
        'DataColumn1147
        '
        Me.DataColumn1147.ColumnName = "TeamName_Italian"
        '
        'DataColumn1148
        '
        Me.DataColumn1148.ColumnName = "TeamName_Spanish"
        '
        'DataColumn1158
        '
        Me.DataColumn1158.ColumnName = "TeamName_Portugues"
        '
        'DataColumn1686
        '
        Me.DataColumn1686.ColumnName = "TeamName_Japanese"
        '
        'DataColumn1687
        '
        Me.DataColumn1687.ColumnName = "TeamName_Korean"
        '
        'DataColumn1688
        '
        Me.DataColumn1688.ColumnName = "TeamName_Chinese"
        '
        'DataColumn1689
        '
        Me.DataColumn1689.ColumnName = "TeamName_USA"
        '
        'DataColumn1690
        '
        Me.DataColumn1690.ColumnName = "TeamName_Polish"
        '
        'DataColumn1691
        '
        Me.DataColumn1691.ColumnName = "TeamName_Mexican"
        '
        'DataColumn1692
        '
        Me.DataColumn1692.ColumnName = "TeamName_Russian"
        '
        'DataColumn1693
        '
        Me.DataColumn1693.ColumnName = "TeamName_Greek"
        '
        'DataColumn1694
        '
        Me.DataColumn1694.ColumnName = "TeamName_Swedish"
        '
        'DataColumn1695
        '
        Me.DataColumn1695.ColumnName = "TeamName_Dutch"
        '
        'DataColumn1720
        '
        Me.DataColumn1720.ColumnName = "Red_1"
        Me.DataColumn1720.DataType = GetType(Short)
        '
        'DataColumn1721
        '
        Me.DataColumn1721.ColumnName = "Green_1"
        Me.DataColumn1721.DataType = GetType(Short)
        '
        'DataColumn1722
        '
        Me.DataColumn1722.ColumnName = "Blue_1"
        Me.DataColumn1722.DataType = GetType(Short)
        '
        'DataColumn1723
        '
        Me.DataColumn1723.ColumnName = "Offset_Banner"
        Me.DataColumn1723.DataType = GetType(Short)
        '
        'DataColumn2304
        '
        Me.DataColumn2304.ColumnName = "GKHomeBack_Num_Pos_LR"
        Me.DataColumn2304.DataType = GetType(Short)
        '
        'DataColumn2305
        '
        Me.DataColumn2305.ColumnName = "GKHomeBack_Num_Size"
        Me.DataColumn2305.DataType = GetType(Short)
        '
        'DataColumn2306
        '
        Me.DataColumn2306.ColumnName = "GKHomeFront_Num_Pos_UD"
        Me.DataColumn2306.DataType = GetType(Short)
        '
        'DataColumn2307
        '
        Me.DataColumn2307.ColumnName = "GKHomeFront_Num_Pos_LR"
        Me.DataColumn2307.DataType = GetType(Short)
        '
        'DataColumn2308
        '
        Me.DataColumn2308.ColumnName = "GKHomeShort_Num_Size"
        Me.DataColumn2308.DataType = GetType(Short)
        '
        'DataColumn2309
        '
        Me.DataColumn2309.ColumnName = "GKHomeShort_Num_Pos_LR"
        Me.DataColumn2309.DataType = GetType(Short)
        '
        'DataColumn2310
        '
        Me.DataColumn2310.ColumnName = "GKHomeShort_Num_Pos_UD"
        Me.DataColumn2310.DataType = GetType(Short)
        '
        'DataColumn2311
        '
        Me.DataColumn2311.ColumnName = "GKHome_Font_Pos"
        Me.DataColumn2311.DataType = GetType(Short)
        '
        'DataColumn2312
        '
        Me.DataColumn2312.ColumnName = "GKHome_Font_Size"
        Me.DataColumn2312.DataType = GetType(Short)
        '
        'DataColumn2313
        '
        Me.DataColumn2313.ColumnName = "GKHome_Tecfit"
        Me.DataColumn2313.DataType = GetType(Short)
        '
        'DataColumn2314
        '
        Me.DataColumn2314.ColumnName = "PlHomeBack_Num_Pos_LR"
        Me.DataColumn2314.DataType = GetType(Short)
        '
        'DataColumn2315
        '
        Me.DataColumn2315.ColumnName = "PlHomeBack_Num_Size"
        Me.DataColumn2315.DataType = GetType(Short)
        '
        'DataColumn2316
        '
        Me.DataColumn2316.ColumnName = "PlHomeFront_Num_Pos_UD"
        Me.DataColumn2316.DataType = GetType(Short)
        '
        'DataColumn2317
        '
        Me.DataColumn2317.ColumnName = "PlHomeFront_Num_Pos_LR"
        Me.DataColumn2317.DataType = GetType(Short)
        '
        'DataColumn2318
        '
        Me.DataColumn2318.ColumnName = "PlHomeShort_Num_Size"
        Me.DataColumn2318.DataType = GetType(Short)
        '
        'DataColumn2319
        '
        Me.DataColumn2319.ColumnName = "PlHomeShort_Num_Pos_LR"
        Me.DataColumn2319.DataType = GetType(Short)
        '
        'DataColumn2320
        '
        Me.DataColumn2320.ColumnName = "PlHomeShort_Num_Pos_UD"
        Me.DataColumn2320.DataType = GetType(Short)
        '
        'DataColumn2321
        '
        Me.DataColumn2321.ColumnName = "PlHome_Font_Pos"
        Me.DataColumn2321.DataType = GetType(Short)
        '
        'DataColumn2322
        '
        Me.DataColumn2322.ColumnName = "PlHome_Font_Size"
        Me.DataColumn2322.DataType = GetType(Short)
        '
        'DataColumn2323
        '
        Me.DataColumn2323.ColumnName = "PlHome_Tecfit"
        Me.DataColumn2323.DataType = GetType(Short)
        '
        'DataColumn2324
        '
        Me.DataColumn2324.ColumnName = "GKAwayBack_Num_Pos_LR"
        Me.DataColumn2324.DataType = GetType(Short)
        '
        'DataColumn2325
        '
        Me.DataColumn2325.ColumnName = "GKAwayBack_Num_Size"
        Me.DataColumn2325.DataType = GetType(Short)
        '
        'DataColumn2326
        '
        Me.DataColumn2326.ColumnName = "GKAwayFront_Num_Pos_UD"
        Me.DataColumn2326.DataType = GetType(Short)
        '
        'DataColumn2327
        '
        Me.DataColumn2327.ColumnName = "GKAwayFront_Num_Pos_LR"
        Me.DataColumn2327.DataType = GetType(Short)
        '
        'DataColumn2328
        '
        Me.DataColumn2328.ColumnName = "GKAwayShort_Num_Size"
        Me.DataColumn2328.DataType = GetType(Short)
        '
        'DataColumn2329
        '
        Me.DataColumn2329.ColumnName = "GKAwayShort_Num_Pos_LR"
        Me.DataColumn2329.DataType = GetType(Short)
        '
        'DataColumn2330
        '
        Me.DataColumn2330.ColumnName = "GKAwayShort_Num_Pos_UD"
        Me.DataColumn2330.DataType = GetType(Short)
        '
        'DataColumn2331
        '
        Me.DataColumn2331.ColumnName = "GKAway_Font_Pos"
        Me.DataColumn2331.DataType = GetType(Short)
        '
        'DataColumn2332
        '
        Me.DataColumn2332.ColumnName = "GKAway_Font_Size"
        Me.DataColumn2332.DataType = GetType(Short)
        '
        'DataColumn2333
        '
        Me.DataColumn2333.ColumnName = "GKAway_Tecfit"
        Me.DataColumn2333.DataType = GetType(Short)
        '
        'DataColumn2334
        '
        Me.DataColumn2334.ColumnName = "PlAwayBack_Num_Pos_LR"
        Me.DataColumn2334.DataType = GetType(Short)
        '
        'DataColumn2335
        '
        Me.DataColumn2335.ColumnName = "PlAwayBack_Num_Size"
        Me.DataColumn2335.DataType = GetType(Short)
        '
        'DataColumn2336
        '
        Me.DataColumn2336.ColumnName = "PlAwayFront_Num_Pos_UD"
        Me.DataColumn2336.DataType = GetType(Short)
        '
        'DataColumn2337
        '
        Me.DataColumn2337.ColumnName = "PlAwayFront_Num_Pos_LR"
        Me.DataColumn2337.DataType = GetType(Short)
        '
        'DataColumn2338
        '
        Me.DataColumn2338.ColumnName = "PlAwayShort_Num_Size"
        Me.DataColumn2338.DataType = GetType(Short)
        '
        'DataColumn2339
        '
        Me.DataColumn2339.ColumnName = "PlAwayShort_Num_Pos_LR"
        Me.DataColumn2339.DataType = GetType(Short)
        '
        'DataColumn2340
        '
        Me.DataColumn2340.ColumnName = "PlAwayShort_Num_Pos_UD"
        Me.DataColumn2340.DataType = GetType(Short)
        '
        'DataColumn2341
        '
        Me.DataColumn2341.ColumnName = "PlAway_Font_Pos"
        Me.DataColumn2341.DataType = GetType(Short)
        '
        'DataColumn2342
        '
        Me.DataColumn2342.ColumnName = "PlAway_Font_Size"
        Me.DataColumn2342.DataType = GetType(Short)
        '
        'DataColumn2343
        '
        Me.DataColumn2343.ColumnName = "PlAway_Tecfit"
        Me.DataColumn2343.DataType = GetType(Short)
        '
        'DataColumn2364
        '
        Me.DataColumn2364.ColumnName = "TeamName_Brasilian"
        '
        'DataColumn2365
        '
        Me.DataColumn2365.ColumnName = "TeamName_Turkish"
        '
        'DataColumn2366
        '
        Me.DataColumn2366.ColumnName = "TeamName_Unk"
        '
        'DataColumn2300
        '
        Me.DataColumn2300.ColumnName = "ID_Formation"
        Me.DataColumn2300.DataType = GetType(UInt32)
        '
        'DataColumn2164
        '
        Me.DataColumn2164.ColumnName = "GKHomeFront_Num_Size"
        Me.DataColumn2164.DataType = GetType(Short)
        '
        'DataColumn2165
        '
        Me.DataColumn2165.ColumnName = "PlHomeFront_Num_Size"
        Me.DataColumn2165.DataType = GetType(Short)
        '
        'DataColumn2166
        '
        Me.DataColumn2166.ColumnName = "GKAwayFront_Num_Size"
        Me.DataColumn2166.DataType = GetType(Short)
        '
        'DataColumn2167
        '
        Me.DataColumn2167.ColumnName = "PlAwayFront_Num_Size"
        Me.DataColumn2167.DataType = GetType(Short)
        '
        'DataColumn2168
        '
        Me.DataColumn2168.ColumnName = "GKHomeShortColor"
        '
        'DataColumn2169
        '
        Me.DataColumn2169.ColumnName = "PlHomeShortColor"
        '
        'DataColumn2170
        '
        Me.DataColumn2170.ColumnName = "GKAwayShortColor"
        '
        'DataColumn2171
        '
        Me.DataColumn2171.ColumnName = "PlAwayShortColor"
        '
        'DataColumn2172
        '
        Me.DataColumn2172.ColumnName = "GKHomeSocksColor"
        '
        'DataColumn2173
        '
        Me.DataColumn2173.ColumnName = "PlHomeSocksColor"
        '
        'DataColumn2174
        '
        Me.DataColumn2174.ColumnName = "GKAwaySocksColor"
        '
        'DataColumn2175
        '
        Me.DataColumn2175.ColumnName = "PlAwaySocksColor"
        '
        'DataColumn2176
        '
        Me.DataColumn2176.ColumnName = "GKHomeSecondShirtColor"
        '
        'DataColumn2177
        '
        Me.DataColumn2177.ColumnName = "PlHomeSecondShirtColor"
        '
        'DataColumn2178
        '
        Me.DataColumn2178.ColumnName = "GKAwaySecondShirtColor"
        '
        'DataColumn2179
        '
        Me.DataColumn2179.ColumnName = "PlAwaySecondShirtColor"
        '
        'DataColumn2180
        '
        Me.DataColumn2180.ColumnName = "GKHome_Icon_Form"
        Me.DataColumn2180.DataType = GetType(Short)
        '
        'DataColumn2181
        '
        Me.DataColumn2181.ColumnName = "PlHome_Icon_Form"
        Me.DataColumn2181.DataType = GetType(Short)
        '
        'DataColumn2182
        '
        Me.DataColumn2182.ColumnName = "GKAway_Icon_Form"
        Me.DataColumn2182.DataType = GetType(Short)
        '
        'DataColumn2183
        '
        Me.DataColumn2183.ColumnName = "PlAway_Icon_Form"
        Me.DataColumn2183.DataType = GetType(Short)
        '
        'DataColumn2184
        '
        Me.DataColumn2184.ColumnName = "GKHome_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn2184.DataType = GetType(Short)
        '
        'DataColumn2185
        '
        Me.DataColumn2185.ColumnName = "GKHome_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn2185.DataType = GetType(Short)
        '
        'DataColumn2186
        '
        Me.DataColumn2186.ColumnName = "GKHome_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn2186.DataType = GetType(Short)
        '
        'DataColumn2187
        '
        Me.DataColumn2187.ColumnName = "GKHome_Short_Sleeve_Badge_Right_Pos"
        Me.DataColumn2187.DataType = GetType(Short)
        '
        'DataColumn2188
        '
        Me.DataColumn2188.ColumnName = "PlHome_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn2188.DataType = GetType(Short)
        '
        'DataColumn2189
        '
        Me.DataColumn2189.ColumnName = "PlHome_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn2189.DataType = GetType(Short)
        '
        'DataColumn2190
        '
        Me.DataColumn2190.ColumnName = "PlHome_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn2190.DataType = GetType(Short)
        '
        'DataColumn2191
        '
        Me.DataColumn2191.ColumnName = "PlHome_Short_Sleeve_Badge_Right_Pos"
        Me.DataColumn2191.DataType = GetType(Short)
        '
        'DataColumn2192
        '
        Me.DataColumn2192.ColumnName = "GKAway_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn2192.DataType = GetType(Short)
        '
        'DataColumn2193
        '
        Me.DataColumn2193.ColumnName = "GKAway_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn2193.DataType = GetType(Short)
        '
        'DataColumn2194
        '
        Me.DataColumn2194.ColumnName = "GKAway_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn2194.DataType = GetType(Short)
        '
        'DataColumn2195
        '
        Me.DataColumn2195.ColumnName = "GKAway_Short_Sleeve_Badge_Right_Pos"
        Me.DataColumn2195.DataType = GetType(Short)
        '
        'DataColumn2196
        '
        Me.DataColumn2196.ColumnName = "PlAway_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn2196.DataType = GetType(Short)
        '
        'DataColumn2197
        '
        Me.DataColumn2197.ColumnName = "PlAway_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn2197.DataType = GetType(Short)
        '
        'DataColumn2198
        '
        Me.DataColumn2198.ColumnName = "PlAway_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn2198.DataType = GetType(Short)
        '
        'DataColumn2199
        '
        Me.DataColumn2199.ColumnName = "PlAway_Short_Sleeve_Badge_Right_Pos"
        '
        'DataColumn4051
        '
        Me.DataColumn4051.ColumnName = "Order_Base"
        Me.DataColumn4051.DataType = GetType(Short)
        '
        'TableFormationTmpOF1_2011
        '
        Me.TableFormationTmpOF1_2011.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn611, Me.DataColumn612, Me.DataColumn615, Me.DataColumn616, Me.DataColumn617, Me.DataColumn618, Me.DataColumn619, Me.DataColumn620, Me.DataColumn621, Me.DataColumn622, Me.DataColumn623, Me.DataColumn624, Me.DataColumn625, Me.DataColumn626, Me.DataColumn1014, Me.DataColumn3426, Me.DataColumn3427, Me.DataColumn3428, Me.DataColumn3429, Me.DataColumn3430, Me.DataColumn3431, Me.DataColumn3432})
        Me.TableFormationTmpOF1_2011.TableName = "TableFormationTmpOF1_2011"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Nom"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "N°"
        Me.DataColumn3.DataType = GetType(Short)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "IDJoueur"
        Me.DataColumn4.DataType = GetType(UInt32)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Index"
        Me.DataColumn5.DataType = GetType(Short)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "IDLigne"
        Me.DataColumn6.DataType = GetType(Short)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PositionEnre"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PlayerPositionX"
        Me.DataColumn8.DataType = GetType(Short)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PlayerPositionY"
        Me.DataColumn9.DataType = GetType(Short)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PlayerPosition"
        Me.DataColumn10.DataType = GetType(Short)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "AttackArrow"
        Me.DataColumn11.DataType = GetType(Short)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "Defence"
        Me.DataColumn12.DataType = GetType(Short)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "Marking"
        Me.DataColumn13.DataType = GetType(Short)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PlayerPositionXPA"
        Me.DataColumn14.DataType = GetType(Short)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PlayerPositionYPA"
        Me.DataColumn15.DataType = GetType(Short)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PlayerPositionPA"
        Me.DataColumn16.DataType = GetType(Short)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "AttackArrowPA"
        Me.DataColumn17.DataType = GetType(Short)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "DefencePA"
        Me.DataColumn18.DataType = GetType(Short)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "MarkingPA"
        Me.DataColumn19.DataType = GetType(Short)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PlayerPositionXPB"
        Me.DataColumn20.DataType = GetType(Short)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "PlayerPositionYPB"
        Me.DataColumn21.DataType = GetType(Short)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "PlayerPositionPB"
        Me.DataColumn22.DataType = GetType(Short)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "AttackArrowPB"
        Me.DataColumn23.DataType = GetType(Short)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "DefencePB"
        Me.DataColumn24.DataType = GetType(Short)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "MarkingPB"
        Me.DataColumn25.DataType = GetType(Short)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "FKL"
        Me.DataColumn26.DataType = GetType(Short)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "FKS"
        Me.DataColumn27.DataType = GetType(Short)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "FK2"
        Me.DataColumn28.DataType = GetType(Short)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "CKL"
        Me.DataColumn29.DataType = GetType(Short)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "CKR"
        Me.DataColumn30.DataType = GetType(Short)
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "Pen"
        Me.DataColumn75.DataType = GetType(Short)
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "Cap"
        Me.DataColumn76.DataType = GetType(Short)
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "GamePlanB"
        Me.DataColumn77.DataType = GetType(Short)
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "GamePlanA"
        Me.DataColumn78.DataType = GetType(Short)
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "GamePlanX"
        Me.DataColumn79.DataType = GetType(Short)
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "GamePlanY"
        Me.DataColumn80.DataType = GetType(Short)
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn81.DataType = GetType(Short)
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "ModifierPlanJeu"
        Me.DataColumn82.DataType = GetType(Short)
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "ChgtAD"
        Me.DataColumn83.DataType = GetType(Short)
        '
        'DataColumn84
        '
        Me.DataColumn84.ColumnName = "LigneArriereN"
        Me.DataColumn84.DataType = GetType(Short)
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "HorsJeuN"
        Me.DataColumn85.DataType = GetType(Short)
        '
        'DataColumn86
        '
        Me.DataColumn86.ColumnName = "LigneArriereA"
        Me.DataColumn86.DataType = GetType(Short)
        '
        'DataColumn87
        '
        Me.DataColumn87.ColumnName = "HorsJeuA"
        Me.DataColumn87.DataType = GetType(Short)
        '
        'DataColumn88
        '
        Me.DataColumn88.ColumnName = "LigneArriereB"
        Me.DataColumn88.DataType = GetType(Short)
        '
        'DataColumn89
        '
        Me.DataColumn89.ColumnName = "HorsJeuB"
        Me.DataColumn89.DataType = GetType(Short)
        '
        'DataColumn90
        '
        Me.DataColumn90.ColumnName = "OverlapCB"
        Me.DataColumn90.DataType = GetType(Short)
        '
        'DataColumn611
        '
        Me.DataColumn611.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn611.DataType = GetType(Short)
        '
        'DataColumn612
        '
        Me.DataColumn612.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn612.DataType = GetType(Short)
        '
        'DataColumn615
        '
        Me.DataColumn615.ColumnName = "GK"
        '
        'DataColumn616
        '
        Me.DataColumn616.ColumnName = "SWP"
        '
        'DataColumn617
        '
        Me.DataColumn617.ColumnName = "CB"
        '
        'DataColumn618
        '
        Me.DataColumn618.ColumnName = "SB"
        '
        'DataColumn619
        '
        Me.DataColumn619.ColumnName = "DMF"
        '
        'DataColumn620
        '
        Me.DataColumn620.ColumnName = "WB"
        '
        'DataColumn621
        '
        Me.DataColumn621.ColumnName = "CMF"
        '
        'DataColumn622
        '
        Me.DataColumn622.ColumnName = "SMF"
        '
        'DataColumn623
        '
        Me.DataColumn623.ColumnName = "AMF"
        '
        'DataColumn624
        '
        Me.DataColumn624.ColumnName = "WF"
        '
        'DataColumn625
        '
        Me.DataColumn625.ColumnName = "SS"
        '
        'DataColumn626
        '
        Me.DataColumn626.ColumnName = "CF"
        '
        'DataColumn1014
        '
        Me.DataColumn1014.ColumnName = "PlayerOrder"
        Me.DataColumn1014.DataType = GetType(Short)
        '
        'DataColumn3426
        '
        Me.DataColumn3426.ColumnName = "PlayerSupport"
        Me.DataColumn3426.DataType = GetType(Integer)
        '
        'DataColumn3427
        '
        Me.DataColumn3427.ColumnName = "SupportRange"
        Me.DataColumn3427.DataType = GetType(Integer)
        '
        'DataColumn3428
        '
        Me.DataColumn3428.ColumnName = "PositionSwitch"
        Me.DataColumn3428.DataType = GetType(Integer)
        '
        'DataColumn3429
        '
        Me.DataColumn3429.ColumnName = "AttackingStyle"
        Me.DataColumn3429.DataType = GetType(Integer)
        '
        'DataColumn3430
        '
        Me.DataColumn3430.ColumnName = "Pressing"
        Me.DataColumn3430.DataType = GetType(Integer)
        '
        'DataColumn3431
        '
        Me.DataColumn3431.ColumnName = "DefensiveLine"
        Me.DataColumn3431.DataType = GetType(Integer)
        '
        'DataColumn3432
        '
        Me.DataColumn3432.ColumnName = "Compactness"
        Me.DataColumn3432.DataType = GetType(Integer)
        '
        'TableFormationTmp_OF2_2011
        '
        Me.TableFormationTmp_OF2_2011.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn91, Me.DataColumn92, Me.DataColumn93, Me.DataColumn94, Me.DataColumn95, Me.DataColumn96, Me.DataColumn97, Me.DataColumn98, Me.DataColumn99, Me.DataColumn100, Me.DataColumn101, Me.DataColumn102, Me.DataColumn103, Me.DataColumn104, Me.DataColumn105, Me.DataColumn106, Me.DataColumn107, Me.DataColumn198, Me.DataColumn199, Me.DataColumn200, Me.DataColumn201, Me.DataColumn202, Me.DataColumn203, Me.DataColumn204, Me.DataColumn205, Me.DataColumn206, Me.DataColumn207, Me.DataColumn208, Me.DataColumn209, Me.DataColumn210, Me.DataColumn275, Me.DataColumn276, Me.DataColumn277, Me.DataColumn278, Me.DataColumn279, Me.DataColumn280, Me.DataColumn281, Me.DataColumn282, Me.DataColumn283, Me.DataColumn284, Me.DataColumn285, Me.DataColumn286, Me.DataColumn287, Me.DataColumn288, Me.DataColumn289, Me.DataColumn613, Me.DataColumn614, Me.DataColumn627, Me.DataColumn628, Me.DataColumn629, Me.DataColumn630, Me.DataColumn631, Me.DataColumn632, Me.DataColumn633, Me.DataColumn634, Me.DataColumn635, Me.DataColumn636, Me.DataColumn637, Me.DataColumn638, Me.DataColumn1015, Me.DataColumn3416, Me.DataColumn3417, Me.DataColumn3418, Me.DataColumn3419, Me.DataColumn3420, Me.DataColumn3421, Me.DataColumn3422, Me.DataColumn3423, Me.DataColumn3424, Me.DataColumn3425})
        Me.TableFormationTmp_OF2_2011.TableName = "TableFormationTmp_OF2_2011"
        '
        'DataColumn91
        '
        Me.DataColumn91.ColumnName = "Nom"
        '
        'DataColumn92
        '
        Me.DataColumn92.ColumnName = "N°"
        Me.DataColumn92.DataType = GetType(Short)
        '
        'DataColumn93
        '
        Me.DataColumn93.ColumnName = "IDJoueur"
        Me.DataColumn93.DataType = GetType(UInt32)
        '
        'DataColumn94
        '
        Me.DataColumn94.ColumnName = "Index"
        Me.DataColumn94.DataType = GetType(Short)
        '
        'DataColumn95
        '
        Me.DataColumn95.ColumnName = "IDLigne"
        Me.DataColumn95.DataType = GetType(Short)
        '
        'DataColumn96
        '
        Me.DataColumn96.ColumnName = "PositionEnre"
        '
        'DataColumn97
        '
        Me.DataColumn97.ColumnName = "PlayerPositionX"
        Me.DataColumn97.DataType = GetType(Short)
        '
        'DataColumn98
        '
        Me.DataColumn98.ColumnName = "PlayerPositionY"
        Me.DataColumn98.DataType = GetType(Short)
        '
        'DataColumn99
        '
        Me.DataColumn99.ColumnName = "PlayerPosition"
        Me.DataColumn99.DataType = GetType(Short)
        '
        'DataColumn100
        '
        Me.DataColumn100.ColumnName = "AttackArrow"
        Me.DataColumn100.DataType = GetType(Short)
        '
        'DataColumn101
        '
        Me.DataColumn101.ColumnName = "Defence"
        Me.DataColumn101.DataType = GetType(Short)
        '
        'DataColumn102
        '
        Me.DataColumn102.ColumnName = "Marking"
        Me.DataColumn102.DataType = GetType(Short)
        '
        'DataColumn103
        '
        Me.DataColumn103.ColumnName = "PlayerPositionXPA"
        Me.DataColumn103.DataType = GetType(Short)
        '
        'DataColumn104
        '
        Me.DataColumn104.ColumnName = "PlayerPositionYPA"
        Me.DataColumn104.DataType = GetType(Short)
        '
        'DataColumn105
        '
        Me.DataColumn105.ColumnName = "PlayerPositionPA"
        Me.DataColumn105.DataType = GetType(Short)
        '
        'DataColumn106
        '
        Me.DataColumn106.ColumnName = "AttackArrowPA"
        Me.DataColumn106.DataType = GetType(Short)
        '
        'DataColumn107
        '
        Me.DataColumn107.ColumnName = "DefencePA"
        Me.DataColumn107.DataType = GetType(Short)
        '
        'DataColumn198
        '
        Me.DataColumn198.ColumnName = "MarkingPA"
        Me.DataColumn198.DataType = GetType(Short)
        '
        'DataColumn199
        '
        Me.DataColumn199.ColumnName = "PlayerPositionXPB"
        Me.DataColumn199.DataType = GetType(Short)
        '
        'DataColumn200
        '
        Me.DataColumn200.ColumnName = "PlayerPositionYPB"
        Me.DataColumn200.DataType = GetType(Short)
        '
        'DataColumn201
        '
        Me.DataColumn201.ColumnName = "PlayerPositionPB"
        Me.DataColumn201.DataType = GetType(Short)
        '
        'DataColumn202
        '
        Me.DataColumn202.ColumnName = "AttackArrowPB"
        Me.DataColumn202.DataType = GetType(Short)
        '
        'DataColumn203
        '
        Me.DataColumn203.ColumnName = "DefencePB"
        Me.DataColumn203.DataType = GetType(Short)
        '
        'DataColumn204
        '
        Me.DataColumn204.ColumnName = "MarkingPB"
        Me.DataColumn204.DataType = GetType(Short)
        '
        'DataColumn205
        '
        Me.DataColumn205.ColumnName = "FKL"
        Me.DataColumn205.DataType = GetType(Short)
        '
        'DataColumn206
        '
        Me.DataColumn206.ColumnName = "FKS"
        Me.DataColumn206.DataType = GetType(Short)
        '
        'DataColumn207
        '
        Me.DataColumn207.ColumnName = "FK2"
        Me.DataColumn207.DataType = GetType(Short)
        '
        'DataColumn208
        '
        Me.DataColumn208.ColumnName = "CKL"
        Me.DataColumn208.DataType = GetType(Short)
        '
        'DataColumn209
        '
        Me.DataColumn209.ColumnName = "CKR"
        Me.DataColumn209.DataType = GetType(Short)
        '
        'DataColumn210
        '
        Me.DataColumn210.ColumnName = "Pen"
        Me.DataColumn210.DataType = GetType(Short)
        '
        'DataColumn275
        '
        Me.DataColumn275.ColumnName = "Cap"
        Me.DataColumn275.DataType = GetType(Short)
        '
        'DataColumn276
        '
        Me.DataColumn276.ColumnName = "GamePlanB"
        Me.DataColumn276.DataType = GetType(Short)
        '
        'DataColumn277
        '
        Me.DataColumn277.ColumnName = "GamePlanA"
        Me.DataColumn277.DataType = GetType(Short)
        '
        'DataColumn278
        '
        Me.DataColumn278.ColumnName = "GamePlanX"
        Me.DataColumn278.DataType = GetType(Short)
        '
        'DataColumn279
        '
        Me.DataColumn279.ColumnName = "GamePlanY"
        Me.DataColumn279.DataType = GetType(Short)
        '
        'DataColumn280
        '
        Me.DataColumn280.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn280.DataType = GetType(Short)
        '
        'DataColumn281
        '
        Me.DataColumn281.ColumnName = "ModifierPlanJeu"
        Me.DataColumn281.DataType = GetType(Short)
        '
        'DataColumn282
        '
        Me.DataColumn282.ColumnName = "ChgtAD"
        Me.DataColumn282.DataType = GetType(Short)
        '
        'DataColumn283
        '
        Me.DataColumn283.ColumnName = "LigneArriereN"
        Me.DataColumn283.DataType = GetType(Short)
        '
        'DataColumn284
        '
        Me.DataColumn284.ColumnName = "HorsJeuN"
        Me.DataColumn284.DataType = GetType(Short)
        '
        'DataColumn285
        '
        Me.DataColumn285.ColumnName = "LigneArriereA"
        Me.DataColumn285.DataType = GetType(Short)
        '
        'DataColumn286
        '
        Me.DataColumn286.ColumnName = "HorsJeuA"
        Me.DataColumn286.DataType = GetType(Short)
        '
        'DataColumn287
        '
        Me.DataColumn287.ColumnName = "LigneArriereB"
        Me.DataColumn287.DataType = GetType(Short)
        '
        'DataColumn288
        '
        Me.DataColumn288.ColumnName = "HorsJeuB"
        Me.DataColumn288.DataType = GetType(Short)
        '
        'DataColumn289
        '
        Me.DataColumn289.ColumnName = "OverlapCB"
        Me.DataColumn289.DataType = GetType(Short)
        '
        'DataColumn613
        '
        Me.DataColumn613.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn613.DataType = GetType(Short)
        '
        'DataColumn614
        '
        Me.DataColumn614.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn614.DataType = GetType(Short)
        '
        'DataColumn627
        '
        Me.DataColumn627.ColumnName = "GK"
        '
        'DataColumn628
        '
        Me.DataColumn628.ColumnName = "SWP"
        '
        'DataColumn629
        '
        Me.DataColumn629.ColumnName = "CB"
        '
        'DataColumn630
        '
        Me.DataColumn630.ColumnName = "SB"
        '
        'DataColumn631
        '
        Me.DataColumn631.ColumnName = "DMF"
        '
        'DataColumn632
        '
        Me.DataColumn632.ColumnName = "WB"
        '
        'DataColumn633
        '
        Me.DataColumn633.ColumnName = "CMF"
        '
        'DataColumn634
        '
        Me.DataColumn634.ColumnName = "SMF"
        '
        'DataColumn635
        '
        Me.DataColumn635.ColumnName = "AMF"
        '
        'DataColumn636
        '
        Me.DataColumn636.ColumnName = "WF"
        '
        'DataColumn637
        '
        Me.DataColumn637.ColumnName = "SS"
        '
        'DataColumn638
        '
        Me.DataColumn638.ColumnName = "CF"
        '
        'DataColumn1015
        '
        Me.DataColumn1015.ColumnName = "PlayerOrder"
        Me.DataColumn1015.DataType = GetType(Short)
        '
        'DataColumn3416
        '
        Me.DataColumn3416.ColumnName = "RelinkID"
        '
        'DataColumn3417
        '
        Me.DataColumn3417.ColumnName = "ActivCL"
        '
        'DataColumn3418
        '
        Me.DataColumn3418.ColumnName = "PlayerSupport"
        Me.DataColumn3418.DataType = GetType(Integer)
        '
        'DataColumn3419
        '
        Me.DataColumn3419.ColumnName = "SupportRange"
        Me.DataColumn3419.DataType = GetType(Integer)
        '
        'DataColumn3420
        '
        Me.DataColumn3420.ColumnName = "PositionSwitch"
        Me.DataColumn3420.DataType = GetType(Integer)
        '
        'DataColumn3421
        '
        Me.DataColumn3421.ColumnName = "AttackingStyle"
        Me.DataColumn3421.DataType = GetType(Integer)
        '
        'DataColumn3422
        '
        Me.DataColumn3422.ColumnName = "Pressing"
        Me.DataColumn3422.DataType = GetType(Integer)
        '
        'DataColumn3423
        '
        Me.DataColumn3423.ColumnName = "DefensiveLine"
        Me.DataColumn3423.DataType = GetType(Integer)
        '
        'DataColumn3424
        '
        Me.DataColumn3424.ColumnName = "Compactness"
        Me.DataColumn3424.DataType = GetType(Integer)
        '
        'DataColumn3425
        '
        Me.DataColumn3425.ColumnName = "DefensiveStrategy"
        Me.DataColumn3425.DataType = GetType(Integer)
        '
        'TableFormationListPlayer_2011
        '
        Me.TableFormationListPlayer_2011.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn290, Me.DataColumn291, Me.DataColumn292, Me.DataColumn1005})
        Me.TableFormationListPlayer_2011.TableName = "TableFormationListPlayer_2011"
        '
        'DataColumn290
        '
        Me.DataColumn290.ColumnName = "IDJoueur"
        '
        'DataColumn291
        '
        Me.DataColumn291.ColumnName = "Index"
        '
        'DataColumn292
        '
        Me.DataColumn292.ColumnName = "IDLigne"
        Me.DataColumn292.DataType = GetType(Short)
        '
        'DataColumn1005
        '
        Me.DataColumn1005.ColumnName = "N°"
        '
        'TableNationalite
        '
        Me.TableNationalite.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn293, Me.DataColumn294, Me.DataColumn1078, Me.DataColumn2158, Me.DataColumn2159, Me.DataColumn2160})
        Me.TableNationalite.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ID"}, True)})
        Me.TableNationalite.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn293}
        Me.TableNationalite.TableName = "TableNationalite"
        '
        'DataColumn293
        '
        Me.DataColumn293.AllowDBNull = False
        Me.DataColumn293.ColumnName = "ID"
        Me.DataColumn293.DataType = GetType(UInt16)
        '
        'DataColumn294
        '
        Me.DataColumn294.ColumnName = "Nationalite"
        '
        'DataColumn1078
        '
        Me.DataColumn1078.ColumnName = "ID2"
        Me.DataColumn1078.DataType = GetType(UInt16)
        '
        'DataColumn2158
        '
        Me.DataColumn2158.ColumnName = "Nationalite_PSD"
        '
        'DataColumn2159
        '
        Me.DataColumn2159.ColumnName = "Flag_PSD"
        '
        'DataColumn2160
        '
        Me.DataColumn2160.ColumnName = "Index"
        Me.DataColumn2160.DataType = GetType(Short)
        '
        'TableChants
        '
        Me.TableChants.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn606, Me.DataColumn607, Me.DataColumn639, Me.DataColumn1718, Me.DataColumn1719})
        Me.TableChants.TableName = "TableChants"
        '
        'DataColumn606
        '
        Me.DataColumn606.ColumnName = "ID"
        '
        'DataColumn607
        '
        Me.DataColumn607.ColumnName = "Slot"
        '
        'DataColumn639
        '
        Me.DataColumn639.ColumnName = "DefaultTeam"
        '
        'DataColumn1718
        '
        Me.DataColumn1718.ColumnName = "Pattern_Slot"
        '
        'DataColumn1719
        '
        Me.DataColumn1719.ColumnName = "Pattern_Teams"
        '
        'TableLogos
        '
        Me.TableLogos.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn996, Me.DataColumn997})
        Me.TableLogos.TableName = "TableLogos"
        '
        'DataColumn996
        '
        Me.DataColumn996.ColumnName = "ID"
        Me.DataColumn996.DataType = GetType(Integer)
        '
        'DataColumn997
        '
        Me.DataColumn997.ColumnName = "Slot"
        Me.DataColumn997.DataType = GetType(Short)
        '
        'TableIDPlayers
        '
        Me.TableIDPlayers.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1000, Me.DataColumn1001, Me.DataColumn1715, Me.DataColumn1716, Me.DataColumn1739})
        Me.TableIDPlayers.TableName = "TableIDPlayers"
        '
        'DataColumn1000
        '
        Me.DataColumn1000.ColumnName = "Index"
        Me.DataColumn1000.DataType = GetType(Integer)
        '
        'DataColumn1001
        '
        Me.DataColumn1001.ColumnName = "ID"
        Me.DataColumn1001.DataType = GetType(Integer)
        '
        'DataColumn1715
        '
        Me.DataColumn1715.ColumnName = "Name"
        '
        'DataColumn1716
        '
        Me.DataColumn1716.ColumnName = "Real_Name"
        '
        'DataColumn1739
        '
        Me.DataColumn1739.ColumnName = "Nationality"
        '
        'TableIDTeams
        '
        Me.TableIDTeams.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn998, Me.DataColumn999})
        Me.TableIDTeams.TableName = "TableIDTeams"
        '
        'DataColumn998
        '
        Me.DataColumn998.ColumnName = "ID"
        Me.DataColumn998.DataType = GetType(Integer)
        '
        'DataColumn999
        '
        Me.DataColumn999.ColumnName = "Name"
        '
        'TableXls
        '
        Me.TableXls.TableName = "TableXls"
        '
        'TableCallnames
        '
        Me.TableCallnames.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1007, Me.DataColumn1008, Me.DataColumn1081, Me.DataColumn1082, Me.DataColumn1083, Me.DataColumn1084, Me.DataColumn1085, Me.DataColumn1086, Me.DataColumn1144})
        Me.TableCallnames.TableName = "TableCallnames"
        '
        'DataColumn1007
        '
        Me.DataColumn1007.ColumnName = "Value"
        Me.DataColumn1007.DataType = GetType(UInt32)
        '
        'DataColumn1008
        '
        Me.DataColumn1008.ColumnName = "Callname"
        '
        'DataColumn1081
        '
        Me.DataColumn1081.ColumnName = "Slot1"
        Me.DataColumn1081.DataType = GetType(UInt32)
        '
        'DataColumn1082
        '
        Me.DataColumn1082.ColumnName = "Slot2"
        Me.DataColumn1082.DataType = GetType(UInt32)
        '
        'DataColumn1083
        '
        Me.DataColumn1083.ColumnName = "Slot3"
        Me.DataColumn1083.DataType = GetType(UInt32)
        '
        'DataColumn1084
        '
        Me.DataColumn1084.ColumnName = "Slot4"
        Me.DataColumn1084.DataType = GetType(UInt32)
        '
        'DataColumn1085
        '
        Me.DataColumn1085.ColumnName = "Slot5"
        Me.DataColumn1085.DataType = GetType(UInt32)
        '
        'DataColumn1086
        '
        Me.DataColumn1086.ColumnName = "Slot6"
        Me.DataColumn1086.DataType = GetType(UInt32)
        '
        'DataColumn1144
        '
        Me.DataColumn1144.ColumnName = "ID"
        Me.DataColumn1144.DataType = GetType(UInt32)
        '
        'tableFMtoPES
        '
        Me.tableFMtoPES.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1054, Me.DataColumn1055, Me.DataColumn1056, Me.DataColumn1057, Me.DataColumn1058, Me.DataColumn1061, Me.DataColumn1062, Me.DataColumn1063, Me.DataColumn1064, Me.DataColumn1065, Me.DataColumn1066, Me.DataColumn1067, Me.DataColumn1068, Me.DataColumn1069, Me.DataColumn1070, Me.DataColumn1071, Me.DataColumn1072, Me.DataColumn1073, Me.DataColumn1074, Me.DataColumn1075, Me.DataColumn1076, Me.DataColumn1077})
        Me.tableFMtoPES.TableName = "tableFMtoPES"
        '
        'DataColumn1054
        '
        Me.DataColumn1054.ColumnName = "Column1"
        '
        'DataColumn1055
        '
        Me.DataColumn1055.ColumnName = "Column2"
        '
        'DataColumn1056
        '
        Me.DataColumn1056.ColumnName = "Column3"
        '
        'DataColumn1057
        '
        Me.DataColumn1057.ColumnName = "Column4"
        '
        'DataColumn1058
        '
        Me.DataColumn1058.ColumnName = "Column5"
        '
        'DataColumn1061
        '
        Me.DataColumn1061.ColumnName = "Column6"
        '
        'DataColumn1062
        '
        Me.DataColumn1062.ColumnName = "Column7"
        '
        'DataColumn1063
        '
        Me.DataColumn1063.ColumnName = "Column8"
        '
        'DataColumn1064
        '
        Me.DataColumn1064.ColumnName = "Column9"
        '
        'DataColumn1065
        '
        Me.DataColumn1065.ColumnName = "Column10"
        '
        'DataColumn1066
        '
        Me.DataColumn1066.ColumnName = "Column11"
        '
        'DataColumn1067
        '
        Me.DataColumn1067.ColumnName = "Column12"
        '
        'DataColumn1068
        '
        Me.DataColumn1068.ColumnName = "Column13"
        '
        'DataColumn1069
        '
        Me.DataColumn1069.ColumnName = "Column14"
        '
        'DataColumn1070
        '
        Me.DataColumn1070.ColumnName = "Column15"
        '
        'DataColumn1071
        '
        Me.DataColumn1071.ColumnName = "Column16"
        '
        'DataColumn1072
        '
        Me.DataColumn1072.ColumnName = "Column17"
        '
        'DataColumn1073
        '
        Me.DataColumn1073.ColumnName = "Column18"
        '
        'DataColumn1074
        '
        Me.DataColumn1074.ColumnName = "Column19"
        '
        'DataColumn1075
        '
        Me.DataColumn1075.ColumnName = "Column20"
        '
        'DataColumn1076
        '
        Me.DataColumn1076.ColumnName = "Column21"
        '
        'DataColumn1077
        '
        Me.DataColumn1077.ColumnName = "Column22"
        '
        'TableBoots
        '
        Me.TableBoots.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1079, Me.DataColumn1080, Me.DataColumn1139, Me.DataColumn1140, Me.DataColumn1141, Me.DataColumn1142, Me.DataColumn1143, Me.DataColumn2344, Me.DataColumn2345, Me.DataColumn2346, Me.DataColumn2354, Me.DataColumn1717, Me.DataColumn2369})
        Me.TableBoots.TableName = "TableBoots"
        '
        'DataColumn1079
        '
        Me.DataColumn1079.ColumnName = "ID"
        '
        'DataColumn1080
        '
        Me.DataColumn1080.ColumnName = "Nom"
        '
        'DataColumn1139
        '
        Me.DataColumn1139.ColumnName = "Shot_Power"
        Me.DataColumn1139.DataType = GetType(Short)
        '
        'DataColumn1140
        '
        Me.DataColumn1140.ColumnName = "Shot_Accuracy"
        Me.DataColumn1140.DataType = GetType(Short)
        '
        'DataColumn1141
        '
        Me.DataColumn1141.ColumnName = "Acceleration"
        Me.DataColumn1141.DataType = GetType(Short)
        '
        'DataColumn1142
        '
        Me.DataColumn1142.ColumnName = "Top_Speed"
        Me.DataColumn1142.DataType = GetType(Short)
        '
        'DataColumn1143
        '
        Me.DataColumn1143.ColumnName = "Swerve"
        Me.DataColumn1143.DataType = GetType(Short)
        '
        'DataColumn2344
        '
        Me.DataColumn2344.ColumnName = "Material"
        '
        'DataColumn2345
        '
        Me.DataColumn2345.ColumnName = "Color"
        '
        'DataColumn2346
        '
        Me.DataColumn2346.ColumnName = "Order"
        Me.DataColumn2346.DataType = GetType(UInt16)
        '
        'DataColumn2354
        '
        Me.DataColumn2354.ColumnName = "Index"
        Me.DataColumn2354.DataType = GetType(Short)
        '
        'DataColumn1717
        '
        Me.DataColumn1717.ColumnName = "Brand"
        '
        'DataColumn2369
        '
        Me.DataColumn2369.ColumnName = "Location"
        Me.DataColumn2369.DataType = GetType(UInt16)
        '
        'TableBalls
        '
        Me.TableBalls.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1156, Me.DataColumn1157, Me.DataColumn1733, Me.DataColumn1734, Me.DataColumn2355})
        Me.TableBalls.TableName = "TableBalls"
        '
        'DataColumn1156
        '
        Me.DataColumn1156.ColumnName = "ID"
        Me.DataColumn1156.DataType = GetType(UInt16)
        '
        'DataColumn1157
        '
        Me.DataColumn1157.ColumnName = "Nom"
        '
        'DataColumn1733
        '
        Me.DataColumn1733.ColumnName = "Brand"
        '
        'DataColumn1734
        '
        Me.DataColumn1734.ColumnName = "ID3"
        Me.DataColumn1734.DataType = GetType(UInt16)
        '
        'DataColumn2355
        '
        Me.DataColumn2355.ColumnName = "Index"
        Me.DataColumn2355.DataType = GetType(Short)
        '
        'TableKits
        '
        Me.TableKits.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1159, Me.DataColumn1160, Me.DataColumn1161})
        Me.TableKits.TableName = "TableKits"
        '
        'DataColumn1159
        '
        Me.DataColumn1159.ColumnName = "ID"
        Me.DataColumn1159.DataType = GetType(Short)
        '
        'DataColumn1160
        '
        Me.DataColumn1160.ColumnName = "Slot"
        '
        'DataColumn1161
        '
        Me.DataColumn1161.ColumnName = "Team"
        '
        'Table_Teams_Manager
        '
        Me.Table_Teams_Manager.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1706, Me.DataColumn1707, Me.DataColumn1708, Me.DataColumn2301, Me.DataColumn2302, Me.DataColumn2367, Me.DataColumn2368})
        Me.Table_Teams_Manager.TableName = "Table_Teams_Manager"
        '
        'DataColumn1706
        '
        Me.DataColumn1706.ColumnName = "ID"
        Me.DataColumn1706.DataType = GetType(UInt16)
        '
        'DataColumn1707
        '
        Me.DataColumn1707.ColumnName = "Team"
        '
        'DataColumn1708
        '
        Me.DataColumn1708.ColumnName = "Country"
        Me.DataColumn1708.DataType = GetType(UInt32)
        '
        'DataColumn2301
        '
        Me.DataColumn2301.ColumnName = "Continent"
        Me.DataColumn2301.DataType = GetType(UInt16)
        '
        'DataColumn2302
        '
        Me.DataColumn2302.ColumnName = "License"
        Me.DataColumn2302.DataType = GetType(UInt16)
        '
        'DataColumn2367
        '
        Me.DataColumn2367.ColumnName = "Rank"
        Me.DataColumn2367.DataType = GetType(UInt16)
        '
        'DataColumn2368
        '
        Me.DataColumn2368.ColumnName = "Index"
        Me.DataColumn2368.DataType = GetType(UInt32)
        '
        'Table_Teams_Location
        '
        Me.Table_Teams_Location.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2347, Me.DataColumn2348, Me.DataColumn2349, Me.DataColumn2350, Me.DataColumn2351, Me.DataColumn2352, Me.DataColumn2353})
        Me.Table_Teams_Location.TableName = "Table_Teams_Location"
        '
        'DataColumn2347
        '
        Me.DataColumn2347.ColumnName = "ID_Team"
        Me.DataColumn2347.DataType = GetType(UInt16)
        '
        'DataColumn2348
        '
        Me.DataColumn2348.ColumnName = "Map_Texture"
        Me.DataColumn2348.DataType = GetType(Short)
        '
        'DataColumn2349
        '
        Me.DataColumn2349.ColumnName = "Position_X"
        Me.DataColumn2349.DataType = GetType(UInt16)
        '
        'DataColumn2350
        '
        Me.DataColumn2350.ColumnName = "Position_Y"
        Me.DataColumn2350.DataType = GetType(UInt16)
        '
        'DataColumn2351
        '
        Me.DataColumn2351.ColumnName = "Position_X_After"
        Me.DataColumn2351.DataType = GetType(UInt16)
        '
        'DataColumn2352
        '
        Me.DataColumn2352.ColumnName = "Position_Y_After"
        Me.DataColumn2352.DataType = GetType(UInt16)
        '
        'DataColumn2353
        '
        Me.DataColumn2353.ColumnName = "Index"
        Me.DataColumn2353.DataType = GetType(Short)
        '
        'Table_Teams_DB_Datas
        '
        Me.Table_Teams_DB_Datas.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1709, Me.DataColumn1710, Me.DataColumn1711})
        Me.Table_Teams_DB_Datas.TableName = "Table_Teams_DB_Datas"
        '
        'DataColumn1709
        '
        Me.DataColumn1709.ColumnName = "Block"
        Me.DataColumn1709.DataType = GetType(Short)
        '
        'DataColumn1710
        '
        Me.DataColumn1710.ColumnName = "Offset"
        Me.DataColumn1710.DataType = GetType(UInt32)
        '
        'DataColumn1711
        '
        Me.DataColumn1711.ColumnName = "Lenght"
        Me.DataColumn1711.DataType = GetType(UInt32)
        '
        'Table_Leagues_OF
        '
        Me.Table_Leagues_OF.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1162, Me.DataColumn1163})
        Me.Table_Leagues_OF.TableName = "Table_Leagues_OF"
        '
        'DataColumn1162
        '
        Me.DataColumn1162.ColumnName = "ID"
        Me.DataColumn1162.DataType = GetType(Short)
        '
        'DataColumn1163
        '
        Me.DataColumn1163.ColumnName = "Name"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        Me.ColorDialog1.SolidColorOnly = True
        '
        'DataSet_OF_2009
        '
        Me.DataSet_OF_2009.DataSetName = "NewDataSet"
        Me.DataSet_OF_2009.Tables.AddRange(New System.Data.DataTable() {Me.TableFormationTmpImportOF2, Me.DtstadiumsOF2, Me.DtLeaguesOF2, Me.Table_Players_2009, Me.Table_Teams_2009, Me.TableFormationTmpOF1, Me.TableFormationTmpOF2, Me.TableFormationListPlayerOF2, Me.TableNationaliteOF2, Me.TableShowOF2})
        '
        'TableFormationTmpImportOF2
        '
        Me.TableFormationTmpImportOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn303, Me.DataColumn304, Me.DataColumn305, Me.DataColumn306, Me.DataColumn307, Me.DataColumn308, Me.DataColumn309, Me.DataColumn310, Me.DataColumn311, Me.DataColumn312, Me.DataColumn313, Me.DataColumn314, Me.DataColumn315, Me.DataColumn316, Me.DataColumn317, Me.DataColumn318, Me.DataColumn319, Me.DataColumn320, Me.DataColumn321, Me.DataColumn322, Me.DataColumn323, Me.DataColumn324, Me.DataColumn325, Me.DataColumn326, Me.DataColumn327, Me.DataColumn328, Me.DataColumn329, Me.DataColumn330, Me.DataColumn331, Me.DataColumn332, Me.DataColumn333, Me.DataColumn334, Me.DataColumn335, Me.DataColumn336, Me.DataColumn337, Me.DataColumn338, Me.DataColumn339, Me.DataColumn340, Me.DataColumn341, Me.DataColumn342, Me.DataColumn343, Me.DataColumn344, Me.DataColumn345, Me.DataColumn346, Me.DataColumn347, Me.DataColumn644, Me.DataColumn645})
        Me.TableFormationTmpImportOF2.TableName = "TableFormationTmpImportOF2"
        '
        'DataColumn303
        '
        Me.DataColumn303.ColumnName = "Nom"
        '
        'DataColumn304
        '
        Me.DataColumn304.ColumnName = "N°"
        '
        'DataColumn305
        '
        Me.DataColumn305.ColumnName = "IDJoueur"
        Me.DataColumn305.DataType = GetType(UInt32)
        '
        'DataColumn306
        '
        Me.DataColumn306.ColumnName = "Index"
        '
        'DataColumn307
        '
        Me.DataColumn307.ColumnName = "IDLigne"
        '
        'DataColumn308
        '
        Me.DataColumn308.ColumnName = "PositionEnre"
        '
        'DataColumn309
        '
        Me.DataColumn309.ColumnName = "PlayerPositionX"
        Me.DataColumn309.DataType = GetType(Short)
        '
        'DataColumn310
        '
        Me.DataColumn310.ColumnName = "PlayerPositionY"
        Me.DataColumn310.DataType = GetType(Short)
        '
        'DataColumn311
        '
        Me.DataColumn311.ColumnName = "PlayerPosition"
        Me.DataColumn311.DataType = GetType(Short)
        '
        'DataColumn312
        '
        Me.DataColumn312.ColumnName = "AttackArrow"
        Me.DataColumn312.DataType = GetType(Short)
        '
        'DataColumn313
        '
        Me.DataColumn313.ColumnName = "Defence"
        Me.DataColumn313.DataType = GetType(Short)
        '
        'DataColumn314
        '
        Me.DataColumn314.ColumnName = "Marking"
        Me.DataColumn314.DataType = GetType(Short)
        '
        'DataColumn315
        '
        Me.DataColumn315.ColumnName = "PlayerPositionXPA"
        Me.DataColumn315.DataType = GetType(Short)
        '
        'DataColumn316
        '
        Me.DataColumn316.ColumnName = "PlayerPositionYPA"
        Me.DataColumn316.DataType = GetType(Short)
        '
        'DataColumn317
        '
        Me.DataColumn317.ColumnName = "PlayerPositionPA"
        Me.DataColumn317.DataType = GetType(Short)
        '
        'DataColumn318
        '
        Me.DataColumn318.ColumnName = "AttackArrowPA"
        Me.DataColumn318.DataType = GetType(Short)
        '
        'DataColumn319
        '
        Me.DataColumn319.ColumnName = "DefencePA"
        Me.DataColumn319.DataType = GetType(Short)
        '
        'DataColumn320
        '
        Me.DataColumn320.ColumnName = "MarkingPA"
        Me.DataColumn320.DataType = GetType(Short)
        '
        'DataColumn321
        '
        Me.DataColumn321.ColumnName = "PlayerPositionXPB"
        Me.DataColumn321.DataType = GetType(Short)
        '
        'DataColumn322
        '
        Me.DataColumn322.ColumnName = "PlayerPositionYPB"
        Me.DataColumn322.DataType = GetType(Short)
        '
        'DataColumn323
        '
        Me.DataColumn323.ColumnName = "PlayerPositionPB"
        Me.DataColumn323.DataType = GetType(Short)
        '
        'DataColumn324
        '
        Me.DataColumn324.ColumnName = "AttackArrowPB"
        Me.DataColumn324.DataType = GetType(Short)
        '
        'DataColumn325
        '
        Me.DataColumn325.ColumnName = "DefencePB"
        Me.DataColumn325.DataType = GetType(Short)
        '
        'DataColumn326
        '
        Me.DataColumn326.ColumnName = "MarkingPB"
        Me.DataColumn326.DataType = GetType(Short)
        '
        'DataColumn327
        '
        Me.DataColumn327.ColumnName = "FKL"
        Me.DataColumn327.DataType = GetType(Short)
        '
        'DataColumn328
        '
        Me.DataColumn328.ColumnName = "FKS"
        Me.DataColumn328.DataType = GetType(Short)
        '
        'DataColumn329
        '
        Me.DataColumn329.ColumnName = "FK2"
        Me.DataColumn329.DataType = GetType(Short)
        '
        'DataColumn330
        '
        Me.DataColumn330.ColumnName = "CKL"
        Me.DataColumn330.DataType = GetType(Short)
        '
        'DataColumn331
        '
        Me.DataColumn331.ColumnName = "CKR"
        Me.DataColumn331.DataType = GetType(Short)
        '
        'DataColumn332
        '
        Me.DataColumn332.ColumnName = "Pen"
        Me.DataColumn332.DataType = GetType(Short)
        '
        'DataColumn333
        '
        Me.DataColumn333.ColumnName = "Cap"
        Me.DataColumn333.DataType = GetType(Short)
        '
        'DataColumn334
        '
        Me.DataColumn334.ColumnName = "GamePlanA"
        Me.DataColumn334.DataType = GetType(Short)
        '
        'DataColumn335
        '
        Me.DataColumn335.ColumnName = "GamePlanB"
        Me.DataColumn335.DataType = GetType(Short)
        '
        'DataColumn336
        '
        Me.DataColumn336.ColumnName = "GamePlanY"
        Me.DataColumn336.DataType = GetType(Short)
        '
        'DataColumn337
        '
        Me.DataColumn337.ColumnName = "GamePlanX"
        Me.DataColumn337.DataType = GetType(Short)
        '
        'DataColumn338
        '
        Me.DataColumn338.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn338.DataType = GetType(Short)
        '
        'DataColumn339
        '
        Me.DataColumn339.ColumnName = "ModifierPlanJeu"
        Me.DataColumn339.DataType = GetType(Short)
        '
        'DataColumn340
        '
        Me.DataColumn340.ColumnName = "ChgtAD"
        Me.DataColumn340.DataType = GetType(Short)
        '
        'DataColumn341
        '
        Me.DataColumn341.ColumnName = "LigneArriereN"
        Me.DataColumn341.DataType = GetType(Short)
        '
        'DataColumn342
        '
        Me.DataColumn342.ColumnName = "HorsJeuN"
        Me.DataColumn342.DataType = GetType(Short)
        '
        'DataColumn343
        '
        Me.DataColumn343.ColumnName = "LigneArriereA"
        Me.DataColumn343.DataType = GetType(Short)
        '
        'DataColumn344
        '
        Me.DataColumn344.ColumnName = "HorsJeuA"
        Me.DataColumn344.DataType = GetType(Short)
        '
        'DataColumn345
        '
        Me.DataColumn345.ColumnName = "LigneArriereB"
        Me.DataColumn345.DataType = GetType(Short)
        '
        'DataColumn346
        '
        Me.DataColumn346.ColumnName = "HorsJeuB"
        Me.DataColumn346.DataType = GetType(Short)
        '
        'DataColumn347
        '
        Me.DataColumn347.ColumnName = "OverlapCB"
        Me.DataColumn347.DataType = GetType(Short)
        '
        'DataColumn644
        '
        Me.DataColumn644.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn644.DataType = GetType(Short)
        '
        'DataColumn645
        '
        Me.DataColumn645.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn645.DataType = GetType(Short)
        '
        'DtstadiumsOF2
        '
        Me.DtstadiumsOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn348})
        Me.DtstadiumsOF2.TableName = "TableStadesOF2"
        '
        'DataColumn348
        '
        Me.DataColumn348.ColumnName = "Nom"
        '
        'DtLeaguesOF2
        '
        Me.DtLeaguesOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn349, Me.DataColumn1004})
        Me.DtLeaguesOF2.TableName = "TableLiguesOF2"
        '
        'DataColumn349
        '
        Me.DataColumn349.ColumnName = "Nom"
        '
        'DataColumn1004
        '
        Me.DataColumn1004.ColumnName = "Activation"
        Me.DataColumn1004.DataType = GetType(Boolean)
    End Sub

End Class
