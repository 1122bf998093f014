#Region "Imports"

Imports System
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Security.Permissions
Imports System.Drawing
Imports System.Collections.Generic

Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports Queens_ImageControl
Imports PES2008Lib
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports PESLib.Player
Imports PESLib.Teams
Imports checksum
Imports SplitButton
Imports ListViewEx
Imports XPExplorerBar

Imports Be.Windows.Forms

Imports U = System.Windows.Forms.UserControl
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors

#End Region

Partial Public Class Main_2013_Form
    Inherits FormExtended

#Region "DataSet"

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'DataColumn3298
        '
        Me.DataColumn3298.ColumnName = "FKL"
        Me.DataColumn3298.DataType = GetType(Short)
        '
        'DataColumn3299
        '
        Me.DataColumn3299.ColumnName = "FKS"
        Me.DataColumn3299.DataType = GetType(Short)
        '
        'DataColumn3300
        '
        Me.DataColumn3300.ColumnName = "FK2"
        Me.DataColumn3300.DataType = GetType(Short)
        '
        'DataColumn3301
        '
        Me.DataColumn3301.ColumnName = "CKL"
        Me.DataColumn3301.DataType = GetType(Short)
        '
        'DataColumn3302
        '
        Me.DataColumn3302.ColumnName = "CKR"
        Me.DataColumn3302.DataType = GetType(Short)
        '
        'DataColumn3303
        '
        Me.DataColumn3303.ColumnName = "Pen"
        Me.DataColumn3303.DataType = GetType(Short)
        '
        'DataColumn3304
        '
        Me.DataColumn3304.ColumnName = "Cap"
        Me.DataColumn3304.DataType = GetType(Short)
        '
        'DataColumn3305
        '
        Me.DataColumn3305.ColumnName = "GamePlanB"
        Me.DataColumn3305.DataType = GetType(Short)
        '
        'DataColumn3306
        '
        Me.DataColumn3306.ColumnName = "GamePlanA"
        Me.DataColumn3306.DataType = GetType(Short)
        '
        'DataColumn3307
        '
        Me.DataColumn3307.ColumnName = "GamePlanX"
        Me.DataColumn3307.DataType = GetType(Short)
        '
        'DataColumn3308
        '
        Me.DataColumn3308.ColumnName = "GamePlanY"
        Me.DataColumn3308.DataType = GetType(Short)
        '
        'DataColumn3309
        '
        Me.DataColumn3309.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn3309.DataType = GetType(Short)
        '
        'DataColumn3310
        '
        Me.DataColumn3310.ColumnName = "ModifierPlanJeu"
        Me.DataColumn3310.DataType = GetType(Short)
        '
        'DataColumn3311
        '
        Me.DataColumn3311.ColumnName = "ChgtAD"
        Me.DataColumn3311.DataType = GetType(Short)
        '
        'DataColumn3312
        '
        Me.DataColumn3312.ColumnName = "LigneArriereN"
        Me.DataColumn3312.DataType = GetType(Short)
        '
        'DataColumn3313
        '
        Me.DataColumn3313.ColumnName = "HorsJeuN"
        Me.DataColumn3313.DataType = GetType(Short)
        '
        'DataColumn3314
        '
        Me.DataColumn3314.ColumnName = "LigneArriereA"
        Me.DataColumn3314.DataType = GetType(Short)
        '
        'DataColumn3315
        '
        Me.DataColumn3315.ColumnName = "HorsJeuA"
        Me.DataColumn3315.DataType = GetType(Short)
        '
        'DataColumn3316
        '
        Me.DataColumn3316.ColumnName = "LigneArriereB"
        Me.DataColumn3316.DataType = GetType(Short)
        '
        'DataColumn3317
        '
        Me.DataColumn3317.ColumnName = "HorsJeuB"
        Me.DataColumn3317.DataType = GetType(Short)
        '
        'DataColumn3318
        '
        Me.DataColumn3318.ColumnName = "OverlapCB"
        Me.DataColumn3318.DataType = GetType(Short)
        '
        'DataColumn3319
        '
        Me.DataColumn3319.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn3319.DataType = GetType(Short)
        '
        'DataColumn3320
        '
        Me.DataColumn3320.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn3320.DataType = GetType(Short)
        '
        'DataColumn3321
        '
        Me.DataColumn3321.ColumnName = "PlayerSupport"
        Me.DataColumn3321.DataType = GetType(Short)
        '
        'DataColumn3322
        '
        Me.DataColumn3322.ColumnName = "SupportRange"
        Me.DataColumn3322.DataType = GetType(Short)
        '
        'DataColumn3323
        '
        Me.DataColumn3323.ColumnName = "PositionSwitch"
        Me.DataColumn3323.DataType = GetType(Short)
        '
        'DataColumn3324
        '
        Me.DataColumn3324.ColumnName = "AttackingStyle"
        Me.DataColumn3324.DataType = GetType(Short)
        '
        'DataColumn3325
        '
        Me.DataColumn3325.ColumnName = "Pressing"
        Me.DataColumn3325.DataType = GetType(Short)
        '
        'DataColumn3326
        '
        Me.DataColumn3326.ColumnName = "DefensiveLine"
        Me.DataColumn3326.DataType = GetType(Short)
        '
        'DataColumn3327
        '
        Me.DataColumn3327.ColumnName = "Compactness"
        Me.DataColumn3327.DataType = GetType(Short)
        '
        'DataColumn3328
        '
        Me.DataColumn3328.ColumnName = "DefensiveStrategy"
        Me.DataColumn3328.DataType = GetType(Short)
        '
        'TableFormationListPlayer_2008
        '
        Me.TableFormationListPlayer_2008.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3376, Me.DataColumn3377, Me.DataColumn3378, Me.DataColumn3379})
        Me.TableFormationListPlayer_2008.TableName = "TableFormationListPlayer_2008"
        '
        'DataColumn3376
        '
        Me.DataColumn3376.ColumnName = "IDJoueur"
        '
        'DataColumn3377
        '
        Me.DataColumn3377.ColumnName = "Index"
        '
        'DataColumn3378
        '
        Me.DataColumn3378.ColumnName = "IDLigne"
        '
        'DataColumn3379
        '
        Me.DataColumn3379.ColumnName = "N°"
        '
        'TableNationalite_2008
        '
        Me.TableNationalite_2008.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3380, Me.DataColumn3381})
        Me.TableNationalite_2008.TableName = "TableNationalite_2008"
        '
        'DataColumn3380
        '
        Me.DataColumn3380.ColumnName = "ID"
        '
        'DataColumn3381
        '
        Me.DataColumn3381.ColumnName = "Nationalite"
        '
        'DataSet_OF_2013
        '
        Me.DataSet_OF_2013.DataSetName = "NewDataset"
        Me.DataSet_OF_2013.Tables.AddRange(New System.Data.DataTable() {Me.TableFormationTmp_2013, Me.Table_Stadiums_2013, Me.Table_Leagues_2013, Me.Table_Players_2013, Me.Table_Teams_2013, Me.TableFormationTmp1_2013, Me.TableFormationTmp2_2013, Me.TableFormationListPlayer_2013, Me.Table_Nationalites_2013, Me.Table_Chants_2013, Me.Table_Logos_2013, Me.Table_PES_Database_2013, Me.Table_ID_Teams_2013, Me.DataTable61, Me.Table_Callnames_2013, Me.DataTable63, Me.Table_Boots_2013, Me.Table_Balls_2013, Me.Table_Kits_2013, Me.Table_Teams_Manager_2013, Me.Table_Teams_Location_2013, Me.Table_Teams_DB_Datas_2013, Me.Table_Leagues_Structure_2013, Me.Table_Formations_2013, Me.Table_Rosters_2013, Me.Table_CL_Kits_2013})
        '
        'TableFormationTmp_2013
        '
        Me.TableFormationTmp_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4055, Me.DataColumn4056, Me.DataColumn4057, Me.DataColumn4058, Me.DataColumn4059, Me.DataColumn4060, Me.DataColumn4061, Me.DataColumn4062, Me.DataColumn4063, Me.DataColumn4064, Me.DataColumn4065, Me.DataColumn4066, Me.DataColumn4067, Me.DataColumn4068, Me.DataColumn4069, Me.DataColumn4096, Me.DataColumn4099, Me.DataColumn4100, Me.DataColumn4070, Me.DataColumn4071, Me.DataColumn4072, New System.Data.DataColumn("PlayerSupport", GetType(Short)), New System.Data.DataColumn("SupportRange", GetType(Short)), New System.Data.DataColumn("PositionSwitch", GetType(Short)), New System.Data.DataColumn("AttackingStyle", GetType(Short)), New System.Data.DataColumn("Pressing", GetType(Short)), New System.Data.DataColumn("DefensiveLine", GetType(Short)), New System.Data.DataColumn("Compactness", GetType(Short))})
        Me.TableFormationTmp_2013.TableName = "TableFormationTmp_2013"
        '
        'DataColumn4055
        '
        Me.DataColumn4055.ColumnName = "Nom"
        '
        'DataColumn4056
        '
        Me.DataColumn4056.ColumnName = "N°"
        Me.DataColumn4056.DataType = GetType(Short)
        '
        'DataColumn4057
        '
        Me.DataColumn4057.ColumnName = "IDJoueur"
        Me.DataColumn4057.DataType = GetType(UInteger)
        '
        'DataColumn4058
        '
        Me.DataColumn4058.ColumnName = "Index"
        Me.DataColumn4058.DataType = GetType(Short)
        '
        'DataColumn4059
        '
        Me.DataColumn4059.ColumnName = "IDLigne"
        Me.DataColumn4059.DataType = GetType(Short)
        '
        'DataColumn4060
        '
        Me.DataColumn4060.ColumnName = "PositionEnre"
        '
        'DataColumn4061
        '
        Me.DataColumn4061.ColumnName = "PlayerPositionX_PT1"
        Me.DataColumn4061.DataType = GetType(Short)
        '
        'DataColumn4062
        '
        Me.DataColumn4062.Caption = "PlayerPositionY_PT1"
        Me.DataColumn4062.ColumnName = "PlayerPositionY_PT1"
        Me.DataColumn4062.DataType = GetType(Short)
        '
        'DataColumn4063
        '
        Me.DataColumn4063.ColumnName = "PlayerPosition_PT1"
        Me.DataColumn4063.DataType = GetType(Short)
        '
        'DataColumn4064
        '
        Me.DataColumn4064.ColumnName = "PlayerPositionX_PT2"
        Me.DataColumn4064.DataType = GetType(Short)
        '
        'DataColumn4065
        '
        Me.DataColumn4065.ColumnName = "PlayerPositionY_PT2"
        Me.DataColumn4065.DataType = GetType(Short)
        '
        'DataColumn4066
        '
        Me.DataColumn4066.ColumnName = "PlayerPosition_PT2"
        Me.DataColumn4066.DataType = GetType(Short)
        '
        'DataColumn4067
        '
        Me.DataColumn4067.ColumnName = "PlayerPositionX_PT3"
        Me.DataColumn4067.DataType = GetType(Short)
        '
        'DataColumn4068
        '
        Me.DataColumn4068.ColumnName = "PlayerPositionY_PT3"
        Me.DataColumn4068.DataType = GetType(Short)
        '
        'DataColumn4069
        '
        Me.DataColumn4069.ColumnName = "PlayerPosition_PT3"
        Me.DataColumn4069.DataType = GetType(Short)
        '
        'DataColumn4096
        '
        Me.DataColumn4096.ColumnName = "PlayerOrder"
        Me.DataColumn4096.DataType = GetType(Short)
        '
        'DataColumn4099
        '
        Me.DataColumn4099.ColumnName = "RelinkID"
        '
        'DataColumn4100
        '
        Me.DataColumn4100.ColumnName = "ActivCL"
        '
        'DataColumn4070
        '
        Me.DataColumn4070.ColumnName = "PlayerPositionX_PT4"
        Me.DataColumn4070.DataType = GetType(Short)
        '
        'DataColumn4071
        '
        Me.DataColumn4071.ColumnName = "PlayerPositionY_PT4"
        Me.DataColumn4071.DataType = GetType(Short)
        '
        'DataColumn4072
        '
        Me.DataColumn4072.ColumnName = "PlayerPosition_PT4"
        Me.DataColumn4072.DataType = GetType(Short)
        '
        'Table_Stadiums_2013
        '
        Me.Table_Stadiums_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4125, Me.DataColumn4126, Me.DataColumn4127, Me.DataColumn4128, Me.DataColumn4129, Me.DataColumn4130, Me.DataColumn4131, Me.DataColumn4150, Me.DataColumn4151, Me.DataColumn4152, Me.DataColumn4159, Me.DataColumn4160, Me.DataColumn4161, Me.DataColumn4162, Me.DataColumn4163})
        Me.Table_Stadiums_2013.TableName = "Table_Stadiums_2013"
        '
        'DataColumn4125
        '
        Me.DataColumn4125.ColumnName = "Nom"
        '
        'DataColumn4126
        '
        Me.DataColumn4126.ColumnName = "ID"
        Me.DataColumn4126.DataType = GetType(Short)
        '
        'DataColumn4127
        '
        Me.DataColumn4127.ColumnName = "Construction"
        Me.DataColumn4127.DataType = GetType(UInteger)
        '
        'DataColumn4128
        '
        Me.DataColumn4128.ColumnName = "Seats"
        Me.DataColumn4128.DataType = GetType(UInteger)
        '
        'DataColumn4129
        '
        Me.DataColumn4129.ColumnName = "Order"
        '
        'DataColumn4130
        '
        Me.DataColumn4130.ColumnName = "Default_Name"
        '
        'DataColumn4131
        '
        Me.DataColumn4131.ColumnName = "Byte_01"
        Me.DataColumn4131.DataType = GetType(Short)
        '
        'DataColumn4150
        '
        Me.DataColumn4150.ColumnName = "Byte_02"
        Me.DataColumn4150.DataType = GetType(Short)
        '
        'DataColumn4151
        '
        Me.DataColumn4151.ColumnName = "Byte_03"
        Me.DataColumn4151.DataType = GetType(Short)
        '
        'DataColumn4152
        '
        Me.DataColumn4152.ColumnName = "Byte_04"
        Me.DataColumn4152.DataType = GetType(Short)
        '
        'DataColumn4159
        '
        Me.DataColumn4159.ColumnName = "Index"
        Me.DataColumn4159.DataType = GetType(Short)
        '
        'DataColumn4160
        '
        Me.DataColumn4160.ColumnName = "Fake"
        Me.DataColumn4160.DataType = GetType(Boolean)
        '
        'DataColumn4161
        '
        Me.DataColumn4161.ColumnName = "Continent"
        '
        'DataColumn4162
        '
        Me.DataColumn4162.ColumnName = "Country"
        '
        'DataColumn4163
        '
        Me.DataColumn4163.ColumnName = "City"
        '
        'Table_Leagues_2013
        '
        Me.Table_Leagues_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4164, Me.DataColumn4165, Me.DataColumn4166, Me.DataColumn4167, Me.DataColumn4168, Me.DataColumn4169, Me.DataColumn4170, Me.DataColumn4171, Me.DataColumn4172, Me.DataColumn4173, Me.DataColumn4174, Me.DataColumn4175, Me.DataColumn4176, Me.DataColumn4177, Me.DataColumn4178, Me.DataColumn4076})
        Me.Table_Leagues_2013.TableName = "Table_Leagues_2013"
        '
        'DataColumn4164
        '
        Me.DataColumn4164.ColumnName = "Nom"
        '
        'DataColumn4165
        '
        Me.DataColumn4165.ColumnName = "Activation"
        Me.DataColumn4165.DataType = GetType(Boolean)
        '
        'DataColumn4166
        '
        Me.DataColumn4166.ColumnName = "ID_Logo"
        Me.DataColumn4166.DataType = GetType(Short)
        '
        'DataColumn4167
        '
        Me.DataColumn4167.ColumnName = "Activ_Logo"
        Me.DataColumn4167.DataType = GetType(Short)
        '
        'DataColumn4168
        '
        Me.DataColumn4168.ColumnName = "Badge"
        Me.DataColumn4168.DataType = GetType(Short)
        '
        'DataColumn4169
        '
        Me.DataColumn4169.ColumnName = "Standing_Ranking"
        Me.DataColumn4169.DataType = GetType(Short)
        '
        'DataColumn4170
        '
        Me.DataColumn4170.ColumnName = "Cards_Collected"
        Me.DataColumn4170.DataType = GetType(Short)
        '
        'DataColumn4171
        '
        Me.DataColumn4171.ColumnName = "Ball_Type"
        Me.DataColumn4171.DataType = GetType(Short)
        '
        'DataColumn4172
        '
        Me.DataColumn4172.ColumnName = "Cup_Match"
        Me.DataColumn4172.DataType = GetType(Boolean)
        '
        'DataColumn4173
        '
        Me.DataColumn4173.ColumnName = "Group_Name"
        Me.DataColumn4173.DataType = GetType(Short)
        '
        'DataColumn4174
        '
        Me.DataColumn4174.ColumnName = "Name1"
        '
        'DataColumn4175
        '
        Me.DataColumn4175.ColumnName = "Index"
        Me.DataColumn4175.DataType = GetType(Short)
        '
        'DataColumn4176
        '
        Me.DataColumn4176.ColumnName = "ID"
        Me.DataColumn4176.DataType = GetType(Short)
        '
        'DataColumn4177
        '
        Me.DataColumn4177.ColumnName = "Default_Name"
        '
        'DataColumn4178
        '
        Me.DataColumn4178.ColumnName = "Real_Name"
        '
        'DataColumn4076
        '
        Me.DataColumn4076.ColumnName = "Emblems_Slots"
        Me.DataColumn4076.DataType = GetType(Short)
        '
        'Table_Players_2013
        '
        Me.Table_Players_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4179, Me.DataColumn4180, Me.DataColumn4181, Me.DataColumn4182, Me.DataColumn4183, Me.DataColumn4184, Me.DataColumn4185, Me.DataColumn4186, Me.DataColumn4187, Me.DataColumn4188, Me.DataColumn4189, Me.DataColumn4190, Me.DataColumn4191, Me.DataColumn4192, Me.DataColumn4193, Me.DataColumn4194, Me.DataColumn4195, Me.DataColumn4196, Me.DataColumn4197, Me.DataColumn4198, Me.DataColumn4199, Me.DataColumn4200, Me.DataColumn4201, Me.DataColumn4202, Me.DataColumn4203, Me.DataColumn4204, Me.DataColumn4205, Me.DataColumn4206, Me.DataColumn4207, Me.DataColumn4208, Me.DataColumn4209, Me.DataColumn4210, Me.DataColumn4211, Me.DataColumn4212, Me.DataColumn4213, Me.DataColumn4214, Me.DataColumn4215, Me.DataColumn4216, Me.DataColumn4217, Me.DataColumn4218, Me.DataColumn4219, Me.DataColumn4220, Me.DataColumn4221, Me.DataColumn4222, Me.DataColumn4223, Me.DataColumn4224, Me.DataColumn4225, Me.DataColumn4226, Me.DataColumn4227, Me.DataColumn4228, Me.DataColumn4229, Me.DataColumn4230, Me.DataColumn4231, Me.DataColumn4232, Me.DataColumn4233, Me.DataColumn4234, Me.DataColumn4235, Me.DataColumn4236, Me.DataColumn4237, Me.DataColumn4238, Me.DataColumn4239, Me.DataColumn4240, Me.DataColumn4241, Me.DataColumn4242, Me.DataColumn4243, Me.DataColumn4244, Me.DataColumn4245, Me.DataColumn4246, Me.DataColumn4247, Me.DataColumn4248, Me.DataColumn4249, Me.DataColumn4250, Me.DataColumn4251, Me.DataColumn4252, Me.DataColumn4253, Me.DataColumn4254, Me.DataColumn4255, Me.DataColumn4256, Me.DataColumn4257, Me.DataColumn4258, Me.DataColumn4259, Me.DataColumn4260, Me.DataColumn4261, Me.DataColumn4262, Me.DataColumn4263, Me.DataColumn4264, Me.DataColumn4265, Me.DataColumn4266, Me.DataColumn4267, Me.DataColumn4268, Me.DataColumn4269, Me.DataColumn4270, Me.DataColumn4271, Me.DataColumn4272, Me.DataColumn4273, Me.DataColumn4274, Me.DataColumn4275, Me.DataColumn4276, Me.DataColumn4277, Me.DataColumn4278, Me.DataColumn4279, Me.DataColumn4280, Me.DataColumn4281, Me.DataColumn4282, Me.DataColumn4283, Me.DataColumn4284, Me.DataColumn4285, Me.DataColumn4286, Me.DataColumn4287, Me.DataColumn4288, Me.DataColumn4289, Me.DataColumn4290, Me.DataColumn4291, Me.DataColumn4292, Me.DataColumn4293, Me.DataColumn4294, Me.DataColumn4295, Me.DataColumn4296, Me.DataColumn4297, Me.DataColumn4298, Me.DataColumn4299, Me.DataColumn4300, Me.DataColumn4301, Me.DataColumn4302, Me.DataColumn4303, Me.DataColumn4304, Me.DataColumn4305, Me.DataColumn4306, Me.DataColumn4307, Me.DataColumn4308, Me.DataColumn4309, Me.DataColumn4310, Me.DataColumn4311, Me.DataColumn4312, Me.DataColumn4313, Me.DataColumn4314, Me.DataColumn4315, Me.DataColumn4316, Me.DataColumn4317, Me.DataColumn4318, Me.DataColumn4319, Me.DataColumn4320, Me.DataColumn4321, Me.DataColumn4322, Me.DataColumn4323, Me.DataColumn4324, Me.DataColumn4325, Me.DataColumn4326, Me.DataColumn4327, Me.DataColumn4328, Me.DataColumn4329, Me.DataColumn4330, Me.DataColumn4331, Me.DataColumn4332, Me.DataColumn4333, Me.DataColumn4334, Me.DataColumn4335, Me.DataColumn4336, Me.DataColumn4337, Me.DataColumn4338, Me.DataColumn4339, Me.DataColumn4340, Me.DataColumn4341, Me.DataColumn4342, Me.DataColumn4343, Me.DataColumn4344, Me.DataColumn4345, Me.DataColumn4346, Me.DataColumn4347, Me.DataColumn4348, Me.DataColumn4349, Me.DataColumn4350, Me.DataColumn4351, Me.DataColumn4352, Me.DataColumn4353, Me.DataColumn4354, Me.DataColumn4355, Me.DataColumn4356, Me.DataColumn4357, Me.DataColumn4358, Me.DataColumn4359, Me.DataColumn4360, Me.DataColumn4361, Me.DataColumn4362, Me.DataColumn4363, Me.DataColumn4364, Me.DataColumn4365, Me.DataColumn4366, Me.DataColumn4367, Me.DataColumn4368, Me.DataColumn4369, Me.DataColumn4370, Me.DataColumn4371, Me.DataColumn4372, Me.DataColumn4373, Me.DataColumn4374, Me.DataColumn4375, Me.DataColumn4376, Me.DataColumn4377, Me.DataColumn4378, Me.DataColumn4379, Me.DataColumn4380, Me.DataColumn4381, Me.DataColumn4382, Me.DataColumn4383, Me.DataColumn4384, Me.DataColumn4385, Me.DataColumn4386, Me.DataColumn4387, Me.DataColumn4388, Me.DataColumn4389, Me.DataColumn4390, Me.DataColumn4391, Me.DataColumn4392, Me.DataColumn4393, Me.DataColumn4394, Me.DataColumn4395, Me.DataColumn4396, Me.DataColumn4397, Me.DataColumn4398, Me.DataColumn4399, Me.DataColumn4400, Me.DataColumn4401, Me.DataColumn4402, Me.DataColumn4403, Me.DataColumn4404, Me.DataColumn4405, Me.DataColumn4406, Me.DataColumn4407, Me.DataColumn4408, Me.DataColumn4409, Me.DataColumn4410, Me.DataColumn4411, Me.DataColumn4412, Me.DataColumn4413, Me.DataColumn4414, Me.DataColumn4415, Me.DataColumn4416, Me.DataColumn4417, Me.DataColumn4418, Me.DataColumn4419, Me.DataColumn4420, Me.DataColumn4421, Me.DataColumn4422, Me.DataColumn4423, Me.DataColumn4424, Me.DataColumn4425, Me.DataColumn4426, Me.DataColumn4427, Me.DataColumn4428, Me.DataColumn4429, Me.DataColumn4430, Me.DataColumn4431, Me.DataColumn4432, Me.DataColumn4433, Me.DataColumn4434, Me.DataColumn4435, Me.DataColumn4436, Me.DataColumn4437, Me.DataColumn4438, Me.DataColumn4439, Me.DataColumn4440, Me.DataColumn4441, Me.DataColumn4442, Me.DataColumn4443, Me.DataColumn4444, Me.DataColumn4445, Me.DataColumn4446, Me.DataColumn4447, Me.DataColumn4448, Me.DataColumn4449, Me.DataColumn4450, Me.DataColumn4451, Me.DataColumn4452, Me.DataColumn4077})
        Me.Table_Players_2013.TableName = "Table_Players_2013"
        '
        'DataColumn4179
        '
        Me.DataColumn4179.ColumnName = "Index"
        Me.DataColumn4179.DataType = GetType(Integer)
        '
        'DataColumn4180
        '
        Me.DataColumn4180.ColumnName = "PlayerID"
        Me.DataColumn4180.DataType = GetType(UInteger)
        '
        'DataColumn4181
        '
        Me.DataColumn4181.ColumnName = "Nom"
        '
        'DataColumn4182
        '
        Me.DataColumn4182.ColumnName = "NomDos"
        '
        'DataColumn4183
        '
        Me.DataColumn4183.ColumnName = "Commentaire"
        Me.DataColumn4183.DataType = GetType(UInteger)
        '
        'DataColumn4184
        '
        Me.DataColumn4184.ColumnName = "EspacementLettre"
        Me.DataColumn4184.DataType = GetType(Integer)
        '
        'DataColumn4185
        '
        Me.DataColumn4185.ColumnName = "Nationalite"
        Me.DataColumn4185.DataType = GetType(UShort)
        '
        'DataColumn4186
        '
        Me.DataColumn4186.ColumnName = "Age"
        Me.DataColumn4186.DataType = GetType(Integer)
        '
        'DataColumn4187
        '
        Me.DataColumn4187.ColumnName = "PiedFort"
        '
        'DataColumn4188
        '
        Me.DataColumn4188.ColumnName = "Taille"
        Me.DataColumn4188.DataType = GetType(Integer)
        '
        'DataColumn4189
        '
        Me.DataColumn4189.ColumnName = "Poids"
        Me.DataColumn4189.DataType = GetType(Integer)
        '
        'DataColumn4190
        '
        Me.DataColumn4190.ColumnName = "Typedeprogression"
        Me.DataColumn4190.DataType = GetType(Integer)
        '
        'DataColumn4191
        '
        Me.DataColumn4191.ColumnName = "MouvDribble"
        Me.DataColumn4191.DataType = GetType(Short)
        '
        'DataColumn4192
        '
        Me.DataColumn4192.ColumnName = "CoupFranc"
        Me.DataColumn4192.DataType = GetType(Short)
        '
        'DataColumn4193
        '
        Me.DataColumn4193.ColumnName = "Degagement"
        Me.DataColumn4193.DataType = GetType(Short)
        '
        'DataColumn4194
        '
        Me.DataColumn4194.ColumnName = "TirauBut"
        Me.DataColumn4194.DataType = GetType(Short)
        '
        'DataColumn4195
        '
        Me.DataColumn4195.ColumnName = "DanseapresBut1"
        Me.DataColumn4195.DataType = GetType(Short)
        '
        'DataColumn4196
        '
        Me.DataColumn4196.ColumnName = "DanseapresBut2"
        Me.DataColumn4196.DataType = GetType(Short)
        '
        'DataColumn4197
        '
        Me.DataColumn4197.ColumnName = "Coteprefere"
        '
        'DataColumn4198
        '
        Me.DataColumn4198.ColumnName = "Positionenregistree"
        '
        'DataColumn4199
        '
        Me.DataColumn4199.ColumnName = "SS"
        Me.DataColumn4199.DataType = GetType(Boolean)
        '
        'DataColumn4200
        '
        Me.DataColumn4200.ColumnName = "RWF"
        Me.DataColumn4200.DataType = GetType(Boolean)
        '
        'DataColumn4201
        '
        Me.DataColumn4201.ColumnName = "LMF"
        Me.DataColumn4201.DataType = GetType(Boolean)
        '
        'DataColumn4202
        '
        Me.DataColumn4202.ColumnName = "DMF"
        Me.DataColumn4202.DataType = GetType(Boolean)
        '
        'DataColumn4203
        '
        Me.DataColumn4203.ColumnName = "CMF"
        Me.DataColumn4203.DataType = GetType(Boolean)
        '
        'DataColumn4204
        '
        Me.DataColumn4204.ColumnName = "AMF"
        Me.DataColumn4204.DataType = GetType(Boolean)
        '
        'DataColumn4205
        '
        Me.DataColumn4205.ColumnName = "RMF"
        Me.DataColumn4205.DataType = GetType(Boolean)
        '
        'DataColumn4206
        '
        Me.DataColumn4206.ColumnName = "LB"
        Me.DataColumn4206.DataType = GetType(Boolean)
        '
        'DataColumn4207
        '
        Me.DataColumn4207.ColumnName = "SW"
        Me.DataColumn4207.DataType = GetType(Boolean)
        '
        'DataColumn4208
        '
        Me.DataColumn4208.ColumnName = "CB"
        Me.DataColumn4208.DataType = GetType(Boolean)
        '
        'DataColumn4209
        '
        Me.DataColumn4209.ColumnName = "RB"
        Me.DataColumn4209.DataType = GetType(Boolean)
        '
        'DataColumn4210
        '
        Me.DataColumn4210.ColumnName = "GK"
        Me.DataColumn4210.DataType = GetType(Boolean)
        '
        'DataColumn4211
        '
        Me.DataColumn4211.ColumnName = "Attaque"
        Me.DataColumn4211.DataType = GetType(Integer)
        '
        'DataColumn4212
        '
        Me.DataColumn4212.ColumnName = "Defense"
        Me.DataColumn4212.DataType = GetType(Integer)
        '
        'DataColumn4213
        '
        Me.DataColumn4213.ColumnName = "Equilibre"
        Me.DataColumn4213.DataType = GetType(Integer)
        '
        'DataColumn4214
        '
        Me.DataColumn4214.ColumnName = "ConditionPhysique"
        Me.DataColumn4214.DataType = GetType(Integer)
        '
        'DataColumn4215
        '
        Me.DataColumn4215.ColumnName = "Vitessemaximum"
        Me.DataColumn4215.DataType = GetType(Integer)
        '
        'DataColumn4216
        '
        Me.DataColumn4216.ColumnName = "Acceleration"
        Me.DataColumn4216.DataType = GetType(Integer)
        '
        'DataColumn4217
        '
        Me.DataColumn4217.ColumnName = "Reaction"
        Me.DataColumn4217.DataType = GetType(Integer)
        '
        'DataColumn4218
        '
        Me.DataColumn4218.ColumnName = "Agilite"
        Me.DataColumn4218.DataType = GetType(Integer)
        '
        'DataColumn4219
        '
        Me.DataColumn4219.ColumnName = "PrDribble"
        Me.DataColumn4219.DataType = GetType(Integer)
        '
        'DataColumn4220
        '
        Me.DataColumn4220.ColumnName = "VtDribble"
        Me.DataColumn4220.DataType = GetType(Integer)
        '
        'DataColumn4221
        '
        Me.DataColumn4221.ColumnName = "PrPasseCourte"
        Me.DataColumn4221.DataType = GetType(Integer)
        '
        'DataColumn4222
        '
        Me.DataColumn4222.ColumnName = "VtPasseCourte"
        Me.DataColumn4222.DataType = GetType(Integer)
        '
        'DataColumn4223
        '
        Me.DataColumn4223.ColumnName = "PrPasseLongue"
        Me.DataColumn4223.DataType = GetType(Integer)
        '
        'DataColumn4224
        '
        Me.DataColumn4224.ColumnName = "VtPasseLongue"
        Me.DataColumn4224.DataType = GetType(Integer)
        '
        'DataColumn4225
        '
        Me.DataColumn4225.ColumnName = "PrecisionTir"
        Me.DataColumn4225.DataType = GetType(Integer)
        '
        'DataColumn4226
        '
        Me.DataColumn4226.ColumnName = "PuissanceTir"
        Me.DataColumn4226.DataType = GetType(Integer)
        '
        'DataColumn4227
        '
        Me.DataColumn4227.ColumnName = "TechniqueTir"
        Me.DataColumn4227.DataType = GetType(Integer)
        '
        'DataColumn4228
        '
        Me.DataColumn4228.ColumnName = "PrecisionCF"
        Me.DataColumn4228.DataType = GetType(Integer)
        '
        'DataColumn4229
        '
        Me.DataColumn4229.ColumnName = "Effet"
        Me.DataColumn4229.DataType = GetType(Integer)
        '
        'DataColumn4230
        '
        Me.DataColumn4230.ColumnName = "Tete"
        Me.DataColumn4230.DataType = GetType(Integer)
        '
        'DataColumn4231
        '
        Me.DataColumn4231.ColumnName = "Detente"
        Me.DataColumn4231.DataType = GetType(Integer)
        '
        'DataColumn4232
        '
        Me.DataColumn4232.ColumnName = "Technique"
        Me.DataColumn4232.DataType = GetType(Integer)
        '
        'DataColumn4233
        '
        Me.DataColumn4233.ColumnName = "Agressivite"
        Me.DataColumn4233.DataType = GetType(Integer)
        '
        'DataColumn4234
        '
        Me.DataColumn4234.ColumnName = "Mental"
        Me.DataColumn4234.DataType = GetType(Integer)
        '
        'DataColumn4235
        '
        Me.DataColumn4235.ColumnName = "TechniqueGardien"
        Me.DataColumn4235.DataType = GetType(Integer)
        '
        'DataColumn4236
        '
        Me.DataColumn4236.ColumnName = "Jeud'Equipe"
        Me.DataColumn4236.DataType = GetType(Integer)
        '
        'DataColumn4237
        '
        Me.DataColumn4237.ColumnName = "Endurance"
        Me.DataColumn4237.DataType = GetType(Integer)
        '
        'DataColumn4238
        '
        Me.DataColumn4238.ColumnName = "PrPiedFaible"
        Me.DataColumn4238.DataType = GetType(Integer)
        '
        'DataColumn4239
        '
        Me.DataColumn4239.ColumnName = "FrPiedFaible"
        Me.DataColumn4239.DataType = GetType(Integer)
        '
        'DataColumn4240
        '
        Me.DataColumn4240.ColumnName = "FrequenceBlessure"
        Me.DataColumn4240.DataType = GetType(Short)
        '
        'DataColumn4241
        '
        Me.DataColumn4241.ColumnName = "Dribble"
        Me.DataColumn4241.DataType = GetType(Boolean)
        '
        'DataColumn4242
        '
        Me.DataColumn4242.ColumnName = "Garderleballonendribble"
        Me.DataColumn4242.DataType = GetType(Boolean)
        '
        'DataColumn4243
        '
        Me.DataColumn4243.ColumnName = "Placement"
        Me.DataColumn4243.DataType = GetType(Boolean)
        '
        'DataColumn4244
        '
        Me.DataColumn4244.ColumnName = "Reflexe"
        Me.DataColumn4244.DataType = GetType(Boolean)
        '
        'DataColumn4245
        '
        Me.DataColumn4245.ColumnName = "Leader"
        Me.DataColumn4245.DataType = GetType(Boolean)
        '
        'DataColumn4246
        '
        Me.DataColumn4246.ColumnName = "Passeur"
        Me.DataColumn4246.DataType = GetType(Boolean)
        '
        'DataColumn4247
        '
        Me.DataColumn4247.ColumnName = "Buteur"
        Me.DataColumn4247.DataType = GetType(Boolean)
        '
        'DataColumn4248
        '
        Me.DataColumn4248.ColumnName = "Buteur1contre1"
        Me.DataColumn4248.DataType = GetType(Boolean)
        '
        'DataColumn4249
        '
        Me.DataColumn4249.ColumnName = "JoueurdePointe"
        Me.DataColumn4249.DataType = GetType(Boolean)
        '
        'DataColumn4250
        '
        Me.DataColumn4250.ColumnName = "Lignes"
        Me.DataColumn4250.DataType = GetType(Boolean)
        '
        'DataColumn4251
        '
        Me.DataColumn4251.ColumnName = "Tiraucentre"
        Me.DataColumn4251.DataType = GetType(Boolean)
        '
        'DataColumn4252
        '
        Me.DataColumn4252.ColumnName = "Cote"
        Me.DataColumn4252.DataType = GetType(Boolean)
        '
        'DataColumn4253
        '
        Me.DataColumn4253.ColumnName = "Centre"
        Me.DataColumn4253.DataType = GetType(Boolean)
        '
        'DataColumn4254
        '
        Me.DataColumn4254.ColumnName = "Penalty"
        Me.DataColumn4254.DataType = GetType(Boolean)
        '
        'DataColumn4255
        '
        Me.DataColumn4255.ColumnName = "PassesansControle"
        Me.DataColumn4255.DataType = GetType(Boolean)
        '
        'DataColumn4256
        '
        Me.DataColumn4256.ColumnName = "Exterieur"
        Me.DataColumn4256.DataType = GetType(Boolean)
        '
        'DataColumn4257
        '
        Me.DataColumn4257.ColumnName = "Marquage"
        Me.DataColumn4257.DataType = GetType(Boolean)
        '
        'DataColumn4258
        '
        Me.DataColumn4258.ColumnName = "TacleGlisse"
        Me.DataColumn4258.DataType = GetType(Boolean)
        '
        'DataColumn4259
        '
        Me.DataColumn4259.ColumnName = "Couverture"
        Me.DataColumn4259.DataType = GetType(Boolean)
        '
        'DataColumn4260
        '
        Me.DataColumn4260.ColumnName = "DefenseenLigne"
        Me.DataColumn4260.DataType = GetType(Boolean)
        '
        'DataColumn4261
        '
        Me.DataColumn4261.ColumnName = "GardiensurPenalty"
        Me.DataColumn4261.DataType = GetType(Boolean)
        '
        'DataColumn4262
        '
        Me.DataColumn4262.ColumnName = "Gardien1contre1"
        Me.DataColumn4262.DataType = GetType(Boolean)
        '
        'DataColumn4263
        '
        Me.DataColumn4263.ColumnName = "ToucheLongue"
        Me.DataColumn4263.DataType = GetType(Boolean)
        '
        'DataColumn4264
        '
        Me.DataColumn4264.ColumnName = "SelNat"
        Me.DataColumn4264.DataType = GetType(Integer)
        '
        'DataColumn4265
        '
        Me.DataColumn4265.ColumnName = "Team"
        Me.DataColumn4265.DataType = GetType(Integer)
        '
        'DataColumn4266
        '
        Me.DataColumn4266.ColumnName = "Other"
        Me.DataColumn4266.DataType = GetType(Integer)
        '
        'DataColumn4267
        '
        Me.DataColumn4267.ColumnName = "Classic"
        Me.DataColumn4267.DataType = GetType(Integer)
        '
        'DataColumn4268
        '
        Me.DataColumn4268.ColumnName = "NumeroSelNat"
        '
        'DataColumn4269
        '
        Me.DataColumn4269.ColumnName = "NumeroClub"
        '
        'DataColumn4270
        '
        Me.DataColumn4270.ColumnName = "NumeroClassic"
        '
        'DataColumn4271
        '
        Me.DataColumn4271.ColumnName = "Boots"
        Me.DataColumn4271.DataType = GetType(UShort)
        '
        'DataColumn4272
        '
        Me.DataColumn4272.ColumnName = "Gloves"
        Me.DataColumn4272.DataType = GetType(Boolean)
        '
        'DataColumn4273
        '
        Me.DataColumn4273.ColumnName = "FaceSlot"
        Me.DataColumn4273.DataType = GetType(Short)
        '
        'DataColumn4274
        '
        Me.DataColumn4274.ColumnName = "HairSlot"
        Me.DataColumn4274.DataType = GetType(Short)
        '
        'DataColumn4275
        '
        Me.DataColumn4275.ColumnName = "Activation_Hair"
        Me.DataColumn4275.DataType = GetType(Short)
        '
        'DataColumn4276
        '
        Me.DataColumn4276.ColumnName = "LinkingFace"
        Me.DataColumn4276.DataType = GetType(Boolean)
        '
        'DataColumn4277
        '
        Me.DataColumn4277.ColumnName = "LinkingHair"
        Me.DataColumn4277.DataType = GetType(Boolean)
        '
        'DataColumn4278
        '
        Me.DataColumn4278.ColumnName = "FaceMode"
        '
        'DataColumn4279
        '
        Me.DataColumn4279.ColumnName = "CRonaldoDribble"
        Me.DataColumn4279.DataType = GetType(Boolean)
        '
        'DataColumn4280
        '
        Me.DataColumn4280.ColumnName = "FlipFlapDribble"
        Me.DataColumn4280.DataType = GetType(Boolean)
        '
        'DataColumn4281
        '
        Me.DataColumn4281.ColumnName = "PlayerType"
        '
        'DataColumn4282
        '
        Me.DataColumn4282.ColumnName = "FBR"
        Me.DataColumn4282.DataType = GetType(Boolean)
        '
        'DataColumn4283
        '
        Me.DataColumn4283.ColumnName = "CFBR"
        Me.DataColumn4283.DataType = GetType(Integer)
        '
        'DataColumn4284
        '
        Me.DataColumn4284.ColumnName = "FBL"
        Me.DataColumn4284.DataType = GetType(Boolean)
        '
        'DataColumn4285
        '
        Me.DataColumn4285.ColumnName = "CFBL"
        Me.DataColumn4285.DataType = GetType(Integer)
        '
        'DataColumn4286
        '
        Me.DataColumn4286.ColumnName = "WBR"
        Me.DataColumn4286.DataType = GetType(Boolean)
        '
        'DataColumn4287
        '
        Me.DataColumn4287.ColumnName = "CWBR"
        Me.DataColumn4287.DataType = GetType(Integer)
        '
        'DataColumn4288
        '
        Me.DataColumn4288.ColumnName = "WBL"
        Me.DataColumn4288.DataType = GetType(Boolean)
        '
        'DataColumn4289
        '
        Me.DataColumn4289.ColumnName = "CWBL"
        Me.DataColumn4289.DataType = GetType(Integer)
        '
        'DataColumn4290
        '
        Me.DataColumn4290.ColumnName = "UnderShort"
        Me.DataColumn4290.DataType = GetType(Boolean)
        '
        'DataColumn4291
        '
        Me.DataColumn4291.ColumnName = "ColorUnderShort"
        Me.DataColumn4291.DataType = GetType(Integer)
        '
        'DataColumn4292
        '
        Me.DataColumn4292.ColumnName = "Tape"
        Me.DataColumn4292.DataType = GetType(Boolean)
        '
        'DataColumn4293
        '
        Me.DataColumn4293.ColumnName = "UniformSocks"
        Me.DataColumn4293.DataType = GetType(Integer)
        '
        'DataColumn4294
        '
        Me.DataColumn4294.ColumnName = "UniformSleeves"
        Me.DataColumn4294.DataType = GetType(Integer)
        '
        'DataColumn4295
        '
        Me.DataColumn4295.ColumnName = "NeckLength"
        Me.DataColumn4295.DataType = GetType(Integer)
        '
        'DataColumn4296
        '
        Me.DataColumn4296.ColumnName = "NeckWidth"
        Me.DataColumn4296.DataType = GetType(Integer)
        '
        'DataColumn4297
        '
        Me.DataColumn4297.ColumnName = "ShoulderHeight"
        Me.DataColumn4297.DataType = GetType(Integer)
        '
        'DataColumn4298
        '
        Me.DataColumn4298.ColumnName = "ShoulderWidth"
        Me.DataColumn4298.DataType = GetType(Integer)
        '
        'DataColumn4299
        '
        Me.DataColumn4299.ColumnName = "Chest"
        Me.DataColumn4299.DataType = GetType(Integer)
        '
        'DataColumn4300
        '
        Me.DataColumn4300.ColumnName = "Waist"
        Me.DataColumn4300.DataType = GetType(Integer)
        '
        'DataColumn4301
        '
        Me.DataColumn4301.ColumnName = "Arm"
        Me.DataColumn4301.DataType = GetType(Integer)
        '
        'DataColumn4302
        '
        Me.DataColumn4302.ColumnName = "LegCirc"
        Me.DataColumn4302.DataType = GetType(Integer)
        '
        'DataColumn4303
        '
        Me.DataColumn4303.ColumnName = "Calf"
        Me.DataColumn4303.DataType = GetType(Integer)
        '
        'DataColumn4304
        '
        Me.DataColumn4304.ColumnName = "LegLength"
        Me.DataColumn4304.DataType = GetType(Integer)
        '
        'DataColumn4305
        '
        Me.DataColumn4305.ColumnName = "HeadLength"
        Me.DataColumn4305.DataType = GetType(Integer)
        '
        'DataColumn4306
        '
        Me.DataColumn4306.ColumnName = "HeadWidth"
        Me.DataColumn4306.DataType = GetType(Integer)
        '
        'DataColumn4307
        '
        Me.DataColumn4307.ColumnName = "HeadDepth"
        Me.DataColumn4307.DataType = GetType(Integer)
        '
        'DataColumn4308
        '
        Me.DataColumn4308.ColumnName = "SkinColor"
        Me.DataColumn4308.DataType = GetType(Integer)
        '
        'DataColumn4309
        '
        Me.DataColumn4309.ColumnName = "SkinTexture"
        Me.DataColumn4309.DataType = GetType(Integer)
        '
        'DataColumn4310
        '
        Me.DataColumn4310.ColumnName = "FaceKitserver"
        '
        'DataColumn4311
        '
        Me.DataColumn4311.ColumnName = "HairKitserver"
        '
        'DataColumn4312
        '
        Me.DataColumn4312.ColumnName = "BootKitserver"
        '
        'DataColumn4313
        '
        Me.DataColumn4313.ColumnName = "ActiveCallname"
        Me.DataColumn4313.DataType = GetType(Boolean)
        '
        'DataColumn4314
        '
        Me.DataColumn4314.ColumnName = "Reputation"
        Me.DataColumn4314.DataType = GetType(Short)
        '
        'DataColumn4315
        '
        Me.DataColumn4315.ColumnName = "ChipBall"
        Me.DataColumn4315.DataType = GetType(Boolean)
        '
        'DataColumn4316
        '
        Me.DataColumn4316.ColumnName = "SpecialStepOver"
        Me.DataColumn4316.DataType = GetType(Boolean)
        '
        'DataColumn4317
        '
        Me.DataColumn4317.ColumnName = "CruyffTurn"
        Me.DataColumn4317.DataType = GetType(Boolean)
        '
        'DataColumn4318
        '
        Me.DataColumn4318.ColumnName = "OneFootedRoulette"
        Me.DataColumn4318.DataType = GetType(Boolean)
        '
        'DataColumn4319
        '
        Me.DataColumn4319.ColumnName = "ClassicalRoulette"
        Me.DataColumn4319.DataType = GetType(Boolean)
        '
        'DataColumn4320
        '
        Me.DataColumn4320.ColumnName = "SpecialCurling"
        Me.DataColumn4320.DataType = GetType(Boolean)
        '
        'DataColumn4321
        '
        Me.DataColumn4321.ColumnName = "S14"
        Me.DataColumn4321.DataType = GetType(Boolean)
        '
        'DataColumn4322
        '
        Me.DataColumn4322.ColumnName = "S15"
        Me.DataColumn4322.DataType = GetType(Boolean)
        '
        'DataColumn4323
        '
        Me.DataColumn4323.ColumnName = "S16"
        Me.DataColumn4323.DataType = GetType(Boolean)
        '
        'DataColumn4324
        '
        Me.DataColumn4324.ColumnName = "S17"
        Me.DataColumn4324.DataType = GetType(Boolean)
        '
        'DataColumn4325
        '
        Me.DataColumn4325.ColumnName = "S18"
        Me.DataColumn4325.DataType = GetType(Boolean)
        '
        'DataColumn4326
        '
        Me.DataColumn4326.ColumnName = "S19"
        Me.DataColumn4326.DataType = GetType(Boolean)
        '
        'DataColumn4327
        '
        Me.DataColumn4327.ColumnName = "S20"
        Me.DataColumn4327.DataType = GetType(Boolean)
        '
        'DataColumn4328
        '
        Me.DataColumn4328.ColumnName = "S21"
        Me.DataColumn4328.DataType = GetType(Boolean)
        '
        'DataColumn4329
        '
        Me.DataColumn4329.ColumnName = "S22"
        Me.DataColumn4329.DataType = GetType(Boolean)
        '
        'DataColumn4330
        '
        Me.DataColumn4330.ColumnName = "S23"
        Me.DataColumn4330.DataType = GetType(Boolean)
        '
        'DataColumn4331
        '
        Me.DataColumn4331.ColumnName = "P01"
        Me.DataColumn4331.DataType = GetType(Boolean)
        '
        'DataColumn4332
        '
        Me.DataColumn4332.ColumnName = "P02"
        Me.DataColumn4332.DataType = GetType(Boolean)
        '
        'DataColumn4333
        '
        Me.DataColumn4333.ColumnName = "P03"
        Me.DataColumn4333.DataType = GetType(Boolean)
        '
        'DataColumn4334
        '
        Me.DataColumn4334.ColumnName = "P04"
        Me.DataColumn4334.DataType = GetType(Boolean)
        '
        'DataColumn4335
        '
        Me.DataColumn4335.ColumnName = "P05"
        Me.DataColumn4335.DataType = GetType(Boolean)
        '
        'DataColumn4336
        '
        Me.DataColumn4336.ColumnName = "P06"
        Me.DataColumn4336.DataType = GetType(Boolean)
        '
        'DataColumn4337
        '
        Me.DataColumn4337.ColumnName = "P07"
        Me.DataColumn4337.DataType = GetType(Boolean)
        '
        'DataColumn4338
        '
        Me.DataColumn4338.ColumnName = "P08"
        Me.DataColumn4338.DataType = GetType(Boolean)
        '
        'DataColumn4339
        '
        Me.DataColumn4339.ColumnName = "P09"
        Me.DataColumn4339.DataType = GetType(Boolean)
        '
        'DataColumn4340
        '
        Me.DataColumn4340.ColumnName = "P10"
        Me.DataColumn4340.DataType = GetType(Boolean)
        '
        'DataColumn4341
        '
        Me.DataColumn4341.ColumnName = "P11"
        Me.DataColumn4341.DataType = GetType(Boolean)
        '
        'DataColumn4342
        '
        Me.DataColumn4342.ColumnName = "P12"
        Me.DataColumn4342.DataType = GetType(Boolean)
        '
        'DataColumn4343
        '
        Me.DataColumn4343.ColumnName = "P13"
        Me.DataColumn4343.DataType = GetType(Boolean)
        '
        'DataColumn4344
        '
        Me.DataColumn4344.ColumnName = "P14"
        Me.DataColumn4344.DataType = GetType(Boolean)
        '
        'DataColumn4345
        '
        Me.DataColumn4345.ColumnName = "P15"
        Me.DataColumn4345.DataType = GetType(Boolean)
        '
        'DataColumn4346
        '
        Me.DataColumn4346.ColumnName = "P16"
        Me.DataColumn4346.DataType = GetType(Boolean)
        '
        'DataColumn4347
        '
        Me.DataColumn4347.ColumnName = "P17"
        Me.DataColumn4347.DataType = GetType(Boolean)
        '
        'DataColumn4348
        '
        Me.DataColumn4348.ColumnName = "P18"
        Me.DataColumn4348.DataType = GetType(Boolean)
        '
        'DataColumn4349
        '
        Me.DataColumn4349.ColumnName = "P19"
        Me.DataColumn4349.DataType = GetType(Boolean)
        '
        'DataColumn4350
        '
        Me.DataColumn4350.ColumnName = "P20"
        Me.DataColumn4350.DataType = GetType(Boolean)
        '
        'DataColumn4351
        '
        Me.DataColumn4351.ColumnName = "P21"
        Me.DataColumn4351.DataType = GetType(Boolean)
        '
        'DataColumn4352
        '
        Me.DataColumn4352.ColumnName = "Attack_Level"
        Me.DataColumn4352.DataType = GetType(Short)
        '
        'DataColumn4353
        '
        Me.DataColumn4353.ColumnName = "Activation_Face"
        Me.DataColumn4353.DataType = GetType(Short)
        '
        'DataColumn4354
        '
        Me.DataColumn4354.ColumnName = "Untucked"
        Me.DataColumn4354.DataType = GetType(Boolean)
        '
        'DataColumn4355
        '
        Me.DataColumn4355.ColumnName = "Tight_kit"
        Me.DataColumn4355.DataType = GetType(Boolean)
        '
        'DataColumn4356
        '
        Me.DataColumn4356.ColumnName = "Numero_Other"
        '
        'DataColumn4357
        '
        Me.DataColumn4357.ColumnName = "Eyes_Color1"
        Me.DataColumn4357.DataType = GetType(Short)
        '
        'DataColumn4358
        '
        Me.DataColumn4358.ColumnName = "Eyes_Color2"
        Me.DataColumn4358.DataType = GetType(Short)
        '
        'DataColumn4359
        '
        Me.DataColumn4359.ColumnName = "Inners"
        Me.DataColumn4359.DataType = GetType(Boolean)
        '
        'DataColumn4360
        '
        Me.DataColumn4360.ColumnName = "HairMode"
        '
        'DataColumn4361
        '
        Me.DataColumn4361.ColumnName = "Beard_Type"
        Me.DataColumn4361.DataType = GetType(Short)
        '
        'DataColumn4362
        '
        Me.DataColumn4362.ColumnName = "Beard_Darkness"
        Me.DataColumn4362.DataType = GetType(Short)
        '
        'DataColumn4363
        '
        Me.DataColumn4363.ColumnName = "Wrinkles"
        Me.DataColumn4363.DataType = GetType(Short)
        '
        'DataColumn4364
        '
        Me.DataColumn4364.ColumnName = "Facial_Build"
        Me.DataColumn4364.DataType = GetType(Short)
        '
        'DataColumn4365
        '
        Me.DataColumn4365.ColumnName = "Jaw_Width_Height"
        Me.DataColumn4365.DataType = GetType(Short)
        '
        'DataColumn4366
        '
        Me.DataColumn4366.ColumnName = "Jaw_Width_Width"
        Me.DataColumn4366.DataType = GetType(Short)
        '
        'DataColumn4367
        '
        Me.DataColumn4367.ColumnName = "Cheekbone_Size"
        Me.DataColumn4367.DataType = GetType(Short)
        '
        'DataColumn4368
        '
        Me.DataColumn4368.ColumnName = "Cheek_Size"
        Me.DataColumn4368.DataType = GetType(Short)
        '
        'DataColumn4369
        '
        Me.DataColumn4369.ColumnName = "Face_Size"
        Me.DataColumn4369.DataType = GetType(Short)
        '
        'DataColumn4370
        '
        Me.DataColumn4370.ColumnName = "Face_Position"
        Me.DataColumn4370.DataType = GetType(Short)
        '
        'DataColumn4371
        '
        Me.DataColumn4371.ColumnName = "Forehead"
        Me.DataColumn4371.DataType = GetType(Short)
        '
        'DataColumn4372
        '
        Me.DataColumn4372.ColumnName = "Eyebrow_Shape"
        Me.DataColumn4372.DataType = GetType(Short)
        '
        'DataColumn4373
        '
        Me.DataColumn4373.ColumnName = "Eyebrow_Thickness"
        Me.DataColumn4373.DataType = GetType(Short)
        '
        'DataColumn4374
        '
        Me.DataColumn4374.ColumnName = "Eyebrow_Type"
        Me.DataColumn4374.DataType = GetType(Short)
        '
        'DataColumn4375
        '
        Me.DataColumn4375.ColumnName = "Brows_Angle"
        Me.DataColumn4375.DataType = GetType(Short)
        '
        'DataColumn4376
        '
        Me.DataColumn4376.ColumnName = "Brows_Height"
        Me.DataColumn4376.DataType = GetType(Short)
        '
        'DataColumn4377
        '
        Me.DataColumn4377.ColumnName = "Eyebrow_Spacing"
        Me.DataColumn4377.DataType = GetType(Short)
        '
        'DataColumn4378
        '
        Me.DataColumn4378.ColumnName = "Brow_Lenght"
        Me.DataColumn4378.DataType = GetType(Short)
        '
        'DataColumn4379
        '
        Me.DataColumn4379.ColumnName = "Brows_Depth_Forehead"
        Me.DataColumn4379.DataType = GetType(Short)
        '
        'DataColumn4380
        '
        Me.DataColumn4380.ColumnName = "Brows_Darkness"
        Me.DataColumn4380.DataType = GetType(Short)
        '
        'DataColumn4381
        '
        Me.DataColumn4381.ColumnName = "Eyes"
        Me.DataColumn4381.DataType = GetType(Short)
        '
        'DataColumn4382
        '
        Me.DataColumn4382.ColumnName = "Bottom_Eyelid"
        Me.DataColumn4382.DataType = GetType(Short)
        '
        'DataColumn4383
        '
        Me.DataColumn4383.ColumnName = "Eye_Shape"
        Me.DataColumn4383.DataType = GetType(Short)
        '
        'DataColumn4384
        '
        Me.DataColumn4384.ColumnName = "Eye_Size_Upper"
        Me.DataColumn4384.DataType = GetType(Short)
        '
        'DataColumn4385
        '
        Me.DataColumn4385.ColumnName = "Eye_Size_Lower"
        Me.DataColumn4385.DataType = GetType(Short)
        '
        'DataColumn4386
        '
        Me.DataColumn4386.ColumnName = "Eye_Width"
        Me.DataColumn4386.DataType = GetType(Short)
        '
        'DataColumn4387
        '
        Me.DataColumn4387.ColumnName = "Eye_Position_Height"
        Me.DataColumn4387.DataType = GetType(Short)
        '
        'DataColumn4388
        '
        Me.DataColumn4388.ColumnName = "Inner_Eye_Corner"
        Me.DataColumn4388.DataType = GetType(Short)
        '
        'DataColumn4389
        '
        Me.DataColumn4389.ColumnName = "Eye_Corner"
        Me.DataColumn4389.DataType = GetType(Short)
        '
        'DataColumn4390
        '
        Me.DataColumn4390.ColumnName = "Eyes_Depth"
        Me.DataColumn4390.DataType = GetType(Short)
        '
        'DataColumn4391
        '
        Me.DataColumn4391.ColumnName = "Eyes_Pupil_Size"
        Me.DataColumn4391.DataType = GetType(Short)
        '
        'DataColumn4392
        '
        Me.DataColumn4392.ColumnName = "Eye_Position_Distance"
        Me.DataColumn4392.DataType = GetType(Short)
        '
        'DataColumn4393
        '
        Me.DataColumn4393.ColumnName = "Eyes_Pupil_Position_Vertical"
        Me.DataColumn4393.DataType = GetType(Short)
        '
        'DataColumn4394
        '
        Me.DataColumn4394.ColumnName = "Eyes_Pupil_Position_Horizontal"
        Me.DataColumn4394.DataType = GetType(Short)
        '
        'DataColumn4395
        '
        Me.DataColumn4395.ColumnName = "Ear_Shape"
        Me.DataColumn4395.DataType = GetType(Short)
        '
        'DataColumn4396
        '
        Me.DataColumn4396.ColumnName = "Ears_Size_Lenght"
        Me.DataColumn4396.DataType = GetType(Short)
        '
        'DataColumn4397
        '
        Me.DataColumn4397.ColumnName = "Ears_Size_Width"
        Me.DataColumn4397.DataType = GetType(Short)
        '
        'DataColumn4398
        '
        Me.DataColumn4398.ColumnName = "Nose_Depth_Size1"
        Me.DataColumn4398.DataType = GetType(Short)
        '
        'DataColumn4399
        '
        Me.DataColumn4399.ColumnName = "Nose_Depth_Size2"
        Me.DataColumn4399.DataType = GetType(Short)
        '
        'DataColumn4400
        '
        Me.DataColumn4400.ColumnName = "Nasal_Bridge_Width_Lenght"
        Me.DataColumn4400.DataType = GetType(Short)
        '
        'DataColumn4401
        '
        Me.DataColumn4401.ColumnName = "Nasal_Bridge_Width_Width"
        Me.DataColumn4401.DataType = GetType(Short)
        '
        'DataColumn4402
        '
        Me.DataColumn4402.ColumnName = "Nasal_Bridge"
        Me.DataColumn4402.DataType = GetType(Short)
        '
        'DataColumn4403
        '
        Me.DataColumn4403.ColumnName = "Nose_Angle"
        Me.DataColumn4403.DataType = GetType(Short)
        '
        'DataColumn4404
        '
        Me.DataColumn4404.ColumnName = "Nostril_Shape_Angle"
        Me.DataColumn4404.DataType = GetType(Short)
        '
        'DataColumn4405
        '
        Me.DataColumn4405.ColumnName = "Nostril_Shape_Thickness"
        Me.DataColumn4405.DataType = GetType(Short)
        '
        'DataColumn4406
        '
        Me.DataColumn4406.ColumnName = "Nostril_Size"
        Me.DataColumn4406.DataType = GetType(Short)
        '
        'DataColumn4407
        '
        Me.DataColumn4407.ColumnName = "Mouth_Type"
        Me.DataColumn4407.DataType = GetType(Short)
        '
        'DataColumn4408
        '
        Me.DataColumn4408.ColumnName = "Mouth_Width"
        Me.DataColumn4408.DataType = GetType(Short)
        '
        'DataColumn4409
        '
        Me.DataColumn4409.ColumnName = "Mouth_Position"
        Me.DataColumn4409.DataType = GetType(Short)
        '
        'DataColumn4410
        '
        Me.DataColumn4410.ColumnName = "Mouth_Depth_Lip_Protusion"
        Me.DataColumn4410.DataType = GetType(Short)
        '
        'DataColumn4411
        '
        Me.DataColumn4411.ColumnName = "Mouth_Depth"
        Me.DataColumn4411.DataType = GetType(Short)
        '
        'DataColumn4412
        '
        Me.DataColumn4412.ColumnName = "Mouth_Upper_Lip_Thickness"
        Me.DataColumn4412.DataType = GetType(Short)
        '
        'DataColumn4413
        '
        Me.DataColumn4413.ColumnName = "Mouth_Upper_Lip_Shape"
        Me.DataColumn4413.DataType = GetType(Short)
        '
        'DataColumn4414
        '
        Me.DataColumn4414.ColumnName = "Mouth_Lower_Lip_Thickness"
        Me.DataColumn4414.DataType = GetType(Short)
        '
        'DataColumn4415
        '
        Me.DataColumn4415.ColumnName = "Mouth_Lower_Lip_Shape"
        Me.DataColumn4415.DataType = GetType(Short)
        '
        'DataColumn4416
        '
        Me.DataColumn4416.ColumnName = "Mouth_Shape"
        Me.DataColumn4416.DataType = GetType(Short)
        '
        'DataColumn4417
        '
        Me.DataColumn4417.ColumnName = "Jaw_Lenght"
        Me.DataColumn4417.DataType = GetType(Short)
        '
        'DataColumn4418
        '
        Me.DataColumn4418.ColumnName = "Jaw_Width"
        Me.DataColumn4418.DataType = GetType(Short)
        '
        'DataColumn4419
        '
        Me.DataColumn4419.ColumnName = "Jaw_Depth"
        Me.DataColumn4419.DataType = GetType(Short)
        '
        'DataColumn4420
        '
        Me.DataColumn4420.ColumnName = "Hair_Color1_R"
        Me.DataColumn4420.DataType = GetType(UShort)
        '
        'DataColumn4421
        '
        Me.DataColumn4421.ColumnName = "Hair_Color2_G"
        Me.DataColumn4421.DataType = GetType(UShort)
        '
        'DataColumn4422
        '
        Me.DataColumn4422.ColumnName = "Hair_Color3_B"
        Me.DataColumn4422.DataType = GetType(UShort)
        '
        'DataColumn4423
        '
        Me.DataColumn4423.Caption = "Accessory_Hair_Color1_R"
        Me.DataColumn4423.ColumnName = "Accessory_Hair_Color1_R"
        Me.DataColumn4423.DataType = GetType(UShort)
        '
        'DataColumn4424
        '
        Me.DataColumn4424.ColumnName = "Accessory_Hair_Color2_G"
        Me.DataColumn4424.DataType = GetType(UShort)
        '
        'DataColumn4425
        '
        Me.DataColumn4425.ColumnName = "Accessory_Hair_Color3_B"
        Me.DataColumn4425.DataType = GetType(UShort)
        '
        'DataColumn4426
        '
        Me.DataColumn4426.ColumnName = "Beard_Color1_R"
        Me.DataColumn4426.DataType = GetType(UShort)
        '
        'DataColumn4427
        '
        Me.DataColumn4427.ColumnName = "Beard_Color2_G"
        Me.DataColumn4427.DataType = GetType(UShort)
        '
        'DataColumn4428
        '
        Me.DataColumn4428.ColumnName = "Beard_Color3_B"
        Me.DataColumn4428.DataType = GetType(UShort)
        '
        'DataColumn4429
        '
        Me.DataColumn4429.ColumnName = "Eyebrow_Color1_R"
        Me.DataColumn4429.DataType = GetType(UShort)
        '
        'DataColumn4430
        '
        Me.DataColumn4430.ColumnName = "Eyebrow_Color2_G"
        Me.DataColumn4430.DataType = GetType(UShort)
        '
        'DataColumn4431
        '
        Me.DataColumn4431.ColumnName = "Eyebrow_Color3_B"
        Me.DataColumn4431.DataType = GetType(UShort)
        '
        'DataColumn4432
        '
        Me.DataColumn4432.ColumnName = "Fake_ID"
        Me.DataColumn4432.DataType = GetType(UInteger)
        '
        'DataColumn4433
        '
        Me.DataColumn4433.ColumnName = "First_ID"
        Me.DataColumn4433.DataType = GetType(UInteger)
        '
        'DataColumn4434
        '
        Me.DataColumn4434.ColumnName = "CF"
        Me.DataColumn4434.DataType = GetType(Boolean)
        '
        'DataColumn4435
        '
        Me.DataColumn4435.ColumnName = "LWF"
        Me.DataColumn4435.DataType = GetType(Boolean)
        '
        'DataColumn4436
        '
        Me.DataColumn4436.ColumnName = "S24"
        Me.DataColumn4436.DataType = GetType(Boolean)
        '
        'DataColumn4437
        '
        Me.DataColumn4437.ColumnName = "S25"
        Me.DataColumn4437.DataType = GetType(Boolean)
        '
        'DataColumn4438
        '
        Me.DataColumn4438.ColumnName = "S26"
        Me.DataColumn4438.DataType = GetType(Boolean)
        '
        'DataColumn4439
        '
        Me.DataColumn4439.ColumnName = "S01"
        Me.DataColumn4439.DataType = GetType(Boolean)
        '
        'DataColumn4440
        '
        Me.DataColumn4440.ColumnName = "S02"
        Me.DataColumn4440.DataType = GetType(Boolean)
        '
        'DataColumn4441
        '
        Me.DataColumn4441.ColumnName = "S03"
        Me.DataColumn4441.DataType = GetType(Boolean)
        '
        'DataColumn4442
        '
        Me.DataColumn4442.ColumnName = "S04"
        Me.DataColumn4442.DataType = GetType(Boolean)
        '
        'DataColumn4443
        '
        Me.DataColumn4443.ColumnName = "S05"
        Me.DataColumn4443.DataType = GetType(Boolean)
        '
        'DataColumn4444
        '
        Me.DataColumn4444.ColumnName = "S06"
        Me.DataColumn4444.DataType = GetType(Boolean)
        '
        'DataColumn4445
        '
        Me.DataColumn4445.ColumnName = "S07"
        Me.DataColumn4445.DataType = GetType(Boolean)
        '
        'DataColumn4446
        '
        Me.DataColumn4446.ColumnName = "S08"
        Me.DataColumn4446.DataType = GetType(Boolean)
        '
        'DataColumn4447
        '
        Me.DataColumn4447.ColumnName = "S09"
        Me.DataColumn4447.DataType = GetType(Boolean)
        '
        'DataColumn4448
        '
        Me.DataColumn4448.ColumnName = "S10"
        Me.DataColumn4448.DataType = GetType(Boolean)
        '
        'DataColumn4449
        '
        Me.DataColumn4449.ColumnName = "S11"
        Me.DataColumn4449.DataType = GetType(Boolean)
        '
        'DataColumn4450
        '
        Me.DataColumn4450.ColumnName = "S12"
        Me.DataColumn4450.DataType = GetType(Boolean)
        '
        'DataColumn4451
        '
        Me.DataColumn4451.ColumnName = "S13"
        Me.DataColumn4451.DataType = GetType(Boolean)
        '
        'DataColumn4452
        '
        Me.DataColumn4452.ColumnName = "Jaw_Neck_Line"
        Me.DataColumn4452.DataType = GetType(Integer)
        '
        'DataColumn4077
        '
        Me.DataColumn4077.ColumnName = "Japanese_Name"
        '
        'Table_Teams_2013
        '
        Me.Table_Teams_2013.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4453, Me.DataColumn4454, Me.DataColumn4455, Me.DataColumn4456, Me.DataColumn4457, Me.DataColumn4458, Me.DataColumn4459, Me.DataColumn4460, Me.DataColumn4461, Me.DataColumn4462, Me.DataColumn4463, Me.DataColumn4464, Me.DataColumn4465, Me.DataColumn4466, Me.DataColumn4467, Me.DataColumn4468, Me.DataColumn4469, Me.DataColumn4470, Me.DataColumn4471, Me.DataColumn4472, Me.DataColumn4473, Me.DataColumn4474, Me.DataColumn4475, Me.DataColumn4476, Me.DataColumn4477, Me.DataColumn4478, Me.DataColumn4479, Me.DataColumn4480, Me.DataColumn4481, Me.DataColumn4482, Me.DataColumn4483, Me.DataColumn4484, Me.DataColumn4485, Me.DataColumn4486, Me.DataColumn4487, Me.DataColumn4488, Me.DataColumn4489, Me.DataColumn4490, Me.DataColumn4491, Me.DataColumn4492, Me.DataColumn4493, Me.DataColumn4494, Me.DataColumn4495, Me.DataColumn4496, Me.DataColumn4497, Me.DataColumn4498, Me.DataColumn4499, Me.DataColumn4500, Me.DataColumn4501, Me.DataColumn4502, Me.DataColumn4503, Me.DataColumn4504, Me.DataColumn4505, Me.DataColumn4506, Me.DataColumn4507, Me.DataColumn4508, Me.DataColumn4509, Me.DataColumn4510, Me.DataColumn4511, Me.DataColumn4512, Me.DataColumn4513, Me.DataColumn4514, Me.DataColumn4515, Me.DataColumn4516, Me.DataColumn4517, Me.DataColumn4518, Me.DataColumn4519, Me.DataColumn4520, Me.DataColumn4521, Me.DataColumn4522, Me.DataColumn4523, Me.DataColumn4524, Me.DataColumn4525, Me.DataColumn4526, Me.DataColumn4527, Me.DataColumn4528, Me.DataColumn4529, Me.DataColumn4530, Me.DataColumn4531, Me.DataColumn4532, Me.DataColumn4533, Me.DataColumn4534, Me.DataColumn4535, Me.DataColumn4536, Me.DataColumn4537, Me.DataColumn4538, Me.DataColumn4539, Me.DataColumn4540, Me.DataColumn4541, Me.DataColumn4542, Me.DataColumn4543, Me.DataColumn4544, Me.DataColumn4545, Me.DataColumn4546, Me.DataColumn4547, Me.DataColumn4548, Me.DataColumn4549, Me.DataColumn4550, Me.DataColumn4551, Me.DataColumn4552, Me.DataColumn4553, Me.DataColumn4554, Me.DataColumn4555, Me.DataColumn4556, Me.DataColumn4557, Me.DataColumn4558, Me.DataColumn4559, Me.DataColumn4560, Me.DataColumn4561, Me.DataColumn4562, Me.DataColumn4563, Me.DataColumn4564, Me.DataColumn4565, Me.DataColumn4566, Me.DataColumn4567, Me.DataColumn4568, Me.DataColumn4569, Me.DataColumn4570, Me.DataColumn4571, Me.DataColumn4572, Me.DataColumn4573, Me.DataColumn4574, Me.DataColumn4575, Me.DataColumn4576, Me.DataColumn4577, Me.DataColumn4578, Me.DataColumn4579, Me.DataColumn4580, Me.DataColumn4581, Me.DataColumn4582, Me.DataColumn4583, Me.DataColumn4584, Me.DataColumn4585, Me.DataColumn4586, Me.DataColumn4587, Me.DataColumn4588, Me.DataColumn4589, Me.DataColumn4590, Me.DataColumn4591, Me.DataColumn4592, Me.DataColumn4593, Me.DataColumn4594, Me.DataColumn4595, Me.DataColumn4596, Me.DataColumn4597, Me.DataColumn4598, Me.DataColumn4599, Me.DataColumn4600, Me.DataColumn4601, Me.DataColumn4602, Me.DataColumn4603, Me.DataColumn4604, Me.DataColumn4605, Me.DataColumn4606, Me.DataColumn4607, Me.DataColumn4608, Me.DataColumn4609, Me.DataColumn4610, Me.DataColumn4611, Me.DataColumn4612, Me.DataColumn4613, Me.DataColumn4614, Me.DataColumn4615, Me.DataColumn4616, Me.DataColumn4617, Me.DataColumn4618, Me.DataColumn4619, Me.DataColumn4620, Me.DataColumn4621, Me.DataColumn4622, Me.DataColumn4623})
        Me.Table_Teams_2013.TableName = "Table_Teams_2013"
        '
        'DataColumn4453
        '
        Me.DataColumn4453.ColumnName = "Index"
        Me.DataColumn4453.DataType = GetType(Short)
        '
        'DataColumn4454
        '
        Me.DataColumn4454.ColumnName = "TeamName1"
        '
        'DataColumn4455
        '
        Me.DataColumn4455.ColumnName = "TeamAbrev"
        '
        'DataColumn4456
        '
        Me.DataColumn4456.ColumnName = "Stadium"
        Me.DataColumn4456.DataType = GetType(Integer)
        '
        'DataColumn4457
        '
        Me.DataColumn4457.ColumnName = "Chants"
        Me.DataColumn4457.DataType = GetType(Short)
        '
        'DataColumn4458
        '
        Me.DataColumn4458.ColumnName = "Flags"
        Me.DataColumn4458.DataType = GetType(Short)
        '
        'DataColumn4459
        '
        Me.DataColumn4459.ColumnName = "SlotFlag"
        Me.DataColumn4459.DataType = GetType(Short)
        '
        'DataColumn4460
        '
        Me.DataColumn4460.ColumnName = "ActivChant"
        Me.DataColumn4460.DataType = GetType(Boolean)
        '
        'DataColumn4461
        '
        Me.DataColumn4461.ColumnName = "Color1"
        '
        'DataColumn4462
        '
        Me.DataColumn4462.ColumnName = "Color2"
        '
        'DataColumn4463
        '
        Me.DataColumn4463.ColumnName = "Color3"
        '
        'DataColumn4464
        '
        Me.DataColumn4464.ColumnName = "ColorFlag"
        '
        'DataColumn4465
        '
        Me.DataColumn4465.ColumnName = "HomeStadium"
        '
        'DataColumn4466
        '
        Me.DataColumn4466.ColumnName = "Built"
        '
        'DataColumn4467
        '
        Me.DataColumn4467.ColumnName = "Capacity"
        '
        'DataColumn4468
        '
        Me.DataColumn4468.ColumnName = "City"
        '
        'DataColumn4469
        '
        Me.DataColumn4469.ColumnName = "HomeBall"
        '
        'DataColumn4470
        '
        Me.DataColumn4470.ColumnName = "GKHomeLoc"
        Me.DataColumn4470.DataType = GetType(Short)
        '
        'DataColumn4471
        '
        Me.DataColumn4471.ColumnName = "GKAwayLoc"
        Me.DataColumn4471.DataType = GetType(Short)
        '
        'DataColumn4472
        '
        Me.DataColumn4472.ColumnName = "PlHomeLoc"
        Me.DataColumn4472.DataType = GetType(Short)
        '
        'DataColumn4473
        '
        Me.DataColumn4473.ColumnName = "PlAwayLoc"
        Me.DataColumn4473.DataType = GetType(Short)
        '
        'DataColumn4474
        '
        Me.DataColumn4474.ColumnName = "ActivGKHome"
        Me.DataColumn4474.DataType = GetType(Short)
        '
        'DataColumn4475
        '
        Me.DataColumn4475.ColumnName = "ActivGKAway"
        Me.DataColumn4475.DataType = GetType(Short)
        '
        'DataColumn4476
        '
        Me.DataColumn4476.ColumnName = "ActivPlHOme"
        Me.DataColumn4476.DataType = GetType(Short)
        '
        'DataColumn4477
        '
        Me.DataColumn4477.ColumnName = "ActivPlAway"
        Me.DataColumn4477.DataType = GetType(Short)
        '
        'DataColumn4478
        '
        Me.DataColumn4478.ColumnName = "ID_Kits"
        Me.DataColumn4478.DataType = GetType(UShort)
        '
        'DataColumn4479
        '
        Me.DataColumn4479.ColumnName = "ID_Rosters"
        Me.DataColumn4479.DataType = GetType(UShort)
        '
        'DataColumn4480
        '
        Me.DataColumn4480.ColumnName = "ActivID1"
        Me.DataColumn4480.DataType = GetType(Short)
        '
        'DataColumn4481
        '
        Me.DataColumn4481.ColumnName = "ActivID22"
        Me.DataColumn4481.DataType = GetType(Short)
        '
        'DataColumn4482
        '
        Me.DataColumn4482.ColumnName = "IDLogo"
        Me.DataColumn4482.DataType = GetType(Integer)
        '
        'DataColumn4483
        '
        Me.DataColumn4483.ColumnName = "GKHome3DModel"
        Me.DataColumn4483.DataType = GetType(UShort)
        '
        'DataColumn4484
        '
        Me.DataColumn4484.ColumnName = "GKHomeCollar"
        Me.DataColumn4484.DataType = GetType(Short)
        '
        'DataColumn4485
        '
        Me.DataColumn4485.ColumnName = "GKHomeFlag"
        Me.DataColumn4485.DataType = GetType(Boolean)
        '
        'DataColumn4486
        '
        Me.DataColumn4486.ColumnName = "GKHomeBackNameLoc"
        Me.DataColumn4486.DataType = GetType(Short)
        '
        'DataColumn4487
        '
        Me.DataColumn4487.ColumnName = "GKHomeNameShape"
        Me.DataColumn4487.DataType = GetType(Short)
        '
        'DataColumn4488
        '
        Me.DataColumn4488.ColumnName = "GKHomeShortNumPos"
        Me.DataColumn4488.DataType = GetType(Short)
        '
        'DataColumn4489
        '
        Me.DataColumn4489.ColumnName = "GKHomeFrontNumPos"
        Me.DataColumn4489.DataType = GetType(Short)
        '
        'DataColumn4490
        '
        Me.DataColumn4490.ColumnName = "GKHomeShirtColor"
        '
        'DataColumn4491
        '
        Me.DataColumn4491.ColumnName = "PlHome3DModel"
        Me.DataColumn4491.DataType = GetType(UShort)
        '
        'DataColumn4492
        '
        Me.DataColumn4492.Caption = "PlHomeCollar"
        Me.DataColumn4492.ColumnName = "PlHomeCollar"
        Me.DataColumn4492.DataType = GetType(Short)
        '
        'DataColumn4493
        '
        Me.DataColumn4493.ColumnName = "PlHomeFlag"
        Me.DataColumn4493.DataType = GetType(Boolean)
        '
        'DataColumn4494
        '
        Me.DataColumn4494.ColumnName = "PlHomeBackNameLoc"
        Me.DataColumn4494.DataType = GetType(Short)
        '
        'DataColumn4495
        '
        Me.DataColumn4495.ColumnName = "PlHomeNameShape"
        Me.DataColumn4495.DataType = GetType(Short)
        '
        'DataColumn4496
        '
        Me.DataColumn4496.ColumnName = "PlHomeShortNumPos"
        Me.DataColumn4496.DataType = GetType(Short)
        '
        'DataColumn4497
        '
        Me.DataColumn4497.ColumnName = "PlHomeFrontNumPos"
        Me.DataColumn4497.DataType = GetType(Short)
        '
        'DataColumn4498
        '
        Me.DataColumn4498.ColumnName = "PlHomeShirtColor"
        '
        'DataColumn4499
        '
        Me.DataColumn4499.ColumnName = "GKAway3DModel"
        Me.DataColumn4499.DataType = GetType(UShort)
        '
        'DataColumn4500
        '
        Me.DataColumn4500.ColumnName = "GKAwayCollar"
        Me.DataColumn4500.DataType = GetType(Short)
        '
        'DataColumn4501
        '
        Me.DataColumn4501.ColumnName = "GKAwayFlag"
        Me.DataColumn4501.DataType = GetType(Boolean)
        '
        'DataColumn4502
        '
        Me.DataColumn4502.ColumnName = "GKAwayBackNameLoc"
        Me.DataColumn4502.DataType = GetType(Short)
        '
        'DataColumn4503
        '
        Me.DataColumn4503.ColumnName = "GKAwayNameShape"
        Me.DataColumn4503.DataType = GetType(Short)
        '
        'DataColumn4504
        '
        Me.DataColumn4504.ColumnName = "GKAwayShortNumPos"
        Me.DataColumn4504.DataType = GetType(Short)
        '
        'DataColumn4505
        '
        Me.DataColumn4505.ColumnName = "GKAwayFrontNumPos"
        Me.DataColumn4505.DataType = GetType(Short)
        '
        'DataColumn4506
        '
        Me.DataColumn4506.ColumnName = "GKAwayShirtColor"
        '
        'DataColumn4507
        '
        Me.DataColumn4507.ColumnName = "PlAway3DModel"
        Me.DataColumn4507.DataType = GetType(UShort)
        '
        'DataColumn4508
        '
        Me.DataColumn4508.ColumnName = "PlAwayCollar"
        Me.DataColumn4508.DataType = GetType(Short)
        '
        'DataColumn4509
        '
        Me.DataColumn4509.ColumnName = "PlAwayFlag"
        Me.DataColumn4509.DataType = GetType(Boolean)
        '
        'DataColumn4510
        '
        Me.DataColumn4510.ColumnName = "PlAwayBackNameLoc"
        Me.DataColumn4510.DataType = GetType(Short)
        '
        'DataColumn4511
        '
        Me.DataColumn4511.ColumnName = "PlAwayNameShape"
        Me.DataColumn4511.DataType = GetType(Short)
        '
        'DataColumn4512
        '
        Me.DataColumn4512.ColumnName = "PlAwayShortNumPos"
        Me.DataColumn4512.DataType = GetType(Short)
        '
        'DataColumn4513
        '
        Me.DataColumn4513.ColumnName = "PlAwayFrontNumPos"
        Me.DataColumn4513.DataType = GetType(Short)
        '
        'DataColumn4514
        '
        Me.DataColumn4514.ColumnName = "PlAwayShirtColor"
        '
        'DataColumn4515
        '
        Me.DataColumn4515.ColumnName = "ID3"
        Me.DataColumn4515.DataType = GetType(UShort)
        '
        'DataColumn4516
        '
        Me.DataColumn4516.ColumnName = "ID"
        Me.DataColumn4516.DataType = GetType(UShort)
        '
        'DataColumn4517
        '
        Me.DataColumn4517.ColumnName = "GKHomeSleeve"
        Me.DataColumn4517.DataType = GetType(Short)
        '
        'DataColumn4518
        '
        Me.DataColumn4518.ColumnName = "PlHomeSleeve"
        Me.DataColumn4518.DataType = GetType(Short)
        '
        'DataColumn4519
        '
        Me.DataColumn4519.ColumnName = "GKAwaySleeve"
        Me.DataColumn4519.DataType = GetType(Short)
        '
        'DataColumn4520
        '
        Me.DataColumn4520.ColumnName = "PlAwaySleeve"
        Me.DataColumn4520.DataType = GetType(Short)
        '
        'DataColumn4521
        '
        Me.DataColumn4521.ColumnName = "TeamName_French"
        '
        'DataColumn4522
        '
        Me.DataColumn4522.ColumnName = "TeamName_German"
        '
        'DataColumn4523
        '
        Me.DataColumn4523.ColumnName = "TeamName_Italian"
        '
        'DataColumn4524
        '
        Me.DataColumn4524.ColumnName = "TeamName_Spanish"
        '
        'DataColumn4525
        '
        Me.DataColumn4525.ColumnName = "TeamName_Portugues"
        '
        'DataColumn4526
        '
        Me.DataColumn4526.ColumnName = "TeamName_Japanese"
        '
        'DataColumn4527
        '
        Me.DataColumn4527.ColumnName = "TeamName_Korean"
        '
        'DataColumn4528
        '
        Me.DataColumn4528.ColumnName = "TeamName_Chinese"
        '
        'DataColumn4529
        '
        Me.DataColumn4529.ColumnName = "TeamName_USA"
        '
        'DataColumn4530
        '
        Me.DataColumn4530.ColumnName = "TeamName_Polish"
        '
        'DataColumn4531
        '
        Me.DataColumn4531.ColumnName = "TeamName_Mexican"
        '
        'DataColumn4532
        '
        Me.DataColumn4532.ColumnName = "TeamName_Russian"
        '
        'DataColumn4533
        '
        Me.DataColumn4533.ColumnName = "TeamName_Greek"
        '
        'DataColumn4534
        '
        Me.DataColumn4534.ColumnName = "TeamName_Swedish"
        '
        'DataColumn4535
        '
        Me.DataColumn4535.ColumnName = "TeamName_Dutch"
        '
        'DataColumn4536
        '
        Me.DataColumn4536.ColumnName = "Red_1"
        Me.DataColumn4536.DataType = GetType(Short)
        '
        'DataColumn4537
        '
        Me.DataColumn4537.ColumnName = "Green_1"
        Me.DataColumn4537.DataType = GetType(Short)
        '
        'DataColumn4538
        '
        Me.DataColumn4538.ColumnName = "Blue_1"
        Me.DataColumn4538.DataType = GetType(Short)
        '
        'DataColumn4539
        '
        Me.DataColumn4539.ColumnName = "Offset_Banner"
        Me.DataColumn4539.DataType = GetType(Short)
        '
        'DataColumn4540
        '
        Me.DataColumn4540.ColumnName = "GKHomeBack_Num_Pos_LR"
        Me.DataColumn4540.DataType = GetType(Short)
        '
        'DataColumn4541
        '
        Me.DataColumn4541.ColumnName = "GKHomeBack_Num_Size"
        Me.DataColumn4541.DataType = GetType(Short)
        '
        'DataColumn4542
        '
        Me.DataColumn4542.ColumnName = "GKHomeFront_Num_Pos_UD"
        Me.DataColumn4542.DataType = GetType(Short)
        '
        'DataColumn4543
        '
        Me.DataColumn4543.ColumnName = "GKHomeFront_Num_Pos_LR"
        Me.DataColumn4543.DataType = GetType(Short)
        '
        'DataColumn4544
        '
        Me.DataColumn4544.ColumnName = "GKHomeShort_Num_Size"
    End Sub

#End Region


End Class
