Partial Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList_Nationalities = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Label477 = New System.Windows.Forms.Label()
        Me.CBoxStats = New System.Windows.Forms.ComboBox()
        Me.Label478 = New System.Windows.Forms.Label()
        Me.CBoxMethode = New System.Windows.Forms.ComboBox()
        Me.Label479 = New System.Windows.Forms.Label()
        Me.NUDStats = New System.Windows.Forms.NumericUpDown()
        Me.BtnStats = New System.Windows.Forms.Button()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Min_Range = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Max_Range = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Min_Value = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Max_Value = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label480 = New System.Windows.Forms.Label()
        Me.CBoxSpecAbility = New System.Windows.Forms.ComboBox()
        Me.Label481 = New System.Windows.Forms.Label()
        Me.CheckBoxSpecAbility = New System.Windows.Forms.CheckBox()
        Me.BtnStats2 = New System.Windows.Forms.Button()
        Me.GroupBox162 = New System.Windows.Forms.GroupBox()
        Me.Label718 = New System.Windows.Forms.Label()
        Me.ComboBox_GE_Others = New System.Windows.Forms.ComboBox()
        Me.Label599 = New System.Windows.Forms.Label()
        Me.ComboBox_Boots_Nationality = New System.Windows.Forms.ComboBox()
        Me.BtnStats5 = New System.Windows.Forms.Button()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_Min_Age = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Max_Age = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_Min_Overall = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Max_Overall = New System.Windows.Forms.NumericUpDown()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1236 = New System.Windows.Forms.Label()
        Me.ComboBox_Team_Style = New System.Windows.Forms.ComboBox()
        Me.Label1235 = New System.Windows.Forms.Label()
        Me.ComboBox_Methode_Team_Style = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Team_Style = New System.Windows.Forms.NumericUpDown()
        Me.BtnStats6 = New System.Windows.Forms.Button()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox93 = New System.Windows.Forms.GroupBox()
        Me.Label1029 = New System.Windows.Forms.Label()
        Me.ComboBox_Capitalize_Players = New System.Windows.Forms.ComboBox()
        Me.RBtnCapAllplayer = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Curent_Filter_Players = New System.Windows.Forms.RadioButton()
        Me.Button_Rename_Players = New System.Windows.Forms.Button()
        Me.GroupBox94 = New System.Windows.Forms.GroupBox()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Capitalize_Teams = New System.Windows.Forms.ComboBox()
        Me.RBtnCApAllTeam = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.BtnCapGoTeam = New System.Windows.Forms.Button()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_P_List_D_TXT = New System.Windows.Forms.RadioButton()
        Me.RadioButton_P_List_D_CSV = New System.Windows.Forms.RadioButton()
        Me.ButtonListPlayersID = New System.Windows.Forms.Button()
        Me.ButtonListFacesHairsRelink = New System.Windows.Forms.Button()
        Me.ButtonListCallnames = New System.Windows.Forms.Button()
        Me.ButtonListGrowthType = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RBtnSortTeam = New System.Windows.Forms.RadioButton()
        Me.ButtonCreateListTeamsID = New System.Windows.Forms.Button()
        Me.ButtonCreateListTeamSquad = New System.Windows.Forms.Button()
        Me.GroupBox163 = New System.Windows.Forms.GroupBox()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberTeams = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelNumberPlayers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox_Teams_Filter = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripListTeam = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox_Players_Filter = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox_Filter_Pos = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox162.SuspendLayout()
        Me.GroupControl4.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox93.SuspendLayout()
        Me.GroupBox94.SuspendLayout()
        Me.GroupControl5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox163.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip_Main_Team.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDStats, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Min_Range, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Max_Range, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Min_Value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Max_Value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Min_Age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Max_Age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Min_Overall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Max_Overall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Team_Style, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.ImageListSub_Tab.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList_Nationalities.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabPage1.Controls.Add(Me.GroupControl2)
        Me.TabPage1.Controls.Add(Me.GroupControl4)
        Me.TabPage1.Controls.Add(Me.GroupControl3)
        Me.TabPage1.Controls.Add(Me.GroupControl1)
        Me.TabPage1.Controls.Add(Me.GroupControl5)
        Me.TabPage1.Controls.Add(Me.GroupBox163)
        Me.TabPage1.Text = "Global Editing"
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Name = "TabPage1"
        Me.GroupControl2.Controls.Add(Me.GroupBox36)
        Me.GroupControl2.Controls.Add(Me.GroupBox13)
        Me.GroupControl2.Controls.Add(Me.GroupBox162)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl2.Size = New System.Drawing.Size(600, 278)
        Me.GroupControl2.Text = "Players"
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupBox36.Controls.Add(Me.Label477)
        Me.GroupBox36.Controls.Add(Me.CBoxStats)
        Me.GroupBox36.Controls.Add(Me.Label478)
        Me.GroupBox36.Controls.Add(Me.CBoxMethode)
        Me.GroupBox36.Controls.Add(Me.Label479)
        Me.GroupBox36.Controls.Add(Me.NUDStats)
        Me.GroupBox36.Controls.Add(Me.BtnStats)
        Me.GroupBox36.Controls.Add(Me.LabelControl3)
        Me.GroupBox36.Controls.Add(Me.Label1)
        Me.GroupBox36.Controls.Add(Me.NumericUpDown_Min_Range)
        Me.GroupBox36.Controls.Add(Me.NumericUpDown_Max_Range)
        Me.GroupBox36.Controls.Add(Me.Label2)
        Me.GroupBox36.Controls.Add(Me.NumericUpDown_Min_Value)
        Me.GroupBox36.Controls.Add(Me.NumericUpDown_Max_Value)
        Me.GroupBox36.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox36.Size = New System.Drawing.Size(584, 134)
        Me.GroupBox36.Text = "Abilities"
        Me.GroupBox36.Name = "GroupBox36"
        Me.Label477.Location = New System.Drawing.Point(10, 22)
        Me.Label477.AutoSize = True
        Me.Label477.Text = "Ability"
        Me.Label477.Name = "Label477"
        Me.CBoxStats.Location = New System.Drawing.Point(70, 19)
        Me.CBoxStats.Size = New System.Drawing.Size(220, 21)
        Me.CBoxStats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxStats.FormattingEnabled = True
        Me.CBoxStats.Items.AddRange(New Object() {"All abilities (1-99)", "Attack", "Defence", "Header Accuracy", "Dribble Accuracy", "Short Pass Accuracy", "Short Pass Speed", "Long Pass Accuracy", "Long Pass Speed", "Shot Accuracy", "Place Kicking", "Swerve", "Ball Control", "Goal Keeping Skills", "Response", "Explosive Power", "Dribble Speed", "Top Speed", "Body Balance", "Stamina", "Kicking Power", "Jump", "Tenacity", "Teamwork", "All abilities (1-8)", "Weak Foot Accuracy", "Weak Foot Frequency", "Form", "All abilities (1-3)", "Attack Awareness", "Defence Awareness", "Age"})
        Me.CBoxStats.Name = "CBoxStats"
        Me.Label478.Location = New System.Drawing.Point(10, 49)
        Me.Label478.AutoSize = True
        Me.Label478.Text = "Method"
        Me.Label478.Name = "Label478"
        Me.CBoxMethode.Location = New System.Drawing.Point(70, 46)
        Me.CBoxMethode.Size = New System.Drawing.Size(220, 21)
        Me.CBoxMethode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxMethode.FormattingEnabled = True
        Me.CBoxMethode.Items.AddRange(New Object() {"Subtract", "Add", "Set the value", "Subtract X %", "Add X %", "Maximum", "Minimum", "Limit a range"})
        Me.CBoxMethode.Name = "CBoxMethode"
        Me.Label479.Location = New System.Drawing.Point(10, 76)
        Me.Label479.AutoSize = True
        Me.Label479.Text = "Value"
        Me.Label479.Name = "Label479"
        Me.NUDStats.Location = New System.Drawing.Point(70, 74)
        Me.NUDStats.Size = New System.Drawing.Size(70, 20)
        Me.NUDStats.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDStats.Name = "NUDStats"
        Me.BtnStats.Location = New System.Drawing.Point(70, 104)
        Me.BtnStats.Size = New System.Drawing.Size(100, 23)
        Me.BtnStats.Text = "Apply"
        Me.BtnStats.UseVisualStyleBackColor = True
        Me.BtnStats.Name = "BtnStats"
        Me.LabelControl3.Location = New System.Drawing.Point(320, 22)
        Me.LabelControl3.Text = "Limit a range"
        Me.LabelControl3.Name = "LabelControl3"
        Me.Label1.Location = New System.Drawing.Point(320, 49)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Range"
        Me.Label1.Name = "Label1"
        Me.NumericUpDown_Min_Range.Location = New System.Drawing.Point(380, 47)
        Me.NumericUpDown_Min_Range.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Min_Range.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Min_Range.Name = "NumericUpDown_Min_Range"
        Me.NumericUpDown_Max_Range.Location = New System.Drawing.Point(450, 47)
        Me.NumericUpDown_Max_Range.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Max_Range.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Max_Range.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Max_Range.Name = "NumericUpDown_Max_Range"
        Me.Label2.Location = New System.Drawing.Point(320, 76)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Values"
        Me.Label2.Name = "Label2"
        Me.NumericUpDown_Min_Value.Location = New System.Drawing.Point(380, 74)
        Me.NumericUpDown_Min_Value.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Min_Value.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Min_Value.Name = "NumericUpDown_Min_Value"
        Me.NumericUpDown_Max_Value.Location = New System.Drawing.Point(450, 74)
        Me.NumericUpDown_Max_Value.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Max_Value.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Max_Value.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Max_Value.Name = "NumericUpDown_Max_Value"
        Me.GroupBox13.Controls.Add(Me.Label480)
        Me.GroupBox13.Controls.Add(Me.CBoxSpecAbility)
        Me.GroupBox13.Controls.Add(Me.Label481)
        Me.GroupBox13.Controls.Add(Me.CheckBoxSpecAbility)
        Me.GroupBox13.Controls.Add(Me.BtnStats2)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 164)
        Me.GroupBox13.Size = New System.Drawing.Size(584, 52)
        Me.GroupBox13.Text = "Player cards"
        Me.GroupBox13.Name = "GroupBox13"
        Me.Label480.Location = New System.Drawing.Point(10, 22)
        Me.Label480.AutoSize = True
        Me.Label480.Text = "Card"
        Me.Label480.Name = "Label480"
        Me.CBoxSpecAbility.Location = New System.Drawing.Point(70, 19)
        Me.CBoxSpecAbility.Size = New System.Drawing.Size(250, 21)
        Me.CBoxSpecAbility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxSpecAbility.FormattingEnabled = True
        Me.CBoxSpecAbility.Items.AddRange(New Object() {"All cards", "P01 - Classic n°10", "P02 - Anchor Man", "P03 - Trickster", "P04 - Darting Run", "P05 - Mazing Run", "P06 - Pinpoint Pass", "P07 - Early Cross", "P08 - Box To Box", "P09 - Incisive Run", "P10 - Long Ranger", "P11 - Enforcer", "P12 - Goal Poacher", "P13 - Dummy Runner", "P14 - Free Roaming", "P15 - Talisman", "P16 - Fox In The Box", "P17 - Offensive Fullback", "P18 - Track Back", "S01 - One Touch Play", "S02 - Outside Curve", "S03 - Long Throw", "S04 - Super-Sub", "S05 - Speed Merchant", "S06 - Long Range Drive", "S07 - Shoulder Feint Skills", "S08 - Turning Skills", "S09 - Roulette Skills", "S10 - Flip Flap Skills", "S11 - Flicking Skills", "S12 - Scissors Skills", "S13 - Step On Skills", "S14 - Deft Touch Skills", "S15 - Knuckle Shot", "S16 - Jumping Volley", "S17 - Scissor Kick", "S18 - Heel Flick", "S19 - Weighted Pass", "S20 - Double Touch", "S21 - Run Around", "S22 - Sombrero", "S23 - 180 Drag", "S24 - Lunging Tackle", "S25 - Diving Header", "S26 - GK Long Throw"})
        Me.CBoxSpecAbility.Name = "CBoxSpecAbility"
        Me.Label481.Location = New System.Drawing.Point(340, 22)
        Me.Label481.AutoSize = True
        Me.Label481.Text = "Value"
        Me.Label481.Name = "Label481"
        Me.CheckBoxSpecAbility.Location = New System.Drawing.Point(390, 20)
        Me.CheckBoxSpecAbility.AutoSize = True
        Me.CheckBoxSpecAbility.Text = "False"
        Me.CheckBoxSpecAbility.UseVisualStyleBackColor = True
        Me.CheckBoxSpecAbility.Name = "CheckBoxSpecAbility"
        Me.BtnStats2.Location = New System.Drawing.Point(480, 17)
        Me.BtnStats2.Size = New System.Drawing.Size(90, 23)
        Me.BtnStats2.Text = "Apply"
        Me.BtnStats2.UseVisualStyleBackColor = True
        Me.BtnStats2.Name = "BtnStats2"
        Me.GroupBox162.Controls.Add(Me.Label718)
        Me.GroupBox162.Controls.Add(Me.ComboBox_GE_Others)
        Me.GroupBox162.Controls.Add(Me.Label599)
        Me.GroupBox162.Controls.Add(Me.ComboBox_Boots_Nationality)
        Me.GroupBox162.Controls.Add(Me.BtnStats5)
        Me.GroupBox162.Location = New System.Drawing.Point(8, 220)
        Me.GroupBox162.Size = New System.Drawing.Size(584, 52)
        Me.GroupBox162.Text = "Others"
        Me.GroupBox162.Name = "GroupBox162"
        Me.Label718.Location = New System.Drawing.Point(10, 22)
        Me.Label718.AutoSize = True
        Me.Label718.Text = "Data"
        Me.Label718.Name = "Label718"
        Me.ComboBox_GE_Others.Location = New System.Drawing.Point(70, 19)
        Me.ComboBox_GE_Others.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox_GE_Others.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_GE_Others.FormattingEnabled = True
        Me.ComboBox_GE_Others.Items.AddRange(New Object() {"Injury Tolerance (1-4)", "Injury Tolerance (A-B-C)", "Boots", "Nationality", "Attack Level", "Reputation"})
        Me.ComboBox_GE_Others.Name = "ComboBox_GE_Others"
        Me.Label599.Location = New System.Drawing.Point(250, 22)
        Me.Label599.AutoSize = True
        Me.Label599.Text = "Value"
        Me.Label599.Name = "Label599"
        Me.ComboBox_Boots_Nationality.Location = New System.Drawing.Point(290, 19)
        Me.ComboBox_Boots_Nationality.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox_Boots_Nationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Boots_Nationality.FormattingEnabled = True
        Me.ComboBox_Boots_Nationality.DropDownWidth = 300
        Me.ComboBox_Boots_Nationality.Name = "ComboBox_Boots_Nationality"
        Me.BtnStats5.Location = New System.Drawing.Point(480, 17)
        Me.BtnStats5.Size = New System.Drawing.Size(90, 23)
        Me.BtnStats5.Text = "Apply"
        Me.BtnStats5.UseVisualStyleBackColor = True
        Me.BtnStats5.Name = "BtnStats5"
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.NumericUpDown_Min_Age)
        Me.GroupControl4.Controls.Add(Me.NumericUpDown_Max_Age)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.NumericUpDown_Min_Overall)
        Me.GroupControl4.Controls.Add(Me.NumericUpDown_Max_Overall)
        Me.GroupControl4.Location = New System.Drawing.Point(6, 290)
        Me.GroupControl4.Size = New System.Drawing.Size(600, 58)
        Me.GroupControl4.Text = "Players filter"
        Me.GroupControl4.Name = "GroupControl4"
        Me.LabelControl1.Location = New System.Drawing.Point(10, 32)
        Me.LabelControl1.Text = "Age"
        Me.LabelControl1.Name = "LabelControl1"
        Me.NumericUpDown_Min_Age.Location = New System.Drawing.Point(60, 30)
        Me.NumericUpDown_Min_Age.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Min_Age.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_Min_Age.Maximum = New Decimal(New Integer() {46, 0, 0, 0})
        Me.NumericUpDown_Min_Age.Name = "NumericUpDown_Min_Age"
        Me.NumericUpDown_Max_Age.Location = New System.Drawing.Point(120, 30)
        Me.NumericUpDown_Max_Age.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Max_Age.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_Max_Age.Maximum = New Decimal(New Integer() {46, 0, 0, 0})
        Me.NumericUpDown_Max_Age.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.NumericUpDown_Max_Age.Name = "NumericUpDown_Max_Age"
        Me.LabelControl2.Location = New System.Drawing.Point(200, 32)
        Me.LabelControl2.Text = "Overall"
        Me.LabelControl2.Name = "LabelControl2"
        Me.NumericUpDown_Min_Overall.Location = New System.Drawing.Point(260, 30)
        Me.NumericUpDown_Min_Overall.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Min_Overall.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Min_Overall.Name = "NumericUpDown_Min_Overall"
        Me.NumericUpDown_Max_Overall.Location = New System.Drawing.Point(320, 30)
        Me.NumericUpDown_Max_Overall.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Max_Overall.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Max_Overall.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_Max_Overall.Name = "NumericUpDown_Max_Overall"
        Me.GroupControl3.Controls.Add(Me.GroupBox3)
        Me.GroupControl3.Location = New System.Drawing.Point(6, 354)
        Me.GroupControl3.Size = New System.Drawing.Size(600, 92)
        Me.GroupControl3.Text = "Teams"
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupBox3.Controls.Add(Me.Label1236)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Team_Style)
        Me.GroupBox3.Controls.Add(Me.Label1235)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Methode_Team_Style)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Team_Style)
        Me.GroupBox3.Controls.Add(Me.BtnStats6)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox3.Size = New System.Drawing.Size(584, 60)
        Me.GroupBox3.Text = "Team tactics"
        Me.GroupBox3.Name = "GroupBox3"
        Me.Label1236.Location = New System.Drawing.Point(10, 25)
        Me.Label1236.AutoSize = True
        Me.Label1236.Text = "Tactic"
        Me.Label1236.Name = "Label1236"
        Me.ComboBox_Team_Style.Location = New System.Drawing.Point(60, 22)
        Me.ComboBox_Team_Style.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Team_Style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Team_Style.FormattingEnabled = True
        Me.ComboBox_Team_Style.Items.AddRange(New Object() {"All tactics", "Player Support", "Support Range", "Position Switch", "Attacking Style", "Pressing", "Defensive Line", "Compactness"})
        Me.ComboBox_Team_Style.Name = "ComboBox_Team_Style"
        Me.Label1235.Location = New System.Drawing.Point(210, 25)
        Me.Label1235.AutoSize = True
        Me.Label1235.Text = "Method"
        Me.Label1235.Name = "Label1235"
        Me.ComboBox_Methode_Team_Style.Location = New System.Drawing.Point(260, 22)
        Me.ComboBox_Methode_Team_Style.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox_Methode_Team_Style.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Methode_Team_Style.FormattingEnabled = True
        Me.ComboBox_Methode_Team_Style.Items.AddRange(New Object() {"Subtract", "Add", "Set the value", "Subtract X %", "Add X %", "Maximum", "Minimum"})
        Me.ComboBox_Methode_Team_Style.Name = "ComboBox_Methode_Team_Style"
        Me.NumericUpDown_Team_Style.Location = New System.Drawing.Point(380, 22)
        Me.NumericUpDown_Team_Style.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown_Team_Style.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_Team_Style.Name = "NumericUpDown_Team_Style"
        Me.BtnStats6.Location = New System.Drawing.Point(480, 20)
        Me.BtnStats6.Size = New System.Drawing.Size(90, 23)
        Me.BtnStats6.Text = "Apply"
        Me.BtnStats6.UseVisualStyleBackColor = True
        Me.BtnStats6.Name = "BtnStats6"
        Me.GroupControl1.Controls.Add(Me.GroupBox93)
        Me.GroupControl1.Controls.Add(Me.GroupBox94)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 452)
        Me.GroupControl1.Size = New System.Drawing.Size(600, 122)
        Me.GroupControl1.Text = "Rename"
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupBox93.Controls.Add(Me.Label1029)
        Me.GroupBox93.Controls.Add(Me.ComboBox_Capitalize_Players)
        Me.GroupBox93.Controls.Add(Me.RBtnCapAllplayer)
        Me.GroupBox93.Controls.Add(Me.RadioButton_Curent_Filter_Players)
        Me.GroupBox93.Controls.Add(Me.Button_Rename_Players)
        Me.GroupBox93.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox93.Size = New System.Drawing.Size(290, 88)
        Me.GroupBox93.Text = "Players names"
        Me.GroupBox93.Name = "GroupBox93"
        Me.Label1029.Location = New System.Drawing.Point(10, 24)
        Me.Label1029.AutoSize = True
        Me.Label1029.Text = "Style"
        Me.Label1029.Name = "Label1029"
        Me.ComboBox_Capitalize_Players.Location = New System.Drawing.Point(60, 21)
        Me.ComboBox_Capitalize_Players.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_Capitalize_Players.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Capitalize_Players.FormattingEnabled = True
        Me.ComboBox_Capitalize_Players.Items.AddRange(New Object() {"Capitalize Each Word", "UPPER CASE", "lower case"})
        Me.ComboBox_Capitalize_Players.Name = "ComboBox_Capitalize_Players"
        Me.RBtnCapAllplayer.Location = New System.Drawing.Point(10, 52)
        Me.RBtnCapAllplayer.AutoSize = True
        Me.RBtnCapAllplayer.Text = "All players"
        Me.RBtnCapAllplayer.UseVisualStyleBackColor = True
        Me.RBtnCapAllplayer.Name = "RBtnCapAllplayer"
        Me.RadioButton_Curent_Filter_Players.Location = New System.Drawing.Point(115, 52)
        Me.RadioButton_Curent_Filter_Players.AutoSize = True
        Me.RadioButton_Curent_Filter_Players.Text = "Current filter"
        Me.RadioButton_Curent_Filter_Players.UseVisualStyleBackColor = True
        Me.RadioButton_Curent_Filter_Players.Name = "RadioButton_Curent_Filter_Players"
        Me.Button_Rename_Players.Location = New System.Drawing.Point(210, 50)
        Me.Button_Rename_Players.Size = New System.Drawing.Size(70, 23)
        Me.Button_Rename_Players.Text = "Rename"
        Me.Button_Rename_Players.UseVisualStyleBackColor = True
        Me.Button_Rename_Players.Name = "Button_Rename_Players"
        Me.GroupBox94.Controls.Add(Me.ComboBox30)
        Me.GroupBox94.Controls.Add(Me.ComboBox_Capitalize_Teams)
        Me.GroupBox94.Controls.Add(Me.RBtnCApAllTeam)
        Me.GroupBox94.Controls.Add(Me.RadioButton1)
        Me.GroupBox94.Controls.Add(Me.BtnCapGoTeam)
        Me.GroupBox94.Location = New System.Drawing.Point(302, 26)
        Me.GroupBox94.Size = New System.Drawing.Size(290, 88)
        Me.GroupBox94.Text = "Teams names"
        Me.GroupBox94.Name = "GroupBox94"
        Me.ComboBox30.Location = New System.Drawing.Point(10, 21)
        Me.ComboBox30.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"All languages", "English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portuguese", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish", "Unknown", "Arabic"})
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox_Capitalize_Teams.Location = New System.Drawing.Point(130, 21)
        Me.ComboBox_Capitalize_Teams.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_Capitalize_Teams.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Capitalize_Teams.FormattingEnabled = True
        Me.ComboBox_Capitalize_Teams.Items.AddRange(New Object() {"Capitalize Each Word", "UPPER CASE", "lower case"})
        Me.ComboBox_Capitalize_Teams.Name = "ComboBox_Capitalize_Teams"
        Me.RBtnCApAllTeam.Location = New System.Drawing.Point(10, 52)
        Me.RBtnCApAllTeam.AutoSize = True
        Me.RBtnCApAllTeam.Text = "All teams"
        Me.RBtnCApAllTeam.UseVisualStyleBackColor = True
        Me.RBtnCApAllTeam.Name = "RBtnCApAllTeam"
        Me.RadioButton1.Location = New System.Drawing.Point(115, 52)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Text = "Current filter"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Name = "RadioButton1"
        Me.BtnCapGoTeam.Location = New System.Drawing.Point(210, 50)
        Me.BtnCapGoTeam.Size = New System.Drawing.Size(70, 23)
        Me.BtnCapGoTeam.Text = "Rename"
        Me.BtnCapGoTeam.UseVisualStyleBackColor = True
        Me.BtnCapGoTeam.Name = "BtnCapGoTeam"
        Me.GroupControl5.Controls.Add(Me.GroupBox1)
        Me.GroupControl5.Controls.Add(Me.GroupBox2)
        Me.GroupControl5.Location = New System.Drawing.Point(6, 580)
        Me.GroupControl5.Size = New System.Drawing.Size(600, 112)
        Me.GroupControl5.Text = "Lists"
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupBox1.Controls.Add(Me.RadioButton_P_List_D_TXT)
        Me.GroupBox1.Controls.Add(Me.RadioButton_P_List_D_CSV)
        Me.GroupBox1.Controls.Add(Me.ButtonListPlayersID)
        Me.GroupBox1.Controls.Add(Me.ButtonListFacesHairsRelink)
        Me.GroupBox1.Controls.Add(Me.ButtonListCallnames)
        Me.GroupBox1.Controls.Add(Me.ButtonListGrowthType)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox1.Size = New System.Drawing.Size(380, 80)
        Me.GroupBox1.Text = "Players lists"
        Me.GroupBox1.Name = "GroupBox1"
        Me.RadioButton_P_List_D_TXT.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton_P_List_D_TXT.AutoSize = True
        Me.RadioButton_P_List_D_TXT.Text = "Sort by player order"
        Me.RadioButton_P_List_D_TXT.UseVisualStyleBackColor = True
        Me.RadioButton_P_List_D_TXT.Checked = True
        Me.RadioButton_P_List_D_TXT.Name = "RadioButton_P_List_D_TXT"
        Me.RadioButton_P_List_D_CSV.Location = New System.Drawing.Point(180, 20)
        Me.RadioButton_P_List_D_CSV.AutoSize = True
        Me.RadioButton_P_List_D_CSV.Text = "Sort by team"
        Me.RadioButton_P_List_D_CSV.UseVisualStyleBackColor = True
        Me.RadioButton_P_List_D_CSV.Name = "RadioButton_P_List_D_CSV"
        Me.ButtonListPlayersID.Location = New System.Drawing.Point(10, 48)
        Me.ButtonListPlayersID.Size = New System.Drawing.Size(80, 23)
        Me.ButtonListPlayersID.Text = "Players ID"
        Me.ButtonListPlayersID.UseVisualStyleBackColor = True
        Me.ButtonListPlayersID.Name = "ButtonListPlayersID"
        Me.ButtonListFacesHairsRelink.Location = New System.Drawing.Point(94, 48)
        Me.ButtonListFacesHairsRelink.Size = New System.Drawing.Size(110, 23)
        Me.ButtonListFacesHairsRelink.Text = "Faces/Hairs relink"
        Me.ButtonListFacesHairsRelink.UseVisualStyleBackColor = True
        Me.ButtonListFacesHairsRelink.Name = "ButtonListFacesHairsRelink"
        Me.ButtonListCallnames.Location = New System.Drawing.Point(208, 48)
        Me.ButtonListCallnames.Size = New System.Drawing.Size(75, 23)
        Me.ButtonListCallnames.Text = "Callnames"
        Me.ButtonListCallnames.UseVisualStyleBackColor = True
        Me.ButtonListCallnames.Name = "ButtonListCallnames"
        Me.ButtonListGrowthType.Location = New System.Drawing.Point(287, 48)
        Me.ButtonListGrowthType.Size = New System.Drawing.Size(85, 23)
        Me.ButtonListGrowthType.Text = "Growth type"
        Me.ButtonListGrowthType.UseVisualStyleBackColor = True
        Me.ButtonListGrowthType.Name = "ButtonListGrowthType"
        Me.GroupBox2.Controls.Add(Me.RBtnSortTeam)
        Me.GroupBox2.Controls.Add(Me.ButtonCreateListTeamsID)
        Me.GroupBox2.Controls.Add(Me.ButtonCreateListTeamSquad)
        Me.GroupBox2.Location = New System.Drawing.Point(392, 26)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox2.Text = "Teams lists"
        Me.GroupBox2.Name = "GroupBox2"
        Me.RBtnSortTeam.Location = New System.Drawing.Point(10, 20)
        Me.RBtnSortTeam.AutoSize = True
        Me.RBtnSortTeam.Text = "Sort by team"
        Me.RBtnSortTeam.UseVisualStyleBackColor = True
        Me.RBtnSortTeam.Checked = True
        Me.RBtnSortTeam.Name = "RBtnSortTeam"
        Me.ButtonCreateListTeamsID.Location = New System.Drawing.Point(10, 48)
        Me.ButtonCreateListTeamsID.Size = New System.Drawing.Size(85, 23)
        Me.ButtonCreateListTeamsID.Text = "Teams ID"
        Me.ButtonCreateListTeamsID.UseVisualStyleBackColor = True
        Me.ButtonCreateListTeamsID.Name = "ButtonCreateListTeamsID"
        Me.ButtonCreateListTeamSquad.Location = New System.Drawing.Point(100, 48)
        Me.ButtonCreateListTeamSquad.Size = New System.Drawing.Size(90, 23)
        Me.ButtonCreateListTeamSquad.Text = "Teams squads"
        Me.ButtonCreateListTeamSquad.UseVisualStyleBackColor = True
        Me.ButtonCreateListTeamSquad.Name = "ButtonCreateListTeamSquad"
        Me.GroupBox163.Controls.Add(Me.DataGridView10)
        Me.GroupBox163.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox163.Size = New System.Drawing.Size(640, 686)
        Me.GroupBox163.Text = "Players found"
        Me.GroupBox163.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox163.Name = "GroupBox163"
        Me.DataGridView10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Name = "DataGridView10"
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberTeams, Me.ToolStripStatusLabelNumberPlayers, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.ToolStripStatusLabelNumberTeams.Text = "0 teams found"
        Me.ToolStripStatusLabelNumberTeams.Name = "ToolStripStatusLabelNumberTeams"
        Me.ToolStripStatusLabelNumberPlayers.Text = "0 players found"
        Me.ToolStripStatusLabelNumberPlayers.Name = "ToolStripStatusLabelNumberPlayers"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox_Teams_Filter, Me.ToolStripListTeam, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.ToolStripComboBox_Players_Filter, Me.ToolStripComboBox_Filter_Pos, Me.ToolStripSeparator2, Me.ToolStripDropDownButton1, Me.ToolStripSeparator3})
        Me.ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        Me.ToolStripLabel1.Text = "Teams"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripComboBox_Teams_Filter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox_Teams_Filter.Size = New System.Drawing.Size(160, 25)
        Me.ToolStripComboBox_Teams_Filter.Items.AddRange(New Object() {"All Teams", "One Team", "Europe", "Africa", "North America", "South America", "Asia / Oceania", "Classic Teams", "English Premier League", "French Ligue 1", "Italian Serie A", "Dutch Eredivisie", "Portugues Liga Zon Sagres", "Spanish Liga BBVA", "Others Europe Clubs", "Others German", "Brasilian League", "PES League", "WE League", "Master League", "Training Teams", "Copa Libertadores", "System Teams", "Extra Teams"})
        Me.ToolStripComboBox_Teams_Filter.Name = "ToolStripComboBox_Teams_Filter"
        Me.ToolStripListTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripListTeam.Size = New System.Drawing.Size(200, 25)
        Me.ToolStripListTeam.Name = "ToolStripListTeam"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripLabel2.Text = "Players"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripComboBox_Players_Filter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox_Players_Filter.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripComboBox_Players_Filter.Items.AddRange(New Object() {"All Players", "GK", "SW", "CB", "LB", "RB", "DMF", "CMF", "LMF", "RMF", "AMF", "LWF", "RWF", "SS", "CF"})
        Me.ToolStripComboBox_Players_Filter.Name = "ToolStripComboBox_Players_Filter"
        Me.ToolStripComboBox_Filter_Pos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox_Filter_Pos.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripComboBox_Filter_Pos.Enabled = False
        Me.ToolStripComboBox_Filter_Pos.Items.AddRange(New Object() {"This position", "Other positions"})
        Me.ToolStripComboBox_Filter_Pos.Name = "ToolStripComboBox_Filter_Pos"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToolStripMenuItem, Me.ImportToolStripMenuItem})
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.Text = "Tools"
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ExportToolStripMenuItem.Text = "Export"
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Text = "Import"
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 770)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.Name = "Global_Editing_2013_Form"
        Me.Text = "Global Editing"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDStats, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Min_Range, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Max_Range, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Min_Value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Max_Value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Min_Age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Max_Age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Min_Overall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Max_Overall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Team_Style, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ToolStrip_Main_Team.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox163.ResumeLayout(False)
        Me.GroupBox163.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        Me.GroupBox94.ResumeLayout(False)
        Me.GroupBox94.PerformLayout()
        Me.GroupBox93.ResumeLayout(False)
        Me.GroupBox93.PerformLayout()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.GroupBox162.ResumeLayout(False)
        Me.GroupBox162.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
