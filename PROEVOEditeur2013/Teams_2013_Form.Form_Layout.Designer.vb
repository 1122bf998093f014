Partial Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImportKitsAsKits13FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddTeamsManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip_Edit_Teams_Rank = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditNationalTeamsRankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditClubsRankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportRostersAsrosters13FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewLogosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl_Teams = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.TextBox_Chants = New System.Windows.Forms.TextBox()
        Me.ComboBox_Teams_Chants = New System.Windows.Forms.ComboBox()
        Me.Button_Relink_Chants = New System.Windows.Forms.Button()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox_Banners = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Banners = New System.Windows.Forms.PictureBox()
        Me.ComboBox_Banners_Slot = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_Banners_Density = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelControl_Teams_Manager = New DevExpress.XtraEditors.PanelControl()
        Me.SplitButton_Edit_Teams_Rank = New wyDay.Controls.SplitButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox_Name_Logo = New System.Windows.Forms.TextBox()
        Me.ComboBox_Winner_Of = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox_Champion_Of = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Stage = New System.Windows.Forms.ComboBox()
        Me.TextBox_ID_Teams_Manager = New System.Windows.Forms.TextBox()
        Me.Label836 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Team_Rank = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Continent = New System.Windows.Forms.ComboBox()
        Me.Label1317 = New System.Windows.Forms.Label()
        Me.Label1316 = New System.Windows.Forms.Label()
        Me.Label1318 = New System.Windows.Forms.Label()
        Me.Label1315 = New System.Windows.Forms.Label()
        Me.ComboBox_License = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Country = New System.Windows.Forms.ComboBox()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.TextBox_Team_Stadium_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel_Edit_Stadiums = New System.Windows.Forms.LinkLabel()
        Me.ComboBox_Stadiums = New System.Windows.Forms.ComboBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TextBox_Order = New System.Windows.Forms.TextBox()
        Me.TextBox_ID_Hexa = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBoxPlAwayColor = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox_Logo_Text = New System.Windows.Forms.TextBox()
        Me.ToolStrip_Logo = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Export_PNG = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Import_PNG = New System.Windows.Forms.ToolStripButton()
        Me.Label975 = New System.Windows.Forms.Label()
        Me.Label976 = New System.Windows.Forms.Label()
        Me.Label977 = New System.Windows.Forms.Label()
        Me.Label472 = New System.Windows.Forms.Label()
        Me.Label473 = New System.Windows.Forms.Label()
        Me.Label470 = New System.Windows.Forms.Label()
        Me.Label469 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.TrackBar5 = New System.Windows.Forms.TrackBar()
        Me.TrackBar6 = New System.Windows.Forms.TrackBar()
        Me.TrackBar7 = New System.Windows.Forms.TrackBar()
        Me.PanelFormation = New System.Windows.Forms.Panel()
        Me.PictureBox_Preset_Tactics = New System.Windows.Forms.PictureBox()
        Me.LabelControl_Preset_Tactics = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_GK = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_P2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelP5 = New System.Windows.Forms.Label()
        Me.LabelP9 = New System.Windows.Forms.Label()
        Me.LabelP10 = New System.Windows.Forms.Label()
        Me.LabelP4 = New System.Windows.Forms.Label()
        Me.LabelP2 = New System.Windows.Forms.Label()
        Me.LabelP3 = New System.Windows.Forms.Label()
        Me.LabelP7 = New System.Windows.Forms.Label()
        Me.LabelP8 = New System.Windows.Forms.Label()
        Me.LabelP6 = New System.Windows.Forms.Label()
        Me.LabelGK = New System.Windows.Forms.Label()
        Me.LabelP11 = New System.Windows.Forms.Label()
        Me.ListViewForm = New System.Windows.Forms.ListView()
        Me.Column_Nationality = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader_Position = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader_Name = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader_Number = New System.Windows.Forms.ColumnHeader()
        Me.BtnSave_Formation = New System.Windows.Forms.Button()
        Me.TabPage70 = New System.Windows.Forms.TabPage()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.Label903 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Collar = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox_Collar = New System.Windows.Forms.PictureBox()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1035 = New System.Windows.Forms.Label()
        Me.Label867 = New System.Windows.Forms.Label()
        Me.ComboBox_Sleeves_Badges = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown183 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown184 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown186 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown185 = New System.Windows.Forms.NumericUpDown()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBoxNumbers = New System.Windows.Forms.PictureBox()
        Me.Label872 = New System.Windows.Forms.Label()
        Me.Label1291 = New System.Windows.Forms.Label()
        Me.TextBoxNumbers = New System.Windows.Forms.TextBox()
        Me.Label1147 = New System.Windows.Forms.Label()
        Me.Label869 = New System.Windows.Forms.Label()
        Me.NumericUpDown113 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Short_Num_Pos = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown120 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Front_Num_Pos = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown116 = New System.Windows.Forms.NumericUpDown()
        Me.Label868 = New System.Windows.Forms.Label()
        Me.NumericUpDown119 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown118 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown112 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown111 = New System.Windows.Forms.NumericUpDown()
        Me.Label1292 = New System.Windows.Forms.Label()
        Me.NumericUpDown117 = New System.Windows.Forms.NumericUpDown()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Show_Boots_Brand = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Bin_Boots_Brand = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Img_Boots_Brand = New System.Windows.Forms.ToolStripTextBox()
        Me.Panel_Kit = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.Label837 = New System.Windows.Forms.Label()
        Me.Label871 = New System.Windows.Forms.Label()
        Me.PictureBoxFont = New System.Windows.Forms.PictureBox()
        Me.ComboBox_NameShape = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Backname_Pos = New System.Windows.Forms.ComboBox()
        Me.TextBoxFont = New System.Windows.Forms.TextBox()
        Me.NumericUpDown115 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown114 = New System.Windows.Forms.NumericUpDown()
        Me.Label861 = New System.Windows.Forms.Label()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label918 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Icon_Form = New System.Windows.Forms.NumericUpDown()
        Me.Label833 = New System.Windows.Forms.Label()
        Me.PictureBox_Second_Shirt_Color = New System.Windows.Forms.PictureBox()
        Me.ComboBox_dt0f_LOC = New System.Windows.Forms.ComboBox()
        Me.Label1432 = New System.Windows.Forms.Label()
        Me.Label870 = New System.Windows.Forms.Label()
        Me.Label1431 = New System.Windows.Forms.Label()
        Me.ComboBox_kit_loc = New System.Windows.Forms.ComboBox()
        Me.PictureBoxSocksColor = New System.Windows.Forms.PictureBox()
        Me.Label919 = New System.Windows.Forms.Label()
        Me.Label1430 = New System.Windows.Forms.Label()
        Me.Label1293 = New System.Windows.Forms.Label()
        Me.PictureBoxShortColor = New System.Windows.Forms.PictureBox()
        Me.ComboBox_Kit_Type = New System.Windows.Forms.ComboBox()
        Me.Label923 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Kit_Model = New System.Windows.Forms.NumericUpDown()
        Me.PictureBoxShirtColor = New System.Windows.Forms.PictureBox()
        Me.CheckBox_Kit_Flag = New System.Windows.Forms.CheckBox()
        Me.ToolStrip_Kits = New System.Windows.Forms.ToolStrip()
        Me.ToolStripComboBox_Kits = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton_Kits_Relink = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Add_CL_Kit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CopyCurrentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PasteCurrentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GenerateGDBForKitserverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerateGDBForAllTeamsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonSaveKits = New System.Windows.Forms.Button()
        Me.miniToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripListTeam = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberTeams = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Number_Players = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportTeamnameAsTeamname13FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip_Edit_Player = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportFormationAsFormation13FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportKitsAsKits13FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip_Add_Teams_Location = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WorldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EuropeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfricaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheAmericasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsiaOceaniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItaliaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetherlandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LatinAmericaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtraMapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveFakeTeamsNamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportTeamsListAstxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList_Nationalities = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox_Search_Mode = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportTeamnameAsTeamname13FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFormationAsFormation13FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Add_Logos = New System.Windows.Forms.ToolStripButton()
        Me.PictureBoxLogo128 = New System.Windows.Forms.PictureBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.PictureBoxPlHomeColor = New System.Windows.Forms.PictureBox()
        Me.TextBoxIDTeam = New System.Windows.Forms.TextBox()
        Me.CheckBox_Edit_Team_ID = New System.Windows.Forms.CheckBox()
        Me.PictureBoxGKHomeColor = New System.Windows.Forms.PictureBox()
        Me.Label835 = New System.Windows.Forms.Label()
        Me.TextBoxIndexTeam = New System.Windows.Forms.TextBox()
        Me.PictureBoxFanColor3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFanColor2 = New System.Windows.Forms.PictureBox()
        Me.Label1277 = New System.Windows.Forms.Label()
        Me.PictureBoxFanColor1 = New System.Windows.Forms.PictureBox()
        Me.ComboBoxLogo = New System.Windows.Forms.ComboBox()
        Me.Label1276 = New System.Windows.Forms.Label()
        Me.TextBoxIDForm = New System.Windows.Forms.TextBox()
        Me.Label1275 = New System.Windows.Forms.Label()
        Me.TextBoxID22 = New System.Windows.Forms.TextBox()
        Me.TextBoxIDKits = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_ARA = New System.Windows.Forms.TextBox()
        Me.Label1306 = New System.Windows.Forms.Label()
        Me.TextBox_ENG = New System.Windows.Forms.TextBox()
        Me.TextBox_UNK = New System.Windows.Forms.TextBox()
        Me.TextBox_CHI = New System.Windows.Forms.TextBox()
        Me.TextBox_Global_Rename = New System.Windows.Forms.TextBox()
        Me.Label1307 = New System.Windows.Forms.Label()
        Me.Label1076 = New System.Windows.Forms.Label()
        Me.TextBox_TUR = New System.Windows.Forms.TextBox()
        Me.TextBox_ITA = New System.Windows.Forms.TextBox()
        Me.Label1308 = New System.Windows.Forms.Label()
        Me.Label1072 = New System.Windows.Forms.Label()
        Me.TextBox_BRA = New System.Windows.Forms.TextBox()
        Me.TextBox_Abrev = New System.Windows.Forms.TextBox()
        Me.Label1031 = New System.Windows.Forms.Label()
        Me.Label1078 = New System.Windows.Forms.Label()
        Me.Label1030 = New System.Windows.Forms.Label()
        Me.TextBox_DUT = New System.Windows.Forms.TextBox()
        Me.TextBox_KOR = New System.Windows.Forms.TextBox()
        Me.TextBox_GER = New System.Windows.Forms.TextBox()
        Me.TextBox_SPA = New System.Windows.Forms.TextBox()
        Me.Label1073 = New System.Windows.Forms.Label()
        Me.TextBox_USA = New System.Windows.Forms.TextBox()
        Me.TextBox_SWE = New System.Windows.Forms.TextBox()
        Me.TextBox_FRE = New System.Windows.Forms.TextBox()
        Me.Label1069 = New System.Windows.Forms.Label()
        Me.Label1272 = New System.Windows.Forms.Label()
        Me.TextBox_GRE = New System.Windows.Forms.TextBox()
        Me.Label1032 = New System.Windows.Forms.Label()
        Me.Label1070 = New System.Windows.Forms.Label()
        Me.Label1075 = New System.Windows.Forms.Label()
        Me.TextBox_RUS = New System.Windows.Forms.TextBox()
        Me.Label897 = New System.Windows.Forms.Label()
        Me.Label1071 = New System.Windows.Forms.Label()
        Me.Label1036 = New System.Windows.Forms.Label()
        Me.TextBox_MEX = New System.Windows.Forms.TextBox()
        Me.TextBox_JAP = New System.Windows.Forms.TextBox()
        Me.Label1074 = New System.Windows.Forms.Label()
        Me.TextBox_POL = New System.Windows.Forms.TextBox()
        Me.TextBox_POR = New System.Windows.Forms.TextBox()
        Me.Label1077 = New System.Windows.Forms.Label()
        Me.BtnSave_Basic_Infos = New System.Windows.Forms.Button()
        Me.LabelIndex = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupControl_Tactical_Assistance = New DevExpress.XtraEditors.GroupControl()
        Me.ComboBox_Tactical_Assistance_Down = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Tactical_Assistance_Left = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ComboBox_Tactical_Assistance_Up = New System.Windows.Forms.ComboBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label471 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ComboBoxCBOverlap = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_Number_Player = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxPlayerIDForm = New System.Windows.Forms.TextBox()
        Me.TextBoxRegPos = New System.Windows.Forms.TextBox()
        Me.ComboBoxPosition = New System.Windows.Forms.ComboBox()
        Me.GroupBox108 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Change_Preset_Tactics = New System.Windows.Forms.ComboBox()
        Me.CBoxDetailForm = New System.Windows.Forms.ComboBox()
        Me.ComboBox_GeneForm = New System.Windows.Forms.ComboBox()
        Me.GroupControl_Preset_Tactics = New DevExpress.XtraEditors.GroupControl()
        Me.ComboBox_Tactics = New System.Windows.Forms.ComboBox()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.Label664 = New System.Windows.Forms.Label()
        Me.Label462 = New System.Windows.Forms.Label()
        Me.ComboBoxJoueurMontant3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPEN = New System.Windows.Forms.ComboBox()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.ComboBoxCKR = New System.Windows.Forms.ComboBox()
        Me.ComboBoxJoueurMontant2 = New System.Windows.Forms.ComboBox()
        Me.Label463 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.ComboBoxCKL = New System.Windows.Forms.ComboBox()
        Me.ComboBoxJoueurMontant1 = New System.Windows.Forms.ComboBox()
        Me.Label464 = New System.Windows.Forms.Label()
        Me.Label468 = New System.Windows.Forms.Label()
        Me.ComboBoxFK2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCap = New System.Windows.Forms.ComboBox()
        Me.Label465 = New System.Windows.Forms.Label()
        Me.Label467 = New System.Windows.Forms.Label()
        Me.ComboBoxFKS = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFKL = New System.Windows.Forms.ComboBox()
        Me.Label466 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1146 = New System.Windows.Forms.Label()
        Me.Label1145 = New System.Windows.Forms.Label()
        Me.Label1144 = New System.Windows.Forms.Label()
        Me.Label963 = New System.Windows.Forms.Label()
        Me.Label964 = New System.Windows.Forms.Label()
        Me.Label973 = New System.Windows.Forms.Label()
        Me.Label899 = New System.Windows.Forms.Label()
        Me.Label900 = New System.Windows.Forms.Label()
        Me.Label901 = New System.Windows.Forms.Label()
        Me.Label1143 = New System.Windows.Forms.Label()
        Me.Label1142 = New System.Windows.Forms.Label()
        Me.Label1141 = New System.Windows.Forms.Label()
        Me.Label1140 = New System.Windows.Forms.Label()
        Me.Label974 = New System.Windows.Forms.Label()
        Me.TabControl_Teams.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupControl7.SuspendLayout()
        Me.GroupControl6.SuspendLayout()
        Me.GroupBox_Banners.SuspendLayout()
        Me.PanelControl_Teams_Manager.SuspendLayout()
        Me.GroupControl5.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelFormation.SuspendLayout()
        Me.TabPage70.SuspendLayout()
        Me.GroupControl13.SuspendLayout()
        Me.GroupControl12.SuspendLayout()
        Me.GroupControl11.SuspendLayout()
        Me.GroupControl10.SuspendLayout()
        Me.Panel_Kit.SuspendLayout()
        Me.GroupControl9.SuspendLayout()
        Me.GroupControl8.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupControl_Tactical_Assistance.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox108.SuspendLayout()
        Me.GroupControl_Preset_Tactics.SuspendLayout()
        Me.GroupControl14.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.ToolStrip_Main_Team.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip_Logo.SuspendLayout()
        Me.ToolStrip_Kits.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        Me.ImportKitsAsKits13FileToolStripMenuItem1.Text = "Import kits from "".kits13"" file"
        Me.ImportKitsAsKits13FileToolStripMenuItem1.Name = "ImportKitsAsKits13FileToolStripMenuItem1"
        Me.AddTeamsManagerToolStripMenuItem.Text = "Add teams manager"
        Me.AddTeamsManagerToolStripMenuItem.Name = "AddTeamsManagerToolStripMenuItem"
        Me.ContextMenuStrip_Edit_Teams_Rank.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditNationalTeamsRankToolStripMenuItem, Me.EditClubsRankToolStripMenuItem})
        Me.ContextMenuStrip_Edit_Teams_Rank.Name = "ContextMenuStrip_Edit_Teams_Rank"
        Me.EditNationalTeamsRankToolStripMenuItem.Text = "Edit national teams rank"
        Me.EditNationalTeamsRankToolStripMenuItem.Name = "EditNationalTeamsRankToolStripMenuItem"
        Me.EditClubsRankToolStripMenuItem.Text = "Edit clubs rank"
        Me.EditClubsRankToolStripMenuItem.Name = "EditClubsRankToolStripMenuItem"
        Me.ExportRostersAsrosters13FileToolStripMenuItem.Text = "Export rosters as "".rosters13"" file"
        Me.ExportRostersAsrosters13FileToolStripMenuItem.Name = "ExportRostersAsrosters13FileToolStripMenuItem"
        Me.AddNewLogosToolStripMenuItem.Text = "Add new logos"
        Me.AddNewLogosToolStripMenuItem.Name = "AddNewLogosToolStripMenuItem"
        Me.ToolStripStatusLabel1.Text = ""
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.TabControl_Teams.Controls.Add(Me.TabPage1)
        Me.TabControl_Teams.Controls.Add(Me.TabPage2)
        Me.TabControl_Teams.Controls.Add(Me.TabPage70)
        Me.TabControl_Teams.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Teams.Name = "TabControl_Teams"
        Me.TabPage1.Controls.Add(Me.GroupControl2)
        Me.TabPage1.Controls.Add(Me.GroupControl3)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.GroupControl5)
        Me.TabPage1.Controls.Add(Me.GroupControl7)
        Me.TabPage1.Controls.Add(Me.GroupControl6)
        Me.TabPage1.Text = "Team"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Name = "TabPage1"
        Me.GroupControl7.Controls.Add(Me.Label963)
        Me.GroupControl7.Controls.Add(Me.ComboBox_Teams_Chants)
        Me.GroupControl7.Controls.Add(Me.Button_Relink_Chants)
        Me.GroupControl7.Controls.Add(Me.Label964)
        Me.GroupControl7.Controls.Add(Me.TextBox_Chants)
        Me.GroupControl7.Location = New System.Drawing.Point(612, 438)
        Me.GroupControl7.Size = New System.Drawing.Size(380, 80)
        Me.GroupControl7.Text = "Chants"
        Me.GroupControl7.Name = "GroupControl7"
        Me.TextBox_Chants.Location = New System.Drawing.Point(70, 54)
        Me.TextBox_Chants.Size = New System.Drawing.Size(240, 20)
        Me.TextBox_Chants.Name = "TextBox_Chants"
        Me.ComboBox_Teams_Chants.Location = New System.Drawing.Point(70, 28)
        Me.ComboBox_Teams_Chants.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox_Teams_Chants.Name = "ComboBox_Teams_Chants"
        Me.Button_Relink_Chants.Location = New System.Drawing.Point(198, 28)
        Me.Button_Relink_Chants.Size = New System.Drawing.Size(110, 25)
        Me.Button_Relink_Chants.Text = "Relink chants"
        Me.Button_Relink_Chants.Name = "Button_Relink_Chants"
        Me.GroupControl6.Controls.Add(Me.PanelControl_Teams_Manager)
        Me.GroupControl6.Controls.Add(Me.GroupBox_Banners)
        Me.GroupControl6.Location = New System.Drawing.Point(6, 458)
        Me.GroupControl6.Size = New System.Drawing.Size(600, 200)
        Me.GroupControl6.Text = "Teams manager"
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupBox_Banners.Controls.Add(Me.PictureBox_Banners)
        Me.GroupBox_Banners.Controls.Add(Me.Label5)
        Me.GroupBox_Banners.Controls.Add(Me.ComboBox_Banners_Slot)
        Me.GroupBox_Banners.Controls.Add(Me.Label4)
        Me.GroupBox_Banners.Controls.Add(Me.ComboBox_Banners_Density)
        Me.GroupBox_Banners.Location = New System.Drawing.Point(390, 22)
        Me.GroupBox_Banners.Size = New System.Drawing.Size(204, 174)
        Me.GroupBox_Banners.Text = "Banners"
        Me.GroupBox_Banners.Name = "GroupBox_Banners"
        Me.PictureBox_Banners.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox_Banners.Size = New System.Drawing.Size(192, 96)
        Me.PictureBox_Banners.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Banners.Name = "PictureBox_Banners"
        Me.ComboBox_Banners_Slot.Location = New System.Drawing.Point(66, 120)
        Me.ComboBox_Banners_Slot.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox_Banners_Slot.Name = "ComboBox_Banners_Slot"
        Me.Label5.Location = New System.Drawing.Point(6, 123)
        Me.Label5.Text = "Slot"
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.ComboBox_Banners_Density.Location = New System.Drawing.Point(66, 144)
        Me.ComboBox_Banners_Density.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox_Banners_Density.Name = "ComboBox_Banners_Density"
        Me.Label4.Location = New System.Drawing.Point(6, 147)
        Me.Label4.Text = "Density"
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label836)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.TextBox_ID_Teams_Manager)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label973)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.TextBox_Name_Logo)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label1315)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.ComboBox_Country)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label1316)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.ComboBox_Continent)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label1317)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.ComboBox_License)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label1318)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.NumericUpDown_Team_Rank)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.SplitButton_Edit_Teams_Rank)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label6)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.ComboBox_Stage)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label7)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.ComboBox_Winner_Of)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.Label8)
        Me.PanelControl_Teams_Manager.Controls.Add(Me.ComboBox_Champion_Of)
        Me.PanelControl_Teams_Manager.Location = New System.Drawing.Point(4, 22)
        Me.PanelControl_Teams_Manager.Size = New System.Drawing.Size(380, 174)
        Me.PanelControl_Teams_Manager.ContextMenuStrip = Me.ContextMenuStrip_Add_Teams_Location
        Me.PanelControl_Teams_Manager.Name = "PanelControl_Teams_Manager"
        Me.SplitButton_Edit_Teams_Rank.Location = New System.Drawing.Point(152, 100)
        Me.SplitButton_Edit_Teams_Rank.Size = New System.Drawing.Size(110, 20)
        Me.SplitButton_Edit_Teams_Rank.Text = "Edit rank"
        Me.SplitButton_Edit_Teams_Rank.ContextMenuStrip = Me.ContextMenuStrip_Edit_Teams_Rank
        Me.SplitButton_Edit_Teams_Rank.Name = "SplitButton_Edit_Teams_Rank"
        Me.LabelControl6.Location = New System.Drawing.Point(10, 187)
        Me.LabelControl6.Text = "GK kit"
        Me.LabelControl6.AutoSize = True
        Me.LabelControl6.Name = "LabelControl6"
        Me.TextBox_Name_Logo.Location = New System.Drawing.Point(222, 4)
        Me.TextBox_Name_Logo.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_Name_Logo.Name = "TextBox_Name_Logo"
        Me.ComboBox_Winner_Of.Location = New System.Drawing.Point(212, 124)
        Me.ComboBox_Winner_Of.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox_Winner_Of.Name = "ComboBox_Winner_Of"
        Me.Label6.Location = New System.Drawing.Point(4, 127)
        Me.Label6.Text = "Stage"
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label7.Location = New System.Drawing.Point(142, 127)
        Me.Label7.Text = "Winner of"
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label8.Location = New System.Drawing.Point(4, 151)
        Me.Label8.Text = "Champion of"
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.ComboBox_Champion_Of.Location = New System.Drawing.Point(74, 148)
        Me.ComboBox_Champion_Of.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox_Champion_Of.Name = "ComboBox_Champion_Of"
        Me.ComboBox_Stage.Location = New System.Drawing.Point(74, 124)
        Me.ComboBox_Stage.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox_Stage.Name = "ComboBox_Stage"
        Me.TextBox_ID_Teams_Manager.Location = New System.Drawing.Point(74, 4)
        Me.TextBox_ID_Teams_Manager.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_ID_Teams_Manager.Name = "TextBox_ID_Teams_Manager"
        Me.Label836.Location = New System.Drawing.Point(4, 7)
        Me.Label836.Text = "ID"
        Me.Label836.AutoSize = True
        Me.Label836.Name = "Label836"
        Me.NumericUpDown_Team_Rank.Location = New System.Drawing.Point(74, 100)
        Me.NumericUpDown_Team_Rank.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown_Team_Rank.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_Team_Rank.Name = "NumericUpDown_Team_Rank"
        Me.ComboBox_Continent.Items.AddRange(New Object() {"Europe", "Middle East Europe", "Africa", "North America", "South America", "Oceania", "Middle East Asia", "Asia", "Imaginary", "Classic Europe", "Classic America"})
        Me.ComboBox_Continent.Location = New System.Drawing.Point(74, 52)
        Me.ComboBox_Continent.Size = New System.Drawing.Size(230, 21)
        Me.ComboBox_Continent.Name = "ComboBox_Continent"
        Me.Label1317.Location = New System.Drawing.Point(4, 79)
        Me.Label1317.Text = "License"
        Me.Label1317.AutoSize = True
        Me.Label1317.Name = "Label1317"
        Me.Label1316.Location = New System.Drawing.Point(4, 55)
        Me.Label1316.Text = "Continent"
        Me.Label1316.AutoSize = True
        Me.Label1316.Name = "Label1316"
        Me.Label1318.Location = New System.Drawing.Point(4, 103)
        Me.Label1318.Text = "Rank"
        Me.Label1318.AutoSize = True
        Me.Label1318.Name = "Label1318"
        Me.Label1315.Location = New System.Drawing.Point(4, 31)
        Me.Label1315.Text = "Country"
        Me.Label1315.AutoSize = True
        Me.Label1315.Name = "Label1315"
        Me.ComboBox_License.Items.AddRange(New Object() {"Unlicensed Nation", "Licensed Nation", "Unlicensed Club", "Licensed Club", "Licensed Classic", "Licensed Imaginary"})
        Me.ComboBox_License.Location = New System.Drawing.Point(74, 76)
        Me.ComboBox_License.Size = New System.Drawing.Size(230, 21)
        Me.ComboBox_License.Name = "ComboBox_License"
        Me.ComboBox_Country.Location = New System.Drawing.Point(74, 28)
        Me.ComboBox_Country.Size = New System.Drawing.Size(230, 21)
        Me.ComboBox_Country.Name = "ComboBox_Country"
        Me.GroupControl5.Controls.Add(Me.Label1144)
        Me.GroupControl5.Controls.Add(Me.ComboBox_Stadiums)
        Me.GroupControl5.Controls.Add(Me.LinkLabel_Edit_Stadiums)
        Me.GroupControl5.Controls.Add(Me.Label3)
        Me.GroupControl5.Controls.Add(Me.TextBox_Team_Stadium_Name)
        Me.GroupControl5.Location = New System.Drawing.Point(6, 372)
        Me.GroupControl5.Size = New System.Drawing.Size(600, 80)
        Me.GroupControl5.Text = "Stadium"
        Me.GroupControl5.Name = "GroupControl5"
        Me.TextBox_Team_Stadium_Name.Location = New System.Drawing.Point(100, 54)
        Me.TextBox_Team_Stadium_Name.Size = New System.Drawing.Size(300, 20)
        Me.TextBox_Team_Stadium_Name.Name = "TextBox_Team_Stadium_Name"
        Me.Label3.Location = New System.Drawing.Point(10, 57)
        Me.Label3.Text = "Stadium name"
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.LinkLabel_Edit_Stadiums.Location = New System.Drawing.Point(308, 28)
        Me.LinkLabel_Edit_Stadiums.Size = New System.Drawing.Size(100, 15)
        Me.LinkLabel_Edit_Stadiums.Text = "Edit stadiums"
        Me.LinkLabel_Edit_Stadiums.Name = "LinkLabel_Edit_Stadiums"
        Me.ComboBox_Stadiums.Location = New System.Drawing.Point(100, 28)
        Me.ComboBox_Stadiums.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_Stadiums.Name = "ComboBox_Stadiums"
        Me.GroupControl3.Controls.Add(Me.Label68)
        Me.GroupControl3.Controls.Add(Me.TextBoxIDTeam)
        Me.GroupControl3.Controls.Add(Me.CheckBox_Edit_Team_ID)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.TextBox_ID_Hexa)
        Me.GroupControl3.Controls.Add(Me.LabelIndex)
        Me.GroupControl3.Controls.Add(Me.TextBoxIndexTeam)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.TextBox_Order)
        Me.GroupControl3.Controls.Add(Me.Label835)
        Me.GroupControl3.Controls.Add(Me.TextBoxIDForm)
        Me.GroupControl3.Controls.Add(Me.Label1275)
        Me.GroupControl3.Controls.Add(Me.TextBoxID22)
        Me.GroupControl3.Controls.Add(Me.Label1276)
        Me.GroupControl3.Controls.Add(Me.TextBoxIDKits)
        Me.GroupControl3.Controls.Add(Me.Label1277)
        Me.GroupControl3.Controls.Add(Me.PictureBoxFanColor1)
        Me.GroupControl3.Controls.Add(Me.PictureBoxFanColor2)
        Me.GroupControl3.Controls.Add(Me.PictureBoxFanColor3)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.PictureBoxPlHomeColor)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.PictureBoxPlAwayColor)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.PictureBoxGKHomeColor)
        Me.GroupControl3.Location = New System.Drawing.Point(612, 6)
        Me.GroupControl3.Size = New System.Drawing.Size(380, 250)
        Me.GroupControl3.Text = "Team infos"
        Me.GroupControl3.Name = "GroupControl3"
        Me.TextBox_Order.Location = New System.Drawing.Point(80, 80)
        Me.TextBox_Order.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Order.ReadOnly = True
        Me.TextBox_Order.Name = "TextBox_Order"
        Me.TextBox_ID_Hexa.Location = New System.Drawing.Point(80, 54)
        Me.TextBox_ID_Hexa.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_ID_Hexa.ReadOnly = True
        Me.TextBox_ID_Hexa.Name = "TextBox_ID_Hexa"
        Me.LabelControl5.Location = New System.Drawing.Point(118, 161)
        Me.LabelControl5.Text = "Away kit"
        Me.LabelControl5.AutoSize = True
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl4.Location = New System.Drawing.Point(10, 161)
        Me.LabelControl4.Text = "Home kit"
        Me.LabelControl4.AutoSize = True
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl2.Location = New System.Drawing.Point(10, 83)
        Me.LabelControl2.Text = "Order"
        Me.LabelControl2.AutoSize = True
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl1.Location = New System.Drawing.Point(10, 57)
        Me.LabelControl1.Text = "ID (hex)"
        Me.LabelControl1.AutoSize = True
        Me.LabelControl1.Name = "LabelControl1"
        Me.PictureBoxPlAwayColor.Location = New System.Drawing.Point(188, 158)
        Me.PictureBoxPlAwayColor.Size = New System.Drawing.Size(30, 20)
        Me.PictureBoxPlAwayColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPlAwayColor.Name = "PictureBoxPlAwayColor"
        Me.Panel1.Controls.Add(Me.ToolStrip_Logo)
        Me.Panel1.Controls.Add(Me.PictureBoxLogo128)
        Me.Panel1.Controls.Add(Me.Label1146)
        Me.Panel1.Controls.Add(Me.ComboBoxLogo)
        Me.Panel1.Controls.Add(Me.Label1145)
        Me.Panel1.Controls.Add(Me.TextBox_Logo_Text)
        Me.Panel1.Location = New System.Drawing.Point(612, 262)
        Me.Panel1.Size = New System.Drawing.Size(380, 170)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Name = "Panel1"
        Me.TextBox_Logo_Text.Location = New System.Drawing.Point(190, 60)
        Me.TextBox_Logo_Text.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_Logo_Text.Name = "TextBox_Logo_Text"
        Me.ToolStrip_Logo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Export_PNG, Me.ToolStripButton_Import_PNG, Me.ToolStripSeparator1, Me.ToolStripButton_Add_Logos})
        Me.ToolStrip_Logo.Name = "ToolStrip_Logo"
        Me.ToolStripButton_Export_PNG.Text = "Export PNG"
        Me.ToolStripButton_Export_PNG.Name = "ToolStripButton_Export_PNG"
        Me.ToolStripButton_Import_PNG.Text = "Import PNG"
        Me.ToolStripButton_Import_PNG.Name = "ToolStripButton_Import_PNG"
        Me.Label975.Location = New System.Drawing.Point(10, 181)
        Me.Label975.Text = "Pressing"
        Me.Label975.AutoSize = True
        Me.Label975.Name = "Label975"
        Me.Label976.Location = New System.Drawing.Point(10, 213)
        Me.Label976.Text = "Defensive line"
        Me.Label976.AutoSize = True
        Me.Label976.Name = "Label976"
        Me.Label977.Location = New System.Drawing.Point(10, 245)
        Me.Label977.Text = "Compactness"
        Me.Label977.AutoSize = True
        Me.Label977.Name = "Label977"
        Me.Label472.Location = New System.Drawing.Point(10, 117)
        Me.Label472.Text = "Position switch"
        Me.Label472.AutoSize = True
        Me.Label472.Name = "Label472"
        Me.Label473.Location = New System.Drawing.Point(10, 149)
        Me.Label473.Text = "Attacking style"
        Me.Label473.AutoSize = True
        Me.Label473.Name = "Label473"
        Me.Label470.Location = New System.Drawing.Point(10, 85)
        Me.Label470.Text = "Support range"
        Me.Label470.AutoSize = True
        Me.Label470.Name = "Label470"
        Me.Label469.Location = New System.Drawing.Point(10, 53)
        Me.Label469.Text = "Player support"
        Me.Label469.AutoSize = True
        Me.Label469.Name = "Label469"
        Me.TrackBar1.Location = New System.Drawing.Point(110, 50)
        Me.TrackBar1.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar1.Maximum = 51
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar2.Location = New System.Drawing.Point(110, 82)
        Me.TrackBar2.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar2.Maximum = 51
        Me.TrackBar2.TickFrequency = 5
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar3.Location = New System.Drawing.Point(110, 114)
        Me.TrackBar3.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar3.Maximum = 51
        Me.TrackBar3.TickFrequency = 5
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar4.Location = New System.Drawing.Point(110, 146)
        Me.TrackBar4.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar4.Maximum = 51
        Me.TrackBar4.TickFrequency = 5
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar5.Location = New System.Drawing.Point(110, 178)
        Me.TrackBar5.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar5.Maximum = 51
        Me.TrackBar5.TickFrequency = 5
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar6.Location = New System.Drawing.Point(110, 210)
        Me.TrackBar6.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar6.Maximum = 51
        Me.TrackBar6.TickFrequency = 5
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar7.Location = New System.Drawing.Point(110, 242)
        Me.TrackBar7.Size = New System.Drawing.Size(200, 30)
        Me.TrackBar7.Maximum = 51
        Me.TrackBar7.TickFrequency = 5
        Me.TrackBar7.Name = "TrackBar7"
        Me.PanelFormation.Controls.Add(Me.LabelControl_GK)
        Me.PanelFormation.Controls.Add(Me.LabelGK)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P2)
        Me.PanelFormation.Controls.Add(Me.LabelP2)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P3)
        Me.PanelFormation.Controls.Add(Me.LabelP3)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P4)
        Me.PanelFormation.Controls.Add(Me.LabelP4)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P5)
        Me.PanelFormation.Controls.Add(Me.LabelP5)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P6)
        Me.PanelFormation.Controls.Add(Me.LabelP6)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P7)
        Me.PanelFormation.Controls.Add(Me.LabelP7)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P8)
        Me.PanelFormation.Controls.Add(Me.LabelP8)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P9)
        Me.PanelFormation.Controls.Add(Me.LabelP9)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P10)
        Me.PanelFormation.Controls.Add(Me.LabelP10)
        Me.PanelFormation.Controls.Add(Me.LabelControl_P11)
        Me.PanelFormation.Controls.Add(Me.LabelP11)
        Me.PanelFormation.Location = New System.Drawing.Point(6, 88)
        Me.PanelFormation.Size = New System.Drawing.Size(300, 400)
        Me.PanelFormation.BackColor = System.Drawing.Color.ForestGreen
        Me.PanelFormation.Name = "PanelFormation"
        Me.PictureBox_Preset_Tactics.Location = New System.Drawing.Point(310, 22)
        Me.PictureBox_Preset_Tactics.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_Preset_Tactics.Name = "PictureBox_Preset_Tactics"
        Me.LabelControl_Preset_Tactics.Location = New System.Drawing.Point(168, 22)
        Me.LabelControl_Preset_Tactics.Size = New System.Drawing.Size(150, 20)
        Me.LabelControl_Preset_Tactics.Name = "LabelControl_Preset_Tactics"
        Me.LabelControl_P11.Location = New System.Drawing.Point(240, 180)
        Me.LabelControl_P11.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P11.Text = ""
        Me.LabelControl_P11.AutoSize = False
        Me.LabelControl_P11.Name = "LabelControl_P11"
        Me.LabelControl_P10.Location = New System.Drawing.Point(185, 180)
        Me.LabelControl_P10.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P10.Text = ""
        Me.LabelControl_P10.AutoSize = False
        Me.LabelControl_P10.Name = "LabelControl_P10"
        Me.LabelControl_P9.Location = New System.Drawing.Point(130, 180)
        Me.LabelControl_P9.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P9.Text = ""
        Me.LabelControl_P9.AutoSize = False
        Me.LabelControl_P9.Name = "LabelControl_P9"
        Me.LabelControl_P8.Location = New System.Drawing.Point(75, 180)
        Me.LabelControl_P8.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P8.Text = ""
        Me.LabelControl_P8.AutoSize = False
        Me.LabelControl_P8.Name = "LabelControl_P8"
        Me.LabelControl_P7.Location = New System.Drawing.Point(20, 180)
        Me.LabelControl_P7.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P7.Text = ""
        Me.LabelControl_P7.AutoSize = False
        Me.LabelControl_P7.Name = "LabelControl_P7"
        Me.LabelControl_P6.Location = New System.Drawing.Point(240, 60)
        Me.LabelControl_P6.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P6.Text = ""
        Me.LabelControl_P6.AutoSize = False
        Me.LabelControl_P6.Name = "LabelControl_P6"
        Me.LabelControl_P5.Location = New System.Drawing.Point(185, 60)
        Me.LabelControl_P5.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P5.Text = ""
        Me.LabelControl_P5.AutoSize = False
        Me.LabelControl_P5.Name = "LabelControl_P5"
        Me.LabelControl_P4.Location = New System.Drawing.Point(130, 60)
        Me.LabelControl_P4.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P4.Text = ""
        Me.LabelControl_P4.AutoSize = False
        Me.LabelControl_P4.Name = "LabelControl_P4"
        Me.LabelControl_P3.Location = New System.Drawing.Point(75, 60)
        Me.LabelControl_P3.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P3.Text = ""
        Me.LabelControl_P3.AutoSize = False
        Me.LabelControl_P3.Name = "LabelControl_P3"
        Me.LabelControl_GK.Location = New System.Drawing.Point(130, 330)
        Me.LabelControl_GK.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_GK.Text = ""
        Me.LabelControl_GK.AutoSize = False
        Me.LabelControl_GK.Name = "LabelControl_GK"
        Me.LabelControl_P2.Location = New System.Drawing.Point(20, 60)
        Me.LabelControl_P2.Size = New System.Drawing.Size(24, 24)
        Me.LabelControl_P2.Text = ""
        Me.LabelControl_P2.AutoSize = False
        Me.LabelControl_P2.Name = "LabelControl_P2"
        Me.LabelP5.Location = New System.Drawing.Point(170, 82)
        Me.LabelP5.Size = New System.Drawing.Size(70, 13)
        Me.LabelP5.Text = ""
        Me.LabelP5.AutoSize = True
        Me.LabelP5.BackColor = System.Drawing.Color.Transparent
        Me.LabelP5.ForeColor = System.Drawing.Color.White
        Me.LabelP5.Name = "LabelP5"
        Me.LabelP9.Location = New System.Drawing.Point(115, 202)
        Me.LabelP9.Size = New System.Drawing.Size(70, 13)
        Me.LabelP9.Text = ""
        Me.LabelP9.AutoSize = True
        Me.LabelP9.BackColor = System.Drawing.Color.Transparent
        Me.LabelP9.ForeColor = System.Drawing.Color.White
        Me.LabelP9.Name = "LabelP9"
        Me.LabelP10.Location = New System.Drawing.Point(170, 202)
        Me.LabelP10.Size = New System.Drawing.Size(70, 13)
        Me.LabelP10.Text = ""
        Me.LabelP10.AutoSize = True
        Me.LabelP10.BackColor = System.Drawing.Color.Transparent
        Me.LabelP10.ForeColor = System.Drawing.Color.White
        Me.LabelP10.Name = "LabelP10"
        Me.LabelP4.Location = New System.Drawing.Point(115, 82)
        Me.LabelP4.Size = New System.Drawing.Size(70, 13)
        Me.LabelP4.Text = ""
        Me.LabelP4.AutoSize = True
        Me.LabelP4.BackColor = System.Drawing.Color.Transparent
        Me.LabelP4.ForeColor = System.Drawing.Color.White
        Me.LabelP4.Name = "LabelP4"
        Me.LabelP2.Location = New System.Drawing.Point(5, 82)
        Me.LabelP2.Size = New System.Drawing.Size(70, 13)
        Me.LabelP2.Text = ""
        Me.LabelP2.AutoSize = True
        Me.LabelP2.BackColor = System.Drawing.Color.Transparent
        Me.LabelP2.ForeColor = System.Drawing.Color.White
        Me.LabelP2.Name = "LabelP2"
        Me.LabelP3.Location = New System.Drawing.Point(60, 82)
        Me.LabelP3.Size = New System.Drawing.Size(70, 13)
        Me.LabelP3.Text = ""
        Me.LabelP3.AutoSize = True
        Me.LabelP3.BackColor = System.Drawing.Color.Transparent
        Me.LabelP3.ForeColor = System.Drawing.Color.White
        Me.LabelP3.Name = "LabelP3"
        Me.LabelP7.Location = New System.Drawing.Point(5, 202)
        Me.LabelP7.Size = New System.Drawing.Size(70, 13)
        Me.LabelP7.Text = ""
        Me.LabelP7.AutoSize = True
        Me.LabelP7.BackColor = System.Drawing.Color.Transparent
        Me.LabelP7.ForeColor = System.Drawing.Color.White
        Me.LabelP7.Name = "LabelP7"
        Me.LabelP8.Location = New System.Drawing.Point(60, 202)
        Me.LabelP8.Size = New System.Drawing.Size(70, 13)
        Me.LabelP8.Text = ""
        Me.LabelP8.AutoSize = True
        Me.LabelP8.BackColor = System.Drawing.Color.Transparent
        Me.LabelP8.ForeColor = System.Drawing.Color.White
        Me.LabelP8.Name = "LabelP8"
        Me.LabelP6.Location = New System.Drawing.Point(225, 82)
        Me.LabelP6.Size = New System.Drawing.Size(70, 13)
        Me.LabelP6.Text = ""
        Me.LabelP6.AutoSize = True
        Me.LabelP6.BackColor = System.Drawing.Color.Transparent
        Me.LabelP6.ForeColor = System.Drawing.Color.White
        Me.LabelP6.Name = "LabelP6"
        Me.LabelGK.Location = New System.Drawing.Point(115, 352)
        Me.LabelGK.Size = New System.Drawing.Size(70, 13)
        Me.LabelGK.Text = ""
        Me.LabelGK.AutoSize = True
        Me.LabelGK.BackColor = System.Drawing.Color.Transparent
        Me.LabelGK.ForeColor = System.Drawing.Color.White
        Me.LabelGK.Name = "LabelGK"
        Me.LabelP11.Location = New System.Drawing.Point(225, 202)
        Me.LabelP11.Size = New System.Drawing.Size(70, 13)
        Me.LabelP11.Text = ""
        Me.LabelP11.AutoSize = True
        Me.LabelP11.BackColor = System.Drawing.Color.Transparent
        Me.LabelP11.ForeColor = System.Drawing.Color.White
        Me.LabelP11.Name = "LabelP11"
        Me.ListViewForm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Column_Nationality, Me.ColumnHeader_Position, Me.ColumnHeader_Name, Me.ColumnHeader_Number})
        Me.ListViewForm.Location = New System.Drawing.Point(312, 6)
        Me.ListViewForm.Size = New System.Drawing.Size(330, 482)
        Me.ListViewForm.View = System.Windows.Forms.View.Details
        Me.ListViewForm.FullRowSelect = True
        Me.ListViewForm.HideSelection = False
        Me.ListViewForm.MultiSelect = False
        Me.ListViewForm.AllowDrop = True
        Me.ListViewForm.SmallImageList = Me.ImageList_Nationalities
        Me.ListViewForm.ContextMenuStrip = Me.ContextMenuStrip_Edit_Player
        Me.ListViewForm.Name = "ListViewForm"
        Me.Column_Nationality.Text = ""
        Me.Column_Nationality.Width = 36
        Me.Column_Nationality.Name = "Column_Nationality"
        Me.ColumnHeader_Position.Text = "Pos."
        Me.ColumnHeader_Position.Width = 50
        Me.ColumnHeader_Position.Name = "ColumnHeader_Position"
        Me.ColumnHeader_Name.Text = "Name"
        Me.ColumnHeader_Name.Width = 180
        Me.ColumnHeader_Name.Name = "ColumnHeader_Name"
        Me.ColumnHeader_Number.Text = "N°"
        Me.ColumnHeader_Number.Width = 40
        Me.ColumnHeader_Number.Name = "ColumnHeader_Number"
        Me.BtnSave_Formation.Location = New System.Drawing.Point(6, 552)
        Me.BtnSave_Formation.Size = New System.Drawing.Size(150, 28)
        Me.BtnSave_Formation.Text = "Save formation"
        Me.BtnSave_Formation.Name = "BtnSave_Formation"
        Me.TabPage70.Controls.Add(Me.ToolStrip_Kits)
        Me.TabPage70.Controls.Add(Me.GroupControl10)
        Me.TabPage70.Controls.Add(Me.GroupControl8)
        Me.TabPage70.Controls.Add(Me.GroupControl9)
        Me.TabPage70.Controls.Add(Me.GroupControl11)
        Me.TabPage70.Controls.Add(Me.GroupControl12)
        Me.TabPage70.Controls.Add(Me.GroupControl13)
        Me.TabPage70.Controls.Add(Me.ButtonSaveKits)
        Me.TabPage70.Text = "Kits"
        Me.TabPage70.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage70.Name = "TabPage70"
        Me.GroupControl13.Controls.Add(Me.Label903)
        Me.GroupControl13.Controls.Add(Me.NumericUpDown_Collar)
        Me.GroupControl13.Controls.Add(Me.PictureBox_Collar)
        Me.GroupControl13.Location = New System.Drawing.Point(542, 450)
        Me.GroupControl13.Size = New System.Drawing.Size(450, 60)
        Me.GroupControl13.Text = "Collar"
        Me.GroupControl13.Name = "GroupControl13"
        Me.Label903.Location = New System.Drawing.Point(10, 29)
        Me.Label903.Text = ""
        Me.Label903.AutoSize = True
        Me.Label903.Name = "Label903"
        Me.NumericUpDown_Collar.Location = New System.Drawing.Point(100, 26)
        Me.NumericUpDown_Collar.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Collar.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Collar.Name = "NumericUpDown_Collar"
        Me.PictureBox_Collar.Location = New System.Drawing.Point(158, 26)
        Me.PictureBox_Collar.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Collar.Name = "PictureBox_Collar"
        Me.GroupControl12.Controls.Add(Me.Label1035)
        Me.GroupControl12.Controls.Add(Me.ComboBox_Sleeves_Badges)
        Me.GroupControl12.Controls.Add(Me.PictureBox41)
        Me.GroupControl12.Controls.Add(Me.Label867)
        Me.GroupControl12.Controls.Add(Me.NumericUpDown184)
        Me.GroupControl12.Controls.Add(Me.NumericUpDown185)
        Me.GroupControl12.Controls.Add(Me.NumericUpDown183)
        Me.GroupControl12.Controls.Add(Me.NumericUpDown186)
        Me.GroupControl12.Location = New System.Drawing.Point(542, 350)
        Me.GroupControl12.Size = New System.Drawing.Size(450, 96)
        Me.GroupControl12.Text = "Sleeve badges"
        Me.GroupControl12.Name = "GroupControl12"
        Me.Label1035.Location = New System.Drawing.Point(10, 27)
        Me.Label1035.Text = "Badges"
        Me.Label1035.AutoSize = True
        Me.Label1035.Name = "Label1035"
        Me.Label867.Location = New System.Drawing.Point(10, 53)
        Me.Label867.Text = "L long/short, R long/short"
        Me.Label867.AutoSize = True
        Me.Label867.Name = "Label867"
        Me.ComboBox_Sleeves_Badges.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBox_Sleeves_Badges.Location = New System.Drawing.Point(160, 24)
        Me.ComboBox_Sleeves_Badges.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Sleeves_Badges.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Sleeves_Badges.Name = "ComboBox_Sleeves_Badges"
        Me.NumericUpDown183.Location = New System.Drawing.Point(276, 50)
        Me.NumericUpDown183.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown183.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown183.Name = "NumericUpDown183"
        Me.PictureBox41.Location = New System.Drawing.Point(258, 24)
        Me.PictureBox41.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox41.Name = "PictureBox41"
        Me.NumericUpDown184.Location = New System.Drawing.Point(160, 50)
        Me.NumericUpDown184.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown184.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown184.Name = "NumericUpDown184"
        Me.NumericUpDown186.Location = New System.Drawing.Point(334, 50)
        Me.NumericUpDown186.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown186.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown186.Name = "NumericUpDown186"
        Me.NumericUpDown185.Location = New System.Drawing.Point(218, 50)
        Me.NumericUpDown185.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown185.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown185.Name = "NumericUpDown185"
        Me.GroupControl11.Controls.Add(Me.Label872)
        Me.GroupControl11.Controls.Add(Me.TextBoxNumbers)
        Me.GroupControl11.Controls.Add(Me.Label1291)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown119)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown120)
        Me.GroupControl11.Controls.Add(Me.Label1147)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown116)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown117)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown118)
        Me.GroupControl11.Controls.Add(Me.ComboBox_Front_Num_Pos)
        Me.GroupControl11.Controls.Add(Me.Label869)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown113)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown111)
        Me.GroupControl11.Controls.Add(Me.NumericUpDown112)
        Me.GroupControl11.Controls.Add(Me.ComboBox_Short_Num_Pos)
        Me.GroupControl11.Controls.Add(Me.PictureBoxNumbers)
        Me.GroupControl11.Controls.Add(Me.Label868)
        Me.GroupControl11.Controls.Add(Me.Label1292)
        Me.GroupControl11.Location = New System.Drawing.Point(6, 350)
        Me.GroupControl11.Size = New System.Drawing.Size(530, 160)
        Me.GroupControl11.Text = "Numbers"
        Me.GroupControl11.Name = "GroupControl11"
        Me.PictureBoxNumbers.Location = New System.Drawing.Point(420, 24)
        Me.PictureBoxNumbers.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxNumbers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxNumbers.Name = "PictureBoxNumbers"
        Me.Label872.Location = New System.Drawing.Point(10, 27)
        Me.Label872.Text = "Numbers slot"
        Me.Label872.AutoSize = True
        Me.Label872.Name = "Label872"
        Me.Label1291.Location = New System.Drawing.Point(10, 53)
        Me.Label1291.Text = "Back (LR, size)"
        Me.Label1291.AutoSize = True
        Me.Label1291.Name = "Label1291"
        Me.TextBoxNumbers.Location = New System.Drawing.Point(130, 24)
        Me.TextBoxNumbers.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxNumbers.ReadOnly = True
        Me.TextBoxNumbers.Name = "TextBoxNumbers"
        Me.Label1147.Location = New System.Drawing.Point(10, 79)
        Me.Label1147.Text = "Front (size, UD, LR)"
        Me.Label1147.AutoSize = True
        Me.Label1147.Name = "Label1147"
        Me.Label869.Location = New System.Drawing.Point(10, 105)
        Me.Label869.Text = "Shorts (size, LR, UD)"
        Me.Label869.AutoSize = True
        Me.Label869.Name = "Label869"
        Me.NumericUpDown113.Location = New System.Drawing.Point(130, 102)
        Me.NumericUpDown113.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.ComboBox_Short_Num_Pos.Items.AddRange(New Object() {"None", "Right", "Left"})
        Me.ComboBox_Short_Num_Pos.Location = New System.Drawing.Point(304, 102)
        Me.ComboBox_Short_Num_Pos.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Short_Num_Pos.Name = "ComboBox_Short_Num_Pos"
        Me.NumericUpDown120.Location = New System.Drawing.Point(188, 50)
        Me.NumericUpDown120.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown120.Name = "NumericUpDown120"
        Me.ComboBox_Front_Num_Pos.Items.AddRange(New Object() {"None", "Center", "Left"})
        Me.ComboBox_Front_Num_Pos.Location = New System.Drawing.Point(304, 76)
        Me.ComboBox_Front_Num_Pos.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Front_Num_Pos.Name = "ComboBox_Front_Num_Pos"
        Me.NumericUpDown116.Location = New System.Drawing.Point(130, 76)
        Me.NumericUpDown116.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown116.Name = "NumericUpDown116"
        Me.Label868.Location = New System.Drawing.Point(10, 132)
        Me.Label868.Text = ""
        Me.Label868.Name = "Label868"
        Me.NumericUpDown119.Location = New System.Drawing.Point(130, 50)
        Me.NumericUpDown119.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown119.Name = "NumericUpDown119"
        Me.NumericUpDown118.Location = New System.Drawing.Point(246, 76)
        Me.NumericUpDown118.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown118.Name = "NumericUpDown118"
        Me.NumericUpDown112.Location = New System.Drawing.Point(246, 102)
        Me.NumericUpDown112.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown111.Location = New System.Drawing.Point(188, 102)
        Me.NumericUpDown111.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.Label1292.Location = New System.Drawing.Point(200, 132)
        Me.Label1292.Text = ""
        Me.Label1292.Name = "Label1292"
        Me.NumericUpDown117.Location = New System.Drawing.Point(188, 76)
        Me.NumericUpDown117.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown117.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown117.Name = "NumericUpDown117"
        Me.GroupControl10.Controls.Add(Me.ToolStrip2)
        Me.GroupControl10.Controls.Add(Me.Panel_Kit)
        Me.GroupControl10.Location = New System.Drawing.Point(6, 32)
        Me.GroupControl10.Size = New System.Drawing.Size(530, 312)
        Me.GroupControl10.Text = "Kit preview"
        Me.GroupControl10.Name = "GroupControl10"
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_Boots_Brand, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator4, Me.ToolStripLabel8, Me.ToolStripTextBox_Bin_Boots_Brand, Me.ToolStripLabel9, Me.ToolStripTextBox_Img_Boots_Brand})
        Me.ToolStrip2.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip2.Size = New System.Drawing.Size(526, 25)
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStripButton_Show_Boots_Brand.Text = "Show"
        Me.ToolStripButton_Show_Boots_Brand.Name = "ToolStripButton_Show_Boots_Brand"
        Me.ToolStripButton5.Text = "Export PNG"
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton6.Text = "Import PNG"
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripLabel8.Text = "Bin:"
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripTextBox_Bin_Boots_Brand.Name = "ToolStripTextBox_Bin_Boots_Brand"
        Me.ToolStripLabel9.Text = "Img:"
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripTextBox_Img_Boots_Brand.Name = "ToolStripTextBox_Img_Boots_Brand"
        Me.Panel_Kit.Controls.Add(Me.Panel11)
        Me.Panel_Kit.Controls.Add(Me.Panel10)
        Me.Panel_Kit.Controls.Add(Me.Panel8)
        Me.Panel_Kit.Controls.Add(Me.Panel9)
        Me.Panel_Kit.Location = New System.Drawing.Point(8, 50)
        Me.Panel_Kit.Size = New System.Drawing.Size(512, 256)
        Me.Panel_Kit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Kit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Kit.Name = "Panel_Kit"
        Me.Panel11.Location = New System.Drawing.Point(90, 56)
        Me.Panel11.Size = New System.Drawing.Size(11, 18)
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Name = "Panel11"
        Me.Panel10.Location = New System.Drawing.Point(37, 210)
        Me.Panel10.Size = New System.Drawing.Size(11, 18)
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Name = "Panel10"
        Me.Panel8.Location = New System.Drawing.Point(232, 34)
        Me.Panel8.Size = New System.Drawing.Size(27, 40)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Name = "Panel8"
        Me.Panel9.Location = New System.Drawing.Point(214, 6)
        Me.Panel9.Size = New System.Drawing.Size(71, 24)
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Name = "Panel9"
        Me.GroupControl9.Controls.Add(Me.Label871)
        Me.GroupControl9.Controls.Add(Me.ComboBox_Backname_Pos)
        Me.GroupControl9.Controls.Add(Me.Label837)
        Me.GroupControl9.Controls.Add(Me.ComboBox_NameShape)
        Me.GroupControl9.Controls.Add(Me.Label861)
        Me.GroupControl9.Controls.Add(Me.TextBoxFont)
        Me.GroupControl9.Controls.Add(Me.NumericUpDown114)
        Me.GroupControl9.Controls.Add(Me.NumericUpDown115)
        Me.GroupControl9.Controls.Add(Me.PictureBoxFont)
        Me.GroupControl9.Location = New System.Drawing.Point(542, 236)
        Me.GroupControl9.Size = New System.Drawing.Size(450, 108)
        Me.GroupControl9.Text = "Back name"
        Me.GroupControl9.Name = "GroupControl9"
        Me.Label837.Location = New System.Drawing.Point(178, 27)
        Me.Label837.Text = "Shape"
        Me.Label837.AutoSize = True
        Me.Label837.Name = "Label837"
        Me.Label871.Location = New System.Drawing.Point(10, 27)
        Me.Label871.Text = "Position"
        Me.Label871.AutoSize = True
        Me.Label871.Name = "Label871"
        Me.PictureBoxFont.Location = New System.Drawing.Point(10, 76)
        Me.PictureBoxFont.Size = New System.Drawing.Size(256, 26)
        Me.PictureBoxFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxFont.Name = "PictureBoxFont"
        Me.ComboBox_NameShape.Items.AddRange(New Object() {"Shape 1", "Shape 2", "Shape 3", "Shape 4"})
        Me.ComboBox_NameShape.Location = New System.Drawing.Point(248, 24)
        Me.ComboBox_NameShape.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_NameShape.Name = "ComboBox_NameShape"
        Me.ComboBox_Backname_Pos.Items.AddRange(New Object() {"None", "Top", "Bottom"})
        Me.ComboBox_Backname_Pos.Location = New System.Drawing.Point(80, 24)
        Me.ComboBox_Backname_Pos.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Backname_Pos.Name = "ComboBox_Backname_Pos"
        Me.TextBoxFont.Location = New System.Drawing.Point(80, 50)
        Me.TextBoxFont.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxFont.ReadOnly = True
        Me.TextBoxFont.Name = "TextBoxFont"
        Me.NumericUpDown115.Location = New System.Drawing.Point(236, 50)
        Me.NumericUpDown115.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown115.Name = "NumericUpDown115"
        Me.NumericUpDown114.Location = New System.Drawing.Point(178, 50)
        Me.NumericUpDown114.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown114.Name = "NumericUpDown114"
        Me.Label861.Location = New System.Drawing.Point(10, 53)
        Me.Label861.Text = "Font slot"
        Me.Label861.AutoSize = True
        Me.Label861.Name = "Label861"
        Me.GroupControl8.Controls.Add(Me.Label1431)
        Me.GroupControl8.Controls.Add(Me.ComboBox_kit_loc)
        Me.GroupControl8.Controls.Add(Me.Label1432)
        Me.GroupControl8.Controls.Add(Me.ComboBox_dt0f_LOC)
        Me.GroupControl8.Controls.Add(Me.Label923)
        Me.GroupControl8.Controls.Add(Me.NumericUpDown_Kit_Model)
        Me.GroupControl8.Controls.Add(Me.Label1293)
        Me.GroupControl8.Controls.Add(Me.ComboBox_Kit_Type)
        Me.GroupControl8.Controls.Add(Me.Label870)
        Me.GroupControl8.Controls.Add(Me.PictureBoxShirtColor)
        Me.GroupControl8.Controls.Add(Me.Label1430)
        Me.GroupControl8.Controls.Add(Me.PictureBoxShortColor)
        Me.GroupControl8.Controls.Add(Me.Label919)
        Me.GroupControl8.Controls.Add(Me.PictureBoxSocksColor)
        Me.GroupControl8.Controls.Add(Me.Label833)
        Me.GroupControl8.Controls.Add(Me.PictureBox_Second_Shirt_Color)
        Me.GroupControl8.Controls.Add(Me.Label918)
        Me.GroupControl8.Controls.Add(Me.NumericUpDown_Icon_Form)
        Me.GroupControl8.Controls.Add(Me.CheckBox_Kit_Flag)
        Me.GroupControl8.Controls.Add(Me.Panel12)
        Me.GroupControl8.Location = New System.Drawing.Point(542, 32)
        Me.GroupControl8.Size = New System.Drawing.Size(450, 200)
        Me.GroupControl8.Text = "Kit"
        Me.GroupControl8.Name = "GroupControl8"
        Me.Panel12.Location = New System.Drawing.Point(10, 160)
        Me.Panel12.Size = New System.Drawing.Size(430, 30)
        Me.Panel12.Name = "Panel12"
        Me.Label918.Location = New System.Drawing.Point(10, 131)
        Me.Label918.Text = "Icon form"
        Me.Label918.AutoSize = True
        Me.Label918.Name = "Label918"
        Me.NumericUpDown_Icon_Form.Location = New System.Drawing.Point(80, 128)
        Me.NumericUpDown_Icon_Form.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown_Icon_Form.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Icon_Form.Name = "NumericUpDown_Icon_Form"
        Me.Label833.Location = New System.Drawing.Point(128, 105)
        Me.Label833.Text = "2nd shirt"
        Me.Label833.AutoSize = True
        Me.Label833.Name = "Label833"
        Me.PictureBox_Second_Shirt_Color.Location = New System.Drawing.Point(198, 102)
        Me.PictureBox_Second_Shirt_Color.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox_Second_Shirt_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Second_Shirt_Color.Name = "PictureBox_Second_Shirt_Color"
        Me.ComboBox_dt0f_LOC.Location = New System.Drawing.Point(248, 24)
        Me.ComboBox_dt0f_LOC.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_dt0f_LOC.Name = "ComboBox_dt0f_LOC"
        Me.Label1432.Location = New System.Drawing.Point(178, 27)
        Me.Label1432.Text = "dt0f slot"
        Me.Label1432.AutoSize = True
        Me.Label1432.Name = "Label1432"
        Me.Label870.Location = New System.Drawing.Point(10, 79)
        Me.Label870.Text = "Shirt"
        Me.Label870.AutoSize = True
        Me.Label870.Name = "Label870"
        Me.Label1431.Location = New System.Drawing.Point(10, 27)
        Me.Label1431.Text = "Kit slot"
        Me.Label1431.AutoSize = True
        Me.Label1431.Name = "Label1431"
        Me.ComboBox_kit_loc.Location = New System.Drawing.Point(80, 24)
        Me.ComboBox_kit_loc.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_kit_loc.Name = "ComboBox_kit_loc"
        Me.PictureBoxSocksColor.Location = New System.Drawing.Point(80, 102)
        Me.PictureBoxSocksColor.Size = New System.Drawing.Size(40, 20)
        Me.PictureBoxSocksColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSocksColor.Name = "PictureBoxSocksColor"
        Me.Label919.Location = New System.Drawing.Point(10, 105)
        Me.Label919.Text = "Socks"
        Me.Label919.AutoSize = True
        Me.Label919.Name = "Label919"
        Me.Label1430.Location = New System.Drawing.Point(128, 79)
        Me.Label1430.Text = "Shorts"
        Me.Label1430.AutoSize = True
        Me.Label1430.Name = "Label1430"
        Me.Label1293.Location = New System.Drawing.Point(178, 53)
        Me.Label1293.Text = "Kit type"
        Me.Label1293.AutoSize = True
        Me.Label1293.Name = "Label1293"
        Me.PictureBoxShortColor.Location = New System.Drawing.Point(198, 76)
        Me.PictureBoxShortColor.Size = New System.Drawing.Size(40, 20)
        Me.PictureBoxShortColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxShortColor.Name = "PictureBoxShortColor"
        Me.ComboBox_Kit_Type.Items.AddRange(New Object() {"Normal", "Tecfit"})
        Me.ComboBox_Kit_Type.Location = New System.Drawing.Point(248, 50)
        Me.ComboBox_Kit_Type.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox_Kit_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Kit_Type.Name = "ComboBox_Kit_Type"
        Me.Label923.Location = New System.Drawing.Point(10, 53)
        Me.Label923.Text = "3D model"
        Me.Label923.AutoSize = True
        Me.Label923.Name = "Label923"
        Me.NumericUpDown_Kit_Model.Location = New System.Drawing.Point(80, 50)
        Me.NumericUpDown_Kit_Model.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown_Kit_Model.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_Kit_Model.Name = "NumericUpDown_Kit_Model"
        Me.PictureBoxShirtColor.Location = New System.Drawing.Point(80, 76)
        Me.PictureBoxShirtColor.Size = New System.Drawing.Size(40, 20)
        Me.PictureBoxShirtColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxShirtColor.Name = "PictureBoxShirtColor"
        Me.CheckBox_Kit_Flag.Location = New System.Drawing.Point(178, 128)
        Me.CheckBox_Kit_Flag.Size = New System.Drawing.Size(90, 20)
        Me.CheckBox_Kit_Flag.Text = "Flag"
        Me.CheckBox_Kit_Flag.Name = "CheckBox_Kit_Flag"
        Me.ToolStrip_Kits.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox_Kits, Me.ToolStripButton_Kits_Relink, Me.ToolStripSeparator10, Me.ToolStripButton_Add_CL_Kit, Me.ToolStripSeparator11, Me.ToolStripDropDownButton3, Me.ToolStripDropDownButton4, Me.ToolStripSeparator12, Me.ToolStripDropDownButton2, Me.ToolStripSeparator13, Me.ToolStripLabel2})
        Me.ToolStrip_Kits.Name = "ToolStrip_Kits"
        Me.ToolStripComboBox_Kits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox_Kits.Size = New System.Drawing.Size(160, 25)
        Me.ToolStripComboBox_Kits.Name = "ToolStripComboBox_Kits"
        Me.ToolStripButton_Kits_Relink.Text = "Kits relink"
        Me.ToolStripButton_Kits_Relink.Name = "ToolStripButton_Kits_Relink"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripButton_Add_CL_Kit.Text = "Add CL kit"
        Me.ToolStripButton_Add_CL_Kit.Name = "ToolStripButton_Add_CL_Kit"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripLabel2.Text = ""
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyCurrentToolStripMenuItem, Me.CopyAllToolStripMenuItem})
        Me.ToolStripDropDownButton3.Text = "Copy"
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.CopyCurrentToolStripMenuItem.Text = "Copy current"
        Me.CopyCurrentToolStripMenuItem.Name = "CopyCurrentToolStripMenuItem"
        Me.CopyAllToolStripMenuItem.Text = "Copy all"
        Me.CopyAllToolStripMenuItem.Name = "CopyAllToolStripMenuItem"
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteCurrentToolStripMenuItem, Me.PasteAllToolStripMenuItem})
        Me.ToolStripDropDownButton4.Text = "Paste"
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.PasteCurrentToolStripMenuItem.Text = "Paste current"
        Me.PasteCurrentToolStripMenuItem.Name = "PasteCurrentToolStripMenuItem"
        Me.PasteAllToolStripMenuItem.Text = "Paste all"
        Me.PasteAllToolStripMenuItem.Name = "PasteAllToolStripMenuItem"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenerateGDBForKitserverToolStripMenuItem, Me.GenerateGDBForAllTeamsToolStripMenuItem})
        Me.ToolStripDropDownButton2.Text = "GDB"
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.GenerateGDBForKitserverToolStripMenuItem.Text = "Generate GDB for kitserver"
        Me.GenerateGDBForKitserverToolStripMenuItem.Name = "GenerateGDBForKitserverToolStripMenuItem"
        Me.GenerateGDBForAllTeamsToolStripMenuItem.Text = "Generate GDB for all teams"
        Me.GenerateGDBForAllTeamsToolStripMenuItem.Name = "GenerateGDBForAllTeamsToolStripMenuItem"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ButtonSaveKits.Location = New System.Drawing.Point(6, 516)
        Me.ButtonSaveKits.Size = New System.Drawing.Size(150, 28)
        Me.ButtonSaveKits.Text = "Save kits"
        Me.ButtonSaveKits.Name = "ButtonSaveKits"
        Me.miniToolStrip.Text = ""
        Me.miniToolStrip.Name = "miniToolStrip"
        Me.ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripListTeam, Me.ToolStripComboBox1, Me.ToolStripSeparator2, Me.ToolStripButton_Refresh, Me.ToolStripSeparator7, Me.ToolStripComboBox_Search_Mode, Me.ToolStripTextRecherche, Me.ToolStripButtonSearchExact, Me.ToolStripButtonSearchStartWith, Me.ToolStripButtonSearchContains, Me.ToolStripButtonCaseSensitive, Me.ToolStripSeparator8, Me.ToolStripDropDownButton1})
        Me.ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        Me.ToolStripLabel1.Text = "Team"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripListTeam.Size = New System.Drawing.Size(220, 25)
        Me.ToolStripListTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripListTeam.MaxDropDownItems = 40
        Me.ToolStripListTeam.Name = "ToolStripListTeam"
        Me.ToolStripButtonSearchExact.CheckOnClick = True
        Me.ToolStripButtonSearchExact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchExact.Text = "="
        Me.ToolStripButtonSearchExact.ToolTipText = "Search ""Exact"""
        Me.ToolStripButtonSearchExact.Name = "ToolStripButtonSearchExact"
        Me.ToolStripButtonSearchStartWith.CheckOnClick = True
        Me.ToolStripButtonSearchStartWith.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchStartWith.Text = "A.."
        Me.ToolStripButtonSearchStartWith.ToolTipText = "Search ""Start with"""
        Me.ToolStripButtonSearchStartWith.Name = "ToolStripButtonSearchStartWith"
        Me.ToolStripButtonSearchContains.CheckOnClick = True
        Me.ToolStripButtonSearchContains.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchContains.Text = "..a.."
        Me.ToolStripButtonSearchContains.ToolTipText = "Search ""Contains"""
        Me.ToolStripButtonSearchContains.Name = "ToolStripButtonSearchContains"
        Me.ToolStripTextRecherche.Size = New System.Drawing.Size(130, 25)
        Me.ToolStripTextRecherche.TextBox.MinimumSize = New System.Drawing.Size(130, 0)
        Me.ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        Me.ToolStripButtonCaseSensitive.CheckOnClick = True
        Me.ToolStripButtonCaseSensitive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonCaseSensitive.Text = "Aa"
        Me.ToolStripButtonCaseSensitive.ToolTipText = "Case sensitive"
        Me.ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All Teams", "Europe", "Africa", "North America", "South America", "Asia / Oceania", "Classic Teams", "English Premier League", "French Ligue 1", "Italian Serie A", "Dutch Eredivisie", "Portugues Liga Zon Sagres", "Spanish Liga BBVA", "Others Europe Clubs", "Others German", "Brasilian League", "PES League", "WE League", "Master League", "Training Teams", "Copa Libertadores", "System Teams", "Extra Teams"})
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.MaxDropDownItems = 23
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(170, 25)
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ImageListSub_Tab.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberTeams, Me.ToolStripStatusLabel_Number_Players, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.ToolStripStatusLabelNumberTeams.Text = ""
        Me.ToolStripStatusLabelNumberTeams.Name = "ToolStripStatusLabelNumberTeams"
        Me.ToolStripStatusLabel_Number_Players.Text = ""
        Me.ToolStripStatusLabel_Number_Players.Name = "ToolStripStatusLabel_Number_Players"
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToolStripMenuItem, Me.ImportToolStripMenuItem, Me.ToolStripSeparator3, Me.RemoveFakeTeamsNamesToolStripMenuItem, Me.ToolStripSeparator5, Me.ExportTeamsListAstxtToolStripMenuItem, Me.ToolStripSeparator6, Me.AddTeamsManagerToolStripMenuItem, Me.AddNewLogosToolStripMenuItem})
        Me.ToolStripDropDownButton1.Text = "TOOLS"
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportTeamnameAsTeamname13FileToolStripMenuItem, Me.ExportFormationAsFormation13FileToolStripMenuItem, Me.ExportKitsAsKits13FileToolStripMenuItem, Me.ExportRostersAsrosters13FileToolStripMenuItem})
        Me.ExportToolStripMenuItem.Text = "Export..."
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportTeamnameAsTeamname13FileToolStripMenuItem1, Me.ImportFormationAsFormation13FileToolStripMenuItem1, Me.ImportKitsAsKits13FileToolStripMenuItem1})
        Me.ImportToolStripMenuItem.Text = "Import..."
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ExportTeamnameAsTeamname13FileToolStripMenuItem.Text = "Export teamname as "".teamname13"" file"
        Me.ExportTeamnameAsTeamname13FileToolStripMenuItem.Name = "ExportTeamnameAsTeamname13FileToolStripMenuItem"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.OpenFileDialog1.FileName = ""
        Me.ContextMenuStrip_Edit_Player.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditPlayerToolStripMenuItem})
        Me.ContextMenuStrip_Edit_Player.Name = "ContextMenuStrip_Edit_Player"
        Me.EditPlayerToolStripMenuItem.Text = "Edit player"
        Me.EditPlayerToolStripMenuItem.Name = "EditPlayerToolStripMenuItem"
        Me.ExportFormationAsFormation13FileToolStripMenuItem.Text = "Export formation as "".formation13"" file"
        Me.ExportFormationAsFormation13FileToolStripMenuItem.Name = "ExportFormationAsFormation13FileToolStripMenuItem"
        Me.ExportKitsAsKits13FileToolStripMenuItem.Text = "Export kits as "".kits13"" file"
        Me.ExportKitsAsKits13FileToolStripMenuItem.Name = "ExportKitsAsKits13FileToolStripMenuItem"
        Me.ContextMenuStrip_Add_Teams_Location.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WorldToolStripMenuItem, Me.ExtraMapToolStripMenuItem})
        Me.ContextMenuStrip_Add_Teams_Location.Name = "ContextMenuStrip_Add_Teams_Location"
        Me.WorldToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EuropeToolStripMenuItem, Me.AfricaToolStripMenuItem, Me.TheAmericasToolStripMenuItem, Me.AsiaOceaniaToolStripMenuItem})
        Me.WorldToolStripMenuItem.Text = "World"
        Me.WorldToolStripMenuItem.Name = "WorldToolStripMenuItem"
        Me.EuropeToolStripMenuItem.Text = "Europe"
        Me.EuropeToolStripMenuItem.Name = "EuropeToolStripMenuItem"
        Me.AfricaToolStripMenuItem.Text = "Africa"
        Me.AfricaToolStripMenuItem.Name = "AfricaToolStripMenuItem"
        Me.TheAmericasToolStripMenuItem.Text = "The Americas"
        Me.TheAmericasToolStripMenuItem.Name = "TheAmericasToolStripMenuItem"
        Me.AsiaOceaniaToolStripMenuItem.Text = "Asia / Oceania"
        Me.AsiaOceaniaToolStripMenuItem.Name = "AsiaOceaniaToolStripMenuItem"
        Me.EnglandToolStripMenuItem.Text = "England"
        Me.EnglandToolStripMenuItem.Name = "EnglandToolStripMenuItem"
        Me.FranceToolStripMenuItem.Text = "France"
        Me.FranceToolStripMenuItem.Name = "FranceToolStripMenuItem"
        Me.ItaliaToolStripMenuItem.Text = "Italia"
        Me.ItaliaToolStripMenuItem.Name = "ItaliaToolStripMenuItem"
        Me.NetherlandToolStripMenuItem.Text = "Netherland"
        Me.NetherlandToolStripMenuItem.Name = "NetherlandToolStripMenuItem"
        Me.SpainToolStripMenuItem.Text = "Spain"
        Me.SpainToolStripMenuItem.Name = "SpainToolStripMenuItem"
        Me.LatinAmericaToolStripMenuItem.Text = "Latin America"
        Me.LatinAmericaToolStripMenuItem.Name = "LatinAmericaToolStripMenuItem"
        Me.ToolStripMenuItem2.Text = ""
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.PortugalToolStripMenuItem.Text = "Portugal"
        Me.PortugalToolStripMenuItem.Name = "PortugalToolStripMenuItem"
        Me.ExtraMapToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglandToolStripMenuItem, Me.FranceToolStripMenuItem, Me.ItaliaToolStripMenuItem, Me.NetherlandToolStripMenuItem, Me.SpainToolStripMenuItem, Me.PortugalToolStripMenuItem, Me.LatinAmericaToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.ExtraMapToolStripMenuItem.Text = "Extra map"
        Me.ExtraMapToolStripMenuItem.Name = "ExtraMapToolStripMenuItem"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.RemoveFakeTeamsNamesToolStripMenuItem.Text = "Remove fake teams names"
        Me.RemoveFakeTeamsNamesToolStripMenuItem.Name = "RemoveFakeTeamsNamesToolStripMenuItem"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ExportTeamsListAstxtToolStripMenuItem.Text = "Export teams list as "".txt"" file"
        Me.ExportTeamsListAstxtToolStripMenuItem.Name = "ExportTeamsListAstxtToolStripMenuItem"
        Me.ImageList_Nationalities.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList_Nationalities.ImageSize = New System.Drawing.Size(16, 16)
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripButton_Refresh.Text = "Refresh"
        Me.ToolStripButton_Refresh.Name = "ToolStripButton_Refresh"
        Me.ToolStripComboBox_Search_Mode.Items.AddRange(New Object() {"Name", "ID", "Index"})
        Me.ToolStripComboBox_Search_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox_Search_Mode.Size = New System.Drawing.Size(70, 25)
        Me.ToolStripComboBox_Search_Mode.Name = "ToolStripComboBox_Search_Mode"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ImportTeamnameAsTeamname13FileToolStripMenuItem1.Text = "Import teamname from "".teamname13"" file"
        Me.ImportTeamnameAsTeamname13FileToolStripMenuItem1.Name = "ImportTeamnameAsTeamname13FileToolStripMenuItem1"
        Me.ImportFormationAsFormation13FileToolStripMenuItem1.Text = "Import formation from "".formation13"" file"
        Me.ImportFormationAsFormation13FileToolStripMenuItem1.Name = "ImportFormationAsFormation13FileToolStripMenuItem1"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripButton_Add_Logos.Text = "Add logos"
        Me.ToolStripButton_Add_Logos.Name = "ToolStripButton_Add_Logos"
        Me.PictureBoxLogo128.Location = New System.Drawing.Point(6, 30)
        Me.PictureBoxLogo128.Size = New System.Drawing.Size(128, 128)
        Me.PictureBoxLogo128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxLogo128.Name = "PictureBoxLogo128"
        Me.Label68.Location = New System.Drawing.Point(10, 31)
        Me.Label68.Text = "ID"
        Me.Label68.AutoSize = True
        Me.Label68.Name = "Label68"
        Me.PictureBoxPlHomeColor.Location = New System.Drawing.Point(80, 158)
        Me.PictureBoxPlHomeColor.Size = New System.Drawing.Size(30, 20)
        Me.PictureBoxPlHomeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPlHomeColor.Name = "PictureBoxPlHomeColor"
        Me.TextBoxIDTeam.Location = New System.Drawing.Point(80, 28)
        Me.TextBoxIDTeam.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxIDTeam.ReadOnly = True
        Me.TextBoxIDTeam.Name = "TextBoxIDTeam"
        Me.CheckBox_Edit_Team_ID.Location = New System.Drawing.Point(168, 28)
        Me.CheckBox_Edit_Team_ID.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox_Edit_Team_ID.Text = "Edit team ID"
        Me.CheckBox_Edit_Team_ID.Name = "CheckBox_Edit_Team_ID"
        Me.PictureBoxGKHomeColor.Location = New System.Drawing.Point(80, 184)
        Me.PictureBoxGKHomeColor.Size = New System.Drawing.Size(30, 20)
        Me.PictureBoxGKHomeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGKHomeColor.Name = "PictureBoxGKHomeColor"
        Me.Label835.Location = New System.Drawing.Point(168, 83)
        Me.Label835.Text = "ID form."
        Me.Label835.AutoSize = True
        Me.Label835.Name = "Label835"
        Me.TextBoxIndexTeam.Location = New System.Drawing.Point(238, 54)
        Me.TextBoxIndexTeam.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxIndexTeam.ReadOnly = True
        Me.TextBoxIndexTeam.Name = "TextBoxIndexTeam"
        Me.PictureBoxFanColor3.Location = New System.Drawing.Point(156, 132)
        Me.PictureBoxFanColor3.Size = New System.Drawing.Size(30, 20)
        Me.PictureBoxFanColor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxFanColor3.Name = "PictureBoxFanColor3"
        Me.PictureBoxFanColor2.Location = New System.Drawing.Point(118, 132)
        Me.PictureBoxFanColor2.Size = New System.Drawing.Size(30, 20)
        Me.PictureBoxFanColor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxFanColor2.Name = "PictureBoxFanColor2"
        Me.Label1277.Location = New System.Drawing.Point(10, 135)
        Me.Label1277.Text = "Team colors"
        Me.Label1277.AutoSize = True
        Me.Label1277.Name = "Label1277"
        Me.PictureBoxFanColor1.Location = New System.Drawing.Point(80, 132)
        Me.PictureBoxFanColor1.Size = New System.Drawing.Size(30, 20)
        Me.PictureBoxFanColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxFanColor1.Name = "PictureBoxFanColor1"
        Me.ComboBoxLogo.Location = New System.Drawing.Point(190, 34)
        Me.ComboBoxLogo.Size = New System.Drawing.Size(170, 21)
        Me.ComboBoxLogo.Name = "ComboBoxLogo"
        Me.Label1276.Location = New System.Drawing.Point(168, 109)
        Me.Label1276.Text = "ID kits"
        Me.Label1276.AutoSize = True
        Me.Label1276.Name = "Label1276"
        Me.TextBoxIDForm.Location = New System.Drawing.Point(238, 80)
        Me.TextBoxIDForm.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxIDForm.ReadOnly = True
        Me.TextBoxIDForm.Name = "TextBoxIDForm"
        Me.Label1275.Location = New System.Drawing.Point(10, 109)
        Me.Label1275.Text = "ID rosters"
        Me.Label1275.AutoSize = True
        Me.Label1275.Name = "Label1275"
        Me.TextBoxID22.Location = New System.Drawing.Point(80, 106)
        Me.TextBoxID22.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxID22.ReadOnly = True
        Me.TextBoxID22.Name = "TextBoxID22"
        Me.TextBoxIDKits.Location = New System.Drawing.Point(238, 106)
        Me.TextBoxIDKits.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxIDKits.ReadOnly = True
        Me.TextBoxIDKits.Name = "TextBoxIDKits"
        Me.GroupControl2.Controls.Add(Me.Label1306)
        Me.GroupControl2.Controls.Add(Me.TextBox_ENG)
        Me.GroupControl2.Controls.Add(Me.Label1307)
        Me.GroupControl2.Controls.Add(Me.TextBox_FRE)
        Me.GroupControl2.Controls.Add(Me.Label1076)
        Me.GroupControl2.Controls.Add(Me.TextBox_GER)
        Me.GroupControl2.Controls.Add(Me.Label1308)
        Me.GroupControl2.Controls.Add(Me.TextBox_ITA)
        Me.GroupControl2.Controls.Add(Me.Label1072)
        Me.GroupControl2.Controls.Add(Me.TextBox_SPA)
        Me.GroupControl2.Controls.Add(Me.Label1031)
        Me.GroupControl2.Controls.Add(Me.TextBox_POR)
        Me.GroupControl2.Controls.Add(Me.Label1078)
        Me.GroupControl2.Controls.Add(Me.TextBox_JAP)
        Me.GroupControl2.Controls.Add(Me.Label1030)
        Me.GroupControl2.Controls.Add(Me.TextBox_KOR)
        Me.GroupControl2.Controls.Add(Me.Label1073)
        Me.GroupControl2.Controls.Add(Me.TextBox_CHI)
        Me.GroupControl2.Controls.Add(Me.Label1069)
        Me.GroupControl2.Controls.Add(Me.TextBox_USA)
        Me.GroupControl2.Controls.Add(Me.Label1272)
        Me.GroupControl2.Controls.Add(Me.TextBox_POL)
        Me.GroupControl2.Controls.Add(Me.Label1032)
        Me.GroupControl2.Controls.Add(Me.TextBox_MEX)
        Me.GroupControl2.Controls.Add(Me.Label1070)
        Me.GroupControl2.Controls.Add(Me.TextBox_RUS)
        Me.GroupControl2.Controls.Add(Me.Label1075)
        Me.GroupControl2.Controls.Add(Me.TextBox_GRE)
        Me.GroupControl2.Controls.Add(Me.Label897)
        Me.GroupControl2.Controls.Add(Me.TextBox_SWE)
        Me.GroupControl2.Controls.Add(Me.Label1071)
        Me.GroupControl2.Controls.Add(Me.TextBox_DUT)
        Me.GroupControl2.Controls.Add(Me.Label1036)
        Me.GroupControl2.Controls.Add(Me.TextBox_BRA)
        Me.GroupControl2.Controls.Add(Me.Label1074)
        Me.GroupControl2.Controls.Add(Me.TextBox_TUR)
        Me.GroupControl2.Controls.Add(Me.Label1077)
        Me.GroupControl2.Controls.Add(Me.TextBox_UNK)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.TextBox_ARA)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.TextBox_Abrev)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.TextBox_Global_Rename)
        Me.GroupControl2.Controls.Add(Me.BtnSave_Basic_Infos)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl2.Size = New System.Drawing.Size(600, 360)
        Me.GroupControl2.Text = "Team names"
        Me.GroupControl2.Name = "GroupControl2"
        Me.Label2.Location = New System.Drawing.Point(10, 291)
        Me.Label2.Text = "Abbreviation"
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.LabelControl3.Location = New System.Drawing.Point(168, 291)
        Me.LabelControl3.Text = "Rename all"
        Me.LabelControl3.AutoSize = True
        Me.LabelControl3.Name = "LabelControl3"
        Me.Label1.Location = New System.Drawing.Point(278, 265)
        Me.Label1.Text = "Arabic"
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.TextBox_ARA.Location = New System.Drawing.Point(368, 262)
        Me.TextBox_ARA.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_ARA.Name = "TextBox_ARA"
        Me.Label1306.Location = New System.Drawing.Point(10, 31)
        Me.Label1306.Text = "English"
        Me.Label1306.AutoSize = True
        Me.Label1306.Name = "Label1306"
        Me.TextBox_ENG.Location = New System.Drawing.Point(100, 28)
        Me.TextBox_ENG.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_ENG.Name = "TextBox_ENG"
        Me.TextBox_UNK.Location = New System.Drawing.Point(100, 262)
        Me.TextBox_UNK.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_UNK.Name = "TextBox_UNK"
        Me.TextBox_CHI.Location = New System.Drawing.Point(100, 132)
        Me.TextBox_CHI.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_CHI.Name = "TextBox_CHI"
        Me.TextBox_Global_Rename.Location = New System.Drawing.Point(258, 288)
        Me.TextBox_Global_Rename.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_Global_Rename.Name = "TextBox_Global_Rename"
        Me.Label1307.Location = New System.Drawing.Point(278, 31)
        Me.Label1307.Text = "French"
        Me.Label1307.AutoSize = True
        Me.Label1307.Name = "Label1307"
        Me.Label1076.Location = New System.Drawing.Point(10, 57)
        Me.Label1076.Text = "German"
        Me.Label1076.AutoSize = True
        Me.Label1076.Name = "Label1076"
        Me.TextBox_TUR.Location = New System.Drawing.Point(368, 236)
        Me.TextBox_TUR.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_TUR.Name = "TextBox_TUR"
        Me.TextBox_ITA.Location = New System.Drawing.Point(368, 54)
        Me.TextBox_ITA.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_ITA.Name = "TextBox_ITA"
        Me.Label1308.Location = New System.Drawing.Point(278, 57)
        Me.Label1308.Text = "Italian"
        Me.Label1308.AutoSize = True
        Me.Label1308.Name = "Label1308"
        Me.Label1072.Location = New System.Drawing.Point(10, 83)
        Me.Label1072.Text = "Spanish"
        Me.Label1072.AutoSize = True
        Me.Label1072.Name = "Label1072"
        Me.TextBox_BRA.Location = New System.Drawing.Point(100, 236)
        Me.TextBox_BRA.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_BRA.Name = "TextBox_BRA"
        Me.TextBox_Abrev.Location = New System.Drawing.Point(100, 288)
        Me.TextBox_Abrev.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_Abrev.Name = "TextBox_Abrev"
        Me.Label1031.Location = New System.Drawing.Point(278, 83)
        Me.Label1031.Text = "Portuguese"
        Me.Label1031.AutoSize = True
        Me.Label1031.Name = "Label1031"
        Me.Label1078.Location = New System.Drawing.Point(10, 109)
        Me.Label1078.Text = "Japanese"
        Me.Label1078.AutoSize = True
        Me.Label1078.Name = "Label1078"
        Me.Label1030.Location = New System.Drawing.Point(278, 109)
        Me.Label1030.Text = "Korean"
        Me.Label1030.AutoSize = True
        Me.Label1030.Name = "Label1030"
        Me.TextBox_DUT.Location = New System.Drawing.Point(368, 210)
        Me.TextBox_DUT.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_DUT.Name = "TextBox_DUT"
        Me.TextBox_KOR.Location = New System.Drawing.Point(368, 106)
        Me.TextBox_KOR.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_KOR.Name = "TextBox_KOR"
        Me.TextBox_GER.Location = New System.Drawing.Point(100, 54)
        Me.TextBox_GER.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_GER.Name = "TextBox_GER"
        Me.TextBox_SPA.Location = New System.Drawing.Point(100, 80)
        Me.TextBox_SPA.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_SPA.Name = "TextBox_SPA"
        Me.Label1073.Location = New System.Drawing.Point(10, 135)
        Me.Label1073.Text = "Chinese"
        Me.Label1073.AutoSize = True
        Me.Label1073.Name = "Label1073"
        Me.TextBox_USA.Location = New System.Drawing.Point(368, 132)
        Me.TextBox_USA.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_USA.Name = "TextBox_USA"
        Me.TextBox_SWE.Location = New System.Drawing.Point(100, 210)
        Me.TextBox_SWE.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_SWE.Name = "TextBox_SWE"
        Me.TextBox_FRE.Location = New System.Drawing.Point(368, 28)
        Me.TextBox_FRE.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_FRE.Name = "TextBox_FRE"
        Me.Label1069.Location = New System.Drawing.Point(278, 135)
        Me.Label1069.Text = "USA"
        Me.Label1069.AutoSize = True
        Me.Label1069.Name = "Label1069"
        Me.Label1272.Location = New System.Drawing.Point(10, 161)
        Me.Label1272.Text = "Polish"
        Me.Label1272.AutoSize = True
        Me.Label1272.Name = "Label1272"
        Me.TextBox_GRE.Location = New System.Drawing.Point(368, 184)
        Me.TextBox_GRE.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_GRE.Name = "TextBox_GRE"
        Me.Label1032.Location = New System.Drawing.Point(278, 161)
        Me.Label1032.Text = "Mexican"
        Me.Label1032.AutoSize = True
        Me.Label1032.Name = "Label1032"
        Me.Label1070.Location = New System.Drawing.Point(10, 187)
        Me.Label1070.Text = "Russian"
        Me.Label1070.AutoSize = True
        Me.Label1070.Name = "Label1070"
        Me.Label1075.Location = New System.Drawing.Point(278, 187)
        Me.Label1075.Text = "Greek"
        Me.Label1075.AutoSize = True
        Me.Label1075.Name = "Label1075"
        Me.TextBox_RUS.Location = New System.Drawing.Point(100, 184)
        Me.TextBox_RUS.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_RUS.Name = "TextBox_RUS"
        Me.Label897.Location = New System.Drawing.Point(10, 213)
        Me.Label897.Text = "Swedish"
        Me.Label897.AutoSize = True
        Me.Label897.Name = "Label897"
        Me.Label1071.Location = New System.Drawing.Point(278, 213)
        Me.Label1071.Text = "Dutch"
        Me.Label1071.AutoSize = True
        Me.Label1071.Name = "Label1071"
        Me.Label1036.Location = New System.Drawing.Point(10, 239)
        Me.Label1036.Text = "Brasilian"
        Me.Label1036.AutoSize = True
        Me.Label1036.Name = "Label1036"
        Me.TextBox_MEX.Location = New System.Drawing.Point(368, 158)
        Me.TextBox_MEX.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_MEX.Name = "TextBox_MEX"
        Me.TextBox_JAP.Location = New System.Drawing.Point(100, 106)
        Me.TextBox_JAP.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_JAP.Name = "TextBox_JAP"
        Me.Label1074.Location = New System.Drawing.Point(278, 239)
        Me.Label1074.Text = "Turkish"
        Me.Label1074.AutoSize = True
        Me.Label1074.Name = "Label1074"
        Me.TextBox_POL.Location = New System.Drawing.Point(100, 158)
        Me.TextBox_POL.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_POL.Name = "TextBox_POL"
        Me.TextBox_POR.Location = New System.Drawing.Point(368, 80)
        Me.TextBox_POR.Size = New System.Drawing.Size(170, 20)
        Me.TextBox_POR.Name = "TextBox_POR"
        Me.Label1077.Location = New System.Drawing.Point(10, 265)
        Me.Label1077.Text = "Unknown"
        Me.Label1077.AutoSize = True
        Me.Label1077.Name = "Label1077"
        Me.BtnSave_Basic_Infos.Location = New System.Drawing.Point(10, 318)
        Me.BtnSave_Basic_Infos.Size = New System.Drawing.Size(120, 25)
        Me.BtnSave_Basic_Infos.Text = "Save"
        Me.BtnSave_Basic_Infos.Name = "BtnSave_Basic_Infos"
        Me.LabelIndex.Location = New System.Drawing.Point(168, 57)
        Me.LabelIndex.Text = "Index"
        Me.LabelIndex.AutoSize = True
        Me.LabelIndex.Name = "LabelIndex"
        Me.TabPage2.Controls.Add(Me.GroupBox108)
        Me.TabPage2.Controls.Add(Me.PanelFormation)
        Me.TabPage2.Controls.Add(Me.ListViewForm)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupControl14)
        Me.TabPage2.Controls.Add(Me.GroupControl1)
        Me.TabPage2.Controls.Add(Me.GroupControl_Tactical_Assistance)
        Me.TabPage2.Controls.Add(Me.GroupControl_Preset_Tactics)
        Me.TabPage2.Controls.Add(Me.BtnSave_Formation)
        Me.TabPage2.Controls.Add(Me.Label974)
        Me.TabPage2.Controls.Add(Me.Label899)
        Me.TabPage2.Controls.Add(Me.Label900)
        Me.TabPage2.Controls.Add(Me.Label901)
        Me.TabPage2.Text = "Formation"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Name = "TabPage2"
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.PictureBox2)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.ComboBox_Tactical_Assistance_Up)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.PictureBox3)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.ComboBox_Tactical_Assistance_Down)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.PictureBox4)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.ComboBox_Tactical_Assistance_Left)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.Label471)
        Me.GroupControl_Tactical_Assistance.Controls.Add(Me.ComboBoxCBOverlap)
        Me.GroupControl_Tactical_Assistance.Location = New System.Drawing.Point(648, 302)
        Me.GroupControl_Tactical_Assistance.Size = New System.Drawing.Size(344, 124)
        Me.GroupControl_Tactical_Assistance.Text = "Tactical assistance"
        Me.GroupControl_Tactical_Assistance.Name = "GroupControl_Tactical_Assistance"
        Me.ComboBox_Tactical_Assistance_Down.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ComboBox_Tactical_Assistance_Down.Location = New System.Drawing.Point(38, 46)
        Me.ComboBox_Tactical_Assistance_Down.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_Tactical_Assistance_Down.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Tactical_Assistance_Down.Name = "ComboBox_Tactical_Assistance_Down"
        Me.ComboBox_Tactical_Assistance_Left.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ComboBox_Tactical_Assistance_Left.Location = New System.Drawing.Point(38, 70)
        Me.ComboBox_Tactical_Assistance_Left.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_Tactical_Assistance_Left.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Tactical_Assistance_Left.Name = "ComboBox_Tactical_Assistance_Left"
        Me.PictureBox2.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Name = "PictureBox2"
        Me.ComboBox_Tactical_Assistance_Up.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ComboBox_Tactical_Assistance_Up.Location = New System.Drawing.Point(38, 22)
        Me.ComboBox_Tactical_Assistance_Up.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_Tactical_Assistance_Up.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Tactical_Assistance_Up.Name = "ComboBox_Tactical_Assistance_Up"
        Me.PictureBox3.Location = New System.Drawing.Point(10, 46)
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Name = "PictureBox3"
        Me.Label471.Location = New System.Drawing.Point(10, 97)
        Me.Label471.Text = "CB overlap"
        Me.Label471.AutoSize = True
        Me.Label471.Name = "Label471"
        Me.PictureBox4.Location = New System.Drawing.Point(10, 70)
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Name = "PictureBox4"
        Me.ComboBoxCBOverlap.Location = New System.Drawing.Point(80, 94)
        Me.ComboBoxCBOverlap.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxCBOverlap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCBOverlap.Name = "ComboBoxCBOverlap"
        Me.GroupBox1.Controls.Add(Me.Label1143)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_Number_Player)
        Me.GroupBox1.Controls.Add(Me.Label1142)
        Me.GroupBox1.Controls.Add(Me.TextBoxPlayerIDForm)
        Me.GroupBox1.Controls.Add(Me.Label1141)
        Me.GroupBox1.Controls.Add(Me.TextBoxRegPos)
        Me.GroupBox1.Controls.Add(Me.Label1140)
        Me.GroupBox1.Controls.Add(Me.ComboBoxPosition)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 494)
        Me.GroupBox1.Size = New System.Drawing.Size(636, 52)
        Me.GroupBox1.Text = "Player"
        Me.GroupBox1.Name = "GroupBox1"
        Me.NumericUpDown_Number_Player.Location = New System.Drawing.Point(65, 20)
        Me.NumericUpDown_Number_Player.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Number_Player.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Number_Player.Name = "NumericUpDown_Number_Player"
        Me.TextBoxPlayerIDForm.Location = New System.Drawing.Point(178, 20)
        Me.TextBoxPlayerIDForm.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxPlayerIDForm.ReadOnly = True
        Me.TextBoxPlayerIDForm.Name = "TextBoxPlayerIDForm"
        Me.TextBoxRegPos.Location = New System.Drawing.Point(331, 20)
        Me.TextBoxRegPos.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxRegPos.ReadOnly = True
        Me.TextBoxRegPos.Name = "TextBoxRegPos"
        Me.ComboBoxPosition.Items.AddRange(New Object() {"GK", "CB", "SW", "LB", "RB", "DMF", "LWB", "RWB", "CMF", "LMF", "RMF", "AMF", "LWF", "RWF", "SS", "CF"})
        Me.ComboBoxPosition.Location = New System.Drawing.Point(444, 20)
        Me.ComboBoxPosition.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPosition.Name = "ComboBoxPosition"
        Me.GroupBox108.Controls.Add(Me.ComboBox_GeneForm)
        Me.GroupBox108.Controls.Add(Me.CBoxDetailForm)
        Me.GroupBox108.Controls.Add(Me.ComboBox_Change_Preset_Tactics)
        Me.GroupBox108.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox108.Size = New System.Drawing.Size(300, 76)
        Me.GroupBox108.Text = "Formation"
        Me.GroupBox108.Name = "GroupBox108"
        Me.ComboBox_Change_Preset_Tactics.Items.AddRange(New Object() {"Preset tactics 1", "Preset tactics 2", "Preset tactics 3", "Preset tactics 4"})
        Me.ComboBox_Change_Preset_Tactics.Location = New System.Drawing.Point(10, 44)
        Me.ComboBox_Change_Preset_Tactics.Size = New System.Drawing.Size(268, 21)
        Me.ComboBox_Change_Preset_Tactics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Change_Preset_Tactics.Name = "ComboBox_Change_Preset_Tactics"
        Me.CBoxDetailForm.Location = New System.Drawing.Point(148, 18)
        Me.CBoxDetailForm.Size = New System.Drawing.Size(130, 21)
        Me.CBoxDetailForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxDetailForm.Name = "CBoxDetailForm"
        Me.ComboBox_GeneForm.Items.AddRange(New Object() {"Custom", "4-5-1", "4-4-2", "4-3-3", "3-6-1", "3-5-2", "3-4-3", "5-4-1", "5-3-2"})
        Me.ComboBox_GeneForm.Location = New System.Drawing.Point(10, 18)
        Me.ComboBox_GeneForm.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox_GeneForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_GeneForm.Name = "ComboBox_GeneForm"
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.ComboBox_Tactics)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.LabelControl_Preset_Tactics)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label469)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar1)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label470)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar2)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label472)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar3)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label473)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar4)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label975)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar5)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label976)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar6)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.Label977)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.TrackBar7)
        Me.GroupControl_Preset_Tactics.Controls.Add(Me.PictureBox_Preset_Tactics)
        Me.GroupControl_Preset_Tactics.Location = New System.Drawing.Point(648, 430)
        Me.GroupControl_Preset_Tactics.Size = New System.Drawing.Size(344, 290)
        Me.GroupControl_Preset_Tactics.Text = "Preset tactics"
        Me.GroupControl_Preset_Tactics.Name = "GroupControl_Preset_Tactics"
        Me.ComboBox_Tactics.Items.AddRange(New Object() {"Tactic 1", "Tactic 2", "Tactic 3", "Tactic 4", "Tactic 5", "Tactic 6"})
        Me.ComboBox_Tactics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Tactics.Location = New System.Drawing.Point(10, 22)
        Me.ComboBox_Tactics.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_Tactics.Name = "ComboBox_Tactics"
        Me.GroupControl14.Controls.Add(Me.Label664)
        Me.GroupControl14.Controls.Add(Me.ComboBoxCap)
        Me.GroupControl14.Controls.Add(Me.Label462)
        Me.GroupControl14.Controls.Add(Me.ComboBoxFKL)
        Me.GroupControl14.Controls.Add(Me.Label357)
        Me.GroupControl14.Controls.Add(Me.ComboBoxFKS)
        Me.GroupControl14.Controls.Add(Me.Label463)
        Me.GroupControl14.Controls.Add(Me.ComboBoxFK2)
        Me.GroupControl14.Controls.Add(Me.Label511)
        Me.GroupControl14.Controls.Add(Me.ComboBoxCKL)
        Me.GroupControl14.Controls.Add(Me.Label464)
        Me.GroupControl14.Controls.Add(Me.ComboBoxCKR)
        Me.GroupControl14.Controls.Add(Me.Label468)
        Me.GroupControl14.Controls.Add(Me.ComboBoxPEN)
        Me.GroupControl14.Location = New System.Drawing.Point(648, 6)
        Me.GroupControl14.Size = New System.Drawing.Size(344, 190)
        Me.GroupControl14.Text = "Set pieces"
        Me.GroupControl14.Name = "GroupControl14"
        Me.Label664.Location = New System.Drawing.Point(10, 25)
        Me.Label664.Text = "Captain"
        Me.Label664.AutoSize = True
        Me.Label664.Name = "Label664"
        Me.Label462.Location = New System.Drawing.Point(10, 48)
        Me.Label462.Text = "Long FK"
        Me.Label462.AutoSize = True
        Me.Label462.Name = "Label462"
        Me.ComboBoxJoueurMontant3.Location = New System.Drawing.Point(110, 68)
        Me.ComboBoxJoueurMontant3.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxJoueurMontant3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxJoueurMontant3.Name = "ComboBoxJoueurMontant3"
        Me.ComboBoxPEN.Location = New System.Drawing.Point(110, 160)
        Me.ComboBoxPEN.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxPEN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPEN.Name = "ComboBoxPEN"
        Me.Label357.Location = New System.Drawing.Point(10, 71)
        Me.Label357.Text = "Short FK"
        Me.Label357.AutoSize = True
        Me.Label357.Name = "Label357"
        Me.ComboBoxCKR.Location = New System.Drawing.Point(110, 137)
        Me.ComboBoxCKR.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxCKR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCKR.Name = "ComboBoxCKR"
        Me.ComboBoxJoueurMontant2.Location = New System.Drawing.Point(110, 45)
        Me.ComboBoxJoueurMontant2.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxJoueurMontant2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxJoueurMontant2.Name = "ComboBoxJoueurMontant2"
        Me.Label463.Location = New System.Drawing.Point(10, 94)
        Me.Label463.Text = "2nd FK"
        Me.Label463.AutoSize = True
        Me.Label463.Name = "Label463"
        Me.Label511.Location = New System.Drawing.Point(10, 117)
        Me.Label511.Text = "Left CK"
        Me.Label511.AutoSize = True
        Me.Label511.Name = "Label511"
        Me.ComboBoxCKL.Location = New System.Drawing.Point(110, 114)
        Me.ComboBoxCKL.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxCKL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCKL.Name = "ComboBoxCKL"
        Me.ComboBoxJoueurMontant1.Location = New System.Drawing.Point(110, 22)
        Me.ComboBoxJoueurMontant1.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxJoueurMontant1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxJoueurMontant1.Name = "ComboBoxJoueurMontant1"
        Me.Label464.Location = New System.Drawing.Point(10, 140)
        Me.Label464.Text = "Right CK"
        Me.Label464.AutoSize = True
        Me.Label464.Name = "Label464"
        Me.Label468.Location = New System.Drawing.Point(10, 163)
        Me.Label468.Text = "Penalty"
        Me.Label468.AutoSize = True
        Me.Label468.Name = "Label468"
        Me.ComboBoxFK2.Location = New System.Drawing.Point(110, 91)
        Me.ComboBoxFK2.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxFK2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFK2.Name = "ComboBoxFK2"
        Me.ComboBoxCap.Location = New System.Drawing.Point(110, 22)
        Me.ComboBoxCap.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxCap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCap.Name = "ComboBoxCap"
        Me.Label465.Location = New System.Drawing.Point(10, 25)
        Me.Label465.Text = "Player 1"
        Me.Label465.AutoSize = True
        Me.Label465.Name = "Label465"
        Me.Label467.Location = New System.Drawing.Point(10, 48)
        Me.Label467.Text = "Player 2"
        Me.Label467.AutoSize = True
        Me.Label467.Name = "Label467"
        Me.ComboBoxFKS.Location = New System.Drawing.Point(110, 68)
        Me.ComboBoxFKS.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxFKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFKS.Name = "ComboBoxFKS"
        Me.ComboBoxFKL.Location = New System.Drawing.Point(110, 45)
        Me.ComboBoxFKL.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxFKL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFKL.Name = "ComboBoxFKL"
        Me.Label466.Location = New System.Drawing.Point(10, 71)
        Me.Label466.Text = "Player 3"
        Me.Label466.AutoSize = True
        Me.Label466.Name = "Label466"
        Me.GroupControl1.Controls.Add(Me.Label465)
        Me.GroupControl1.Controls.Add(Me.ComboBoxJoueurMontant1)
        Me.GroupControl1.Controls.Add(Me.Label467)
        Me.GroupControl1.Controls.Add(Me.ComboBoxJoueurMontant2)
        Me.GroupControl1.Controls.Add(Me.Label466)
        Me.GroupControl1.Controls.Add(Me.ComboBoxJoueurMontant3)
        Me.GroupControl1.Location = New System.Drawing.Point(648, 200)
        Me.GroupControl1.Size = New System.Drawing.Size(344, 98)
        Me.GroupControl1.Text = "Joining the attack"
        Me.GroupControl1.Name = "GroupControl1"
        Me.Label1146.Location = New System.Drawing.Point(140, 37)
        Me.Label1146.Text = "Logo"
        Me.Label1146.AutoSize = True
        Me.Label1146.Name = "Label1146"
        Me.Label1145.Location = New System.Drawing.Point(140, 63)
        Me.Label1145.Text = "Text"
        Me.Label1145.AutoSize = True
        Me.Label1145.Name = "Label1145"
        Me.Label1144.Location = New System.Drawing.Point(10, 31)
        Me.Label1144.Text = "Stadium"
        Me.Label1144.AutoSize = True
        Me.Label1144.Name = "Label1144"
        Me.Label963.Location = New System.Drawing.Point(10, 31)
        Me.Label963.Text = "Chant"
        Me.Label963.AutoSize = True
        Me.Label963.Name = "Label963"
        Me.Label964.Location = New System.Drawing.Point(10, 57)
        Me.Label964.Text = "Chants"
        Me.Label964.AutoSize = True
        Me.Label964.Name = "Label964"
        Me.Label973.Location = New System.Drawing.Point(152, 7)
        Me.Label973.Text = "Name"
        Me.Label973.AutoSize = True
        Me.Label973.Name = "Label973"
        Me.Label899.Location = New System.Drawing.Point(312, 558)
        Me.Label899.Text = ""
        Me.Label899.Name = "Label899"
        Me.Label900.Location = New System.Drawing.Point(400, 558)
        Me.Label900.Text = ""
        Me.Label900.Name = "Label900"
        Me.Label901.Location = New System.Drawing.Point(480, 558)
        Me.Label901.Text = ""
        Me.Label901.Name = "Label901"
        Me.Label1143.Location = New System.Drawing.Point(10, 23)
        Me.Label1143.Text = "N°"
        Me.Label1143.AutoSize = True
        Me.Label1143.Name = "Label1143"
        Me.Label1142.Location = New System.Drawing.Point(123, 23)
        Me.Label1142.Text = "ID"
        Me.Label1142.AutoSize = True
        Me.Label1142.Name = "Label1142"
        Me.Label1141.Location = New System.Drawing.Point(276, 23)
        Me.Label1141.Text = "Reg. pos."
        Me.Label1141.AutoSize = True
        Me.Label1141.Name = "Label1141"
        Me.Label1140.Location = New System.Drawing.Point(389, 23)
        Me.Label1140.Text = "Position"
        Me.Label1140.AutoSize = True
        Me.Label1140.Name = "Label1140"
        Me.Label974.Location = New System.Drawing.Point(162, 558)
        Me.Label974.Text = ""
        Me.Label974.Name = "Label974"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 752)
        Me.Controls.Add(Me.TabControl_Teams)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.Name = "Teams_2013_Form"
        Me.Text = "Teams 2013"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip_Kits.ResumeLayout(False)
        Me.ToolStrip_Kits.PerformLayout()
        Me.ToolStrip_Logo.ResumeLayout(False)
        Me.ToolStrip_Logo.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ToolStrip_Main_Team.PerformLayout()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupControl14.ResumeLayout(False)
        Me.GroupControl14.PerformLayout()
        Me.GroupControl_Preset_Tactics.ResumeLayout(False)
        Me.GroupControl_Preset_Tactics.PerformLayout()
        Me.GroupBox108.ResumeLayout(False)
        Me.GroupBox108.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupControl_Tactical_Assistance.ResumeLayout(False)
        Me.GroupControl_Tactical_Assistance.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        Me.Panel_Kit.ResumeLayout(False)
        Me.Panel_Kit.PerformLayout()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        Me.GroupControl13.ResumeLayout(False)
        Me.GroupControl13.PerformLayout()
        Me.TabPage70.ResumeLayout(False)
        Me.TabPage70.PerformLayout()
        Me.PanelFormation.ResumeLayout(False)
        Me.PanelFormation.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        Me.PanelControl_Teams_Manager.ResumeLayout(False)
        Me.PanelControl_Teams_Manager.PerformLayout()
        Me.GroupBox_Banners.ResumeLayout(False)
        Me.GroupBox_Banners.PerformLayout()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl_Teams.ResumeLayout(False)
        Me.TabControl_Teams.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
