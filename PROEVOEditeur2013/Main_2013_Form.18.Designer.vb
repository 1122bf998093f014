Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_2013_Form))
        '
        'Table_Teams_2013_OF2
        '
        Me.Table_Teams_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5271, Me.DataColumn5272, Me.DataColumn5273, Me.DataColumn5274, Me.DataColumn5275, Me.DataColumn5276, Me.DataColumn5277, Me.DataColumn5278, Me.DataColumn5279, Me.DataColumn5280, Me.DataColumn5281, Me.DataColumn5282, Me.DataColumn5283, Me.DataColumn5284, Me.DataColumn5285, Me.DataColumn5286, Me.DataColumn5287, Me.DataColumn5288, Me.DataColumn5289, Me.DataColumn5290, Me.DataColumn5291, Me.DataColumn5292, Me.DataColumn5293, Me.DataColumn5294, Me.DataColumn5295, Me.DataColumn5296, Me.DataColumn5297, Me.DataColumn5298, Me.DataColumn5299, Me.DataColumn5300, Me.DataColumn5301, Me.DataColumn5302, Me.DataColumn5303, Me.DataColumn5304, Me.DataColumn5305, Me.DataColumn5306, Me.DataColumn5307, Me.DataColumn5308, Me.DataColumn5309, Me.DataColumn5310, Me.DataColumn5311, Me.DataColumn5312, Me.DataColumn5313, Me.DataColumn5314, Me.DataColumn5315, Me.DataColumn5316, Me.DataColumn5317, Me.DataColumn5318, Me.DataColumn5319, Me.DataColumn5320, Me.DataColumn5321, Me.DataColumn5322, Me.DataColumn5323, Me.DataColumn5324, Me.DataColumn5325, Me.DataColumn5326, Me.DataColumn5327, Me.DataColumn5328, Me.DataColumn5329, Me.DataColumn5330, Me.DataColumn5331, Me.DataColumn5332, Me.DataColumn5333, Me.DataColumn5334, Me.DataColumn5335, Me.DataColumn5336, Me.DataColumn5337, Me.DataColumn5338, Me.DataColumn5339, Me.DataColumn5340, Me.DataColumn5341, Me.DataColumn5342, Me.DataColumn5343, Me.DataColumn5344, Me.DataColumn5345, Me.DataColumn5346, Me.DataColumn5347, Me.DataColumn5348, Me.DataColumn5349, Me.DataColumn5350, Me.DataColumn5351, Me.DataColumn5352, Me.DataColumn5353, Me.DataColumn5354, Me.DataColumn5355, Me.DataColumn5356, Me.DataColumn5357, Me.DataColumn5358, Me.DataColumn5359, Me.DataColumn5360, Me.DataColumn5361, Me.DataColumn5362, Me.DataColumn5363, Me.DataColumn5364, Me.DataColumn5365, Me.DataColumn5366, Me.DataColumn5367, Me.DataColumn5368, Me.DataColumn5369, Me.DataColumn5370, Me.DataColumn5371, Me.DataColumn5372, Me.DataColumn5373, Me.DataColumn5374, Me.DataColumn5375, Me.DataColumn5376, Me.DataColumn5377, Me.DataColumn5378, Me.DataColumn5379, Me.DataColumn5380, Me.DataColumn5381, Me.DataColumn5382, Me.DataColumn5383, Me.DataColumn5384, Me.DataColumn5385, Me.DataColumn5386, Me.DataColumn5387, Me.DataColumn5388, Me.DataColumn5389, Me.DataColumn5390, Me.DataColumn5391, Me.DataColumn5392, Me.DataColumn5393, Me.DataColumn5394, Me.DataColumn5395, Me.DataColumn5396, Me.DataColumn5397, Me.DataColumn5398, Me.DataColumn5399, Me.DataColumn5400, Me.DataColumn5401, Me.DataColumn5402, Me.DataColumn5403, Me.DataColumn5404, Me.DataColumn5405, Me.DataColumn5406, Me.DataColumn5407, Me.DataColumn5408, Me.DataColumn5409, Me.DataColumn5410, Me.DataColumn5411, Me.DataColumn5412, Me.DataColumn5413, Me.DataColumn5414, Me.DataColumn5415, Me.DataColumn5416, Me.DataColumn5417, Me.DataColumn5418, Me.DataColumn5419, Me.DataColumn5420, Me.DataColumn5421, Me.DataColumn5422, Me.DataColumn5423, Me.DataColumn5424, Me.DataColumn5425, Me.DataColumn5426, Me.DataColumn5427, Me.DataColumn5428, Me.DataColumn5429, Me.DataColumn5430, Me.DataColumn5431, Me.DataColumn5432, Me.DataColumn5433, Me.DataColumn5434, Me.DataColumn5435, Me.DataColumn5436, Me.DataColumn5437, Me.DataColumn5438, Me.DataColumn5439, Me.DataColumn5440, Me.DataColumn5441})
        Me.Table_Teams_2013_OF2.TableName = "Table_Teams_2013_OF2"
        '
        'DataColumn5271
        '
        Me.DataColumn5271.ColumnName = "Index"
        Me.DataColumn5271.DataType = GetType(Short)
        '
        'DataColumn5272
        '
        Me.DataColumn5272.ColumnName = "TeamName1"
        '
        'DataColumn5273
        '
        Me.DataColumn5273.ColumnName = "TeamAbrev"
        '
        'DataColumn5274
        '
        Me.DataColumn5274.ColumnName = "Stadium"
        Me.DataColumn5274.DataType = GetType(Integer)
        '
        'DataColumn5275
        '
        Me.DataColumn5275.ColumnName = "Chants"
        Me.DataColumn5275.DataType = GetType(Short)
        '
        'DataColumn5276
        '
        Me.DataColumn5276.ColumnName = "Flags"
        Me.DataColumn5276.DataType = GetType(Short)
        '
        'DataColumn5277
        '
        Me.DataColumn5277.ColumnName = "SlotFlag"
        Me.DataColumn5277.DataType = GetType(Short)
        '
        'DataColumn5278
        '
        Me.DataColumn5278.ColumnName = "ActivChant"
        Me.DataColumn5278.DataType = GetType(Boolean)
        '
        'DataColumn5279
        '
        Me.DataColumn5279.ColumnName = "Color1"
        '
        'DataColumn5280
        '
        Me.DataColumn5280.ColumnName = "Color2"
        '
        'DataColumn5281
        '
        Me.DataColumn5281.ColumnName = "Color3"
        '
        'DataColumn5282
        '
        Me.DataColumn5282.ColumnName = "ColorFlag"
        '
        'DataColumn5283
        '
        Me.DataColumn5283.ColumnName = "HomeStadium"
        '
        'DataColumn5284
        '
        Me.DataColumn5284.ColumnName = "Built"
        '
        'DataColumn5285
        '
        Me.DataColumn5285.ColumnName = "Capacity"
        '
        'DataColumn5286
        '
        Me.DataColumn5286.ColumnName = "City"
        '
        'DataColumn5287
        '
        Me.DataColumn5287.ColumnName = "HomeBall"
        '
        'DataColumn5288
        '
        Me.DataColumn5288.ColumnName = "GKHomeLoc"
        Me.DataColumn5288.DataType = GetType(Short)
        '
        'DataColumn5289
        '
        Me.DataColumn5289.ColumnName = "GKAwayLoc"
        Me.DataColumn5289.DataType = GetType(Short)
        '
        'DataColumn5290
        '
        Me.DataColumn5290.ColumnName = "PlHomeLoc"
        Me.DataColumn5290.DataType = GetType(Short)
        '
        'DataColumn5291
        '
        Me.DataColumn5291.ColumnName = "PlAwayLoc"
        Me.DataColumn5291.DataType = GetType(Short)
        '
        'DataColumn5292
        '
        Me.DataColumn5292.ColumnName = "ActivGKHome"
        Me.DataColumn5292.DataType = GetType(Short)
        '
        'DataColumn5293
        '
        Me.DataColumn5293.ColumnName = "ActivGKAway"
        Me.DataColumn5293.DataType = GetType(Short)
        '
        'DataColumn5294
        '
        Me.DataColumn5294.ColumnName = "ActivPlHOme"
        Me.DataColumn5294.DataType = GetType(Short)
        '
        'DataColumn5295
        '
        Me.DataColumn5295.ColumnName = "ActivPlAway"
        Me.DataColumn5295.DataType = GetType(Short)
        '
        'DataColumn5296
        '
        Me.DataColumn5296.ColumnName = "ID_Kits"
        Me.DataColumn5296.DataType = GetType(UShort)
        '
        'DataColumn5297
        '
        Me.DataColumn5297.ColumnName = "ID_Rosters"
        Me.DataColumn5297.DataType = GetType(UShort)
        '
        'DataColumn5298
        '
        Me.DataColumn5298.ColumnName = "ActivID1"
        Me.DataColumn5298.DataType = GetType(Short)
        '
        'DataColumn5299
        '
        Me.DataColumn5299.ColumnName = "ActivID22"
        Me.DataColumn5299.DataType = GetType(Short)
        '
        'DataColumn5300
        '
        Me.DataColumn5300.ColumnName = "IDLogo"
        Me.DataColumn5300.DataType = GetType(Integer)
        '
        'DataColumn5301
        '
        Me.DataColumn5301.ColumnName = "GKHome3DModel"
        Me.DataColumn5301.DataType = GetType(UShort)
        '
        'DataColumn5302
        '
        Me.DataColumn5302.ColumnName = "GKHomeCollar"
        Me.DataColumn5302.DataType = GetType(Short)
        '
        'DataColumn5303
        '
        Me.DataColumn5303.ColumnName = "GKHomeFlag"
        Me.DataColumn5303.DataType = GetType(Boolean)
        '
        'DataColumn5304
        '
        Me.DataColumn5304.ColumnName = "GKHomeBackNameLoc"
        Me.DataColumn5304.DataType = GetType(Short)
        '
        'DataColumn5305
        '
        Me.DataColumn5305.ColumnName = "GKHomeNameShape"
        Me.DataColumn5305.DataType = GetType(Short)
        '
        'DataColumn5306
        '
        Me.DataColumn5306.ColumnName = "GKHomeShortNumPos"
        Me.DataColumn5306.DataType = GetType(Short)
        '
        'DataColumn5307
        '
        Me.DataColumn5307.ColumnName = "GKHomeFrontNumPos"
        Me.DataColumn5307.DataType = GetType(Short)
        '
        'DataColumn5308
        '
        Me.DataColumn5308.ColumnName = "GKHomeShirtColor"
        '
        'DataColumn5309
        '
        Me.DataColumn5309.ColumnName = "PlHome3DModel"
        Me.DataColumn5309.DataType = GetType(UShort)
        '
        'DataColumn5310
        '
        Me.DataColumn5310.Caption = "PlHomeCollar"
        Me.DataColumn5310.ColumnName = "PlHomeCollar"
        Me.DataColumn5310.DataType = GetType(Short)
        '
        'DataColumn5311
        '
        Me.DataColumn5311.ColumnName = "PlHomeFlag"
        Me.DataColumn5311.DataType = GetType(Boolean)
        '
        'DataColumn5312
        '
        Me.DataColumn5312.ColumnName = "PlHomeBackNameLoc"
        Me.DataColumn5312.DataType = GetType(Short)
        '
        'DataColumn5313
        '
        Me.DataColumn5313.ColumnName = "PlHomeNameShape"
        Me.DataColumn5313.DataType = GetType(Short)
        '
        'DataColumn5314
        '
        Me.DataColumn5314.ColumnName = "PlHomeShortNumPos"
        Me.DataColumn5314.DataType = GetType(Short)
        '
        'DataColumn5315
        '
        Me.DataColumn5315.ColumnName = "PlHomeFrontNumPos"
        Me.DataColumn5315.DataType = GetType(Short)
        '
        'DataColumn5316
        '
        Me.DataColumn5316.ColumnName = "PlHomeShirtColor"
        '
        'DataColumn5317
        '
        Me.DataColumn5317.ColumnName = "GKAway3DModel"
        Me.DataColumn5317.DataType = GetType(UShort)
        '
        'DataColumn5318
        '
        Me.DataColumn5318.ColumnName = "GKAwayCollar"
        Me.DataColumn5318.DataType = GetType(Short)
        '
        'DataColumn5319
        '
        Me.DataColumn5319.ColumnName = "GKAwayFlag"
        Me.DataColumn5319.DataType = GetType(Boolean)
        '
        'DataColumn5320
        '
        Me.DataColumn5320.ColumnName = "GKAwayBackNameLoc"
        Me.DataColumn5320.DataType = GetType(Short)
        '
        'DataColumn5321
        '
        Me.DataColumn5321.ColumnName = "GKAwayNameShape"
        Me.DataColumn5321.DataType = GetType(Short)
        '
        'DataColumn5322
        '
        Me.DataColumn5322.ColumnName = "GKAwayShortNumPos"
        Me.DataColumn5322.DataType = GetType(Short)
        '
        'DataColumn5323
        '
        Me.DataColumn5323.ColumnName = "GKAwayFrontNumPos"
        Me.DataColumn5323.DataType = GetType(Short)
        '
        'DataColumn5324
        '
        Me.DataColumn5324.ColumnName = "GKAwayShirtColor"
        '
        'DataColumn5325
        '
        Me.DataColumn5325.ColumnName = "PlAway3DModel"
        Me.DataColumn5325.DataType = GetType(UShort)
        '
        'DataColumn5326
        '
        Me.DataColumn5326.ColumnName = "PlAwayCollar"
        Me.DataColumn5326.DataType = GetType(Short)
        '
        'DataColumn5327
        '
        Me.DataColumn5327.ColumnName = "PlAwayFlag"
        Me.DataColumn5327.DataType = GetType(Boolean)
        '
        'DataColumn5328
        '
        Me.DataColumn5328.ColumnName = "PlAwayBackNameLoc"
        Me.DataColumn5328.DataType = GetType(Short)
        '
        'DataColumn5329
        '
        Me.DataColumn5329.ColumnName = "PlAwayNameShape"
        Me.DataColumn5329.DataType = GetType(Short)
        '
        'DataColumn5330
        '
        Me.DataColumn5330.ColumnName = "PlAwayShortNumPos"
        Me.DataColumn5330.DataType = GetType(Short)
        '
        'DataColumn5331
        '
        Me.DataColumn5331.ColumnName = "PlAwayFrontNumPos"
        Me.DataColumn5331.DataType = GetType(Short)
        '
        'DataColumn5332
        '
        Me.DataColumn5332.ColumnName = "PlAwayShirtColor"
        '
        'DataColumn5333
        '
        Me.DataColumn5333.ColumnName = "ID3"
        Me.DataColumn5333.DataType = GetType(UShort)
        '
        'DataColumn5334
        '
        Me.DataColumn5334.ColumnName = "ID"
        Me.DataColumn5334.DataType = GetType(UShort)
        '
        'DataColumn5335
        '
        Me.DataColumn5335.ColumnName = "GKHomeSleeve"
        Me.DataColumn5335.DataType = GetType(Short)
        '
        'DataColumn5336
        '
        Me.DataColumn5336.ColumnName = "PlHomeSleeve"
        Me.DataColumn5336.DataType = GetType(Short)
        '
        'DataColumn5337
        '
        Me.DataColumn5337.ColumnName = "GKAwaySleeve"
        Me.DataColumn5337.DataType = GetType(Short)
        '
        'DataColumn5338
        '
        Me.DataColumn5338.ColumnName = "PlAwaySleeve"
        Me.DataColumn5338.DataType = GetType(Short)
        '
        'DataColumn5339
        '
        Me.DataColumn5339.ColumnName = "TeamName_French"
        '
        'DataColumn5340
        '
        Me.DataColumn5340.ColumnName = "TeamName_German"
        '
        'DataColumn5341
        '
        Me.DataColumn5341.ColumnName = "TeamName_Italian"
        '
        'DataColumn5342
        '
        Me.DataColumn5342.ColumnName = "TeamName_Spanish"
        '
        'DataColumn5343
        '
        Me.DataColumn5343.ColumnName = "TeamName_Portugues"
        '
        'DataColumn5344
        '
        Me.DataColumn5344.ColumnName = "TeamName_Japanese"
        '
        'DataColumn5345
        '
        Me.DataColumn5345.ColumnName = "TeamName_Korean"
        '
        'DataColumn5346
        '
        Me.DataColumn5346.ColumnName = "TeamName_Chinese"
        '
        'DataColumn5347
        '
        Me.DataColumn5347.ColumnName = "TeamName_USA"
        '
        'DataColumn5348
        '
        Me.DataColumn5348.ColumnName = "TeamName_Polish"
        '
        'DataColumn5349
        '
        Me.DataColumn5349.ColumnName = "TeamName_Mexican"
        '
        'DataColumn5350
        '
        Me.DataColumn5350.ColumnName = "TeamName_Russian"
        '
        'DataColumn5351
        '
        Me.DataColumn5351.ColumnName = "TeamName_Greek"
        '
        'DataColumn5352
        '
        Me.DataColumn5352.ColumnName = "TeamName_Swedish"
        '
        'DataColumn5353
        '
        Me.DataColumn5353.ColumnName = "TeamName_Dutch"
        '
        'DataColumn5354
        '
        Me.DataColumn5354.ColumnName = "Red_1"
        Me.DataColumn5354.DataType = GetType(Short)
        '
        'DataColumn5355
        '
        Me.DataColumn5355.ColumnName = "Green_1"
        Me.DataColumn5355.DataType = GetType(Short)
        '
        'DataColumn5356
        '
        Me.DataColumn5356.ColumnName = "Blue_1"
        Me.DataColumn5356.DataType = GetType(Short)
        '
        'DataColumn5357
        '
        Me.DataColumn5357.ColumnName = "Offset_Banner"
        Me.DataColumn5357.DataType = GetType(Short)
        '
        'DataColumn5358
        '
        Me.DataColumn5358.ColumnName = "GKHomeBack_Num_Pos_LR"
        Me.DataColumn5358.DataType = GetType(Short)
        '
        'DataColumn5359
        '
        Me.DataColumn5359.ColumnName = "GKHomeBack_Num_Size"
        Me.DataColumn5359.DataType = GetType(Short)
        '
        'DataColumn5360
        '
        Me.DataColumn5360.ColumnName = "GKHomeFront_Num_Pos_UD"
        Me.DataColumn5360.DataType = GetType(Short)
        '
        'DataColumn5361
        '
        Me.DataColumn5361.ColumnName = "GKHomeFront_Num_Pos_LR"
        Me.DataColumn5361.DataType = GetType(Short)
        '
        'DataColumn5362
        '
        Me.DataColumn5362.ColumnName = "GKHomeShort_Num_Size"
        Me.DataColumn5362.DataType = GetType(Short)
        '
        'DataColumn5363
        '
        Me.DataColumn5363.ColumnName = "GKHomeShort_Num_Pos_LR"
        Me.DataColumn5363.DataType = GetType(Short)
        '
        'DataColumn5364
        '
        Me.DataColumn5364.ColumnName = "GKHomeShort_Num_Pos_UD"
        Me.DataColumn5364.DataType = GetType(Short)
        '
        'DataColumn5365
        '
        Me.DataColumn5365.ColumnName = "GKHome_Font_Pos"
        Me.DataColumn5365.DataType = GetType(Short)
        '
        'DataColumn5366
        '
        Me.DataColumn5366.ColumnName = "GKHome_Font_Size"
        Me.DataColumn5366.DataType = GetType(Short)
        '
        'DataColumn5367
        '
        Me.DataColumn5367.ColumnName = "GKHome_Tecfit"
        Me.DataColumn5367.DataType = GetType(Short)
        '
        'DataColumn5368
        '
        Me.DataColumn5368.ColumnName = "PlHomeBack_Num_Pos_LR"
        Me.DataColumn5368.DataType = GetType(Short)
        '
        'DataColumn5369
        '
        Me.DataColumn5369.ColumnName = "PlHomeBack_Num_Size"
        Me.DataColumn5369.DataType = GetType(Short)
        '
        'DataColumn5370
        '
        Me.DataColumn5370.ColumnName = "PlHomeFront_Num_Pos_UD"
        Me.DataColumn5370.DataType = GetType(Short)
        '
        'DataColumn5371
        '
        Me.DataColumn5371.ColumnName = "PlHomeFront_Num_Pos_LR"
        Me.DataColumn5371.DataType = GetType(Short)
        '
        'DataColumn5372
        '
        Me.DataColumn5372.ColumnName = "PlHomeShort_Num_Size"
        Me.DataColumn5372.DataType = GetType(Short)
        '
        'DataColumn5373
        '
        Me.DataColumn5373.ColumnName = "PlHomeShort_Num_Pos_LR"
        Me.DataColumn5373.DataType = GetType(Short)
        '
        'DataColumn5374
        '
        Me.DataColumn5374.ColumnName = "PlHomeShort_Num_Pos_UD"
        Me.DataColumn5374.DataType = GetType(Short)
        '
        'DataColumn5375
        '
        Me.DataColumn5375.ColumnName = "PlHome_Font_Pos"
        Me.DataColumn5375.DataType = GetType(Short)
        '
        'DataColumn5376
        '
        Me.DataColumn5376.ColumnName = "PlHome_Font_Size"
        Me.DataColumn5376.DataType = GetType(Short)
        '
        'DataColumn5377
        '
        Me.DataColumn5377.ColumnName = "PlHome_Tecfit"
        Me.DataColumn5377.DataType = GetType(Short)
        '
        'DataColumn5378
        '
        Me.DataColumn5378.ColumnName = "GKAwayBack_Num_Pos_LR"
        Me.DataColumn5378.DataType = GetType(Short)
        '
        'DataColumn5379
        '
        Me.DataColumn5379.ColumnName = "GKAwayBack_Num_Size"
        Me.DataColumn5379.DataType = GetType(Short)
        '
        'DataColumn5380
        '
        Me.DataColumn5380.ColumnName = "GKAwayFront_Num_Pos_UD"
        Me.DataColumn5380.DataType = GetType(Short)
        '
        'DataColumn5381
        '
        Me.DataColumn5381.ColumnName = "GKAwayFront_Num_Pos_LR"
        Me.DataColumn5381.DataType = GetType(Short)
        '
        'DataColumn5382
        '
        Me.DataColumn5382.ColumnName = "GKAwayShort_Num_Size"
        Me.DataColumn5382.DataType = GetType(Short)
        '
        'DataColumn5383
        '
        Me.DataColumn5383.ColumnName = "GKAwayShort_Num_Pos_LR"
        Me.DataColumn5383.DataType = GetType(Short)
        '
        'DataColumn5384
        '
        Me.DataColumn5384.ColumnName = "GKAwayShort_Num_Pos_UD"
        Me.DataColumn5384.DataType = GetType(Short)
        '
        'DataColumn5385
        '
        Me.DataColumn5385.ColumnName = "GKAway_Font_Pos"
        Me.DataColumn5385.DataType = GetType(Short)
        '
        'DataColumn5386
        '
        Me.DataColumn5386.ColumnName = "GKAway_Font_Size"
        Me.DataColumn5386.DataType = GetType(Short)
        '
        'DataColumn5387
        '
        Me.DataColumn5387.ColumnName = "GKAway_Tecfit"
        Me.DataColumn5387.DataType = GetType(Short)
        '
        'DataColumn5388
        '
        Me.DataColumn5388.ColumnName = "PlAwayBack_Num_Pos_LR"
        Me.DataColumn5388.DataType = GetType(Short)
        '
        'DataColumn5389
        '
        Me.DataColumn5389.ColumnName = "PlAwayBack_Num_Size"
        Me.DataColumn5389.DataType = GetType(Short)
        '
        'DataColumn5390
        '
        Me.DataColumn5390.ColumnName = "PlAwayFront_Num_Pos_UD"
        Me.DataColumn5390.DataType = GetType(Short)
        '
        'DataColumn5391
        '
        Me.DataColumn5391.ColumnName = "PlAwayFront_Num_Pos_LR"
        Me.DataColumn5391.DataType = GetType(Short)
        '
        'DataColumn5392
        '
        Me.DataColumn5392.ColumnName = "PlAwayShort_Num_Size"
        Me.DataColumn5392.DataType = GetType(Short)
        '
        'DataColumn5393
        '
        Me.DataColumn5393.ColumnName = "PlAwayShort_Num_Pos_LR"
        Me.DataColumn5393.DataType = GetType(Short)
        '
        'DataColumn5394
        '
        Me.DataColumn5394.ColumnName = "PlAwayShort_Num_Pos_UD"
        Me.DataColumn5394.DataType = GetType(Short)
        '
        'DataColumn5395
        '
        Me.DataColumn5395.ColumnName = "PlAway_Font_Pos"
        Me.DataColumn5395.DataType = GetType(Short)
        '
        'DataColumn5396
        '
        Me.DataColumn5396.ColumnName = "PlAway_Font_Size"
        Me.DataColumn5396.DataType = GetType(Short)
        '
        'DataColumn5397
        '
        Me.DataColumn5397.ColumnName = "PlAway_Tecfit"
        Me.DataColumn5397.DataType = GetType(Short)
        '
        'DataColumn5398
        '
        Me.DataColumn5398.ColumnName = "TeamName_Brasilian"
        '
        'DataColumn5399
        '
        Me.DataColumn5399.ColumnName = "TeamName_Turkish"
        '
        'DataColumn5400
        '
        Me.DataColumn5400.ColumnName = "TeamName_Unk"
        '
        'DataColumn5401
        '
        Me.DataColumn5401.ColumnName = "ID_Formation"
        Me.DataColumn5401.DataType = GetType(UInteger)
        '
        'DataColumn5402
        '
        Me.DataColumn5402.ColumnName = "GKHomeFront_Num_Size"
        Me.DataColumn5402.DataType = GetType(Short)
        '
        'DataColumn5403
        '
        Me.DataColumn5403.ColumnName = "PlHomeFront_Num_Size"
        Me.DataColumn5403.DataType = GetType(Short)
        '
        'DataColumn5404
        '
        Me.DataColumn5404.ColumnName = "GKAwayFront_Num_Size"
        Me.DataColumn5404.DataType = GetType(Short)
        '
        'DataColumn5405
        '
        Me.DataColumn5405.ColumnName = "PlAwayFront_Num_Size"
        Me.DataColumn5405.DataType = GetType(Short)
        '
        'DataColumn5406
        '
        Me.DataColumn5406.ColumnName = "GKHomeShortColor"
        '
        'DataColumn5407
        '
        Me.DataColumn5407.ColumnName = "PlHomeShortColor"
        '
        'DataColumn5408
        '
        Me.DataColumn5408.ColumnName = "GKAwayShortColor"
        '
        'DataColumn5409
        '
        Me.DataColumn5409.ColumnName = "PlAwayShortColor"
        '
        'DataColumn5410
        '
        Me.DataColumn5410.ColumnName = "GKHomeSocksColor"
        '
        'DataColumn5411
        '
        Me.DataColumn5411.ColumnName = "PlHomeSocksColor"
        '
        'DataColumn5412
        '
        Me.DataColumn5412.ColumnName = "GKAwaySocksColor"
        '
        'DataColumn5413
        '
        Me.DataColumn5413.ColumnName = "PlAwaySocksColor"
        '
        'DataColumn5414
        '
        Me.DataColumn5414.ColumnName = "GKHomeSecondShirtColor"
        '
        'DataColumn5415
        '
        Me.DataColumn5415.ColumnName = "PlHomeSecondShirtColor"
        '
        'DataColumn5416
        '
        Me.DataColumn5416.ColumnName = "GKAwaySecondShirtColor"
        '
        'DataColumn5417
        '
        Me.DataColumn5417.ColumnName = "PlAwaySecondShirtColor"
        '
        'DataColumn5418
        '
        Me.DataColumn5418.ColumnName = "GKHome_Icon_Form"
        Me.DataColumn5418.DataType = GetType(Short)
        '
        'DataColumn5419
        '
        Me.DataColumn5419.ColumnName = "PlHome_Icon_Form"
        Me.DataColumn5419.DataType = GetType(Short)
        '
        'DataColumn5420
        '
        Me.DataColumn5420.ColumnName = "GKAway_Icon_Form"
        Me.DataColumn5420.DataType = GetType(Short)
        '
        'DataColumn5421
        '
        Me.DataColumn5421.ColumnName = "PlAway_Icon_Form"
        Me.DataColumn5421.DataType = GetType(Short)
        '
        'DataColumn5422
        '
        Me.DataColumn5422.ColumnName = "GKHome_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn5422.DataType = GetType(Short)
        '
        'DataColumn5423
        '
        Me.DataColumn5423.ColumnName = "GKHome_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn5423.DataType = GetType(Short)
        '
        'DataColumn5424
        '
        Me.DataColumn5424.ColumnName = "GKHome_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn5424.DataType = GetType(Short)
        '
        'DataColumn5425
        '
        Me.DataColumn5425.ColumnName = "GKHome_Short_Sleeve_Badge_Right_Pos"
        Me.DataColumn5425.DataType = GetType(Short)
        '
        'DataColumn5426
        '
        Me.DataColumn5426.ColumnName = "PlHome_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn5426.DataType = GetType(Short)
        '
        'DataColumn5427
        '
        Me.DataColumn5427.ColumnName = "PlHome_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn5427.DataType = GetType(Short)
        '
        'DataColumn5428
        '
        Me.DataColumn5428.ColumnName = "PlHome_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn5428.DataType = GetType(Short)
        '
        'DataColumn5429
        '
        Me.DataColumn5429.ColumnName = "PlHome_Short_Sleeve_Badge_Right_Pos"
        Me.DataColumn5429.DataType = GetType(Short)
        '
        'DataColumn5430
        '
        Me.DataColumn5430.ColumnName = "GKAway_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn5430.DataType = GetType(Short)
        '
        'DataColumn5431
        '
        Me.DataColumn5431.ColumnName = "GKAway_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn5431.DataType = GetType(Short)
        '
        'DataColumn5432
        '
        Me.DataColumn5432.ColumnName = "GKAway_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn5432.DataType = GetType(Short)
        '
        'DataColumn5433
        '
        Me.DataColumn5433.ColumnName = "GKAway_Short_Sleeve_Badge_Right_Pos"
        Me.DataColumn5433.DataType = GetType(Short)
        '
        'DataColumn5434
        '
        Me.DataColumn5434.ColumnName = "PlAway_Long_Sleeve_Badge_Left_Pos"
        Me.DataColumn5434.DataType = GetType(Short)
        '
        'DataColumn5435
        '
        Me.DataColumn5435.ColumnName = "PlAway_Short_Sleeve_Badge_Left_Pos"
        Me.DataColumn5435.DataType = GetType(Short)
        '
        'DataColumn5436
        '
        Me.DataColumn5436.ColumnName = "PlAway_Long_Sleeve_Badge_Right_Pos"
        Me.DataColumn5436.DataType = GetType(Short)
        '
        'DataColumn5437
        '
        Me.DataColumn5437.ColumnName = "PlAway_Short_Sleeve_Badge_Right_Pos"
        '
        'DataColumn5438
        '
        Me.DataColumn5438.ColumnName = "TeamName_Arabic"
        '
        'DataColumn5439
        '
        Me.DataColumn5439.ColumnName = "Order_Base"
        Me.DataColumn5439.DataType = GetType(Short)
        '
        'DataColumn5440
        '
        Me.DataColumn5440.ColumnName = "Team_Stadium_Name"
        '
        'DataColumn5441
        '
        Me.DataColumn5441.ColumnName = "Activ_Stadium_Name"
        '
        'TableFormationTmpOF1_2013
        '
        Me.TableFormationTmpOF1_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5442, Me.DataColumn5443, Me.DataColumn5444, Me.DataColumn5445, Me.DataColumn5446, Me.DataColumn5447, Me.DataColumn5448, Me.DataColumn5449, Me.DataColumn5450, Me.DataColumn5451, Me.DataColumn5452, Me.DataColumn5453, Me.DataColumn5454, Me.DataColumn5455, Me.DataColumn5456, Me.DataColumn5457, Me.DataColumn5458, Me.DataColumn5459, Me.DataColumn5460, Me.DataColumn5461, Me.DataColumn5462, Me.DataColumn5463, Me.DataColumn5464, Me.DataColumn5465, Me.DataColumn5466, Me.DataColumn5467, Me.DataColumn5468, Me.DataColumn5469, Me.DataColumn5470, Me.DataColumn5471, Me.DataColumn5472, Me.DataColumn5473, Me.DataColumn5474, Me.DataColumn5475, Me.DataColumn5476, Me.DataColumn5477, Me.DataColumn5478, Me.DataColumn5479, Me.DataColumn5480, Me.DataColumn5481, Me.DataColumn5482, Me.DataColumn5483, Me.DataColumn5484, Me.DataColumn5485, Me.DataColumn5486, Me.DataColumn5487, Me.DataColumn5488, Me.DataColumn5489, Me.DataColumn5490, Me.DataColumn5491, Me.DataColumn5492, Me.DataColumn5493, Me.DataColumn5494, Me.DataColumn5495, Me.DataColumn5496, Me.DataColumn5497, Me.DataColumn5498, Me.DataColumn5499, Me.DataColumn5500, Me.DataColumn5501, Me.DataColumn5502, Me.DataColumn5503, Me.DataColumn5504, Me.DataColumn5505, Me.DataColumn5506, Me.DataColumn5507, Me.DataColumn5508, Me.DataColumn5509, Me.DataColumn5510})
        Me.TableFormationTmpOF1_2013.TableName = "TableFormationTmpOF1_2013"
        '
        'DataColumn5442
        '
        Me.DataColumn5442.ColumnName = "Nom"
        '
        'DataColumn5443
        '
        Me.DataColumn5443.ColumnName = "N°"
        Me.DataColumn5443.DataType = GetType(Short)
        '
        'DataColumn5444
        '
        Me.DataColumn5444.ColumnName = "IDJoueur"
        Me.DataColumn5444.DataType = GetType(UInteger)
        '
        'DataColumn5445
        '
        Me.DataColumn5445.ColumnName = "Index"
        Me.DataColumn5445.DataType = GetType(Short)
        '
        'DataColumn5446
        '
        Me.DataColumn5446.ColumnName = "IDLigne"
        Me.DataColumn5446.DataType = GetType(Short)
        '
        'DataColumn5447
        '
        Me.DataColumn5447.ColumnName = "PositionEnre"
        '
        'DataColumn5448
        '
        Me.DataColumn5448.ColumnName = "PlayerPositionX"
        Me.DataColumn5448.DataType = GetType(Short)
        '
        'DataColumn5449
        '
        Me.DataColumn5449.ColumnName = "PlayerPositionY"
        Me.DataColumn5449.DataType = GetType(Short)
        '
        'DataColumn5450
        '
        Me.DataColumn5450.ColumnName = "PlayerPosition"
        Me.DataColumn5450.DataType = GetType(Short)
        '
        'DataColumn5451
        '
        Me.DataColumn5451.ColumnName = "AttackArrow"
        Me.DataColumn5451.DataType = GetType(Short)
        '
        'DataColumn5452
        '
        Me.DataColumn5452.ColumnName = "Defence"
        Me.DataColumn5452.DataType = GetType(Short)
        '
        'DataColumn5453
        '
        Me.DataColumn5453.ColumnName = "Marking"
        Me.DataColumn5453.DataType = GetType(Short)
        '
        'DataColumn5454
        '
        Me.DataColumn5454.ColumnName = "PlayerPositionXPA"
        Me.DataColumn5454.DataType = GetType(Short)
        '
        'DataColumn5455
        '
        Me.DataColumn5455.ColumnName = "PlayerPositionYPA"
        Me.DataColumn5455.DataType = GetType(Short)
        '
        'DataColumn5456
        '
        Me.DataColumn5456.ColumnName = "PlayerPositionPA"
        Me.DataColumn5456.DataType = GetType(Short)
        '
        'DataColumn5457
        '
        Me.DataColumn5457.ColumnName = "AttackArrowPA"
        Me.DataColumn5457.DataType = GetType(Short)
        '
        'DataColumn5458
        '
        Me.DataColumn5458.ColumnName = "DefencePA"
        Me.DataColumn5458.DataType = GetType(Short)
        '
        'DataColumn5459
        '
        Me.DataColumn5459.ColumnName = "MarkingPA"
        Me.DataColumn5459.DataType = GetType(Short)
        '
        'DataColumn5460
        '
        Me.DataColumn5460.ColumnName = "PlayerPositionXPB"
        Me.DataColumn5460.DataType = GetType(Short)
        '
        'DataColumn5461
        '
        Me.DataColumn5461.ColumnName = "PlayerPositionYPB"
        Me.DataColumn5461.DataType = GetType(Short)
        '
        'DataColumn5462
        '
        Me.DataColumn5462.ColumnName = "PlayerPositionPB"
        Me.DataColumn5462.DataType = GetType(Short)
        '
        'DataColumn5463
        '
        Me.DataColumn5463.ColumnName = "AttackArrowPB"
        Me.DataColumn5463.DataType = GetType(Short)
        '
        'DataColumn5464
        '
        Me.DataColumn5464.ColumnName = "DefencePB"
        Me.DataColumn5464.DataType = GetType(Short)
        '
        'DataColumn5465
        '
        Me.DataColumn5465.ColumnName = "MarkingPB"
        Me.DataColumn5465.DataType = GetType(Short)
        '
        'DataColumn5466
        '
        Me.DataColumn5466.ColumnName = "FKL"
        Me.DataColumn5466.DataType = GetType(Short)
        '
        'DataColumn5467
        '
        Me.DataColumn5467.ColumnName = "FKS"
        Me.DataColumn5467.DataType = GetType(Short)
        '
        'DataColumn5468
        '
        Me.DataColumn5468.ColumnName = "FK2"
        Me.DataColumn5468.DataType = GetType(Short)
        '
        'DataColumn5469
        '
        Me.DataColumn5469.ColumnName = "CKL"
        Me.DataColumn5469.DataType = GetType(Short)
        '
        'DataColumn5470
        '
        Me.DataColumn5470.ColumnName = "CKR"
        Me.DataColumn5470.DataType = GetType(Short)
        '
        'DataColumn5471
        '
        Me.DataColumn5471.ColumnName = "Pen"
        Me.DataColumn5471.DataType = GetType(Short)
        '
        'DataColumn5472
        '
        Me.DataColumn5472.ColumnName = "Cap"
        Me.DataColumn5472.DataType = GetType(Short)
        '
        'DataColumn5473
        '
        Me.DataColumn5473.ColumnName = "GamePlanB"
        Me.DataColumn5473.DataType = GetType(Short)
        '
        'DataColumn5474
        '
        Me.DataColumn5474.ColumnName = "GamePlanA"
        Me.DataColumn5474.DataType = GetType(Short)
        '
        'DataColumn5475
        '
        Me.DataColumn5475.ColumnName = "GamePlanX"
        Me.DataColumn5475.DataType = GetType(Short)
        '
        'DataColumn5476
        '
        Me.DataColumn5476.ColumnName = "GamePlanY"
        Me.DataColumn5476.DataType = GetType(Short)
        '
        'DataColumn5477
        '
        Me.DataColumn5477.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn5477.DataType = GetType(Short)
        '
        'DataColumn5478
        '
        Me.DataColumn5478.ColumnName = "ModifierPlanJeu"
        Me.DataColumn5478.DataType = GetType(Short)
        '
        'DataColumn5479
        '
        Me.DataColumn5479.ColumnName = "ChgtAD"
        Me.DataColumn5479.DataType = GetType(Short)
        '
        'DataColumn5480
        '
        Me.DataColumn5480.ColumnName = "LigneArriereN"
        Me.DataColumn5480.DataType = GetType(Short)
        '
        'DataColumn5481
        '
        Me.DataColumn5481.ColumnName = "HorsJeuN"
        Me.DataColumn5481.DataType = GetType(Short)
        '
        'DataColumn5482
        '
        Me.DataColumn5482.ColumnName = "LigneArriereA"
        Me.DataColumn5482.DataType = GetType(Short)
        '
        'DataColumn5483
        '
        Me.DataColumn5483.ColumnName = "HorsJeuA"
        Me.DataColumn5483.DataType = GetType(Short)
        '
        'DataColumn5484
        '
        Me.DataColumn5484.ColumnName = "LigneArriereB"
        Me.DataColumn5484.DataType = GetType(Short)
        '
        'DataColumn5485
        '
        Me.DataColumn5485.ColumnName = "HorsJeuB"
        Me.DataColumn5485.DataType = GetType(Short)
        '
        'DataColumn5486
        '
        Me.DataColumn5486.ColumnName = "OverlapCB"
        Me.DataColumn5486.DataType = GetType(Short)
        '
        'DataColumn5487
        '
        Me.DataColumn5487.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn5487.DataType = GetType(Short)
        '
        'DataColumn5488
        '
        Me.DataColumn5488.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn5488.DataType = GetType(Short)
        '
        'DataColumn5489
        '
        Me.DataColumn5489.ColumnName = "GK"
        '
        'DataColumn5490
        '
        Me.DataColumn5490.ColumnName = "SW"
        '
        'DataColumn5491
        '
        Me.DataColumn5491.ColumnName = "CB"
        '
        'DataColumn5492
        '
        Me.DataColumn5492.ColumnName = "LB"
        '
        'DataColumn5493
        '
        Me.DataColumn5493.ColumnName = "DMF"
        '
        'DataColumn5494
        '
        Me.DataColumn5494.ColumnName = "RB"
        '
        'DataColumn5495
        '
        Me.DataColumn5495.ColumnName = "CMF"
        '
        'DataColumn5496
        '
        Me.DataColumn5496.ColumnName = "LMF"
        '
        'DataColumn5497
        '
        Me.DataColumn5497.ColumnName = "AMF"
        '
        'DataColumn5498
        '
        Me.DataColumn5498.ColumnName = "LWF"
        '
        'DataColumn5499
        '
        Me.DataColumn5499.ColumnName = "SS"
        '
        'DataColumn5500
        '
        Me.DataColumn5500.ColumnName = "CF"
        '
        'DataColumn5501
        '
        Me.DataColumn5501.ColumnName = "PlayerOrder"
        Me.DataColumn5501.DataType = GetType(Short)
        '
        'DataColumn5502
        '
        Me.DataColumn5502.ColumnName = "RWF"
        '
        'DataColumn5503
        '
        Me.DataColumn5503.ColumnName = "RMF"
        '
        'DataColumn5504
        '
        Me.DataColumn5504.ColumnName = "PlayerSupport"
        Me.DataColumn5504.DataType = GetType(Short)
        '
        'DataColumn5505
        '
        Me.DataColumn5505.ColumnName = "SupportRange"
        Me.DataColumn5505.DataType = GetType(Short)
        '
        'DataColumn5506
        '
        Me.DataColumn5506.ColumnName = "PositionSwitch"
        Me.DataColumn5506.DataType = GetType(Short)
        '
        'DataColumn5507
        '
        Me.DataColumn5507.ColumnName = "AttackingStyle"
        Me.DataColumn5507.DataType = GetType(Short)
        '
        'DataColumn5508
        '
        Me.DataColumn5508.ColumnName = "Pressing"
        Me.DataColumn5508.DataType = GetType(Short)
        '
        'DataColumn5509
        '
        Me.DataColumn5509.ColumnName = "DefensiveLine"
        Me.DataColumn5509.DataType = GetType(Short)
        '
        'DataColumn5510
        '
        Me.DataColumn5510.ColumnName = "Compactness"
        Me.DataColumn5510.DataType = GetType(Short)
        '
        'TableFormationTmp_OF2_2013
        '
        Me.TableFormationTmp_OF2_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5511, Me.DataColumn5512, Me.DataColumn5513, Me.DataColumn5514, Me.DataColumn5515, Me.DataColumn5516, Me.DataColumn5517, Me.DataColumn5518, Me.DataColumn5519, Me.DataColumn5520, Me.DataColumn5521, Me.DataColumn5522, Me.DataColumn5523, Me.DataColumn5524, Me.DataColumn5525, Me.DataColumn5529, Me.DataColumn5530, Me.DataColumn5531, Me.DataColumn5558, Me.DataColumn5559, Me.DataColumn5560, Me.DataColumn5561, Me.DataColumn5562, Me.DataColumn5563, Me.DataColumn5564, Me.DataColumn5565, Me.DataColumn5566, Me.DataColumn5567, Me.DataColumn5568, Me.DataColumn5569, Me.DataColumn5570, Me.DataColumn5571, Me.DataColumn5572, Me.DataColumn5573, Me.DataColumn5574})
        Me.TableFormationTmp_OF2_2013.TableName = "TableFormationTmp_OF2_2013"
        '
        'DataColumn5511
        '
        Me.DataColumn5511.ColumnName = "Nom"
        '
        'DataColumn5512
        '
        Me.DataColumn5512.ColumnName = "N°"
        Me.DataColumn5512.DataType = GetType(Short)
        '
        'DataColumn5513
        '
        Me.DataColumn5513.ColumnName = "IDJoueur"
        Me.DataColumn5513.DataType = GetType(UInteger)
        '
        'DataColumn5514
        '
        Me.DataColumn5514.ColumnName = "Index"
        Me.DataColumn5514.DataType = GetType(Short)
        '
        'DataColumn5515
        '
        Me.DataColumn5515.ColumnName = "IDLigne"
        Me.DataColumn5515.DataType = GetType(Short)
        '
        'DataColumn5516
        '
        Me.DataColumn5516.ColumnName = "PositionEnre"
        '
        'DataColumn5517
        '
        Me.DataColumn5517.ColumnName = "PlayerPositionX_PT1"
        Me.DataColumn5517.DataType = GetType(Short)
        '
        'DataColumn5518
        '
        Me.DataColumn5518.ColumnName = "PlayerPositionY_PT1"
        Me.DataColumn5518.DataType = GetType(Short)
        '
        'DataColumn5519
        '
        Me.DataColumn5519.ColumnName = "PlayerPosition_PT1"
        Me.DataColumn5519.DataType = GetType(Short)
        '
        'DataColumn5520
        '
        Me.DataColumn5520.ColumnName = "PlayerPositionX_PT2"
        Me.DataColumn5520.DataType = GetType(Short)
        '
        'DataColumn5521
        '
        Me.DataColumn5521.ColumnName = "PlayerPositionY_PT2"
        Me.DataColumn5521.DataType = GetType(Short)
        '
        'DataColumn5522
        '
        Me.DataColumn5522.ColumnName = "PlayerPosition_PT2"
        Me.DataColumn5522.DataType = GetType(Short)
        '
        'DataColumn5523
        '
        Me.DataColumn5523.ColumnName = "PlayerPositionX_PT3"
        Me.DataColumn5523.DataType = GetType(Short)
        '
        'DataColumn5524
        '
        Me.DataColumn5524.ColumnName = "PlayerPositionY_PT3"
        Me.DataColumn5524.DataType = GetType(Short)
        '
        'DataColumn5525
        '
        Me.DataColumn5525.ColumnName = "PlayerPosition_PT3"
        Me.DataColumn5525.DataType = GetType(Short)
        '
        'DataColumn5529
        '
        Me.DataColumn5529.ColumnName = "PlayerPositionX_PT4"
        Me.DataColumn5529.DataType = GetType(Short)
        '
        'DataColumn5530
        '
        Me.DataColumn5530.ColumnName = "PlayerPositionY_PT4"
        Me.DataColumn5530.DataType = GetType(Short)
        '
        'DataColumn5531
        '
        Me.DataColumn5531.ColumnName = "PlayerPosition_PT4"
        Me.DataColumn5531.DataType = GetType(Short)
        '
        'DataColumn5558
        '
        Me.DataColumn5558.ColumnName = "GK"
        '
        'DataColumn5559
        '
        Me.DataColumn5559.ColumnName = "SW"
        '
        'DataColumn5560
        '
        Me.DataColumn5560.ColumnName = "CB"
        '
        'DataColumn5561
        '
        Me.DataColumn5561.ColumnName = "LB"
        '
        'DataColumn5562
        '
        Me.DataColumn5562.ColumnName = "DMF"
        '
        'DataColumn5563
        '
        Me.DataColumn5563.ColumnName = "RB"
        '
        'DataColumn5564
        '
        Me.DataColumn5564.ColumnName = "CMF"
        '
        'DataColumn5565
        '
        Me.DataColumn5565.ColumnName = "LMF"
        '
        'DataColumn5566
        '
        Me.DataColumn5566.ColumnName = "AMF"
        '
        'DataColumn5567
        '
        Me.DataColumn5567.ColumnName = "LWF"
        '
        'DataColumn5568
        '
        Me.DataColumn5568.ColumnName = "SS"
        '
        'DataColumn5569
        '
        Me.DataColumn5569.ColumnName = "CF"
        '
        'DataColumn5570
        '
        Me.DataColumn5570.ColumnName = "PlayerOrder"
        Me.DataColumn5570.DataType = GetType(Short)
        '
        'DataColumn5571
        '
        Me.DataColumn5571.ColumnName = "RWF"
        '
        'DataColumn5572
        '
        Me.DataColumn5572.ColumnName = "RMF"
        '
        'DataColumn5573
        '
        Me.DataColumn5573.ColumnName = "RelinkID"
        '
        'DataColumn5574
        '
        Me.DataColumn5574.ColumnName = "ActivCL"
        '
        'TableFormationListPlayer_2013_OF2
        '
        Me.TableFormationListPlayer_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5583, Me.DataColumn5584, Me.DataColumn5585, Me.DataColumn5586})
        Me.TableFormationListPlayer_2013_OF2.TableName = "TableFormationListPlayer_2013_OF2"
        '
        'DataColumn5583
        '
        Me.DataColumn5583.ColumnName = "IDJoueur"
        Me.DataColumn5583.DataType = GetType(UInteger)
        '
        'DataColumn5584
        '
        Me.DataColumn5584.ColumnName = "Index"
        Me.DataColumn5584.DataType = GetType(Integer)
        '
        'DataColumn5585
        '
        Me.DataColumn5585.ColumnName = "IDLigne"
        Me.DataColumn5585.DataType = GetType(Short)
        '
        'DataColumn5586
        '
        Me.DataColumn5586.ColumnName = "N°"
        Me.DataColumn5586.DataType = GetType(Integer)
        '
        'Table_Kits_2013_OF2
        '
        Me.Table_Kits_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5592, Me.DataColumn5593, Me.DataColumn5594, Me.DataColumn5595})
        Me.Table_Kits_2013_OF2.TableName = "Table_Kits_2013_OF2"
        '
        'DataColumn5592
        '
        Me.DataColumn5592.ColumnName = "ID"
        Me.DataColumn5592.DataType = GetType(UInteger)
        '
        'DataColumn5593
        '
        Me.DataColumn5593.ColumnName = "Slot"
        '
        'DataColumn5594
        '
        Me.DataColumn5594.ColumnName = "Team"
        '
        'DataColumn5595
        '
        Me.DataColumn5595.ColumnName = "Index"
        Me.DataColumn5595.DataType = GetType(Short)
        '
        'Table_Leagues_2013_OF2
        '
        Me.Table_Leagues_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5610, Me.DataColumn5611})
        Me.Table_Leagues_2013_OF2.TableName = "Table_Leagues_2013_OF2"
        '
        'DataColumn5610
        '
        Me.DataColumn5610.ColumnName = "ID"
        Me.DataColumn5610.DataType = GetType(Short)
        '
        'DataColumn5611
        '
        Me.DataColumn5611.ColumnName = "Name"
        '
        'Table_Formations_2013_OF2
        '
        Me.Table_Formations_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5612, Me.DataColumn5613, Me.DataColumn2958, Me.DataColumn2959, Me.DataColumn2960, Me.DataColumn2972, Me.DataColumn2973, Me.DataColumn2974, Me.DataColumn2975, Me.DataColumn2976, Me.DataColumn2977, Me.DataColumn2978, Me.DataColumn2979, Me.DataColumn2980, Me.DataColumn2981, Me.DataColumn2982, Me.DataColumn2983, Me.DataColumn2984, Me.DataColumn2985, Me.DataColumn2986, Me.DataColumn2987, Me.DataColumn2988, Me.DataColumn2989, Me.DataColumn2990, Me.DataColumn2991, Me.DataColumn2992, Me.DataColumn2993, Me.DataColumn2994, Me.DataColumn2995, Me.DataColumn2996, Me.DataColumn2997, Me.DataColumn2998, Me.DataColumn2999, Me.DataColumn3000, Me.DataColumn3001, Me.DataColumn3002, Me.DataColumn3003, Me.DataColumn3004, Me.DataColumn3005, Me.DataColumn3006, Me.DataColumn3007, Me.DataColumn3008, Me.DataColumn3009, Me.DataColumn3010, Me.DataColumn3011, Me.DataColumn3063, Me.DataColumn3064, Me.DataColumn3065, Me.DataColumn3066, Me.DataColumn3067, Me.DataColumn3068, Me.DataColumn3069, Me.DataColumn3100, Me.DataColumn3101, Me.DataColumn3109, Me.DataColumn3110, Me.DataColumn3111, Me.DataColumn3112, Me.DataColumn3329, Me.DataColumn3330, Me.DataColumn3331, Me.DataColumn3332, Me.DataColumn3333, Me.DataColumn3334, Me.DataColumn3335, Me.DataColumn3336, Me.DataColumn3337, Me.DataColumn3338, Me.DataColumn3339})
        Me.Table_Formations_2013_OF2.TableName = "Table_Formations_2013_OF2"
        '
        'DataColumn5612
        '
        Me.DataColumn5612.ColumnName = "Index"
        Me.DataColumn5612.DataType = GetType(Integer)
        '
        'DataColumn5613
        '
        Me.DataColumn5613.ColumnName = "ID"
        Me.DataColumn5613.DataType = GetType(UInteger)
        '
        'DataColumn2958
        '
        Me.DataColumn2958.ColumnName = "TeamName1"
        '
        'DataColumn2959
        '
        Me.DataColumn2959.ColumnName = "TeamName_French"
        '
        'DataColumn2960
        '
        Me.DataColumn2960.ColumnName = "TeamName_German"
        '
        'DataColumn2972
        '
        Me.DataColumn2972.ColumnName = "TeamName_Italian"
        '
        'DataColumn2973
        '
        Me.DataColumn2973.ColumnName = "TeamName_Spanish"
        '
        'DataColumn2974
        '
        Me.DataColumn2974.ColumnName = "TeamName_Japanese"
        '
        'DataColumn2975
        '
        Me.DataColumn2975.ColumnName = "TeamName_Korean"
        '
        'DataColumn2976
        '
        Me.DataColumn2976.ColumnName = "TeamName_Chinese"
        '
        'DataColumn2977
        '
        Me.DataColumn2977.ColumnName = "TeamName_USA"
        '
        'DataColumn2978
        '
        Me.DataColumn2978.ColumnName = "TeamName_Polish"
        '
        'DataColumn2979
        '
        Me.DataColumn2979.ColumnName = "TeamName_Portugues"
        '
        'DataColumn2980
        '
        Me.DataColumn2980.ColumnName = "TeamName_Mexican"
        '
        'DataColumn2981
        '
        Me.DataColumn2981.ColumnName = "TeamName_Russian"
        '
        'DataColumn2982
        '
        Me.DataColumn2982.ColumnName = "TeamName_Greek"
        '
        'DataColumn2983
        '
        Me.DataColumn2983.ColumnName = "TeamName_Swedish"
        '
        'DataColumn2984
        '
        Me.DataColumn2984.ColumnName = "TeamName_Dutch"
        '
        'DataColumn2985
        '
        Me.DataColumn2985.ColumnName = "TeamName_Brasilian"
        '
        'DataColumn2986
        '
        Me.DataColumn2986.ColumnName = "TeamName_Turkish"
        '
        'DataColumn2987
        '
        Me.DataColumn2987.ColumnName = "TeamName_Unk"
        '
        'DataColumn2988
        '
        Me.DataColumn2988.ColumnName = "TeamName_Arabic"
        '
        'DataColumn2989
        '
        Me.DataColumn2989.ColumnName = "TeamAbrev"
        '
        'DataColumn2990
        '
        Me.DataColumn2990.ColumnName = "FKL"
        Me.DataColumn2990.DataType = GetType(Short)
        '
        'DataColumn2991
        '
        Me.DataColumn2991.ColumnName = "FKS"
        Me.DataColumn2991.DataType = GetType(Short)
        '
        'DataColumn2992
        '
        Me.DataColumn2992.ColumnName = "FK2"
        Me.DataColumn2992.DataType = GetType(Short)
        '
        'DataColumn2993
        '
        Me.DataColumn2993.ColumnName = "CKL"
        Me.DataColumn2993.DataType = GetType(Short)
        '
        'DataColumn2994
        '
        Me.DataColumn2994.ColumnName = "CKR"
        Me.DataColumn2994.DataType = GetType(Short)
        '
        'DataColumn2995
        '
        Me.DataColumn2995.ColumnName = "Pen"
        Me.DataColumn2995.DataType = GetType(Short)
        '
        'DataColumn2996
        '
        Me.DataColumn2996.ColumnName = "Cap"
        Me.DataColumn2996.DataType = GetType(Short)
        '
        'DataColumn2997
        '
        Me.DataColumn2997.ColumnName = "Preset_Tactics_1"
        Me.DataColumn2997.DataType = GetType(Short)
        '
        'DataColumn2998
        '
        Me.DataColumn2998.ColumnName = "Preset_Tactics_2"
        Me.DataColumn2998.DataType = GetType(Short)
        '
        'DataColumn2999
        '
        Me.DataColumn2999.ColumnName = "Preset_Tactics_3"
        Me.DataColumn2999.DataType = GetType(Short)
        '
        'DataColumn3000
        '
        Me.DataColumn3000.ColumnName = "Preset_Tactics_4"
        Me.DataColumn3000.DataType = GetType(Short)
        '
        'DataColumn3001
        '
        Me.DataColumn3001.ColumnName = "Tactical_Assistance_Down"
        Me.DataColumn3001.DataType = GetType(Short)
        '
        'DataColumn3002
        '
        Me.DataColumn3002.ColumnName = "Tactical_Assistance_Up"
        Me.DataColumn3002.DataType = GetType(Short)
        '
        'DataColumn3003
        '
        Me.DataColumn3003.ColumnName = "Tactical_Assistance_Left"
        Me.DataColumn3003.DataType = GetType(Short)
        '
        'DataColumn3004
        '
        Me.DataColumn3004.ColumnName = "CB_Overlap"
        Me.DataColumn3004.DataType = GetType(Short)
        '
        'DataColumn3005
        '
        Me.DataColumn3005.ColumnName = "Player_Join_Attack_1"
        Me.DataColumn3005.DataType = GetType(Short)
        '
        'DataColumn3006
        '
        Me.DataColumn3006.ColumnName = "Player_Join_Attack_2"
        Me.DataColumn3006.DataType = GetType(Short)
        '
        'DataColumn3007
        '
        Me.DataColumn3007.ColumnName = "Player_Join_Attack_3"
        Me.DataColumn3007.DataType = GetType(Short)
        '
        'DataColumn3008
        '
        Me.DataColumn3008.ColumnName = "Player_Support_PT1"
        Me.DataColumn3008.DataType = GetType(Short)
        '
        'DataColumn3009
        '
        Me.DataColumn3009.ColumnName = "Player_Support_PT2"
        Me.DataColumn3009.DataType = GetType(Short)
        '
        'DataColumn3010
        '
        Me.DataColumn3010.ColumnName = "Player_Support_PT3"
        Me.DataColumn3010.DataType = GetType(Short)
        '
        'DataColumn3011
        '
        Me.DataColumn3011.ColumnName = "Player_Support_PT4"
        Me.DataColumn3011.DataType = GetType(Short)
        '
        'DataColumn3063
        '
        Me.DataColumn3063.ColumnName = "Support_Range_PT1"
        Me.DataColumn3063.DataType = GetType(Short)
        '
        'DataColumn3064
        '
        Me.DataColumn3064.ColumnName = "Support_Range_PT2"
        Me.DataColumn3064.DataType = GetType(Short)
        '
        'DataColumn3065
        '
        Me.DataColumn3065.ColumnName = "Support_Range_PT3"
        Me.DataColumn3065.DataType = GetType(Short)
        '
        'DataColumn3066
        '
        Me.DataColumn3066.ColumnName = "Support_Range_PT4"
        Me.DataColumn3066.DataType = GetType(Short)
        '
        'DataColumn3067
        '
        Me.DataColumn3067.ColumnName = "Position_Switch_PT1"
        Me.DataColumn3067.DataType = GetType(Short)
        '
        'DataColumn3068
        '
        Me.DataColumn3068.ColumnName = "Position_Switch_PT2"
        Me.DataColumn3068.DataType = GetType(Short)
        '
        'DataColumn3069
        '
        Me.DataColumn3069.ColumnName = "Position_Switch_PT3"
        Me.DataColumn3069.DataType = GetType(Short)
        '
        'DataColumn3100
        '
        Me.DataColumn3100.ColumnName = "Position_Switch_PT4"
        Me.DataColumn3100.DataType = GetType(Short)
        '
        'DataColumn3101
        '
        Me.DataColumn3101.ColumnName = "Attacking_Style_PT1"
        Me.DataColumn3101.DataType = GetType(Short)
        '
        'DataColumn3109
        '
        Me.DataColumn3109.ColumnName = "Attacking_Style_PT2"
        Me.DataColumn3109.DataType = GetType(Short)
        '
        'DataColumn3110
        '
        Me.DataColumn3110.ColumnName = "Attacking_Style_PT3"
        Me.DataColumn3110.DataType = GetType(Short)
        '
        'DataColumn3111
        '
        Me.DataColumn3111.ColumnName = "Attacking_Style_PT4"
        Me.DataColumn3111.DataType = GetType(Short)
        '
        'DataColumn3112
        '
        Me.DataColumn3112.ColumnName = "Pressing_PT1"
        Me.DataColumn3112.DataType = GetType(Short)
        '
        'DataColumn3329
        '
        Me.DataColumn3329.ColumnName = "Pressing_PT2"
        Me.DataColumn3329.DataType = GetType(Short)
        '
        'DataColumn3330
        '
        Me.DataColumn3330.ColumnName = "Pressing_PT3"
        Me.DataColumn3330.DataType = GetType(Short)
        '
        'DataColumn3331
        '
        Me.DataColumn3331.ColumnName = "Pressing_PT4"
        Me.DataColumn3331.DataType = GetType(Short)
        '
        'DataColumn3332
        '
        Me.DataColumn3332.ColumnName = "Defensive_Line_PT1"
        Me.DataColumn3332.DataType = GetType(Short)
        '
        'DataColumn3333
        '
        Me.DataColumn3333.ColumnName = "Defensive_Line_PT2"
        Me.DataColumn3333.DataType = GetType(Short)
        '
        'DataColumn3334
        '
        Me.DataColumn3334.ColumnName = "Defensive_Line_PT3"
        Me.DataColumn3334.DataType = GetType(Short)
        '
        'DataColumn3335
        '
        Me.DataColumn3335.ColumnName = "Defensive_Line_PT4"
        Me.DataColumn3335.DataType = GetType(Short)
        '
        'DataColumn3336
        '
        Me.DataColumn3336.ColumnName = "Compactness_PT1"
        Me.DataColumn3336.DataType = GetType(Short)
        '
        'DataColumn3337
        '
        Me.DataColumn3337.ColumnName = "Compactness_PT2"
        Me.DataColumn3337.DataType = GetType(Short)
        '
        'DataColumn3338
        '
        Me.DataColumn3338.ColumnName = "Compactness_PT3"
        Me.DataColumn3338.DataType = GetType(Short)
        '
        'DataColumn3339
        '
        Me.DataColumn3339.ColumnName = "Compactness_PT4"
        Me.DataColumn3339.DataType = GetType(Short)
        '
        'Table_Rosters_2013_OF2
        '
        Me.Table_Rosters_2013_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5614, Me.DataColumn5615})
        Me.Table_Rosters_2013_OF2.TableName = "Table_Rosters_2013_OF2"
        '
        'DataColumn5614
        '
        Me.DataColumn5614.ColumnName = "Index"
        Me.DataColumn5614.DataType = GetType(Integer)
        '
        'DataColumn5615
        '
        Me.DataColumn5615.ColumnName = "ID"
        Me.DataColumn5615.DataType = GetType(UInteger)
        '
        'Main_2013_Form
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1015, 859)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.Label3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Main_2013_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRO-EVO Editing Studio 2013"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox60.PerformLayout()

    End Sub

End Class
