Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Me.Label875.Location = New System.Drawing.Point(177, 42)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(70, 13)
        Me.Label875.TabIndex = 81
        '
        'NUDPrecDrib
        '
        Me.NUDPrecDrib.Location = New System.Drawing.Point(107, 225)
        Me.NUDPrecDrib.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDPrecDrib.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPrecDrib.Name = "NUDPrecDrib"
        Me.NUDPrecDrib.Size = New System.Drawing.Size(49, 20)
        Me.NUDPrecDrib.TabIndex = 16
        Me.NUDPrecDrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDPrecDrib.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataSet_OF_2010
        '
        Me.DataSet_OF_2010.DataSetName = "NewDataSet"
        Me.DataSet_OF_2010.Tables.AddRange(New System.Data.DataTable() {Me.TableFormationTmp_OF2, Me.DataTable8, Me.DataTable11, Me.Table_Players_2010, Me.Table_Teams_2010, Me.TableFormationTMPImport_OF2, Me.DataTable15, Me.TableFormationListPlayer_OF2, Me.DataTable17, Me.DataTable18, Me.DataTable19, Me.DataTable20, Me.DataTable21, Me.DataTable22, Me.DataTable23, Me.DataTable24, Me.DataTable25, Me.DataTable26, Me.DataTable27, Me.DataTable28, Me.DataTable29})
        '
        'TableFormationTmp_OF2
        '
        Me.TableFormationTmp_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1170, Me.DataColumn1171, Me.DataColumn1172, Me.DataColumn1173, Me.DataColumn1174, Me.DataColumn1175, Me.DataColumn1176, Me.DataColumn1177, Me.DataColumn1178, Me.DataColumn1179, Me.DataColumn1180, Me.DataColumn1181, Me.DataColumn1182, Me.DataColumn1183, Me.DataColumn1184, Me.DataColumn1185, Me.DataColumn1186, Me.DataColumn1187, Me.DataColumn1188, Me.DataColumn1189, Me.DataColumn1190, Me.DataColumn1191, Me.DataColumn1192, Me.DataColumn1193, Me.DataColumn1194, Me.DataColumn1195, Me.DataColumn1196, Me.DataColumn1197, Me.DataColumn1198, Me.DataColumn1199, Me.DataColumn1200, Me.DataColumn1201, Me.DataColumn1202, Me.DataColumn1203, Me.DataColumn1204, Me.DataColumn1205, Me.DataColumn1206, Me.DataColumn1207, Me.DataColumn1208, Me.DataColumn1209, Me.DataColumn1210, Me.DataColumn1211, Me.DataColumn1212, Me.DataColumn1213, Me.DataColumn1214, Me.DataColumn1215, Me.DataColumn1216, Me.DataColumn1217, Me.DataColumn1218, Me.DataColumn1219, Me.DataColumn1220, Me.DataColumn1221, Me.DataColumn1222, Me.DataColumn1223, Me.DataColumn1224, Me.DataColumn1225, Me.DataColumn1226, Me.DataColumn1227, Me.DataColumn1228, Me.DataColumn1229, Me.DataColumn1230, Me.DataColumn1231, Me.DataColumn1232, Me.DataColumn1233, Me.DataColumn1234})
        Me.TableFormationTmp_OF2.TableName = "TableFormationTmp_OF2"
        '
        'DataColumn1170
        '
        Me.DataColumn1170.ColumnName = "Nom"
        '
        'DataColumn1171
        '
        Me.DataColumn1171.ColumnName = "N°"
        Me.DataColumn1171.DataType = GetType(Short)
        '
        'DataColumn1172
        '
        Me.DataColumn1172.ColumnName = "IDJoueur"
        Me.DataColumn1172.DataType = GetType(Integer)
        '
        'DataColumn1173
        '
        Me.DataColumn1173.ColumnName = "Index"
        Me.DataColumn1173.DataType = GetType(Short)
        '
        'DataColumn1174
        '
        Me.DataColumn1174.ColumnName = "IDLigne"
        Me.DataColumn1174.DataType = GetType(Short)
        '
        'DataColumn1175
        '
        Me.DataColumn1175.ColumnName = "PositionEnre"
        '
        'DataColumn1176
        '
        Me.DataColumn1176.ColumnName = "PlayerPositionX"
        Me.DataColumn1176.DataType = GetType(Short)
        '
        'DataColumn1177
        '
        Me.DataColumn1177.ColumnName = "PlayerPositionY"
        Me.DataColumn1177.DataType = GetType(Short)
        '
        'DataColumn1178
        '
        Me.DataColumn1178.ColumnName = "PlayerPosition"
        Me.DataColumn1178.DataType = GetType(Short)
        '
        'DataColumn1179
        '
        Me.DataColumn1179.ColumnName = "PlayerPositionXPA"
        Me.DataColumn1179.DataType = GetType(Short)
        '
        'DataColumn1180
        '
        Me.DataColumn1180.ColumnName = "PlayerPositionYPA"
        Me.DataColumn1180.DataType = GetType(Short)
        '
        'DataColumn1181
        '
        Me.DataColumn1181.ColumnName = "PlayerPositionPA"
        Me.DataColumn1181.DataType = GetType(Short)
        '
        'DataColumn1182
        '
        Me.DataColumn1182.ColumnName = "PlayerPositionXPB"
        Me.DataColumn1182.DataType = GetType(Short)
        '
        'DataColumn1183
        '
        Me.DataColumn1183.ColumnName = "PlayerPositionYPB"
        Me.DataColumn1183.DataType = GetType(Short)
        '
        'DataColumn1184
        '
        Me.DataColumn1184.ColumnName = "PlayerPositionPB"
        Me.DataColumn1184.DataType = GetType(Short)
        '
        'DataColumn1185
        '
        Me.DataColumn1185.ColumnName = "FKL"
        Me.DataColumn1185.DataType = GetType(Short)
        '
        'DataColumn1186
        '
        Me.DataColumn1186.ColumnName = "FKS"
        Me.DataColumn1186.DataType = GetType(Short)
        '
        'DataColumn1187
        '
        Me.DataColumn1187.ColumnName = "FK2"
        Me.DataColumn1187.DataType = GetType(Short)
        '
        'DataColumn1188
        '
        Me.DataColumn1188.ColumnName = "CKL"
        Me.DataColumn1188.DataType = GetType(Short)
        '
        'DataColumn1189
        '
        Me.DataColumn1189.ColumnName = "CKR"
        Me.DataColumn1189.DataType = GetType(Short)
        '
        'DataColumn1190
        '
        Me.DataColumn1190.ColumnName = "Pen"
        Me.DataColumn1190.DataType = GetType(Short)
        '
        'DataColumn1191
        '
        Me.DataColumn1191.ColumnName = "Cap"
        Me.DataColumn1191.DataType = GetType(Short)
        '
        'DataColumn1192
        '
        Me.DataColumn1192.ColumnName = "GamePlanA"
        Me.DataColumn1192.DataType = GetType(Short)
        '
        'DataColumn1193
        '
        Me.DataColumn1193.ColumnName = "GamePlanB"
        Me.DataColumn1193.DataType = GetType(Short)
        '
        'DataColumn1194
        '
        Me.DataColumn1194.ColumnName = "GamePlanY"
        Me.DataColumn1194.DataType = GetType(Short)
        '
        'DataColumn1195
        '
        Me.DataColumn1195.ColumnName = "GamePlanX"
        Me.DataColumn1195.DataType = GetType(Short)
        '
        'DataColumn1196
        '
        Me.DataColumn1196.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn1196.DataType = GetType(Short)
        '
        'DataColumn1197
        '
        Me.DataColumn1197.ColumnName = "ModifierPlanJeu"
        Me.DataColumn1197.DataType = GetType(Short)
        '
        'DataColumn1198
        '
        Me.DataColumn1198.ColumnName = "ChgtAD"
        Me.DataColumn1198.DataType = GetType(Short)
        '
        'DataColumn1199
        '
        Me.DataColumn1199.ColumnName = "LigneArriereN"
        Me.DataColumn1199.DataType = GetType(Short)
        '
        'DataColumn1200
        '
        Me.DataColumn1200.ColumnName = "HorsJeuN"
        Me.DataColumn1200.DataType = GetType(Short)
        '
        'DataColumn1201
        '
        Me.DataColumn1201.ColumnName = "LigneArriereA"
        Me.DataColumn1201.DataType = GetType(Short)
        '
        'DataColumn1202
        '
        Me.DataColumn1202.ColumnName = "HorsJeuA"
        Me.DataColumn1202.DataType = GetType(Short)
        '
        'DataColumn1203
        '
        Me.DataColumn1203.ColumnName = "LigneArriereB"
        Me.DataColumn1203.DataType = GetType(Short)
        '
        'DataColumn1204
        '
        Me.DataColumn1204.ColumnName = "HorsJeuB"
        Me.DataColumn1204.DataType = GetType(Short)
        '
        'DataColumn1205
        '
        Me.DataColumn1205.ColumnName = "OverlapCB"
        Me.DataColumn1205.DataType = GetType(Short)
        '
        'DataColumn1206
        '
        Me.DataColumn1206.ColumnName = "PlayerOrder"
        Me.DataColumn1206.DataType = GetType(Short)
        '
        'DataColumn1207
        '
        Me.DataColumn1207.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn1207.DataType = GetType(Short)
        '
        'DataColumn1208
        '
        Me.DataColumn1208.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn1208.DataType = GetType(Short)
        '
        'DataColumn1209
        '
        Me.DataColumn1209.ColumnName = "RelinkID"
        '
        'DataColumn1210
        '
        Me.DataColumn1210.ColumnName = "ActivCL"
        '
        'DataColumn1211
        '
        Me.DataColumn1211.ColumnName = "PlayerSupport"
        Me.DataColumn1211.DataType = GetType(Short)
        '
        'DataColumn1212
        '
        Me.DataColumn1212.ColumnName = "SupportRange"
        Me.DataColumn1212.DataType = GetType(Short)
        '
        'DataColumn1213
        '
        Me.DataColumn1213.ColumnName = "PositionSwitch"
        Me.DataColumn1213.DataType = GetType(Short)
        '
        'DataColumn1214
        '
        Me.DataColumn1214.ColumnName = "AttackingStyle"
        Me.DataColumn1214.DataType = GetType(Short)
        '
        'DataColumn1215
        '
        Me.DataColumn1215.ColumnName = "Pressing"
        Me.DataColumn1215.DataType = GetType(Short)
        '
        'DataColumn1216
        '
        Me.DataColumn1216.ColumnName = "DefensiveLine"
        Me.DataColumn1216.DataType = GetType(Short)
        '
        'DataColumn1217
        '
        Me.DataColumn1217.ColumnName = "Compactness"
        Me.DataColumn1217.DataType = GetType(Short)
        '
        'DataColumn1218
        '
        Me.DataColumn1218.ColumnName = "DefensiveStrategy"
        Me.DataColumn1218.DataType = GetType(Short)
        '
        'DataColumn1219
        '
        Me.DataColumn1219.ColumnName = "PlayerSupportPA"
        Me.DataColumn1219.DataType = GetType(Short)
        '
        'DataColumn1220
        '
        Me.DataColumn1220.ColumnName = "SupportRangePA"
        Me.DataColumn1220.DataType = GetType(Short)
        '
        'DataColumn1221
        '
        Me.DataColumn1221.ColumnName = "PositionSwitchPA"
        Me.DataColumn1221.DataType = GetType(Short)
        '
        'DataColumn1222
        '
        Me.DataColumn1222.ColumnName = "AttackingStylePA"
        Me.DataColumn1222.DataType = GetType(Short)
        '
        'DataColumn1223
        '
        Me.DataColumn1223.ColumnName = "PressingPA"
        Me.DataColumn1223.DataType = GetType(Short)
        '
        'DataColumn1224
        '
        Me.DataColumn1224.ColumnName = "DefensiveLinePA"
        Me.DataColumn1224.DataType = GetType(Short)
        '
        'DataColumn1225
        '
        Me.DataColumn1225.ColumnName = "CompactnessPA"
        Me.DataColumn1225.DataType = GetType(Short)
        '
        'DataColumn1226
        '
        Me.DataColumn1226.ColumnName = "DefensiveStrategyPA"
        Me.DataColumn1226.DataType = GetType(Short)
        '
        'DataColumn1227
        '
        Me.DataColumn1227.ColumnName = "PlayerSupportPB"
        Me.DataColumn1227.DataType = GetType(Short)
        '
        'DataColumn1228
        '
        Me.DataColumn1228.ColumnName = "SupportRangePB"
        Me.DataColumn1228.DataType = GetType(Short)
        '
        'DataColumn1229
        '
        Me.DataColumn1229.ColumnName = "PositionSwitchPB"
        Me.DataColumn1229.DataType = GetType(Short)
        '
        'DataColumn1230
        '
        Me.DataColumn1230.ColumnName = "AttackingStylePB"
        Me.DataColumn1230.DataType = GetType(Short)
        '
        'DataColumn1231
        '
        Me.DataColumn1231.ColumnName = "PressingPB"
        Me.DataColumn1231.DataType = GetType(Short)
        '
        'DataColumn1232
        '
        Me.DataColumn1232.ColumnName = "DefensiveLinePB"
        Me.DataColumn1232.DataType = GetType(Short)
        '
        'DataColumn1233
        '
        Me.DataColumn1233.ColumnName = "CompactnessPB"
        Me.DataColumn1233.DataType = GetType(Short)
        '
        'DataColumn1234
        '
        Me.DataColumn1234.ColumnName = "DefensiveStrategyPB"
        Me.DataColumn1234.DataType = GetType(Short)
        '
        'DataTable8
        '
        Me.DataTable8.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1235, Me.DataColumn1236, Me.DataColumn1237, Me.DataColumn1238})
        Me.DataTable8.TableName = "TableStades"
        '
        'DataColumn1235
        '
        Me.DataColumn1235.ColumnName = "Nom"
        '
        'DataColumn1236
        '
        Me.DataColumn1236.ColumnName = "ID"
        Me.DataColumn1236.DataType = GetType(Short)
        '
        'DataColumn1237
        '
        Me.DataColumn1237.ColumnName = "Construction"
        Me.DataColumn1237.DataType = GetType(UInteger)
        '
        'DataColumn1238
        '
        Me.DataColumn1238.ColumnName = "Seats"
        Me.DataColumn1238.DataType = GetType(UInteger)
        '
        'DataTable11
        '
        Me.DataTable11.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1239, Me.DataColumn1240})
        Me.DataTable11.TableName = "TableLigues"
        '
        'DataColumn1239
        '
        Me.DataColumn1239.ColumnName = "Nom"
        '
        'DataColumn1240
        '
        Me.DataColumn1240.ColumnName = "Activation"
        Me.DataColumn1240.DataType = GetType(Boolean)
        '
        'Table_Players_2010
        '
        Me.Table_Players_2010.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1241, Me.DataColumn1242, Me.DataColumn1243, Me.DataColumn1244, Me.DataColumn1245, Me.DataColumn1246, Me.DataColumn1247, Me.DataColumn1248, Me.DataColumn1249, Me.DataColumn1250, Me.DataColumn1251, Me.DataColumn1252, Me.DataColumn1253, Me.DataColumn1254, Me.DataColumn1255, Me.DataColumn1256, Me.DataColumn1257, Me.DataColumn1258, Me.DataColumn1259, Me.DataColumn1260, Me.DataColumn1261, Me.DataColumn1262, Me.DataColumn1263, Me.DataColumn1264, Me.DataColumn1265, Me.DataColumn1266, Me.DataColumn1267, Me.DataColumn1268, Me.DataColumn1269, Me.DataColumn1270, Me.DataColumn1271, Me.DataColumn1272, Me.DataColumn1273, Me.DataColumn1274, Me.DataColumn1275, Me.DataColumn1276, Me.DataColumn1277, Me.DataColumn1278, Me.DataColumn1279, Me.DataColumn1280, Me.DataColumn1281, Me.DataColumn1282, Me.DataColumn1283, Me.DataColumn1284, Me.DataColumn1285, Me.DataColumn1286, Me.DataColumn1287, Me.DataColumn1288, Me.DataColumn1289, Me.DataColumn1290, Me.DataColumn1291, Me.DataColumn1292, Me.DataColumn1293, Me.DataColumn1294, Me.DataColumn1295, Me.DataColumn1296, Me.DataColumn1297, Me.DataColumn1298, Me.DataColumn1299, Me.DataColumn1300, Me.DataColumn1301, Me.DataColumn1302, Me.DataColumn1303, Me.DataColumn1304, Me.DataColumn1305, Me.DataColumn1306, Me.DataColumn1307, Me.DataColumn1308, Me.DataColumn1309, Me.DataColumn1310, Me.DataColumn1311, Me.DataColumn1312, Me.DataColumn1313, Me.DataColumn1314, Me.DataColumn1315, Me.DataColumn1316, Me.DataColumn1317, Me.DataColumn1318, Me.DataColumn1319, Me.DataColumn1320, Me.DataColumn1321, Me.DataColumn1322, Me.DataColumn1323, Me.DataColumn1324, Me.DataColumn1325, Me.DataColumn1326, Me.DataColumn1327, Me.DataColumn1328, Me.DataColumn1329, Me.DataColumn1330, Me.DataColumn1331, Me.DataColumn1332, Me.DataColumn1333, Me.DataColumn1334, Me.DataColumn1335, Me.DataColumn1336, Me.DataColumn1337, Me.DataColumn1338, Me.DataColumn1339, Me.DataColumn1340, Me.DataColumn1341, Me.DataColumn1342, Me.DataColumn1343, Me.DataColumn1344, Me.DataColumn1345, Me.DataColumn1346, Me.DataColumn1347, Me.DataColumn1348, Me.DataColumn1349, Me.DataColumn1350, Me.DataColumn1351, Me.DataColumn1352, Me.DataColumn1353, Me.DataColumn1354, Me.DataColumn1355, Me.DataColumn1356, Me.DataColumn1357, Me.DataColumn1358, Me.DataColumn1359, Me.DataColumn1360, Me.DataColumn1361, Me.DataColumn1362, Me.DataColumn1363, Me.DataColumn1364, Me.DataColumn1365, Me.DataColumn1366, Me.DataColumn1367, Me.DataColumn1368, Me.DataColumn1369, Me.DataColumn1370, Me.DataColumn1371, Me.DataColumn1372, Me.DataColumn1373, Me.DataColumn1374, Me.DataColumn1375, Me.DataColumn1376, Me.DataColumn1377, Me.DataColumn1378, Me.DataColumn1379, Me.DataColumn1380, Me.DataColumn1381, Me.DataColumn1382, Me.DataColumn1391, Me.DataColumn1394, Me.DataColumn1395, Me.DataColumn1396, Me.DataColumn1397, Me.DataColumn1398, Me.DataColumn1399, Me.DataColumn1400, Me.DataColumn1401, Me.DataColumn1402, Me.DataColumn1403, Me.DataColumn1404, Me.DataColumn1405, Me.DataColumn1406, Me.DataColumn1407, Me.DataColumn1408, Me.DataColumn1409, Me.DataColumn1410, Me.DataColumn1411, Me.DataColumn1412, Me.DataColumn1413, Me.DataColumn1414, Me.DataColumn1415, Me.DataColumn1418, Me.DataColumn1736, Me.DataColumn1738, Me.DataColumn652, Me.DataColumn653, Me.DataColumn654, Me.DataColumn655, Me.DataColumn656, Me.DataColumn657, Me.DataColumn658, Me.DataColumn659, Me.DataColumn660, Me.DataColumn661, Me.DataColumn662, Me.DataColumn663, Me.DataColumn664, Me.DataColumn665, Me.DataColumn666, Me.DataColumn667, Me.DataColumn668, Me.DataColumn669, Me.DataColumn670, Me.DataColumn671, Me.DataColumn672, Me.DataColumn673, Me.DataColumn674, Me.DataColumn675, Me.DataColumn676, Me.DataColumn677, Me.DataColumn678, Me.DataColumn679, Me.DataColumn680, Me.DataColumn681, Me.DataColumn682, Me.DataColumn683, Me.DataColumn684, Me.DataColumn685, Me.DataColumn686, Me.DataColumn687, Me.DataColumn688, Me.DataColumn689, Me.DataColumn690, Me.DataColumn691, Me.DataColumn692, Me.DataColumn693, Me.DataColumn694, Me.DataColumn695, Me.DataColumn696, Me.DataColumn697, Me.DataColumn698, Me.DataColumn699, Me.DataColumn700, Me.DataColumn701, Me.DataColumn702, Me.DataColumn703, Me.DataColumn704, Me.DataColumn705, Me.DataColumn707, Me.DataColumn708, Me.DataColumn715, Me.DataColumn716, Me.DataColumn717, Me.DataColumn718, Me.DataColumn719, Me.DataColumn720, Me.DataColumn706, Me.DataColumn724, Me.DataColumn725})
        Me.Table_Players_2010.TableName = "Table_Players_2010"
        '
        'DataColumn1241
        '
        Me.DataColumn1241.ColumnName = "Index"
        Me.DataColumn1241.DataType = GetType(Integer)
        '
        'DataColumn1242
        '
        Me.DataColumn1242.ColumnName = "PlayerID"
        Me.DataColumn1242.DataType = GetType(Integer)
        '
        'DataColumn1243
        '
        Me.DataColumn1243.ColumnName = "Nom"
        '
        'DataColumn1244
        '
        Me.DataColumn1244.ColumnName = "NomDos"
        '
        'DataColumn1245
        '
        Me.DataColumn1245.ColumnName = "Commentaire"
        Me.DataColumn1245.DataType = GetType(UShort)
        '
        'DataColumn1246
        '
        Me.DataColumn1246.ColumnName = "EspacementLettre"
        Me.DataColumn1246.DataType = GetType(Integer)
        '
        'DataColumn1247
        '
        Me.DataColumn1247.ColumnName = "Nationalite"
        '
        'DataColumn1248
        '
        Me.DataColumn1248.ColumnName = "Age"
        Me.DataColumn1248.DataType = GetType(Integer)
        '
        'DataColumn1249
        '
        Me.DataColumn1249.ColumnName = "PiedFort"
        '
        'DataColumn1250
        '
        Me.DataColumn1250.ColumnName = "Taille"
        Me.DataColumn1250.DataType = GetType(Integer)
        '
        'DataColumn1251
        '
        Me.DataColumn1251.ColumnName = "Poids"
        Me.DataColumn1251.DataType = GetType(Integer)
        '
        'DataColumn1252
        '
        Me.DataColumn1252.ColumnName = "Typedeprogression"
        Me.DataColumn1252.DataType = GetType(Integer)
        '
        'DataColumn1253
        '
        Me.DataColumn1253.ColumnName = "MouvDribble"
        Me.DataColumn1253.DataType = GetType(Short)
        '
        'DataColumn1254
        '
        Me.DataColumn1254.ColumnName = "CoupFranc"
        Me.DataColumn1254.DataType = GetType(Short)
        '
        'DataColumn1255
        '
        Me.DataColumn1255.ColumnName = "Degagement"
        Me.DataColumn1255.DataType = GetType(Short)
        '
        'DataColumn1256
        '
        Me.DataColumn1256.ColumnName = "TirauBut"
        Me.DataColumn1256.DataType = GetType(Short)
        '
        'DataColumn1257
        '
        Me.DataColumn1257.ColumnName = "DanseapresBut1"
        Me.DataColumn1257.DataType = GetType(Short)
        '
        'DataColumn1258
        '
        Me.DataColumn1258.ColumnName = "DanseapresBut2"
        Me.DataColumn1258.DataType = GetType(Short)
        '
        'DataColumn1259
        '
        Me.DataColumn1259.ColumnName = "Coteprefere"
        '
        'DataColumn1260
        '
        Me.DataColumn1260.ColumnName = "Positionenregistree"
        '
        'DataColumn1261
        '
        Me.DataColumn1261.ColumnName = "AV"
        Me.DataColumn1261.DataType = GetType(Boolean)
        '
        'DataColumn1262
        '
        Me.DataColumn1262.ColumnName = "SA"
        Me.DataColumn1262.DataType = GetType(Boolean)
        '
        'DataColumn1263
        '
        Me.DataColumn1263.ColumnName = "AI"
        Me.DataColumn1263.DataType = GetType(Boolean)
        '
        'DataColumn1264
        '
        Me.DataColumn1264.ColumnName = "MO"
        Me.DataColumn1264.DataType = GetType(Boolean)
        '
        'DataColumn1265
        '
        Me.DataColumn1265.ColumnName = "ML"
        Me.DataColumn1265.DataType = GetType(Boolean)
        '
        'DataColumn1266
        '
        Me.DataColumn1266.ColumnName = "MC"
        Me.DataColumn1266.DataType = GetType(Boolean)
        '
        'DataColumn1267
        '
        Me.DataColumn1267.ColumnName = "AL"
        Me.DataColumn1267.DataType = GetType(Boolean)
        '
        'DataColumn1268
        '
        Me.DataColumn1268.ColumnName = "MdF"
        Me.DataColumn1268.DataType = GetType(Boolean)
        '
        'DataColumn1269
        '
        Me.DataColumn1269.ColumnName = "AR"
        Me.DataColumn1269.DataType = GetType(Boolean)
        '
        'DataColumn1270
        '
        Me.DataColumn1270.ColumnName = "SAC"
        Me.DataColumn1270.DataType = GetType(Boolean)
        '
        'DataColumn1271
        '
        Me.DataColumn1271.ColumnName = "LAC"
        Me.DataColumn1271.DataType = GetType(Boolean)
        '
        'DataColumn1272
        '
        Me.DataColumn1272.ColumnName = "GB"
        Me.DataColumn1272.DataType = GetType(Boolean)
        '
        'DataColumn1273
        '
        Me.DataColumn1273.ColumnName = "Attaque"
        Me.DataColumn1273.DataType = GetType(Integer)
        '
        'DataColumn1274
        '
        Me.DataColumn1274.ColumnName = "Defense"
        Me.DataColumn1274.DataType = GetType(Integer)
        '
        'DataColumn1275
        '
        Me.DataColumn1275.ColumnName = "Equilibre"
        Me.DataColumn1275.DataType = GetType(Integer)
        '
        'DataColumn1276
        '
        Me.DataColumn1276.ColumnName = "ConditionPhysique"
        Me.DataColumn1276.DataType = GetType(Integer)
        '
        'DataColumn1277
        '
        Me.DataColumn1277.ColumnName = "Vitessemaximum"
        Me.DataColumn1277.DataType = GetType(Integer)
        '
        'DataColumn1278
        '
        Me.DataColumn1278.ColumnName = "Acceleration"
        Me.DataColumn1278.DataType = GetType(Integer)
        '
        'DataColumn1279
        '
        Me.DataColumn1279.ColumnName = "Reaction"
        Me.DataColumn1279.DataType = GetType(Integer)
        '
        'DataColumn1280
        '
        Me.DataColumn1280.ColumnName = "Agilite"
        Me.DataColumn1280.DataType = GetType(Integer)
        '
        'DataColumn1281
        '
        Me.DataColumn1281.ColumnName = "PrDribble"
        Me.DataColumn1281.DataType = GetType(Integer)
        '
        'DataColumn1282
        '
        Me.DataColumn1282.ColumnName = "VtDribble"
        Me.DataColumn1282.DataType = GetType(Integer)
        '
        'DataColumn1283
        '
        Me.DataColumn1283.ColumnName = "PrPasseCourte"
        Me.DataColumn1283.DataType = GetType(Integer)
        '
        'DataColumn1284
        '
        Me.DataColumn1284.ColumnName = "VtPasseCourte"
        Me.DataColumn1284.DataType = GetType(Integer)
        '
        'DataColumn1285
        '
        Me.DataColumn1285.ColumnName = "PrPasseLongue"
        Me.DataColumn1285.DataType = GetType(Integer)
        '
        'DataColumn1286
        '
        Me.DataColumn1286.ColumnName = "VtPasseLongue"
        Me.DataColumn1286.DataType = GetType(Integer)
        '
        'DataColumn1287
        '
        Me.DataColumn1287.ColumnName = "PrecisionTir"
        Me.DataColumn1287.DataType = GetType(Integer)
        '
        'DataColumn1288
        '
        Me.DataColumn1288.ColumnName = "PuissanceTir"
        Me.DataColumn1288.DataType = GetType(Integer)
        '
        'DataColumn1289
        '
        Me.DataColumn1289.ColumnName = "TechniqueTir"
        Me.DataColumn1289.DataType = GetType(Integer)
        '
        'DataColumn1290
        '
        Me.DataColumn1290.ColumnName = "PrecisionCF"
        Me.DataColumn1290.DataType = GetType(Integer)
        '
        'DataColumn1291
        '
        Me.DataColumn1291.ColumnName = "Effet"
        Me.DataColumn1291.DataType = GetType(Integer)
        '
        'DataColumn1292
        '
        Me.DataColumn1292.ColumnName = "Tete"
        Me.DataColumn1292.DataType = GetType(Integer)
        '
        'DataColumn1293
        '
        Me.DataColumn1293.ColumnName = "Detente"
        Me.DataColumn1293.DataType = GetType(Integer)
        '
        'DataColumn1294
        '
        Me.DataColumn1294.ColumnName = "Technique"
        Me.DataColumn1294.DataType = GetType(Integer)
        '
        'DataColumn1295
        '
        Me.DataColumn1295.ColumnName = "Agressivite"
        Me.DataColumn1295.DataType = GetType(Integer)
        '
        'DataColumn1296
        '
        Me.DataColumn1296.ColumnName = "Mental"
        Me.DataColumn1296.DataType = GetType(Integer)
        '
        'DataColumn1297
        '
        Me.DataColumn1297.ColumnName = "TechniqueGardien"
        Me.DataColumn1297.DataType = GetType(Integer)
        '
        'DataColumn1298
        '
        Me.DataColumn1298.ColumnName = "Jeud'Equipe"
        Me.DataColumn1298.DataType = GetType(Integer)
        '
        'DataColumn1299
        '
        Me.DataColumn1299.ColumnName = "Endurance"
        Me.DataColumn1299.DataType = GetType(Integer)
        '
        'DataColumn1300
        '
        Me.DataColumn1300.ColumnName = "PrPiedFaible"
        Me.DataColumn1300.DataType = GetType(Integer)
        '
        'DataColumn1301
        '
        Me.DataColumn1301.ColumnName = "FrPiedFaible"
        Me.DataColumn1301.DataType = GetType(Integer)
        '
        'DataColumn1302
        '
        Me.DataColumn1302.ColumnName = "FrequenceBlessure"
        '
        'DataColumn1303
        '
        Me.DataColumn1303.ColumnName = "Dribble"
        Me.DataColumn1303.DataType = GetType(Boolean)
        '
        'DataColumn1304
        '
        Me.DataColumn1304.ColumnName = "Garderleballonendribble"
        Me.DataColumn1304.DataType = GetType(Boolean)
        '
        'DataColumn1305
        '
        Me.DataColumn1305.ColumnName = "Placement"
        Me.DataColumn1305.DataType = GetType(Boolean)
        '
        'DataColumn1306
        '
        Me.DataColumn1306.ColumnName = "Reflexe"
        Me.DataColumn1306.DataType = GetType(Boolean)
        '
        'DataColumn1307
        '
        Me.DataColumn1307.ColumnName = "Leader"
        Me.DataColumn1307.DataType = GetType(Boolean)
        '
        'DataColumn1308
        '
        Me.DataColumn1308.ColumnName = "Passeur"
        Me.DataColumn1308.DataType = GetType(Boolean)
        '
        'DataColumn1309
        '
        Me.DataColumn1309.ColumnName = "Buteur"
        Me.DataColumn1309.DataType = GetType(Boolean)
        '
        'DataColumn1310
        '
        Me.DataColumn1310.ColumnName = "Buteur1contre1"
        Me.DataColumn1310.DataType = GetType(Boolean)
        '
        'DataColumn1311
        '
        Me.DataColumn1311.ColumnName = "JoueurdePointe"
        Me.DataColumn1311.DataType = GetType(Boolean)
        '
        'DataColumn1312
        '
        Me.DataColumn1312.ColumnName = "Lignes"
        Me.DataColumn1312.DataType = GetType(Boolean)
        '
        'DataColumn1313
        '
        Me.DataColumn1313.ColumnName = "Tiraucentre"
        Me.DataColumn1313.DataType = GetType(Boolean)
        '
        'DataColumn1314
        '
        Me.DataColumn1314.ColumnName = "Cote"
        Me.DataColumn1314.DataType = GetType(Boolean)
        '
        'DataColumn1315
        '
        Me.DataColumn1315.ColumnName = "Centre"
        Me.DataColumn1315.DataType = GetType(Boolean)
        '
        'DataColumn1316
        '
        Me.DataColumn1316.ColumnName = "Penalty"
        Me.DataColumn1316.DataType = GetType(Boolean)
        '
        'DataColumn1317
        '
        Me.DataColumn1317.ColumnName = "PassesansControle"
        Me.DataColumn1317.DataType = GetType(Boolean)
        '
        'DataColumn1318
        '
        Me.DataColumn1318.ColumnName = "Exterieur"
        Me.DataColumn1318.DataType = GetType(Boolean)
        '
        'DataColumn1319
        '
        Me.DataColumn1319.ColumnName = "Marquage"
        Me.DataColumn1319.DataType = GetType(Boolean)
        '
        'DataColumn1320
        '
        Me.DataColumn1320.ColumnName = "TacleGlisse"
        Me.DataColumn1320.DataType = GetType(Boolean)
        '
        'DataColumn1321
        '
        Me.DataColumn1321.ColumnName = "Couverture"
        Me.DataColumn1321.DataType = GetType(Boolean)
        '
        'DataColumn1322
        '
        Me.DataColumn1322.ColumnName = "DefenseenLigne"
        Me.DataColumn1322.DataType = GetType(Boolean)
        '
        'DataColumn1323
        '
        Me.DataColumn1323.ColumnName = "GardiensurPenalty"
        Me.DataColumn1323.DataType = GetType(Boolean)
        '
        'DataColumn1324
        '
        Me.DataColumn1324.ColumnName = "Gardien1contre1"
        Me.DataColumn1324.DataType = GetType(Boolean)
        '
        'DataColumn1325
        '
        Me.DataColumn1325.ColumnName = "ToucheLongue"
        Me.DataColumn1325.DataType = GetType(Boolean)
        '
        'DataColumn1326
        '
        Me.DataColumn1326.ColumnName = "SelNat"
        Me.DataColumn1326.DataType = GetType(Integer)
        '
        'DataColumn1327
        '
        Me.DataColumn1327.ColumnName = "Team"
        Me.DataColumn1327.DataType = GetType(Integer)
        '
        'DataColumn1328
        '
        Me.DataColumn1328.ColumnName = "Other"
        Me.DataColumn1328.DataType = GetType(Integer)
        '
        'DataColumn1329
        '
        Me.DataColumn1329.ColumnName = "Classic"
        Me.DataColumn1329.DataType = GetType(Integer)
        '
        'DataColumn1330
        '
        Me.DataColumn1330.ColumnName = "NumeroSelNat"
        '
        'DataColumn1331
        '
        Me.DataColumn1331.ColumnName = "NumeroClub"
        '
        'DataColumn1332
        '
        Me.DataColumn1332.ColumnName = "NumeroClassic"
        '
        'DataColumn1333
        '
        Me.DataColumn1333.ColumnName = "Boots"
        Me.DataColumn1333.DataType = GetType(UShort)
        '
        'DataColumn1334
        '
        Me.DataColumn1334.ColumnName = "Gloves"
        Me.DataColumn1334.DataType = GetType(Boolean)
        '
        'DataColumn1335
        '
        Me.DataColumn1335.ColumnName = "FaceSlot"
        Me.DataColumn1335.DataType = GetType(Short)
        '
        'DataColumn1336
        '
        Me.DataColumn1336.ColumnName = "HairSlot"
        Me.DataColumn1336.DataType = GetType(Short)
        '
        'DataColumn1337
        '
        Me.DataColumn1337.ColumnName = "Activation"
        '
        'DataColumn1338
        '
        Me.DataColumn1338.ColumnName = "LinkingFace"
        Me.DataColumn1338.DataType = GetType(Boolean)
        '
        'DataColumn1339
        '
        Me.DataColumn1339.ColumnName = "LinkingHair"
        Me.DataColumn1339.DataType = GetType(Boolean)
        '
        'DataColumn1340
        '
        Me.DataColumn1340.ColumnName = "FaceMode"
        '
        'DataColumn1341
        '
        Me.DataColumn1341.ColumnName = "CRonaldoDribble"
        Me.DataColumn1341.DataType = GetType(Boolean)
        '
        'DataColumn1342
        '
        Me.DataColumn1342.ColumnName = "FlipFlapDribble"
        Me.DataColumn1342.DataType = GetType(Boolean)
        '
        'DataColumn1343
        '
        Me.DataColumn1343.ColumnName = "PlayerType"
        '
        'DataColumn1344
        '
        Me.DataColumn1344.ColumnName = "FBR"
        Me.DataColumn1344.DataType = GetType(Boolean)
        '
        'DataColumn1345
        '
        Me.DataColumn1345.ColumnName = "CFBR"
        Me.DataColumn1345.DataType = GetType(Integer)
        '
        'DataColumn1346
        '
        Me.DataColumn1346.ColumnName = "FBL"
        Me.DataColumn1346.DataType = GetType(Boolean)
        '
        'DataColumn1347
        '
        Me.DataColumn1347.ColumnName = "CFBL"
        Me.DataColumn1347.DataType = GetType(Integer)
        '
        'DataColumn1348
        '
        Me.DataColumn1348.ColumnName = "WBR"
        Me.DataColumn1348.DataType = GetType(Boolean)
        '
        'DataColumn1349
        '
        Me.DataColumn1349.ColumnName = "CWBR"
        Me.DataColumn1349.DataType = GetType(Integer)
        '
        'DataColumn1350
        '
        Me.DataColumn1350.ColumnName = "WBL"
        Me.DataColumn1350.DataType = GetType(Boolean)
        '
        'DataColumn1351
        '
        Me.DataColumn1351.ColumnName = "CWBL"
        Me.DataColumn1351.DataType = GetType(Integer)
        '
        'DataColumn1352
        '
        Me.DataColumn1352.ColumnName = "UnderShort"
        Me.DataColumn1352.DataType = GetType(Boolean)
        '
        'DataColumn1353
        '
        Me.DataColumn1353.ColumnName = "ColorUnderShort"
        Me.DataColumn1353.DataType = GetType(Integer)
        '
        'DataColumn1354
        '
        Me.DataColumn1354.ColumnName = "Tape"
        Me.DataColumn1354.DataType = GetType(Boolean)
        '
        'DataColumn1355
        '
        Me.DataColumn1355.ColumnName = "UniformSocks"
        Me.DataColumn1355.DataType = GetType(Integer)
        '
        'DataColumn1356
        '
        Me.DataColumn1356.ColumnName = "UniformSleeves"
        Me.DataColumn1356.DataType = GetType(Integer)
        '
        'DataColumn1357
        '
        Me.DataColumn1357.ColumnName = "NeckLength"
        Me.DataColumn1357.DataType = GetType(Integer)
        '
        'DataColumn1358
        '
        Me.DataColumn1358.ColumnName = "NeckWidth"
        Me.DataColumn1358.DataType = GetType(Integer)
        '
        'DataColumn1359
        '
        Me.DataColumn1359.ColumnName = "ShoulderHeight"
        Me.DataColumn1359.DataType = GetType(Integer)
        '
        'DataColumn1360
        '
        Me.DataColumn1360.ColumnName = "ShoulderWidth"
        Me.DataColumn1360.DataType = GetType(Integer)
        '
        'DataColumn1361
        '
        Me.DataColumn1361.ColumnName = "Chest"
        Me.DataColumn1361.DataType = GetType(Integer)
        '
        'DataColumn1362
        '
        Me.DataColumn1362.ColumnName = "Waist"
        Me.DataColumn1362.DataType = GetType(Integer)
        '
        'DataColumn1363
        '
        Me.DataColumn1363.ColumnName = "Arm"
        Me.DataColumn1363.DataType = GetType(Integer)
        '
        'DataColumn1364
        '
        Me.DataColumn1364.ColumnName = "LegCirc"
        Me.DataColumn1364.DataType = GetType(Integer)
        '
        'DataColumn1365
        '
        Me.DataColumn1365.ColumnName = "Calf"
        Me.DataColumn1365.DataType = GetType(Integer)
        '
        'DataColumn1366
        '
        Me.DataColumn1366.ColumnName = "LegLength"
        Me.DataColumn1366.DataType = GetType(Integer)
        '
        'DataColumn1367
        '
        Me.DataColumn1367.ColumnName = "HeadLength"
        Me.DataColumn1367.DataType = GetType(Integer)
        '
        'DataColumn1368
        '
        Me.DataColumn1368.ColumnName = "HeadWidth"
        Me.DataColumn1368.DataType = GetType(Integer)
        '
        'DataColumn1369
        '
        Me.DataColumn1369.ColumnName = "HeadDepth"
        Me.DataColumn1369.DataType = GetType(Integer)
        '
        'DataColumn1370
        '
        Me.DataColumn1370.ColumnName = "SkinColor"
        Me.DataColumn1370.DataType = GetType(Integer)
        '
        'DataColumn1371
        '
        Me.DataColumn1371.ColumnName = "SkinTexture"
        Me.DataColumn1371.DataType = GetType(Integer)
        '
        'DataColumn1372
        '
        Me.DataColumn1372.ColumnName = "FaceKitserver"
        '
        'DataColumn1373
        '
        Me.DataColumn1373.ColumnName = "HairKitserver"
        '
        'DataColumn1374
        '
        Me.DataColumn1374.ColumnName = "BootKitserver"
        '
        'DataColumn1375
        '
        Me.DataColumn1375.ColumnName = "ActiveCallname"
        Me.DataColumn1375.DataType = GetType(Boolean)
        '
        'DataColumn1376
        '
        Me.DataColumn1376.ColumnName = "Reputation"
        Me.DataColumn1376.DataType = GetType(Short)
        '
        'DataColumn1377
        '
        Me.DataColumn1377.ColumnName = "ChipBall"
        Me.DataColumn1377.DataType = GetType(Boolean)
        '
        'DataColumn1378
        '
        Me.DataColumn1378.ColumnName = "SpecialStepOver"
        Me.DataColumn1378.DataType = GetType(Boolean)
        '
        'DataColumn1379
        '
        Me.DataColumn1379.ColumnName = "CruyffTurn"
        Me.DataColumn1379.DataType = GetType(Boolean)
        '
        'DataColumn1380
        '
        Me.DataColumn1380.ColumnName = "OneFootedRoulette"
        Me.DataColumn1380.DataType = GetType(Boolean)
        '
        'DataColumn1381
        '
        Me.DataColumn1381.ColumnName = "ClassicalRoulette"
        Me.DataColumn1381.DataType = GetType(Boolean)
        '
        'DataColumn1382
        '
        Me.DataColumn1382.ColumnName = "SpecialCurling"
        Me.DataColumn1382.DataType = GetType(Boolean)
        '
        'DataColumn1391
        '
        Me.DataColumn1391.Caption = "C01_Att"
        Me.DataColumn1391.ColumnName = "Attack_Level"
        Me.DataColumn1391.DataType = GetType(Boolean)
        '
        'DataColumn1394
        '
        Me.DataColumn1394.ColumnName = "S21"
        Me.DataColumn1394.DataType = GetType(Boolean)
        '
        'DataColumn1395
        '
        Me.DataColumn1395.ColumnName = "P01"
        Me.DataColumn1395.DataType = GetType(Boolean)
        '
        'DataColumn1396
        '
        Me.DataColumn1396.ColumnName = "P02"
        Me.DataColumn1396.DataType = GetType(Boolean)
        '
        'DataColumn1397
        '
        Me.DataColumn1397.ColumnName = "P03"
        Me.DataColumn1397.DataType = GetType(Boolean)
        '
        'DataColumn1398
        '
        Me.DataColumn1398.ColumnName = "P04"
        Me.DataColumn1398.DataType = GetType(Boolean)
        '
        'DataColumn1399
        '
        Me.DataColumn1399.ColumnName = "P05"
        Me.DataColumn1399.DataType = GetType(Boolean)
        '
        'DataColumn1400
        '
        Me.DataColumn1400.ColumnName = "P06"
        Me.DataColumn1400.DataType = GetType(Boolean)
        '
        'DataColumn1401
        '
        Me.DataColumn1401.ColumnName = "P07"
        Me.DataColumn1401.DataType = GetType(Boolean)
        '
        'DataColumn1402
        '
        Me.DataColumn1402.ColumnName = "P08"
        Me.DataColumn1402.DataType = GetType(Boolean)
        '
        'DataColumn1403
        '
        Me.DataColumn1403.ColumnName = "P09"
        Me.DataColumn1403.DataType = GetType(Boolean)
        '
        'DataColumn1404
        '
        Me.DataColumn1404.ColumnName = "P10"
        Me.DataColumn1404.DataType = GetType(Boolean)
        '
        'DataColumn1405
        '
        Me.DataColumn1405.ColumnName = "P11"
        Me.DataColumn1405.DataType = GetType(Boolean)
        '
        'DataColumn1406
        '
        Me.DataColumn1406.ColumnName = "P12"
        Me.DataColumn1406.DataType = GetType(Boolean)
        '
        'DataColumn1407
        '
        Me.DataColumn1407.ColumnName = "P13"
        Me.DataColumn1407.DataType = GetType(Boolean)
        '
        'DataColumn1408
        '
        Me.DataColumn1408.ColumnName = "P14"
        Me.DataColumn1408.DataType = GetType(Boolean)
        '
        'DataColumn1409
        '
        Me.DataColumn1409.ColumnName = "P15"
        Me.DataColumn1409.DataType = GetType(Boolean)
        '
        'DataColumn1410
        '
        Me.DataColumn1410.ColumnName = "P16"
        Me.DataColumn1410.DataType = GetType(Boolean)
        '
        'DataColumn1411
        '
        Me.DataColumn1411.ColumnName = "P17"
        Me.DataColumn1411.DataType = GetType(Boolean)
        '
        'DataColumn1412
        '
        Me.DataColumn1412.ColumnName = "P18"
        Me.DataColumn1412.DataType = GetType(Boolean)
        '
        'DataColumn1413
        '
        Me.DataColumn1413.ColumnName = "P19"
        Me.DataColumn1413.DataType = GetType(Boolean)
        '
        'DataColumn1414
        '
        Me.DataColumn1414.ColumnName = "P20"
        Me.DataColumn1414.DataType = GetType(Boolean)
        '
        'DataColumn1415
        '
        Me.DataColumn1415.ColumnName = "P21"
        Me.DataColumn1415.DataType = GetType(Boolean)
        '
        'DataColumn1418
        '
        Me.DataColumn1418.ColumnName = "Untucked"
        Me.DataColumn1418.DataType = GetType(Boolean)
        '
        'DataColumn1736
        '
        Me.DataColumn1736.ColumnName = "Tight_kit"
        Me.DataColumn1736.DataType = GetType(Boolean)
        '
        'DataColumn1738
        '
        Me.DataColumn1738.ColumnName = "Numero_Other"
        '
        'DataColumn652
        '
        Me.DataColumn652.ColumnName = "Wrinkles"
        Me.DataColumn652.DataType = GetType(Short)
        '
        'DataColumn653
        '
        Me.DataColumn653.ColumnName = "Profile_Jawbone_Shape"
        Me.DataColumn653.DataType = GetType(Short)
        '
        'DataColumn654
        '
        Me.DataColumn654.ColumnName = "Profile_Cheek_Shape"
        Me.DataColumn654.DataType = GetType(Short)
        '
        'DataColumn655
        '
        Me.DataColumn655.ColumnName = "Cheekbone_Size"
        Me.DataColumn655.DataType = GetType(Short)
        '
        'DataColumn656
        '
        Me.DataColumn656.ColumnName = "Face_Size"
        Me.DataColumn656.DataType = GetType(Short)
        '
        'DataColumn657
        '
        Me.DataColumn657.ColumnName = "Face_Position"
        Me.DataColumn657.DataType = GetType(Short)
        '
        'DataColumn658
        '
        Me.DataColumn658.ColumnName = "Brows"
        Me.DataColumn658.DataType = GetType(Short)
        '
        'DataColumn659
        '
        Me.DataColumn659.ColumnName = "Brows_Angle"
        Me.DataColumn659.DataType = GetType(Short)
        '
        'DataColumn660
        '
        Me.DataColumn660.ColumnName = "Brows_Height"
        Me.DataColumn660.DataType = GetType(Short)
        '
        'DataColumn661
        '
        Me.DataColumn661.ColumnName = "Eyebrow_Spacing"
        Me.DataColumn661.DataType = GetType(Short)
        '
        'DataColumn662
        '
        Me.DataColumn662.ColumnName = "Eyebrow_Lenght"
        Me.DataColumn662.DataType = GetType(Short)
        '
        'DataColumn663
        '
        Me.DataColumn663.ColumnName = "Brows_Depth_Between"
        Me.DataColumn663.DataType = GetType(Short)
        '
        'DataColumn664
        '
        Me.DataColumn664.ColumnName = "Eyes"
        Me.DataColumn664.DataType = GetType(Short)
        '
        'DataColumn665
        '
        Me.DataColumn665.ColumnName = "Bottom_Eyelid"
        Me.DataColumn665.DataType = GetType(Short)
        '
        'DataColumn666
        '
        Me.DataColumn666.ColumnName = "Eyelid_Shape"
        Me.DataColumn666.DataType = GetType(Short)
        '
        'DataColumn667
        '
        Me.DataColumn667.ColumnName = "Eye_Corner_Height"
        Me.DataColumn667.DataType = GetType(Short)
        '
        'DataColumn668
        '
        Me.DataColumn668.ColumnName = "Eye_Size_Lenght"
        Me.DataColumn668.DataType = GetType(Short)
        '
        'DataColumn669
        '
        Me.DataColumn669.ColumnName = "Eye_Size_Width"
        Me.DataColumn669.DataType = GetType(Short)
        '
        'DataColumn670
        '
        Me.DataColumn670.ColumnName = "Eye_Position_Height"
        Me.DataColumn670.DataType = GetType(Short)
        '
        'DataColumn671
        '
        Me.DataColumn671.ColumnName = "Eye_Position_Distance"
        Me.DataColumn671.DataType = GetType(Short)
        '
        'DataColumn672
        '
        Me.DataColumn672.ColumnName = "Eyes_Angle"
        Me.DataColumn672.DataType = GetType(Short)
        '
        'DataColumn673
        '
        Me.DataColumn673.ColumnName = "Eyes_Depth"
        Me.DataColumn673.DataType = GetType(Short)
        '
        'DataColumn674
        '
        Me.DataColumn674.ColumnName = "Pupil_Size"
        Me.DataColumn674.DataType = GetType(Short)
        '
        'DataColumn675
        '
        Me.DataColumn675.ColumnName = "Pupil_Height"
        '
        'DataColumn676
        '
        Me.DataColumn676.ColumnName = "Eye_Colour1"
        Me.DataColumn676.DataType = GetType(Short)
        '
        'DataColumn677
        '
        Me.DataColumn677.ColumnName = "Eye_Colour2"
        Me.DataColumn677.DataType = GetType(Short)
        '
        'DataColumn678
        '
        Me.DataColumn678.ColumnName = "Ears_Shape_Vertical"
        Me.DataColumn678.DataType = GetType(Short)
        '
        'DataColumn679
        '
        Me.DataColumn679.ColumnName = "Ears_Shape_Horizontal"
        Me.DataColumn679.DataType = GetType(Short)
        '
        'DataColumn680
        '
        Me.DataColumn680.ColumnName = "Ears_Size_Lenght"
        Me.DataColumn680.DataType = GetType(Short)
        '
        'DataColumn681
        '
        Me.DataColumn681.ColumnName = "Ears_Size_Width"
        Me.DataColumn681.DataType = GetType(Short)
        '
        'DataColumn682
        '
        Me.DataColumn682.ColumnName = "Nose_Depth_Size1"
        Me.DataColumn682.DataType = GetType(Short)
        '
        'DataColumn683
        '
        Me.DataColumn683.ColumnName = "Nose_Depth_Size2"
        Me.DataColumn683.DataType = GetType(Short)
        '
        'DataColumn684
        '
        Me.DataColumn684.ColumnName = "Nose_Base_Width"
        Me.DataColumn684.DataType = GetType(Short)
        '
        'DataColumn685
        '
        Me.DataColumn685.ColumnName = "Nose_Lenght"
        Me.DataColumn685.DataType = GetType(Short)
        '
        'DataColumn686
        '
        Me.DataColumn686.ColumnName = "Nose_Width"
        Me.DataColumn686.DataType = GetType(Short)
        '
        'DataColumn687
        '
        Me.DataColumn687.ColumnName = "Nose_Tip_Angle"
        Me.DataColumn687.DataType = GetType(Short)
        '
        'DataColumn688
        '
        Me.DataColumn688.ColumnName = "Nostril_Shape_Angle"
        Me.DataColumn688.DataType = GetType(Short)
        '
        'DataColumn689
        '
        Me.DataColumn689.ColumnName = "Nostril_Shape_Thickness"
        Me.DataColumn689.DataType = GetType(Short)
        '
        'DataColumn690
        '
        Me.DataColumn690.ColumnName = "Nostril_Size"
        Me.DataColumn690.DataType = GetType(Short)
        '
        'DataColumn691
        '
        Me.DataColumn691.ColumnName = "Mouth_Type"
        Me.DataColumn691.DataType = GetType(Short)
        '
        'DataColumn692
        '
        Me.DataColumn692.ColumnName = "Mouth_Width"
        Me.DataColumn692.DataType = GetType(Short)
        '
        'DataColumn693
        '
        Me.DataColumn693.ColumnName = "Mouth_Position"
        Me.DataColumn693.DataType = GetType(Short)
        '
        'DataColumn694
        '
        Me.DataColumn694.ColumnName = "Mouth_Depth_Lip_Protusion"
        Me.DataColumn694.DataType = GetType(Short)
        '
        'DataColumn695
        '
        Me.DataColumn695.ColumnName = "Mouth_Depth"
        Me.DataColumn695.DataType = GetType(Short)
        '
        'DataColumn696
        '
        Me.DataColumn696.ColumnName = "Mouth_Upper_Lip_Shape"
        Me.DataColumn696.DataType = GetType(Short)
        '
        'DataColumn697
        '
        Me.DataColumn697.ColumnName = "Mouth_Lower_Lip_Shape"
        Me.DataColumn697.DataType = GetType(Short)
        '
        'DataColumn698
        '
        Me.DataColumn698.ColumnName = "Mouth_Upper_Lip_Thickness"
        Me.DataColumn698.DataType = GetType(Short)
        '
        'DataColumn699
        '
        Me.DataColumn699.ColumnName = "Mouth_Lower_Lip_Thickness"
        Me.DataColumn699.DataType = GetType(Short)
        '
        'DataColumn700
        '
        Me.DataColumn700.ColumnName = "Mouth_Corner_Position"
        Me.DataColumn700.DataType = GetType(Short)
        '
        'DataColumn701
        '
        Me.DataColumn701.ColumnName = "Jaw_Lenght"
        Me.DataColumn701.DataType = GetType(Short)
        '
        'DataColumn702
        '
        Me.DataColumn702.ColumnName = "Jaw_Width"
        Me.DataColumn702.DataType = GetType(Short)
        '
        'DataColumn703
        '
        Me.DataColumn703.ColumnName = "Jaw_Depth"
        Me.DataColumn703.DataType = GetType(Short)
        '
        'DataColumn704
        '
        Me.DataColumn704.ColumnName = "Beard"
        Me.DataColumn704.DataType = GetType(Short)
        '
        'DataColumn705
        '
        Me.DataColumn705.ColumnName = "Beard_Darkness"
        Me.DataColumn705.DataType = GetType(Short)
        '
        'DataColumn707
        '
        Me.DataColumn707.ColumnName = "HairMode"
        '
        'DataColumn708
        '
        Me.DataColumn708.ColumnName = "B_217"
        '
        'DataColumn715
        '
        Me.DataColumn715.ColumnName = "Hair_Color1_R"
        Me.DataColumn715.DataType = GetType(UShort)
        '
        'DataColumn716
        '
        Me.DataColumn716.ColumnName = "Hair_Color2_G"
        Me.DataColumn716.DataType = GetType(UShort)
        '
        'DataColumn717
        '
        Me.DataColumn717.ColumnName = "Hair_Color3_B"
        Me.DataColumn717.DataType = GetType(UShort)
        '
        'DataColumn718
        '
        Me.DataColumn718.ColumnName = "Accessory_Hair_Color1_R"
        Me.DataColumn718.DataType = GetType(UShort)
        '
        'DataColumn719
        '
        Me.DataColumn719.ColumnName = "Accessory_Hair_Color2_G"
        Me.DataColumn719.DataType = GetType(UShort)
        '
        'DataColumn720
        '
        Me.DataColumn720.ColumnName = "Accessory_Hair_Color3_B"
        Me.DataColumn720.DataType = GetType(UShort)
        '
        'DataColumn706
        '
        Me.DataColumn706.ColumnName = "Beard_Color1_R"
        Me.DataColumn706.DataType = GetType(UShort)
        '
        'DataColumn724
        '
        Me.DataColumn724.ColumnName = "Beard_Color2_G"
        Me.DataColumn724.DataType = GetType(UShort)
        '
        'DataColumn725
        '
        Me.DataColumn725.ColumnName = "Beard_Color3_B"
        Me.DataColumn725.DataType = GetType(UShort)
        '
        'Table_Teams_2010
        '
        Me.Table_Teams_2010.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1419, Me.DataColumn1420, Me.DataColumn1421, Me.DataColumn1422, Me.DataColumn1423, Me.DataColumn1424, Me.DataColumn1425, Me.DataColumn1426, Me.DataColumn1427, Me.DataColumn1428, Me.DataColumn1429, Me.DataColumn1430, Me.DataColumn1431, Me.DataColumn1432, Me.DataColumn1433, Me.DataColumn1434, Me.DataColumn1435, Me.DataColumn1436, Me.DataColumn1437, Me.DataColumn1438, Me.DataColumn1439, Me.DataColumn1440, Me.DataColumn1441, Me.DataColumn1442, Me.DataColumn1443, Me.DataColumn1444, Me.DataColumn1445, Me.DataColumn1446, Me.DataColumn1447, Me.DataColumn1448, Me.DataColumn1449, Me.DataColumn1450, Me.DataColumn1451, Me.DataColumn1452, Me.DataColumn1453, Me.DataColumn1454, Me.DataColumn1455, Me.DataColumn1456, Me.DataColumn1457, Me.DataColumn1458, Me.DataColumn1459, Me.DataColumn1460, Me.DataColumn1461, Me.DataColumn1462, Me.DataColumn1463, Me.DataColumn1464, Me.DataColumn1465, Me.DataColumn1466, Me.DataColumn1467, Me.DataColumn1468, Me.DataColumn1469, Me.DataColumn1470, Me.DataColumn1471, Me.DataColumn1472, Me.DataColumn1473, Me.DataColumn1474, Me.DataColumn1475, Me.DataColumn1476, Me.DataColumn1477, Me.DataColumn1478, Me.DataColumn1479, Me.DataColumn1480, Me.DataColumn1481, Me.DataColumn1482, Me.DataColumn1483, Me.DataColumn1484, Me.DataColumn1485, Me.DataColumn1486, Me.DataColumn1487, Me.DataColumn1488, Me.DataColumn1489, Me.DataColumn1490, Me.DataColumn1491, Me.DataColumn1492, Me.DataColumn1696, Me.DataColumn1697, Me.DataColumn1698, Me.DataColumn1699, Me.DataColumn1700, Me.DataColumn1701, Me.DataColumn1702, Me.DataColumn1703, Me.DataColumn1704, Me.DataColumn1705, Me.DataColumn2154})
        Me.Table_Teams_2010.TableName = "Table_Teams_2010"
        '
        'DataColumn1419
        '
        Me.DataColumn1419.ColumnName = "IDTeam"
        Me.DataColumn1419.DataType = GetType(Short)
        '
        'DataColumn1420
        '
        Me.DataColumn1420.ColumnName = "TeamName1"
        '
        'DataColumn1421
        '
        Me.DataColumn1421.ColumnName = "TeamName2"
        '
        'DataColumn1422
        '
        Me.DataColumn1422.ColumnName = "TeamAbrev"
        '
        'DataColumn1423
        '
        Me.DataColumn1423.ColumnName = "Stadium"
        Me.DataColumn1423.DataType = GetType(Integer)
        '
        'DataColumn1424
        '
        Me.DataColumn1424.ColumnName = "Chants"
        Me.DataColumn1424.DataType = GetType(Short)
        '
        'DataColumn1425
        '
        Me.DataColumn1425.ColumnName = "Flags"
        Me.DataColumn1425.DataType = GetType(Short)
        '
        'DataColumn1426
        '
        Me.DataColumn1426.ColumnName = "SlotFlag"
        Me.DataColumn1426.DataType = GetType(Short)
        '
        'DataColumn1427
        '
        Me.DataColumn1427.ColumnName = "ActivChant"
        Me.DataColumn1427.DataType = GetType(Boolean)
        '
        'DataColumn1428
        '
        Me.DataColumn1428.ColumnName = "Color1"
        '
        'DataColumn1429
        '
        Me.DataColumn1429.ColumnName = "Color2"
        '
        'DataColumn1430
        '
        Me.DataColumn1430.ColumnName = "Color3"
        '
        'DataColumn1431
        '
        Me.DataColumn1431.ColumnName = "ColorFlag"
        '
        'DataColumn1432
        '
        Me.DataColumn1432.ColumnName = "HomeStadium"
        '
        'DataColumn1433
        '
        Me.DataColumn1433.ColumnName = "Built"
        '
        'DataColumn1434
        '
        Me.DataColumn1434.ColumnName = "Capacity"
        '
        'DataColumn1435
        '
        Me.DataColumn1435.ColumnName = "City"
        '
        'DataColumn1436
        '
        Me.DataColumn1436.ColumnName = "HomeBall"
        '
        'DataColumn1437
        '
        Me.DataColumn1437.ColumnName = "GKHomeLoc"
        Me.DataColumn1437.DataType = GetType(Short)
        '
        'DataColumn1438
        '
        Me.DataColumn1438.ColumnName = "GKAwayLoc"
        Me.DataColumn1438.DataType = GetType(Short)
        '
        'DataColumn1439
        '
        Me.DataColumn1439.ColumnName = "PlHomeLoc"
        Me.DataColumn1439.DataType = GetType(Short)
        '
        'DataColumn1440
        '
        Me.DataColumn1440.ColumnName = "PlAwayLoc"
        Me.DataColumn1440.DataType = GetType(Short)
        '
        'DataColumn1441
        '
        Me.DataColumn1441.ColumnName = "ActivGKHome"
        Me.DataColumn1441.DataType = GetType(Short)
        '
        'DataColumn1442
        '
        Me.DataColumn1442.ColumnName = "ActivGKAway"
        Me.DataColumn1442.DataType = GetType(Short)
        '
        'DataColumn1443
        '
        Me.DataColumn1443.ColumnName = "ActivPlHOme"
        Me.DataColumn1443.DataType = GetType(Short)
        '
        'DataColumn1444
        '
        Me.DataColumn1444.ColumnName = "ActivPlAway"
        Me.DataColumn1444.DataType = GetType(Short)
        '
        'DataColumn1445
        '
        Me.DataColumn1445.ColumnName = "ID_Kits"
        Me.DataColumn1445.DataType = GetType(Short)
        '
        'DataColumn1446
        '
        Me.DataColumn1446.ColumnName = "ID_Rosters"
        Me.DataColumn1446.DataType = GetType(Short)
        '
        'DataColumn1447
        '
        Me.DataColumn1447.ColumnName = "ActivID1"
        Me.DataColumn1447.DataType = GetType(Short)
        '
        'DataColumn1448
        '
        Me.DataColumn1448.ColumnName = "ActivID22"
        Me.DataColumn1448.DataType = GetType(Short)
        '
        'DataColumn1449
        '
        Me.DataColumn1449.ColumnName = "IDLogo"
        Me.DataColumn1449.DataType = GetType(Integer)
        '
        'DataColumn1450
        '
        Me.DataColumn1450.ColumnName = "GKHome3DModel"
        Me.DataColumn1450.DataType = GetType(Short)
        '
        'DataColumn1451
        '
        Me.DataColumn1451.ColumnName = "GKHomeCollar"
        Me.DataColumn1451.DataType = GetType(Short)
        '
        'DataColumn1452
        '
        Me.DataColumn1452.ColumnName = "GKHomeFlag"
        Me.DataColumn1452.DataType = GetType(Short)
        '
        'DataColumn1453
        '
        Me.DataColumn1453.ColumnName = "GKHomeBackNameLoc"
        Me.DataColumn1453.DataType = GetType(Short)
        '
        'DataColumn1454
        '
        Me.DataColumn1454.ColumnName = "GKHomeNameShape"
        Me.DataColumn1454.DataType = GetType(Short)
        '
        'DataColumn1455
        '
        Me.DataColumn1455.ColumnName = "GKHomeShortNumPos"
        Me.DataColumn1455.DataType = GetType(Short)
        '
        'DataColumn1456
        '
        Me.DataColumn1456.ColumnName = "GKHomeFrontNumPos"
        Me.DataColumn1456.DataType = GetType(Short)
        '
        'DataColumn1457
        '
        Me.DataColumn1457.ColumnName = "GKHomeColor"
        '
        'DataColumn1458
        '
        Me.DataColumn1458.ColumnName = "PlHome3DModel"
        Me.DataColumn1458.DataType = GetType(Short)
        '
        'DataColumn1459
        '
        Me.DataColumn1459.Caption = "PlHomeCollar"
        Me.DataColumn1459.ColumnName = "PlHomeCollar"
        Me.DataColumn1459.DataType = GetType(Short)
        '
        'DataColumn1460
        '
        Me.DataColumn1460.ColumnName = "PlHomeFlag"
        Me.DataColumn1460.DataType = GetType(Short)
        '
        'DataColumn1461
        '
        Me.DataColumn1461.ColumnName = "PlHomeBackNameLoc"
        Me.DataColumn1461.DataType = GetType(Short)
        '
        'DataColumn1462
        '
        Me.DataColumn1462.ColumnName = "PlHomeNameShape"
        Me.DataColumn1462.DataType = GetType(Short)
        '
        'DataColumn1463
        '
        Me.DataColumn1463.ColumnName = "PlHomeShortNumPos"
        Me.DataColumn1463.DataType = GetType(Short)
        '
        'DataColumn1464
        '
        Me.DataColumn1464.ColumnName = "PlHomeFrontNumPos"
        Me.DataColumn1464.DataType = GetType(Short)
        '
        'DataColumn1465
        '
        Me.DataColumn1465.ColumnName = "PlHomeColor"
        '
        'DataColumn1466
        '
        Me.DataColumn1466.ColumnName = "GKAway3DModel"
        Me.DataColumn1466.DataType = GetType(Short)
        '
        'DataColumn1467
        '
        Me.DataColumn1467.ColumnName = "GKAwayCollar"
        Me.DataColumn1467.DataType = GetType(Short)
        '
        'DataColumn1468
        '
        Me.DataColumn1468.ColumnName = "GKAwayFlag"
        Me.DataColumn1468.DataType = GetType(Short)
        '
        'DataColumn1469
        '
        Me.DataColumn1469.ColumnName = "GKAwayBackNameLoc"
        Me.DataColumn1469.DataType = GetType(Short)
        '
        'DataColumn1470
        '
        Me.DataColumn1470.ColumnName = "GKAwayNameShape"
        Me.DataColumn1470.DataType = GetType(Short)
        '
        'DataColumn1471
        '
        Me.DataColumn1471.ColumnName = "GKAwayShortNumPos"
        Me.DataColumn1471.DataType = GetType(Short)
        '
        'DataColumn1472
        '
        Me.DataColumn1472.ColumnName = "GKAwayFrontNumPos"
        Me.DataColumn1472.DataType = GetType(Short)
        '
        'DataColumn1473
        '
        Me.DataColumn1473.ColumnName = "GKAwayColor"
        '
        'DataColumn1474
        '
        Me.DataColumn1474.ColumnName = "PlAway3DModel"
        Me.DataColumn1474.DataType = GetType(Short)
        '
        'DataColumn1475
        '
        Me.DataColumn1475.ColumnName = "PlAwayCollar"
        Me.DataColumn1475.DataType = GetType(Short)
        '
        'DataColumn1476
        '
        Me.DataColumn1476.ColumnName = "PlAwayFlag"
        Me.DataColumn1476.DataType = GetType(Short)
        '
        'DataColumn1477
        '
        Me.DataColumn1477.ColumnName = "PlAwayBackNameLoc"
        Me.DataColumn1477.DataType = GetType(Short)
        '
        'DataColumn1478
        '
        Me.DataColumn1478.ColumnName = "PlAwayNameShape"
        Me.DataColumn1478.DataType = GetType(Short)
        '
        'DataColumn1479
        '
        Me.DataColumn1479.ColumnName = "PlAwayShortNumPos"
        Me.DataColumn1479.DataType = GetType(Short)
        '
        'DataColumn1480
        '
        Me.DataColumn1480.ColumnName = "PlAwayFrontNumPos"
        Me.DataColumn1480.DataType = GetType(Short)
        '
        'DataColumn1481
        '
        Me.DataColumn1481.ColumnName = "PlAwayColor"
        '
        'DataColumn1482
        '
        Me.DataColumn1482.ColumnName = "ID3"
        Me.DataColumn1482.DataType = GetType(Short)
        '
        'DataColumn1483
        '
        Me.DataColumn1483.ColumnName = "ID"
        Me.DataColumn1483.DataType = GetType(Short)
        '
        'DataColumn1484
        '
        Me.DataColumn1484.ColumnName = "GKHomeSleeve"
        Me.DataColumn1484.DataType = GetType(Short)
        '
        'DataColumn1485
        '
        Me.DataColumn1485.ColumnName = "PlHomeSleeve"
        Me.DataColumn1485.DataType = GetType(Short)
        '
        'DataColumn1486
        '
        Me.DataColumn1486.ColumnName = "GKAwaySleeve"
        Me.DataColumn1486.DataType = GetType(Short)
        '
        'DataColumn1487
        '
        Me.DataColumn1487.ColumnName = "PlAwaySleeve"
        Me.DataColumn1487.DataType = GetType(Short)
        '
        'DataColumn1488
        '
        Me.DataColumn1488.ColumnName = "TeamName_French"
        '
        'DataColumn1489
        '
        Me.DataColumn1489.ColumnName = "TeamName_German"
        '
        'DataColumn1490
        '
        Me.DataColumn1490.ColumnName = "TeamName_Italian"
        '
        'DataColumn1491
        '
        Me.DataColumn1491.ColumnName = "TeamName_Spanish"
        '
        'DataColumn1492
        '
        Me.DataColumn1492.ColumnName = "TeamName_Portugues"
        '
        'DataColumn1696
        '
        Me.DataColumn1696.ColumnName = "TeamName_Japanese"
        '
        'DataColumn1697
        '
        Me.DataColumn1697.ColumnName = "TeamName_Korean"
        '
        'DataColumn1698
        '
        Me.DataColumn1698.ColumnName = "TeamName_Chinese"
        '
        'DataColumn1699
        '
        Me.DataColumn1699.ColumnName = "TeamName_USA"
        '
        'DataColumn1700
        '
        Me.DataColumn1700.ColumnName = "TeamName_Polish"
        '
        'DataColumn1701
        '
        Me.DataColumn1701.ColumnName = "TeamName_Mexican"
        '
        'DataColumn1702
        '
        Me.DataColumn1702.ColumnName = "TeamName_Russian"
        '
        'DataColumn1703
        '
        Me.DataColumn1703.ColumnName = "TeamName_Greek"
        '
        'DataColumn1704
        '
        Me.DataColumn1704.ColumnName = "TeamName_Swedish"
        '
        'DataColumn1705
        '
        Me.DataColumn1705.ColumnName = "TeamName_Dutch"
        '
        'DataColumn2154
        '
        Me.DataColumn2154.ColumnName = "ID_Formation"
        Me.DataColumn2154.DataType = GetType(UInteger)
        '
        'TableFormationTMPImport_OF2
        '
        Me.TableFormationTMPImport_OF2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1493, Me.DataColumn1494, Me.DataColumn1495, Me.DataColumn1496, Me.DataColumn1497, Me.DataColumn1498, Me.DataColumn1499, Me.DataColumn1500, Me.DataColumn1501, Me.DataColumn1502, Me.DataColumn1503, Me.DataColumn1504, Me.DataColumn1505, Me.DataColumn1506, Me.DataColumn1507, Me.DataColumn1508, Me.DataColumn1509, Me.DataColumn1510, Me.DataColumn1511, Me.DataColumn1512, Me.DataColumn1513, Me.DataColumn1514, Me.DataColumn1515, Me.DataColumn1516, Me.DataColumn1517, Me.DataColumn1518, Me.DataColumn1519, Me.DataColumn1520, Me.DataColumn1521, Me.DataColumn1522, Me.DataColumn1523, Me.DataColumn1524, Me.DataColumn1525, Me.DataColumn1526, Me.DataColumn1527, Me.DataColumn1528, Me.DataColumn1529, Me.DataColumn1530, Me.DataColumn1531, Me.DataColumn1532, Me.DataColumn1533, Me.DataColumn1534, Me.DataColumn1535, Me.DataColumn1536, Me.DataColumn1537, Me.DataColumn1538, Me.DataColumn1539, Me.DataColumn1540, Me.DataColumn1541, Me.DataColumn1542, Me.DataColumn1543, Me.DataColumn1544, Me.DataColumn1545, Me.DataColumn1546, Me.DataColumn1547, Me.DataColumn1548, Me.DataColumn1549, Me.DataColumn1550, Me.DataColumn1551, Me.DataColumn1552, Me.DataColumn1389, Me.DataColumn1390})
        Me.TableFormationTMPImport_OF2.TableName = "TableFormationTMPImport_OF2"
        '
        'DataColumn1493
        '
        Me.DataColumn1493.ColumnName = "Nom"
        '
        'DataColumn1494
        '
        Me.DataColumn1494.ColumnName = "N°"
        Me.DataColumn1494.DataType = GetType(Short)
        '
        'DataColumn1495
        '
        Me.DataColumn1495.ColumnName = "IDJoueur"
        Me.DataColumn1495.DataType = GetType(Integer)
        '
        'DataColumn1496
        '
        Me.DataColumn1496.ColumnName = "Index"
        Me.DataColumn1496.DataType = GetType(Short)
        '
        'DataColumn1497
        '
        Me.DataColumn1497.ColumnName = "IDLigne"
        Me.DataColumn1497.DataType = GetType(Short)
        '
        'DataColumn1498
        '
        Me.DataColumn1498.ColumnName = "PositionEnre"
        '
        'DataColumn1499
        '
        Me.DataColumn1499.ColumnName = "PlayerPositionX"
        Me.DataColumn1499.DataType = GetType(Short)
        '
        'DataColumn1500
        '
        Me.DataColumn1500.ColumnName = "PlayerPositionY"
        Me.DataColumn1500.DataType = GetType(Short)
        '
        'DataColumn1501
        '
        Me.DataColumn1501.ColumnName = "PlayerPosition"
        Me.DataColumn1501.DataType = GetType(Short)
        '
        'DataColumn1502
        '
        Me.DataColumn1502.ColumnName = "AttackArrow"
        Me.DataColumn1502.DataType = GetType(Short)
        '
        'DataColumn1503
        '
        Me.DataColumn1503.ColumnName = "Defence"
        Me.DataColumn1503.DataType = GetType(Short)
        '
        'DataColumn1504
        '
        Me.DataColumn1504.ColumnName = "Marking"
        Me.DataColumn1504.DataType = GetType(Short)
        '
        'DataColumn1505
        '
        Me.DataColumn1505.ColumnName = "PlayerPositionXPA"
        Me.DataColumn1505.DataType = GetType(Short)
        '
        'DataColumn1506
        '
        Me.DataColumn1506.ColumnName = "PlayerPositionYPA"
        Me.DataColumn1506.DataType = GetType(Short)
        '
        'DataColumn1507
        '
        Me.DataColumn1507.ColumnName = "PlayerPositionPA"
        Me.DataColumn1507.DataType = GetType(Short)
        '
        'DataColumn1508
        '
        Me.DataColumn1508.ColumnName = "AttackArrowPA"
        Me.DataColumn1508.DataType = GetType(Short)
        '
        'DataColumn1509
        '
        Me.DataColumn1509.ColumnName = "DefencePA"
        Me.DataColumn1509.DataType = GetType(Short)
        '
        'DataColumn1510
        '
        Me.DataColumn1510.ColumnName = "MarkingPA"
        Me.DataColumn1510.DataType = GetType(Short)
        '
        'DataColumn1511
        '
        Me.DataColumn1511.ColumnName = "PlayerPositionXPB"
        Me.DataColumn1511.DataType = GetType(Short)
        '
        'DataColumn1512
        '
        Me.DataColumn1512.ColumnName = "PlayerPositionYPB"
        Me.DataColumn1512.DataType = GetType(Short)
        '
        'DataColumn1513
        '
        Me.DataColumn1513.ColumnName = "PlayerPositionPB"
        Me.DataColumn1513.DataType = GetType(Short)
        '
        'DataColumn1514
        '
        Me.DataColumn1514.ColumnName = "AttackArrowPB"
        Me.DataColumn1514.DataType = GetType(Short)
        '
        'DataColumn1515
        '
        Me.DataColumn1515.ColumnName = "DefencePB"
        Me.DataColumn1515.DataType = GetType(Short)
        '
        'DataColumn1516
        '
        Me.DataColumn1516.ColumnName = "MarkingPB"
        Me.DataColumn1516.DataType = GetType(Short)
        '
        'DataColumn1517
        '
        Me.DataColumn1517.ColumnName = "FKL"
        Me.DataColumn1517.DataType = GetType(Short)
        '
        'DataColumn1518
        '
        Me.DataColumn1518.ColumnName = "FKS"
        Me.DataColumn1518.DataType = GetType(Short)
        '
        'DataColumn1519
        '
        Me.DataColumn1519.ColumnName = "FK2"
        Me.DataColumn1519.DataType = GetType(Short)
        '
        'DataColumn1520
        '
        Me.DataColumn1520.ColumnName = "CKL"
        Me.DataColumn1520.DataType = GetType(Short)
        '
        'DataColumn1521
        '
        Me.DataColumn1521.ColumnName = "CKR"
        Me.DataColumn1521.DataType = GetType(Short)
        '
        'DataColumn1522
        '
        Me.DataColumn1522.ColumnName = "Pen"
        Me.DataColumn1522.DataType = GetType(Short)
        '
        'DataColumn1523
        '
        Me.DataColumn1523.ColumnName = "Cap"
        Me.DataColumn1523.DataType = GetType(Short)
        '
        'DataColumn1524
        '
        Me.DataColumn1524.ColumnName = "GamePlanB"
        Me.DataColumn1524.DataType = GetType(Short)
        '
        'DataColumn1525
        '
        Me.DataColumn1525.ColumnName = "GamePlanA"
        Me.DataColumn1525.DataType = GetType(Short)
        '
        'DataColumn1526
        '
        Me.DataColumn1526.ColumnName = "GamePlanX"
        Me.DataColumn1526.DataType = GetType(Short)
        '
        'DataColumn1527
        '
        Me.DataColumn1527.ColumnName = "GamePlanY"
        Me.DataColumn1527.DataType = GetType(Short)
        '
        'DataColumn1528
        '
        Me.DataColumn1528.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn1528.DataType = GetType(Short)
        '
        'DataColumn1529
        '
        Me.DataColumn1529.ColumnName = "ModifierPlanJeu"
        Me.DataColumn1529.DataType = GetType(Short)
        '
        'DataColumn1530
        '
        Me.DataColumn1530.ColumnName = "ChgtAD"
        Me.DataColumn1530.DataType = GetType(Short)
        '
        'DataColumn1531
        '
        Me.DataColumn1531.ColumnName = "LigneArriereN"
        Me.DataColumn1531.DataType = GetType(Short)
        '
        'DataColumn1532
        '
        Me.DataColumn1532.ColumnName = "HorsJeuN"
        Me.DataColumn1532.DataType = GetType(Short)
        '
        'DataColumn1533
        '
        Me.DataColumn1533.ColumnName = "LigneArriereA"
        Me.DataColumn1533.DataType = GetType(Short)
        '
        'DataColumn1534
        '
        Me.DataColumn1534.ColumnName = "HorsJeuA"
        Me.DataColumn1534.DataType = GetType(Short)
        '
        'DataColumn1535
        '
        Me.DataColumn1535.ColumnName = "LigneArriereB"
        Me.DataColumn1535.DataType = GetType(Short)
        '
        'DataColumn1536
        '
        Me.DataColumn1536.ColumnName = "HorsJeuB"
        Me.DataColumn1536.DataType = GetType(Short)
        '
        'DataColumn1537
        '
        Me.DataColumn1537.ColumnName = "OverlapCB"
        Me.DataColumn1537.DataType = GetType(Short)
        '
        'DataColumn1538
        '
        Me.DataColumn1538.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn1538.DataType = GetType(Short)
        '
        'DataColumn1539
        '
        Me.DataColumn1539.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn1539.DataType = GetType(Short)
        '
        'DataColumn1540
        '
        Me.DataColumn1540.ColumnName = "GK"
        '
        'DataColumn1541
        '
        Me.DataColumn1541.ColumnName = "SWP"
        '
        'DataColumn1542
        '
        Me.DataColumn1542.ColumnName = "CB"
        '
        'DataColumn1543
        '
        Me.DataColumn1543.ColumnName = "SB"
        '
        'DataColumn1544
        '
        Me.DataColumn1544.ColumnName = "DMF"
        '
        'DataColumn1545
        '
        Me.DataColumn1545.ColumnName = "WB"
        '
        'DataColumn1546
        '
        Me.DataColumn1546.ColumnName = "CMF"
        '
        'DataColumn1547
        '
        Me.DataColumn1547.ColumnName = "SMF"
        '
        'DataColumn1548
        '
        Me.DataColumn1548.ColumnName = "AMF"
        '
        'DataColumn1549
        '
        Me.DataColumn1549.ColumnName = "WF"
        '
        'DataColumn1550
        '
        Me.DataColumn1550.ColumnName = "SS"
        '
        'DataColumn1551
        '
        Me.DataColumn1551.ColumnName = "CF"
        '
        'DataColumn1552
        '
        Me.DataColumn1552.ColumnName = "PlayerOrder"
        Me.DataColumn1552.DataType = GetType(Short)
        '
        'DataColumn1389
        '
        Me.DataColumn1389.ColumnName = "RelinkID"
        Me.DataColumn1389.DataType = GetType(Short)
        '
        'DataColumn1390
        '
        Me.DataColumn1390.ColumnName = "ActivCL"
        Me.DataColumn1390.DataType = GetType(Short)
    End Sub
End Class
