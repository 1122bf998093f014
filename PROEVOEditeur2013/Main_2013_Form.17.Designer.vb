Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()

        DataColumn3403.DataType = GetType(Short)
        '
        'DataColumn3404
        '
        DataColumn3404.ColumnName = "GKHome_Short_Sleeve_Badge_Right_Pos"
        DataColumn3404.DataType = GetType(Short)
        '
        'DataColumn3405
        '
        DataColumn3405.ColumnName = "PlHome3DModel"
        DataColumn3405.DataType = GetType(UShort)
        '
        'DataColumn3406
        '
        DataColumn3406.ColumnName = "PlHomeCollar"
        DataColumn3406.DataType = GetType(Short)
        '
        'DataColumn3407
        '
        DataColumn3407.ColumnName = "PlHomeFlag"
        DataColumn3407.DataType = GetType(Boolean)
        '
        'DataColumn3408
        '
        DataColumn3408.ColumnName = "PlHomeBackNameLoc"
        DataColumn3408.DataType = GetType(Short)
        '
        'DataColumn3409
        '
        DataColumn3409.ColumnName = "PlHomeNameShape"
        DataColumn3409.DataType = GetType(Short)
        '
        'DataColumn3410
        '
        DataColumn3410.ColumnName = "PlHomeShortNumPos"
        DataColumn3410.DataType = GetType(Short)
        '
        'DataColumn3411
        '
        DataColumn3411.ColumnName = "PlHomeFrontNumPos"
        DataColumn3411.DataType = GetType(Short)
        '
        'DataColumn3412
        '
        DataColumn3412.ColumnName = "PlHomeShirtColor"
        '
        'DataColumn3413
        '
        DataColumn3413.ColumnName = "PlHomeShortColor"
        '
        'DataColumn3414
        '
        DataColumn3414.ColumnName = "PlHomeSocksColor"
        '
        'DataColumn3415
        '
        DataColumn3415.ColumnName = "PlHomeSecondShirtColor"
        '
        'DataColumn3442
        '
        DataColumn3442.ColumnName = "PlHomeSleeve"
        DataColumn3442.DataType = GetType(Short)
        '
        'DataColumn3443
        '
        DataColumn3443.ColumnName = "PlHomeBack_Num_Pos_LR"
        DataColumn3443.DataType = GetType(Short)
        '
        'DataColumn3444
        '
        DataColumn3444.ColumnName = "PlHomeBack_Num_Size"
        DataColumn3444.DataType = GetType(Short)
        '
        'DataColumn3445
        '
        DataColumn3445.ColumnName = "PlHomeFront_Num_Size"
        DataColumn3445.DataType = GetType(Short)
        '
        'DataColumn3446
        '
        DataColumn3446.ColumnName = "PlHomeFront_Num_Pos_UD"
        DataColumn3446.DataType = GetType(Short)
        '
        'DataColumn3447
        '
        DataColumn3447.ColumnName = "PlHomeFront_Num_Pos_LR"
        DataColumn3447.DataType = GetType(Short)
        '
        'DataColumn3448
        '
        DataColumn3448.ColumnName = "PlHomeShort_Num_Size"
        DataColumn3448.DataType = GetType(Short)
        '
        'DataColumn3449
        '
        DataColumn3449.ColumnName = "PlHomeShort_Num_Pos_LR"
        DataColumn3449.DataType = GetType(Short)
        '
        'DataColumn3450
        '
        DataColumn3450.ColumnName = "PlHomeShort_Num_Pos_UD"
        DataColumn3450.DataType = GetType(Short)
        '
        'DataColumn3451
        '
        DataColumn3451.ColumnName = "PlHome_Font_Pos"
        DataColumn3451.DataType = GetType(Short)
        '
        'DataColumn3452
        '
        DataColumn3452.ColumnName = "PlHome_Font_Size"
        DataColumn3452.DataType = GetType(Short)
        '
        'DataColumn3453
        '
        DataColumn3453.ColumnName = "PlHome_Tecfit"
        DataColumn3453.DataType = GetType(Short)
        '
        'DataColumn3454
        '
        DataColumn3454.ColumnName = "PlHome_Icon_Form"
        DataColumn3454.DataType = GetType(Short)
        '
        'DataColumn3455
        '
        DataColumn3455.ColumnName = "PlHome_Long_Sleeve_Badge_Left_Pos"
        DataColumn3455.DataType = GetType(Short)
        '
        'DataColumn3456
        '
        DataColumn3456.ColumnName = "PlHome_Short_Sleeve_Badge_Left_Pos"
        DataColumn3456.DataType = GetType(Short)
        '
        'DataColumn3457
        '
        DataColumn3457.ColumnName = "PlHome_Long_Sleeve_Badge_Right_Pos"
        DataColumn3457.DataType = GetType(Short)
        '
        'DataColumn3458
        '
        DataColumn3458.ColumnName = "PlHome_Short_Sleeve_Badge_Right_Pos"
        DataColumn3458.DataType = GetType(Short)
        '
        'DataColumn3459
        '
        DataColumn3459.ColumnName = "PlAway3DModel"
        DataColumn3459.DataType = GetType(UShort)
        '
        'DataColumn3460
        '
        DataColumn3460.ColumnName = "PlAwayCollar"
        DataColumn3460.DataType = GetType(Short)
        '
        'DataColumn3461
        '
        DataColumn3461.ColumnName = "PlAwayFlag"
        DataColumn3461.DataType = GetType(Boolean)
        '
        'DataColumn3462
        '
        DataColumn3462.ColumnName = "PlAwayBackNameLoc"
        DataColumn3462.DataType = GetType(Short)
        '
        'DataColumn3463
        '
        DataColumn3463.ColumnName = "PlAwayNameShape"
        DataColumn3463.DataType = GetType(Short)
        '
        'DataColumn3464
        '
        DataColumn3464.ColumnName = "PlAwayShortNumPos"
        DataColumn3464.DataType = GetType(Short)
        '
        'DataColumn3465
        '
        DataColumn3465.ColumnName = "PlAwayFrontNumPos"
        DataColumn3465.DataType = GetType(Short)
        '
        'DataColumn3466
        '
        DataColumn3466.ColumnName = "PlAwayShirtColor"
        '
        'DataColumn3467
        '
        DataColumn3467.ColumnName = "PlAwayShortColor"
        '
        'DataColumn3468
        '
        DataColumn3468.ColumnName = "PlAwaySocksColor"
        '
        'DataColumn3469
        '
        DataColumn3469.ColumnName = "PlAwaySecondShirtColor"
        '
        'DataColumn3470
        '
        DataColumn3470.ColumnName = "PlAwaySleeve"
        DataColumn3470.DataType = GetType(Short)
        '
        'DataColumn3471
        '
        DataColumn3471.ColumnName = "PlAwayBack_Num_Pos_LR"
        DataColumn3471.DataType = GetType(Short)
        '
        'DataColumn3472
        '
        DataColumn3472.ColumnName = "PlAwayBack_Num_Size"
        DataColumn3472.DataType = GetType(Short)
        '
        'DataColumn3473
        '
        DataColumn3473.ColumnName = "PlAwayFront_Num_Size"
        DataColumn3473.DataType = GetType(Short)
        '
        'DataColumn3474
        '
        DataColumn3474.ColumnName = "PlAwayFront_Num_Pos_UD"
        DataColumn3474.DataType = GetType(Short)
        '
        'DataColumn3475
        '
        DataColumn3475.ColumnName = "PlAwayFront_Num_Pos_LR"
        DataColumn3475.DataType = GetType(Short)
        '
        'DataColumn3476
        '
        DataColumn3476.ColumnName = "PlAwayShort_Num_Size"
        DataColumn3476.DataType = GetType(Short)
        '
        'DataColumn3477
        '
        DataColumn3477.ColumnName = "PlAwayShort_Num_Pos_LR"
        DataColumn3477.DataType = GetType(Short)
        '
        'DataColumn3478
        '
        DataColumn3478.ColumnName = "PlAwayShort_Num_Pos_UD"
        DataColumn3478.DataType = GetType(Short)
        '
        'DataColumn3479
        '
        DataColumn3479.ColumnName = "PlAway_Font_Pos"
        DataColumn3479.DataType = GetType(Short)
        '
        'DataColumn3480
        '
        DataColumn3480.ColumnName = "PlAway_Font_Size"
        DataColumn3480.DataType = GetType(Short)
        '
        'DataColumn3481
        '
        DataColumn3481.ColumnName = "PlAway_Tecfit"
        DataColumn3481.DataType = GetType(Short)
        '
        'DataColumn3482
        '
        DataColumn3482.ColumnName = "PlAway_Icon_Form"
        DataColumn3482.DataType = GetType(Short)
        '
        'DataColumn3483
        '
        DataColumn3483.ColumnName = "PlAway_Long_Sleeve_Badge_Left_Pos"
        DataColumn3483.DataType = GetType(Short)
        '
        'DataColumn3484
        '
        DataColumn3484.ColumnName = "PlAway_Short_Sleeve_Badge_Left_Pos"
        DataColumn3484.DataType = GetType(Short)
        '
        'DataColumn3485
        '
        DataColumn3485.ColumnName = "PlAway_Long_Sleeve_Badge_Right_Pos"
        DataColumn3485.DataType = GetType(Short)
        '
        'DataColumn3486
        '
        DataColumn3486.ColumnName = "PlAway_Short_Sleeve_Badge_Right_Pos"
        DataColumn3486.DataType = GetType(Short)
        '
        'DataColumn3487
        '
        DataColumn3487.ColumnName = "Index"
        DataColumn3487.DataType = GetType(Short)
        '
        'DataSet_Divers
        '
        DataSet_Divers.DataSetName = "NewDataSet"
        Me.DataSet_Divers.Tables.AddRange(New System.Data.DataTable() {Me.Table_Faces, Me.Table_Open_IMG_File, Me.Table_Open_IMG2_File, Me.Table_Leagues_DB, Me.Table_Nationalities_DB, Me.Table_Logos_128, Me.Table_Banners_Preview, Me.Table_Locked_Players, Me.Table_Players})
        '
        'Table_Faces
        '
        Me.Table_Faces.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4923, Me.DataColumn4924, Me.DataColumn4925, Me.DataColumn4926, Me.DataColumn4927, Me.DataColumn4928, Me.DataColumn4929, Me.DataColumn4930, Me.DataColumn4939})
        Me.Table_Faces.TableName = "Table_Faces"
        '
        'DataColumn4923
        '
        Me.DataColumn4923.ColumnName = "SlotFace"
        Me.DataColumn4923.DataType = GetType(Integer)
        '
        'DataColumn4924
        '
        Me.DataColumn4924.ColumnName = "NomFace"
        '
        'DataColumn4925
        '
        Me.DataColumn4925.ColumnName = "IndexFace"
        '
        'DataColumn4926
        '
        Me.DataColumn4926.ColumnName = "SlotHair"
        Me.DataColumn4926.DataType = GetType(Integer)
        '
        'DataColumn4927
        '
        Me.DataColumn4927.ColumnName = "NomHair"
        '
        'DataColumn4928
        '
        Me.DataColumn4928.ColumnName = "IndexHair"
        '
        'DataColumn4929
        '
        Me.DataColumn4929.ColumnName = "DefaultFace"
        '
        'DataColumn4930
        '
        Me.DataColumn4930.ColumnName = "Index"
        Me.DataColumn4930.DataType = GetType(Short)
        '
        'DataColumn4939
        '
        Me.DataColumn4939.ColumnName = "Img"
        '
        'Table_Open_IMG_File
        '
        Me.Table_Open_IMG_File.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5616, Me.DataColumn5638, Me.DataColumn5639, Me.DataColumn5640, Me.DataColumn5641, Me.DataColumn5642, Me.DataColumn5643})
        Me.Table_Open_IMG_File.TableName = "Table_Open_IMG_File"
        '
        'DataColumn5616
        '
        Me.DataColumn5616.ColumnName = "Nom"
        '
        'DataColumn5638
        '
        Me.DataColumn5638.ColumnName = "Offset"
        Me.DataColumn5638.DataType = GetType(ULong)
        '
        'DataColumn5639
        '
        Me.DataColumn5639.ColumnName = "Taille"
        Me.DataColumn5639.DataType = GetType(ULong)
        '
        'DataColumn5640
        '
        Me.DataColumn5640.ColumnName = "Taille_Max"
        Me.DataColumn5640.DataType = GetType(ULong)
        '
        'DataColumn5641
        '
        Me.DataColumn5641.ColumnName = "Type"
        '
        'DataColumn5642
        '
        Me.DataColumn5642.ColumnName = "Description"
        '
        'DataColumn5643
        '
        Me.DataColumn5643.ColumnName = "Other_Info"
        '
        'Table_Open_IMG2_File
        '
        Me.Table_Open_IMG2_File.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3340, Me.DataColumn3341, Me.DataColumn3342, Me.DataColumn3343, Me.DataColumn3344, Me.DataColumn3345, Me.DataColumn3346, Me.DataColumn3347})
        Me.Table_Open_IMG2_File.TableName = "Table_Open_IMG2_File"
        '
        'DataColumn3340
        '
        Me.DataColumn3340.ColumnName = "Nom"
        '
        'DataColumn3341
        '
        Me.DataColumn3341.ColumnName = "Offset"
        Me.DataColumn3341.DataType = GetType(ULong)
        '
        'DataColumn3342
        '
        Me.DataColumn3342.ColumnName = "Taille"
        Me.DataColumn3342.DataType = GetType(ULong)
        '
        'DataColumn3343
        '
        Me.DataColumn3343.ColumnName = "Type"
        '
        'DataColumn3344
        '
        Me.DataColumn3344.ColumnName = "Description"
        '
        'DataColumn3345
        '
        Me.DataColumn3345.ColumnName = "OffsetOtherInfo"
        Me.DataColumn3345.DataType = GetType(ULong)
        '
        'DataColumn3346
        '
        Me.DataColumn3346.ColumnName = "OtherInfo"
        '
        'DataColumn3347
        '
        Me.DataColumn3347.ColumnName = "LenghtOtherInfo"
        Me.DataColumn3347.DataType = GetType(ULong)
        '
        'Table_Leagues_DB
        '
        Me.Table_Leagues_DB.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3350, Me.DataColumn3351, Me.DataColumn3352, Me.DataColumn3353, Me.DataColumn3354})
        Me.Table_Leagues_DB.TableName = "Table_Leagues_DB"
        '
        'DataColumn3350
        '
        Me.DataColumn3350.ColumnName = "Index"
        Me.DataColumn3350.DataType = GetType(Integer)
        '
        'DataColumn3351
        '
        Me.DataColumn3351.ColumnName = "Offset"
        Me.DataColumn3351.DataType = GetType(UInteger)
        '
        'DataColumn3352
        '
        Me.DataColumn3352.ColumnName = "Lenght"
        Me.DataColumn3352.DataType = GetType(UInteger)
        '
        'DataColumn3353
        '
        Me.DataColumn3353.ColumnName = "Offset_Text"
        Me.DataColumn3353.DataType = GetType(Integer)
        '
        'DataColumn3354
        '
        Me.DataColumn3354.ColumnName = "Text"
        '
        'Table_Nationalities_DB
        '
        Me.Table_Nationalities_DB.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3355, Me.DataColumn3356, Me.DataColumn3357, Me.DataColumn3358, Me.DataColumn3359})
        Me.Table_Nationalities_DB.TableName = "Table_Nationalities_DB"
        '
        'DataColumn3355
        '
        Me.DataColumn3355.ColumnName = "Index"
        Me.DataColumn3355.DataType = GetType(Short)
        '
        'DataColumn3356
        '
        Me.DataColumn3356.ColumnName = "Offset"
        Me.DataColumn3356.DataType = GetType(UInteger)
        '
        'DataColumn3357
        '
        Me.DataColumn3357.ColumnName = "Lenght"
        Me.DataColumn3357.DataType = GetType(UInteger)
        '
        'DataColumn3358
        '
        Me.DataColumn3358.ColumnName = "Offset_Text"
        Me.DataColumn3358.DataType = GetType(Integer)
        '
        'DataColumn3359
        '
        Me.DataColumn3359.ColumnName = "Text"
        '
        'Table_Logos_128
        '
        Me.Table_Logos_128.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3363, Me.DataColumn3364, Me.DataColumn3365, Me.DataColumn3366, Me.DataColumn3367})
        Me.Table_Logos_128.TableName = "Table_Logos_128"
        '
        'DataColumn3363
        '
        Me.DataColumn3363.ColumnName = "Index"
        Me.DataColumn3363.DataType = GetType(Short)
        '
        'DataColumn3364
        '
        Me.DataColumn3364.ColumnName = "Offset"
        Me.DataColumn3364.DataType = GetType(UInteger)
        '
        'DataColumn3365
        '
        Me.DataColumn3365.ColumnName = "Lenght"
        Me.DataColumn3365.DataType = GetType(UInteger)
        '
        'DataColumn3366
        '
        Me.DataColumn3366.ColumnName = "Offset_Text"
        Me.DataColumn3366.DataType = GetType(UInteger)
        '
        'DataColumn3367
        '
        Me.DataColumn3367.ColumnName = "Text"
        '
        'Table_Banners_Preview
        '
        Me.Table_Banners_Preview.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3488, Me.DataColumn3489, Me.DataColumn3490, Me.DataColumn3491, Me.DataColumn3492})
        Me.Table_Banners_Preview.TableName = "Table_Banners_Preview"
        '
        'DataColumn3488
        '
        Me.DataColumn3488.ColumnName = "Index"
        '
        'DataColumn3489
        '
        Me.DataColumn3489.ColumnName = "Offset"
        '
        'DataColumn3490
        '
        Me.DataColumn3490.ColumnName = "Lenght"
        '
        'DataColumn3491
        '
        Me.DataColumn3491.ColumnName = "Offset_Text"
        '
        'DataColumn3492
        '
        Me.DataColumn3492.ColumnName = "Text"
        '
        'Table_Locked_Players
        '
        Me.Table_Locked_Players.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3494, Me.DataColumn3495, Me.DataColumn3496, Me.DataColumn3497, Me.DataColumn3498})
        Me.Table_Locked_Players.TableName = "Table_Locked_Players"
        '
        'DataColumn3494
        '
        Me.DataColumn3494.ColumnName = "Index"
        Me.DataColumn3494.DataType = GetType(Short)
        '
        'DataColumn3495
        '
        Me.DataColumn3495.ColumnName = "Offset"
        Me.DataColumn3495.DataType = GetType(UInteger)
        '
        'DataColumn3496
        '
        Me.DataColumn3496.ColumnName = "Lenght"
        Me.DataColumn3496.DataType = GetType(UInteger)
        '
        'DataColumn3497
        '
        Me.DataColumn3497.ColumnName = "Offset_Text"
        Me.DataColumn3497.DataType = GetType(Integer)
        '
        'DataColumn3498
        '
        Me.DataColumn3498.ColumnName = "Text"
        '
        'Table_Players
        '
        Me.Table_Players.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3499, Me.DataColumn3500})
        Me.Table_Players.TableName = "Table_Players"
        '
        'DataColumn3499
        '
        Me.DataColumn3499.ColumnName = "Index"
        Me.DataColumn3499.DataType = GetType(Short)
        '
        'DataColumn3500
        '
        Me.DataColumn3500.ColumnName = "ID"
        Me.DataColumn3500.DataType = GetType(UInteger)
        '
        'DataSet_OF2_2013
        '
        DataSet_OF2_2013.DataSetName = "NewDataset"
        Me.DataSet_OF2_2013.Tables.AddRange(New System.Data.DataTable() {Me.TableFormationTMPImport_OF2_2013, Me.Table_Players_2013_OF2, Me.Table_Teams_2013_OF2, Me.TableFormationTmpOF1_2013, Me.TableFormationTmp_OF2_2013, Me.TableFormationListPlayer_2013_OF2, Me.Table_Kits_2013_OF2, Me.Table_Leagues_2013_OF2, Me.Table_Formations_2013_OF2, Me.Table_Rosters_2013_OF2})
        '
        'TableFormationTMPImport_OF2_2013
        '
        Me.TableFormationTMPImport_OF2_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4931, Me.DataColumn4932, Me.DataColumn4933, Me.DataColumn4934, Me.DataColumn4935, Me.DataColumn4936, Me.DataColumn4937, Me.DataColumn4938, Me.DataColumn4940, Me.DataColumn4941, Me.DataColumn4942, Me.DataColumn4943, Me.DataColumn4944, Me.DataColumn4945, Me.DataColumn4946, Me.DataColumn4947, Me.DataColumn4948, Me.DataColumn4949, Me.DataColumn4950, Me.DataColumn4951, Me.DataColumn4952, Me.DataColumn4953, Me.DataColumn4954, Me.DataColumn4955, Me.DataColumn4956, Me.DataColumn4957, Me.DataColumn4958, Me.DataColumn4959, Me.DataColumn4960, Me.DataColumn4961, Me.DataColumn4962, Me.DataColumn4963, Me.DataColumn4964, Me.DataColumn4965, Me.DataColumn4966, Me.DataColumn4967, Me.DataColumn4968, Me.DataColumn4969, Me.DataColumn4970, Me.DataColumn4971, Me.DataColumn4972, Me.DataColumn4973, Me.DataColumn4974, Me.DataColumn4975, Me.DataColumn4976, Me.DataColumn4977, Me.DataColumn4978, Me.DataColumn4979, Me.DataColumn4980, Me.DataColumn4981, Me.DataColumn4982, Me.DataColumn4983, Me.DataColumn4984, Me.DataColumn4985, Me.DataColumn4986, Me.DataColumn4987, Me.DataColumn4988, Me.DataColumn4989, Me.DataColumn4990, Me.DataColumn4991, Me.DataColumn4992, Me.DataColumn4993, Me.DataColumn4994, Me.DataColumn4995, Me.DataColumn4996})
        Me.TableFormationTMPImport_OF2_2013.TableName = "TableFormationTMPImport_OF2_2013"
        '
        'DataColumn4931
        '
        Me.DataColumn4931.ColumnName = "Nom"
        '
        'DataColumn4932
        '
        Me.DataColumn4932.ColumnName = "N°"
        Me.DataColumn4932.DataType = GetType(Short)
        '
        'DataColumn4933
        '
        Me.DataColumn4933.ColumnName = "IDJoueur"
        Me.DataColumn4933.DataType = GetType(UInteger)
        '
        'DataColumn4934
        '
        Me.DataColumn4934.ColumnName = "Index"
        Me.DataColumn4934.DataType = GetType(Short)
        '
        'DataColumn4935
        '
        Me.DataColumn4935.ColumnName = "IDLigne"
        Me.DataColumn4935.DataType = GetType(Short)
        '
        'DataColumn4936
        '
        Me.DataColumn4936.ColumnName = "PositionEnre"
        '
        'DataColumn4937
        '
        Me.DataColumn4937.ColumnName = "PlayerPositionX"
        Me.DataColumn4937.DataType = GetType(Short)
        '
        'DataColumn4938
        '
        Me.DataColumn4938.ColumnName = "PlayerPositionY"
        Me.DataColumn4938.DataType = GetType(Short)
        '
        'DataColumn4940
        '
        Me.DataColumn4940.ColumnName = "PlayerPosition"
        Me.DataColumn4940.DataType = GetType(Short)
        '
        'DataColumn4941
        '
        Me.DataColumn4941.ColumnName = "PlayerPositionXPA"
        Me.DataColumn4941.DataType = GetType(Short)
        '
        'DataColumn4942
        '
        Me.DataColumn4942.ColumnName = "PlayerPositionYPA"
        Me.DataColumn4942.DataType = GetType(Short)
        '
        'DataColumn4943
        '
        Me.DataColumn4943.ColumnName = "PlayerPositionPA"
        Me.DataColumn4943.DataType = GetType(Short)
        '
        'DataColumn4944
        '
        Me.DataColumn4944.ColumnName = "PlayerPositionXPB"
        Me.DataColumn4944.DataType = GetType(Short)
        '
        'DataColumn4945
        '
        Me.DataColumn4945.ColumnName = "PlayerPositionYPB"
        Me.DataColumn4945.DataType = GetType(Short)
        '
        'DataColumn4946
        '
        Me.DataColumn4946.ColumnName = "PlayerPositionPB"
        Me.DataColumn4946.DataType = GetType(Short)
        '
        'DataColumn4947
        '
        Me.DataColumn4947.ColumnName = "FKL"
        Me.DataColumn4947.DataType = GetType(Short)
        '
        'DataColumn4948
        '
        Me.DataColumn4948.ColumnName = "FKS"
        Me.DataColumn4948.DataType = GetType(Short)
        '
        'DataColumn4949
        '
        Me.DataColumn4949.ColumnName = "FK2"
        Me.DataColumn4949.DataType = GetType(Short)
        '
        'DataColumn4950
        '
        Me.DataColumn4950.ColumnName = "CKL"
        Me.DataColumn4950.DataType = GetType(Short)
        '
        'DataColumn4951
        '
        Me.DataColumn4951.ColumnName = "CKR"
        Me.DataColumn4951.DataType = GetType(Short)
        '
        'DataColumn4952
        '
        Me.DataColumn4952.ColumnName = "Pen"
        Me.DataColumn4952.DataType = GetType(Short)
        '
        'DataColumn4953
        '
        Me.DataColumn4953.ColumnName = "Cap"
        Me.DataColumn4953.DataType = GetType(Short)
        '
        'DataColumn4954
        '
        Me.DataColumn4954.ColumnName = "GamePlanA"
        Me.DataColumn4954.DataType = GetType(Short)
        '
        'DataColumn4955
        '
        Me.DataColumn4955.ColumnName = "GamePlanB"
        Me.DataColumn4955.DataType = GetType(Short)
        '
        'DataColumn4956
        '
        Me.DataColumn4956.ColumnName = "GamePlanY"
        Me.DataColumn4956.DataType = GetType(Short)
        '
        'DataColumn4957
        '
        Me.DataColumn4957.ColumnName = "GamePlanX"
        Me.DataColumn4957.DataType = GetType(Short)
        '
        'DataColumn4958
        '
        Me.DataColumn4958.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn4958.DataType = GetType(Short)
        '
        'DataColumn4959
        '
        Me.DataColumn4959.ColumnName = "ModifierPlanJeu"
        Me.DataColumn4959.DataType = GetType(Short)
        '
        'DataColumn4960
        '
        Me.DataColumn4960.ColumnName = "ChgtAD"
        Me.DataColumn4960.DataType = GetType(Short)
        '
        'DataColumn4961
        '
        Me.DataColumn4961.ColumnName = "LigneArriereN"
        Me.DataColumn4961.DataType = GetType(Short)
        '
        'DataColumn4962
        '
        Me.DataColumn4962.ColumnName = "HorsJeuN"
        Me.DataColumn4962.DataType = GetType(Short)
        '
        'DataColumn4963
        '
        Me.DataColumn4963.ColumnName = "LigneArriereA"
        Me.DataColumn4963.DataType = GetType(Short)
        '
        'DataColumn4964
        '
        Me.DataColumn4964.ColumnName = "HorsJeuA"
        Me.DataColumn4964.DataType = GetType(Short)
        '
        'DataColumn4965
        '
        Me.DataColumn4965.ColumnName = "LigneArriereB"
        Me.DataColumn4965.DataType = GetType(Short)
        '
        'DataColumn4966
        '
        Me.DataColumn4966.ColumnName = "HorsJeuB"
        Me.DataColumn4966.DataType = GetType(Short)
        '
        'DataColumn4967
        '
        Me.DataColumn4967.ColumnName = "OverlapCB"
        Me.DataColumn4967.DataType = GetType(Short)
        '
        'DataColumn4968
        '
        Me.DataColumn4968.ColumnName = "PlayerOrder"
        Me.DataColumn4968.DataType = GetType(Short)
        '
        'DataColumn4969
        '
        Me.DataColumn4969.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn4969.DataType = GetType(Short)
        '
        'DataColumn4970
        '
        Me.DataColumn4970.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn4970.DataType = GetType(Short)
        '
        'DataColumn4971
        '
        Me.DataColumn4971.ColumnName = "RelinkID"
        '
        'DataColumn4972
        '
        Me.DataColumn4972.ColumnName = "ActivCL"
        '
        'DataColumn4973
        '
        Me.DataColumn4973.ColumnName = "PlayerSupport"
        Me.DataColumn4973.DataType = GetType(Short)
        '
        'DataColumn4974
        '
        Me.DataColumn4974.ColumnName = "SupportRange"
        Me.DataColumn4974.DataType = GetType(Short)
        '
        'DataColumn4975
        '
        Me.DataColumn4975.ColumnName = "PositionSwitch"
        Me.DataColumn4975.DataType = GetType(Short)
        '
        'DataColumn4976
        '
        Me.DataColumn4976.ColumnName = "AttackingStyle"
        Me.DataColumn4976.DataType = GetType(Short)
        '
        'DataColumn4977
        '
        Me.DataColumn4977.ColumnName = "Pressing"
        Me.DataColumn4977.DataType = GetType(Short)
        '
        'DataColumn4978
        '
        Me.DataColumn4978.ColumnName = "DefensiveLine"
        Me.DataColumn4978.DataType = GetType(Short)
        '
        'DataColumn4979
        '
        Me.DataColumn4979.ColumnName = "Compactness"
        Me.DataColumn4979.DataType = GetType(Short)
        '
        'DataColumn4980
        '
        Me.DataColumn4980.ColumnName = "DefensiveStrategy"
        Me.DataColumn4980.DataType = GetType(Short)
        '
        'DataColumn4981
        '
        Me.DataColumn4981.ColumnName = "PlayerSupportPA"
        Me.DataColumn4981.DataType = GetType(Short)
        '
        'DataColumn4982
        '
        Me.DataColumn4982.ColumnName = "SupportRangePA"
        Me.DataColumn4982.DataType = GetType(Short)
        '
        'DataColumn4983
        '
        Me.DataColumn4983.ColumnName = "PositionSwitchPA"
        Me.DataColumn4983.DataType = GetType(Short)
        '
        'DataColumn4984
        '
        Me.DataColumn4984.ColumnName = "AttackingStylePA"
        Me.DataColumn4984.DataType = GetType(Short)
        '
        'DataColumn4985
        '
        Me.DataColumn4985.ColumnName = "PressingPA"
        Me.DataColumn4985.DataType = GetType(Short)
        '
        'DataColumn4986
        '
        Me.DataColumn4986.ColumnName = "DefensiveLinePA"
        Me.DataColumn4986.DataType = GetType(Short)
        '
        'DataColumn4987
        '
        Me.DataColumn4987.ColumnName = "CompactnessPA"
        Me.DataColumn4987.DataType = GetType(Short)
        '
        'DataColumn4988
        '
        Me.DataColumn4988.ColumnName = "DefensiveStrategyPA"
        Me.DataColumn4988.DataType = GetType(Short)
        '
        'DataColumn4989
        '
        Me.DataColumn4989.ColumnName = "PlayerSupportPB"
        Me.DataColumn4989.DataType = GetType(Short)
        '
        'DataColumn4990
        '
        Me.DataColumn4990.ColumnName = "SupportRangePB"
        Me.DataColumn4990.DataType = GetType(Short)
        '
        'DataColumn4991
        '
        Me.DataColumn4991.ColumnName = "PositionSwitchPB"
        Me.DataColumn4991.DataType = GetType(Short)
        '
        'DataColumn4992
        '
        Me.DataColumn4992.ColumnName = "AttackingStylePB"
        Me.DataColumn4992.DataType = GetType(Short)
        '
        'DataColumn4993
        '
        Me.DataColumn4993.ColumnName = "PressingPB"
        Me.DataColumn4993.DataType = GetType(Short)
        '
        'DataColumn4994
        '
        Me.DataColumn4994.ColumnName = "DefensiveLinePB"
        Me.DataColumn4994.DataType = GetType(Short)
        '
        'DataColumn4995
        '
        Me.DataColumn4995.ColumnName = "CompactnessPB"
        Me.DataColumn4995.DataType = GetType(Short)
        '
        'DataColumn4996
        '
        Me.DataColumn4996.ColumnName = "DefensiveStrategyPB"
        Me.DataColumn4996.DataType = GetType(Short)
        '
        'Table_Players_2013_OF2
        '
        Me.Table_Players_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4997, Me.DataColumn4998, Me.DataColumn4999, Me.DataColumn5000, Me.DataColumn5001, Me.DataColumn5002, Me.DataColumn5003, Me.DataColumn5004, Me.DataColumn5005, Me.DataColumn5006, Me.DataColumn5007, Me.DataColumn5008, Me.DataColumn5009, Me.DataColumn5010, Me.DataColumn5011, Me.DataColumn5012, Me.DataColumn5013, Me.DataColumn5014, Me.DataColumn5015, Me.DataColumn5016, Me.DataColumn5017, Me.DataColumn5018, Me.DataColumn5019, Me.DataColumn5020, Me.DataColumn5021, Me.DataColumn5022, Me.DataColumn5023, Me.DataColumn5024, Me.DataColumn5025, Me.DataColumn5026, Me.DataColumn5027, Me.DataColumn5028, Me.DataColumn5029, Me.DataColumn5030, Me.DataColumn5031, Me.DataColumn5032, Me.DataColumn5033, Me.DataColumn5034, Me.DataColumn5035, Me.DataColumn5036, Me.DataColumn5037, Me.DataColumn5038, Me.DataColumn5039, Me.DataColumn5040, Me.DataColumn5041, Me.DataColumn5042, Me.DataColumn5043, Me.DataColumn5044, Me.DataColumn5045, Me.DataColumn5046, Me.DataColumn5047, Me.DataColumn5048, Me.DataColumn5049, Me.DataColumn5050, Me.DataColumn5051, Me.DataColumn5052, Me.DataColumn5053, Me.DataColumn5054, Me.DataColumn5055, Me.DataColumn5056, Me.DataColumn5057, Me.DataColumn5058, Me.DataColumn5059, Me.DataColumn5060, Me.DataColumn5061, Me.DataColumn5062, Me.DataColumn5063, Me.DataColumn5064, Me.DataColumn5065, Me.DataColumn5066, Me.DataColumn5067, Me.DataColumn5068, Me.DataColumn5069, Me.DataColumn5070, Me.DataColumn5071, Me.DataColumn5072, Me.DataColumn5073, Me.DataColumn5074, Me.DataColumn5075, Me.DataColumn5076, Me.DataColumn5077, Me.DataColumn5078, Me.DataColumn5079, Me.DataColumn5080, Me.DataColumn5081, Me.DataColumn5082, Me.DataColumn5083, Me.DataColumn5084, Me.DataColumn5085, Me.DataColumn5086, Me.DataColumn5087, Me.DataColumn5088, Me.DataColumn5089, Me.DataColumn5090, Me.DataColumn5091, Me.DataColumn5092, Me.DataColumn5093, Me.DataColumn5094, Me.DataColumn5095, Me.DataColumn5096, Me.DataColumn5097, Me.DataColumn5098, Me.DataColumn5099, Me.DataColumn5100, Me.DataColumn5101, Me.DataColumn5102, Me.DataColumn5103, Me.DataColumn5104, Me.DataColumn5105, Me.DataColumn5106, Me.DataColumn5107, Me.DataColumn5108, Me.DataColumn5109, Me.DataColumn5110, Me.DataColumn5111, Me.DataColumn5112, Me.DataColumn5113, Me.DataColumn5114, Me.DataColumn5115, Me.DataColumn5116, Me.DataColumn5117, Me.DataColumn5118, Me.DataColumn5119, Me.DataColumn5120, Me.DataColumn5121, Me.DataColumn5122, Me.DataColumn5123, Me.DataColumn5124, Me.DataColumn5125, Me.DataColumn5126, Me.DataColumn5127, Me.DataColumn5128, Me.DataColumn5129, Me.DataColumn5130, Me.DataColumn5131, Me.DataColumn5132, Me.DataColumn5133, Me.DataColumn5134, Me.DataColumn5135, Me.DataColumn5136, Me.DataColumn5137, Me.DataColumn5138, Me.DataColumn5139, Me.DataColumn5140, Me.DataColumn5141, Me.DataColumn5142, Me.DataColumn5143, Me.DataColumn5144, Me.DataColumn5145, Me.DataColumn5146, Me.DataColumn5147, Me.DataColumn5148, Me.DataColumn5149, Me.DataColumn5150, Me.DataColumn5151, Me.DataColumn5152, Me.DataColumn5153, Me.DataColumn5154, Me.DataColumn5155, Me.DataColumn5156, Me.DataColumn5157, Me.DataColumn5158, Me.DataColumn5159, Me.DataColumn5160, Me.DataColumn5161, Me.DataColumn5162, Me.DataColumn5163, Me.DataColumn5164, Me.DataColumn5165, Me.DataColumn5166, Me.DataColumn5167, Me.DataColumn5168, Me.DataColumn5169, Me.DataColumn5170, Me.DataColumn5171, Me.DataColumn5172, Me.DataColumn5173, Me.DataColumn5174, Me.DataColumn5175, Me.DataColumn5176, Me.DataColumn5177, Me.DataColumn5178, Me.DataColumn5179, Me.DataColumn5180, Me.DataColumn5181, Me.DataColumn5182, Me.DataColumn5183, Me.DataColumn5184, Me.DataColumn5185, Me.DataColumn5186, Me.DataColumn5187, Me.DataColumn5188, Me.DataColumn5189, Me.DataColumn5190, Me.DataColumn5191, Me.DataColumn5192, Me.DataColumn5193, Me.DataColumn5194, Me.DataColumn5195, Me.DataColumn5196, Me.DataColumn5197, Me.DataColumn5198, Me.DataColumn5199, Me.DataColumn5200, Me.DataColumn5201, Me.DataColumn5202, Me.DataColumn5203, Me.DataColumn5204, Me.DataColumn5205, Me.DataColumn5206, Me.DataColumn5207, Me.DataColumn5208, Me.DataColumn5209, Me.DataColumn5210, Me.DataColumn5211, Me.DataColumn5212, Me.DataColumn5213, Me.DataColumn5214, Me.DataColumn5215, Me.DataColumn5216, Me.DataColumn5217, Me.DataColumn5218, Me.DataColumn5219, Me.DataColumn5220, Me.DataColumn5221, Me.DataColumn5222, Me.DataColumn5223, Me.DataColumn5224, Me.DataColumn5225, Me.DataColumn5226, Me.DataColumn5227, Me.DataColumn5228, Me.DataColumn5229, Me.DataColumn5230, Me.DataColumn5231, Me.DataColumn5232, Me.DataColumn5233, Me.DataColumn5234, Me.DataColumn5235, Me.DataColumn5236, Me.DataColumn5237, Me.DataColumn5238, Me.DataColumn5239, Me.DataColumn5240, Me.DataColumn5241, Me.DataColumn5242, Me.DataColumn5243, Me.DataColumn5244, Me.DataColumn5245, Me.DataColumn5246, Me.DataColumn5247, Me.DataColumn5248, Me.DataColumn5249, Me.DataColumn5250, Me.DataColumn5251, Me.DataColumn5252, Me.DataColumn5253, Me.DataColumn5254, Me.DataColumn5255, Me.DataColumn5256, Me.DataColumn5257, Me.DataColumn5258, Me.DataColumn5259, Me.DataColumn5260, Me.DataColumn5261, Me.DataColumn5262, Me.DataColumn5263, Me.DataColumn5264, Me.DataColumn5265, Me.DataColumn5266, Me.DataColumn5267, Me.DataColumn5268, Me.DataColumn5269, Me.DataColumn5270, Me.DataColumn2957})
        Me.Table_Players_2013_OF2.TableName = "Table_Players_2013_OF2"
        '
        'DataColumn4997
        '
        Me.DataColumn4997.ColumnName = "Index"
        Me.DataColumn4997.DataType = GetType(Integer)
        '
        'DataColumn4998
        '
        Me.DataColumn4998.ColumnName = "PlayerID"
        Me.DataColumn4998.DataType = GetType(UInteger)
        '
        'DataColumn4999
        '
        Me.DataColumn4999.ColumnName = "Nom"
        '
        'DataColumn5000
        '
        Me.DataColumn5000.ColumnName = "NomDos"
        '
        'DataColumn5001
        '
        Me.DataColumn5001.ColumnName = "Commentaire"
        Me.DataColumn5001.DataType = GetType(UInteger)
        '
        'DataColumn5002
        '
        Me.DataColumn5002.ColumnName = "EspacementLettre"
        Me.DataColumn5002.DataType = GetType(Integer)
        '
        'DataColumn5003
        '
        Me.DataColumn5003.ColumnName = "Nationalite"
        Me.DataColumn5003.DataType = GetType(UShort)
        '
        'DataColumn5004
        '
        Me.DataColumn5004.ColumnName = "Age"
        Me.DataColumn5004.DataType = GetType(Integer)
        '
        'DataColumn5005
        '
        Me.DataColumn5005.ColumnName = "PiedFort"
        '
        'DataColumn5006
        '
        Me.DataColumn5006.ColumnName = "Taille"
        Me.DataColumn5006.DataType = GetType(Integer)
        '
        'DataColumn5007
        '
        Me.DataColumn5007.ColumnName = "Poids"
        Me.DataColumn5007.DataType = GetType(Integer)
        '
        'DataColumn5008
        '
        Me.DataColumn5008.ColumnName = "Typedeprogression"
        Me.DataColumn5008.DataType = GetType(Integer)
        '
        'DataColumn5009
        '
        Me.DataColumn5009.ColumnName = "MouvDribble"
        Me.DataColumn5009.DataType = GetType(Short)
        '
        'DataColumn5010
        '
        Me.DataColumn5010.ColumnName = "CoupFranc"
        Me.DataColumn5010.DataType = GetType(Short)
        '
        'DataColumn5011
        '
        Me.DataColumn5011.ColumnName = "Degagement"
        Me.DataColumn5011.DataType = GetType(Short)
        '
        'DataColumn5012
        '
        Me.DataColumn5012.ColumnName = "TirauBut"
        Me.DataColumn5012.DataType = GetType(Short)
        '
        'DataColumn5013
        '
        Me.DataColumn5013.ColumnName = "DanseapresBut1"
        Me.DataColumn5013.DataType = GetType(Short)
        '
        'DataColumn5014
        '
        Me.DataColumn5014.ColumnName = "DanseapresBut2"
        Me.DataColumn5014.DataType = GetType(Short)
        '
        'DataColumn5015
        '
        Me.DataColumn5015.ColumnName = "Coteprefere"
        '
        'DataColumn5016
        '
        Me.DataColumn5016.ColumnName = "Positionenregistree"
        '
        'DataColumn5017
        '
        Me.DataColumn5017.ColumnName = "SS"
        Me.DataColumn5017.DataType = GetType(Boolean)
        '
        'DataColumn5018
        '
        Me.DataColumn5018.ColumnName = "RWF"
        Me.DataColumn5018.DataType = GetType(Boolean)
        '
        'DataColumn5019
        '
        Me.DataColumn5019.ColumnName = "LMF"
        Me.DataColumn5019.DataType = GetType(Boolean)
        '
        'DataColumn5020
        '
        Me.DataColumn5020.ColumnName = "DMF"
        Me.DataColumn5020.DataType = GetType(Boolean)
        '
        'DataColumn5021
        '
        Me.DataColumn5021.ColumnName = "CMF"
        Me.DataColumn5021.DataType = GetType(Boolean)
        '
        'DataColumn5022
        '
        Me.DataColumn5022.ColumnName = "AMF"
        Me.DataColumn5022.DataType = GetType(Boolean)
        '
        'DataColumn5023
        '
        Me.DataColumn5023.ColumnName = "RMF"
        Me.DataColumn5023.DataType = GetType(Boolean)
        '
        'DataColumn5024
        '
        Me.DataColumn5024.ColumnName = "LB"
        Me.DataColumn5024.DataType = GetType(Boolean)
        '
        'DataColumn5025
        '
        Me.DataColumn5025.ColumnName = "SW"
        Me.DataColumn5025.DataType = GetType(Boolean)
        '
        'DataColumn5026
        '
        Me.DataColumn5026.ColumnName = "CB"
        Me.DataColumn5026.DataType = GetType(Boolean)
        '
        'DataColumn5027
        '
        Me.DataColumn5027.ColumnName = "RB"
        Me.DataColumn5027.DataType = GetType(Boolean)
        '
        'DataColumn5028
        '
        Me.DataColumn5028.ColumnName = "GK"
        Me.DataColumn5028.DataType = GetType(Boolean)
        '
        'DataColumn5029
        '
        Me.DataColumn5029.ColumnName = "Attaque"
        Me.DataColumn5029.DataType = GetType(Integer)
        '
        'DataColumn5030
        '
        Me.DataColumn5030.ColumnName = "Defense"
        Me.DataColumn5030.DataType = GetType(Integer)
        '
        'DataColumn5031
        '
        Me.DataColumn5031.ColumnName = "Equilibre"
        Me.DataColumn5031.DataType = GetType(Integer)
        '
        'DataColumn5032
        '
        Me.DataColumn5032.ColumnName = "ConditionPhysique"
        Me.DataColumn5032.DataType = GetType(Integer)
        '
        'DataColumn5033
        '
        Me.DataColumn5033.ColumnName = "Vitessemaximum"
        Me.DataColumn5033.DataType = GetType(Integer)
        '
        'DataColumn5034
        '
        Me.DataColumn5034.ColumnName = "Acceleration"
        Me.DataColumn5034.DataType = GetType(Integer)
        '
        'DataColumn5035
        '
        Me.DataColumn5035.ColumnName = "Reaction"
        Me.DataColumn5035.DataType = GetType(Integer)
        '
        'DataColumn5036
        '
        Me.DataColumn5036.ColumnName = "Agilite"
        Me.DataColumn5036.DataType = GetType(Integer)
        '
        'DataColumn5037
        '
        Me.DataColumn5037.ColumnName = "PrDribble"
        Me.DataColumn5037.DataType = GetType(Integer)
        '
        'DataColumn5038
        '
        Me.DataColumn5038.ColumnName = "VtDribble"
        Me.DataColumn5038.DataType = GetType(Integer)
        '
        'DataColumn5039
        '
        Me.DataColumn5039.ColumnName = "PrPasseCourte"
        Me.DataColumn5039.DataType = GetType(Integer)
        '
        'DataColumn5040
        '
        Me.DataColumn5040.ColumnName = "VtPasseCourte"
        Me.DataColumn5040.DataType = GetType(Integer)
        '
        'DataColumn5041
        '
        Me.DataColumn5041.ColumnName = "PrPasseLongue"
        Me.DataColumn5041.DataType = GetType(Integer)
        '
        'DataColumn5042
        '
        Me.DataColumn5042.ColumnName = "VtPasseLongue"
        Me.DataColumn5042.DataType = GetType(Integer)
        '
        'DataColumn5043
        '
        Me.DataColumn5043.ColumnName = "PrecisionTir"
        Me.DataColumn5043.DataType = GetType(Integer)
        '
        'DataColumn5044
        '
        Me.DataColumn5044.ColumnName = "PuissanceTir"
        Me.DataColumn5044.DataType = GetType(Integer)
        '
        'DataColumn5045
        '
        Me.DataColumn5045.ColumnName = "TechniqueTir"
        Me.DataColumn5045.DataType = GetType(Integer)
        '
        'DataColumn5046
        '
        Me.DataColumn5046.ColumnName = "PrecisionCF"
        Me.DataColumn5046.DataType = GetType(Integer)
        '
        'DataColumn5047
        '
        Me.DataColumn5047.ColumnName = "Effet"
        Me.DataColumn5047.DataType = GetType(Integer)
        '
        'DataColumn5048
        '
        Me.DataColumn5048.ColumnName = "Tete"
        Me.DataColumn5048.DataType = GetType(Integer)
        '
        'DataColumn5049
        '
        Me.DataColumn5049.ColumnName = "Detente"
        Me.DataColumn5049.DataType = GetType(Integer)
        '
        'DataColumn5050
        '
        Me.DataColumn5050.ColumnName = "Technique"
        Me.DataColumn5050.DataType = GetType(Integer)
        '
        'DataColumn5051
        '
        Me.DataColumn5051.ColumnName = "Agressivite"
        Me.DataColumn5051.DataType = GetType(Integer)
        '
        'DataColumn5052
        '
        Me.DataColumn5052.ColumnName = "Mental"
        Me.DataColumn5052.DataType = GetType(Integer)
        '
        'DataColumn5053
        '
        Me.DataColumn5053.ColumnName = "TechniqueGardien"
        Me.DataColumn5053.DataType = GetType(Integer)
        '
        'DataColumn5054
        '
        Me.DataColumn5054.ColumnName = "Jeud'Equipe"
        Me.DataColumn5054.DataType = GetType(Integer)
        '
        'DataColumn5055
        '
        Me.DataColumn5055.ColumnName = "Endurance"
        Me.DataColumn5055.DataType = GetType(Integer)
        '
        'DataColumn5056
        '
        Me.DataColumn5056.ColumnName = "PrPiedFaible"
        Me.DataColumn5056.DataType = GetType(Integer)
        '
        'DataColumn5057
        '
        Me.DataColumn5057.ColumnName = "FrPiedFaible"
        Me.DataColumn5057.DataType = GetType(Integer)
        '
        'DataColumn5058
        '
        Me.DataColumn5058.ColumnName = "FrequenceBlessure"
        Me.DataColumn5058.DataType = GetType(Short)
        '
        'DataColumn5059
        '
        Me.DataColumn5059.ColumnName = "Dribble"
        Me.DataColumn5059.DataType = GetType(Boolean)
        '
        'DataColumn5060
        '
        Me.DataColumn5060.ColumnName = "Garderleballonendribble"
        Me.DataColumn5060.DataType = GetType(Boolean)
        '
        'DataColumn5061
        '
        Me.DataColumn5061.ColumnName = "Placement"
        Me.DataColumn5061.DataType = GetType(Boolean)
        '
        'DataColumn5062
        '
        Me.DataColumn5062.ColumnName = "Reflexe"
        Me.DataColumn5062.DataType = GetType(Boolean)
        '
        'DataColumn5063
        '
        Me.DataColumn5063.ColumnName = "Leader"
        Me.DataColumn5063.DataType = GetType(Boolean)
        '
        'DataColumn5064
        '
        Me.DataColumn5064.ColumnName = "Passeur"
        Me.DataColumn5064.DataType = GetType(Boolean)
        '
        'DataColumn5065
        '
        Me.DataColumn5065.ColumnName = "Buteur"
        Me.DataColumn5065.DataType = GetType(Boolean)
        '
        'DataColumn5066
        '
        Me.DataColumn5066.ColumnName = "Buteur1contre1"
        Me.DataColumn5066.DataType = GetType(Boolean)
        '
        'DataColumn5067
        '
        Me.DataColumn5067.ColumnName = "JoueurdePointe"
        Me.DataColumn5067.DataType = GetType(Boolean)
        '
        'DataColumn5068
        '
        Me.DataColumn5068.ColumnName = "Lignes"
        Me.DataColumn5068.DataType = GetType(Boolean)
        '
        'DataColumn5069
        '
        Me.DataColumn5069.ColumnName = "Tiraucentre"
        Me.DataColumn5069.DataType = GetType(Boolean)
        '
        'DataColumn5070
        '
        Me.DataColumn5070.ColumnName = "Cote"
        Me.DataColumn5070.DataType = GetType(Boolean)
        '
        'DataColumn5071
        '
        Me.DataColumn5071.ColumnName = "Centre"
        Me.DataColumn5071.DataType = GetType(Boolean)
        '
        'DataColumn5072
        '
        Me.DataColumn5072.ColumnName = "Penalty"
        Me.DataColumn5072.DataType = GetType(Boolean)
        '
        'DataColumn5073
        '
        Me.DataColumn5073.ColumnName = "PassesansControle"
        Me.DataColumn5073.DataType = GetType(Boolean)
        '
        'DataColumn5074
        '
        Me.DataColumn5074.ColumnName = "Exterieur"
        Me.DataColumn5074.DataType = GetType(Boolean)
        '
        'DataColumn5075
        '
        Me.DataColumn5075.ColumnName = "Marquage"
        Me.DataColumn5075.DataType = GetType(Boolean)
        '
        'DataColumn5076
        '
        Me.DataColumn5076.ColumnName = "TacleGlisse"
        Me.DataColumn5076.DataType = GetType(Boolean)
        '
        'DataColumn5077
        '
        Me.DataColumn5077.ColumnName = "Couverture"
        Me.DataColumn5077.DataType = GetType(Boolean)
        '
        'DataColumn5078
        '
        Me.DataColumn5078.ColumnName = "DefenseenLigne"
        Me.DataColumn5078.DataType = GetType(Boolean)
        '
        'DataColumn5079
        '
        Me.DataColumn5079.ColumnName = "GardiensurPenalty"
        Me.DataColumn5079.DataType = GetType(Boolean)
        '
        'DataColumn5080
        '
        Me.DataColumn5080.ColumnName = "Gardien1contre1"
        Me.DataColumn5080.DataType = GetType(Boolean)
        '
        'DataColumn5081
        '
        Me.DataColumn5081.ColumnName = "ToucheLongue"
        Me.DataColumn5081.DataType = GetType(Boolean)
        '
        'DataColumn5082
        '
        Me.DataColumn5082.ColumnName = "SelNat"
        Me.DataColumn5082.DataType = GetType(Integer)
        '
        'DataColumn5083
        '
        Me.DataColumn5083.ColumnName = "Team"
        Me.DataColumn5083.DataType = GetType(Integer)
        '
        'DataColumn5084
        '
        Me.DataColumn5084.ColumnName = "Other"
        Me.DataColumn5084.DataType = GetType(Integer)
        '
        'DataColumn5085
        '
        Me.DataColumn5085.ColumnName = "Classic"
        Me.DataColumn5085.DataType = GetType(Integer)
        '
        'DataColumn5086
        '
        Me.DataColumn5086.ColumnName = "NumeroSelNat"
        '
        'DataColumn5087
        '
        Me.DataColumn5087.ColumnName = "NumeroClub"
        '
        'DataColumn5088
        '
        Me.DataColumn5088.ColumnName = "NumeroClassic"
        '
        'DataColumn5089
        '
        Me.DataColumn5089.ColumnName = "Boots"
        Me.DataColumn5089.DataType = GetType(UShort)
        '
        'DataColumn5090
        '
        Me.DataColumn5090.ColumnName = "Gloves"
        Me.DataColumn5090.DataType = GetType(Boolean)
        '
        'DataColumn5091
        '
        Me.DataColumn5091.ColumnName = "FaceSlot"
        Me.DataColumn5091.DataType = GetType(Short)
        '
        'DataColumn5092
        '
        Me.DataColumn5092.ColumnName = "HairSlot"
        Me.DataColumn5092.DataType = GetType(Short)
        '
        'DataColumn5093
        '
        Me.DataColumn5093.ColumnName = "Activation_Hair"
        Me.DataColumn5093.DataType = GetType(Short)
        '
        'DataColumn5094
        '
        Me.DataColumn5094.ColumnName = "LinkingFace"
        Me.DataColumn5094.DataType = GetType(Boolean)
        '
        'DataColumn5095
        '
        Me.DataColumn5095.ColumnName = "LinkingHair"
        Me.DataColumn5095.DataType = GetType(Boolean)
        '
        'DataColumn5096
        '
        Me.DataColumn5096.ColumnName = "FaceMode"
        '
        'DataColumn5097
        '
        Me.DataColumn5097.ColumnName = "CRonaldoDribble"
        Me.DataColumn5097.DataType = GetType(Boolean)
        '
        'DataColumn5098
        '
        Me.DataColumn5098.ColumnName = "FlipFlapDribble"
        Me.DataColumn5098.DataType = GetType(Boolean)
        '
        'DataColumn5099
        '
        Me.DataColumn5099.ColumnName = "PlayerType"
        '
        'DataColumn5100
        '
        Me.DataColumn5100.ColumnName = "FBR"
        Me.DataColumn5100.DataType = GetType(Boolean)
        '
        'DataColumn5101
        '
        Me.DataColumn5101.ColumnName = "CFBR"
        Me.DataColumn5101.DataType = GetType(Integer)
        '
        'DataColumn5102
        '
        Me.DataColumn5102.ColumnName = "FBL"
        Me.DataColumn5102.DataType = GetType(Boolean)
        '
        'DataColumn5103
        '
        Me.DataColumn5103.ColumnName = "CFBL"
        Me.DataColumn5103.DataType = GetType(Integer)
        '
        'DataColumn5104
        '
        Me.DataColumn5104.ColumnName = "WBR"
        Me.DataColumn5104.DataType = GetType(Boolean)
        '
        'DataColumn5105
        '
        Me.DataColumn5105.ColumnName = "CWBR"
        Me.DataColumn5105.DataType = GetType(Integer)
        '
        'DataColumn5106
        '
        Me.DataColumn5106.ColumnName = "WBL"
        Me.DataColumn5106.DataType = GetType(Boolean)
        '
        'DataColumn5107
        '
        Me.DataColumn5107.ColumnName = "CWBL"
        Me.DataColumn5107.DataType = GetType(Integer)
        '
        'DataColumn5108
        '
        Me.DataColumn5108.ColumnName = "UnderShort"
        Me.DataColumn5108.DataType = GetType(Boolean)
        '
        'DataColumn5109
        '
        Me.DataColumn5109.ColumnName = "ColorUnderShort"
        Me.DataColumn5109.DataType = GetType(Integer)
        '
        'DataColumn5110
        '
        Me.DataColumn5110.ColumnName = "Tape"
        Me.DataColumn5110.DataType = GetType(Boolean)
        '
        'DataColumn5111
        '
        Me.DataColumn5111.ColumnName = "UniformSocks"
        Me.DataColumn5111.DataType = GetType(Integer)
        '
        'DataColumn5112
        '
        Me.DataColumn5112.ColumnName = "UniformSleeves"
        Me.DataColumn5112.DataType = GetType(Integer)
        '
        'DataColumn5113
        '
        Me.DataColumn5113.ColumnName = "NeckLength"
        Me.DataColumn5113.DataType = GetType(Integer)
        '
        'DataColumn5114
        '
        Me.DataColumn5114.ColumnName = "NeckWidth"
        Me.DataColumn5114.DataType = GetType(Integer)
        '
        'DataColumn5115
        '
        Me.DataColumn5115.ColumnName = "ShoulderHeight"
        Me.DataColumn5115.DataType = GetType(Integer)
        '
        'DataColumn5116
        '
        Me.DataColumn5116.ColumnName = "ShoulderWidth"
        Me.DataColumn5116.DataType = GetType(Integer)
        '
        'DataColumn5117
        '
        Me.DataColumn5117.ColumnName = "Chest"
        Me.DataColumn5117.DataType = GetType(Integer)
        '
        'DataColumn5118
        '
        Me.DataColumn5118.ColumnName = "Waist"
        Me.DataColumn5118.DataType = GetType(Integer)
        '
        'DataColumn5119
        '
        Me.DataColumn5119.ColumnName = "Arm"
        Me.DataColumn5119.DataType = GetType(Integer)
        '
        'DataColumn5120
        '
        Me.DataColumn5120.ColumnName = "LegCirc"
        Me.DataColumn5120.DataType = GetType(Integer)
        '
        'DataColumn5121
        '
        Me.DataColumn5121.ColumnName = "Calf"
        Me.DataColumn5121.DataType = GetType(Integer)
        '
        'DataColumn5122
        '
        Me.DataColumn5122.ColumnName = "LegLength"
        Me.DataColumn5122.DataType = GetType(Integer)
        '
        'DataColumn5123
        '
        Me.DataColumn5123.ColumnName = "HeadLength"
        Me.DataColumn5123.DataType = GetType(Integer)
        '
        'DataColumn5124
        '
        Me.DataColumn5124.ColumnName = "HeadWidth"
        Me.DataColumn5124.DataType = GetType(Integer)
        '
        'DataColumn5125
        '
        Me.DataColumn5125.ColumnName = "HeadDepth"
        Me.DataColumn5125.DataType = GetType(Integer)
        '
        'DataColumn5126
        '
        Me.DataColumn5126.ColumnName = "SkinColor"
        Me.DataColumn5126.DataType = GetType(Integer)
        '
        'DataColumn5127
        '
        Me.DataColumn5127.ColumnName = "SkinTexture"
        Me.DataColumn5127.DataType = GetType(Integer)
        '
        'DataColumn5128
        '
        Me.DataColumn5128.ColumnName = "FaceKitserver"
        '
        'DataColumn5129
        '
        Me.DataColumn5129.ColumnName = "HairKitserver"
        '
        'DataColumn5130
        '
        Me.DataColumn5130.ColumnName = "BootKitserver"
        '
        'DataColumn5131
        '
        Me.DataColumn5131.ColumnName = "ActiveCallname"
        Me.DataColumn5131.DataType = GetType(Boolean)
        '
        'DataColumn5132
        '
        Me.DataColumn5132.ColumnName = "Reputation"
        Me.DataColumn5132.DataType = GetType(Short)
        '
        'DataColumn5133
        '
        Me.DataColumn5133.ColumnName = "ChipBall"
        Me.DataColumn5133.DataType = GetType(Boolean)
        '
        'DataColumn5134
        '
        Me.DataColumn5134.ColumnName = "SpecialStepOver"
        Me.DataColumn5134.DataType = GetType(Boolean)
        '
        'DataColumn5135
        '
        Me.DataColumn5135.ColumnName = "CruyffTurn"
        Me.DataColumn5135.DataType = GetType(Boolean)
        '
        'DataColumn5136
        '
        Me.DataColumn5136.ColumnName = "OneFootedRoulette"
        Me.DataColumn5136.DataType = GetType(Boolean)
        '
        'DataColumn5137
        '
        Me.DataColumn5137.ColumnName = "ClassicalRoulette"
        Me.DataColumn5137.DataType = GetType(Boolean)
        '
        'DataColumn5138
        '
        Me.DataColumn5138.ColumnName = "SpecialCurling"
        Me.DataColumn5138.DataType = GetType(Boolean)
        '
        'DataColumn5139
        '
        Me.DataColumn5139.ColumnName = "S14"
        Me.DataColumn5139.DataType = GetType(Boolean)
        '
        'DataColumn5140
        '
        Me.DataColumn5140.ColumnName = "S15"
        Me.DataColumn5140.DataType = GetType(Boolean)
        '
        'DataColumn5141
        '
        Me.DataColumn5141.ColumnName = "S16"
        Me.DataColumn5141.DataType = GetType(Boolean)
        '
        'DataColumn5142
        '
        Me.DataColumn5142.ColumnName = "S17"
        Me.DataColumn5142.DataType = GetType(Boolean)
        '
        'DataColumn5143
        '
        Me.DataColumn5143.ColumnName = "S18"
        Me.DataColumn5143.DataType = GetType(Boolean)
        '
        'DataColumn5144
        '
        Me.DataColumn5144.ColumnName = "S19"
        Me.DataColumn5144.DataType = GetType(Boolean)
        '
        'DataColumn5145
        '
        Me.DataColumn5145.ColumnName = "S20"
        Me.DataColumn5145.DataType = GetType(Boolean)
        '
        'DataColumn5146
        '
        Me.DataColumn5146.ColumnName = "S21"
        Me.DataColumn5146.DataType = GetType(Boolean)
        '
        'DataColumn5147
        '
        Me.DataColumn5147.ColumnName = "S22"
        Me.DataColumn5147.DataType = GetType(Boolean)
        '
        'DataColumn5148
        '
        Me.DataColumn5148.ColumnName = "S23"
        Me.DataColumn5148.DataType = GetType(Boolean)
        '
        'DataColumn5149
        '
        Me.DataColumn5149.ColumnName = "P01"
        Me.DataColumn5149.DataType = GetType(Boolean)
        '
        'DataColumn5150
        '
        Me.DataColumn5150.ColumnName = "P02"
        Me.DataColumn5150.DataType = GetType(Boolean)
        '
        'DataColumn5151
        '
        Me.DataColumn5151.ColumnName = "P03"
        Me.DataColumn5151.DataType = GetType(Boolean)
        '
        'DataColumn5152
        '
        Me.DataColumn5152.ColumnName = "P04"
        Me.DataColumn5152.DataType = GetType(Boolean)
        '
        'DataColumn5153
        '
        Me.DataColumn5153.ColumnName = "P05"
        Me.DataColumn5153.DataType = GetType(Boolean)
        '
        'DataColumn5154
        '
        Me.DataColumn5154.ColumnName = "P06"
        Me.DataColumn5154.DataType = GetType(Boolean)
        '
        'DataColumn5155
        '
        Me.DataColumn5155.ColumnName = "P07"
        Me.DataColumn5155.DataType = GetType(Boolean)
        '
        'DataColumn5156
        '
        Me.DataColumn5156.ColumnName = "P08"
        Me.DataColumn5156.DataType = GetType(Boolean)
        '
        'DataColumn5157
        '
        Me.DataColumn5157.ColumnName = "P09"
        Me.DataColumn5157.DataType = GetType(Boolean)
        '
        'DataColumn5158
        '
        Me.DataColumn5158.ColumnName = "P10"
        Me.DataColumn5158.DataType = GetType(Boolean)
        '
        'DataColumn5159
        '
        Me.DataColumn5159.ColumnName = "P11"
        Me.DataColumn5159.DataType = GetType(Boolean)
        '
        'DataColumn5160
        '
        Me.DataColumn5160.ColumnName = "P12"
        Me.DataColumn5160.DataType = GetType(Boolean)
        '
        'DataColumn5161
        '
        Me.DataColumn5161.ColumnName = "P13"
        Me.DataColumn5161.DataType = GetType(Boolean)
        '
        'DataColumn5162
        '
        Me.DataColumn5162.ColumnName = "P14"
        Me.DataColumn5162.DataType = GetType(Boolean)
        '
        'DataColumn5163
        '
        Me.DataColumn5163.ColumnName = "P15"
        Me.DataColumn5163.DataType = GetType(Boolean)
        '
        'DataColumn5164
        '
        Me.DataColumn5164.ColumnName = "P16"
        Me.DataColumn5164.DataType = GetType(Boolean)
        '
        'DataColumn5165
        '
        Me.DataColumn5165.ColumnName = "P17"
        Me.DataColumn5165.DataType = GetType(Boolean)
        '
        'DataColumn5166
        '
        Me.DataColumn5166.ColumnName = "P18"
        Me.DataColumn5166.DataType = GetType(Boolean)
        '
        'DataColumn5167
        '
        Me.DataColumn5167.ColumnName = "P19"
        Me.DataColumn5167.DataType = GetType(Boolean)
        '
        'DataColumn5168
        '
        Me.DataColumn5168.ColumnName = "P20"
        Me.DataColumn5168.DataType = GetType(Boolean)
        '
        'DataColumn5169
        '
        Me.DataColumn5169.ColumnName = "P21"
        Me.DataColumn5169.DataType = GetType(Boolean)
        '
        'DataColumn5170
        '
        Me.DataColumn5170.ColumnName = "Attack_Level"
        Me.DataColumn5170.DataType = GetType(Short)
        '
        'DataColumn5171
        '
        Me.DataColumn5171.ColumnName = "Activation_Face"
        Me.DataColumn5171.DataType = GetType(Short)
        '
        'DataColumn5172
        '
        Me.DataColumn5172.ColumnName = "Untucked"
        Me.DataColumn5172.DataType = GetType(Boolean)
        '
        'DataColumn5173
        '
        Me.DataColumn5173.ColumnName = "Tight_kit"
        Me.DataColumn5173.DataType = GetType(Boolean)
        '
        'DataColumn5174
        '
        Me.DataColumn5174.ColumnName = "Numero_Other"
        '
        'DataColumn5175
        '
        Me.DataColumn5175.ColumnName = "Eyes_Color1"
        Me.DataColumn5175.DataType = GetType(Short)
        '
        'DataColumn5176
        '
        Me.DataColumn5176.ColumnName = "Eyes_Color2"
        Me.DataColumn5176.DataType = GetType(Short)
        '
        'DataColumn5177
        '
        Me.DataColumn5177.ColumnName = "Inners"
        Me.DataColumn5177.DataType = GetType(Boolean)
        '
        'DataColumn5178
        '
        Me.DataColumn5178.ColumnName = "HairMode"
        '
        'DataColumn5179
        '
        Me.DataColumn5179.ColumnName = "Beard_Type"
        Me.DataColumn5179.DataType = GetType(Short)
        '
        'DataColumn5180
        '
        Me.DataColumn5180.ColumnName = "Beard_Darkness"
        Me.DataColumn5180.DataType = GetType(Short)
        '
        'DataColumn5181
        '
        Me.DataColumn5181.ColumnName = "Wrinkles"
        Me.DataColumn5181.DataType = GetType(Short)
        '
        'DataColumn5182
        '
        Me.DataColumn5182.ColumnName = "Facial_Build"
        Me.DataColumn5182.DataType = GetType(Short)
        '
        'DataColumn5183
        '
        Me.DataColumn5183.ColumnName = "Jaw_Width_Height"
        Me.DataColumn5183.DataType = GetType(Short)
        '
        'DataColumn5184
        '
        Me.DataColumn5184.ColumnName = "Jaw_Width_Width"
        Me.DataColumn5184.DataType = GetType(Short)
        '
        'DataColumn5185
        '
        Me.DataColumn5185.ColumnName = "Cheekbone_Size"
        Me.DataColumn5185.DataType = GetType(Short)
        '
        'DataColumn5186
        '
        Me.DataColumn5186.ColumnName = "Cheek_Size"
        Me.DataColumn5186.DataType = GetType(Short)
        '
        'DataColumn5187
        '
        Me.DataColumn5187.ColumnName = "Face_Size"
        Me.DataColumn5187.DataType = GetType(Short)
        '
        'DataColumn5188
        '
        Me.DataColumn5188.ColumnName = "Face_Position"
        Me.DataColumn5188.DataType = GetType(Short)
        '
        'DataColumn5189
        '
        Me.DataColumn5189.ColumnName = "Forehead"
        Me.DataColumn5189.DataType = GetType(Short)
        '
        'DataColumn5190
        '
        Me.DataColumn5190.ColumnName = "Eyebrow_Shape"
        Me.DataColumn5190.DataType = GetType(Short)
        '
        'DataColumn5191
        '
        Me.DataColumn5191.ColumnName = "Eyebrow_Thickness"
        Me.DataColumn5191.DataType = GetType(Short)
        '
        'DataColumn5192
        '
        Me.DataColumn5192.ColumnName = "Eyebrow_Type"
        Me.DataColumn5192.DataType = GetType(Short)
        '
        'DataColumn5193
        '
        Me.DataColumn5193.ColumnName = "Brows_Angle"
        Me.DataColumn5193.DataType = GetType(Short)
        '
        'DataColumn5194
        '
        Me.DataColumn5194.ColumnName = "Brows_Height"
        Me.DataColumn5194.DataType = GetType(Short)
        '
        'DataColumn5195
        '
        Me.DataColumn5195.ColumnName = "Eyebrow_Spacing"
        Me.DataColumn5195.DataType = GetType(Short)
        '
        'DataColumn5196
        '
        Me.DataColumn5196.ColumnName = "Brow_Lenght"
        Me.DataColumn5196.DataType = GetType(Short)
        '
        'DataColumn5197
        '
        Me.DataColumn5197.ColumnName = "Brows_Depth_Forehead"
        Me.DataColumn5197.DataType = GetType(Short)
        '
        'DataColumn5198
        '
        Me.DataColumn5198.ColumnName = "Brows_Darkness"
        Me.DataColumn5198.DataType = GetType(Short)
        '
        'DataColumn5199
        '
        Me.DataColumn5199.ColumnName = "Eyes"
        Me.DataColumn5199.DataType = GetType(Short)
        '
        'DataColumn5200
        '
        Me.DataColumn5200.ColumnName = "Bottom_Eyelid"
        Me.DataColumn5200.DataType = GetType(Short)
        '
        'DataColumn5201
        '
        Me.DataColumn5201.ColumnName = "Eye_Shape"
        Me.DataColumn5201.DataType = GetType(Short)
        '
        'DataColumn5202
        '
        Me.DataColumn5202.ColumnName = "Eye_Size_Upper"
        Me.DataColumn5202.DataType = GetType(Short)
        '
        'DataColumn5203
        '
        Me.DataColumn5203.ColumnName = "Eye_Size_Lower"
        Me.DataColumn5203.DataType = GetType(Short)
        '
        'DataColumn5204
        '
        Me.DataColumn5204.ColumnName = "Eye_Width"
        Me.DataColumn5204.DataType = GetType(Short)
        '
        'DataColumn5205
        '
        Me.DataColumn5205.ColumnName = "Eye_Position_Height"
        Me.DataColumn5205.DataType = GetType(Short)
        '
        'DataColumn5206
        '
        Me.DataColumn5206.ColumnName = "Inner_Eye_Corner"
        Me.DataColumn5206.DataType = GetType(Short)
        '
        'DataColumn5207
        '
        Me.DataColumn5207.ColumnName = "Eye_Corner"
        Me.DataColumn5207.DataType = GetType(Short)
        '
        'DataColumn5208
        '
        Me.DataColumn5208.ColumnName = "Eyes_Depth"
        Me.DataColumn5208.DataType = GetType(Short)
        '
        'DataColumn5209
        '
        Me.DataColumn5209.ColumnName = "Eyes_Pupil_Size"
        Me.DataColumn5209.DataType = GetType(Short)
        '
        'DataColumn5210
        '
        Me.DataColumn5210.ColumnName = "Eye_Position_Distance"
        Me.DataColumn5210.DataType = GetType(Short)
        '
        'DataColumn5211
        '
        Me.DataColumn5211.ColumnName = "Eyes_Pupil_Position_Vertical"
        Me.DataColumn5211.DataType = GetType(Short)
        '
        'DataColumn5212
        '
        Me.DataColumn5212.ColumnName = "Eyes_Pupil_Position_Horizontal"
        Me.DataColumn5212.DataType = GetType(Short)
        '
        'DataColumn5213
        '
        Me.DataColumn5213.ColumnName = "Ear_Shape"
        Me.DataColumn5213.DataType = GetType(Short)
        '
        'DataColumn5214
        '
        Me.DataColumn5214.ColumnName = "Ears_Size_Lenght"
        Me.DataColumn5214.DataType = GetType(Short)
        '
        'DataColumn5215
        '
        Me.DataColumn5215.ColumnName = "Ears_Size_Width"
        Me.DataColumn5215.DataType = GetType(Short)
        '
        'DataColumn5216
        '
        Me.DataColumn5216.ColumnName = "Nose_Depth_Size1"
        Me.DataColumn5216.DataType = GetType(Short)
        '
        'DataColumn5217
        '
        Me.DataColumn5217.ColumnName = "Nose_Depth_Size2"
        Me.DataColumn5217.DataType = GetType(Short)
        '
        'DataColumn5218
        '
        Me.DataColumn5218.ColumnName = "Nasal_Bridge_Width_Lenght"
        Me.DataColumn5218.DataType = GetType(Short)
        '
        'DataColumn5219
        '
        Me.DataColumn5219.ColumnName = "Nasal_Bridge_Width_Width"
        Me.DataColumn5219.DataType = GetType(Short)
        '
        'DataColumn5220
        '
        Me.DataColumn5220.ColumnName = "Nasal_Bridge"
        Me.DataColumn5220.DataType = GetType(Short)
        '
        'DataColumn5221
        '
        Me.DataColumn5221.ColumnName = "Nose_Angle"
        Me.DataColumn5221.DataType = GetType(Short)
        '
        'DataColumn5222
        '
        Me.DataColumn5222.ColumnName = "Nostril_Shape_Angle"
        Me.DataColumn5222.DataType = GetType(Short)
        '
        'DataColumn5223
        '
        Me.DataColumn5223.ColumnName = "Nostril_Shape_Thickness"
        Me.DataColumn5223.DataType = GetType(Short)
        '
        'DataColumn5224
        '
        Me.DataColumn5224.ColumnName = "Nostril_Size"
        Me.DataColumn5224.DataType = GetType(Short)
        '
        'DataColumn5225
        '
        Me.DataColumn5225.ColumnName = "Mouth_Type"
        Me.DataColumn5225.DataType = GetType(Short)
        '
        'DataColumn5226
        '
        Me.DataColumn5226.ColumnName = "Mouth_Width"
        Me.DataColumn5226.DataType = GetType(Short)
        '
        'DataColumn5227
        '
        Me.DataColumn5227.ColumnName = "Mouth_Position"
        Me.DataColumn5227.DataType = GetType(Short)
        '
        'DataColumn5228
        '
        Me.DataColumn5228.ColumnName = "Mouth_Depth_Lip_Protusion"
        Me.DataColumn5228.DataType = GetType(Short)
        '
        'DataColumn5229
        '
        Me.DataColumn5229.ColumnName = "Mouth_Depth"
        Me.DataColumn5229.DataType = GetType(Short)
        '
        'DataColumn5230
        '
        Me.DataColumn5230.ColumnName = "Mouth_Upper_Lip_Thickness"
        Me.DataColumn5230.DataType = GetType(Short)
        '
        'DataColumn5231
        '
        Me.DataColumn5231.ColumnName = "Mouth_Upper_Lip_Shape"
        Me.DataColumn5231.DataType = GetType(Short)
        '
        'DataColumn5232
        '
        Me.DataColumn5232.ColumnName = "Mouth_Lower_Lip_Thickness"
        Me.DataColumn5232.DataType = GetType(Short)
        '
        'DataColumn5233
        '
        Me.DataColumn5233.ColumnName = "Mouth_Lower_Lip_Shape"
        Me.DataColumn5233.DataType = GetType(Short)
        '
        'DataColumn5234
        '
        Me.DataColumn5234.ColumnName = "Mouth_Shape"
        Me.DataColumn5234.DataType = GetType(Short)
        '
        'DataColumn5235
        '
        Me.DataColumn5235.ColumnName = "Jaw_Lenght"
        Me.DataColumn5235.DataType = GetType(Short)
        '
        'DataColumn5236
        '
        Me.DataColumn5236.ColumnName = "Jaw_Width"
        Me.DataColumn5236.DataType = GetType(Short)
        '
        'DataColumn5237
        '
        Me.DataColumn5237.ColumnName = "Jaw_Depth"
        Me.DataColumn5237.DataType = GetType(Short)
        '
        'DataColumn5238
        '
        Me.DataColumn5238.ColumnName = "Hair_Color1_R"
        Me.DataColumn5238.DataType = GetType(UShort)
        '
        'DataColumn5239
        '
        Me.DataColumn5239.ColumnName = "Hair_Color2_G"
        Me.DataColumn5239.DataType = GetType(UShort)
        '
        'DataColumn5240
        '
        Me.DataColumn5240.ColumnName = "Hair_Color3_B"
        Me.DataColumn5240.DataType = GetType(UShort)
        '
        'DataColumn5241
        '
        Me.DataColumn5241.Caption = "Accessory_Hair_Color1_R"
        Me.DataColumn5241.ColumnName = "Accessory_Hair_Color1_R"
        Me.DataColumn5241.DataType = GetType(UShort)
        '
        'DataColumn5242
        '
        Me.DataColumn5242.ColumnName = "Accessory_Hair_Color2_G"
        Me.DataColumn5242.DataType = GetType(UShort)
        '
        'DataColumn5243
        '
        Me.DataColumn5243.ColumnName = "Accessory_Hair_Color3_B"
        Me.DataColumn5243.DataType = GetType(UShort)
        '
        'DataColumn5244
        '
        Me.DataColumn5244.ColumnName = "Beard_Color1_R"
        Me.DataColumn5244.DataType = GetType(UShort)
        '
        'DataColumn5245
        '
        Me.DataColumn5245.ColumnName = "Beard_Color2_G"
        Me.DataColumn5245.DataType = GetType(UShort)
        '
        'DataColumn5246
        '
        Me.DataColumn5246.ColumnName = "Beard_Color3_B"
        Me.DataColumn5246.DataType = GetType(UShort)
        '
        'DataColumn5247
        '
        Me.DataColumn5247.ColumnName = "Eyebrow_Color1_R"
        Me.DataColumn5247.DataType = GetType(UShort)
        '
        'DataColumn5248
        '
        Me.DataColumn5248.ColumnName = "Eyebrow_Color2_G"
        Me.DataColumn5248.DataType = GetType(UShort)
        '
        'DataColumn5249
        '
        Me.DataColumn5249.ColumnName = "Eyebrow_Color3_B"
        Me.DataColumn5249.DataType = GetType(UShort)
        '
        'DataColumn5250
        '
        Me.DataColumn5250.ColumnName = "Fake_ID"
        Me.DataColumn5250.DataType = GetType(UInteger)
        '
        'DataColumn5251
        '
        Me.DataColumn5251.ColumnName = "First_ID"
        Me.DataColumn5251.DataType = GetType(UInteger)
        '
        'DataColumn5252
        '
        Me.DataColumn5252.ColumnName = "CF"
        Me.DataColumn5252.DataType = GetType(Boolean)
        '
        'DataColumn5253
        '
        Me.DataColumn5253.ColumnName = "LWF"
        Me.DataColumn5253.DataType = GetType(Boolean)
        '
        'DataColumn5254
        '
        Me.DataColumn5254.ColumnName = "S24"
        Me.DataColumn5254.DataType = GetType(Boolean)
        '
        'DataColumn5255
        '
        Me.DataColumn5255.ColumnName = "S25"
        Me.DataColumn5255.DataType = GetType(Boolean)
        '
        'DataColumn5256
        '
        Me.DataColumn5256.ColumnName = "S26"
        Me.DataColumn5256.DataType = GetType(Boolean)
        '
        'DataColumn5257
        '
        Me.DataColumn5257.ColumnName = "S01"
        Me.DataColumn5257.DataType = GetType(Boolean)
        '
        'DataColumn5258
        '
        Me.DataColumn5258.ColumnName = "S02"
        Me.DataColumn5258.DataType = GetType(Boolean)
        '
        'DataColumn5259
        '
        Me.DataColumn5259.ColumnName = "S03"
        Me.DataColumn5259.DataType = GetType(Boolean)
        '
        'DataColumn5260
        '
        Me.DataColumn5260.ColumnName = "S04"
        Me.DataColumn5260.DataType = GetType(Boolean)
        '
        'DataColumn5261
        '
        Me.DataColumn5261.ColumnName = "S05"
        Me.DataColumn5261.DataType = GetType(Boolean)
        '
        'DataColumn5262
        '
        Me.DataColumn5262.ColumnName = "S06"
        Me.DataColumn5262.DataType = GetType(Boolean)
        '
        'DataColumn5263
        '
        Me.DataColumn5263.ColumnName = "S07"
        Me.DataColumn5263.DataType = GetType(Boolean)
        '
        'DataColumn5264
        '
        Me.DataColumn5264.ColumnName = "S08"
        Me.DataColumn5264.DataType = GetType(Boolean)
        '
        'DataColumn5265
        '
        Me.DataColumn5265.ColumnName = "S09"
        Me.DataColumn5265.DataType = GetType(Boolean)
        '
        'DataColumn5266
        '
        Me.DataColumn5266.ColumnName = "S10"
        Me.DataColumn5266.DataType = GetType(Boolean)
        '
        'DataColumn5267
        '
        Me.DataColumn5267.ColumnName = "S11"
        Me.DataColumn5267.DataType = GetType(Boolean)
        '
        'DataColumn5268
        '
        Me.DataColumn5268.ColumnName = "S12"
        Me.DataColumn5268.DataType = GetType(Boolean)
        '
        'DataColumn5269
        '
        Me.DataColumn5269.ColumnName = "S13"
        Me.DataColumn5269.DataType = GetType(Boolean)
        '
        'DataColumn5270
        '
        Me.DataColumn5270.ColumnName = "Jaw_Neck_Line"
        Me.DataColumn5270.DataType = GetType(Integer)
        '
        'DataColumn2957
        '
        Me.DataColumn2957.ColumnName = "Japanese_Name"

    End Sub
End Class
