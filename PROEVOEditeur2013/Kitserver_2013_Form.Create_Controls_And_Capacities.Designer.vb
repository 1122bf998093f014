Partial Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberCountries = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NumericUpDown39 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown52 = New System.Windows.Forms.NumericUpDown()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.NumericUpDown78 = New System.Windows.Forms.NumericUpDown()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown37 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown38 = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown48 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown49 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown50 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown51 = New System.Windows.Forms.NumericUpDown()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.NumericUpDown53 = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NumericUpDown54 = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.NumericUpDown55 = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.NumericUpDown56 = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.NumericUpDown57 = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NumericUpDown58 = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.NumericUpDown59 = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.NumericUpDown60 = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.NumericUpDown61 = New System.Windows.Forms.NumericUpDown()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NumericUpDown62 = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.NumericUpDown63 = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.NumericUpDown64 = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.NumericUpDown65 = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NumericUpDown66 = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.NumericUpDown67 = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.NumericUpDown68 = New System.Windows.Forms.NumericUpDown()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.NumericUpDown69 = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.NumericUpDown70 = New System.Windows.Forms.NumericUpDown()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.NumericUpDown71 = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.NumericUpDown72 = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.NumericUpDown73 = New System.Windows.Forms.NumericUpDown()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.NumericUpDown74 = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.NumericUpDown75 = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.NumericUpDown76 = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.NumericUpDown77 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.ContextMenuStrip1166 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveSelectedTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSelectedTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripList_Countries = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountriesAstxtFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountriesAscsvFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GenerateNewTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox_Search_Mode = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage43 = New System.Windows.Forms.TabPage()
        Me.Button_Sel_Kitserver = New System.Windows.Forms.Button()
        Me.Label882 = New System.Windows.Forms.Label()
        Me.ButtonRemoveKitserver = New System.Windows.Forms.Button()
        Me.CheckBoxLoadInfoKitserver = New System.Windows.Forms.CheckBox()
        Me.TextBoxKitserverPath = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.GroupBox118 = New System.Windows.Forms.GroupBox()
        Me.BtnLoadConfig = New System.Windows.Forms.Button()
        Me.BtnSaveConfig = New System.Windows.Forms.Button()
        Me.TextBoxConfig = New System.Windows.Forms.TextBox()
        Me.ButtonDocs = New System.Windows.Forms.Button()
        Me.GroupBox111 = New System.Windows.Forms.GroupBox()
        Me.RBtnSortTeam = New System.Windows.Forms.RadioButton()
        Me.RBtnDefault = New System.Windows.Forms.RadioButton()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.GroupBox115 = New System.Windows.Forms.GroupBox()
        Me.TextBox_krun = New System.Windows.Forms.TextBox()
        Me.Label929 = New System.Windows.Forms.Label()
        Me.TextBox_sides = New System.Windows.Forms.TextBox()
        Me.Label917 = New System.Windows.Forms.Label()
        Me.TextBoxspeeder = New System.Windows.Forms.TextBox()
        Me.Label1027 = New System.Windows.Forms.Label()
        Me.TextBoxkset = New System.Windows.Forms.TextBox()
        Me.Label1026 = New System.Windows.Forms.Label()
        Me.TextBoxkload = New System.Windows.Forms.TextBox()
        Me.Label1025 = New System.Windows.Forms.Label()
        Me.TextBoxafsio = New System.Windows.Forms.TextBox()
        Me.Label1038 = New System.Windows.Forms.Label()
        Me.TextBoxBallserv = New System.Windows.Forms.TextBox()
        Me.TextBoxBootserv = New System.Windows.Forms.TextBox()
        Me.Label474 = New System.Windows.Forms.Label()
        Me.Label512 = New System.Windows.Forms.Label()
        Me.TextBoxStadium = New System.Windows.Forms.TextBox()
        Me.TextBoxTime = New System.Windows.Forms.TextBox()
        Me.Label440 = New System.Windows.Forms.Label()
        Me.Label441 = New System.Windows.Forms.Label()
        Me.TextBoxCamera = New System.Windows.Forms.TextBox()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.TextBoxrwdata = New System.Windows.Forms.TextBox()
        Me.TextBoxsched = New System.Windows.Forms.TextBox()
        Me.Label436 = New System.Windows.Forms.Label()
        Me.Label435 = New System.Windows.Forms.Label()
        Me.TextBoxfserv = New System.Windows.Forms.TextBox()
        Me.TextBoxafs2fs = New System.Windows.Forms.TextBox()
        Me.TextBoxlodmixer = New System.Windows.Forms.TextBox()
        Me.Label434 = New System.Windows.Forms.Label()
        Me.Label433 = New System.Windows.Forms.Label()
        Me.TextBoxkserv = New System.Windows.Forms.TextBox()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.Label430 = New System.Windows.Forms.Label()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.TextBoxSetupVer = New System.Windows.Forms.TextBox()
        Me.BtnInstallKitserver = New System.Windows.Forms.Button()
        Me.BtnConfigEXE = New System.Windows.Forms.Button()
        Me.TabPage38 = New System.Windows.Forms.TabPage()
        Me.TabPage44 = New System.Windows.Forms.TabPage()
        Me.GroupBox116 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox119 = New System.Windows.Forms.GroupBox()
        Me.BtnSaveMapFace = New System.Windows.Forms.Button()
        Me.TextBoxMapFace = New System.Windows.Forms.TextBox()
        Me.BtnLoadMapFace = New System.Windows.Forms.Button()
        Me.GroupBox114 = New System.Windows.Forms.GroupBox()
        Me.LabelClub = New System.Windows.Forms.Label()
        Me.BtnCheckBootMap = New System.Windows.Forms.Button()
        Me.Label514 = New System.Windows.Forms.Label()
        Me.TextBoxBootFindinGDB = New System.Windows.Forms.TextBox()
        Me.Label513 = New System.Windows.Forms.Label()
        Me.TextBoxBootFindinMap = New System.Windows.Forms.TextBox()
        Me.Label453 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.GroupBox117 = New System.Windows.Forms.GroupBox()
        Me.RBtnSaveTeam = New System.Windows.Forms.RadioButton()
        Me.RBtnSaveID = New System.Windows.Forms.RadioButton()
        Me.BtnCheckFaceMap = New System.Windows.Forms.Button()
        Me.TextBoxHairFindinGDB = New System.Windows.Forms.TextBox()
        Me.TextBoxFaceFindinGDB = New System.Windows.Forms.TextBox()
        Me.TextBoxHairFindinMap = New System.Windows.Forms.TextBox()
        Me.BtnSaveGDBBoots = New System.Windows.Forms.Button()
        Me.BtnLoadGDBBoots = New System.Windows.Forms.Button()
        Me.BtnSaveGDBFace = New System.Windows.Forms.Button()
        Me.TextBoxFaceFindinMap = New System.Windows.Forms.TextBox()
        Me.BtnLoadGDBFace = New System.Windows.Forms.Button()
        Me.LabelNationalite = New System.Windows.Forms.Label()
        Me.LabelIdName = New System.Windows.Forms.Label()
        Me.BtnImportBoot = New System.Windows.Forms.Button()
        Me.BtnClearBoot = New System.Windows.Forms.Button()
        Me.TextBoxBoot = New System.Windows.Forms.TextBox()
        Me.Label439 = New System.Windows.Forms.Label()
        Me.BtnImportHair = New System.Windows.Forms.Button()
        Me.BtnClearHair = New System.Windows.Forms.Button()
        Me.TextBoxHair = New System.Windows.Forms.TextBox()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.BtnImportFace = New System.Windows.Forms.Button()
        Me.BtnClearFace = New System.Windows.Forms.Button()
        Me.TextBoxFace = New System.Windows.Forms.TextBox()
        Me.Label437 = New System.Windows.Forms.Label()
        Me.TabPage42 = New System.Windows.Forms.TabPage()
        Me.GroupBox121 = New System.Windows.Forms.GroupBox()
        Me.GroupBox143 = New System.Windows.Forms.GroupBox()
        Me.Label445 = New System.Windows.Forms.Label()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.Label444 = New System.Windows.Forms.Label()
        Me.BtnSaveInfo = New System.Windows.Forms.Button()
        Me.TextBoxBuilt = New System.Windows.Forms.TextBox()
        Me.TextBoxNameInInfo = New System.Windows.Forms.TextBox()
        Me.TextBoxCapacity = New System.Windows.Forms.TextBox()
        Me.ButtonDeleteStadiumGDB = New System.Windows.Forms.Button()
        Me.ButtonRenameStadium = New System.Windows.Forms.Button()
        Me.TextBoxStadiumName = New System.Windows.Forms.TextBox()
        Me.BtnSelStadium = New System.Windows.Forms.Button()
        Me.ButtonImportStadium = New System.Windows.Forms.Button()
        Me.ListBoxGDBStadium = New System.Windows.Forms.ListBox()
        Me.GroupBox120 = New System.Windows.Forms.GroupBox()
        Me.GroupBox142 = New System.Windows.Forms.GroupBox()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.Label448 = New System.Windows.Forms.Label()
        Me.Label447 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label404 = New System.Windows.Forms.Label()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.TextBoxEntriesInMapStadium = New System.Windows.Forms.TextBox()
        Me.BtnSaveGDBStadium = New System.Windows.Forms.Button()
        Me.TextBoxTeamNameStadium = New System.Windows.Forms.TextBox()
        Me.BtnLoadGDBStadium = New System.Windows.Forms.Button()
        Me.BtnClearStade = New System.Windows.Forms.Button()
        Me.TextBoxNomStade = New System.Windows.Forms.TextBox()
        Me.TextBoxNbStadium = New System.Windows.Forms.TextBox()
        Me.Label426 = New System.Windows.Forms.Label()
        Me.ListBoxTeamStadium = New System.Windows.Forms.ListBox()
        Me.TabPage51 = New System.Windows.Forms.TabPage()
        Me.GroupBox137 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.BtnImportBalls = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.PictureBoxBallGDB = New System.Windows.Forms.PictureBox()
        Me.TextBoxBallsName = New System.Windows.Forms.TextBox()
        Me.BtnSelBall = New System.Windows.Forms.Button()
        Me.ListBoxGDBBalls = New System.Windows.Forms.ListBox()
        Me.GroupBox138 = New System.Windows.Forms.GroupBox()
        Me.Label407 = New System.Windows.Forms.Label()
        Me.BtnClearBalls = New System.Windows.Forms.Button()
        Me.PictureBoxBallMap = New System.Windows.Forms.PictureBox()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.BtnSaveGDBBalls = New System.Windows.Forms.Button()
        Me.TextBoxEntriesInMapBall = New System.Windows.Forms.TextBox()
        Me.TextBoxTeamNameBall = New System.Windows.Forms.TextBox()
        Me.BtnLoadGDBBalls = New System.Windows.Forms.Button()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.TextBoxNomBall = New System.Windows.Forms.TextBox()
        Me.TextBoxNbBalls = New System.Windows.Forms.TextBox()
        Me.ListBoxTeamBalls = New System.Windows.Forms.ListBox()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.ContextMenuStrip1166.SuspendLayout()
        Me.ToolStrip_Main_Team.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabPage43.SuspendLayout()
        Me.GroupBox118.SuspendLayout()
        Me.GroupBox111.SuspendLayout()
        Me.GroupBox115.SuspendLayout()
        Me.TabPage44.SuspendLayout()
        Me.GroupBox116.SuspendLayout()
        Me.GroupBox119.SuspendLayout()
        Me.GroupBox114.SuspendLayout()
        Me.GroupBox117.SuspendLayout()
        Me.TabPage42.SuspendLayout()
        Me.GroupBox121.SuspendLayout()
        Me.GroupBox143.SuspendLayout()
        Me.GroupBox120.SuspendLayout()
        Me.GroupBox142.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage51.SuspendLayout()
        Me.GroupBox137.SuspendLayout()
        CType(Me.PictureBoxBallGDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox138.SuspendLayout()
        CType(Me.PictureBoxBallMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberCountries, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 725)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelNumberCountries
        '
        Me.ToolStripStatusLabelNumberCountries.AutoSize = False
        Me.ToolStripStatusLabelNumberCountries.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelNumberCountries.Name = "ToolStripStatusLabelNumberCountries"
        Me.ToolStripStatusLabelNumberCountries.Size = New System.Drawing.Size(150, 17)
        Me.ToolStripStatusLabelNumberCountries.Text = "Numbers Countries"
        Me.ToolStripStatusLabelNumberCountries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(199, 40)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown39.TabIndex = 71
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown39.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Location = New System.Drawing.Point(144, 40)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown52.TabIndex = 56
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown52.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(6, 41)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(38, 13)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "Attack"
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(89, 40)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown78.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown78.TabIndex = 0
        Me.NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown78.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.ImageIndex = 2
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(365, 561)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(230, 71)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "Accept"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(196, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 84
        Me.Label67.Text = "Experience"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(199, 351)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown27.TabIndex = 83
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(199, 325)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown28.TabIndex = 82
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(199, 299)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown29.TabIndex = 81
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown29.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(199, 273)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown30.TabIndex = 80
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown30.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(199, 247)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown31.TabIndex = 79
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown31.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(199, 221)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown32.TabIndex = 78
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown32.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(199, 196)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown33.TabIndex = 77
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(199, 169)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown34.TabIndex = 76
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown34.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(199, 143)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown35.TabIndex = 75
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown35.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(199, 117)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown36.TabIndex = 74
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown36.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(199, 91)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown37.TabIndex = 73
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown37.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(199, 65)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown38.TabIndex = 72
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown38.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(141, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 13)
        Me.Label68.TabIndex = 70
        Me.Label68.Text = "Now"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(86, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(29, 13)
        Me.Label80.TabIndex = 69
        Me.Label80.Text = "Start"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(144, 351)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown40.TabIndex = 68
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown40.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox10.Controls.Add(Me.Label84)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown76)
        Me.GroupBox10.Controls.Add(Me.Label105)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(533, 380)
        Me.GroupBox10.TabIndex = 24
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Capacities"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Location = New System.Drawing.Point(144, 325)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown41.TabIndex = 67
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown41.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(144, 299)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown42.TabIndex = 66
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown42.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Location = New System.Drawing.Point(144, 273)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown43.TabIndex = 65
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown43.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(144, 247)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown44.TabIndex = 64
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown44.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(144, 221)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown45.TabIndex = 63
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown45.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Location = New System.Drawing.Point(144, 196)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
