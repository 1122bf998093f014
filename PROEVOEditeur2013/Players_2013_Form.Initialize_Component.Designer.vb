Partial Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripListPlayer = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboSelec = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnSave_Basic_Infos = New System.Windows.Forms.Button()
        Me.TextBox_Nb_Team3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Nb_Team2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Nb_Team1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Team3 = New System.Windows.Forms.TextBox()
        Me.Panel_Team3 = New System.Windows.Forms.Panel()
        Me.TextBox_Team2 = New System.Windows.Forms.TextBox()
        Me.Panel_Team2 = New System.Windows.Forms.Panel()
        Me.TextBox_Team1 = New System.Windows.Forms.TextBox()
        Me.Panel_Team1 = New System.Windows.Forms.Panel()
        Me.CheckBox_GK = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SW = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LB = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CB = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_RWF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SS = New System.Windows.Forms.CheckBox()
        Me.ComboPosEnreg = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ComboCotePref = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CheckBox_Edit_Player_ID = New System.Windows.Forms.CheckBox()
        Me.Button_character_Map = New System.Windows.Forms.Button()
        Me.Button_Calculate_Reputation = New System.Windows.Forms.Button()
        Me.Label1113 = New System.Windows.Forms.Label()
        Me.Label1112 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label1079 = New System.Windows.Forms.Label()
        Me.NumericUpDownReputation = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_Real_Player_ID = New System.Windows.Forms.TextBox()
        Me.ComboBoxGrowthType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCommentaire = New System.Windows.Forms.ComboBox()
        Me.TextBoxIndex = New System.Windows.Forms.TextBox()
        Me.TextBoxPlayerType = New System.Windows.Forms.TextBox()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.Label405 = New System.Windows.Forms.Label()
        Me.NUDTaille = New System.Windows.Forms.NumericUpDown()
        Me.NUDPoids = New System.Windows.Forms.NumericUpDown()
        Me.NUDAge = New System.Windows.Forms.NumericUpDown()
        Me.NUDSpacing = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextProgres = New System.Windows.Forms.TextBox()
        Me.ComboPiedFort = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextNomDos = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextNom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label1034 = New System.Windows.Forms.Label()
        Me.Label739 = New System.Windows.Forms.Label()
        Me.NUD_StatsIndiv = New System.Windows.Forms.NumericUpDown()
        Me.ButtonM10 = New System.Windows.Forms.Button()
        Me.ButtonM5 = New System.Windows.Forms.Button()
        Me.ButtonP10 = New System.Windows.Forms.Button()
        Me.ButtonM2 = New System.Windows.Forms.Button()
        Me.ButtonP5 = New System.Windows.Forms.Button()
        Me.ButtonP2 = New System.Windows.Forms.Button()
        Me.BtnSave_Skills = New System.Windows.Forms.Button()
        Me.NUDPrecisionTir = New System.Windows.Forms.NumericUpDown()
        Me.NUDVtPasseLongue = New System.Windows.Forms.NumericUpDown()
        Me.NUDJeuEquipe = New System.Windows.Forms.NumericUpDown()
        Me.NUDTechniqueGardien = New System.Windows.Forms.NumericUpDown()
        Me.NUDMental = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Attack_Resistance = New System.Windows.Forms.NumericUpDown()
        Me.NUDTechnique = New System.Windows.Forms.NumericUpDown()
        Me.NUDDetente = New System.Windows.Forms.NumericUpDown()
        Me.NUDTete = New System.Windows.Forms.NumericUpDown()
        Me.NUDEffet = New System.Windows.Forms.NumericUpDown()
        Me.NUDPrecisionCF = New System.Windows.Forms.NumericUpDown()
        Me.NUDPuissanceTir = New System.Windows.Forms.NumericUpDown()
        Me.NUDAttaque = New System.Windows.Forms.NumericUpDown()
        Me.NUDPrPasseLongue = New System.Windows.Forms.NumericUpDown()
        Me.NUDVtPasseCourte = New System.Windows.Forms.NumericUpDown()
        Me.NUDPrPasseCourte = New System.Windows.Forms.NumericUpDown()
        Me.NUDVtDribble = New System.Windows.Forms.NumericUpDown()
        Me.NUDPrDribble = New System.Windows.Forms.NumericUpDown()
        Me.NUDAgilite = New System.Windows.Forms.NumericUpDown()
        Me.NUDReaction = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Defence_Resistance = New System.Windows.Forms.NumericUpDown()
        Me.NUDVitesseMaximum = New System.Windows.Forms.NumericUpDown()
        Me.NUDConditionPhysique = New System.Windows.Forms.NumericUpDown()
        Me.NUDEquilibre = New System.Windows.Forms.NumericUpDown()
        Me.NUDDefense = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl14 = New System.Windows.Forms.TabControl()
        Me.TabPage69 = New System.Windows.Forms.TabPage()
        Me.GroupBox97 = New System.Windows.Forms.GroupBox()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.NUDLegL = New System.Windows.Forms.NumericUpDown()
        Me.Label415 = New System.Windows.Forms.Label()
        Me.NUDCalf = New System.Windows.Forms.NumericUpDown()
        Me.Label416 = New System.Windows.Forms.Label()
        Me.NUDLegC = New System.Windows.Forms.NumericUpDown()
        Me.Label417 = New System.Windows.Forms.Label()
        Me.NUDArm = New System.Windows.Forms.NumericUpDown()
        Me.Label418 = New System.Windows.Forms.Label()
        Me.NUDWaist = New System.Windows.Forms.NumericUpDown()
        Me.Label419 = New System.Windows.Forms.Label()
        Me.NUDChest = New System.Windows.Forms.NumericUpDown()
        Me.Label420 = New System.Windows.Forms.Label()
        Me.NUDShoulderW = New System.Windows.Forms.NumericUpDown()
        Me.Label421 = New System.Windows.Forms.Label()
        Me.NUDShoulderH = New System.Windows.Forms.NumericUpDown()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.NUDNeckW = New System.Windows.Forms.NumericUpDown()
        Me.Label423 = New System.Windows.Forms.Label()
        Me.NUDNeckL = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox193 = New System.Windows.Forms.GroupBox()
        Me.Label1375 = New System.Windows.Forms.Label()
        Me.NumericUpDown146 = New System.Windows.Forms.NumericUpDown()
        Me.Label1376 = New System.Windows.Forms.Label()
        Me.NumericUpDown147 = New System.Windows.Forms.NumericUpDown()
        Me.Label1377 = New System.Windows.Forms.Label()
        Me.NumericUpDown148 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox200 = New System.Windows.Forms.GroupBox()
        Me.Label1396 = New System.Windows.Forms.Label()
        Me.NumericUpDown160 = New System.Windows.Forms.NumericUpDown()
        Me.Label1397 = New System.Windows.Forms.Label()
        Me.NumericUpDown161 = New System.Windows.Forms.NumericUpDown()
        Me.Label1398 = New System.Windows.Forms.Label()
        Me.NumericUpDown162 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox100 = New System.Windows.Forms.GroupBox()
        Me.Label1362 = New System.Windows.Forms.Label()
        Me.NumericUpDown133 = New System.Windows.Forms.NumericUpDown()
        Me.Label1363 = New System.Windows.Forms.Label()
        Me.NumericUpDown134 = New System.Windows.Forms.NumericUpDown()
        Me.Label1364 = New System.Windows.Forms.Label()
        Me.NumericUpDown135 = New System.Windows.Forms.NumericUpDown()
        Me.Label1365 = New System.Windows.Forms.Label()
        Me.NumericUpDown136 = New System.Windows.Forms.NumericUpDown()
        Me.Label1366 = New System.Windows.Forms.Label()
        Me.NumericUpDown137 = New System.Windows.Forms.NumericUpDown()
        Me.Label1367 = New System.Windows.Forms.Label()
        Me.NumericUpDown138 = New System.Windows.Forms.NumericUpDown()
        Me.Label1368 = New System.Windows.Forms.Label()
        Me.NumericUpDown139 = New System.Windows.Forms.NumericUpDown()
        Me.Label1369 = New System.Windows.Forms.Label()
        Me.NumericUpDown140 = New System.Windows.Forms.NumericUpDown()
        Me.Label413 = New System.Windows.Forms.Label()
        Me.NumericUpDown126 = New System.Windows.Forms.NumericUpDown()
        Me.Label411 = New System.Windows.Forms.Label()
        Me.Label1354 = New System.Windows.Forms.Label()
        Me.NUDHeadL = New System.Windows.Forms.NumericUpDown()
        Me.NUDHeadW = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxSkinColor = New System.Windows.Forms.TextBox()
        Me.NUDHeadD = New System.Windows.Forms.NumericUpDown()
        Me.NUDSkinTexture = New System.Windows.Forms.NumericUpDown()
        Me.Label412 = New System.Windows.Forms.Label()
        Me.NUDSkinColor = New System.Windows.Forms.NumericUpDown()
        Me.Label408 = New System.Windows.Forms.Label()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.GroupBox181 = New System.Windows.Forms.GroupBox()
        Me.ComboBox42 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Beard_Color = New System.Windows.Forms.PictureBox()
        Me.Label1313 = New System.Windows.Forms.Label()
        Me.Label1312 = New System.Windows.Forms.Label()
        Me.PictureBox_Edit_Beard = New System.Windows.Forms.PictureBox()
        Me.ComboBox_Beard_Type = New System.Windows.Forms.ComboBox()
        Me.Label1311 = New System.Windows.Forms.Label()
        Me.TabPage77 = New System.Windows.Forms.TabPage()
        Me.GroupBox213 = New System.Windows.Forms.GroupBox()
        Me.Label1413 = New System.Windows.Forms.Label()
        Me.NumericUpDown177 = New System.Windows.Forms.NumericUpDown()
        Me.Label1414 = New System.Windows.Forms.Label()
        Me.NumericUpDown178 = New System.Windows.Forms.NumericUpDown()
        Me.Label1415 = New System.Windows.Forms.Label()
        Me.NumericUpDown179 = New System.Windows.Forms.NumericUpDown()
        Me.Label1416 = New System.Windows.Forms.Label()
        Me.NumericUpDown180 = New System.Windows.Forms.NumericUpDown()
        Me.Label1408 = New System.Windows.Forms.Label()
        Me.NumericUpDown172 = New System.Windows.Forms.NumericUpDown()
        Me.Label1409 = New System.Windows.Forms.Label()
        Me.NumericUpDown173 = New System.Windows.Forms.NumericUpDown()
        Me.Label1410 = New System.Windows.Forms.Label()
        Me.NumericUpDown174 = New System.Windows.Forms.NumericUpDown()
        Me.Label1411 = New System.Windows.Forms.Label()
        Me.NumericUpDown175 = New System.Windows.Forms.NumericUpDown()
        Me.Label1412 = New System.Windows.Forms.Label()
        Me.NumericUpDown176 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox191 = New System.Windows.Forms.GroupBox()
        Me.Label1395 = New System.Windows.Forms.Label()
        Me.NumericUpDown159 = New System.Windows.Forms.NumericUpDown()
        Me.Label1378 = New System.Windows.Forms.Label()
        Me.NumericUpDown149 = New System.Windows.Forms.NumericUpDown()
        Me.Label1379 = New System.Windows.Forms.Label()
        Me.NumericUpDown150 = New System.Windows.Forms.NumericUpDown()
        Me.Label1387 = New System.Windows.Forms.Label()
        Me.NumericUpDown151 = New System.Windows.Forms.NumericUpDown()
        Me.Label1388 = New System.Windows.Forms.Label()
        Me.NumericUpDown152 = New System.Windows.Forms.NumericUpDown()
        Me.Label1389 = New System.Windows.Forms.Label()
        Me.NumericUpDown153 = New System.Windows.Forms.NumericUpDown()
        Me.Label1390 = New System.Windows.Forms.Label()
        Me.NumericUpDown154 = New System.Windows.Forms.NumericUpDown()
        Me.Label1391 = New System.Windows.Forms.Label()
        Me.NumericUpDown155 = New System.Windows.Forms.NumericUpDown()
        Me.Label1392 = New System.Windows.Forms.Label()
        Me.NumericUpDown156 = New System.Windows.Forms.NumericUpDown()
        Me.Label1393 = New System.Windows.Forms.Label()
        Me.NumericUpDown157 = New System.Windows.Forms.NumericUpDown()
        Me.Label1394 = New System.Windows.Forms.Label()
        Me.NumericUpDown158 = New System.Windows.Forms.NumericUpDown()
        Me.Label1361 = New System.Windows.Forms.Label()
        Me.NumericUpDown132 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox285 = New System.Windows.Forms.TextBox()
        Me.Label1274 = New System.Windows.Forms.Label()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_EyesColor2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown109 = New System.Windows.Forms.NumericUpDown()
        Me.Label1282 = New System.Windows.Forms.Label()
        Me.Label1353 = New System.Windows.Forms.Label()
        Me.Label1283 = New System.Windows.Forms.Label()
        Me.NumericUpDown110 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox110 = New System.Windows.Forms.GroupBox()
        Me.Label1370 = New System.Windows.Forms.Label()
        Me.NumericUpDown141 = New System.Windows.Forms.NumericUpDown()
        Me.Label1371 = New System.Windows.Forms.Label()
        Me.NumericUpDown142 = New System.Windows.Forms.NumericUpDown()
        Me.Label1372 = New System.Windows.Forms.Label()
        Me.NumericUpDown143 = New System.Windows.Forms.NumericUpDown()
        Me.Label1373 = New System.Windows.Forms.Label()
        Me.NumericUpDown144 = New System.Windows.Forms.NumericUpDown()
        Me.Label1374 = New System.Windows.Forms.Label()
        Me.NumericUpDown145 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox_Eyebrow_Color = New System.Windows.Forms.PictureBox()
        Me.Label1359 = New System.Windows.Forms.Label()
        Me.Label1358 = New System.Windows.Forms.Label()
        Me.NumericUpDown130 = New System.Windows.Forms.NumericUpDown()
        Me.Label1355 = New System.Windows.Forms.Label()
        Me.Label1356 = New System.Windows.Forms.Label()
        Me.NumericUpDown127 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown128 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown129 = New System.Windows.Forms.NumericUpDown()
        Me.Label1357 = New System.Windows.Forms.Label()
        Me.GroupBox192 = New System.Windows.Forms.GroupBox()
        Me.Label1399 = New System.Windows.Forms.Label()
        Me.NumericUpDown163 = New System.Windows.Forms.NumericUpDown()
        Me.Label1400 = New System.Windows.Forms.Label()
        Me.NumericUpDown164 = New System.Windows.Forms.NumericUpDown()
        Me.Label1401 = New System.Windows.Forms.Label()
        Me.NumericUpDown165 = New System.Windows.Forms.NumericUpDown()
        Me.Label1402 = New System.Windows.Forms.Label()
        Me.NumericUpDown166 = New System.Windows.Forms.NumericUpDown()
        Me.Label1403 = New System.Windows.Forms.Label()
        Me.NumericUpDown167 = New System.Windows.Forms.NumericUpDown()
        Me.Label1404 = New System.Windows.Forms.Label()
        Me.NumericUpDown168 = New System.Windows.Forms.NumericUpDown()
        Me.Label1405 = New System.Windows.Forms.Label()
        Me.NumericUpDown169 = New System.Windows.Forms.NumericUpDown()
        Me.Label1406 = New System.Windows.Forms.Label()
        Me.NumericUpDown170 = New System.Windows.Forms.NumericUpDown()
        Me.Label1407 = New System.Windows.Forms.Label()
        Me.NumericUpDown171 = New System.Windows.Forms.NumericUpDown()
        Me.Label1360 = New System.Windows.Forms.Label()
        Me.NumericUpDown131 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox206 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Face_Preview = New System.Windows.Forms.PictureBox()
        Me.BtnSave_Appearance = New System.Windows.Forms.Button()
        Me.GroupBox91 = New System.Windows.Forms.GroupBox()
        Me.CheckBox139 = New System.Windows.Forms.CheckBox()
        Me.Label1289 = New System.Windows.Forms.Label()
        Me.ComboBoxHairMode = New System.Windows.Forms.ComboBox()
        Me.ComboBoxScanFaceFile = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSpecialHair = New System.Windows.Forms.ComboBox()
        Me.Label550 = New System.Windows.Forms.Label()
        Me.ComboBoxSpecialFace = New System.Windows.Forms.ComboBox()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.TextBoxBinHair = New System.Windows.Forms.TextBox()
        Me.Label498 = New System.Windows.Forms.Label()
        Me.TextBoxBinFace = New System.Windows.Forms.TextBox()
        Me.TextBoxActivation2 = New System.Windows.Forms.TextBox()
        Me.ButtonFacesRelink = New System.Windows.Forms.Button()
        Me.Label406 = New System.Windows.Forms.Label()
        Me.ComboBoxFaceMode = New System.Windows.Forms.ComboBox()
        Me.TextBoxActivation = New System.Windows.Forms.TextBox()
        Me.Label401 = New System.Windows.Forms.Label()
        Me.Label402 = New System.Windows.Forms.Label()
        Me.GroupBox190 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Edit_Hairs = New System.Windows.Forms.PictureBox()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.Label1417 = New System.Windows.Forms.Label()
        Me.PictureBox_Acc_Hair_Color = New System.Windows.Forms.PictureBox()
        Me.Label1273 = New System.Windows.Forms.Label()
        Me.PictureBox_Hair_Color = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label1310 = New System.Windows.Forms.Label()
        Me.Label1309 = New System.Windows.Forms.Label()
        Me.PictureBoxBoots = New System.Windows.Forms.PictureBox()
        Me.Label1288 = New System.Windows.Forms.Label()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.Label1287 = New System.Windows.Forms.Label()
        Me.Label1286 = New System.Windows.Forms.Label()
        Me.CheckBox_tight_kit = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Untucked = New System.Windows.Forms.CheckBox()
        Me.Label410 = New System.Windows.Forms.Label()
        Me.ComboBoxUniSleeves = New System.Windows.Forms.ComboBox()
        Me.Label424 = New System.Windows.Forms.Label()
        Me.ComboBoxUniSocks = New System.Windows.Forms.ComboBox()
        Me.TextBoxCUS = New System.Windows.Forms.TextBox()
        Me.TextBoxCWBL = New System.Windows.Forms.TextBox()
        Me.TextBoxCWBR = New System.Windows.Forms.TextBox()
        Me.ComboBoxCWBL = New System.Windows.Forms.ComboBox()
        Me.CheckBoxWBL = New System.Windows.Forms.CheckBox()
        Me.ComboBoxCWBR = New System.Windows.Forms.ComboBox()
        Me.CheckBoxWBR = New System.Windows.Forms.CheckBox()
        Me.TextBoxCFBL = New System.Windows.Forms.TextBox()
        Me.TextBoxCFBR = New System.Windows.Forms.TextBox()
        Me.ComboBoxCFBL = New System.Windows.Forms.ComboBox()
        Me.CheckBoxFBL = New System.Windows.Forms.CheckBox()
        Me.ComboBoxCFBR = New System.Windows.Forms.ComboBox()
        Me.CheckBoxFBR = New System.Windows.Forms.CheckBox()
        Me.ComboBoxCUS = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Boots_Player = New System.Windows.Forms.ComboBox()
        Me.CheckBoxGloves = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUndershort = New System.Windows.Forms.CheckBox()
        Me.CheckBoxTape = New System.Windows.Forms.CheckBox()
        Me.NUDCF = New System.Windows.Forms.NumericUpDown()
        Me.NUDDribble = New System.Windows.Forms.NumericUpDown()
        Me.NUDTAB = New System.Windows.Forms.NumericUpDown()
        Me.NUDDeg = New System.Windows.Forms.NumericUpDown()
        Me.NUDDAB1 = New System.Windows.Forms.NumericUpDown()
        Me.NUDDAB2 = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberPlayers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelFreePlayers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit_P01 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P14 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P13 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P12 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P11 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P10 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P09 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P08 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P07 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P06 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P05 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P04 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P03 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P02 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P16 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P15 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckBox_RB = New System.Windows.Forms.CheckBox()
        Me.CheckBox_RMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LWF = New System.Windows.Forms.CheckBox()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportPlayerAsplayer13FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PastePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErasePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchOnPSDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchOnPSDForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PasteClipboardDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NUDPrecPiedFai = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.NUDFrPiedFai = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.NUDEndu = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Injury = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox_GK = New System.Windows.Forms.PictureBox()
        Me.PictureBox_SW = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CB = New System.Windows.Forms.PictureBox()
        Me.PictureBox_RB = New System.Windows.Forms.PictureBox()
        Me.PictureBox_LB = New System.Windows.Forms.PictureBox()
        Me.PictureBox_DMF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CMF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_RMF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_LMF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_AMF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_RWF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_LWF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_SS = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CF = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Registered_Position = New System.Windows.Forms.PictureBox()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LinkLabel_Edit_Countries = New System.Windows.Forms.LinkLabel()
        Me.ImageComboBox_Nationality_Player = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ImageList_Nationalities = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit_S10 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S09 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S08 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S07 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S06 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S05 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S03 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S02 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S01 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S04 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S13 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S12 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S11 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P18 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_P17 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S14 = New DevExpress.XtraEditors.CheckEdit()
        Me.ImportPlayerFromplayer13FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportPlayerFromplayer11FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportPlayerFromplayer10FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.GeneratePlayersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateNewPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel_Edited_Players = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TextBox_ID_Hex = New System.Windows.Forms.TextBox()
        Me.TextBox_CF_Rating = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_SS_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_RB_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_LB_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_DMF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_CMF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_RMF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_LMF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_AMF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_RWF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_LWF_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_GK_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_SW_Rating = New System.Windows.Forms.TextBox()
        Me.TextBox_CB_Rating = New System.Windows.Forms.TextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.Button_Equal = New System.Windows.Forms.Button()
        Me.Button_Moins_Pourcent = New System.Windows.Forms.Button()
        Me.Button_Plus_Pourcent = New System.Windows.Forms.Button()
        Me.Button_Moins = New System.Windows.Forms.Button()
        Me.Button_Plus = New System.Windows.Forms.Button()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ImportPlayerFromplayer12FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList_Save = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Hairs_Preview = New System.Windows.Forms.PictureBox()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit_S16 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S26 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S24 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S25 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S19 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S20 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S21 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S17 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S15 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S18 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S22 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_S23 = New DevExpress.XtraEditors.CheckEdit()
        Me.RadioButton_Left_Foot = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Right_Foot = New System.Windows.Forms.RadioButton()
        Me.ToolStripComboBox_Search_Mode = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportAllPlayersInCsvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip_Edit_Teams1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditTeam1_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Logo = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Export_PNG = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Import_PNG = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Show_Hair_Texture = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Show_Face_Texture = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.RemoveDuplicatePlayersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFakePlayersNamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox_Japanese_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStripButton_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ContextMenuStrip_Edit_Teams2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditTeam2_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip_Edit_Teams3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditTeam3_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Show_Boots = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.PictureBox_Callnames = New System.Windows.Forms.PictureBox()
        Me.ImageList_Countries = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip_Countries = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BrasilianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MexicanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportCallnamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockedPlayersManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        'TabPage3
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Basic Infos"
        Me.TabPage3.Controls.Add(Me.GroupControl2)
        Me.TabPage3.Controls.Add(Me.GroupControl10)
        Me.TabPage3.Controls.Add(Me.GroupControl3)
        Me.TabPage3.Controls.Add(Me.GroupControl4)
        Me.TabPage3.Controls.Add(Me.GroupControl6)
        Me.TabPage3.Controls.Add(Me.GroupControl5)
        Me.TabPage3.Controls.Add(Me.GroupControl15)
        Me.TabPage3.Controls.Add(Me.GroupControl16)
        Me.TabPage3.Controls.Add(Me.GroupControl19)
        Me.TabPage3.Controls.Add(Me.BtnSave_Basic_Infos)
        'GroupControl2
        Me.GroupControl2.Location = New System.Drawing.Point(8, 6)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(376, 252)
        Me.GroupControl2.Text = "Player"
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.TextNom)
        Me.GroupControl2.Controls.Add(Me.Button_character_Map)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.TextBox_Japanese_Name)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.TextNomDos)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.ComboBoxCommentaire)
        Me.GroupControl2.Controls.Add(Me.PictureBox_Callnames)
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.NUDSpacing)
        Me.GroupControl2.Controls.Add(Me.Label405)
        Me.GroupControl2.Controls.Add(Me.TextBoxID)
        Me.GroupControl2.Controls.Add(Me.CheckBox_Edit_Player_ID)
        Me.GroupControl2.Controls.Add(Me.TextBox_ID_Hex)
        Me.GroupControl2.Controls.Add(Me.Label1112)
        Me.GroupControl2.Controls.Add(Me.TextBox_Real_Player_ID)
        Me.GroupControl2.Controls.Add(Me.Label7)
        Me.GroupControl2.Controls.Add(Me.TextBoxIndex)
        Me.GroupControl2.Controls.Add(Me.Label1113)
        Me.GroupControl2.Controls.Add(Me.TextBoxPlayerType)
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Name"
        Me.TextNom.Location = New System.Drawing.Point(112, 24)
        Me.TextNom.Name = "TextNom"
        Me.TextNom.Size = New System.Drawing.Size(160, 20)
        Me.Button_character_Map.Location = New System.Drawing.Point(276, 24)
        Me.Button_character_Map.Name = "Button_character_Map"
        Me.Button_character_Map.Size = New System.Drawing.Size(90, 25)
        Me.Button_character_Map.Text = "Character Map"
        Me.Label3.Location = New System.Drawing.Point(8, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Japanese Name"
        Me.TextBox_Japanese_Name.Location = New System.Drawing.Point(112, 53)
        Me.TextBox_Japanese_Name.Name = "TextBox_Japanese_Name"
        Me.TextBox_Japanese_Name.Size = New System.Drawing.Size(160, 20)
        Me.Label2.Location = New System.Drawing.Point(8, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Shirt Name"
        Me.TextNomDos.Location = New System.Drawing.Point(112, 77)
        Me.TextNomDos.Name = "TextNomDos"
        Me.TextNomDos.Size = New System.Drawing.Size(160, 20)
        Me.Label4.Location = New System.Drawing.Point(8, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Callname"
        Me.ComboBoxCommentaire.Location = New System.Drawing.Point(112, 101)
        Me.ComboBoxCommentaire.Name = "ComboBoxCommentaire"
        Me.ComboBoxCommentaire.Size = New System.Drawing.Size(160, 20)
        Me.PictureBox_Callnames.Location = New System.Drawing.Point(276, 101)
        Me.PictureBox_Callnames.Name = "PictureBox_Callnames"
        Me.PictureBox_Callnames.Size = New System.Drawing.Size(32, 21)
        Me.PictureBox_Callnames.ContextMenuStrip = Me.ContextMenuStrip_Countries
        Me.PictureBox_Callnames.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Label5.Location = New System.Drawing.Point(8, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "Name Spacing"
        Me.NUDSpacing.Location = New System.Drawing.Point(112, 126)
        Me.NUDSpacing.Name = "NUDSpacing"
        Me.NUDSpacing.Size = New System.Drawing.Size(160, 20)
        Me.NUDSpacing.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NUDSpacing.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label405.Location = New System.Drawing.Point(8, 150)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(100, 20)
        Me.Label405.Text = "Player ID"
        Me.TextBoxID.Location = New System.Drawing.Point(112, 150)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxID.ReadOnly = True
        Me.CheckBox_Edit_Player_ID.Location = New System.Drawing.Point(216, 150)
        Me.CheckBox_Edit_Player_ID.Name = "CheckBox_Edit_Player_ID"
        Me.CheckBox_Edit_Player_ID.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox_Edit_Player_ID.Text = "Edit"
        Me.TextBox_ID_Hex.Location = New System.Drawing.Point(270, 150)
        Me.TextBox_ID_Hex.Name = "TextBox_ID_Hex"
        Me.TextBox_ID_Hex.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_ID_Hex.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.TextBox_ID_Hex, "Player ID (hex)")
        Me.Label1112.Location = New System.Drawing.Point(8, 174)
        Me.Label1112.Name = "Label1112"
        Me.Label1112.Size = New System.Drawing.Size(100, 20)
        Me.Label1112.Text = "Real Player ID"
        Me.TextBox_Real_Player_ID.Location = New System.Drawing.Point(112, 174)
        Me.TextBox_Real_Player_ID.Name = "TextBox_Real_Player_ID"
        Me.TextBox_Real_Player_ID.Size = New System.Drawing.Size(160, 20)
        Me.TextBox_Real_Player_ID.ReadOnly = True
        Me.Label7.Location = New System.Drawing.Point(8, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "Index"
        Me.TextBoxIndex.Location = New System.Drawing.Point(112, 198)
        Me.TextBoxIndex.Name = "TextBoxIndex"
        Me.TextBoxIndex.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxIndex.ReadOnly = True
        Me.Label1113.Location = New System.Drawing.Point(8, 222)
        Me.Label1113.Name = "Label1113"
        Me.Label1113.Size = New System.Drawing.Size(100, 20)
        Me.Label1113.Text = "Player Type"
        Me.TextBoxPlayerType.Location = New System.Drawing.Point(112, 222)
        Me.TextBoxPlayerType.Name = "TextBoxPlayerType"
        Me.TextBoxPlayerType.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxPlayerType.ReadOnly = True
        'GroupControl10
        Me.GroupControl10.Location = New System.Drawing.Point(8, 264)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(218, 78)
        Me.GroupControl10.Text = "Nationality"
        Me.GroupControl10.Controls.Add(Me.ImageComboBox_Nationality_Player)
        Me.GroupControl10.Controls.Add(Me.LinkLabel_Edit_Countries)
        Me.ImageComboBox_Nationality_Player.Location = New System.Drawing.Point(8, 24)
        Me.ImageComboBox_Nationality_Player.Name = "ImageComboBox_Nationality_Player"
        Me.ImageComboBox_Nationality_Player.Size = New System.Drawing.Size(200, 20)
        Me.LinkLabel_Edit_Countries.Location = New System.Drawing.Point(8, 48)
        Me.LinkLabel_Edit_Countries.Name = "LinkLabel_Edit_Countries"
        Me.LinkLabel_Edit_Countries.Size = New System.Drawing.Size(120, 20)
        Me.LinkLabel_Edit_Countries.Text = "Edit countries"
        'GroupControl3
        Me.GroupControl3.Location = New System.Drawing.Point(8, 348)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(312, 231)
        Me.GroupControl3.Text = "Profile"
        Me.GroupControl3.Controls.Add(Me.Label8)
        Me.GroupControl3.Controls.Add(Me.NUDAge)
        Me.GroupControl3.Controls.Add(Me.Label35)
        Me.GroupControl3.Controls.Add(Me.NUDTaille)
        Me.GroupControl3.Controls.Add(Me.Label36)
        Me.GroupControl3.Controls.Add(Me.NUDPoids)
        Me.GroupControl3.Controls.Add(Me.Label42)
        Me.GroupControl3.Controls.Add(Me.ComboPiedFort)
        Me.GroupControl3.Controls.Add(Me.Label55)
        Me.GroupControl3.Controls.Add(Me.ComboBoxGrowthType)
        Me.GroupControl3.Controls.Add(Me.TextProgres)
        Me.GroupControl3.Controls.Add(Me.RadioButton_Left_Foot)
        Me.GroupControl3.Controls.Add(Me.RadioButton_Right_Foot)
        Me.GroupControl3.Controls.Add(Me.Label1079)
        Me.GroupControl3.Controls.Add(Me.NumericUpDownReputation)
        Me.GroupControl3.Controls.Add(Me.PictureBox24)
        Me.GroupControl3.Controls.Add(Me.PictureBox25)
        Me.GroupControl3.Controls.Add(Me.PictureBox28)
        Me.GroupControl3.Controls.Add(Me.PictureBox30)
        Me.GroupControl3.Controls.Add(Me.PictureBox31)
        Me.GroupControl3.Controls.Add(Me.PictureBox32)
        Me.GroupControl3.Controls.Add(Me.PictureBox33)
        Me.GroupControl3.Controls.Add(Me.Button_Calculate_Reputation)
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Age"
        Me.NUDAge.Location = New System.Drawing.Point(112, 24)
        Me.NUDAge.Name = "NUDAge"
        Me.NUDAge.Size = New System.Drawing.Size(120, 20)
        Me.NUDAge.Maximum = New Decimal(New Integer() {46, 0, 0, 0})
        Me.NUDAge.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Label35.Location = New System.Drawing.Point(8, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 20)
        Me.Label35.Text = "Height (cm)"
        Me.NUDTaille.Location = New System.Drawing.Point(112, 48)
        Me.NUDTaille.Name = "NUDTaille"
        Me.NUDTaille.Size = New System.Drawing.Size(120, 20)
        Me.NUDTaille.Maximum = New Decimal(New Integer() {275, 0, 0, 0})
        Me.NUDTaille.Minimum = New Decimal(New Integer() {148, 0, 0, 0})
        Me.Label36.Location = New System.Drawing.Point(8, 72)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.Text = "Weight (kg)"
        Me.NUDPoids.Location = New System.Drawing.Point(112, 72)
        Me.NUDPoids.Name = "NUDPoids"
        Me.NUDPoids.Size = New System.Drawing.Size(120, 20)
        Me.NUDPoids.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Label42.Location = New System.Drawing.Point(8, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 20)
        Me.Label42.Text = "Stronger Foot"
        Me.ComboPiedFort.Location = New System.Drawing.Point(112, 96)
        Me.ComboPiedFort.Name = "ComboPiedFort"
        Me.ComboPiedFort.Size = New System.Drawing.Size(120, 20)
        Me.ComboPiedFort.Items.AddRange(New Object() {"Right", "Left"})
        Me.Label55.Location = New System.Drawing.Point(8, 120)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(100, 20)
        Me.Label55.Text = "Growth Type"
        Me.ComboBoxGrowthType.Location = New System.Drawing.Point(112, 120)
        Me.ComboBoxGrowthType.Name = "ComboBoxGrowthType"
        Me.ComboBoxGrowthType.Size = New System.Drawing.Size(120, 20)
        Me.ComboBoxGrowthType.Items.AddRange(New Object() {"Physical", "Technical", "Late Blooming", "Early Blooming", "No Growth", "Normal"})
        Me.TextProgres.Location = New System.Drawing.Point(236, 120)
        Me.TextProgres.Name = "TextProgres"
        Me.TextProgres.Size = New System.Drawing.Size(40, 20)
        Me.TextProgres.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.TextProgres, "Growth type value")
        Me.RadioButton_Left_Foot.Location = New System.Drawing.Point(8, 144)
        Me.RadioButton_Left_Foot.Name = "RadioButton_Left_Foot"
        Me.RadioButton_Left_Foot.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton_Left_Foot.Text = "Left"
        Me.RadioButton_Right_Foot.Location = New System.Drawing.Point(72, 144)
        Me.RadioButton_Right_Foot.Name = "RadioButton_Right_Foot"
        Me.RadioButton_Right_Foot.Size = New System.Drawing.Size(60, 24)
        Me.RadioButton_Right_Foot.Text = "Right"
        Me.Label1079.Location = New System.Drawing.Point(8, 172)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(100, 20)
        Me.Label1079.Text = "Reputation"
        Me.NumericUpDownReputation.Location = New System.Drawing.Point(112, 172)
        Me.NumericUpDownReputation.Name = "NumericUpDownReputation"
        Me.NumericUpDownReputation.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDownReputation.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.PictureBox24.Location = New System.Drawing.Point(166, 172)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.Location = New System.Drawing.Point(186, 172)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.Location = New System.Drawing.Point(206, 172)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.Location = New System.Drawing.Point(226, 172)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox31.Location = New System.Drawing.Point(246, 172)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.Location = New System.Drawing.Point(266, 172)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.Location = New System.Drawing.Point(286, 172)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.Button_Calculate_Reputation.Location = New System.Drawing.Point(8, 196)
        Me.Button_Calculate_Reputation.Name = "Button_Calculate_Reputation"
        Me.Button_Calculate_Reputation.Size = New System.Drawing.Size(110, 25)
        Me.Button_Calculate_Reputation.Text = "Calculate"
        'GroupControl4
        Me.GroupControl4.Location = New System.Drawing.Point(390, 6)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(212, 246)
        Me.GroupControl4.Text = "Positions"
        Me.GroupControl4.Controls.Add(Me.CheckBox_CF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_SS)
        Me.GroupControl4.Controls.Add(Me.CheckBox_LWF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_RWF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_AMF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_LMF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_RMF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_CMF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_DMF)
        Me.GroupControl4.Controls.Add(Me.CheckBox_LB)
        Me.GroupControl4.Controls.Add(Me.CheckBox_RB)
        Me.GroupControl4.Controls.Add(Me.CheckBox_CB)
        Me.GroupControl4.Controls.Add(Me.CheckBox_SW)
        Me.GroupControl4.Controls.Add(Me.CheckBox_GK)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.ComboPosEnreg)
        Me.GroupControl4.Controls.Add(Me.Label41)
        Me.GroupControl4.Controls.Add(Me.ComboCotePref)
        Me.CheckBox_CF.Location = New System.Drawing.Point(8, 24)
        Me.CheckBox_CF.Name = "CheckBox_CF"
        Me.CheckBox_CF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_CF.Text = "CF"
        Me.CheckBox_SS.Location = New System.Drawing.Point(82, 24)
        Me.CheckBox_SS.Name = "CheckBox_SS"
        Me.CheckBox_SS.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_SS.Text = "SS"
        Me.CheckBox_LWF.Location = New System.Drawing.Point(8, 48)
        Me.CheckBox_LWF.Name = "CheckBox_LWF"
        Me.CheckBox_LWF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_LWF.Text = "LWF"
        Me.CheckBox_RWF.Location = New System.Drawing.Point(82, 48)
        Me.CheckBox_RWF.Name = "CheckBox_RWF"
        Me.CheckBox_RWF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_RWF.Text = "RWF"
        Me.CheckBox_AMF.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox_AMF.Name = "CheckBox_AMF"
        Me.CheckBox_AMF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_AMF.Text = "AMF"
        Me.CheckBox_LMF.Location = New System.Drawing.Point(82, 72)
        Me.CheckBox_LMF.Name = "CheckBox_LMF"
        Me.CheckBox_LMF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_LMF.Text = "LMF"
        Me.CheckBox_RMF.Location = New System.Drawing.Point(8, 96)
        Me.CheckBox_RMF.Name = "CheckBox_RMF"
        Me.CheckBox_RMF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_RMF.Text = "RMF"
        Me.CheckBox_CMF.Location = New System.Drawing.Point(82, 96)
        Me.CheckBox_CMF.Name = "CheckBox_CMF"
        Me.CheckBox_CMF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_CMF.Text = "CMF"
        Me.CheckBox_DMF.Location = New System.Drawing.Point(8, 120)
        Me.CheckBox_DMF.Name = "CheckBox_DMF"
        Me.CheckBox_DMF.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_DMF.Text = "DMF"
        Me.CheckBox_LB.Location = New System.Drawing.Point(82, 120)
        Me.CheckBox_LB.Name = "CheckBox_LB"
        Me.CheckBox_LB.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_LB.Text = "LB"
        Me.CheckBox_RB.Location = New System.Drawing.Point(8, 144)
        Me.CheckBox_RB.Name = "CheckBox_RB"
        Me.CheckBox_RB.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_RB.Text = "RB"
        Me.CheckBox_CB.Location = New System.Drawing.Point(82, 144)
        Me.CheckBox_CB.Name = "CheckBox_CB"
        Me.CheckBox_CB.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_CB.Text = "CB"
        Me.CheckBox_SW.Location = New System.Drawing.Point(8, 168)
        Me.CheckBox_SW.Name = "CheckBox_SW"
        Me.CheckBox_SW.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_SW.Text = "SW"
        Me.CheckBox_GK.Location = New System.Drawing.Point(82, 168)
        Me.CheckBox_GK.Name = "CheckBox_GK"
        Me.CheckBox_GK.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox_GK.Text = "GK"
        Me.Label43.Location = New System.Drawing.Point(8, 192)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 20)
        Me.Label43.Text = "Registered Position"
        Me.ComboPosEnreg.Location = New System.Drawing.Point(122, 192)
        Me.ComboPosEnreg.Name = "ComboPosEnreg"
        Me.ComboPosEnreg.Size = New System.Drawing.Size(80, 20)
        Me.Label41.Location = New System.Drawing.Point(8, 216)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 20)
        Me.Label41.Text = "Favoured Side"
        Me.ComboCotePref.Location = New System.Drawing.Point(122, 216)
        Me.ComboCotePref.Name = "ComboCotePref"
        Me.ComboCotePref.Size = New System.Drawing.Size(80, 20)
        Me.ComboCotePref.Items.AddRange(New Object() {"Right", "Left", "Both"})
        'GroupControl6
        Me.GroupControl6.Location = New System.Drawing.Point(390, 258)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(280, 300)
        Me.GroupControl6.Text = "Registered Position"
        Me.GroupControl6.Controls.Add(Me.PictureBox_CF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_SS)
        Me.GroupControl6.Controls.Add(Me.PictureBox_LWF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_RWF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_AMF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_LMF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_RMF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_CMF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_DMF)
        Me.GroupControl6.Controls.Add(Me.PictureBox_LB)
        Me.GroupControl6.Controls.Add(Me.PictureBox_RB)
        Me.GroupControl6.Controls.Add(Me.PictureBox_CB)
        Me.GroupControl6.Controls.Add(Me.PictureBox_SW)
        Me.GroupControl6.Controls.Add(Me.PictureBox_GK)
        Me.GroupControl6.Controls.Add(Me.PictureBox_Registered_Position)
        Me.PictureBox_CF.Location = New System.Drawing.Point(92, 30)
        Me.PictureBox_CF.Name = "PictureBox_CF"
        Me.PictureBox_CF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_CF.BackColor = System.Drawing.Color.Red
        Me.PictureBox_CF.Visible = False
        Me.PictureBox_SS.Location = New System.Drawing.Point(92, 60)
        Me.PictureBox_SS.Name = "PictureBox_SS"
        Me.PictureBox_SS.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_SS.BackColor = System.Drawing.Color.Red
        Me.PictureBox_SS.Visible = False
        Me.PictureBox_LWF.Location = New System.Drawing.Point(20, 45)
        Me.PictureBox_LWF.Name = "PictureBox_LWF"
        Me.PictureBox_LWF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_LWF.BackColor = System.Drawing.Color.Red
        Me.PictureBox_LWF.Visible = False
        Me.PictureBox_RWF.Location = New System.Drawing.Point(164, 45)
        Me.PictureBox_RWF.Name = "PictureBox_RWF"
        Me.PictureBox_RWF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_RWF.BackColor = System.Drawing.Color.Red
        Me.PictureBox_RWF.Visible = False
        Me.PictureBox_AMF.Location = New System.Drawing.Point(92, 95)
        Me.PictureBox_AMF.Name = "PictureBox_AMF"
        Me.PictureBox_AMF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_AMF.BackColor = System.Drawing.Color.Green
        Me.PictureBox_AMF.Visible = False
        Me.PictureBox_LMF.Location = New System.Drawing.Point(20, 125)
        Me.PictureBox_LMF.Name = "PictureBox_LMF"
        Me.PictureBox_LMF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_LMF.BackColor = System.Drawing.Color.Green
        Me.PictureBox_LMF.Visible = False
        Me.PictureBox_RMF.Location = New System.Drawing.Point(164, 125)
        Me.PictureBox_RMF.Name = "PictureBox_RMF"
        Me.PictureBox_RMF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_RMF.BackColor = System.Drawing.Color.Green
        Me.PictureBox_RMF.Visible = False
        Me.PictureBox_CMF.Location = New System.Drawing.Point(92, 130)
        Me.PictureBox_CMF.Name = "PictureBox_CMF"
        Me.PictureBox_CMF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_CMF.BackColor = System.Drawing.Color.Green
        Me.PictureBox_CMF.Visible = False
        Me.PictureBox_DMF.Location = New System.Drawing.Point(92, 165)
        Me.PictureBox_DMF.Name = "PictureBox_DMF"
        Me.PictureBox_DMF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_DMF.BackColor = System.Drawing.Color.Green
        Me.PictureBox_DMF.Visible = False
        Me.PictureBox_LB.Location = New System.Drawing.Point(20, 200)
        Me.PictureBox_LB.Name = "PictureBox_LB"
        Me.PictureBox_LB.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_LB.BackColor = System.Drawing.Color.Blue
        Me.PictureBox_LB.Visible = False
        Me.PictureBox_RB.Location = New System.Drawing.Point(164, 200)
        Me.PictureBox_RB.Name = "PictureBox_RB"
        Me.PictureBox_RB.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_RB.BackColor = System.Drawing.Color.Blue
        Me.PictureBox_RB.Visible = False
        Me.PictureBox_CB.Location = New System.Drawing.Point(92, 210)
        Me.PictureBox_CB.Name = "PictureBox_CB"
        Me.PictureBox_CB.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_CB.BackColor = System.Drawing.Color.Blue
        Me.PictureBox_CB.Visible = False
        Me.PictureBox_SW.Location = New System.Drawing.Point(92, 240)
        Me.PictureBox_SW.Name = "PictureBox_SW"
        Me.PictureBox_SW.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_SW.BackColor = System.Drawing.Color.Blue
        Me.PictureBox_SW.Visible = False
        Me.PictureBox_GK.Location = New System.Drawing.Point(92, 270)
        Me.PictureBox_GK.Name = "PictureBox_GK"
        Me.PictureBox_GK.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_GK.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox_GK.Visible = False
        Me.PictureBox_Registered_Position.Location = New System.Drawing.Point(190, 30)
        Me.PictureBox_Registered_Position.Name = "PictureBox_Registered_Position"
        Me.PictureBox_Registered_Position.Size = New System.Drawing.Size(80, 100)
        Me.PictureBox_Registered_Position.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        'GroupControl5
        Me.GroupControl5.Location = New System.Drawing.Point(676, 6)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(318, 268)
        Me.GroupControl5.Text = "Teams"
        Me.GroupControl5.Controls.Add(Me.ShapeContainer1)
        Me.GroupControl5.Controls.Add(Me.PanelControl1)
        Me.GroupControl5.Controls.Add(Me.PanelControl2)
        Me.GroupControl5.Controls.Add(Me.PanelControl3)
        Me.GroupControl5.Controls.Add(Me.ToolStrip_Logo)
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(8, 50)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Size = New System.Drawing.Size(300, 4)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 290
        Me.LineShape1.Y1 = 1
        Me.LineShape1.Y2 = 1
        'PanelControl1
        Me.PanelControl1.Location = New System.Drawing.Point(8, 58)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(254, 64)
        Me.PanelControl1.Controls.Add(Me.Panel_Team1)
        Me.PanelControl1.Controls.Add(Me.TextBox_Team1)
        Me.PanelControl1.Controls.Add(Me.TextBox_Nb_Team1)
        Me.Panel_Team1.Location = New System.Drawing.Point(8, 6)
        Me.Panel_Team1.Name = "Panel_Team1"
        Me.Panel_Team1.Size = New System.Drawing.Size(48, 48)
        Me.Panel_Team1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_Team1.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams1
        Me.TextBox_Team1.Location = New System.Drawing.Point(60, 6)
        Me.TextBox_Team1.Name = "TextBox_Team1"
        Me.TextBox_Team1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Team1.ReadOnly = True
        Me.TextBox_Team1.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams1
        Me.TextBox_Nb_Team1.Location = New System.Drawing.Point(214, 6)
        Me.TextBox_Nb_Team1.Name = "TextBox_Nb_Team1"
        Me.TextBox_Nb_Team1.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Nb_Team1.ReadOnly = True
        'PanelControl2
        Me.PanelControl2.Location = New System.Drawing.Point(8, 126)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(254, 64)
        Me.PanelControl2.Controls.Add(Me.Panel_Team2)
        Me.PanelControl2.Controls.Add(Me.TextBox_Team2)
        Me.PanelControl2.Controls.Add(Me.TextBox_Nb_Team2)
        Me.Panel_Team2.Location = New System.Drawing.Point(8, 6)
        Me.Panel_Team2.Name = "Panel_Team2"
        Me.Panel_Team2.Size = New System.Drawing.Size(48, 48)
        Me.Panel_Team2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_Team2.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams2
        Me.TextBox_Team2.Location = New System.Drawing.Point(60, 6)
        Me.TextBox_Team2.Name = "TextBox_Team2"
        Me.TextBox_Team2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Team2.ReadOnly = True
        Me.TextBox_Team2.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams2
        Me.TextBox_Nb_Team2.Location = New System.Drawing.Point(214, 6)
        Me.TextBox_Nb_Team2.Name = "TextBox_Nb_Team2"
        Me.TextBox_Nb_Team2.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Nb_Team2.ReadOnly = True
        'PanelControl3
        Me.PanelControl3.Location = New System.Drawing.Point(8, 194)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(254, 64)
        Me.PanelControl3.Controls.Add(Me.Panel_Team3)
        Me.PanelControl3.Controls.Add(Me.TextBox_Team3)
        Me.PanelControl3.Controls.Add(Me.TextBox_Nb_Team3)
        Me.Panel_Team3.Location = New System.Drawing.Point(8, 6)
        Me.Panel_Team3.Name = "Panel_Team3"
        Me.Panel_Team3.Size = New System.Drawing.Size(48, 48)
        Me.Panel_Team3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_Team3.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams3
        Me.TextBox_Team3.Location = New System.Drawing.Point(60, 6)
        Me.TextBox_Team3.Name = "TextBox_Team3"
        Me.TextBox_Team3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Team3.ReadOnly = True
        Me.TextBox_Team3.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams3
        Me.TextBox_Nb_Team3.Location = New System.Drawing.Point(214, 6)
        Me.TextBox_Nb_Team3.Name = "TextBox_Nb_Team3"
        Me.TextBox_Nb_Team3.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Nb_Team3.ReadOnly = True
        'ToolStrip_Logo
        Me.ToolStrip_Logo.Name = "ToolStrip_Logo"
        Me.ToolStrip_Logo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Export_PNG, Me.ToolStripButton_Import_PNG, Me.ToolStripSeparator11})
        Me.ToolStripButton_Export_PNG.Name = "ToolStripButton_Export_PNG"
        Me.ToolStripButton_Export_PNG.Text = "Export PNG"
        Me.ToolStripButton_Import_PNG.Name = "ToolStripButton_Import_PNG"
        Me.ToolStripButton_Import_PNG.Text = "Import PNG"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        'GroupControl15
        Me.GroupControl15.Location = New System.Drawing.Point(676, 280)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(218, 149)
        Me.GroupControl15.Text = "Boots"
        Me.GroupControl15.Controls.Add(Me.ComboBox_Boots_Player)
        Me.GroupControl15.Controls.Add(Me.PictureBoxBoots)
        Me.GroupControl15.Controls.Add(Me.ToolStrip3)
        Me.ComboBox_Boots_Player.Location = New System.Drawing.Point(8, 50)
        Me.ComboBox_Boots_Player.Name = "ComboBox_Boots_Player"
        Me.ComboBox_Boots_Player.Size = New System.Drawing.Size(200, 21)
        Me.PictureBoxBoots.Location = New System.Drawing.Point(8, 75)
        Me.PictureBoxBoots.Name = "PictureBoxBoots"
        Me.PictureBoxBoots.Size = New System.Drawing.Size(128, 64)
        Me.PictureBoxBoots.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxBoots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxBoots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        'ToolStrip3
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_Boots, Me.ToolStripSeparator14, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripLabel2})
        Me.ToolStripButton_Show_Boots.Name = "ToolStripButton_Show_Boots"
        Me.ToolStripButton_Show_Boots.Text = "Show boots"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        'GroupControl16
        Me.GroupControl16.Location = New System.Drawing.Point(676, 435)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(226, 299)
        Me.GroupControl16.Text = "Accessories"
        Me.GroupControl16.Controls.Add(Me.Label1287)
        Me.GroupControl16.Controls.Add(Me.CheckBoxGloves)
        Me.GroupControl16.Controls.Add(Me.Label1286)
        Me.GroupControl16.Controls.Add(Me.CheckBoxTape)
        Me.GroupControl16.Controls.Add(Me.Label1288)
        Me.GroupControl16.Controls.Add(Me.CheckBox85)
        Me.GroupControl16.Controls.Add(Me.Label410)
        Me.GroupControl16.Controls.Add(Me.ComboBoxUniSleeves)
        Me.GroupControl16.Controls.Add(Me.Label424)
        Me.GroupControl16.Controls.Add(Me.ComboBoxUniSocks)
        Me.GroupControl16.Controls.Add(Me.CheckBox_tight_kit)
        Me.GroupControl16.Controls.Add(Me.CheckBox_Untucked)
        Me.GroupControl16.Controls.Add(Me.CheckBoxUndershort)
        Me.GroupControl16.Controls.Add(Me.ComboBoxCUS)
        Me.GroupControl16.Controls.Add(Me.TextBoxCUS)
        Me.GroupControl16.Controls.Add(Me.CheckBoxFBR)
        Me.GroupControl16.Controls.Add(Me.ComboBoxCFBR)
        Me.GroupControl16.Controls.Add(Me.TextBoxCFBR)
        Me.GroupControl16.Controls.Add(Me.CheckBoxFBL)
        Me.GroupControl16.Controls.Add(Me.ComboBoxCFBL)
        Me.GroupControl16.Controls.Add(Me.TextBoxCFBL)
        Me.GroupControl16.Controls.Add(Me.CheckBoxWBR)
        Me.GroupControl16.Controls.Add(Me.ComboBoxCWBR)
        Me.GroupControl16.Controls.Add(Me.TextBoxCWBR)
        Me.GroupControl16.Controls.Add(Me.CheckBoxWBL)
        Me.GroupControl16.Controls.Add(Me.ComboBoxCWBL)
        Me.GroupControl16.Controls.Add(Me.TextBoxCWBL)
        Me.Label1287.Location = New System.Drawing.Point(8, 24)
        Me.Label1287.Name = "Label1287"
        Me.Label1287.Size = New System.Drawing.Size(70, 20)
        Me.Label1287.Text = "Gloves"
        Me.CheckBoxGloves.Location = New System.Drawing.Point(82, 24)
        Me.CheckBoxGloves.Name = "CheckBoxGloves"
        Me.CheckBoxGloves.Size = New System.Drawing.Size(60, 20)
        Me.CheckBoxGloves.Text = "OFF"
        Me.Label1286.Location = New System.Drawing.Point(8, 48)
        Me.Label1286.Name = "Label1286"
        Me.Label1286.Size = New System.Drawing.Size(70, 20)
        Me.Label1286.Text = "Tape"
        Me.CheckBoxTape.Location = New System.Drawing.Point(82, 48)
        Me.CheckBoxTape.Name = "CheckBoxTape"
        Me.CheckBoxTape.Size = New System.Drawing.Size(60, 20)
        Me.CheckBoxTape.Text = "OFF"
        Me.Label1288.Location = New System.Drawing.Point(8, 72)
        Me.Label1288.Name = "Label1288"
        Me.Label1288.Size = New System.Drawing.Size(70, 20)
        Me.Label1288.Text = "Inners"
        Me.CheckBox85.Location = New System.Drawing.Point(82, 72)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(60, 20)
        Me.CheckBox85.Text = "OFF"
        Me.Label410.Location = New System.Drawing.Point(8, 96)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(70, 20)
        Me.Label410.Text = "Sleeves"
        Me.ComboBoxUniSleeves.Location = New System.Drawing.Point(82, 96)
        Me.ComboBoxUniSleeves.Name = "ComboBoxUniSleeves"
        Me.ComboBoxUniSleeves.Size = New System.Drawing.Size(60, 20)
        Me.ComboBoxUniSleeves.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.Label424.Location = New System.Drawing.Point(8, 120)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(70, 20)
        Me.Label424.Text = "Socks"
        Me.ComboBoxUniSocks.Location = New System.Drawing.Point(82, 120)
        Me.ComboBoxUniSocks.Name = "ComboBoxUniSocks"
        Me.ComboBoxUniSocks.Size = New System.Drawing.Size(60, 20)
        Me.ComboBoxUniSocks.Items.AddRange(New Object() {"0", "1"})
        Me.CheckBox_tight_kit.Location = New System.Drawing.Point(8, 144)
        Me.CheckBox_tight_kit.Name = "CheckBox_tight_kit"
        Me.CheckBox_tight_kit.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_tight_kit.Text = "Baggy"
        Me.CheckBox_Untucked.Location = New System.Drawing.Point(102, 144)
        Me.CheckBox_Untucked.Name = "CheckBox_Untucked"
        Me.CheckBox_Untucked.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_Untucked.Text = "Tucked In"
        Me.CheckBoxUndershort.Location = New System.Drawing.Point(8, 168)
        Me.CheckBoxUndershort.Name = "CheckBoxUndershort"
        Me.CheckBoxUndershort.Size = New System.Drawing.Size(100, 20)
        Me.CheckBoxUndershort.Text = "Undershorts"
        Me.ComboBoxCUS.Location = New System.Drawing.Point(112, 168)
        Me.ComboBoxCUS.Name = "ComboBoxCUS"
        Me.ComboBoxCUS.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxCUS.Items.AddRange(New Object() {"White", "Black", "Red", "Blue", "Yellow", "Green", "Purple", "7"})
        Me.TextBoxCUS.Location = New System.Drawing.Point(196, 168)
        Me.TextBoxCUS.Name = "TextBoxCUS"
        Me.TextBoxCUS.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxCUS.ReadOnly = True
        Me.CheckBoxFBR.Location = New System.Drawing.Point(8, 193)
        Me.CheckBoxFBR.Name = "CheckBoxFBR"
        Me.CheckBoxFBR.Size = New System.Drawing.Size(100, 20)
        Me.CheckBoxFBR.Text = "Bracelet R"
        Me.ComboBoxCFBR.Location = New System.Drawing.Point(112, 193)
        Me.ComboBoxCFBR.Name = "ComboBoxCFBR"
        Me.ComboBoxCFBR.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxCFBR.Items.AddRange(New Object() {"White", "Black", "Red", "Blue", "Yellow", "Green", "Purple", "Cyan"})
        Me.TextBoxCFBR.Location = New System.Drawing.Point(196, 193)
        Me.TextBoxCFBR.Name = "TextBoxCFBR"
        Me.TextBoxCFBR.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxCFBR.ReadOnly = True
        Me.CheckBoxFBL.Location = New System.Drawing.Point(8, 218)
        Me.CheckBoxFBL.Name = "CheckBoxFBL"
        Me.CheckBoxFBL.Size = New System.Drawing.Size(100, 20)
        Me.CheckBoxFBL.Text = "Bracelet L"
        Me.ComboBoxCFBL.Location = New System.Drawing.Point(112, 218)
        Me.ComboBoxCFBL.Name = "ComboBoxCFBL"
        Me.ComboBoxCFBL.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxCFBL.Items.AddRange(New Object() {"White", "Black", "Red", "Blue", "Yellow", "Green", "Purple", "Cyan"})
        Me.TextBoxCFBL.Location = New System.Drawing.Point(196, 218)
        Me.TextBoxCFBL.Name = "TextBoxCFBL"
        Me.TextBoxCFBL.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxCFBL.ReadOnly = True
        Me.CheckBoxWBR.Location = New System.Drawing.Point(8, 243)
        Me.CheckBoxWBR.Name = "CheckBoxWBR"
        Me.CheckBoxWBR.Size = New System.Drawing.Size(100, 20)
        Me.CheckBoxWBR.Text = "Wristband R"
        Me.ComboBoxCWBR.Location = New System.Drawing.Point(112, 243)
        Me.ComboBoxCWBR.Name = "ComboBoxCWBR"
        Me.ComboBoxCWBR.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxCWBR.Items.AddRange(New Object() {"White", "Black", "Red", "Blue", "Yellow", "Green", "Purple", "Cyan"})
        Me.TextBoxCWBR.Location = New System.Drawing.Point(196, 243)
        Me.TextBoxCWBR.Name = "TextBoxCWBR"
        Me.TextBoxCWBR.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxCWBR.ReadOnly = True
        Me.CheckBoxWBL.Location = New System.Drawing.Point(8, 268)
        Me.CheckBoxWBL.Name = "CheckBoxWBL"
        Me.CheckBoxWBL.Size = New System.Drawing.Size(100, 20)
        Me.CheckBoxWBL.Text = "Wristband L"
        Me.ComboBoxCWBL.Location = New System.Drawing.Point(112, 268)
        Me.ComboBoxCWBL.Name = "ComboBoxCWBL"
        Me.ComboBoxCWBL.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxCWBL.Items.AddRange(New Object() {"White", "Black", "Red", "Blue", "Yellow", "Green", "Purple", "Cyan"})
        Me.TextBoxCWBL.Location = New System.Drawing.Point(196, 268)
        Me.TextBoxCWBL.Name = "TextBoxCWBL"
        Me.TextBoxCWBL.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxCWBL.ReadOnly = True
        'GroupControl19
        Me.GroupControl19.Location = New System.Drawing.Point(1000, 6)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(192, 174)
        Me.GroupControl19.Text = "Motions"
        Me.GroupControl19.Controls.Add(Me.Label59)
        Me.GroupControl19.Controls.Add(Me.NUDDribble)
        Me.GroupControl19.Controls.Add(Me.Label60)
        Me.GroupControl19.Controls.Add(Me.NUDCF)
        Me.GroupControl19.Controls.Add(Me.Label58)
        Me.GroupControl19.Controls.Add(Me.NUDTAB)
        Me.GroupControl19.Controls.Add(Me.Label62)
        Me.GroupControl19.Controls.Add(Me.NUDDeg)
        Me.GroupControl19.Controls.Add(Me.Label57)
        Me.GroupControl19.Controls.Add(Me.NUDDAB1)
        Me.GroupControl19.Controls.Add(Me.Label63)
        Me.GroupControl19.Controls.Add(Me.NUDDAB2)
        Me.Label59.Location = New System.Drawing.Point(8, 24)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(120, 20)
        Me.Label59.Text = "Dribble Style"
        Me.NUDDribble.Location = New System.Drawing.Point(132, 24)
        Me.NUDDribble.Name = "NUDDribble"
        Me.NUDDribble.Size = New System.Drawing.Size(50, 20)
        Me.NUDDribble.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUDDribble.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label60.Location = New System.Drawing.Point(8, 48)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(120, 20)
        Me.Label60.Text = "Free Kick Style"
        Me.NUDCF.Location = New System.Drawing.Point(132, 48)
        Me.NUDCF.Name = "NUDCF"
        Me.NUDCF.Size = New System.Drawing.Size(50, 20)
        Me.NUDCF.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NUDCF.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label58.Location = New System.Drawing.Point(8, 72)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 20)
        Me.Label58.Text = "Penalty Style"
        Me.NUDTAB.Location = New System.Drawing.Point(132, 72)
        Me.NUDTAB.Name = "NUDTAB"
        Me.NUDTAB.Size = New System.Drawing.Size(50, 20)
        Me.NUDTAB.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDTAB.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label62.Location = New System.Drawing.Point(8, 96)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 20)
        Me.Label62.Text = "Drop Kick Style"
        Me.NUDDeg.Location = New System.Drawing.Point(132, 96)
        Me.NUDDeg.Name = "NUDDeg"
        Me.NUDDeg.Size = New System.Drawing.Size(50, 20)
        Me.NUDDeg.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUDDeg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label57.Location = New System.Drawing.Point(8, 120)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 20)
        Me.Label57.Text = "Goal Celebration 1"
        Me.NUDDAB1.Location = New System.Drawing.Point(132, 120)
        Me.NUDDAB1.Name = "NUDDAB1"
        Me.NUDDAB1.Size = New System.Drawing.Size(50, 20)
        Me.NUDDAB1.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.Label63.Location = New System.Drawing.Point(8, 144)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(120, 20)
        Me.Label63.Text = "Goal Celebration 2"
        Me.NUDDAB2.Location = New System.Drawing.Point(132, 144)
        Me.NUDDAB2.Name = "NUDDAB2"
        Me.NUDDAB2.Size = New System.Drawing.Size(50, 20)
        Me.NUDDAB2.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.BtnSave_Basic_Infos.Location = New System.Drawing.Point(1000, 186)
        Me.BtnSave_Basic_Infos.Name = "BtnSave_Basic_Infos"
        Me.BtnSave_Basic_Infos.Size = New System.Drawing.Size(190, 30)
        Me.BtnSave_Basic_Infos.Text = "Accept Basic Infos"
        'TabPage4
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Abilities and Skills"
        Me.TabPage4.Controls.Add(Me.GroupControl7)
        Me.TabPage4.Controls.Add(Me.GroupControl8)
        Me.TabPage4.Controls.Add(Me.GroupControl9)
        Me.TabPage4.Controls.Add(Me.GroupControl11)
        Me.TabPage4.Controls.Add(Me.GroupControl20)
        Me.TabPage4.Controls.Add(Me.BtnSave_Skills)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.GroupControl21)
        Me.TabPage4.Controls.Add(Me.GroupControl1)
        Me.TabPage4.Controls.Add(Me.GroupControl13)
        Me.TabPage4.Controls.Add(Me.GroupControl14)
        'GroupControl7
        Me.GroupControl7.Location = New System.Drawing.Point(8, 6)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(202, 390)
        Me.GroupControl7.Text = "Technique"
        Me.GroupControl7.Controls.Add(Me.Label37)
        Me.GroupControl7.Controls.Add(Me.NUDAttaque)
        Me.GroupControl7.Controls.Add(Me.Label38)
        Me.GroupControl7.Controls.Add(Me.NUDDefense)
        Me.GroupControl7.Controls.Add(Me.Label32)
        Me.GroupControl7.Controls.Add(Me.NUDTete)
        Me.GroupControl7.Controls.Add(Me.Label33)
        Me.GroupControl7.Controls.Add(Me.NUDPrDribble)
        Me.GroupControl7.Controls.Add(Me.Label34)
        Me.GroupControl7.Controls.Add(Me.NUDPrPasseCourte)
        Me.GroupControl7.Controls.Add(Me.Label29)
        Me.GroupControl7.Controls.Add(Me.NUDVtPasseCourte)
        Me.GroupControl7.Controls.Add(Me.Label30)
        Me.GroupControl7.Controls.Add(Me.NUDPrPasseLongue)
        Me.GroupControl7.Controls.Add(Me.Label31)
        Me.GroupControl7.Controls.Add(Me.NUDVtPasseLongue)
        Me.GroupControl7.Controls.Add(Me.Label19)
        Me.GroupControl7.Controls.Add(Me.NUDPrecisionTir)
        Me.GroupControl7.Controls.Add(Me.Label20)
        Me.GroupControl7.Controls.Add(Me.NUDPrecisionCF)
        Me.GroupControl7.Controls.Add(Me.Label21)
        Me.GroupControl7.Controls.Add(Me.NUDEffet)
        Me.GroupControl7.Controls.Add(Me.Label22)
        Me.GroupControl7.Controls.Add(Me.NUDTechnique)
        Me.GroupControl7.Controls.Add(Me.Label27)
        Me.GroupControl7.Controls.Add(Me.NUDPrecPiedFai)
        Me.GroupControl7.Controls.Add(Me.Label40)
        Me.GroupControl7.Controls.Add(Me.NUDFrPiedFai)
        Me.GroupControl7.Controls.Add(Me.Label23)
        Me.GroupControl7.Controls.Add(Me.NUDTechniqueGardien)
        Me.Label37.Location = New System.Drawing.Point(8, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(130, 20)
        Me.Label37.Text = "Attack"
        Me.NUDAttaque.Location = New System.Drawing.Point(142, 24)
        Me.NUDAttaque.Name = "NUDAttaque"
        Me.NUDAttaque.Size = New System.Drawing.Size(50, 20)
        Me.NUDAttaque.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label38.Location = New System.Drawing.Point(8, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(130, 20)
        Me.Label38.Text = "Defence"
        Me.NUDDefense.Location = New System.Drawing.Point(142, 48)
        Me.NUDDefense.Name = "NUDDefense"
        Me.NUDDefense.Size = New System.Drawing.Size(50, 20)
        Me.NUDDefense.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label32.Location = New System.Drawing.Point(8, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(130, 20)
        Me.Label32.Text = "Header Accuracy"
        Me.NUDTete.Location = New System.Drawing.Point(142, 72)
        Me.NUDTete.Name = "NUDTete"
        Me.NUDTete.Size = New System.Drawing.Size(50, 20)
        Me.NUDTete.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label33.Location = New System.Drawing.Point(8, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(130, 20)
        Me.Label33.Text = "Dribble Accuracy"
        Me.NUDPrDribble.Location = New System.Drawing.Point(142, 96)
        Me.NUDPrDribble.Name = "NUDPrDribble"
        Me.NUDPrDribble.Size = New System.Drawing.Size(50, 20)
        Me.NUDPrDribble.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label34.Location = New System.Drawing.Point(8, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(130, 20)
        Me.Label34.Text = "Short Pass Accuracy"
        Me.NUDPrPasseCourte.Location = New System.Drawing.Point(142, 120)
        Me.NUDPrPasseCourte.Name = "NUDPrPasseCourte"
        Me.NUDPrPasseCourte.Size = New System.Drawing.Size(50, 20)
        Me.NUDPrPasseCourte.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label29.Location = New System.Drawing.Point(8, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(130, 20)
        Me.Label29.Text = "Short Pass Speed"
        Me.NUDVtPasseCourte.Location = New System.Drawing.Point(142, 144)
        Me.NUDVtPasseCourte.Name = "NUDVtPasseCourte"
        Me.NUDVtPasseCourte.Size = New System.Drawing.Size(50, 20)
        Me.NUDVtPasseCourte.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label30.Location = New System.Drawing.Point(8, 168)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 20)
        Me.Label30.Text = "Long Pass Accuracy"
        Me.NUDPrPasseLongue.Location = New System.Drawing.Point(142, 168)
        Me.NUDPrPasseLongue.Name = "NUDPrPasseLongue"
        Me.NUDPrPasseLongue.Size = New System.Drawing.Size(50, 20)
        Me.NUDPrPasseLongue.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label31.Location = New System.Drawing.Point(8, 192)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(130, 20)
        Me.Label31.Text = "Long Pass Speed"
        Me.NUDVtPasseLongue.Location = New System.Drawing.Point(142, 192)
        Me.NUDVtPasseLongue.Name = "NUDVtPasseLongue"
        Me.NUDVtPasseLongue.Size = New System.Drawing.Size(50, 20)
        Me.NUDVtPasseLongue.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label19.Location = New System.Drawing.Point(8, 216)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(130, 20)
        Me.Label19.Text = "Shot Accuracy"
        Me.NUDPrecisionTir.Location = New System.Drawing.Point(142, 216)
        Me.NUDPrecisionTir.Name = "NUDPrecisionTir"
        Me.NUDPrecisionTir.Size = New System.Drawing.Size(50, 20)
        Me.NUDPrecisionTir.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label20.Location = New System.Drawing.Point(8, 240)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 20)
        Me.Label20.Text = "Place Kicking"
        Me.NUDPrecisionCF.Location = New System.Drawing.Point(142, 240)
        Me.NUDPrecisionCF.Name = "NUDPrecisionCF"
        Me.NUDPrecisionCF.Size = New System.Drawing.Size(50, 20)
        Me.NUDPrecisionCF.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label21.Location = New System.Drawing.Point(8, 264)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 20)
        Me.Label21.Text = "Swerve"
        Me.NUDEffet.Location = New System.Drawing.Point(142, 264)
        Me.NUDEffet.Name = "NUDEffet"
        Me.NUDEffet.Size = New System.Drawing.Size(50, 20)
        Me.NUDEffet.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label22.Location = New System.Drawing.Point(8, 288)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 20)
        Me.Label22.Text = "Ball Control"
        Me.NUDTechnique.Location = New System.Drawing.Point(142, 288)
        Me.NUDTechnique.Name = "NUDTechnique"
        Me.NUDTechnique.Size = New System.Drawing.Size(50, 20)
        Me.NUDTechnique.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label27.Location = New System.Drawing.Point(8, 312)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 20)
        Me.Label27.Text = "Weak Foot Accuracy"
        Me.NUDPrecPiedFai.Location = New System.Drawing.Point(142, 312)
        Me.NUDPrecPiedFai.Name = "NUDPrecPiedFai"
        Me.NUDPrecPiedFai.Size = New System.Drawing.Size(50, 20)
        Me.NUDPrecPiedFai.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDPrecPiedFai.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label40.Location = New System.Drawing.Point(8, 336)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(130, 20)
        Me.Label40.Text = "Weak Foot Usage"
        Me.NUDFrPiedFai.Location = New System.Drawing.Point(142, 336)
        Me.NUDFrPiedFai.Name = "NUDFrPiedFai"
        Me.NUDFrPiedFai.Size = New System.Drawing.Size(50, 20)
        Me.NUDFrPiedFai.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDFrPiedFai.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label23.Location = New System.Drawing.Point(8, 360)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 20)
        Me.Label23.Text = "Goal Keeping Skills"
        Me.NUDTechniqueGardien.Location = New System.Drawing.Point(142, 360)
        Me.NUDTechniqueGardien.Name = "NUDTechniqueGardien"
        Me.NUDTechniqueGardien.Size = New System.Drawing.Size(50, 20)
        Me.NUDTechniqueGardien.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        'GroupControl8
        Me.GroupControl8.Location = New System.Drawing.Point(8, 402)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(202, 126)
        Me.GroupControl8.Text = "Speed"
        Me.GroupControl8.Controls.Add(Me.Label24)
        Me.GroupControl8.Controls.Add(Me.NUDReaction)
        Me.GroupControl8.Controls.Add(Me.Label26)
        Me.GroupControl8.Controls.Add(Me.NUDAgilite)
        Me.GroupControl8.Controls.Add(Me.Label14)
        Me.GroupControl8.Controls.Add(Me.NUDVtDribble)
        Me.GroupControl8.Controls.Add(Me.Label15)
        Me.GroupControl8.Controls.Add(Me.NUDVitesseMaximum)
        Me.Label24.Location = New System.Drawing.Point(8, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 20)
        Me.Label24.Text = "Responsiveness"
        Me.NUDReaction.Location = New System.Drawing.Point(142, 24)
        Me.NUDReaction.Name = "NUDReaction"
        Me.NUDReaction.Size = New System.Drawing.Size(50, 20)
        Me.NUDReaction.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label26.Location = New System.Drawing.Point(8, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 20)
        Me.Label26.Text = "Explosive Power"
        Me.NUDAgilite.Location = New System.Drawing.Point(142, 48)
        Me.NUDAgilite.Name = "NUDAgilite"
        Me.NUDAgilite.Size = New System.Drawing.Size(50, 20)
        Me.NUDAgilite.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label14.Location = New System.Drawing.Point(8, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 20)
        Me.Label14.Text = "Dribble Speed"
        Me.NUDVtDribble.Location = New System.Drawing.Point(142, 72)
        Me.NUDVtDribble.Name = "NUDVtDribble"
        Me.NUDVtDribble.Size = New System.Drawing.Size(50, 20)
        Me.NUDVtDribble.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label15.Location = New System.Drawing.Point(8, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 20)
        Me.Label15.Text = "Top Speed"
        Me.NUDVitesseMaximum.Location = New System.Drawing.Point(142, 96)
        Me.NUDVitesseMaximum.Name = "NUDVitesseMaximum"
        Me.NUDVitesseMaximum.Size = New System.Drawing.Size(50, 20)
        Me.NUDVitesseMaximum.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        'GroupControl9
        Me.GroupControl9.Location = New System.Drawing.Point(216, 6)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(202, 150)
        Me.GroupControl9.Text = "Physical"
        Me.GroupControl9.Controls.Add(Me.Label16)
        Me.GroupControl9.Controls.Add(Me.NUDEquilibre)
        Me.GroupControl9.Controls.Add(Me.Label17)
        Me.GroupControl9.Controls.Add(Me.NUDConditionPhysique)
        Me.GroupControl9.Controls.Add(Me.Label18)
        Me.GroupControl9.Controls.Add(Me.NUDPuissanceTir)
        Me.GroupControl9.Controls.Add(Me.Label13)
        Me.GroupControl9.Controls.Add(Me.NUDDetente)
        Me.GroupControl9.Controls.Add(Me.Label39)
        Me.GroupControl9.Controls.Add(Me.NumericUpDown_Injury)
        Me.Label16.Location = New System.Drawing.Point(8, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 20)
        Me.Label16.Text = "Body Balance"
        Me.NUDEquilibre.Location = New System.Drawing.Point(142, 24)
        Me.NUDEquilibre.Name = "NUDEquilibre"
        Me.NUDEquilibre.Size = New System.Drawing.Size(50, 20)
        Me.NUDEquilibre.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label17.Location = New System.Drawing.Point(8, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 20)
        Me.Label17.Text = "Stamina"
        Me.NUDConditionPhysique.Location = New System.Drawing.Point(142, 48)
        Me.NUDConditionPhysique.Name = "NUDConditionPhysique"
        Me.NUDConditionPhysique.Size = New System.Drawing.Size(50, 20)
        Me.NUDConditionPhysique.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label18.Location = New System.Drawing.Point(8, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 20)
        Me.Label18.Text = "Kicking Power"
        Me.NUDPuissanceTir.Location = New System.Drawing.Point(142, 72)
        Me.NUDPuissanceTir.Name = "NUDPuissanceTir"
        Me.NUDPuissanceTir.Size = New System.Drawing.Size(50, 20)
        Me.NUDPuissanceTir.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label13.Location = New System.Drawing.Point(8, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.Text = "Jump"
        Me.NUDDetente.Location = New System.Drawing.Point(142, 96)
        Me.NUDDetente.Name = "NUDDetente"
        Me.NUDDetente.Size = New System.Drawing.Size(50, 20)
        Me.NUDDetente.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label39.Location = New System.Drawing.Point(8, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(130, 20)
        Me.Label39.Text = "Injury Tolerance"
        Me.NumericUpDown_Injury.Location = New System.Drawing.Point(142, 120)
        Me.NumericUpDown_Injury.Name = "NumericUpDown_Injury"
        Me.NumericUpDown_Injury.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Injury.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_Injury.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        'GroupControl11
        Me.GroupControl11.Location = New System.Drawing.Point(216, 162)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(202, 150)
        Me.GroupControl11.Text = "Resistance"
        Me.GroupControl11.Controls.Add(Me.Label12)
        Me.GroupControl11.Controls.Add(Me.NUD_Attack_Resistance)
        Me.GroupControl11.Controls.Add(Me.Label11)
        Me.GroupControl11.Controls.Add(Me.NUD_Defence_Resistance)
        Me.GroupControl11.Controls.Add(Me.Label28)
        Me.GroupControl11.Controls.Add(Me.NUDEndu)
        Me.GroupControl11.Controls.Add(Me.Label10)
        Me.GroupControl11.Controls.Add(Me.NUDMental)
        Me.GroupControl11.Controls.Add(Me.Label6)
        Me.GroupControl11.Controls.Add(Me.NUDJeuEquipe)
        Me.Label12.Location = New System.Drawing.Point(8, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 20)
        Me.Label12.Text = "ATK Awareness"
        Me.NUD_Attack_Resistance.Location = New System.Drawing.Point(142, 24)
        Me.NUD_Attack_Resistance.Name = "NUD_Attack_Resistance"
        Me.NUD_Attack_Resistance.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Attack_Resistance.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_Attack_Resistance.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label11.Location = New System.Drawing.Point(8, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 20)
        Me.Label11.Text = "DEF Awareness"
        Me.NUD_Defence_Resistance.Location = New System.Drawing.Point(142, 48)
        Me.NUD_Defence_Resistance.Name = "NUD_Defence_Resistance"
        Me.NUD_Defence_Resistance.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Defence_Resistance.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_Defence_Resistance.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label28.Location = New System.Drawing.Point(8, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 20)
        Me.Label28.Text = "Form"
        Me.NUDEndu.Location = New System.Drawing.Point(142, 72)
        Me.NUDEndu.Name = "NUDEndu"
        Me.NUDEndu.Size = New System.Drawing.Size(50, 20)
        Me.NUDEndu.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDEndu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 20)
        Me.Label10.Text = "Tenacity"
        Me.NUDMental.Location = New System.Drawing.Point(142, 96)
        Me.NUDMental.Name = "NUDMental"
        Me.NUDMental.Size = New System.Drawing.Size(50, 20)
        Me.NUDMental.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        Me.Label6.Text = "Teamwork"
        Me.NUDJeuEquipe.Location = New System.Drawing.Point(142, 120)
        Me.NUDJeuEquipe.Name = "NUDJeuEquipe"
        Me.NUDJeuEquipe.Size = New System.Drawing.Size(50, 20)
        Me.NUDJeuEquipe.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        'GroupControl20
        Me.GroupControl20.Location = New System.Drawing.Point(216, 318)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(200, 146)
        Me.GroupControl20.Text = "Edit all abilities"
        Me.GroupControl20.Controls.Add(Me.NUD_StatsIndiv)
        Me.GroupControl20.Controls.Add(Me.Button_Equal)
        Me.GroupControl20.Controls.Add(Me.Button_Plus)
        Me.GroupControl20.Controls.Add(Me.Button_Moins)
        Me.GroupControl20.Controls.Add(Me.Button_Plus_Pourcent)
        Me.GroupControl20.Controls.Add(Me.Button_Moins_Pourcent)
        Me.GroupControl20.Controls.Add(Me.ButtonP2)
        Me.GroupControl20.Controls.Add(Me.ButtonP5)
        Me.GroupControl20.Controls.Add(Me.ButtonP10)
        Me.GroupControl20.Controls.Add(Me.ButtonM2)
        Me.GroupControl20.Controls.Add(Me.ButtonM5)
        Me.GroupControl20.Controls.Add(Me.ButtonM10)
        Me.NUD_StatsIndiv.Location = New System.Drawing.Point(8, 24)
        Me.NUD_StatsIndiv.Name = "NUD_StatsIndiv"
        Me.NUD_StatsIndiv.Size = New System.Drawing.Size(50, 20)
        Me.NUD_StatsIndiv.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUD_StatsIndiv.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Button_Equal.Location = New System.Drawing.Point(62, 24)
        Me.Button_Equal.Name = "Button_Equal"
        Me.Button_Equal.Size = New System.Drawing.Size(40, 25)
        Me.Button_Equal.Text = "="
        Me.Button_Plus.Location = New System.Drawing.Point(106, 24)
        Me.Button_Plus.Name = "Button_Plus"
        Me.Button_Plus.Size = New System.Drawing.Size(40, 25)
        Me.Button_Plus.Text = "+"
        Me.Button_Moins.Location = New System.Drawing.Point(150, 24)
        Me.Button_Moins.Name = "Button_Moins"
        Me.Button_Moins.Size = New System.Drawing.Size(40, 25)
        Me.Button_Moins.Text = "-"
        Me.Button_Plus_Pourcent.Location = New System.Drawing.Point(8, 53)
        Me.Button_Plus_Pourcent.Name = "Button_Plus_Pourcent"
        Me.Button_Plus_Pourcent.Size = New System.Drawing.Size(50, 25)
        Me.Button_Plus_Pourcent.Text = "+ %"
        Me.Button_Moins_Pourcent.Location = New System.Drawing.Point(62, 53)
        Me.Button_Moins_Pourcent.Name = "Button_Moins_Pourcent"
        Me.Button_Moins_Pourcent.Size = New System.Drawing.Size(50, 25)
        Me.Button_Moins_Pourcent.Text = "- %"
        Me.ButtonP2.Location = New System.Drawing.Point(8, 82)
        Me.ButtonP2.Name = "ButtonP2"
        Me.ButtonP2.Size = New System.Drawing.Size(40, 25)
        Me.ButtonP2.Text = "+2"
        Me.ButtonP5.Location = New System.Drawing.Point(52, 82)
        Me.ButtonP5.Name = "ButtonP5"
        Me.ButtonP5.Size = New System.Drawing.Size(40, 25)
        Me.ButtonP5.Text = "+5"
        Me.ButtonP10.Location = New System.Drawing.Point(96, 82)
        Me.ButtonP10.Name = "ButtonP10"
        Me.ButtonP10.Size = New System.Drawing.Size(40, 25)
        Me.ButtonP10.Text = "+10"
        Me.ButtonM2.Location = New System.Drawing.Point(8, 111)
        Me.ButtonM2.Name = "ButtonM2"
        Me.ButtonM2.Size = New System.Drawing.Size(40, 25)
        Me.ButtonM2.Text = "-2"
        Me.ButtonM5.Location = New System.Drawing.Point(52, 111)
        Me.ButtonM5.Name = "ButtonM5"
        Me.ButtonM5.Size = New System.Drawing.Size(40, 25)
        Me.ButtonM5.Text = "-5"
        Me.ButtonM10.Location = New System.Drawing.Point(96, 111)
        Me.ButtonM10.Name = "ButtonM10"
        Me.ButtonM10.Size = New System.Drawing.Size(40, 25)
        Me.ButtonM10.Text = "-10"
        Me.BtnSave_Skills.Location = New System.Drawing.Point(216, 470)
        Me.BtnSave_Skills.Name = "BtnSave_Skills"
        Me.BtnSave_Skills.Size = New System.Drawing.Size(190, 30)
        Me.BtnSave_Skills.Text = "Accept Abilities and Skills"
        'GroupBox1
        Me.GroupBox1.Location = New System.Drawing.Point(424, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 252)
        Me.GroupBox1.Text = "Position ratings"
        Me.GroupBox1.Controls.Add(Me.TextBox_CF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_SS_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_LWF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_RWF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_AMF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_LMF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_RMF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_CMF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_DMF_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_LB_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_RB_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_CB_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_SW_Rating)
        Me.GroupBox1.Controls.Add(Me.TextBox_GK_Rating)
        Me.TextBox_CF_Rating.Location = New System.Drawing.Point(80, 24)
        Me.TextBox_CF_Rating.Name = "TextBox_CF_Rating"
        Me.TextBox_CF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_CF_Rating.ReadOnly = True
        Me.TextBox_CF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_CF_Rating, "CF")
        Me.TextBox_SS_Rating.Location = New System.Drawing.Point(80, 50)
        Me.TextBox_SS_Rating.Name = "TextBox_SS_Rating"
        Me.TextBox_SS_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_SS_Rating.ReadOnly = True
        Me.TextBox_SS_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_SS_Rating, "SS")
        Me.TextBox_LWF_Rating.Location = New System.Drawing.Point(20, 50)
        Me.TextBox_LWF_Rating.Name = "TextBox_LWF_Rating"
        Me.TextBox_LWF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_LWF_Rating.ReadOnly = True
        Me.TextBox_LWF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_LWF_Rating, "LWF")
        Me.TextBox_RWF_Rating.Location = New System.Drawing.Point(140, 50)
        Me.TextBox_RWF_Rating.Name = "TextBox_RWF_Rating"
        Me.TextBox_RWF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_RWF_Rating.ReadOnly = True
        Me.TextBox_RWF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_RWF_Rating, "RWF")
        Me.TextBox_AMF_Rating.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_AMF_Rating.Name = "TextBox_AMF_Rating"
        Me.TextBox_AMF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_AMF_Rating.ReadOnly = True
        Me.TextBox_AMF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_AMF_Rating, "AMF")
        Me.TextBox_LMF_Rating.Location = New System.Drawing.Point(20, 105)
        Me.TextBox_LMF_Rating.Name = "TextBox_LMF_Rating"
        Me.TextBox_LMF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_LMF_Rating.ReadOnly = True
        Me.TextBox_LMF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_LMF_Rating, "LMF")
        Me.TextBox_RMF_Rating.Location = New System.Drawing.Point(140, 105)
        Me.TextBox_RMF_Rating.Name = "TextBox_RMF_Rating"
        Me.TextBox_RMF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_RMF_Rating.ReadOnly = True
        Me.TextBox_RMF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_RMF_Rating, "RMF")
        Me.TextBox_CMF_Rating.Location = New System.Drawing.Point(80, 110)
        Me.TextBox_CMF_Rating.Name = "TextBox_CMF_Rating"
        Me.TextBox_CMF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_CMF_Rating.ReadOnly = True
        Me.TextBox_CMF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_CMF_Rating, "CMF")
        Me.TextBox_DMF_Rating.Location = New System.Drawing.Point(80, 140)
        Me.TextBox_DMF_Rating.Name = "TextBox_DMF_Rating"
        Me.TextBox_DMF_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_DMF_Rating.ReadOnly = True
        Me.TextBox_DMF_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_DMF_Rating, "DMF")
        Me.TextBox_LB_Rating.Location = New System.Drawing.Point(20, 165)
        Me.TextBox_LB_Rating.Name = "TextBox_LB_Rating"
        Me.TextBox_LB_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_LB_Rating.ReadOnly = True
        Me.TextBox_LB_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_LB_Rating, "LB")
        Me.TextBox_RB_Rating.Location = New System.Drawing.Point(140, 165)
        Me.TextBox_RB_Rating.Name = "TextBox_RB_Rating"
        Me.TextBox_RB_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_RB_Rating.ReadOnly = True
        Me.TextBox_RB_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_RB_Rating, "RB")
        Me.TextBox_CB_Rating.Location = New System.Drawing.Point(80, 170)
        Me.TextBox_CB_Rating.Name = "TextBox_CB_Rating"
        Me.TextBox_CB_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_CB_Rating.ReadOnly = True
        Me.TextBox_CB_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_CB_Rating, "CB")
        Me.TextBox_SW_Rating.Location = New System.Drawing.Point(80, 196)
        Me.TextBox_SW_Rating.Name = "TextBox_SW_Rating"
        Me.TextBox_SW_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_SW_Rating.ReadOnly = True
        Me.TextBox_SW_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_SW_Rating, "SW")
        Me.TextBox_GK_Rating.Location = New System.Drawing.Point(80, 222)
        Me.TextBox_GK_Rating.Name = "TextBox_GK_Rating"
        Me.TextBox_GK_Rating.Size = New System.Drawing.Size(36, 20)
        Me.TextBox_GK_Rating.ReadOnly = True
        Me.TextBox_GK_Rating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox_GK_Rating, "GK")
        'GroupControl21
        Me.GroupControl21.Location = New System.Drawing.Point(424, 264)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(78, 64)
        Me.GroupControl21.Text = "Overall"
        Me.GroupControl21.Controls.Add(Me.LabelControl1)
        Me.LabelControl1.Location = New System.Drawing.Point(8, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 30)
        Me.LabelControl1.Text = "0"
        Me.LabelControl1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        'GroupControl1
        Me.GroupControl1.Location = New System.Drawing.Point(630, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(188, 486)
        Me.GroupControl1.Text = "Playing Styles"
        Me.GroupControl1.Controls.Add(Me.Label739)
        Me.GroupControl1.Controls.Add(Me.Label1034)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P01)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P02)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P03)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P04)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P05)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P06)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P07)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P08)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P09)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P10)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P11)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P12)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P13)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P14)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P15)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P16)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P17)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_P18)
        Me.Label739.Location = New System.Drawing.Point(8, 24)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(80, 20)
        Me.Label739.Text = "Cards left :"
        Me.Label1034.Location = New System.Drawing.Point(92, 24)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(60, 20)
        Me.Label1034.Text = "11/11"
        Me.CheckEdit_P01.Location = New System.Drawing.Point(8, 48)
        Me.CheckEdit_P01.Name = "CheckEdit_P01"
        Me.CheckEdit_P01.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P01.Text = "P01 Classic N°10"
        Me.CheckEdit_P02.Location = New System.Drawing.Point(8, 72)
        Me.CheckEdit_P02.Name = "CheckEdit_P02"
        Me.CheckEdit_P02.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P02.Text = "P02 Anchor Man"
        Me.CheckEdit_P03.Location = New System.Drawing.Point(8, 96)
        Me.CheckEdit_P03.Name = "CheckEdit_P03"
        Me.CheckEdit_P03.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P03.Text = "P03 Trickster"
        Me.CheckEdit_P04.Location = New System.Drawing.Point(8, 120)
        Me.CheckEdit_P04.Name = "CheckEdit_P04"
        Me.CheckEdit_P04.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P04.Text = "P04 Darting Run"
        Me.CheckEdit_P05.Location = New System.Drawing.Point(8, 144)
        Me.CheckEdit_P05.Name = "CheckEdit_P05"
        Me.CheckEdit_P05.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P05.Text = "P05 Mazing Run"
        Me.CheckEdit_P06.Location = New System.Drawing.Point(8, 168)
        Me.CheckEdit_P06.Name = "CheckEdit_P06"
        Me.CheckEdit_P06.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P06.Text = "P06 Pinpoint Pass"
        Me.CheckEdit_P07.Location = New System.Drawing.Point(8, 192)
        Me.CheckEdit_P07.Name = "CheckEdit_P07"
        Me.CheckEdit_P07.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P07.Text = "P07 Early Cross"
        Me.CheckEdit_P08.Location = New System.Drawing.Point(8, 216)
        Me.CheckEdit_P08.Name = "CheckEdit_P08"
        Me.CheckEdit_P08.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P08.Text = "P08 Box-to-Box"
        Me.CheckEdit_P09.Location = New System.Drawing.Point(8, 240)
        Me.CheckEdit_P09.Name = "CheckEdit_P09"
        Me.CheckEdit_P09.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P09.Text = "P09 Incisive Run"
        Me.CheckEdit_P10.Location = New System.Drawing.Point(8, 264)
        Me.CheckEdit_P10.Name = "CheckEdit_P10"
        Me.CheckEdit_P10.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P10.Text = "P10 Long Ranger"
        Me.CheckEdit_P11.Location = New System.Drawing.Point(8, 288)
        Me.CheckEdit_P11.Name = "CheckEdit_P11"
        Me.CheckEdit_P11.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P11.Text = "P11 Enforcer"
        Me.CheckEdit_P12.Location = New System.Drawing.Point(8, 312)
        Me.CheckEdit_P12.Name = "CheckEdit_P12"
        Me.CheckEdit_P12.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P12.Text = "P12 Goal Poacher"
        Me.CheckEdit_P13.Location = New System.Drawing.Point(8, 336)
        Me.CheckEdit_P13.Name = "CheckEdit_P13"
        Me.CheckEdit_P13.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P13.Text = "P13 Dummy Runner"
        Me.CheckEdit_P14.Location = New System.Drawing.Point(8, 360)
        Me.CheckEdit_P14.Name = "CheckEdit_P14"
        Me.CheckEdit_P14.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P14.Text = "P14 Free Roaming"
        Me.CheckEdit_P15.Location = New System.Drawing.Point(8, 384)
        Me.CheckEdit_P15.Name = "CheckEdit_P15"
        Me.CheckEdit_P15.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P15.Text = "P15 Talisman"
        Me.CheckEdit_P16.Location = New System.Drawing.Point(8, 408)
        Me.CheckEdit_P16.Name = "CheckEdit_P16"
        Me.CheckEdit_P16.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P16.Text = "P16 Fox In The Box"
        Me.CheckEdit_P17.Location = New System.Drawing.Point(8, 432)
        Me.CheckEdit_P17.Name = "CheckEdit_P17"
        Me.CheckEdit_P17.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P17.Text = "P17 Offensive Fullback"
        Me.CheckEdit_P18.Location = New System.Drawing.Point(8, 456)
        Me.CheckEdit_P18.Name = "CheckEdit_P18"
        Me.CheckEdit_P18.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_P18.Text = "P18 Track Back"
        'GroupControl13
        Me.GroupControl13.Location = New System.Drawing.Point(824, 6)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(188, 342)
        Me.GroupControl13.Text = "Skills"
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S01)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S02)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S03)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S04)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S05)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S06)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S07)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S08)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S09)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S10)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S11)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S12)
        Me.GroupControl13.Controls.Add(Me.CheckEdit_S13)
        Me.CheckEdit_S01.Location = New System.Drawing.Point(8, 24)
        Me.CheckEdit_S01.Name = "CheckEdit_S01"
        Me.CheckEdit_S01.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S01.Text = "S01 One-Touch Play"
        Me.CheckEdit_S02.Location = New System.Drawing.Point(8, 48)
        Me.CheckEdit_S02.Name = "CheckEdit_S02"
        Me.CheckEdit_S02.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S02.Text = "S02 Outside Curve"
        Me.CheckEdit_S03.Location = New System.Drawing.Point(8, 72)
        Me.CheckEdit_S03.Name = "CheckEdit_S03"
        Me.CheckEdit_S03.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S03.Text = "S03 Long Throw"
        Me.CheckEdit_S04.Location = New System.Drawing.Point(8, 96)
        Me.CheckEdit_S04.Name = "CheckEdit_S04"
        Me.CheckEdit_S04.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S04.Text = "S04 Super-Sub"
        Me.CheckEdit_S05.Location = New System.Drawing.Point(8, 120)
        Me.CheckEdit_S05.Name = "CheckEdit_S05"
        Me.CheckEdit_S05.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S05.Text = "S05 Speed Merchant"
        Me.CheckEdit_S06.Location = New System.Drawing.Point(8, 144)
        Me.CheckEdit_S06.Name = "CheckEdit_S06"
        Me.CheckEdit_S06.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S06.Text = "S06 Long Range Drive"
        Me.CheckEdit_S07.Location = New System.Drawing.Point(8, 168)
        Me.CheckEdit_S07.Name = "CheckEdit_S07"
        Me.CheckEdit_S07.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S07.Text = "S07 Shoulder Feint Skills"
        Me.CheckEdit_S08.Location = New System.Drawing.Point(8, 192)
        Me.CheckEdit_S08.Name = "CheckEdit_S08"
        Me.CheckEdit_S08.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S08.Text = "S08 Turning Skills"
        Me.CheckEdit_S09.Location = New System.Drawing.Point(8, 216)
        Me.CheckEdit_S09.Name = "CheckEdit_S09"
        Me.CheckEdit_S09.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S09.Text = "S09 Roulette Skills"
        Me.CheckEdit_S10.Location = New System.Drawing.Point(8, 240)
        Me.CheckEdit_S10.Name = "CheckEdit_S10"
        Me.CheckEdit_S10.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S10.Text = "S10 Flip Flap Skills"
        Me.CheckEdit_S11.Location = New System.Drawing.Point(8, 264)
        Me.CheckEdit_S11.Name = "CheckEdit_S11"
        Me.CheckEdit_S11.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S11.Text = "S11 Flicking Skills"
        Me.CheckEdit_S12.Location = New System.Drawing.Point(8, 288)
        Me.CheckEdit_S12.Name = "CheckEdit_S12"
        Me.CheckEdit_S12.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S12.Text = "S12 Scissors Skills"
        Me.CheckEdit_S13.Location = New System.Drawing.Point(8, 312)
        Me.CheckEdit_S13.Name = "CheckEdit_S13"
        Me.CheckEdit_S13.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S13.Text = "S13 Step On Skills"
        'GroupControl14
        Me.GroupControl14.Location = New System.Drawing.Point(1018, 6)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(188, 342)
        Me.GroupControl14.Text = "Skills"
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S14)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S15)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S16)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S17)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S18)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S19)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S20)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S21)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S22)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S23)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S24)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S25)
        Me.GroupControl14.Controls.Add(Me.CheckEdit_S26)
        Me.CheckEdit_S14.Location = New System.Drawing.Point(8, 24)
        Me.CheckEdit_S14.Name = "CheckEdit_S14"
        Me.CheckEdit_S14.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S14.Text = "S14 Deft Touch Skills"
        Me.CheckEdit_S15.Location = New System.Drawing.Point(8, 48)
        Me.CheckEdit_S15.Name = "CheckEdit_S15"
        Me.CheckEdit_S15.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S15.Text = "S15 Knuckle Shot"
        Me.CheckEdit_S16.Location = New System.Drawing.Point(8, 72)
        Me.CheckEdit_S16.Name = "CheckEdit_S16"
        Me.CheckEdit_S16.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S16.Text = "S16 Jumping Volley"
        Me.CheckEdit_S17.Location = New System.Drawing.Point(8, 96)
        Me.CheckEdit_S17.Name = "CheckEdit_S17"
        Me.CheckEdit_S17.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S17.Text = "S17 Scissor Kick"
        Me.CheckEdit_S18.Location = New System.Drawing.Point(8, 120)
        Me.CheckEdit_S18.Name = "CheckEdit_S18"
        Me.CheckEdit_S18.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S18.Text = "S18 Heel Flick"
        Me.CheckEdit_S19.Location = New System.Drawing.Point(8, 144)
        Me.CheckEdit_S19.Name = "CheckEdit_S19"
        Me.CheckEdit_S19.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S19.Text = "S19 Weighted Pass"
        Me.CheckEdit_S20.Location = New System.Drawing.Point(8, 168)
        Me.CheckEdit_S20.Name = "CheckEdit_S20"
        Me.CheckEdit_S20.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S20.Text = "S20 Double Touch"
        Me.CheckEdit_S21.Location = New System.Drawing.Point(8, 192)
        Me.CheckEdit_S21.Name = "CheckEdit_S21"
        Me.CheckEdit_S21.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S21.Text = "S21 Run Around"
        Me.CheckEdit_S22.Location = New System.Drawing.Point(8, 216)
        Me.CheckEdit_S22.Name = "CheckEdit_S22"
        Me.CheckEdit_S22.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S22.Text = "S22 Sombrero"
        Me.CheckEdit_S23.Location = New System.Drawing.Point(8, 240)
        Me.CheckEdit_S23.Name = "CheckEdit_S23"
        Me.CheckEdit_S23.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S23.Text = "S23 180 Drag"
        Me.CheckEdit_S24.Location = New System.Drawing.Point(8, 264)
        Me.CheckEdit_S24.Name = "CheckEdit_S24"
        Me.CheckEdit_S24.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S24.Text = "S24 Lunging Tackle"
        Me.CheckEdit_S25.Location = New System.Drawing.Point(8, 288)
        Me.CheckEdit_S25.Name = "CheckEdit_S25"
        Me.CheckEdit_S25.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S25.Text = "S25 Diving Header"
        Me.CheckEdit_S26.Location = New System.Drawing.Point(8, 312)
        Me.CheckEdit_S26.Name = "CheckEdit_S26"
        Me.CheckEdit_S26.Size = New System.Drawing.Size(170, 20)
        Me.CheckEdit_S26.Text = "S26 GK Long Throw"
        'TabPage6
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Appearance"
        Me.TabPage6.Controls.Add(Me.TabControl14)
        Me.TabPage6.Controls.Add(Me.GroupBox91)
        Me.TabPage6.Controls.Add(Me.GroupBox190)
        Me.TabPage6.Controls.Add(Me.BtnSave_Appearance)
        Me.TabPage6.Controls.Add(Me.GroupBox206)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Controls.Add(Me.ToolStrip2)
        'TabControl14
        Me.TabControl14.Location = New System.Drawing.Point(8, 32)
        Me.TabControl14.Name = "TabControl14"
        Me.TabControl14.Size = New System.Drawing.Size(660, 570)
        Me.TabControl14.Controls.Add(Me.TabPage69)
        Me.TabControl14.Controls.Add(Me.TabPage77)
        'TabPage69
        Me.TabPage69.Name = "TabPage69"
        Me.TabPage69.Text = "Body, Head and Beard"
        Me.TabPage69.Controls.Add(Me.GroupBox97)
        Me.TabPage69.Controls.Add(Me.GroupBox193)
        Me.TabPage69.Controls.Add(Me.GroupBox100)
        Me.TabPage69.Controls.Add(Me.GroupBox200)
        Me.TabPage69.Controls.Add(Me.GroupBox181)
        'GroupBox97
        Me.GroupBox97.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(192, 270)
        Me.GroupBox97.Text = "Body"
        Me.GroupBox97.Controls.Add(Me.Label414)
        Me.GroupBox97.Controls.Add(Me.NUDLegL)
        Me.GroupBox97.Controls.Add(Me.Label415)
        Me.GroupBox97.Controls.Add(Me.NUDCalf)
        Me.GroupBox97.Controls.Add(Me.Label416)
        Me.GroupBox97.Controls.Add(Me.NUDLegC)
        Me.GroupBox97.Controls.Add(Me.Label417)
        Me.GroupBox97.Controls.Add(Me.NUDArm)
        Me.GroupBox97.Controls.Add(Me.Label418)
        Me.GroupBox97.Controls.Add(Me.NUDWaist)
        Me.GroupBox97.Controls.Add(Me.Label419)
        Me.GroupBox97.Controls.Add(Me.NUDChest)
        Me.GroupBox97.Controls.Add(Me.Label420)
        Me.GroupBox97.Controls.Add(Me.NUDShoulderW)
        Me.GroupBox97.Controls.Add(Me.Label421)
        Me.GroupBox97.Controls.Add(Me.NUDShoulderH)
        Me.GroupBox97.Controls.Add(Me.Label422)
        Me.GroupBox97.Controls.Add(Me.NUDNeckW)
        Me.GroupBox97.Controls.Add(Me.Label423)
        Me.GroupBox97.Controls.Add(Me.NUDNeckL)
        Me.Label414.Location = New System.Drawing.Point(8, 24)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(120, 20)
        Me.Label414.Text = "Leg Length"
        Me.NUDLegL.Location = New System.Drawing.Point(132, 24)
        Me.NUDLegL.Name = "NUDLegL"
        Me.NUDLegL.Size = New System.Drawing.Size(50, 20)
        Me.NUDLegL.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDLegL.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label415.Location = New System.Drawing.Point(8, 48)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(120, 20)
        Me.Label415.Text = "Calf"
        Me.NUDCalf.Location = New System.Drawing.Point(132, 48)
        Me.NUDCalf.Name = "NUDCalf"
        Me.NUDCalf.Size = New System.Drawing.Size(50, 20)
        Me.NUDCalf.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDCalf.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label416.Location = New System.Drawing.Point(8, 72)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(120, 20)
        Me.Label416.Text = "Thigh"
        Me.NUDLegC.Location = New System.Drawing.Point(132, 72)
        Me.NUDLegC.Name = "NUDLegC"
        Me.NUDLegC.Size = New System.Drawing.Size(50, 20)
        Me.NUDLegC.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDLegC.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label417.Location = New System.Drawing.Point(8, 96)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(120, 20)
        Me.Label417.Text = "Arm"
        Me.NUDArm.Location = New System.Drawing.Point(132, 96)
        Me.NUDArm.Name = "NUDArm"
        Me.NUDArm.Size = New System.Drawing.Size(50, 20)
        Me.NUDArm.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDArm.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label418.Location = New System.Drawing.Point(8, 120)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(120, 20)
        Me.Label418.Text = "Waist"
        Me.NUDWaist.Location = New System.Drawing.Point(132, 120)
        Me.NUDWaist.Name = "NUDWaist"
        Me.NUDWaist.Size = New System.Drawing.Size(50, 20)
        Me.NUDWaist.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDWaist.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label419.Location = New System.Drawing.Point(8, 144)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(120, 20)
        Me.Label419.Text = "Chest"
        Me.NUDChest.Location = New System.Drawing.Point(132, 144)
        Me.NUDChest.Name = "NUDChest"
        Me.NUDChest.Size = New System.Drawing.Size(50, 20)
        Me.NUDChest.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDChest.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label420.Location = New System.Drawing.Point(8, 168)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(120, 20)
        Me.Label420.Text = "Shoulder Width"
        Me.NUDShoulderW.Location = New System.Drawing.Point(132, 168)
        Me.NUDShoulderW.Name = "NUDShoulderW"
        Me.NUDShoulderW.Size = New System.Drawing.Size(50, 20)
        Me.NUDShoulderW.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDShoulderW.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label421.Location = New System.Drawing.Point(8, 192)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(120, 20)
        Me.Label421.Text = "Shoulder Height"
        Me.NUDShoulderH.Location = New System.Drawing.Point(132, 192)
        Me.NUDShoulderH.Name = "NUDShoulderH"
        Me.NUDShoulderH.Size = New System.Drawing.Size(50, 20)
        Me.NUDShoulderH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDShoulderH.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label422.Location = New System.Drawing.Point(8, 216)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(120, 20)
        Me.Label422.Text = "Neck Width"
        Me.NUDNeckW.Location = New System.Drawing.Point(132, 216)
        Me.NUDNeckW.Name = "NUDNeckW"
        Me.NUDNeckW.Size = New System.Drawing.Size(50, 20)
        Me.NUDNeckW.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDNeckW.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label423.Location = New System.Drawing.Point(8, 240)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(120, 20)
        Me.Label423.Text = "Neck Length"
        Me.NUDNeckL.Location = New System.Drawing.Point(132, 240)
        Me.NUDNeckL.Name = "NUDNeckL"
        Me.NUDNeckL.Size = New System.Drawing.Size(50, 20)
        Me.NUDNeckL.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDNeckL.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        'GroupBox193
        Me.GroupBox193.Location = New System.Drawing.Point(8, 282)
        Me.GroupBox193.Name = "GroupBox193"
        Me.GroupBox193.Size = New System.Drawing.Size(192, 126)
        Me.GroupBox193.Text = "Jaw"
        Me.GroupBox193.Controls.Add(Me.Label1375)
        Me.GroupBox193.Controls.Add(Me.NumericUpDown146)
        Me.GroupBox193.Controls.Add(Me.Label1376)
        Me.GroupBox193.Controls.Add(Me.NumericUpDown147)
        Me.GroupBox193.Controls.Add(Me.Label1377)
        Me.GroupBox193.Controls.Add(Me.NumericUpDown148)
        Me.GroupBox193.Controls.Add(Me.Label9)
        Me.GroupBox193.Controls.Add(Me.NumericUpDown1)
        Me.Label1375.Location = New System.Drawing.Point(8, 24)
        Me.Label1375.Name = "Label1375"
        Me.Label1375.Size = New System.Drawing.Size(120, 20)
        Me.Label1375.Text = "Jaw Depth"
        Me.NumericUpDown146.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown146.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown146.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1376.Location = New System.Drawing.Point(8, 48)
        Me.Label1376.Name = "Label1376"
        Me.Label1376.Size = New System.Drawing.Size(120, 20)
        Me.Label1376.Text = "Jaw Width"
        Me.NumericUpDown147.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown147.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown147.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1377.Location = New System.Drawing.Point(8, 72)
        Me.Label1377.Name = "Label1377"
        Me.Label1377.Size = New System.Drawing.Size(120, 20)
        Me.Label1377.Text = "Jaw Length"
        Me.NumericUpDown148.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown148.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown148.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label9.Location = New System.Drawing.Point(8, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Text = "Jaw / Neck Line"
        Me.NumericUpDown1.Location = New System.Drawing.Point(132, 96)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        'GroupBox100
        Me.GroupBox100.Location = New System.Drawing.Point(206, 6)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(216, 366)
        Me.GroupBox100.Text = "Head, Face and Skin"
        Me.GroupBox100.Controls.Add(Me.Label1362)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown133)
        Me.GroupBox100.Controls.Add(Me.Label1363)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown134)
        Me.GroupBox100.Controls.Add(Me.Label1364)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown135)
        Me.GroupBox100.Controls.Add(Me.Label1365)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown136)
        Me.GroupBox100.Controls.Add(Me.Label1366)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown137)
        Me.GroupBox100.Controls.Add(Me.Label1367)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown138)
        Me.GroupBox100.Controls.Add(Me.Label1368)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown139)
        Me.GroupBox100.Controls.Add(Me.Label1369)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown140)
        Me.GroupBox100.Controls.Add(Me.Label413)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown126)
        Me.GroupBox100.Controls.Add(Me.Label411)
        Me.GroupBox100.Controls.Add(Me.NUDHeadL)
        Me.GroupBox100.Controls.Add(Me.Label1354)
        Me.GroupBox100.Controls.Add(Me.NUDHeadW)
        Me.GroupBox100.Controls.Add(Me.Label412)
        Me.GroupBox100.Controls.Add(Me.NUDHeadD)
        Me.GroupBox100.Controls.Add(Me.Label408)
        Me.GroupBox100.Controls.Add(Me.NUDSkinTexture)
        Me.GroupBox100.Controls.Add(Me.Label355)
        Me.GroupBox100.Controls.Add(Me.NUDSkinColor)
        Me.GroupBox100.Controls.Add(Me.TextBoxSkinColor)
        Me.Label1362.Location = New System.Drawing.Point(8, 24)
        Me.Label1362.Name = "Label1362"
        Me.Label1362.Size = New System.Drawing.Size(120, 20)
        Me.Label1362.Text = "Forehead"
        Me.NumericUpDown133.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown133.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1363.Location = New System.Drawing.Point(8, 48)
        Me.Label1363.Name = "Label1363"
        Me.Label1363.Size = New System.Drawing.Size(120, 20)
        Me.Label1363.Text = "Face Position"
        Me.NumericUpDown134.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown134.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1364.Location = New System.Drawing.Point(8, 72)
        Me.Label1364.Name = "Label1364"
        Me.Label1364.Size = New System.Drawing.Size(120, 20)
        Me.Label1364.Text = "Face Size"
        Me.NumericUpDown135.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown135.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1365.Location = New System.Drawing.Point(8, 96)
        Me.Label1365.Name = "Label1365"
        Me.Label1365.Size = New System.Drawing.Size(120, 20)
        Me.Label1365.Text = "Cheek Size"
        Me.NumericUpDown136.Location = New System.Drawing.Point(132, 96)
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown136.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1366.Location = New System.Drawing.Point(8, 120)
        Me.Label1366.Name = "Label1366"
        Me.Label1366.Size = New System.Drawing.Size(120, 20)
        Me.Label1366.Text = "Cheekbone Size"
        Me.NumericUpDown137.Location = New System.Drawing.Point(132, 120)
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown137.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1367.Location = New System.Drawing.Point(8, 144)
        Me.Label1367.Name = "Label1367"
        Me.Label1367.Size = New System.Drawing.Size(120, 20)
        Me.Label1367.Text = "Jaw Width (Width)"
        Me.NumericUpDown138.Location = New System.Drawing.Point(132, 144)
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown138.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1368.Location = New System.Drawing.Point(8, 168)
        Me.Label1368.Name = "Label1368"
        Me.Label1368.Size = New System.Drawing.Size(120, 20)
        Me.Label1368.Text = "Jaw Width (Height)"
        Me.NumericUpDown139.Location = New System.Drawing.Point(132, 168)
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown139.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1369.Location = New System.Drawing.Point(8, 192)
        Me.Label1369.Name = "Label1369"
        Me.Label1369.Size = New System.Drawing.Size(120, 20)
        Me.Label1369.Text = "Facial Build"
        Me.NumericUpDown140.Location = New System.Drawing.Point(132, 192)
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown140.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label413.Location = New System.Drawing.Point(8, 216)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(120, 20)
        Me.Label413.Text = "Wrinkles"
        Me.NumericUpDown126.Location = New System.Drawing.Point(132, 216)
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown126.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label411.Location = New System.Drawing.Point(8, 240)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(120, 20)
        Me.Label411.Text = "Head Length"
        Me.NUDHeadL.Location = New System.Drawing.Point(132, 240)
        Me.NUDHeadL.Name = "NUDHeadL"
        Me.NUDHeadL.Size = New System.Drawing.Size(50, 20)
        Me.NUDHeadL.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDHeadL.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1354.Location = New System.Drawing.Point(8, 264)
        Me.Label1354.Name = "Label1354"
        Me.Label1354.Size = New System.Drawing.Size(120, 20)
        Me.Label1354.Text = "Head Width"
        Me.NUDHeadW.Location = New System.Drawing.Point(132, 264)
        Me.NUDHeadW.Name = "NUDHeadW"
        Me.NUDHeadW.Size = New System.Drawing.Size(50, 20)
        Me.NUDHeadW.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDHeadW.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label412.Location = New System.Drawing.Point(8, 288)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(120, 20)
        Me.Label412.Text = "Head Depth"
        Me.NUDHeadD.Location = New System.Drawing.Point(132, 288)
        Me.NUDHeadD.Name = "NUDHeadD"
        Me.NUDHeadD.Size = New System.Drawing.Size(50, 20)
        Me.NUDHeadD.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUDHeadD.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label408.Location = New System.Drawing.Point(8, 312)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(120, 20)
        Me.Label408.Text = "Skin Texture"
        Me.NUDSkinTexture.Location = New System.Drawing.Point(132, 312)
        Me.NUDSkinTexture.Name = "NUDSkinTexture"
        Me.NUDSkinTexture.Size = New System.Drawing.Size(50, 20)
        Me.NUDSkinTexture.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NUDSkinTexture.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label355.Location = New System.Drawing.Point(8, 336)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(120, 20)
        Me.Label355.Text = "Skin Colour"
        Me.NUDSkinColor.Location = New System.Drawing.Point(132, 336)
        Me.NUDSkinColor.Name = "NUDSkinColor"
        Me.NUDSkinColor.Size = New System.Drawing.Size(50, 20)
        Me.NUDSkinColor.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUDSkinColor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBoxSkinColor.Location = New System.Drawing.Point(186, 336)
        Me.TextBoxSkinColor.Name = "TextBoxSkinColor"
        Me.TextBoxSkinColor.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxSkinColor.ReadOnly = True
        'GroupBox200
        Me.GroupBox200.Location = New System.Drawing.Point(428, 6)
        Me.GroupBox200.Name = "GroupBox200"
        Me.GroupBox200.Size = New System.Drawing.Size(192, 102)
        Me.GroupBox200.Text = "Ears"
        Me.GroupBox200.Controls.Add(Me.Label1396)
        Me.GroupBox200.Controls.Add(Me.NumericUpDown160)
        Me.GroupBox200.Controls.Add(Me.Label1397)
        Me.GroupBox200.Controls.Add(Me.NumericUpDown161)
        Me.GroupBox200.Controls.Add(Me.Label1398)
        Me.GroupBox200.Controls.Add(Me.NumericUpDown162)
        Me.Label1396.Location = New System.Drawing.Point(8, 24)
        Me.Label1396.Name = "Label1396"
        Me.Label1396.Size = New System.Drawing.Size(120, 20)
        Me.Label1396.Text = "Ears Width"
        Me.NumericUpDown160.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown160.Name = "NumericUpDown160"
        Me.NumericUpDown160.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown160.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown160.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1397.Location = New System.Drawing.Point(8, 48)
        Me.Label1397.Name = "Label1397"
        Me.Label1397.Size = New System.Drawing.Size(120, 20)
        Me.Label1397.Text = "Ears Length"
        Me.NumericUpDown161.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown161.Name = "NumericUpDown161"
        Me.NumericUpDown161.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown161.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown161.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1398.Location = New System.Drawing.Point(8, 72)
        Me.Label1398.Name = "Label1398"
        Me.Label1398.Size = New System.Drawing.Size(120, 20)
        Me.Label1398.Text = "Ear Shape"
        Me.NumericUpDown162.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown162.Name = "NumericUpDown162"
        Me.NumericUpDown162.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown162.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown162.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        'GroupBox181
        Me.GroupBox181.Location = New System.Drawing.Point(428, 114)
        Me.GroupBox181.Name = "GroupBox181"
        Me.GroupBox181.Size = New System.Drawing.Size(212, 170)
        Me.GroupBox181.Text = "Beard"
        Me.GroupBox181.Controls.Add(Me.Label1311)
        Me.GroupBox181.Controls.Add(Me.ComboBox_Beard_Type)
        Me.GroupBox181.Controls.Add(Me.Label1312)
        Me.GroupBox181.Controls.Add(Me.ComboBox42)
        Me.GroupBox181.Controls.Add(Me.Label1313)
        Me.GroupBox181.Controls.Add(Me.PictureBox_Beard_Color)
        Me.GroupBox181.Controls.Add(Me.PictureBox_Edit_Beard)
        Me.Label1311.Location = New System.Drawing.Point(8, 24)
        Me.Label1311.Name = "Label1311"
        Me.Label1311.Size = New System.Drawing.Size(110, 20)
        Me.Label1311.Text = "Beard Type"
        Me.ComboBox_Beard_Type.Location = New System.Drawing.Point(122, 24)
        Me.ComboBox_Beard_Type.Name = "ComboBox_Beard_Type"
        Me.ComboBox_Beard_Type.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox_Beard_Type.Items.AddRange(New Object() {"No Beard", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.Label1312.Location = New System.Drawing.Point(8, 48)
        Me.Label1312.Name = "Label1312"
        Me.Label1312.Size = New System.Drawing.Size(110, 20)
        Me.Label1312.Text = "Beard Darkness"
        Me.ComboBox42.Location = New System.Drawing.Point(122, 48)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox42.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.Label1313.Location = New System.Drawing.Point(8, 72)
        Me.Label1313.Name = "Label1313"
        Me.Label1313.Size = New System.Drawing.Size(110, 20)
        Me.Label1313.Text = "Beard Colour"
        Me.PictureBox_Beard_Color.Location = New System.Drawing.Point(122, 72)
        Me.PictureBox_Beard_Color.Name = "PictureBox_Beard_Color"
        Me.PictureBox_Beard_Color.Size = New System.Drawing.Size(50, 20)
        Me.PictureBox_Beard_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Edit_Beard.Location = New System.Drawing.Point(8, 96)
        Me.PictureBox_Edit_Beard.Name = "PictureBox_Edit_Beard"
        Me.PictureBox_Edit_Beard.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Edit_Beard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_Edit_Beard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        'TabPage77
        Me.TabPage77.Name = "TabPage77"
        Me.TabPage77.Text = "Eyes, Nose and Mouth"
        Me.TabPage77.Controls.Add(Me.GroupBox191)
        Me.TabPage77.Controls.Add(Me.GroupBox213)
        Me.TabPage77.Controls.Add(Me.GroupBox192)
        Me.TabPage77.Controls.Add(Me.GroupBox110)
        'GroupBox191
        Me.GroupBox191.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox191.Name = "GroupBox191"
        Me.GroupBox191.Size = New System.Drawing.Size(216, 414)
        Me.GroupBox191.Text = "Eyes"
        Me.GroupBox191.Controls.Add(Me.Label1395)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown159)
        Me.GroupBox191.Controls.Add(Me.Label1378)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown149)
        Me.GroupBox191.Controls.Add(Me.Label1379)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown150)
        Me.GroupBox191.Controls.Add(Me.Label1387)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown151)
        Me.GroupBox191.Controls.Add(Me.Label1388)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown152)
        Me.GroupBox191.Controls.Add(Me.Label1389)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown153)
        Me.GroupBox191.Controls.Add(Me.Label1390)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown154)
        Me.GroupBox191.Controls.Add(Me.Label1391)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown155)
        Me.GroupBox191.Controls.Add(Me.Label1392)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown156)
        Me.GroupBox191.Controls.Add(Me.Label1393)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown157)
        Me.GroupBox191.Controls.Add(Me.Label1394)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown158)
        Me.GroupBox191.Controls.Add(Me.Label1361)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown132)
        Me.GroupBox191.Controls.Add(Me.Label1353)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown109)
        Me.GroupBox191.Controls.Add(Me.Label1283)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown110)
        Me.GroupBox191.Controls.Add(Me.Label1282)
        Me.GroupBox191.Controls.Add(Me.NumericUpDown_EyesColor2)
        Me.GroupBox191.Controls.Add(Me.TextBox285)
        Me.GroupBox191.Controls.Add(Me.Label1274)
        Me.GroupBox191.Controls.Add(Me.ComboBox40)
        Me.Label1395.Location = New System.Drawing.Point(8, 24)
        Me.Label1395.Name = "Label1395"
        Me.Label1395.Size = New System.Drawing.Size(120, 20)
        Me.Label1395.Text = "Pupil Position (H)"
        Me.NumericUpDown159.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown159.Name = "NumericUpDown159"
        Me.NumericUpDown159.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown159.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown159.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1378.Location = New System.Drawing.Point(8, 48)
        Me.Label1378.Name = "Label1378"
        Me.Label1378.Size = New System.Drawing.Size(120, 20)
        Me.Label1378.Text = "Pupil Position (V)"
        Me.NumericUpDown149.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown149.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown149.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1379.Location = New System.Drawing.Point(8, 72)
        Me.Label1379.Name = "Label1379"
        Me.Label1379.Size = New System.Drawing.Size(120, 20)
        Me.Label1379.Text = "Pupil Size"
        Me.NumericUpDown150.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown150.Name = "NumericUpDown150"
        Me.NumericUpDown150.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown150.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown150.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1387.Location = New System.Drawing.Point(8, 96)
        Me.Label1387.Name = "Label1387"
        Me.Label1387.Size = New System.Drawing.Size(120, 20)
        Me.Label1387.Text = "Eyes Depth"
        Me.NumericUpDown151.Location = New System.Drawing.Point(132, 96)
        Me.NumericUpDown151.Name = "NumericUpDown151"
        Me.NumericUpDown151.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown151.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown151.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1388.Location = New System.Drawing.Point(8, 120)
        Me.Label1388.Name = "Label1388"
        Me.Label1388.Size = New System.Drawing.Size(120, 20)
        Me.Label1388.Text = "Eye Corner"
        Me.NumericUpDown152.Location = New System.Drawing.Point(132, 120)
        Me.NumericUpDown152.Name = "NumericUpDown152"
        Me.NumericUpDown152.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown152.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown152.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1389.Location = New System.Drawing.Point(8, 144)
        Me.Label1389.Name = "Label1389"
        Me.Label1389.Size = New System.Drawing.Size(120, 20)
        Me.Label1389.Text = "Eye Distance"
        Me.NumericUpDown153.Location = New System.Drawing.Point(132, 144)
        Me.NumericUpDown153.Name = "NumericUpDown153"
        Me.NumericUpDown153.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown153.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown153.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1390.Location = New System.Drawing.Point(8, 168)
        Me.Label1390.Name = "Label1390"
        Me.Label1390.Size = New System.Drawing.Size(120, 20)
        Me.Label1390.Text = "Eye Height"
        Me.NumericUpDown154.Location = New System.Drawing.Point(132, 168)
        Me.NumericUpDown154.Name = "NumericUpDown154"
        Me.NumericUpDown154.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown154.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown154.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1391.Location = New System.Drawing.Point(8, 192)
        Me.Label1391.Name = "Label1391"
        Me.Label1391.Size = New System.Drawing.Size(120, 20)
        Me.Label1391.Text = "Eye Width"
        Me.NumericUpDown155.Location = New System.Drawing.Point(132, 192)
        Me.NumericUpDown155.Name = "NumericUpDown155"
        Me.NumericUpDown155.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown155.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown155.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1392.Location = New System.Drawing.Point(8, 216)
        Me.Label1392.Name = "Label1392"
        Me.Label1392.Size = New System.Drawing.Size(120, 20)
        Me.Label1392.Text = "Eye Size (Lower)"
        Me.NumericUpDown156.Location = New System.Drawing.Point(132, 216)
        Me.NumericUpDown156.Name = "NumericUpDown156"
        Me.NumericUpDown156.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown156.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown156.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1393.Location = New System.Drawing.Point(8, 240)
        Me.Label1393.Name = "Label1393"
        Me.Label1393.Size = New System.Drawing.Size(120, 20)
        Me.Label1393.Text = "Eye Size (Upper)"
        Me.NumericUpDown157.Location = New System.Drawing.Point(132, 240)
        Me.NumericUpDown157.Name = "NumericUpDown157"
        Me.NumericUpDown157.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown157.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown157.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1394.Location = New System.Drawing.Point(8, 264)
        Me.Label1394.Name = "Label1394"
        Me.Label1394.Size = New System.Drawing.Size(120, 20)
        Me.Label1394.Text = "Eye Shape"
        Me.NumericUpDown158.Location = New System.Drawing.Point(132, 264)
        Me.NumericUpDown158.Name = "NumericUpDown158"
        Me.NumericUpDown158.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown158.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown158.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1361.Location = New System.Drawing.Point(8, 288)
        Me.Label1361.Name = "Label1361"
        Me.Label1361.Size = New System.Drawing.Size(120, 20)
        Me.Label1361.Text = "Inner Eye Corner"
        Me.NumericUpDown132.Location = New System.Drawing.Point(132, 288)
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown132.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1353.Location = New System.Drawing.Point(8, 312)
        Me.Label1353.Name = "Label1353"
        Me.Label1353.Size = New System.Drawing.Size(120, 20)
        Me.Label1353.Text = "Bottom Eyelid"
        Me.NumericUpDown109.Location = New System.Drawing.Point(132, 312)
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown109.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1283.Location = New System.Drawing.Point(8, 336)
        Me.Label1283.Name = "Label1283"
        Me.Label1283.Size = New System.Drawing.Size(120, 20)
        Me.Label1283.Text = "Eyes"
        Me.NumericUpDown110.Location = New System.Drawing.Point(132, 336)
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown110.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1282.Location = New System.Drawing.Point(8, 360)
        Me.Label1282.Name = "Label1282"
        Me.Label1282.Size = New System.Drawing.Size(120, 20)
        Me.Label1282.Text = "Eyes Colour 2"
        Me.NumericUpDown_EyesColor2.Location = New System.Drawing.Point(132, 360)
        Me.NumericUpDown_EyesColor2.Name = "NumericUpDown_EyesColor2"
        Me.NumericUpDown_EyesColor2.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_EyesColor2.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown_EyesColor2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBox285.Location = New System.Drawing.Point(186, 360)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(20, 20)
        Me.TextBox285.ReadOnly = True
        Me.Label1274.Location = New System.Drawing.Point(8, 384)
        Me.Label1274.Name = "Label1274"
        Me.Label1274.Size = New System.Drawing.Size(120, 20)
        Me.Label1274.Text = "Eyes Colour 1"
        Me.ComboBox40.Location = New System.Drawing.Point(132, 384)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox40.Items.AddRange(New Object() {"0", "1"})
        'GroupBox213
        Me.GroupBox213.Location = New System.Drawing.Point(230, 6)
        Me.GroupBox213.Name = "GroupBox213"
        Me.GroupBox213.Size = New System.Drawing.Size(192, 246)
        Me.GroupBox213.Text = "Nose"
        Me.GroupBox213.Controls.Add(Me.Label1413)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown177)
        Me.GroupBox213.Controls.Add(Me.Label1414)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown178)
        Me.GroupBox213.Controls.Add(Me.Label1415)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown179)
        Me.GroupBox213.Controls.Add(Me.Label1416)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown180)
        Me.GroupBox213.Controls.Add(Me.Label1408)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown172)
        Me.GroupBox213.Controls.Add(Me.Label1409)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown173)
        Me.GroupBox213.Controls.Add(Me.Label1410)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown174)
        Me.GroupBox213.Controls.Add(Me.Label1411)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown175)
        Me.GroupBox213.Controls.Add(Me.Label1412)
        Me.GroupBox213.Controls.Add(Me.NumericUpDown176)
        Me.Label1413.Location = New System.Drawing.Point(8, 24)
        Me.Label1413.Name = "Label1413"
        Me.Label1413.Size = New System.Drawing.Size(120, 20)
        Me.Label1413.Text = "Nostril Size"
        Me.NumericUpDown177.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown177.Name = "NumericUpDown177"
        Me.NumericUpDown177.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown177.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown177.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1414.Location = New System.Drawing.Point(8, 48)
        Me.Label1414.Name = "Label1414"
        Me.Label1414.Size = New System.Drawing.Size(120, 20)
        Me.Label1414.Text = "Nostril Thickness"
        Me.NumericUpDown178.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown178.Name = "NumericUpDown178"
        Me.NumericUpDown178.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown178.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown178.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1415.Location = New System.Drawing.Point(8, 72)
        Me.Label1415.Name = "Label1415"
        Me.Label1415.Size = New System.Drawing.Size(120, 20)
        Me.Label1415.Text = "Nostril Angle"
        Me.NumericUpDown179.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown179.Name = "NumericUpDown179"
        Me.NumericUpDown179.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown179.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown179.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1416.Location = New System.Drawing.Point(8, 96)
        Me.Label1416.Name = "Label1416"
        Me.Label1416.Size = New System.Drawing.Size(120, 20)
        Me.Label1416.Text = "Nose Angle"
        Me.NumericUpDown180.Location = New System.Drawing.Point(132, 96)
        Me.NumericUpDown180.Name = "NumericUpDown180"
        Me.NumericUpDown180.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown180.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown180.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1408.Location = New System.Drawing.Point(8, 120)
        Me.Label1408.Name = "Label1408"
        Me.Label1408.Size = New System.Drawing.Size(120, 20)
        Me.Label1408.Text = "Nasal Bridge"
        Me.NumericUpDown172.Location = New System.Drawing.Point(132, 120)
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown172.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown172.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1409.Location = New System.Drawing.Point(8, 144)
        Me.Label1409.Name = "Label1409"
        Me.Label1409.Size = New System.Drawing.Size(120, 20)
        Me.Label1409.Text = "Bridge Width (W)"
        Me.NumericUpDown173.Location = New System.Drawing.Point(132, 144)
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown173.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1410.Location = New System.Drawing.Point(8, 168)
        Me.Label1410.Name = "Label1410"
        Me.Label1410.Size = New System.Drawing.Size(120, 20)
        Me.Label1410.Text = "Bridge Width (L)"
        Me.NumericUpDown174.Location = New System.Drawing.Point(132, 168)
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown174.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown174.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1411.Location = New System.Drawing.Point(8, 192)
        Me.Label1411.Name = "Label1411"
        Me.Label1411.Size = New System.Drawing.Size(120, 20)
        Me.Label1411.Text = "Nose Depth 2"
        Me.NumericUpDown175.Location = New System.Drawing.Point(132, 192)
        Me.NumericUpDown175.Name = "NumericUpDown175"
        Me.NumericUpDown175.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown175.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown175.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1412.Location = New System.Drawing.Point(8, 216)
        Me.Label1412.Name = "Label1412"
        Me.Label1412.Size = New System.Drawing.Size(120, 20)
        Me.Label1412.Text = "Nose Depth 1"
        Me.NumericUpDown176.Location = New System.Drawing.Point(132, 216)
        Me.NumericUpDown176.Name = "NumericUpDown176"
        Me.NumericUpDown176.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown176.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown176.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        'GroupBox192
        Me.GroupBox192.Location = New System.Drawing.Point(230, 258)
        Me.GroupBox192.Name = "GroupBox192"
        Me.GroupBox192.Size = New System.Drawing.Size(192, 270)
        Me.GroupBox192.Text = "Mouth"
        Me.GroupBox192.Controls.Add(Me.Label1399)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown163)
        Me.GroupBox192.Controls.Add(Me.Label1400)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown164)
        Me.GroupBox192.Controls.Add(Me.Label1401)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown165)
        Me.GroupBox192.Controls.Add(Me.Label1402)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown166)
        Me.GroupBox192.Controls.Add(Me.Label1403)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown167)
        Me.GroupBox192.Controls.Add(Me.Label1404)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown168)
        Me.GroupBox192.Controls.Add(Me.Label1405)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown169)
        Me.GroupBox192.Controls.Add(Me.Label1406)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown170)
        Me.GroupBox192.Controls.Add(Me.Label1407)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown171)
        Me.GroupBox192.Controls.Add(Me.Label1360)
        Me.GroupBox192.Controls.Add(Me.NumericUpDown131)
        Me.Label1399.Location = New System.Drawing.Point(8, 24)
        Me.Label1399.Name = "Label1399"
        Me.Label1399.Size = New System.Drawing.Size(120, 20)
        Me.Label1399.Text = "Mouth Shape"
        Me.NumericUpDown163.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown163.Name = "NumericUpDown163"
        Me.NumericUpDown163.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown163.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown163.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1400.Location = New System.Drawing.Point(8, 48)
        Me.Label1400.Name = "Label1400"
        Me.Label1400.Size = New System.Drawing.Size(120, 20)
        Me.Label1400.Text = "Lower Lip Shape"
        Me.NumericUpDown164.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown164.Name = "NumericUpDown164"
        Me.NumericUpDown164.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown164.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown164.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1401.Location = New System.Drawing.Point(8, 72)
        Me.Label1401.Name = "Label1401"
        Me.Label1401.Size = New System.Drawing.Size(120, 20)
        Me.Label1401.Text = "Lower Lip Thickness"
        Me.NumericUpDown165.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown165.Name = "NumericUpDown165"
        Me.NumericUpDown165.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown165.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown165.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1402.Location = New System.Drawing.Point(8, 96)
        Me.Label1402.Name = "Label1402"
        Me.Label1402.Size = New System.Drawing.Size(120, 20)
        Me.Label1402.Text = "Upper Lip Shape"
        Me.NumericUpDown166.Location = New System.Drawing.Point(132, 96)
        Me.NumericUpDown166.Name = "NumericUpDown166"
        Me.NumericUpDown166.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown166.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown166.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1403.Location = New System.Drawing.Point(8, 120)
        Me.Label1403.Name = "Label1403"
        Me.Label1403.Size = New System.Drawing.Size(120, 20)
        Me.Label1403.Text = "Upper Lip Thickness"
        Me.NumericUpDown167.Location = New System.Drawing.Point(132, 120)
        Me.NumericUpDown167.Name = "NumericUpDown167"
        Me.NumericUpDown167.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown167.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown167.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1404.Location = New System.Drawing.Point(8, 144)
        Me.Label1404.Name = "Label1404"
        Me.Label1404.Size = New System.Drawing.Size(120, 20)
        Me.Label1404.Text = "Lip Protrusion"
        Me.NumericUpDown168.Location = New System.Drawing.Point(132, 144)
        Me.NumericUpDown168.Name = "NumericUpDown168"
        Me.NumericUpDown168.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown168.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown168.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1405.Location = New System.Drawing.Point(8, 168)
        Me.Label1405.Name = "Label1405"
        Me.Label1405.Size = New System.Drawing.Size(120, 20)
        Me.Label1405.Text = "Mouth Position"
        Me.NumericUpDown169.Location = New System.Drawing.Point(132, 168)
        Me.NumericUpDown169.Name = "NumericUpDown169"
        Me.NumericUpDown169.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown169.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown169.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1406.Location = New System.Drawing.Point(8, 192)
        Me.Label1406.Name = "Label1406"
        Me.Label1406.Size = New System.Drawing.Size(120, 20)
        Me.Label1406.Text = "Mouth Width"
        Me.NumericUpDown170.Location = New System.Drawing.Point(132, 192)
        Me.NumericUpDown170.Name = "NumericUpDown170"
        Me.NumericUpDown170.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown170.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown170.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1407.Location = New System.Drawing.Point(8, 216)
        Me.Label1407.Name = "Label1407"
        Me.Label1407.Size = New System.Drawing.Size(120, 20)
        Me.Label1407.Text = "Mouth Depth"
        Me.NumericUpDown171.Location = New System.Drawing.Point(132, 216)
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown171.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown171.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1360.Location = New System.Drawing.Point(8, 240)
        Me.Label1360.Name = "Label1360"
        Me.Label1360.Size = New System.Drawing.Size(120, 20)
        Me.Label1360.Text = "Mouth Type"
        Me.NumericUpDown131.Location = New System.Drawing.Point(132, 240)
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown131.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        'GroupBox110
        Me.GroupBox110.Location = New System.Drawing.Point(428, 6)
        Me.GroupBox110.Name = "GroupBox110"
        Me.GroupBox110.Size = New System.Drawing.Size(192, 270)
        Me.GroupBox110.Text = "Eyebrows"
        Me.GroupBox110.Controls.Add(Me.Label1370)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown141)
        Me.GroupBox110.Controls.Add(Me.Label1371)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown142)
        Me.GroupBox110.Controls.Add(Me.Label1372)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown143)
        Me.GroupBox110.Controls.Add(Me.Label1373)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown144)
        Me.GroupBox110.Controls.Add(Me.Label1374)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown145)
        Me.GroupBox110.Controls.Add(Me.Label1358)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown130)
        Me.GroupBox110.Controls.Add(Me.Label1355)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown127)
        Me.GroupBox110.Controls.Add(Me.Label1356)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown128)
        Me.GroupBox110.Controls.Add(Me.Label1357)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown129)
        Me.GroupBox110.Controls.Add(Me.Label1359)
        Me.GroupBox110.Controls.Add(Me.PictureBox_Eyebrow_Color)
        Me.Label1370.Location = New System.Drawing.Point(8, 24)
        Me.Label1370.Name = "Label1370"
        Me.Label1370.Size = New System.Drawing.Size(120, 20)
        Me.Label1370.Text = "Brows Depth"
        Me.NumericUpDown141.Location = New System.Drawing.Point(132, 24)
        Me.NumericUpDown141.Name = "NumericUpDown141"
        Me.NumericUpDown141.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown141.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown141.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1371.Location = New System.Drawing.Point(8, 48)
        Me.Label1371.Name = "Label1371"
        Me.Label1371.Size = New System.Drawing.Size(120, 20)
        Me.Label1371.Text = "Brow Length"
        Me.NumericUpDown142.Location = New System.Drawing.Point(132, 48)
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown142.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown142.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1372.Location = New System.Drawing.Point(8, 72)
        Me.Label1372.Name = "Label1372"
        Me.Label1372.Size = New System.Drawing.Size(120, 20)
        Me.Label1372.Text = "Eyebrow Spacing"
        Me.NumericUpDown143.Location = New System.Drawing.Point(132, 72)
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown143.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1373.Location = New System.Drawing.Point(8, 96)
        Me.Label1373.Name = "Label1373"
        Me.Label1373.Size = New System.Drawing.Size(120, 20)
        Me.Label1373.Text = "Brows Height"
        Me.NumericUpDown144.Location = New System.Drawing.Point(132, 96)
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown144.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1374.Location = New System.Drawing.Point(8, 120)
        Me.Label1374.Name = "Label1374"
        Me.Label1374.Size = New System.Drawing.Size(120, 20)
        Me.Label1374.Text = "Brows Angle"
        Me.NumericUpDown145.Location = New System.Drawing.Point(132, 120)
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown145.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown145.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.Label1358.Location = New System.Drawing.Point(8, 144)
        Me.Label1358.Name = "Label1358"
        Me.Label1358.Size = New System.Drawing.Size(120, 20)
        Me.Label1358.Text = "Brows Darkness"
        Me.NumericUpDown130.Location = New System.Drawing.Point(132, 144)
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown130.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1355.Location = New System.Drawing.Point(8, 168)
        Me.Label1355.Name = "Label1355"
        Me.Label1355.Size = New System.Drawing.Size(120, 20)
        Me.Label1355.Text = "Eyebrow Shape"
        Me.NumericUpDown127.Location = New System.Drawing.Point(132, 168)
        Me.NumericUpDown127.Name = "NumericUpDown127"
        Me.NumericUpDown127.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.NumericUpDown127.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1356.Location = New System.Drawing.Point(8, 192)
        Me.Label1356.Name = "Label1356"
        Me.Label1356.Size = New System.Drawing.Size(120, 20)
        Me.Label1356.Text = "Eyebrow Thickness"
        Me.NumericUpDown128.Location = New System.Drawing.Point(132, 192)
        Me.NumericUpDown128.Name = "NumericUpDown128"
        Me.NumericUpDown128.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown128.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1357.Location = New System.Drawing.Point(8, 216)
        Me.Label1357.Name = "Label1357"
        Me.Label1357.Size = New System.Drawing.Size(120, 20)
        Me.Label1357.Text = "Eyebrow Type"
        Me.NumericUpDown129.Location = New System.Drawing.Point(132, 216)
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown129.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label1359.Location = New System.Drawing.Point(8, 240)
        Me.Label1359.Name = "Label1359"
        Me.Label1359.Size = New System.Drawing.Size(120, 20)
        Me.Label1359.Text = "Eyebrow Colour"
        Me.PictureBox_Eyebrow_Color.Location = New System.Drawing.Point(132, 240)
        Me.PictureBox_Eyebrow_Color.Name = "PictureBox_Eyebrow_Color"
        Me.PictureBox_Eyebrow_Color.Size = New System.Drawing.Size(50, 20)
        Me.PictureBox_Eyebrow_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        'GroupBox91
        Me.GroupBox91.Location = New System.Drawing.Point(674, 32)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(286, 227)
        Me.GroupBox91.Text = "Face and Hair"
        Me.GroupBox91.Controls.Add(Me.Label406)
        Me.GroupBox91.Controls.Add(Me.ComboBoxFaceMode)
        Me.GroupBox91.Controls.Add(Me.Label549)
        Me.GroupBox91.Controls.Add(Me.ComboBoxSpecialFace)
        Me.GroupBox91.Controls.Add(Me.Label402)
        Me.GroupBox91.Controls.Add(Me.ComboBoxScanFaceFile)
        Me.GroupBox91.Controls.Add(Me.Label401)
        Me.GroupBox91.Controls.Add(Me.TextBoxBinFace)
        Me.GroupBox91.Controls.Add(Me.TextBoxActivation)
        Me.GroupBox91.Controls.Add(Me.Label1289)
        Me.GroupBox91.Controls.Add(Me.ComboBoxHairMode)
        Me.GroupBox91.Controls.Add(Me.Label550)
        Me.GroupBox91.Controls.Add(Me.ComboBoxSpecialHair)
        Me.GroupBox91.Controls.Add(Me.Label498)
        Me.GroupBox91.Controls.Add(Me.TextBoxBinHair)
        Me.GroupBox91.Controls.Add(Me.TextBoxActivation2)
        Me.GroupBox91.Controls.Add(Me.ButtonFacesRelink)
        Me.GroupBox91.Controls.Add(Me.CheckBox139)
        Me.Label406.Location = New System.Drawing.Point(8, 24)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(80, 20)
        Me.Label406.Text = "Face Mode"
        Me.ComboBoxFaceMode.Location = New System.Drawing.Point(92, 24)
        Me.ComboBoxFaceMode.Name = "ComboBoxFaceMode"
        Me.ComboBoxFaceMode.Size = New System.Drawing.Size(140, 20)
        Me.ComboBoxFaceMode.Items.AddRange(New Object() {"Default", "Special", "Build", "Scan"})
        Me.Label549.Location = New System.Drawing.Point(8, 48)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(80, 20)
        Me.Label549.Text = "Face Slot"
        Me.ComboBoxSpecialFace.Location = New System.Drawing.Point(92, 48)
        Me.ComboBoxSpecialFace.Name = "ComboBoxSpecialFace"
        Me.ComboBoxSpecialFace.Size = New System.Drawing.Size(140, 20)
        Me.Label402.Location = New System.Drawing.Point(8, 72)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(80, 20)
        Me.Label402.Text = "Scan Face File"
        Me.ComboBoxScanFaceFile.Location = New System.Drawing.Point(92, 72)
        Me.ComboBoxScanFaceFile.Name = "ComboBoxScanFaceFile"
        Me.ComboBoxScanFaceFile.Size = New System.Drawing.Size(140, 20)
        Me.Label401.Location = New System.Drawing.Point(8, 96)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(80, 20)
        Me.Label401.Text = "Face .bin"
        Me.TextBoxBinFace.Location = New System.Drawing.Point(92, 96)
        Me.TextBoxBinFace.Name = "TextBoxBinFace"
        Me.TextBoxBinFace.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxActivation.Location = New System.Drawing.Point(236, 96)
        Me.TextBoxActivation.Name = "TextBoxActivation"
        Me.TextBoxActivation.Size = New System.Drawing.Size(40, 20)
        Me.ToolTip1.SetToolTip(Me.TextBoxActivation, "Face activation")
        Me.Label1289.Location = New System.Drawing.Point(8, 120)
        Me.Label1289.Name = "Label1289"
        Me.Label1289.Size = New System.Drawing.Size(80, 20)
        Me.Label1289.Text = "Hair Mode"
        Me.ComboBoxHairMode.Location = New System.Drawing.Point(92, 120)
        Me.ComboBoxHairMode.Name = "ComboBoxHairMode"
        Me.ComboBoxHairMode.Size = New System.Drawing.Size(140, 20)
        Me.ComboBoxHairMode.Items.AddRange(New Object() {"Default", "Special", "Build"})
        Me.Label550.Location = New System.Drawing.Point(8, 144)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(80, 20)
        Me.Label550.Text = "Hair Slot"
        Me.ComboBoxSpecialHair.Location = New System.Drawing.Point(92, 144)
        Me.ComboBoxSpecialHair.Name = "ComboBoxSpecialHair"
        Me.ComboBoxSpecialHair.Size = New System.Drawing.Size(140, 20)
        Me.Label498.Location = New System.Drawing.Point(8, 168)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(80, 20)
        Me.Label498.Text = "Hair .bin"
        Me.TextBoxBinHair.Location = New System.Drawing.Point(92, 168)
        Me.TextBoxBinHair.Name = "TextBoxBinHair"
        Me.TextBoxBinHair.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxActivation2.Location = New System.Drawing.Point(236, 168)
        Me.TextBoxActivation2.Name = "TextBoxActivation2"
        Me.TextBoxActivation2.Size = New System.Drawing.Size(40, 20)
        Me.ToolTip1.SetToolTip(Me.TextBoxActivation2, "Hair activation")
        Me.ButtonFacesRelink.Location = New System.Drawing.Point(8, 192)
        Me.ButtonFacesRelink.Name = "ButtonFacesRelink"
        Me.ButtonFacesRelink.Size = New System.Drawing.Size(110, 25)
        Me.ButtonFacesRelink.Text = "Faces Relink"
        Me.CheckBox139.Location = New System.Drawing.Point(122, 192)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(40, 20)
        'GroupBox190
        Me.GroupBox190.Location = New System.Drawing.Point(674, 265)
        Me.GroupBox190.Name = "GroupBox190"
        Me.GroupBox190.Size = New System.Drawing.Size(380, 170)
        Me.GroupBox190.Text = "Hair"
        Me.GroupBox190.Controls.Add(Me.Label64)
        Me.GroupBox190.Controls.Add(Me.PictureBox_Hair_Color)
        Me.GroupBox190.Controls.Add(Me.Label1273)
        Me.GroupBox190.Controls.Add(Me.PictureBox_Acc_Hair_Color)
        Me.GroupBox190.Controls.Add(Me.Label1417)
        Me.GroupBox190.Controls.Add(Me.ComboBox38)
        Me.GroupBox190.Controls.Add(Me.Label1309)
        Me.GroupBox190.Controls.Add(Me.Label1310)
        Me.GroupBox190.Controls.Add(Me.PictureBox_Edit_Hairs)
        Me.Label64.Location = New System.Drawing.Point(8, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(110, 20)
        Me.Label64.Text = "Hair Colour"
        Me.PictureBox_Hair_Color.Location = New System.Drawing.Point(122, 24)
        Me.PictureBox_Hair_Color.Name = "PictureBox_Hair_Color"
        Me.PictureBox_Hair_Color.Size = New System.Drawing.Size(50, 20)
        Me.PictureBox_Hair_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1273.Location = New System.Drawing.Point(8, 48)
        Me.Label1273.Name = "Label1273"
        Me.Label1273.Size = New System.Drawing.Size(110, 20)
        Me.Label1273.Text = "Accessory Colour"
        Me.PictureBox_Acc_Hair_Color.Location = New System.Drawing.Point(122, 48)
        Me.PictureBox_Acc_Hair_Color.Name = "PictureBox_Acc_Hair_Color"
        Me.PictureBox_Acc_Hair_Color.Size = New System.Drawing.Size(50, 20)
        Me.PictureBox_Acc_Hair_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1417.Location = New System.Drawing.Point(8, 72)
        Me.Label1417.Name = "Label1417"
        Me.Label1417.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox38.Location = New System.Drawing.Point(122, 72)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(80, 20)
        Me.Label1309.Location = New System.Drawing.Point(206, 72)
        Me.Label1309.Name = "Label1309"
        Me.Label1309.Size = New System.Drawing.Size(80, 20)
        Me.Label1310.Location = New System.Drawing.Point(290, 72)
        Me.Label1310.Name = "Label1310"
        Me.Label1310.Size = New System.Drawing.Size(80, 20)
        Me.PictureBox_Edit_Hairs.Location = New System.Drawing.Point(8, 96)
        Me.PictureBox_Edit_Hairs.Name = "PictureBox_Edit_Hairs"
        Me.PictureBox_Edit_Hairs.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Edit_Hairs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_Edit_Hairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BtnSave_Appearance.Location = New System.Drawing.Point(674, 441)
        Me.BtnSave_Appearance.Name = "BtnSave_Appearance"
        Me.BtnSave_Appearance.Size = New System.Drawing.Size(190, 30)
        Me.BtnSave_Appearance.Text = "Accept Appearance"
        'GroupBox206
        Me.GroupBox206.Location = New System.Drawing.Point(1060, 32)
        Me.GroupBox206.Name = "GroupBox206"
        Me.GroupBox206.Size = New System.Drawing.Size(178, 194)
        Me.GroupBox206.Text = "Face"
        Me.GroupBox206.Controls.Add(Me.PictureBox_Face_Preview)
        Me.PictureBox_Face_Preview.Location = New System.Drawing.Point(8, 24)
        Me.PictureBox_Face_Preview.Name = "PictureBox_Face_Preview"
        Me.PictureBox_Face_Preview.Size = New System.Drawing.Size(160, 160)
        Me.PictureBox_Face_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_Face_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        'GroupBox2
        Me.GroupBox2.Location = New System.Drawing.Point(1060, 232)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 194)
        Me.GroupBox2.Text = "Hair"
        Me.GroupBox2.Controls.Add(Me.PictureBox_Hairs_Preview)
        Me.PictureBox_Hairs_Preview.Location = New System.Drawing.Point(8, 24)
        Me.PictureBox_Hairs_Preview.Name = "PictureBox_Hairs_Preview"
        Me.PictureBox_Hairs_Preview.Size = New System.Drawing.Size(160, 160)
        Me.PictureBox_Hairs_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_Hairs_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        'ToolStrip2
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_Face_Texture, Me.ToolStripButton_Show_Hair_Texture, Me.ToolStripSeparator12, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator13})
        Me.ToolStripButton_Show_Face_Texture.Name = "ToolStripButton_Show_Face_Texture"
        Me.ToolStripButton_Show_Face_Texture.Text = "Show face texture"
        Me.ToolStripButton_Show_Face_Texture.CheckOnClick = True
        Me.ToolStripButton_Show_Hair_Texture.Name = "ToolStripButton_Show_Hair_Texture"
        Me.ToolStripButton_Show_Hair_Texture.Text = "Show hair texture"
        Me.ToolStripButton_Show_Hair_Texture.CheckOnClick = True
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        'StatusStrip1
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberPlayers, Me.ToolStripStatusLabelFreePlayers, Me.ToolStripStatusLabel_Edited_Players, Me.ToolStripStatusLabel1})
        Me.ToolStripStatusLabelNumberPlayers.Name = "ToolStripStatusLabelNumberPlayers"
        Me.ToolStripStatusLabelNumberPlayers.Text = "0 players found "
        Me.ToolStripStatusLabelFreePlayers.Name = "ToolStripStatusLabelFreePlayers"
        Me.ToolStripStatusLabelFreePlayers.Text = "0 Free Players"
        Me.ToolStripStatusLabel_Edited_Players.Name = "ToolStripStatusLabel_Edited_Players"
        Me.ToolStripStatusLabel_Edited_Players.Text = "0 Edited Players"
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        'ToolStrip1
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Refresh, Me.ToolStripListPlayer, Me.ToolStripSeparator1, Me.ToolStripComboBox1, Me.ToolStripComboSelec, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.ToolStripComboBox_Search_Mode, Me.ToolStripTextRecherche, Me.ToolStripButtonSearchExact, Me.ToolStripButtonSearchStartWith, Me.ToolStripButtonSearchContains, Me.ToolStripButtonCaseSensitive, Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2})
        Me.ToolStripButton_Refresh.Name = "ToolStripButton_Refresh"
        Me.ToolStripButton_Refresh.Text = "Refresh"
        Me.ToolStripListPlayer.Name = "ToolStripListPlayer"
        Me.ToolStripListPlayer.MaxDropDownItems = 40
        Me.ToolStripListPlayer.Size = New System.Drawing.Size(220, 25)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Sorted by Index", "Sorted by Name", "Nationality", "Team", "Registered Position", "Players without club", "Players without club and national team", "Sorted by Ability", "Skills and Playing Styles", "Duplicate players", "Duplicate players (same stats)", "Search results", "Special faces"})
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(170, 25)
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboSelec.Name = "ToolStripComboSelec"
        Me.ToolStripComboSelec.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripComboSelec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboSelec.MaxDropDownItems = 40
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Search :"
        Me.ToolStripComboBox_Search_Mode.Name = "ToolStripComboBox_Search_Mode"
        Me.ToolStripComboBox_Search_Mode.Items.AddRange(New Object() {"Name", "ID", "Index"})
        Me.ToolStripComboBox_Search_Mode.Size = New System.Drawing.Size(60, 25)
        Me.ToolStripComboBox_Search_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        Me.ToolStripTextRecherche.Size = New System.Drawing.Size(110, 25)
        ' Mono sizes a tool strip text box to its text: the box keeps its width as its least.
        Me.ToolStripTextRecherche.TextBox.MinimumSize = New System.Drawing.Size(110, 0)
        Me.ToolStripButtonSearchExact.Name = "ToolStripButtonSearchExact"
        Me.ToolStripButtonSearchExact.Text = "Exact"
        Me.ToolStripButtonSearchExact.CheckOnClick = True
        Me.ToolStripButtonSearchStartWith.Name = "ToolStripButtonSearchStartWith"
        Me.ToolStripButtonSearchStartWith.Text = "Start"
        Me.ToolStripButtonSearchStartWith.CheckOnClick = True
        Me.ToolStripButtonSearchContains.Name = "ToolStripButtonSearchContains"
        Me.ToolStripButtonSearchContains.Text = "Contains"
        Me.ToolStripButtonSearchContains.CheckOnClick = True
        Me.ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        Me.ToolStripButtonCaseSensitive.Text = "Aa"
        Me.ToolStripButtonCaseSensitive.CheckOnClick = True
        'ToolStripDropDownButton1
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "TOOLS"
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator3, Me.CopyPlayerToolStripMenuItem, Me.PastePlayerToolStripMenuItem, Me.ErasePlayerToolStripMenuItem, Me.ToolStripSeparator4, Me.CreateNewPlayerToolStripMenuItem, Me.ToolStripSeparator7, Me.GeneratePlayersToolStripMenuItem1, Me.LockedPlayersManagerToolStripMenuItem, Me.ToolStripSeparator8, Me.RemoveDuplicatePlayersToolStripMenuItem, Me.RemoveFakePlayersNamesToolStripMenuItem})
        'ImportToolStripMenuItem
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Text = "Import..."
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportPlayerFromplayer13FileToolStripMenuItem, Me.ToolStripSeparator6, Me.ImportPlayerFromplayer12FileToolStripMenuItem1, Me.ImportPlayerFromplayer11FileToolStripMenuItem, Me.ImportPlayerFromplayer10FileToolStripMenuItem, Me.ToolStripSeparator10, Me.ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1})
        Me.ImportPlayerFromplayer13FileToolStripMenuItem.Name = "ImportPlayerFromplayer13FileToolStripMenuItem"
        Me.ImportPlayerFromplayer13FileToolStripMenuItem.Text = "Import player from .player13 file"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ImportPlayerFromplayer12FileToolStripMenuItem1.Name = "ImportPlayerFromplayer12FileToolStripMenuItem1"
        Me.ImportPlayerFromplayer12FileToolStripMenuItem1.Text = "Import player from .player12 file"
        Me.ImportPlayerFromplayer11FileToolStripMenuItem.Name = "ImportPlayerFromplayer11FileToolStripMenuItem"
        Me.ImportPlayerFromplayer11FileToolStripMenuItem.Text = "Import player from .player11 file"
        Me.ImportPlayerFromplayer10FileToolStripMenuItem.Name = "ImportPlayerFromplayer10FileToolStripMenuItem"
        Me.ImportPlayerFromplayer10FileToolStripMenuItem.Text = "Import player from .player10 file"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1.Name = "ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1"
        Me.ImportAllPlayersFromcsvFileAutomaticallyReplaceAllItemscolumnsFromcsvFileToolStripMenuItem1.Text = "Import all players from .csv file (automatically replace all items/columns from .csv file)"
        'ExportToolStripMenuItem
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Text = "Export..."
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportPlayerAsplayer13FileToolStripMenuItem, Me.ToolStripSeparator9, Me.ExportAllPlayersInCsvToolStripMenuItem})
        Me.ExportPlayerAsplayer13FileToolStripMenuItem.Name = "ExportPlayerAsplayer13FileToolStripMenuItem"
        Me.ExportPlayerAsplayer13FileToolStripMenuItem.Text = "Export player as .player13 file"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ExportAllPlayersInCsvToolStripMenuItem.Name = "ExportAllPlayersInCsvToolStripMenuItem"
        Me.ExportAllPlayersInCsvToolStripMenuItem.Text = "Export all players in .csv file"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.CopyPlayerToolStripMenuItem.Name = "CopyPlayerToolStripMenuItem"
        Me.CopyPlayerToolStripMenuItem.Text = "Copy player"
        Me.PastePlayerToolStripMenuItem.Name = "PastePlayerToolStripMenuItem"
        Me.PastePlayerToolStripMenuItem.Text = "Paste player"
        Me.ErasePlayerToolStripMenuItem.Name = "ErasePlayerToolStripMenuItem"
        Me.ErasePlayerToolStripMenuItem.Text = """Erase"" player"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.CreateNewPlayerToolStripMenuItem.Name = "CreateNewPlayerToolStripMenuItem"
        Me.CreateNewPlayerToolStripMenuItem.Text = "Create new player"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.GeneratePlayersToolStripMenuItem1.Name = "GeneratePlayersToolStripMenuItem1"
        Me.GeneratePlayersToolStripMenuItem1.Text = "Generate players..."
        Me.LockedPlayersManagerToolStripMenuItem.Name = "LockedPlayersManagerToolStripMenuItem"
        Me.LockedPlayersManagerToolStripMenuItem.Text = "Locked Players Manager..."
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.RemoveDuplicatePlayersToolStripMenuItem.Name = "RemoveDuplicatePlayersToolStripMenuItem"
        Me.RemoveDuplicatePlayersToolStripMenuItem.Text = "Remove duplicate players"
        Me.RemoveFakePlayersNamesToolStripMenuItem.Name = "RemoveFakePlayersNamesToolStripMenuItem"
        Me.RemoveFakePlayersNamesToolStripMenuItem.Text = "Remove fake players names"
        'ToolStripDropDownButton2
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Text = "PSD"
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchOnPSDToolStripMenuItem, Me.SearchOnPSDForumToolStripMenuItem, Me.ToolStripSeparator5, Me.PasteClipboardDataToolStripMenuItem, Me.ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem})
        Me.SearchOnPSDToolStripMenuItem.Name = "SearchOnPSDToolStripMenuItem"
        Me.SearchOnPSDToolStripMenuItem.Text = "Search on PSD"
        Me.SearchOnPSDForumToolStripMenuItem.Name = "SearchOnPSDForumToolStripMenuItem"
        Me.SearchOnPSDForumToolStripMenuItem.Text = "Search on PSD forum"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.PasteClipboardDataToolStripMenuItem.Name = "PasteClipboardDataToolStripMenuItem"
        Me.PasteClipboardDataToolStripMenuItem.Text = "Paste clipboard data"
        Me.ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem.Name = "ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem"
        Me.ExportPlayerToHTMLFormatToClipBoardToolStripMenuItem.Text = "Export player to HTML format to clipboard"
        Me.ColorDialog1.FullOpen = True
        'ContextMenuStrip_Edit_Teams1
        Me.ContextMenuStrip_Edit_Teams1.Name = "ContextMenuStrip_Edit_Teams1"
        Me.ContextMenuStrip_Edit_Teams1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditTeam1_ToolStripMenuItem})
        Me.EditTeam1_ToolStripMenuItem.Name = "EditTeam1_ToolStripMenuItem"
        Me.EditTeam1_ToolStripMenuItem.Text = "Edit team"
        'ContextMenuStrip_Edit_Teams2
        Me.ContextMenuStrip_Edit_Teams2.Name = "ContextMenuStrip_Edit_Teams2"
        Me.ContextMenuStrip_Edit_Teams2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditTeam2_ToolStripMenuItem})
        Me.EditTeam2_ToolStripMenuItem.Name = "EditTeam2_ToolStripMenuItem"
        Me.EditTeam2_ToolStripMenuItem.Text = "Edit team"
        'ContextMenuStrip_Edit_Teams3
        Me.ContextMenuStrip_Edit_Teams3.Name = "ContextMenuStrip_Edit_Teams3"
        Me.ContextMenuStrip_Edit_Teams3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditTeam3_ToolStripMenuItem})
        Me.EditTeam3_ToolStripMenuItem.Name = "EditTeam3_ToolStripMenuItem"
        Me.EditTeam3_ToolStripMenuItem.Text = "Edit team"
        'ContextMenuStrip_Countries
        Me.ContextMenuStrip_Countries.Name = "ContextMenuStrip_Countries"
        Me.ContextMenuStrip_Countries.ImageList = Me.ImageList_Countries
        Me.ContextMenuStrip_Countries.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BrasilianToolStripMenuItem, Me.EnglishToolStripMenuItem, Me.FrenchToolStripMenuItem, Me.GermanToolStripMenuItem, Me.GreekToolStripMenuItem, Me.ItalianToolStripMenuItem, Me.JapaneseToolStripMenuItem, Me.MexicanToolStripMenuItem, Me.PortugueseToolStripMenuItem, Me.SpanishToolStripMenuItem, Me.ToolStripSeparator15, Me.ExportCallnamesToolStripMenuItem})
        Me.BrasilianToolStripMenuItem.Name = "BrasilianToolStripMenuItem"
        Me.BrasilianToolStripMenuItem.Text = "Brasilian"
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Text = "English"
        Me.FrenchToolStripMenuItem.Name = "FrenchToolStripMenuItem"
        Me.FrenchToolStripMenuItem.Text = "French"
        Me.GermanToolStripMenuItem.Name = "GermanToolStripMenuItem"
        Me.GermanToolStripMenuItem.Text = "German"
        Me.GreekToolStripMenuItem.Name = "GreekToolStripMenuItem"
        Me.GreekToolStripMenuItem.Text = "Greek"
        Me.ItalianToolStripMenuItem.Name = "ItalianToolStripMenuItem"
        Me.ItalianToolStripMenuItem.Text = "Italian"
        Me.JapaneseToolStripMenuItem.Name = "JapaneseToolStripMenuItem"
        Me.JapaneseToolStripMenuItem.Text = "Japanese"
        Me.MexicanToolStripMenuItem.Name = "MexicanToolStripMenuItem"
        Me.MexicanToolStripMenuItem.Text = "Mexican"
        Me.PortugueseToolStripMenuItem.Name = "PortugueseToolStripMenuItem"
        Me.PortugueseToolStripMenuItem.Text = "Portuguese"
        Me.SpanishToolStripMenuItem.Name = "SpanishToolStripMenuItem"
        Me.SpanishToolStripMenuItem.Text = "Spanish"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ExportCallnamesToolStripMenuItem.Name = "ExportCallnamesToolStripMenuItem"
        Me.ExportCallnamesToolStripMenuItem.Text = "Export callnames"
        '
        'Players_2013_Form
        '
        Me.ClientSize = New System.Drawing.Size(1258, 823)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Players_2013_Form"
        Me.Text = "PLAYERS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
