Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Table_Players_2009
        '
        Me.Table_Players_2009.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn350, Me.DataColumn351, Me.DataColumn352, Me.DataColumn353, Me.DataColumn354, Me.DataColumn355, Me.DataColumn356, Me.DataColumn357, Me.DataColumn358, Me.DataColumn359, Me.DataColumn360, Me.DataColumn361, Me.DataColumn362, Me.DataColumn363, Me.DataColumn364, Me.DataColumn365, Me.DataColumn366, Me.DataColumn367, Me.DataColumn368, Me.DataColumn369, Me.DataColumn370, Me.DataColumn371, Me.DataColumn372, Me.DataColumn373, Me.DataColumn374, Me.DataColumn375, Me.DataColumn376, Me.DataColumn377, Me.DataColumn378, Me.DataColumn379, Me.DataColumn380, Me.DataColumn381, Me.DataColumn382, Me.DataColumn383, Me.DataColumn384, Me.DataColumn385, Me.DataColumn386, Me.DataColumn387, Me.DataColumn388, Me.DataColumn389, Me.DataColumn390, Me.DataColumn391, Me.DataColumn392, Me.DataColumn393, Me.DataColumn394, Me.DataColumn395, Me.DataColumn396, Me.DataColumn397, Me.DataColumn398, Me.DataColumn399, Me.DataColumn400, Me.DataColumn401, Me.DataColumn402, Me.DataColumn403, Me.DataColumn404, Me.DataColumn405, Me.DataColumn406, Me.DataColumn407, Me.DataColumn408, Me.DataColumn409, Me.DataColumn410, Me.DataColumn411, Me.DataColumn412, Me.DataColumn413, Me.DataColumn414, Me.DataColumn415, Me.DataColumn416, Me.DataColumn417, Me.DataColumn418, Me.DataColumn419, Me.DataColumn420, Me.DataColumn421, Me.DataColumn422, Me.DataColumn423, Me.DataColumn424, Me.DataColumn425, Me.DataColumn426, Me.DataColumn427, Me.DataColumn428, Me.DataColumn429, Me.DataColumn430, Me.DataColumn431, Me.DataColumn432, Me.DataColumn433, Me.DataColumn434, Me.DataColumn435, Me.DataColumn436, Me.DataColumn437, Me.DataColumn438, Me.DataColumn439, Me.DataColumn440, Me.DataColumn441, Me.DataColumn442, Me.DataColumn443, Me.DataColumn444, Me.DataColumn445, Me.DataColumn446, Me.DataColumn447, Me.DataColumn448, Me.DataColumn449, Me.DataColumn450, Me.DataColumn451, Me.DataColumn452, Me.DataColumn453, Me.DataColumn454, Me.DataColumn455, Me.DataColumn456, Me.DataColumn457, Me.DataColumn458, Me.DataColumn459, Me.DataColumn460, Me.DataColumn461, Me.DataColumn462, Me.DataColumn463, Me.DataColumn464, Me.DataColumn465, Me.DataColumn466, Me.DataColumn467, Me.DataColumn468, Me.DataColumn469, Me.DataColumn470, Me.DataColumn471, Me.DataColumn472, Me.DataColumn473, Me.DataColumn474, Me.DataColumn475, Me.DataColumn476, Me.DataColumn477, Me.DataColumn478, Me.DataColumn479, Me.DataColumn480, Me.DataColumn481, Me.DataColumn482, Me.DataColumn483, Me.DataColumn1003, Me.DataColumn3102, Me.DataColumn3103, Me.DataColumn3104, Me.DataColumn3105, Me.DataColumn3106, Me.DataColumn3107, Me.DataColumn3108})
        Me.Table_Players_2009.TableName = "Table_Players_2009"
        '
        'DataColumn350
        '
        Me.DataColumn350.ColumnName = "Index"
        Me.DataColumn350.DataType = GetType(Integer)
        '
        'DataColumn351
        '
        Me.DataColumn351.ColumnName = "PlayerID"
        Me.DataColumn351.DataType = GetType(Integer)
        '
        'DataColumn352
        '
        Me.DataColumn352.ColumnName = "Nom"
        '
        'DataColumn353
        '
        Me.DataColumn353.ColumnName = "NomDos"
        '
        'DataColumn354
        '
        Me.DataColumn354.ColumnName = "Commentaire"
        '
        'DataColumn355
        '
        Me.DataColumn355.ColumnName = "EspacementLettre"
        Me.DataColumn355.DataType = GetType(Integer)
        '
        'DataColumn356
        '
        Me.DataColumn356.ColumnName = "Nationalite"
        '
        'DataColumn357
        '
        Me.DataColumn357.ColumnName = "Age"
        Me.DataColumn357.DataType = GetType(Integer)
        '
        'DataColumn358
        '
        Me.DataColumn358.ColumnName = "PiedFort"
        '
        'DataColumn359
        '
        Me.DataColumn359.ColumnName = "Taille"
        Me.DataColumn359.DataType = GetType(Integer)
        '
        'DataColumn360
        '
        Me.DataColumn360.ColumnName = "Poids"
        Me.DataColumn360.DataType = GetType(Integer)
        '
        'DataColumn361
        '
        Me.DataColumn361.ColumnName = "Typedeprogression"
        Me.DataColumn361.DataType = GetType(Integer)
        '
        'DataColumn362
        '
        Me.DataColumn362.ColumnName = "MouvDribble"
        Me.DataColumn362.DataType = GetType(Short)
        '
        'DataColumn363
        '
        Me.DataColumn363.ColumnName = "CoupFranc"
        Me.DataColumn363.DataType = GetType(Short)
        '
        'DataColumn364
        '
        Me.DataColumn364.ColumnName = "Degagement"
        Me.DataColumn364.DataType = GetType(Short)
        '
        'DataColumn365
        '
        Me.DataColumn365.ColumnName = "TirauBut"
        Me.DataColumn365.DataType = GetType(Short)
        '
        'DataColumn366
        '
        Me.DataColumn366.ColumnName = "DanseapresBut1"
        Me.DataColumn366.DataType = GetType(Short)
        '
        'DataColumn367
        '
        Me.DataColumn367.ColumnName = "DanseapresBut2"
        Me.DataColumn367.DataType = GetType(Short)
        '
        'DataColumn368
        '
        Me.DataColumn368.ColumnName = "Coteprefere"
        '
        'DataColumn369
        '
        Me.DataColumn369.ColumnName = "Positionenregistree"
        '
        'DataColumn370
        '
        Me.DataColumn370.ColumnName = "AV"
        Me.DataColumn370.DataType = GetType(Boolean)
        '
        'DataColumn371
        '
        Me.DataColumn371.ColumnName = "SA"
        Me.DataColumn371.DataType = GetType(Boolean)
        '
        'DataColumn372
        '
        Me.DataColumn372.ColumnName = "AI"
        Me.DataColumn372.DataType = GetType(Boolean)
        '
        'DataColumn373
        '
        Me.DataColumn373.ColumnName = "MO"
        Me.DataColumn373.DataType = GetType(Boolean)
        '
        'DataColumn374
        '
        Me.DataColumn374.ColumnName = "ML"
        Me.DataColumn374.DataType = GetType(Boolean)
        '
        'DataColumn375
        '
        Me.DataColumn375.ColumnName = "MC"
        Me.DataColumn375.DataType = GetType(Boolean)
        '
        'DataColumn376
        '
        Me.DataColumn376.ColumnName = "AL"
        Me.DataColumn376.DataType = GetType(Boolean)
        '
        'DataColumn377
        '
        Me.DataColumn377.ColumnName = "MdF"
        Me.DataColumn377.DataType = GetType(Boolean)
        '
        'DataColumn378
        '
        Me.DataColumn378.ColumnName = "AR"
        Me.DataColumn378.DataType = GetType(Boolean)
        '
        'DataColumn379
        '
        Me.DataColumn379.ColumnName = "SAC"
        Me.DataColumn379.DataType = GetType(Boolean)
        '
        'DataColumn380
        '
        Me.DataColumn380.ColumnName = "LAC"
        Me.DataColumn380.DataType = GetType(Boolean)
        '
        'DataColumn381
        '
        Me.DataColumn381.ColumnName = "GB"
        Me.DataColumn381.DataType = GetType(Boolean)
        '
        'DataColumn382
        '
        Me.DataColumn382.ColumnName = "Attaque"
        Me.DataColumn382.DataType = GetType(Integer)
        '
        'DataColumn383
        '
        Me.DataColumn383.ColumnName = "Defense"
        Me.DataColumn383.DataType = GetType(Integer)
        '
        'DataColumn384
        '
        Me.DataColumn384.ColumnName = "Equilibre"
        Me.DataColumn384.DataType = GetType(Integer)
        '
        'DataColumn385
        '
        Me.DataColumn385.ColumnName = "ConditionPhysique"
        Me.DataColumn385.DataType = GetType(Integer)
        '
        'DataColumn386
        '
        Me.DataColumn386.ColumnName = "Vitessemaximum"
        Me.DataColumn386.DataType = GetType(Integer)
        '
        'DataColumn387
        '
        Me.DataColumn387.ColumnName = "Acceleration"
        Me.DataColumn387.DataType = GetType(Integer)
        '
        'DataColumn388
        '
        Me.DataColumn388.ColumnName = "Reaction"
        Me.DataColumn388.DataType = GetType(Integer)
        '
        'DataColumn389
        '
        Me.DataColumn389.ColumnName = "Agilite"
        Me.DataColumn389.DataType = GetType(Integer)
        '
        'DataColumn390
        '
        Me.DataColumn390.ColumnName = "PrDribble"
        Me.DataColumn390.DataType = GetType(Integer)
        '
        'DataColumn391
        '
        Me.DataColumn391.ColumnName = "VtDribble"
        Me.DataColumn391.DataType = GetType(Integer)
        '
        'DataColumn392
        '
        Me.DataColumn392.ColumnName = "PrPasseCourte"
        Me.DataColumn392.DataType = GetType(Integer)
        '
        'DataColumn393
        '
        Me.DataColumn393.ColumnName = "VtPasseCourte"
        Me.DataColumn393.DataType = GetType(Integer)
        '
        'DataColumn394
        '
        Me.DataColumn394.ColumnName = "PrPasseLongue"
        Me.DataColumn394.DataType = GetType(Integer)
        '
        'DataColumn395
        '
        Me.DataColumn395.ColumnName = "VtPasseLongue"
        Me.DataColumn395.DataType = GetType(Integer)
        '
        'DataColumn396
        '
        Me.DataColumn396.ColumnName = "PrecisionTir"
        Me.DataColumn396.DataType = GetType(Integer)
        '
        'DataColumn397
        '
        Me.DataColumn397.ColumnName = "PuissanceTir"
        Me.DataColumn397.DataType = GetType(Integer)
        '
        'DataColumn398
        '
        Me.DataColumn398.ColumnName = "TechniqueTir"
        Me.DataColumn398.DataType = GetType(Integer)
        '
        'DataColumn399
        '
        Me.DataColumn399.ColumnName = "PrecisionCF"
        Me.DataColumn399.DataType = GetType(Integer)
        '
        'DataColumn400
        '
        Me.DataColumn400.ColumnName = "Effet"
        Me.DataColumn400.DataType = GetType(Integer)
        '
        'DataColumn401
        '
        Me.DataColumn401.ColumnName = "Tete"
        Me.DataColumn401.DataType = GetType(Integer)
        '
        'DataColumn402
        '
        Me.DataColumn402.ColumnName = "Detente"
        Me.DataColumn402.DataType = GetType(Integer)
        '
        'DataColumn403
        '
        Me.DataColumn403.ColumnName = "Technique"
        Me.DataColumn403.DataType = GetType(Integer)
        '
        'DataColumn404
        '
        Me.DataColumn404.ColumnName = "Agressivite"
        Me.DataColumn404.DataType = GetType(Integer)
        '
        'DataColumn405
        '
        Me.DataColumn405.ColumnName = "Mental"
        Me.DataColumn405.DataType = GetType(Integer)
        '
        'DataColumn406
        '
        Me.DataColumn406.ColumnName = "TechniqueGardien"
        Me.DataColumn406.DataType = GetType(Integer)
        '
        'DataColumn407
        '
        Me.DataColumn407.ColumnName = "Jeud'Equipe"
        Me.DataColumn407.DataType = GetType(Integer)
        '
        'DataColumn408
        '
        Me.DataColumn408.ColumnName = "Endurance"
        Me.DataColumn408.DataType = GetType(Integer)
        '
        'DataColumn409
        '
        Me.DataColumn409.ColumnName = "PrPiedFaible"
        Me.DataColumn409.DataType = GetType(Integer)
        '
        'DataColumn410
        '
        Me.DataColumn410.ColumnName = "FrPiedFaible"
        Me.DataColumn410.DataType = GetType(Integer)
        '
        'DataColumn411
        '
        Me.DataColumn411.ColumnName = "FrequenceBlessure"
        '
        'DataColumn412
        '
        Me.DataColumn412.ColumnName = "Dribble"
        Me.DataColumn412.DataType = GetType(Boolean)
        '
        'DataColumn413
        '
        Me.DataColumn413.ColumnName = "Garderleballonendribble"
        Me.DataColumn413.DataType = GetType(Boolean)
        '
        'DataColumn414
        '
        Me.DataColumn414.ColumnName = "Placement"
        Me.DataColumn414.DataType = GetType(Boolean)
        '
        'DataColumn415
        '
        Me.DataColumn415.ColumnName = "Reflexe"
        Me.DataColumn415.DataType = GetType(Boolean)
        '
        'DataColumn416
        '
        Me.DataColumn416.ColumnName = "Leader"
        Me.DataColumn416.DataType = GetType(Boolean)
        '
        'DataColumn417
        '
        Me.DataColumn417.ColumnName = "Passeur"
        Me.DataColumn417.DataType = GetType(Boolean)
        '
        'DataColumn418
        '
        Me.DataColumn418.ColumnName = "Buteur"
        Me.DataColumn418.DataType = GetType(Boolean)
        '
        'DataColumn419
        '
        Me.DataColumn419.ColumnName = "Buteur1contre1"
        Me.DataColumn419.DataType = GetType(Boolean)
        '
        'DataColumn420
        '
        Me.DataColumn420.ColumnName = "JoueurdePointe"
        Me.DataColumn420.DataType = GetType(Boolean)
        '
        'DataColumn421
        '
        Me.DataColumn421.ColumnName = "Lignes"
        Me.DataColumn421.DataType = GetType(Boolean)
        '
        'DataColumn422
        '
        Me.DataColumn422.ColumnName = "Tiraucentre"
        Me.DataColumn422.DataType = GetType(Boolean)
        '
        'DataColumn423
        '
        Me.DataColumn423.ColumnName = "Cote"
        Me.DataColumn423.DataType = GetType(Boolean)
        '
        'DataColumn424
        '
        Me.DataColumn424.ColumnName = "Centre"
        Me.DataColumn424.DataType = GetType(Boolean)
        '
        'DataColumn425
        '
        Me.DataColumn425.ColumnName = "Penalty"
        Me.DataColumn425.DataType = GetType(Boolean)
        '
        'DataColumn426
        '
        Me.DataColumn426.ColumnName = "PassesansControle"
        Me.DataColumn426.DataType = GetType(Boolean)
        '
        'DataColumn427
        '
        Me.DataColumn427.ColumnName = "Exterieur"
        Me.DataColumn427.DataType = GetType(Boolean)
        '
        'DataColumn428
        '
        Me.DataColumn428.ColumnName = "Marquage"
        Me.DataColumn428.DataType = GetType(Boolean)
        '
        'DataColumn429
        '
        Me.DataColumn429.ColumnName = "TacleGlisse"
        Me.DataColumn429.DataType = GetType(Boolean)
        '
        'DataColumn430
        '
        Me.DataColumn430.ColumnName = "Couverture"
        Me.DataColumn430.DataType = GetType(Boolean)
        '
        'DataColumn431
        '
        Me.DataColumn431.ColumnName = "DefenseenLigne"
        Me.DataColumn431.DataType = GetType(Boolean)
        '
        'DataColumn432
        '
        Me.DataColumn432.ColumnName = "GardiensurPenalty"
        Me.DataColumn432.DataType = GetType(Boolean)
        '
        'DataColumn433
        '
        Me.DataColumn433.ColumnName = "Gardien1contre1"
        Me.DataColumn433.DataType = GetType(Boolean)
        '
        'DataColumn434
        '
        Me.DataColumn434.ColumnName = "ToucheLongue"
        Me.DataColumn434.DataType = GetType(Boolean)
        '
        'DataColumn435
        '
        Me.DataColumn435.ColumnName = "SelNat"
        Me.DataColumn435.DataType = GetType(Integer)
        '
        'DataColumn436
        '
        Me.DataColumn436.ColumnName = "Team"
        Me.DataColumn436.DataType = GetType(Integer)
        '
        'DataColumn437
        '
        Me.DataColumn437.ColumnName = "Other"
        Me.DataColumn437.DataType = GetType(Integer)
        '
        'DataColumn438
        '
        Me.DataColumn438.ColumnName = "FreePlayers"
        Me.DataColumn438.DataType = GetType(Short)
        '
        'DataColumn439
        '
        Me.DataColumn439.ColumnName = "NumeroSelNat"
        '
        'DataColumn440
        '
        Me.DataColumn440.ColumnName = "NumeroClub"
        '
        'DataColumn441
        '
        Me.DataColumn441.ColumnName = "Other2"
        Me.DataColumn441.DataType = GetType(Integer)
        '
        'DataColumn442
        '
        Me.DataColumn442.ColumnName = "Boots"
        Me.DataColumn442.DataType = GetType(Integer)
        '
        'DataColumn443
        '
        Me.DataColumn443.ColumnName = "Gloves"
        Me.DataColumn443.DataType = GetType(Boolean)
        '
        'DataColumn444
        '
        Me.DataColumn444.ColumnName = "FaceSlot"
        Me.DataColumn444.DataType = GetType(Integer)
        '
        'DataColumn445
        '
        Me.DataColumn445.ColumnName = "HairSlot"
        Me.DataColumn445.DataType = GetType(Integer)
        '
        'DataColumn446
        '
        Me.DataColumn446.ColumnName = "Activation"
        '
        'DataColumn447
        '
        Me.DataColumn447.ColumnName = "LinkingFace"
        Me.DataColumn447.DataType = GetType(Boolean)
        '
        'DataColumn448
        '
        Me.DataColumn448.ColumnName = "LinkingHair"
        Me.DataColumn448.DataType = GetType(Boolean)
        '
        'DataColumn449
        '
        Me.DataColumn449.ColumnName = "FaceMode"
        '
        'DataColumn450
        '
        Me.DataColumn450.ColumnName = "CRonaldoDribble"
        Me.DataColumn450.DataType = GetType(Boolean)
        '
        'DataColumn451
        '
        Me.DataColumn451.ColumnName = "FlipFlapDribble"
        Me.DataColumn451.DataType = GetType(Boolean)
        '
        'DataColumn452
        '
        Me.DataColumn452.ColumnName = "PlayerType"
        '
        'DataColumn453
        '
        Me.DataColumn453.ColumnName = "FBR"
        Me.DataColumn453.DataType = GetType(Boolean)
        '
        'DataColumn454
        '
        Me.DataColumn454.ColumnName = "CFBR"
        Me.DataColumn454.DataType = GetType(Integer)
        '
        'DataColumn455
        '
        Me.DataColumn455.ColumnName = "FBL"
        Me.DataColumn455.DataType = GetType(Boolean)
        '
        'DataColumn456
        '
        Me.DataColumn456.ColumnName = "CFBL"
        Me.DataColumn456.DataType = GetType(Integer)
        '
        'DataColumn457
        '
        Me.DataColumn457.ColumnName = "WBR"
        Me.DataColumn457.DataType = GetType(Boolean)
        '
        'DataColumn458
        '
        Me.DataColumn458.ColumnName = "CWBR"
        Me.DataColumn458.DataType = GetType(Integer)
        '
        'DataColumn459
        '
        Me.DataColumn459.ColumnName = "WBL"
        Me.DataColumn459.DataType = GetType(Boolean)
        '
        'DataColumn460
        '
        Me.DataColumn460.ColumnName = "CWBL"
        Me.DataColumn460.DataType = GetType(Integer)
        '
        'DataColumn461
        '
        Me.DataColumn461.ColumnName = "UnderShort"
        Me.DataColumn461.DataType = GetType(Boolean)
        '
        'DataColumn462
        '
        Me.DataColumn462.ColumnName = "ColorUnderShort"
        Me.DataColumn462.DataType = GetType(Integer)
        '
        'DataColumn463
        '
        Me.DataColumn463.ColumnName = "Tape"
        Me.DataColumn463.DataType = GetType(Boolean)
        '
        'DataColumn464
        '
        Me.DataColumn464.ColumnName = "UniformSocks"
        Me.DataColumn464.DataType = GetType(Integer)
        '
        'DataColumn465
        '
        Me.DataColumn465.ColumnName = "UniformSleeves"
        Me.DataColumn465.DataType = GetType(Integer)
        '
        'DataColumn466
        '
        Me.DataColumn466.ColumnName = "NeckLength"
        Me.DataColumn466.DataType = GetType(Integer)
        '
        'DataColumn467
        '
        Me.DataColumn467.ColumnName = "NeckWidth"
        Me.DataColumn467.DataType = GetType(Integer)
        '
        'DataColumn468
        '
        Me.DataColumn468.ColumnName = "ShoulderHeight"
        Me.DataColumn468.DataType = GetType(Integer)
        '
        'DataColumn469
        '
        Me.DataColumn469.ColumnName = "ShoulderWidth"
        Me.DataColumn469.DataType = GetType(Integer)
        '
        'DataColumn470
        '
        Me.DataColumn470.ColumnName = "Chest"
        Me.DataColumn470.DataType = GetType(Integer)
        '
        'DataColumn471
        '
        Me.DataColumn471.ColumnName = "Waist"
        Me.DataColumn471.DataType = GetType(Integer)
        '
        'DataColumn472
        '
        Me.DataColumn472.ColumnName = "Arm"
        Me.DataColumn472.DataType = GetType(Integer)
        '
        'DataColumn473
        '
        Me.DataColumn473.ColumnName = "LegCirc"
        Me.DataColumn473.DataType = GetType(Integer)
        '
        'DataColumn474
        '
        Me.DataColumn474.ColumnName = "Calf"
        Me.DataColumn474.DataType = GetType(Integer)
        '
        'DataColumn475
        '
        Me.DataColumn475.ColumnName = "LegLength"
        Me.DataColumn475.DataType = GetType(Integer)
        '
        'DataColumn476
        '
        Me.DataColumn476.ColumnName = "HeadLength"
        Me.DataColumn476.DataType = GetType(Integer)
        '
        'DataColumn477
        '
        Me.DataColumn477.ColumnName = "HeadWidth"
        Me.DataColumn477.DataType = GetType(Integer)
        '
        'DataColumn478
        '
        Me.DataColumn478.ColumnName = "HeadDepth"
        Me.DataColumn478.DataType = GetType(Integer)
        '
        'DataColumn479
        '
        Me.DataColumn479.ColumnName = "SkinColor"
        Me.DataColumn479.DataType = GetType(Integer)
        '
        'DataColumn480
        '
        Me.DataColumn480.ColumnName = "SkinTexture"
        Me.DataColumn480.DataType = GetType(Integer)
        '
        'DataColumn481
        '
        Me.DataColumn481.ColumnName = "FaceKitserver"
        '
        'DataColumn482
        '
        Me.DataColumn482.ColumnName = "HairKitserver"
        '
        'DataColumn483
        '
        Me.DataColumn483.ColumnName = "BootKitserver"
        '
        'DataColumn1003
        '
        Me.DataColumn1003.ColumnName = "ActiveCallname"
        Me.DataColumn1003.DataType = GetType(Boolean)
        '
        'DataColumn3102
        '
        Me.DataColumn3102.ColumnName = "Reputation"
        Me.DataColumn3102.DataType = GetType(Short)
        '
        'DataColumn3103
        '
        Me.DataColumn3103.ColumnName = "ChipBall"
        Me.DataColumn3103.DataType = GetType(Boolean)
        '
        'DataColumn3104
        '
        Me.DataColumn3104.ColumnName = "SpecialStepOver"
        Me.DataColumn3104.DataType = GetType(Boolean)
        '
        'DataColumn3105
        '
        Me.DataColumn3105.ColumnName = "CruyffTurn"
        Me.DataColumn3105.DataType = GetType(Boolean)
        '
        'DataColumn3106
        '
        Me.DataColumn3106.ColumnName = "OneFootedRoulette"
        Me.DataColumn3106.DataType = GetType(Boolean)
        '
        'DataColumn3107
        '
        Me.DataColumn3107.ColumnName = "ClassicalRoulette"
        Me.DataColumn3107.DataType = GetType(Boolean)
        '
        'DataColumn3108
        '
        Me.DataColumn3108.ColumnName = "SpecialCurling"
        Me.DataColumn3108.DataType = GetType(Boolean)
        '
        'Table_Teams_2009
        '
        Me.Table_Teams_2009.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn484, Me.DataColumn485, Me.DataColumn486, Me.DataColumn487, Me.DataColumn488, Me.DataColumn489, Me.DataColumn490, Me.DataColumn491, Me.DataColumn492, Me.DataColumn493, Me.DataColumn494, Me.DataColumn495, Me.DataColumn496, Me.DataColumn497, Me.DataColumn498, Me.DataColumn499, Me.DataColumn500, Me.DataColumn501, Me.DataColumn502, Me.DataColumn503, Me.DataColumn504, Me.DataColumn505, Me.DataColumn506, Me.DataColumn507, Me.DataColumn508, Me.DataColumn509})
        Me.Table_Teams_2009.TableName = "Table_Teams_2009"
        '
        'DataColumn484
        '
        Me.DataColumn484.ColumnName = "IDTeam"
        Me.DataColumn484.DataType = GetType(Integer)
        '
        'DataColumn485
        '
        Me.DataColumn485.ColumnName = "TeamName1"
        '
        'DataColumn486
        '
        Me.DataColumn486.ColumnName = "TeamName2"
        '
        'DataColumn487
        '
        Me.DataColumn487.ColumnName = "TeamAbrev"
        '
        'DataColumn488
        '
        Me.DataColumn488.ColumnName = "Stadium"
        Me.DataColumn488.DataType = GetType(Integer)
        '
        'DataColumn489
        '
        Me.DataColumn489.ColumnName = "Chants"
        Me.DataColumn489.DataType = GetType(Short)
        '
        'DataColumn490
        '
        Me.DataColumn490.ColumnName = "Flags"
        Me.DataColumn490.DataType = GetType(Short)
        '
        'DataColumn491
        '
        Me.DataColumn491.ColumnName = "SlotFlag"
        Me.DataColumn491.DataType = GetType(Short)
        '
        'DataColumn492
        '
        Me.DataColumn492.ColumnName = "ActivChant"
        Me.DataColumn492.DataType = GetType(Boolean)
        '
        'DataColumn493
        '
        Me.DataColumn493.ColumnName = "Color1"
        '
        'DataColumn494
        '
        Me.DataColumn494.ColumnName = "Color2"
        '
        'DataColumn495
        '
        Me.DataColumn495.ColumnName = "Color3"
        '
        'DataColumn496
        '
        Me.DataColumn496.ColumnName = "ColorFlag"
        '
        'DataColumn497
        '
        Me.DataColumn497.ColumnName = "HomeStadium"
        '
        'DataColumn498
        '
        Me.DataColumn498.ColumnName = "Built"
        '
        'DataColumn499
        '
        Me.DataColumn499.ColumnName = "Capacity"
        '
        'DataColumn500
        '
        Me.DataColumn500.ColumnName = "City"
        '
        'DataColumn501
        '
        Me.DataColumn501.ColumnName = "HomeBall"
        '
        'DataColumn502
        '
        Me.DataColumn502.ColumnName = "GKHomeLoc"
        Me.DataColumn502.DataType = GetType(Short)
        '
        'DataColumn503
        '
        Me.DataColumn503.ColumnName = "GKAwayLoc"
        Me.DataColumn503.DataType = GetType(Short)
        '
        'DataColumn504
        '
        Me.DataColumn504.ColumnName = "PlHomeLoc"
        Me.DataColumn504.DataType = GetType(Short)
        '
        'DataColumn505
        '
        Me.DataColumn505.ColumnName = "PlAwayLoc"
        Me.DataColumn505.DataType = GetType(Short)
        '
        'DataColumn506
        '
        Me.DataColumn506.ColumnName = "ActivGKHome"
        Me.DataColumn506.DataType = GetType(Boolean)
        '
        'DataColumn507
        '
        Me.DataColumn507.ColumnName = "ActivGKAway"
        Me.DataColumn507.DataType = GetType(Boolean)
        '
        'DataColumn508
        '
        Me.DataColumn508.ColumnName = "ActivPlHOme"
        Me.DataColumn508.DataType = GetType(Boolean)
        '
        'DataColumn509
        '
        Me.DataColumn509.ColumnName = "ActivPlAway"
        Me.DataColumn509.DataType = GetType(Boolean)
        '
        'TableFormationTmpOF1
        '
        Me.TableFormationTmpOF1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn510, Me.DataColumn511, Me.DataColumn512, Me.DataColumn513, Me.DataColumn514, Me.DataColumn515, Me.DataColumn516, Me.DataColumn517, Me.DataColumn518, Me.DataColumn519, Me.DataColumn520, Me.DataColumn521, Me.DataColumn522, Me.DataColumn523, Me.DataColumn524, Me.DataColumn525, Me.DataColumn526, Me.DataColumn527, Me.DataColumn528, Me.DataColumn529, Me.DataColumn530, Me.DataColumn531, Me.DataColumn532, Me.DataColumn533, Me.DataColumn534, Me.DataColumn535, Me.DataColumn536, Me.DataColumn537, Me.DataColumn538, Me.DataColumn539, Me.DataColumn540, Me.DataColumn541, Me.DataColumn542, Me.DataColumn543, Me.DataColumn544, Me.DataColumn545, Me.DataColumn546, Me.DataColumn547, Me.DataColumn548, Me.DataColumn549, Me.DataColumn550, Me.DataColumn551, Me.DataColumn552, Me.DataColumn553, Me.DataColumn554, Me.DataColumn640, Me.DataColumn641, Me.DataColumn1093, Me.DataColumn1094, Me.DataColumn1680, Me.DataColumn1681, Me.DataColumn1682, Me.DataColumn1683, Me.DataColumn1684, Me.DataColumn1685})
        Me.TableFormationTmpOF1.TableName = "TableFormationTmpOF1"
        '
        'DataColumn510
        '
        Me.DataColumn510.ColumnName = "Nom"
        '
        'DataColumn511
        '
        Me.DataColumn511.ColumnName = "N°"
        '
        'DataColumn512
        '
        Me.DataColumn512.ColumnName = "IDJoueur"
        '
        'DataColumn513
        '
        Me.DataColumn513.ColumnName = "Index"
        '
        'DataColumn514
        '
        Me.DataColumn514.ColumnName = "IDLigne"
        '
        'DataColumn515
        '
        Me.DataColumn515.ColumnName = "PositionEnre"
        '
        'DataColumn516
        '
        Me.DataColumn516.ColumnName = "PlayerPositionX"
        Me.DataColumn516.DataType = GetType(Short)
        '
        'DataColumn517
        '
        Me.DataColumn517.ColumnName = "PlayerPositionY"
        Me.DataColumn517.DataType = GetType(Short)
        '
        'DataColumn518
        '
        Me.DataColumn518.ColumnName = "PlayerPosition"
        Me.DataColumn518.DataType = GetType(Short)
        '
        'DataColumn519
        '
        Me.DataColumn519.ColumnName = "AttackArrow"
        Me.DataColumn519.DataType = GetType(Short)
        '
        'DataColumn520
        '
        Me.DataColumn520.ColumnName = "Defence"
        Me.DataColumn520.DataType = GetType(Short)
        '
        'DataColumn521
        '
        Me.DataColumn521.ColumnName = "Marking"
        Me.DataColumn521.DataType = GetType(Short)
        '
        'DataColumn522
        '
        Me.DataColumn522.ColumnName = "PlayerPositionXPA"
        Me.DataColumn522.DataType = GetType(Short)
        '
        'DataColumn523
        '
        Me.DataColumn523.ColumnName = "PlayerPositionYPA"
        Me.DataColumn523.DataType = GetType(Short)
        '
        'DataColumn524
        '
        Me.DataColumn524.ColumnName = "PlayerPositionPA"
        Me.DataColumn524.DataType = GetType(Short)
        '
        'DataColumn525
        '
        Me.DataColumn525.ColumnName = "AttackArrowPA"
        Me.DataColumn525.DataType = GetType(Short)
        '
        'DataColumn526
        '
        Me.DataColumn526.ColumnName = "DefencePA"
        Me.DataColumn526.DataType = GetType(Short)
        '
        'DataColumn527
        '
        Me.DataColumn527.ColumnName = "MarkingPA"
        Me.DataColumn527.DataType = GetType(Short)
        '
        'DataColumn528
        '
        Me.DataColumn528.ColumnName = "PlayerPositionXPB"
        Me.DataColumn528.DataType = GetType(Short)
        '
        'DataColumn529
        '
        Me.DataColumn529.ColumnName = "PlayerPositionYPB"
        Me.DataColumn529.DataType = GetType(Short)
        '
        'DataColumn530
        '
        Me.DataColumn530.ColumnName = "PlayerPositionPB"
        Me.DataColumn530.DataType = GetType(Short)
        '
        'DataColumn531
        '
        Me.DataColumn531.ColumnName = "AttackArrowPB"
        Me.DataColumn531.DataType = GetType(Short)
        '
        'DataColumn532
        '
        Me.DataColumn532.ColumnName = "DefencePB"
        Me.DataColumn532.DataType = GetType(Short)
        '
        'DataColumn533
        '
        Me.DataColumn533.ColumnName = "MarkingPB"
        Me.DataColumn533.DataType = GetType(Short)
        '
        'DataColumn534
        '
        Me.DataColumn534.ColumnName = "FKL"
        Me.DataColumn534.DataType = GetType(Short)
        '
        'DataColumn535
        '
        Me.DataColumn535.ColumnName = "FKS"
        Me.DataColumn535.DataType = GetType(Short)
        '
        'DataColumn536
        '
        Me.DataColumn536.ColumnName = "FK2"
        Me.DataColumn536.DataType = GetType(Short)
        '
        'DataColumn537
        '
        Me.DataColumn537.ColumnName = "CKL"
        Me.DataColumn537.DataType = GetType(Short)
        '
        'DataColumn538
        '
        Me.DataColumn538.ColumnName = "CKR"
        Me.DataColumn538.DataType = GetType(Short)
        '
        'DataColumn539
        '
        Me.DataColumn539.ColumnName = "Pen"
        Me.DataColumn539.DataType = GetType(Short)
        '
        'DataColumn540
        '
        Me.DataColumn540.ColumnName = "Cap"
        Me.DataColumn540.DataType = GetType(Short)
        '
        'DataColumn541
        '
        Me.DataColumn541.ColumnName = "GamePlanB"
        Me.DataColumn541.DataType = GetType(Short)
        '
        'DataColumn542
        '
        Me.DataColumn542.ColumnName = "GamePlanA"
        Me.DataColumn542.DataType = GetType(Short)
        '
        'DataColumn543
        '
        Me.DataColumn543.ColumnName = "GamePlanX"
        Me.DataColumn543.DataType = GetType(Short)
        '
        'DataColumn544
        '
        Me.DataColumn544.ColumnName = "GamePlanY"
        Me.DataColumn544.DataType = GetType(Short)
        '
        'DataColumn545
        '
        Me.DataColumn545.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn545.DataType = GetType(Short)
        '
        'DataColumn546
        '
        Me.DataColumn546.ColumnName = "ModifierPlanJeu"
        Me.DataColumn546.DataType = GetType(Short)
        '
        'DataColumn547
        '
        Me.DataColumn547.ColumnName = "ChgtAD"
        Me.DataColumn547.DataType = GetType(Short)
        '
        'DataColumn548
        '
        Me.DataColumn548.ColumnName = "LigneArriereN"
        Me.DataColumn548.DataType = GetType(Short)
        '
        'DataColumn549
        '
        Me.DataColumn549.ColumnName = "HorsJeuN"
        Me.DataColumn549.DataType = GetType(Short)
        '
        'DataColumn550
        '
        Me.DataColumn550.ColumnName = "LigneArriereA"
        Me.DataColumn550.DataType = GetType(Short)
        '
        'DataColumn551
        '
        Me.DataColumn551.ColumnName = "HorsJeuA"
        Me.DataColumn551.DataType = GetType(Short)
        '
        'DataColumn552
        '
        Me.DataColumn552.ColumnName = "LigneArriereB"
        Me.DataColumn552.DataType = GetType(Short)
        '
        'DataColumn553
        '
        Me.DataColumn553.ColumnName = "HorsJeuB"
        Me.DataColumn553.DataType = GetType(Short)
        '
        'DataColumn554
        '
        Me.DataColumn554.ColumnName = "OverlapCB"
        Me.DataColumn554.DataType = GetType(Short)
        '
        'DataColumn640
        '
        Me.DataColumn640.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn640.DataType = GetType(Short)
        '
        'DataColumn641
        '
        Me.DataColumn641.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn641.DataType = GetType(Short)
        '
        'DataColumn1093
        '
        Me.DataColumn1093.ColumnName = "PlayerSupport"
        Me.DataColumn1093.DataType = GetType(Short)
        '
        'DataColumn1094
        '
        Me.DataColumn1094.ColumnName = "SupportRange"
        Me.DataColumn1094.DataType = GetType(Short)
        '
        'DataColumn1680
        '
        Me.DataColumn1680.ColumnName = "PositionSwitch"
        Me.DataColumn1680.DataType = GetType(Short)
        '
        'DataColumn1681
        '
        Me.DataColumn1681.ColumnName = "AttackingStyle"
        Me.DataColumn1681.DataType = GetType(Short)
        '
        'DataColumn1682
        '
        Me.DataColumn1682.ColumnName = "Pressing"
        Me.DataColumn1682.DataType = GetType(Short)
        '
        'DataColumn1683
        '
        Me.DataColumn1683.ColumnName = "DefensiveLine"
        Me.DataColumn1683.DataType = GetType(Short)
        '
        'DataColumn1684
        '
        Me.DataColumn1684.ColumnName = "Compactness"
        Me.DataColumn1684.DataType = GetType(Short)
        '
        'DataColumn1685
        '
        Me.DataColumn1685.ColumnName = "DefensiveStrategy"
        Me.DataColumn1685.DataType = GetType(Short)
        '
        'TableFormationTmpOF2
        '
        Me.TableFormationTmpOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn555, Me.DataColumn556, Me.DataColumn557, Me.DataColumn558, Me.DataColumn559, Me.DataColumn560, Me.DataColumn561, Me.DataColumn562, Me.DataColumn563, Me.DataColumn564, Me.DataColumn565, Me.DataColumn566, Me.DataColumn567, Me.DataColumn568, Me.DataColumn569, Me.DataColumn570, Me.DataColumn571, Me.DataColumn572, Me.DataColumn573, Me.DataColumn574, Me.DataColumn575, Me.DataColumn576, Me.DataColumn577, Me.DataColumn578, Me.DataColumn579, Me.DataColumn580, Me.DataColumn581, Me.DataColumn582, Me.DataColumn583, Me.DataColumn584, Me.DataColumn585, Me.DataColumn586, Me.DataColumn587, Me.DataColumn588, Me.DataColumn589, Me.DataColumn590, Me.DataColumn591, Me.DataColumn592, Me.DataColumn593, Me.DataColumn594, Me.DataColumn595, Me.DataColumn596, Me.DataColumn597, Me.DataColumn598, Me.DataColumn599, Me.DataColumn642, Me.DataColumn643})
        Me.TableFormationTmpOF2.TableName = "TableFormationTmpOF2"
        '
        'DataColumn555
        '
        Me.DataColumn555.ColumnName = "Nom"
        '
        'DataColumn556
        '
        Me.DataColumn556.ColumnName = "N°"
        '
        'DataColumn557
        '
        Me.DataColumn557.ColumnName = "IDJoueur"
        Me.DataColumn557.DataType = GetType(UInt32)
        '
        'DataColumn558
        '
        Me.DataColumn558.ColumnName = "Index"
        '
        'DataColumn559
        '
        Me.DataColumn559.ColumnName = "IDLigne"
        '
        'DataColumn560
        '
        Me.DataColumn560.ColumnName = "PositionEnre"
        '
        'DataColumn561
        '
        Me.DataColumn561.ColumnName = "PlayerPositionX"
        Me.DataColumn561.DataType = GetType(Short)
        '
        'DataColumn562
        '
        Me.DataColumn562.ColumnName = "PlayerPositionY"
        Me.DataColumn562.DataType = GetType(Short)
        '
        'DataColumn563
        '
        Me.DataColumn563.ColumnName = "PlayerPosition"
        Me.DataColumn563.DataType = GetType(Short)
        '
        'DataColumn564
        '
        Me.DataColumn564.ColumnName = "AttackArrow"
        Me.DataColumn564.DataType = GetType(Short)
        '
        'DataColumn565
        '
        Me.DataColumn565.ColumnName = "Defence"
        Me.DataColumn565.DataType = GetType(Short)
        '
        'DataColumn566
        '
        Me.DataColumn566.ColumnName = "Marking"
        Me.DataColumn566.DataType = GetType(Short)
        '
        'DataColumn567
        '
        Me.DataColumn567.ColumnName = "PlayerPositionXPA"
        Me.DataColumn567.DataType = GetType(Short)
        '
        'DataColumn568
        '
        Me.DataColumn568.ColumnName = "PlayerPositionYPA"
        Me.DataColumn568.DataType = GetType(Short)
        '
        'DataColumn569
        '
        Me.DataColumn569.ColumnName = "PlayerPositionPA"
        Me.DataColumn569.DataType = GetType(Short)
        '
        'DataColumn570
        '
        Me.DataColumn570.ColumnName = "AttackArrowPA"
        Me.DataColumn570.DataType = GetType(Short)
        '
        'DataColumn571
        '
        Me.DataColumn571.ColumnName = "DefencePA"
        Me.DataColumn571.DataType = GetType(Short)
        '
        'DataColumn572
        '
        Me.DataColumn572.ColumnName = "MarkingPA"
        Me.DataColumn572.DataType = GetType(Short)
        '
        'DataColumn573
        '
        Me.DataColumn573.ColumnName = "PlayerPositionXPB"
        Me.DataColumn573.DataType = GetType(Short)
        '
        'DataColumn574
        '
        Me.DataColumn574.ColumnName = "PlayerPositionYPB"
        Me.DataColumn574.DataType = GetType(Short)
        '
        'DataColumn575
        '
        Me.DataColumn575.ColumnName = "PlayerPositionPB"
        Me.DataColumn575.DataType = GetType(Short)
        '
        'DataColumn576
        '
        Me.DataColumn576.ColumnName = "AttackArrowPB"
        Me.DataColumn576.DataType = GetType(Short)
        '
        'DataColumn577
        '
        Me.DataColumn577.ColumnName = "DefencePB"
        Me.DataColumn577.DataType = GetType(Short)
        '
        'DataColumn578
        '
        Me.DataColumn578.ColumnName = "MarkingPB"
        Me.DataColumn578.DataType = GetType(Short)
        '
        'DataColumn579
        '
        Me.DataColumn579.ColumnName = "FKL"
        Me.DataColumn579.DataType = GetType(Short)
        '
        'DataColumn580
        '
        Me.DataColumn580.ColumnName = "FKS"
        Me.DataColumn580.DataType = GetType(Short)
        '
        'DataColumn581
        '
        Me.DataColumn581.ColumnName = "FK2"
        Me.DataColumn581.DataType = GetType(Short)
        '
        'DataColumn582
        '
        Me.DataColumn582.ColumnName = "CKL"
        Me.DataColumn582.DataType = GetType(Short)
        '
        'DataColumn583
        '
        Me.DataColumn583.ColumnName = "CKR"
        Me.DataColumn583.DataType = GetType(Short)
        '
        'DataColumn584
        '
        Me.DataColumn584.ColumnName = "Pen"
        Me.DataColumn584.DataType = GetType(Short)
        '
        'DataColumn585
        '
        Me.DataColumn585.ColumnName = "Cap"
        Me.DataColumn585.DataType = GetType(Short)
        '
        'DataColumn586
        '
        Me.DataColumn586.ColumnName = "GamePlanA"
        Me.DataColumn586.DataType = GetType(Short)
        '
        'DataColumn587
        '
        Me.DataColumn587.ColumnName = "GamePlanB"
        Me.DataColumn587.DataType = GetType(Short)
        '
        'DataColumn588
        '
        Me.DataColumn588.ColumnName = "GamePlanY"
        Me.DataColumn588.DataType = GetType(Short)
        '
        'DataColumn589
        '
        Me.DataColumn589.ColumnName = "GamePlanX"
        Me.DataColumn589.DataType = GetType(Short)
        '
        'DataColumn590
        '
        Me.DataColumn590.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn590.DataType = GetType(Short)
        '
        'DataColumn591
        '
        Me.DataColumn591.ColumnName = "ModifierPlanJeu"
        Me.DataColumn591.DataType = GetType(Short)
        '
        'DataColumn592
        '
        Me.DataColumn592.ColumnName = "ChgtAD"
        Me.DataColumn592.DataType = GetType(Short)
        '
        'DataColumn593
        '
        Me.DataColumn593.ColumnName = "LigneArriereN"
        Me.DataColumn593.DataType = GetType(Short)
        '
        'DataColumn594
        '
        Me.DataColumn594.ColumnName = "HorsJeuN"
        Me.DataColumn594.DataType = GetType(Short)
        '
        'DataColumn595
        '
        Me.DataColumn595.ColumnName = "LigneArriereA"
        Me.DataColumn595.DataType = GetType(Short)
        '
        'DataColumn596
        '
        Me.DataColumn596.ColumnName = "HorsJeuA"
        Me.DataColumn596.DataType = GetType(Short)
        '
        'DataColumn597
        '
        Me.DataColumn597.ColumnName = "LigneArriereB"
        Me.DataColumn597.DataType = GetType(Short)
        '
        'DataColumn598
        '
        Me.DataColumn598.ColumnName = "HorsJeuB"
        Me.DataColumn598.DataType = GetType(Short)
        '
        'DataColumn599
        '
        Me.DataColumn599.ColumnName = "OverlapCB"
        Me.DataColumn599.DataType = GetType(Short)
        '
        'DataColumn642
        '
        Me.DataColumn642.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn642.DataType = GetType(Short)
        '
        'DataColumn643
        '
        Me.DataColumn643.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn643.DataType = GetType(Short)
        '
        'TableFormationListPlayerOF2
        '
        Me.TableFormationListPlayerOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn600, Me.DataColumn601, Me.DataColumn602, Me.DataColumn1006})
        Me.TableFormationListPlayerOF2.TableName = "TableFormationListPlayerOF2"
        '
        'DataColumn600
        '
        Me.DataColumn600.ColumnName = "IDJoueur"
        '
        'DataColumn601
        '
        Me.DataColumn601.ColumnName = "Index"
        '
        'DataColumn602
        '
        Me.DataColumn602.ColumnName = "IDLigne"
        '
        'DataColumn1006
        '
        Me.DataColumn1006.ColumnName = "N°"
        '
        'TableNationaliteOF2
        '
        Me.TableNationaliteOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn603, Me.DataColumn604})
        Me.TableNationaliteOF2.TableName = "TableNationaliteOF2"
        '
        'DataColumn603
        '
        Me.DataColumn603.ColumnName = "ID"
        '
        'DataColumn604
        '
        Me.DataColumn604.ColumnName = "Nationalite"
        '
        'TableShowOF2
        '
        Me.TableShowOF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1009, Me.DataColumn1010, Me.DataColumn1011, Me.DataColumn1012, Me.DataColumn1013})
        Me.TableShowOF2.TableName = "TableShowOF2"
        '
        'DataColumn1009
        '
        Me.DataColumn1009.ColumnName = "Nom"
        '
        'DataColumn1010
        '
        Me.DataColumn1010.ColumnName = "IDJoueur"
        '
        'DataColumn1011
        '
        Me.DataColumn1011.ColumnName = "Index"
        '
        'DataColumn1012
        '
        Me.DataColumn1012.ColumnName = "N°"
        '
        'DataColumn1013
        '
        Me.DataColumn1013.ColumnName = "IDLigne"
    End Sub

End Class
