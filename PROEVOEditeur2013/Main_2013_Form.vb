Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_2013_Form))
        '
        'GroupBox136
        '
        Me.GroupBox136.Controls.Add(Me.TextBox53)
        Me.GroupBox136.Controls.Add(Me.TextBox54)
        Me.GroupBox136.Controls.Add(Me.TextBox55)
        Me.GroupBox136.Controls.Add(Me.Label544)
        Me.GroupBox136.Controls.Add(Me.Label545)
        Me.GroupBox136.Controls.Add(Me.Label546)
        Me.GroupBox136.Controls.Add(Me.Button44)
        Me.GroupBox136.Controls.Add(Me.TextBox56)
        Me.GroupBox136.Controls.Add(Me.Button45)
        Me.GroupBox136.Controls.Add(Me.Button46)
        Me.GroupBox136.Controls.Add(Me.TextBox57)
        Me.GroupBox136.Location = New System.Drawing.Point(273, 10)
        Me.GroupBox136.Name = "GroupBox136"
        Me.GroupBox136.Size = New System.Drawing.Size(635, 256)
        Me.GroupBox136.TabIndex = 39
        Me.GroupBox136.TabStop = False
        Me.GroupBox136.Text = "Stadium"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(78, 131)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(100, 20)
        Me.TextBox53.TabIndex = 56
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(78, 185)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(100, 20)
        Me.TextBox54.TabIndex = 55
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(78, 158)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(100, 20)
        Me.TextBox55.TabIndex = 54
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label544.Location = New System.Drawing.Point(6, 134)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(41, 13)
        Me.Label544.TabIndex = 53
        Me.Label544.Text = "Name :"
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label545.Location = New System.Drawing.Point(6, 190)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(54, 13)
        Me.Label545.TabIndex = 52
        Me.Label545.Text = "Capacity :"
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label546.Location = New System.Drawing.Point(6, 161)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(33, 13)
        Me.Label546.TabIndex = 51
        Me.Label546.Text = "Built :"
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(150, 226)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(138, 23)
        Me.Button44.TabIndex = 19
        Me.Button44.Text = "Save GDB Stadium"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'TextBox56
        '
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox56.Location = New System.Drawing.Point(153, 21)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox56.Size = New System.Drawing.Size(339, 25)
        Me.TextBox56.TabIndex = 18
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(6, 227)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(138, 23)
        Me.Button45.TabIndex = 17
        Me.Button45.Text = "Load GDB Stadium"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'TextBox57
        '
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox57.Location = New System.Drawing.Point(56, 55)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(511, 22)
        Me.TextBox57.TabIndex = 14
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripBtnJoueur
        '
        Me.ToolStripBtnJoueur.AutoSize = False
        Me.ToolStripBtnJoueur.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnJoueur.Image = My.Resources.Resources.joueurs
        Me.ToolStripBtnJoueur.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnJoueur.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnJoueur.Name = "ToolStripBtnJoueur"
        Me.ToolStripBtnJoueur.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnJoueur.Text = "ToolStripButton1"
        Me.ToolStripBtnJoueur.ToolTipText = "JOUEURS"
        '
        'ToolStripBtnTeam
        '
        Me.ToolStripBtnTeam.AutoSize = False
        Me.ToolStripBtnTeam.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnTeam.Image = My.Resources.Resources.A
        Me.ToolStripBtnTeam.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnTeam.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnTeam.Name = "ToolStripBtnTeam"
        Me.ToolStripBtnTeam.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnTeam.Text = "ToolStripButton1"
        Me.ToolStripBtnTeam.ToolTipText = "EQUIPES"
        '
        'ToolStripBtnTransfer
        '
        Me.ToolStripBtnTransfer.AutoSize = False
        Me.ToolStripBtnTransfer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnTransfer.Image = CType(resources.GetObject("ToolStripBtnTransfer.Image"), System.Drawing.Image)
        Me.ToolStripBtnTransfer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnTransfer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnTransfer.Name = "ToolStripBtnTransfer"
        Me.ToolStripBtnTransfer.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnTransfer.Text = "ToolStripButton1"
        Me.ToolStripBtnTransfer.ToolTipText = "TRANSFERTS"
        '
        'ToolStripBtnOF2
        '
        Me.ToolStripBtnOF2.AutoSize = False
        Me.ToolStripBtnOF2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnOF2.Image = CType(resources.GetObject("ToolStripBtnOF2.Image"), System.Drawing.Image)
        Me.ToolStripBtnOF2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnOF2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnOF2.Name = "ToolStripBtnOF2"
        Me.ToolStripBtnOF2.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnOF2.Text = "ToolStripButton1"
        Me.ToolStripBtnOF2.ToolTipText = "IMPORT OF2"
        '
        'ToolStripBtnStats
        '
        Me.ToolStripBtnStats.AutoSize = False
        Me.ToolStripBtnStats.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnStats.Image = CType(resources.GetObject("ToolStripBtnStats.Image"), System.Drawing.Image)
        Me.ToolStripBtnStats.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnStats.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnStats.Name = "ToolStripBtnStats"
        Me.ToolStripBtnStats.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnStats.Text = "ToolStripButton1"
        Me.ToolStripBtnStats.ToolTipText = "STATS ADJUST"
        '
        'ToolStripBtnCSV
        '
        Me.ToolStripBtnCSV.AutoSize = False
        Me.ToolStripBtnCSV.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnCSV.Image = CType(resources.GetObject("ToolStripBtnCSV.Image"), System.Drawing.Image)
        Me.ToolStripBtnCSV.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnCSV.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnCSV.Name = "ToolStripBtnCSV"
        Me.ToolStripBtnCSV.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnCSV.Text = "ToolStripButton1"
        Me.ToolStripBtnCSV.ToolTipText = "IMPORT .CSV"
        '
        'ToolStripBtnStades
        '
        Me.ToolStripBtnStades.AutoSize = False
        Me.ToolStripBtnStades.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnStades.Image = CType(resources.GetObject("ToolStripBtnStades.Image"), System.Drawing.Image)
        Me.ToolStripBtnStades.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnStades.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnStades.Name = "ToolStripBtnStades"
        Me.ToolStripBtnStades.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnStades.Text = "ToolStripButton1"
        Me.ToolStripBtnStades.ToolTipText = "STADES"
        '
        'ToolStripBtnLigues
        '
        Me.ToolStripBtnLigues.AutoSize = False
        Me.ToolStripBtnLigues.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnLigues.Image = My.Resources.Resources.EPL
        Me.ToolStripBtnLigues.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBtnLigues.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnLigues.Name = "ToolStripBtnLigues"
        Me.ToolStripBtnLigues.Size = New System.Drawing.Size(42, 42)
        Me.ToolStripBtnLigues.Text = "ToolStripButton1"
        Me.ToolStripBtnLigues.ToolTipText = "Stats"
        '
        'DataSet_OF_2011
        '
        Me.DataSet_OF_2011.DataSetName = "NewDataSet"
        Me.DataSet_OF_2011.Tables.AddRange(New System.Data.DataTable() {Me.TableFormationTMPImport_OF2_2011, Me.DtStadiums, Me.DtLeagues, Me.Table_Players_2011, Me.Table_Teams_2011, Me.TableFormationTmpOF1_2011, Me.TableFormationTmp_OF2_2011, Me.TableFormationListPlayer_2011, Me.TableNationalite, Me.TableChants, Me.TableLogos, Me.TableIDPlayers, Me.TableIDTeams, Me.TableXls, Me.TableCallnames, Me.tableFMtoPES, Me.TableBoots, Me.TableBalls, Me.TableKits, Me.Table_Teams_Manager, Me.Table_Teams_Location, Me.Table_Teams_DB_Datas, Me.Table_Leagues_OF})
        '
        'TableFormationTMPImport_OF2_2011
        '
        Me.TableFormationTMPImport_OF2_2011.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn1, Me.DataColumn605, Me.DataColumn609, Me.DataColumn610, Me.DataColumn648, Me.DataColumn649, Me.DataColumn1124, Me.DataColumn1125, Me.DataColumn1126, Me.DataColumn1127, Me.DataColumn1128, Me.DataColumn1129, Me.DataColumn1130, Me.DataColumn1131, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn1149, Me.DataColumn1150, Me.DataColumn1151, Me.DataColumn1152, Me.DataColumn1153, Me.DataColumn1154, Me.DataColumn1155})
        Me.TableFormationTMPImport_OF2_2011.TableName = "TableFormationTMPImport_OF2_2011"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "Nom"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "N°"
        Me.DataColumn32.DataType = GetType(System.Int16)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "IDJoueur"
        Me.DataColumn33.DataType = GetType(System.UInt32)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "Index"
        Me.DataColumn34.DataType = GetType(System.Int16)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "IDLigne"
        Me.DataColumn35.DataType = GetType(System.Int16)
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "PositionEnre"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "PlayerPositionX"
        Me.DataColumn37.DataType = GetType(System.Int16)
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "PlayerPositionY"
        Me.DataColumn38.DataType = GetType(System.Int16)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "PlayerPosition"
        Me.DataColumn39.DataType = GetType(System.Int16)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "PlayerPositionXPA"
        Me.DataColumn43.DataType = GetType(System.Int16)
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "PlayerPositionYPA"
        Me.DataColumn44.DataType = GetType(System.Int16)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "PlayerPositionPA"
        Me.DataColumn45.DataType = GetType(System.Int16)
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "PlayerPositionXPB"
        Me.DataColumn49.DataType = GetType(System.Int16)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "PlayerPositionYPB"
        Me.DataColumn50.DataType = GetType(System.Int16)
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "PlayerPositionPB"
        Me.DataColumn51.DataType = GetType(System.Int16)
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "FKL"
        Me.DataColumn55.DataType = GetType(System.Int16)
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "FKS"
        Me.DataColumn56.DataType = GetType(System.Int16)
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "FK2"
        Me.DataColumn57.DataType = GetType(System.Int16)
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "CKL"
        Me.DataColumn58.DataType = GetType(System.Int16)
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "CKR"
        Me.DataColumn59.DataType = GetType(System.Int16)
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "Pen"
        Me.DataColumn60.DataType = GetType(System.Int16)
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "Cap"
        Me.DataColumn61.DataType = GetType(System.Int16)
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "GamePlanA"
        Me.DataColumn62.DataType = GetType(System.Int16)
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "GamePlanB"
        Me.DataColumn63.DataType = GetType(System.Int16)
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "GamePlanY"
        Me.DataColumn64.DataType = GetType(System.Int16)
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "GamePlanX"
        Me.DataColumn65.DataType = GetType(System.Int16)
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "JoueurMontantAttaque"
        Me.DataColumn66.DataType = GetType(System.Int16)
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "ModifierPlanJeu"
        Me.DataColumn67.DataType = GetType(System.Int16)
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "ChgtAD"
        Me.DataColumn68.DataType = GetType(System.Int16)
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "LigneArriereN"
        Me.DataColumn69.DataType = GetType(System.Int16)
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "HorsJeuN"
        Me.DataColumn70.DataType = GetType(System.Int16)
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "LigneArriereA"
        Me.DataColumn71.DataType = GetType(System.Int16)
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "HorsJeuA"
        Me.DataColumn72.DataType = GetType(System.Int16)
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "LigneArriereB"
        Me.DataColumn73.DataType = GetType(System.Int16)
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "HorsJeuB"
        Me.DataColumn74.DataType = GetType(System.Int16)
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "OverlapCB"
        Me.DataColumn1.DataType = GetType(System.Int16)
        '
        'DataColumn605
        '
        Me.DataColumn605.ColumnName = "PlayerOrder"
        Me.DataColumn605.DataType = GetType(System.Int16)
        '
        'DataColumn609
        '
        Me.DataColumn609.ColumnName = "JoueurMontantAttaque2"
        Me.DataColumn609.DataType = GetType(System.Int16)
        '
        'DataColumn610
        '
        Me.DataColumn610.ColumnName = "JoueurMontantAttaque3"
        Me.DataColumn610.DataType = GetType(System.Int16)
        '
        'DataColumn648
        '
        Me.DataColumn648.ColumnName = "RelinkID"
        '
        'DataColumn649
        '
        Me.DataColumn649.ColumnName = "ActivCL"
        '
        'DataColumn1124
        '
        Me.DataColumn1124.ColumnName = "PlayerSupport"
        Me.DataColumn1124.DataType = GetType(System.Int16)
        '
        'DataColumn1125
        '
        Me.DataColumn1125.ColumnName = "SupportRange"
        Me.DataColumn1125.DataType = GetType(System.Int16)
        '
        'DataColumn1126
        '
        Me.DataColumn1126.ColumnName = "PositionSwitch"
        Me.DataColumn1126.DataType = GetType(System.Int16)
        '
        'DataColumn1127
        '
        Me.DataColumn1127.ColumnName = "AttackingStyle"
        Me.DataColumn1127.DataType = GetType(System.Int16)
        '
        'DataColumn1128
        '
        Me.DataColumn1128.ColumnName = "Pressing"
        Me.DataColumn1128.DataType = GetType(System.Int16)
        '
        'DataColumn1129
        '
        Me.DataColumn1129.ColumnName = "DefensiveLine"
        Me.DataColumn1129.DataType = GetType(System.Int16)
        '
        'DataColumn1130
        '
        Me.DataColumn1130.ColumnName = "Compactness"
        Me.DataColumn1130.DataType = GetType(System.Int16)
        '
        'DataColumn1131
        '
        Me.DataColumn1131.ColumnName = "DefensiveStrategy"
        Me.DataColumn1131.DataType = GetType(System.Int16)
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "PlayerSupportPA"
        Me.DataColumn40.DataType = GetType(System.Int16)
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "SupportRangePA"
        Me.DataColumn41.DataType = GetType(System.Int16)
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "PositionSwitchPA"
        Me.DataColumn42.DataType = GetType(System.Int16)
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "AttackingStylePA"
        Me.DataColumn46.DataType = GetType(System.Int16)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "PressingPA"
        Me.DataColumn47.DataType = GetType(System.Int16)
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "DefensiveLinePA"
        Me.DataColumn48.DataType = GetType(System.Int16)
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "CompactnessPA"
        Me.DataColumn52.DataType = GetType(System.Int16)
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "DefensiveStrategyPA"
        Me.DataColumn53.DataType = GetType(System.Int16)
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "PlayerSupportPB"
        Me.DataColumn54.DataType = GetType(System.Int16)
        '
        'DataColumn1149
        '
        Me.DataColumn1149.ColumnName = "SupportRangePB"
        Me.DataColumn1149.DataType = GetType(System.Int16)
        '
        'DataColumn1150
        '
        Me.DataColumn1150.ColumnName = "PositionSwitchPB"
        Me.DataColumn1150.DataType = GetType(System.Int16)
        '
        'DataColumn1151
        '
        Me.DataColumn1151.ColumnName = "AttackingStylePB"
        Me.DataColumn1151.DataType = GetType(System.Int16)
        '
        'DataColumn1152
        '
        Me.DataColumn1152.ColumnName = "PressingPB"
        Me.DataColumn1152.DataType = GetType(System.Int16)
        '
        'DataColumn1153
        '
        Me.DataColumn1153.ColumnName = "DefensiveLinePB"
        Me.DataColumn1153.DataType = GetType(System.Int16)
        '
        'DataColumn1154
        '
        Me.DataColumn1154.ColumnName = "CompactnessPB"
        Me.DataColumn1154.DataType = GetType(System.Int16)
        '
        'DataColumn1155
        '
        Me.DataColumn1155.ColumnName = "DefensiveStrategyPB"
        Me.DataColumn1155.DataType = GetType(System.Int16)
        '
        'DtStadiums
        '
        Me.DtStadiums.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn108, Me.DataColumn1136, Me.DataColumn1137, Me.DataColumn1138, Me.DataColumn1712, Me.DataColumn1713})
        Me.DtStadiums.TableName = "TableStades_2011"
        '
        'DataColumn108
        '
        Me.DataColumn108.ColumnName = "Nom"
        '
        'DataColumn1136
        '
        Me.DataColumn1136.ColumnName = "ID"
        Me.DataColumn1136.DataType = GetType(System.Int16)
        '
        'DataColumn1137
        '
        Me.DataColumn1137.ColumnName = "Construction"
        Me.DataColumn1137.DataType = GetType(System.UInt32)
        '
        'DataColumn1138
        '
        Me.DataColumn1138.ColumnName = "Seats"
        Me.DataColumn1138.DataType = GetType(System.UInt32)
        '
        'DataColumn1712
        '
        Me.DataColumn1712.ColumnName = "Order"
        '
        'DataColumn1713
        '
        Me.DataColumn1713.ColumnName = "Default_Name"
        '
        'DtLeagues
        '
        Me.DtLeagues.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn109, Me.DataColumn608, Me.DataColumn2356, Me.DataColumn2357, Me.DataColumn2358, Me.DataColumn2359, Me.DataColumn2360, Me.DataColumn2361, Me.DataColumn2362, Me.DataColumn2363, Me.DataColumn2163})
        Me.DtLeagues.TableName = "TableLigues_2011"
        '
        'DataColumn109
        '
        Me.DataColumn109.ColumnName = "Nom"
        '
        'DataColumn608
        '
        Me.DataColumn608.ColumnName = "Activation"
        Me.DataColumn608.DataType = GetType(System.Boolean)
        '
        'DataColumn2356
        '
        Me.DataColumn2356.ColumnName = "ID_Logo"
        Me.DataColumn2356.DataType = GetType(System.Int16)
        '
        'DataColumn2357
        '
        Me.DataColumn2357.ColumnName = "Activ_Logo"
        Me.DataColumn2357.DataType = GetType(System.Int16)
        '
        'DataColumn2358
        '
        Me.DataColumn2358.ColumnName = "Badge"
        Me.DataColumn2358.DataType = GetType(System.Int16)
        '
        'DataColumn2359
        '
        Me.DataColumn2359.ColumnName = "Standing_Ranking"
        Me.DataColumn2359.DataType = GetType(System.Int16)
        '
        'DataColumn2360
        '
        Me.DataColumn2360.ColumnName = "Cards_Collected"
        Me.DataColumn2360.DataType = GetType(System.Int16)
        '
        'DataColumn2361
        '
        Me.DataColumn2361.ColumnName = "Ball_Type"
        Me.DataColumn2361.DataType = GetType(System.Int16)
        '
        'DataColumn2362
        '
        Me.DataColumn2362.ColumnName = "Cup_Match"
        Me.DataColumn2362.DataType = GetType(System.Boolean)
        '
        'DataColumn2363
        '
        Me.DataColumn2363.ColumnName = "Group_Name"
        Me.DataColumn2363.DataType = GetType(System.Int16)
        '
        'DataColumn2163
        '
        Me.DataColumn2163.ColumnName = "Name1"
        '
        'Table_Players_2011
        '
        Me.Table_Players_2011.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn110, Me.DataColumn111, Me.DataColumn112, Me.DataColumn113, Me.DataColumn114, Me.DataColumn115, Me.DataColumn116, Me.DataColumn117, Me.DataColumn118, Me.DataColumn119, Me.DataColumn120, Me.DataColumn121, Me.DataColumn122, Me.DataColumn123, Me.DataColumn124, Me.DataColumn125, Me.DataColumn126, Me.DataColumn127, Me.DataColumn128, Me.DataColumn129, Me.DataColumn130, Me.DataColumn131, Me.DataColumn132, Me.DataColumn133, Me.DataColumn134, Me.DataColumn135, Me.DataColumn136, Me.DataColumn137, Me.DataColumn138, Me.DataColumn139, Me.DataColumn140, Me.DataColumn141, Me.DataColumn142, Me.DataColumn143, Me.DataColumn144, Me.DataColumn145, Me.DataColumn146, Me.DataColumn147, Me.DataColumn148, Me.DataColumn149, Me.DataColumn150, Me.DataColumn151, Me.DataColumn152, Me.DataColumn153, Me.DataColumn154, Me.DataColumn155, Me.DataColumn156, Me.DataColumn157, Me.DataColumn158, Me.DataColumn159, Me.DataColumn160, Me.DataColumn161, Me.DataColumn162, Me.DataColumn163, Me.DataColumn164, Me.DataColumn165, Me.DataColumn166, Me.DataColumn167, Me.DataColumn168, Me.DataColumn169, Me.DataColumn170, Me.DataColumn171, Me.DataColumn172, Me.DataColumn173, Me.DataColumn174, Me.DataColumn175, Me.DataColumn176, Me.DataColumn177, Me.DataColumn178, Me.DataColumn179, Me.DataColumn180, Me.DataColumn181, Me.DataColumn182, Me.DataColumn183, Me.DataColumn184, Me.DataColumn185, Me.DataColumn186, Me.DataColumn187, Me.DataColumn188, Me.DataColumn189, Me.DataColumn190, Me.DataColumn191, Me.DataColumn192, Me.DataColumn193, Me.DataColumn194, Me.DataColumn195, Me.DataColumn196, Me.DataColumn197, Me.DataColumn211, Me.DataColumn212, Me.DataColumn213, Me.DataColumn214, Me.DataColumn215, Me.DataColumn216, Me.DataColumn217, Me.DataColumn218, Me.DataColumn219, Me.DataColumn220, Me.DataColumn221, Me.DataColumn222, Me.DataColumn223, Me.DataColumn224, Me.DataColumn225, Me.DataColumn226, Me.DataColumn227, Me.DataColumn228, Me.DataColumn229, Me.DataColumn230, Me.DataColumn231, Me.DataColumn232, Me.DataColumn233, Me.DataColumn234, Me.DataColumn235, Me.DataColumn236, Me.DataColumn237, Me.DataColumn238, Me.DataColumn239, Me.DataColumn240, Me.DataColumn241, Me.DataColumn242, Me.DataColumn243, Me.DataColumn244, Me.DataColumn245, Me.DataColumn246, Me.DataColumn247, Me.DataColumn248, Me.DataColumn249, Me.DataColumn250, Me.DataColumn251, Me.DataColumn252, Me.DataColumn253, Me.DataColumn254, Me.DataColumn255, Me.DataColumn256, Me.DataColumn1002, Me.DataColumn1024, Me.DataColumn1049, Me.DataColumn1050, Me.DataColumn1051, Me.DataColumn1052, Me.DataColumn1059, Me.DataColumn1060, Me.DataColumn1053, Me.DataColumn1087, Me.DataColumn1088, Me.DataColumn1089, Me.DataColumn1090, Me.DataColumn1091, Me.DataColumn1092, Me.DataColumn1095, Me.DataColumn1096, Me.DataColumn1097, Me.DataColumn1098, Me.DataColumn1099, Me.DataColumn1100, Me.DataColumn1101, Me.DataColumn1102, Me.DataColumn1103, Me.DataColumn1104, Me.DataColumn1105, Me.DataColumn1106, Me.DataColumn1107, Me.DataColumn1108, Me.DataColumn1109, Me.DataColumn1110, Me.DataColumn1111, Me.DataColumn1112, Me.DataColumn1113, Me.DataColumn1114, Me.DataColumn1115, Me.DataColumn1116, Me.DataColumn1117, Me.DataColumn1118, Me.DataColumn1119, Me.DataColumn1120, Me.DataColumn1121, Me.DataColumn1735, Me.DataColumn1737, Me.DataColumn1740, Me.DataColumn1741, Me.DataColumn2294, Me.DataColumn2303, Me.DataColumn2295, Me.DataColumn2296, Me.DataColumn1714, Me.DataColumn2370, Me.DataColumn2371, Me.DataColumn2372, Me.DataColumn2373, Me.DataColumn2374, Me.DataColumn2375, Me.DataColumn2376, Me.DataColumn2377, Me.DataColumn2378, Me.DataColumn2379, Me.DataColumn2380, Me.DataColumn2381, Me.DataColumn2382, Me.DataColumn2383, Me.DataColumn2384, Me.DataColumn2385, Me.DataColumn2386, Me.DataColumn2388, Me.DataColumn2389, Me.DataColumn2390, Me.DataColumn2391, Me.DataColumn2392, Me.DataColumn2393, Me.DataColumn2394, Me.DataColumn2395, Me.DataColumn2396, Me.DataColumn2397, Me.DataColumn2398, Me.DataColumn2399, Me.DataColumn2400, Me.DataColumn2401, Me.DataColumn2402, Me.DataColumn2403, Me.DataColumn2404, Me.DataColumn2405, Me.DataColumn2406, Me.DataColumn2407, Me.DataColumn2408, Me.DataColumn2409, Me.DataColumn2410, Me.DataColumn2411, Me.DataColumn2412, Me.DataColumn2413, Me.DataColumn2414, Me.DataColumn2415, Me.DataColumn2416, Me.DataColumn2417, Me.DataColumn2418, Me.DataColumn2419, Me.DataColumn2420, Me.DataColumn2421, Me.DataColumn2422, Me.DataColumn2423, Me.DataColumn2424, Me.DataColumn2425, Me.DataColumn2426, Me.DataColumn709, Me.DataColumn710, Me.DataColumn711, Me.DataColumn712, Me.DataColumn713, Me.DataColumn714, Me.DataColumn721, Me.DataColumn722, Me.DataColumn723, Me.DataColumn2155, Me.DataColumn2156, Me.DataColumn2157, Me.DataColumn2161, Me.DataColumn2162})
        Me.Table_Players_2011.TableName = "Table_Players_2011"
        '
        'DataColumn110
        '
        Me.DataColumn110.ColumnName = "Index"
        Me.DataColumn110.DataType = GetType(System.Int32)
        '
        'DataColumn111
        '
        Me.DataColumn111.ColumnName = "PlayerID"
        Me.DataColumn111.DataType = GetType(System.Int32)
        '
        'DataColumn112
        '
        Me.DataColumn112.ColumnName = "Nom"
        '
        'DataColumn113
        '
        Me.DataColumn113.ColumnName = "NomDos"
        '
        'DataColumn114
        '
        Me.DataColumn114.ColumnName = "Commentaire"
        Me.DataColumn114.DataType = GetType(System.UInt32)
        '
        'DataColumn115
        '
        Me.DataColumn115.ColumnName = "EspacementLettre"
        Me.DataColumn115.DataType = GetType(System.Int32)
        '
        'DataColumn116
        '
        Me.DataColumn116.ColumnName = "Nationalite"
        '
        'DataColumn117
        '
        Me.DataColumn117.ColumnName = "Age"
        Me.DataColumn117.DataType = GetType(System.Int32)
        '
        'DataColumn118
        '
        Me.DataColumn118.ColumnName = "PiedFort"
        '
        'DataColumn119
        '
        Me.DataColumn119.ColumnName = "Taille"
        Me.DataColumn119.DataType = GetType(System.Int32)
        '
        'DataColumn120
        '
        Me.DataColumn120.ColumnName = "Poids"
        Me.DataColumn120.DataType = GetType(System.Int32)
        '
        'DataColumn121
        '
        Me.DataColumn121.ColumnName = "Typedeprogression"
        Me.DataColumn121.DataType = GetType(System.Int32)
        '
        'DataColumn122
        '
        Me.DataColumn122.ColumnName = "MouvDribble"
        Me.DataColumn122.DataType = GetType(System.Int16)
        '
        'DataColumn123
        '
        Me.DataColumn123.ColumnName = "CoupFranc"
        Me.DataColumn123.DataType = GetType(System.Int16)
        '
        'DataColumn124
        '
        Me.DataColumn124.ColumnName = "Degagement"
        Me.DataColumn124.DataType = GetType(System.Int16)
        '
        'DataColumn125
        '
        Me.DataColumn125.ColumnName = "TirauBut"
        Me.DataColumn125.DataType = GetType(System.Int16)
        '
        'DataColumn126
        '
        Me.DataColumn126.ColumnName = "DanseapresBut1"
        Me.DataColumn126.DataType = GetType(System.Int16)
        '
        'DataColumn127
        '
        Me.DataColumn127.ColumnName = "DanseapresBut2"
        Me.DataColumn127.DataType = GetType(System.Int16)
        '
        'DataColumn128
        '
        Me.DataColumn128.ColumnName = "Coteprefere"
        '
        'DataColumn129
        '
        Me.DataColumn129.ColumnName = "Positionenregistree"
        '
        'DataColumn130
        '
        Me.DataColumn130.ColumnName = "AV"
        Me.DataColumn130.DataType = GetType(System.Boolean)
        '
        'DataColumn131
        '
        Me.DataColumn131.ColumnName = "SA"
        Me.DataColumn131.DataType = GetType(System.Boolean)
        '
        'DataColumn132
        '
        Me.DataColumn132.ColumnName = "AI"
        Me.DataColumn132.DataType = GetType(System.Boolean)
        '
        'DataColumn133
        '
        Me.DataColumn133.ColumnName = "MO"
        Me.DataColumn133.DataType = GetType(System.Boolean)
        '
        'DataColumn134
        '
        Me.DataColumn134.ColumnName = "ML"
        Me.DataColumn134.DataType = GetType(System.Boolean)
        '
        'DataColumn135
        '
        Me.DataColumn135.ColumnName = "MC"
        Me.DataColumn135.DataType = GetType(System.Boolean)
        '
        'DataColumn136
        '
        Me.DataColumn136.ColumnName = "AL"
        Me.DataColumn136.DataType = GetType(System.Boolean)
        '
        'DataColumn137
        '
        Me.DataColumn137.ColumnName = "MdF"
        Me.DataColumn137.DataType = GetType(System.Boolean)
        '
        'DataColumn138
        '
        Me.DataColumn138.ColumnName = "AR"
        Me.DataColumn138.DataType = GetType(System.Boolean)
        '
        'DataColumn139
        '
        Me.DataColumn139.ColumnName = "SAC"
        Me.DataColumn139.DataType = GetType(System.Boolean)
        '
        'DataColumn140
        '
        Me.DataColumn140.ColumnName = "LAC"
        Me.DataColumn140.DataType = GetType(System.Boolean)
        '
        'DataColumn141
        '
        Me.DataColumn141.ColumnName = "GB"
        Me.DataColumn141.DataType = GetType(System.Boolean)
        '
        'DataColumn142
        '
        Me.DataColumn142.ColumnName = "Attaque"
        Me.DataColumn142.DataType = GetType(System.Int32)
        '
        'DataColumn143
        '
        Me.DataColumn143.ColumnName = "Defense"
        Me.DataColumn143.DataType = GetType(System.Int32)
        '
        'DataColumn144
        '
        Me.DataColumn144.ColumnName = "Equilibre"
        Me.DataColumn144.DataType = GetType(System.Int32)
        '
        'DataColumn145
        '
        Me.DataColumn145.ColumnName = "ConditionPhysique"
        Me.DataColumn145.DataType = GetType(System.Int32)
        '
        'DataColumn146
        '
        Me.DataColumn146.ColumnName = "Vitessemaximum"
        Me.DataColumn146.DataType = GetType(System.Int32)
        '
        'DataColumn147
        '
        Me.DataColumn147.ColumnName = "Acceleration"
        Me.DataColumn147.DataType = GetType(System.Int32)
        '
        'DataColumn148
        '
        Me.DataColumn148.ColumnName = "Reaction"
        Me.DataColumn148.DataType = GetType(System.Int32)
        '
        'DataColumn149
        '
        Me.DataColumn149.ColumnName = "Agilite"
        Me.DataColumn149.DataType = GetType(System.Int32)
        '
        'DataColumn150
        '
        Me.DataColumn150.ColumnName = "PrDribble"
        Me.DataColumn150.DataType = GetType(System.Int32)
        '
        'DataColumn151
        '
        Me.DataColumn151.ColumnName = "VtDribble"
        Me.DataColumn151.DataType = GetType(System.Int32)
        '
        'DataColumn152
        '
        Me.DataColumn152.ColumnName = "PrPasseCourte"
        Me.DataColumn152.DataType = GetType(System.Int32)
        '
        'DataColumn153
        '
        Me.DataColumn153.ColumnName = "VtPasseCourte"
        Me.DataColumn153.DataType = GetType(System.Int32)
        '
        'DataColumn154
        '
        Me.DataColumn154.ColumnName = "PrPasseLongue"
        Me.DataColumn154.DataType = GetType(System.Int32)
        '
        'DataColumn155
        '
        Me.DataColumn155.ColumnName = "VtPasseLongue"
        Me.DataColumn155.DataType = GetType(System.Int32)
        '
        'DataColumn156
        '
        Me.DataColumn156.ColumnName = "PrecisionTir"
        Me.DataColumn156.DataType = GetType(System.Int32)
        '
        'DataColumn157
        '
        Me.DataColumn157.ColumnName = "PuissanceTir"
        Me.DataColumn157.DataType = GetType(System.Int32)
        '
        'DataColumn158
        '
        Me.DataColumn158.ColumnName = "TechniqueTir"
        Me.DataColumn158.DataType = GetType(System.Int32)
        '
        'DataColumn159
        '
        Me.DataColumn159.ColumnName = "PrecisionCF"
        Me.DataColumn159.DataType = GetType(System.Int32)
        '
        'DataColumn160
        '
        Me.DataColumn160.ColumnName = "Effet"
        Me.DataColumn160.DataType = GetType(System.Int32)
        '
        'DataColumn161
        '
        Me.DataColumn161.ColumnName = "Tete"
        Me.DataColumn161.DataType = GetType(System.Int32)
        '
        'DataColumn162
        '
        Me.DataColumn162.ColumnName = "Detente"
        Me.DataColumn162.DataType = GetType(System.Int32)
        '
        'DataColumn163
        '
        Me.DataColumn163.ColumnName = "Technique"
        Me.DataColumn163.DataType = GetType(System.Int32)
        '
        'DataColumn164
        '
        Me.DataColumn164.ColumnName = "Agressivite"
        Me.DataColumn164.DataType = GetType(System.Int32)
        '
        'DataColumn165
        '
        Me.DataColumn165.ColumnName = "Mental"
        Me.DataColumn165.DataType = GetType(System.Int32)
        '
        'DataColumn166
        '
        Me.DataColumn166.ColumnName = "TechniqueGardien"
        Me.DataColumn166.DataType = GetType(System.Int32)
        '
        'DataColumn167
        '
        Me.DataColumn167.ColumnName = "Jeud'Equipe"
        Me.DataColumn167.DataType = GetType(System.Int32)
        '
        'DataColumn168
        '
        Me.DataColumn168.ColumnName = "Endurance"
        Me.DataColumn168.DataType = GetType(System.Int32)
        '
        'DataColumn169
        '
        Me.DataColumn169.ColumnName = "PrPiedFaible"
        Me.DataColumn169.DataType = GetType(System.Int32)
        '
        'DataColumn170
        '
        Me.DataColumn170.ColumnName = "FrPiedFaible"
        Me.DataColumn170.DataType = GetType(System.Int32)
        '
        'DataColumn171
        '
        Me.DataColumn171.ColumnName = "FrequenceBlessure"
        '
        'DataColumn172
        '
        Me.DataColumn172.ColumnName = "Dribble"
        Me.DataColumn172.DataType = GetType(System.Boolean)
        '
        'DataColumn173
        '
        Me.DataColumn173.ColumnName = "Garderleballonendribble"
        Me.DataColumn173.DataType = GetType(System.Boolean)
        '
        'DataColumn174
        '
        Me.DataColumn174.ColumnName = "Placement"
        Me.DataColumn174.DataType = GetType(System.Boolean)
        '
        'DataColumn175
        '
        Me.DataColumn175.ColumnName = "Reflexe"
        Me.DataColumn175.DataType = GetType(System.Boolean)
        '
        'DataColumn176
        '
        Me.DataColumn176.ColumnName = "Leader"
        Me.DataColumn176.DataType = GetType(System.Boolean)
        '
        'DataColumn177
        '
        Me.DataColumn177.ColumnName = "Passeur"
        Me.DataColumn177.DataType = GetType(System.Boolean)
        '
        'DataColumn178
        '
        Me.DataColumn178.ColumnName = "Buteur"
        Me.DataColumn178.DataType = GetType(System.Boolean)
        '
        'DataColumn179
        '
        Me.DataColumn179.ColumnName = "Buteur1contre1"
        Me.DataColumn179.DataType = GetType(System.Boolean)
        '
        'DataColumn180
        '
        Me.DataColumn180.ColumnName = "JoueurdePointe"
        Me.DataColumn180.DataType = GetType(System.Boolean)
        '
        'DataColumn181
        '
        Me.DataColumn181.ColumnName = "Lignes"
        Me.DataColumn181.DataType = GetType(System.Boolean)
        '
        'DataColumn182
        '
        Me.DataColumn182.ColumnName = "Tiraucentre"
        Me.DataColumn182.DataType = GetType(System.Boolean)
        '
        'DataColumn183
        '
        Me.DataColumn183.ColumnName = "Cote"
        Me.DataColumn183.DataType = GetType(System.Boolean)
        '
        'DataColumn184
        '
        Me.DataColumn184.ColumnName = "Centre"
        Me.DataColumn184.DataType = GetType(System.Boolean)
        '
        'DataColumn185
        '
        Me.DataColumn185.ColumnName = "Penalty"
        Me.DataColumn185.DataType = GetType(System.Boolean)
        '
        'DataColumn186
        '
        Me.DataColumn186.ColumnName = "PassesansControle"
        Me.DataColumn186.DataType = GetType(System.Boolean)
        '
        'DataColumn187
        '
        Me.DataColumn187.ColumnName = "Exterieur"
        Me.DataColumn187.DataType = GetType(System.Boolean)
        '
        'DataColumn188
        '
        Me.DataColumn188.ColumnName = "Marquage"
        Me.DataColumn188.DataType = GetType(System.Boolean)
        '
        'DataColumn189
        '
        Me.DataColumn189.ColumnName = "TacleGlisse"
        Me.DataColumn189.DataType = GetType(System.Boolean)
        '
        'DataColumn190
        '
        Me.DataColumn190.ColumnName = "Couverture"
        Me.DataColumn190.DataType = GetType(System.Boolean)
        '
        'DataColumn191
        '
        Me.DataColumn191.ColumnName = "DefenseenLigne"
        Me.DataColumn191.DataType = GetType(System.Boolean)
        '
        'DataColumn192
        '
        Me.DataColumn192.ColumnName = "GardiensurPenalty"
        Me.DataColumn192.DataType = GetType(System.Boolean)
        '
        'DataColumn193
        '
        Me.DataColumn193.ColumnName = "Gardien1contre1"
        Me.DataColumn193.DataType = GetType(System.Boolean)
        '
        'DataColumn194
        '
        Me.DataColumn194.ColumnName = "ToucheLongue"
        Me.DataColumn194.DataType = GetType(System.Boolean)
        '
        'DataColumn195
        '
        Me.DataColumn195.ColumnName = "SelNat"
        Me.DataColumn195.DataType = GetType(System.Int32)
        '
        'DataColumn196
        '
        Me.DataColumn196.ColumnName = "Team"
        Me.DataColumn196.DataType = GetType(System.Int32)
        '
        'DataColumn197
        '
        Me.DataColumn197.ColumnName = "Other"
        Me.DataColumn197.DataType = GetType(System.Int32)
        '
        'DataColumn211
        '
        Me.DataColumn211.ColumnName = "Classic"
        Me.DataColumn211.DataType = GetType(System.Int32)
        '
        'DataColumn212
        '
        Me.DataColumn212.ColumnName = "NumeroSelNat"
        '
        'DataColumn213
        '
        Me.DataColumn213.ColumnName = "NumeroClub"
        '
        'DataColumn214
        '
        Me.DataColumn214.ColumnName = "NumeroClassic"
        '
        'DataColumn215
        '
        Me.DataColumn215.ColumnName = "Boots"
        Me.DataColumn215.DataType = GetType(System.UInt16)
        '
        'DataColumn216
        '
        Me.DataColumn216.ColumnName = "Gloves"
        Me.DataColumn216.DataType = GetType(System.Boolean)
        '
        'DataColumn217
        '
        Me.DataColumn217.ColumnName = "FaceSlot"
        Me.DataColumn217.DataType = GetType(System.Int16)
        '
        'DataColumn218
        '
        Me.DataColumn218.ColumnName = "HairSlot"
        Me.DataColumn218.DataType = GetType(System.Int16)
        '
        'DataColumn219
        '
        Me.DataColumn219.ColumnName = "Activation_Hair"
        Me.DataColumn219.DataType = GetType(System.Int16)
        '
        'DataColumn220
        '
        Me.DataColumn220.ColumnName = "LinkingFace"
        Me.DataColumn220.DataType = GetType(System.Boolean)
        '
        'DataColumn221
        '
        Me.DataColumn221.ColumnName = "LinkingHair"
        Me.DataColumn221.DataType = GetType(System.Boolean)
        '
        'DataColumn222
        '
        Me.DataColumn222.ColumnName = "FaceMode"
        '
        'DataColumn223
        '
        Me.DataColumn223.ColumnName = "CRonaldoDribble"
        Me.DataColumn223.DataType = GetType(System.Boolean)
        '
        'DataColumn224
        '
        Me.DataColumn224.ColumnName = "FlipFlapDribble"
        Me.DataColumn224.DataType = GetType(System.Boolean)
        '
        'DataColumn225
        '
        Me.DataColumn225.ColumnName = "PlayerType"
        '
        'DataColumn226
        '
        Me.DataColumn226.ColumnName = "FBR"
        Me.DataColumn226.DataType = GetType(System.Boolean)
        '
        'DataColumn227
        '
        Me.DataColumn227.ColumnName = "CFBR"
        Me.DataColumn227.DataType = GetType(System.Int32)
        '
        'DataColumn228
        '
        Me.DataColumn228.ColumnName = "FBL"
        Me.DataColumn228.DataType = GetType(System.Boolean)
        '
        'DataColumn229
        '
        Me.DataColumn229.ColumnName = "CFBL"
        Me.DataColumn229.DataType = GetType(System.Int32)
        '
        'DataColumn230
        '
        Me.DataColumn230.ColumnName = "WBR"
        Me.DataColumn230.DataType = GetType(System.Boolean)
        '
        'DataColumn231
        '
        Me.DataColumn231.ColumnName = "CWBR"
        Me.DataColumn231.DataType = GetType(System.Int32)
        '
        'DataColumn232
        '
        Me.DataColumn232.ColumnName = "WBL"
        Me.DataColumn232.DataType = GetType(System.Boolean)
        '
        'DataColumn233
        '
        Me.DataColumn233.ColumnName = "CWBL"
        Me.DataColumn233.DataType = GetType(System.Int32)
        '
        'DataColumn234
        '
        Me.DataColumn234.ColumnName = "UnderShort"
        Me.DataColumn234.DataType = GetType(System.Boolean)
        '
        'DataColumn235
        '
        Me.DataColumn235.ColumnName = "ColorUnderShort"
        Me.DataColumn235.DataType = GetType(System.Int32)
        '
        'DataColumn236
        '
        Me.DataColumn236.ColumnName = "Tape"
        Me.DataColumn236.DataType = GetType(System.Boolean)
        '
        'DataColumn237
        '
        Me.DataColumn237.ColumnName = "UniformSocks"
        Me.DataColumn237.DataType = GetType(System.Int32)
        '
        'DataColumn238
        '
        Me.DataColumn238.ColumnName = "UniformSleeves"
        Me.DataColumn238.DataType = GetType(System.Int32)
        '
        'DataColumn239
        '
        Me.DataColumn239.ColumnName = "NeckLength"
        Me.DataColumn239.DataType = GetType(System.Int32)
        '
        'DataColumn240
        '
        Me.DataColumn240.ColumnName = "NeckWidth"
        Me.DataColumn240.DataType = GetType(System.Int32)
        '
        'DataColumn241
        '
        Me.DataColumn241.ColumnName = "ShoulderHeight"
        Me.DataColumn241.DataType = GetType(System.Int32)
        '
        'DataColumn242
        '
        Me.DataColumn242.ColumnName = "ShoulderWidth"
        Me.DataColumn242.DataType = GetType(System.Int32)
        '
        'DataColumn243
        '
        Me.DataColumn243.ColumnName = "Chest"
        Me.DataColumn243.DataType = GetType(System.Int32)
        '
        'DataColumn244
        '
        Me.DataColumn244.ColumnName = "Waist"
        Me.DataColumn244.DataType = GetType(System.Int32)
        '
        'DataColumn245
        '
        Me.DataColumn245.ColumnName = "Arm"
        Me.DataColumn245.DataType = GetType(System.Int32)
        '
        'DataColumn246
        '
        Me.DataColumn246.ColumnName = "LegCirc"
        Me.DataColumn246.DataType = GetType(System.Int32)
        '
        'DataColumn247
        '
        Me.DataColumn247.ColumnName = "Calf"
        Me.DataColumn247.DataType = GetType(System.Int32)
        '
        'DataColumn248
        '
        Me.DataColumn248.ColumnName = "LegLength"
        Me.DataColumn248.DataType = GetType(System.Int32)
        '
        'DataColumn249
        '
        Me.DataColumn249.ColumnName = "HeadLength"
        Me.DataColumn249.DataType = GetType(System.Int32)
        '
        'DataColumn250
        '
        Me.DataColumn250.ColumnName = "HeadWidth"
        Me.DataColumn250.DataType = GetType(System.Int32)
        '
        'DataColumn251
        '
        Me.DataColumn251.ColumnName = "HeadDepth"
        Me.DataColumn251.DataType = GetType(System.Int32)
        '
        'DataColumn252
        '
        Me.DataColumn252.ColumnName = "SkinColor"
        Me.DataColumn252.DataType = GetType(System.Int32)
        '
        'DataColumn253
        '
        Me.DataColumn253.ColumnName = "SkinTexture"
        Me.DataColumn253.DataType = GetType(System.Int32)
        '
        'DataColumn254
        '
        Me.DataColumn254.ColumnName = "FaceKitserver"
        '
        'DataColumn255
        '
        Me.DataColumn255.ColumnName = "HairKitserver"
        '
        'DataColumn256
        '
        Me.DataColumn256.ColumnName = "BootKitserver"
        '
        'DataColumn1002
        '
        Me.DataColumn1002.ColumnName = "ActiveCallname"
        Me.DataColumn1002.DataType = GetType(System.Boolean)
        '
        'DataColumn1024
        '
        Me.DataColumn1024.ColumnName = "Reputation"
        Me.DataColumn1024.DataType = GetType(System.Int16)
        '
        'DataColumn1049
        '
        Me.DataColumn1049.ColumnName = "ChipBall"
        Me.DataColumn1049.DataType = GetType(System.Boolean)
        '
        'DataColumn1050
        '
        Me.DataColumn1050.ColumnName = "SpecialStepOver"
        Me.DataColumn1050.DataType = GetType(System.Boolean)
        '
        'DataColumn1051
        '
        Me.DataColumn1051.ColumnName = "CruyffTurn"
        Me.DataColumn1051.DataType = GetType(System.Boolean)
        '
        'DataColumn1052
        '
        Me.DataColumn1052.ColumnName = "OneFootedRoulette"
        Me.DataColumn1052.DataType = GetType(System.Boolean)
        '
        'DataColumn1059
        '
        Me.DataColumn1059.ColumnName = "ClassicalRoulette"
        Me.DataColumn1059.DataType = GetType(System.Boolean)
        '
        'DataColumn1060
        '
        Me.DataColumn1060.ColumnName = "SpecialCurling"
        Me.DataColumn1060.DataType = GetType(System.Boolean)
        '
        'DataColumn1053
        '
        Me.DataColumn1053.ColumnName = "S14"
        Me.DataColumn1053.DataType = GetType(System.Boolean)
        '
        'DataColumn1087
        '
        Me.DataColumn1087.ColumnName = "S15"
        Me.DataColumn1087.DataType = GetType(System.Boolean)
        '
        'DataColumn1088
        '
        Me.DataColumn1088.ColumnName = "S16"
        Me.DataColumn1088.DataType = GetType(System.Boolean)
        '
        'DataColumn1089
        '
        Me.DataColumn1089.ColumnName = "S17"
        Me.DataColumn1089.DataType = GetType(System.Boolean)
        '
        'DataColumn1090
        '
        Me.DataColumn1090.ColumnName = "S18"
        Me.DataColumn1090.DataType = GetType(System.Boolean)
        '
        'DataColumn1091
        '
        Me.DataColumn1091.ColumnName = "S19"
        Me.DataColumn1091.DataType = GetType(System.Boolean)
        '
        'DataColumn1092
        '
        Me.DataColumn1092.ColumnName = "S20"
        Me.DataColumn1092.DataType = GetType(System.Boolean)
        '
        'DataColumn1095
        '
        Me.DataColumn1095.ColumnName = "S21"
        Me.DataColumn1095.DataType = GetType(System.Boolean)
        '
        'DataColumn1096
        '
        Me.DataColumn1096.ColumnName = "S22"
        Me.DataColumn1096.DataType = GetType(System.Boolean)
        '
        'DataColumn1097
        '
        Me.DataColumn1097.ColumnName = "S23"
        Me.DataColumn1097.DataType = GetType(System.Boolean)
        '
        'DataColumn1098
        '
        Me.DataColumn1098.ColumnName = "P01"
        Me.DataColumn1098.DataType = GetType(System.Boolean)
        '
        'DataColumn1099
        '
        Me.DataColumn1099.ColumnName = "P02"
        Me.DataColumn1099.DataType = GetType(System.Boolean)
        '
        'DataColumn1100
        '
        Me.DataColumn1100.ColumnName = "P03"
        Me.DataColumn1100.DataType = GetType(System.Boolean)
        '
        'DataColumn1101
        '
        Me.DataColumn1101.ColumnName = "P04"
        Me.DataColumn1101.DataType = GetType(System.Boolean)
        '
        'DataColumn1102
        '
        Me.DataColumn1102.ColumnName = "P05"
        Me.DataColumn1102.DataType = GetType(System.Boolean)
        '
        'DataColumn1103
        '
        Me.DataColumn1103.ColumnName = "P06"
        Me.DataColumn1103.DataType = GetType(System.Boolean)
        '
        'DataColumn1104
        '
        Me.DataColumn1104.ColumnName = "P07"
        Me.DataColumn1104.DataType = GetType(System.Boolean)
        '
        'DataColumn1105
        '
        Me.DataColumn1105.ColumnName = "P08"
        Me.DataColumn1105.DataType = GetType(System.Boolean)
        '
        'DataColumn1106
        '
        Me.DataColumn1106.ColumnName = "P09"
        Me.DataColumn1106.DataType = GetType(System.Boolean)
        '
        'DataColumn1107
        '
        Me.DataColumn1107.ColumnName = "P10"
        Me.DataColumn1107.DataType = GetType(System.Boolean)
        '
        'DataColumn1108
        '
        Me.DataColumn1108.ColumnName = "P11"
        Me.DataColumn1108.DataType = GetType(System.Boolean)
        '
        'DataColumn1109
        '
        Me.DataColumn1109.ColumnName = "P12"
        Me.DataColumn1109.DataType = GetType(System.Boolean)
        '
        'DataColumn1110
        '
        Me.DataColumn1110.ColumnName = "P13"
        Me.DataColumn1110.DataType = GetType(System.Boolean)
        '
        'DataColumn1111
        '
        Me.DataColumn1111.ColumnName = "P14"
        Me.DataColumn1111.DataType = GetType(System.Boolean)
        '
        'DataColumn1112
        '
        Me.DataColumn1112.ColumnName = "P15"
        Me.DataColumn1112.DataType = GetType(System.Boolean)
        '
        'DataColumn1113
        '
        Me.DataColumn1113.ColumnName = "P16"
        Me.DataColumn1113.DataType = GetType(System.Boolean)
        '
        'DataColumn1114
        '
        Me.DataColumn1114.ColumnName = "P17"
        Me.DataColumn1114.DataType = GetType(System.Boolean)
        '
        'DataColumn1115
        '
        Me.DataColumn1115.ColumnName = "P18"
        Me.DataColumn1115.DataType = GetType(System.Boolean)
        '
        'DataColumn1116
        '
        Me.DataColumn1116.ColumnName = "P19"
        Me.DataColumn1116.DataType = GetType(System.Boolean)
        '
        'DataColumn1117
        '
        Me.DataColumn1117.ColumnName = "P20"
        Me.DataColumn1117.DataType = GetType(System.Boolean)
        '
        'DataColumn1118
        '
        Me.DataColumn1118.ColumnName = "P21"
        Me.DataColumn1118.DataType = GetType(System.Boolean)
        '
        'DataColumn1119
        '
        Me.DataColumn1119.ColumnName = "Attack_Level"
        Me.DataColumn1119.DataType = GetType(System.Int16)
        '
        'DataColumn1120
        '
        Me.DataColumn1120.ColumnName = "Activation_Face"
        Me.DataColumn1120.DataType = GetType(System.Int16)
        '
        'DataColumn1121
        '
        Me.DataColumn1121.ColumnName = "Untucked"
        Me.DataColumn1121.DataType = GetType(System.Boolean)
        '
        'DataColumn1735
        '
        Me.DataColumn1735.ColumnName = "Tight_kit"
        Me.DataColumn1735.DataType = GetType(System.Boolean)
        '
        'DataColumn1737
        '
        Me.DataColumn1737.ColumnName = "Numero_Other"
        '
        'DataColumn1740
        '
        Me.DataColumn1740.ColumnName = "Eyes_Color1"
        Me.DataColumn1740.DataType = GetType(System.Int16)
        '
        'DataColumn1741
        '
        Me.DataColumn1741.ColumnName = "Eyes_Color2"
        Me.DataColumn1741.DataType = GetType(System.Int16)
        '
        'DataColumn2294
        '
        Me.DataColumn2294.ColumnName = "Inners"
        Me.DataColumn2294.DataType = GetType(System.Boolean)
        '
        'DataColumn2303
        '
        Me.DataColumn2303.ColumnName = "HairMode"
        '
        'DataColumn2295
        '
        Me.DataColumn2295.ColumnName = "Beard_Type"
        Me.DataColumn2295.DataType = GetType(System.Int16)
        '
        'DataColumn2296
        '
        Me.DataColumn2296.ColumnName = "Beard_Darkness"
        Me.DataColumn2296.DataType = GetType(System.Int16)
        '
        'DataColumn1714
        '
        Me.DataColumn1714.ColumnName = "Wrinkles"
        Me.DataColumn1714.DataType = GetType(System.Int16)
        '
        'DataColumn2370
        '
        Me.DataColumn2370.ColumnName = "Facial_Build"
        Me.DataColumn2370.DataType = GetType(System.Int16)
        '
        'DataColumn2371
        '
        Me.DataColumn2371.ColumnName = "Jaw_Width_Height"
        Me.DataColumn2371.DataType = GetType(System.Int16)
        '
        'DataColumn2372
        '
        Me.DataColumn2372.ColumnName = "Jaw_Width_Width"
        Me.DataColumn2372.DataType = GetType(System.Int16)
        '
        'DataColumn2373
        '
        Me.DataColumn2373.ColumnName = "Cheekbone_Size"
        Me.DataColumn2373.DataType = GetType(System.Int16)
        '
        'DataColumn2374
        '
        Me.DataColumn2374.ColumnName = "Cheek_Size"
        Me.DataColumn2374.DataType = GetType(System.Int16)
        '
        'DataColumn2375
        '
        Me.DataColumn2375.ColumnName = "Face_Size"
        Me.DataColumn2375.DataType = GetType(System.Int16)
        '
        'DataColumn2376
        '
        Me.DataColumn2376.ColumnName = "Face_Position"
        Me.DataColumn2376.DataType = GetType(System.Int16)
        '
        'DataColumn2377
        '
        Me.DataColumn2377.ColumnName = "Forehead"
        Me.DataColumn2377.DataType = GetType(System.Int16)
        '
        'DataColumn2378
        '
        Me.DataColumn2378.ColumnName = "Eyebrow_Shape"
        Me.DataColumn2378.DataType = GetType(System.Int16)
        '
        'DataColumn2379
        '
        Me.DataColumn2379.ColumnName = "Eyebrow_Thickness"
        Me.DataColumn2379.DataType = GetType(System.Int16)
        '
        'DataColumn2380
        '
        Me.DataColumn2380.ColumnName = "Eyebrow_Type"
        Me.DataColumn2380.DataType = GetType(System.Int16)
        '
        'DataColumn2381
        '
        Me.DataColumn2381.ColumnName = "Brows_Angle"
        Me.DataColumn2381.DataType = GetType(System.Int16)
        '
        'DataColumn2382
        '
        Me.DataColumn2382.ColumnName = "Brows_Height"
        Me.DataColumn2382.DataType = GetType(System.Int16)
        '
        'DataColumn2383
        '
        Me.DataColumn2383.ColumnName = "Eyebrow_Spacing"
        Me.DataColumn2383.DataType = GetType(System.Int16)
        '
        'DataColumn2384
        '
        Me.DataColumn2384.ColumnName = "Brow_Lenght"
        Me.DataColumn2384.DataType = GetType(System.Int16)
        '
        'DataColumn2385
        '
        Me.DataColumn2385.ColumnName = "Brows_Depth_Forehead"
        Me.DataColumn2385.DataType = GetType(System.Int16)
        '
        'DataColumn2386
        '
        Me.DataColumn2386.ColumnName = "Brows_Darkness"
        Me.DataColumn2386.DataType = GetType(System.Int16)
        '
        'DataColumn2388
        '
        Me.DataColumn2388.ColumnName = "Eyes"
        Me.DataColumn2388.DataType = GetType(System.Int16)
        '
        'DataColumn2389
        '
        Me.DataColumn2389.ColumnName = "Bottom_Eyelid"
        Me.DataColumn2389.DataType = GetType(System.Int16)
        '
        'DataColumn2390
        '
        Me.DataColumn2390.ColumnName = "Eye_Shape"
        Me.DataColumn2390.DataType = GetType(System.Int16)
        '
        'DataColumn2391
        '
        Me.DataColumn2391.ColumnName = "Eye_Size_Upper"
        Me.DataColumn2391.DataType = GetType(System.Int16)
        '
        'DataColumn2392
        '
        Me.DataColumn2392.ColumnName = "Eye_Size_Lower"
        Me.DataColumn2392.DataType = GetType(System.Int16)
        '
        'DataColumn2393
        '
        Me.DataColumn2393.ColumnName = "Eye_Width"
        Me.DataColumn2393.DataType = GetType(System.Int16)
        '
        'DataColumn2394
        '
        Me.DataColumn2394.ColumnName = "Eye_Position_Height"
        Me.DataColumn2394.DataType = GetType(System.Int16)
        '
        'DataColumn2395
        '
        Me.DataColumn2395.ColumnName = "Inner_Eye_Corner"
        Me.DataColumn2395.DataType = GetType(System.Int16)
        '
        'DataColumn2396
        '
        Me.DataColumn2396.ColumnName = "Eye_Corner"
        Me.DataColumn2396.DataType = GetType(System.Int16)
        '
        'DataColumn2397
        '
        Me.DataColumn2397.ColumnName = "Eyes_Depth"
        Me.DataColumn2397.DataType = GetType(System.Int16)
        '
        'DataColumn2398
        '
        Me.DataColumn2398.ColumnName = "Eyes_Pupil_Size"
        Me.DataColumn2398.DataType = GetType(System.Int16)
        '
        'DataColumn2399
        '
        Me.DataColumn2399.ColumnName = "Eye_Position_Distance"
        Me.DataColumn2399.DataType = GetType(System.Int16)
        '
        'DataColumn2400
        '
        Me.DataColumn2400.ColumnName = "Eyes_Pupil_Position_Vertical"
        Me.DataColumn2400.DataType = GetType(System.Int16)
        '
        'DataColumn2401
        '
        Me.DataColumn2401.ColumnName = "Eyes_Pupil_Position_Horizontal"
        Me.DataColumn2401.DataType = GetType(System.Int16)
        '
        'DataColumn2402
        '
        Me.DataColumn2402.ColumnName = "Ear_Shape"
        Me.DataColumn2402.DataType = GetType(System.Int16)
        '
        'DataColumn2403
        '
        Me.DataColumn2403.ColumnName = "Ears_Size_Lenght"
        Me.DataColumn2403.DataType = GetType(System.Int16)
        '
        'DataColumn2404
        '
        Me.DataColumn2404.ColumnName = "Ears_Size_Width"
        Me.DataColumn2404.DataType = GetType(System.Int16)
        '
        'DataColumn2405
        '
        Me.DataColumn2405.ColumnName = "Nose_Depth_Size1"
        Me.DataColumn2405.DataType = GetType(System.Int16)
        '
        'DataColumn2406
        '
        Me.DataColumn2406.ColumnName = "Nose_Depth_Size2"
        Me.DataColumn2406.DataType = GetType(System.Int16)
        '
        'DataColumn2407
        '
        Me.DataColumn2407.ColumnName = "Nasal_Bridge_Width_Lenght"
        Me.DataColumn2407.DataType = GetType(System.Int16)
        '
        'DataColumn2408
        '
        Me.DataColumn2408.ColumnName = "Nasal_Bridge_Width_Width"
        Me.DataColumn2408.DataType = GetType(System.Int16)
        '
        'DataColumn2409
        '
        Me.DataColumn2409.ColumnName = "Nasal_Bridge"
        Me.DataColumn2409.DataType = GetType(System.Int16)
        '
        'DataColumn2410
        '
        Me.DataColumn2410.ColumnName = "Nose_Angle"
        Me.DataColumn2410.DataType = GetType(System.Int16)
        '
        'DataColumn2411
        '
        Me.DataColumn2411.ColumnName = "Nostril_Shape_Angle"
        Me.DataColumn2411.DataType = GetType(System.Int16)
        '
        'DataColumn2412
        '
        Me.DataColumn2412.ColumnName = "Nostril_Shape_Thickness"
        Me.DataColumn2412.DataType = GetType(System.Int16)
        '
        'DataColumn2413
        '
        Me.DataColumn2413.ColumnName = "Nostril_Size"
        Me.DataColumn2413.DataType = GetType(System.Int16)
        '
        'DataColumn2414
        '
        Me.DataColumn2414.ColumnName = "Mouth_Type"
        Me.DataColumn2414.DataType = GetType(System.Int16)
        '
        'DataColumn2415
        '
        Me.DataColumn2415.ColumnName = "Mouth_Width"
        Me.DataColumn2415.DataType = GetType(System.Int16)
        '
        'DataColumn2416
        '
        Me.DataColumn2416.ColumnName = "Mouth_Position"
        Me.DataColumn2416.DataType = GetType(System.Int16)
        '
        'DataColumn2417
        '
        Me.DataColumn2417.ColumnName = "Mouth_Depth_Lip_Protusion"
        Me.DataColumn2417.DataType = GetType(System.Int16)
        '
        'DataColumn2418
        '
        Me.DataColumn2418.ColumnName = "Mouth_Depth"
        Me.DataColumn2418.DataType = GetType(System.Int16)
        '
        'DataColumn2419
        '
        Me.DataColumn2419.ColumnName = "Mouth_Upper_Lip_Thickness"
        Me.DataColumn2419.DataType = GetType(System.Int16)
        '
        'DataColumn2420
        '
        Me.DataColumn2420.ColumnName = "Mouth_Upper_Lip_Shape"
        Me.DataColumn2420.DataType = GetType(System.Int16)
        '
        'DataColumn2421
        '
        Me.DataColumn2421.ColumnName = "Mouth_Lower_Lip_Thickness"
        Me.DataColumn2421.DataType = GetType(System.Int16)
        '
        'DataColumn2422
        '
        Me.DataColumn2422.ColumnName = "Mouth_Lower_Lip_Shape"
        Me.DataColumn2422.DataType = GetType(System.Int16)
        '
        'DataColumn2423
        '
        Me.DataColumn2423.ColumnName = "Mouth_Shape"
        Me.DataColumn2423.DataType = GetType(System.Int16)
        '
        'DataColumn2424
        '
        Me.DataColumn2424.ColumnName = "Jaw_Lenght"
        Me.DataColumn2424.DataType = GetType(System.Int16)
        '
        'DataColumn2425
        '
        Me.DataColumn2425.ColumnName = "Jaw_Width"
        Me.DataColumn2425.DataType = GetType(System.Int16)
        '
        'DataColumn2426
        '
        Me.DataColumn2426.ColumnName = "Jaw_Depth"
        Me.DataColumn2426.DataType = GetType(System.Int16)
        '
        'DataColumn709
        '
        Me.DataColumn709.ColumnName = "Hair_Color1_R"
        Me.DataColumn709.DataType = GetType(System.UInt16)
        '
        'DataColumn710
        '
        Me.DataColumn710.ColumnName = "Hair_Color2_G"
        Me.DataColumn710.DataType = GetType(System.UInt16)
        '
        'DataColumn711
        '
        Me.DataColumn711.ColumnName = "Hair_Color3_B"
        Me.DataColumn711.DataType = GetType(System.UInt16)
        '
        'DataColumn712
        '
        Me.DataColumn712.Caption = "Accessory_Hair_Color1_R"
        Me.DataColumn712.ColumnName = "Accessory_Hair_Color1_R"
        Me.DataColumn712.DataType = GetType(System.UInt16)
        '
        'DataColumn713
        '
        Me.DataColumn713.ColumnName = "Accessory_Hair_Color2_G"
        Me.DataColumn713.DataType = GetType(System.UInt16)
        '
        'DataColumn714
        '
        Me.DataColumn714.ColumnName = "Accessory_Hair_Color3_B"
        Me.DataColumn714.DataType = GetType(System.UInt16)
        '
        'DataColumn721
        '
        Me.DataColumn721.ColumnName = "Beard_Color1_R"
        Me.DataColumn721.DataType = GetType(System.UInt16)
        '
        'DataColumn722
        '
        Me.DataColumn722.ColumnName = "Beard_Color2_G"
        Me.DataColumn722.DataType = GetType(System.UInt16)
        '
        'DataColumn723
        '
        Me.DataColumn723.ColumnName = "Beard_Color3_B"
        Me.DataColumn723.DataType = GetType(System.UInt16)
        '
        'DataColumn2155
        '
        Me.DataColumn2155.ColumnName = "Eyebrow_Color1_R"
        Me.DataColumn2155.DataType = GetType(System.UInt16)
        '
        'DataColumn2156
        '
        Me.DataColumn2156.ColumnName = "Eyebrow_Color2_G"
        Me.DataColumn2156.DataType = GetType(System.UInt16)
        '
        'DataColumn2157
        '
        Me.DataColumn2157.ColumnName = "Eyebrow_Color3_B"
        Me.DataColumn2157.DataType = GetType(System.UInt16)
        '
        'DataColumn2161
        '
        Me.DataColumn2161.ColumnName = "Fake_ID"
        Me.DataColumn2161.DataType = GetType(System.UInt32)
        '
        'DataColumn2162
        '
        Me.DataColumn2162.ColumnName = "First_ID"
        Me.DataColumn2162.DataType = GetType(System.UInt32)
        '
    End Sub

#End Region

End Class
