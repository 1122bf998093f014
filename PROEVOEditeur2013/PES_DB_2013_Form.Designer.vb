Partial Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList_Nationalities = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ListPlayer = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1112 = New System.Windows.Forms.Label()
        Me.TextBoxIndex = New System.Windows.Forms.TextBox()
        Me.Label405 = New System.Windows.Forms.Label()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text_Prenom = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_Real_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ImageComboBox_Nationality_Player = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NUDAge = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NUDTaille = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NUDPoids = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_Position = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxPlayerType = New System.Windows.Forms.TextBox()
        Me.Label1113 = New System.Windows.Forms.Label()
        Me.TextBox227 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_Find_Name_In_DB = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit5 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit6 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit7 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit8 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit9 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit10 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit11 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit12 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit13 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit14 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit15 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit16 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit17 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit18 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit19 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit20 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit21 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit22 = New DevExpress.XtraEditors.CheckEdit()
        Me.Button_Merge_DB = New System.Windows.Forms.Button()
        Me.Button_Update_DB = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit24 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit25 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit29 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit33 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit39 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit43 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit44 = New DevExpress.XtraEditors.CheckEdit()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox4 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox5 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberPlayers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboSelec = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CurrentPlayersListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupControl13.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip_Main_Team.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.ImageListSub_Tab.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList_Nationalities.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabPage1.Controls.Add(Me.ListPlayer)
        Me.TabPage1.Controls.Add(Me.GroupControl13)
        Me.TabPage1.Controls.Add(Me.GroupControl1)
        Me.TabPage1.Controls.Add(Me.Button_Merge_DB)
        Me.TabPage1.Controls.Add(Me.Button_Update_DB)
        Me.TabPage1.Text = "PES Database"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Name = "TabPage1"
        Me.ListPlayer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader1})
        Me.ListPlayer.Location = New System.Drawing.Point(6, 6)
        Me.ListPlayer.Size = New System.Drawing.Size(360, 600)
        Me.ListPlayer.View = System.Windows.Forms.View.Details
        Me.ListPlayer.FullRowSelect = True
        Me.ListPlayer.GridLines = True
        Me.ListPlayer.HideSelection = False
        Me.ListPlayer.UseCompatibleStateImageBehavior = False
        Me.ListPlayer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListPlayer.Name = "ListPlayer"
        Me.ColumnHeader6.Text = "ID"
        Me.ColumnHeader6.Width = 80
        Me.ColumnHeader6.Name = "ColumnHeader6"
        Me.ColumnHeader7.Text = "Name"
        Me.ColumnHeader7.Width = 180
        Me.ColumnHeader7.Name = "ColumnHeader7"
        Me.ColumnHeader1.Text = "Position"
        Me.ColumnHeader1.Width = 70
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.GroupControl13.Controls.Add(Me.Label1112)
        Me.GroupControl13.Controls.Add(Me.TextBoxIndex)
        Me.GroupControl13.Controls.Add(Me.Label405)
        Me.GroupControl13.Controls.Add(Me.TextBoxID)
        Me.GroupControl13.Controls.Add(Me.Label1)
        Me.GroupControl13.Controls.Add(Me.TextBox_Name)
        Me.GroupControl13.Controls.Add(Me.Label2)
        Me.GroupControl13.Controls.Add(Me.Text_Prenom)
        Me.GroupControl13.Controls.Add(Me.Label9)
        Me.GroupControl13.Controls.Add(Me.TextBox_Real_Name)
        Me.GroupControl13.Controls.Add(Me.Label3)
        Me.GroupControl13.Controls.Add(Me.ImageComboBox_Nationality_Player)
        Me.GroupControl13.Controls.Add(Me.Label4)
        Me.GroupControl13.Controls.Add(Me.NUDAge)
        Me.GroupControl13.Controls.Add(Me.Label5)
        Me.GroupControl13.Controls.Add(Me.NUDTaille)
        Me.GroupControl13.Controls.Add(Me.Label6)
        Me.GroupControl13.Controls.Add(Me.NUDPoids)
        Me.GroupControl13.Controls.Add(Me.Label7)
        Me.GroupControl13.Controls.Add(Me.TextBox_Position)
        Me.GroupControl13.Controls.Add(Me.Label8)
        Me.GroupControl13.Controls.Add(Me.TextBoxPlayerType)
        Me.GroupControl13.Controls.Add(Me.Label1113)
        Me.GroupControl13.Controls.Add(Me.TextBox227)
        Me.GroupControl13.Controls.Add(Me.Label10)
        Me.GroupControl13.Controls.Add(Me.TextBox_Find_Name_In_DB)
        Me.GroupControl13.Location = New System.Drawing.Point(372, 6)
        Me.GroupControl13.Size = New System.Drawing.Size(420, 364)
        Me.GroupControl13.Text = "Player"
        Me.GroupControl13.Name = "GroupControl13"
        Me.Label1112.Location = New System.Drawing.Point(10, 33)
        Me.Label1112.AutoSize = True
        Me.Label1112.Text = "Index"
        Me.Label1112.Name = "Label1112"
        Me.TextBoxIndex.Location = New System.Drawing.Point(110, 30)
        Me.TextBoxIndex.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxIndex.Name = "TextBoxIndex"
        Me.Label405.Location = New System.Drawing.Point(10, 58)
        Me.Label405.AutoSize = True
        Me.Label405.Text = "ID"
        Me.Label405.Name = "Label405"
        Me.TextBoxID.Location = New System.Drawing.Point(110, 55)
        Me.TextBoxID.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxID.Name = "TextBoxID"
        Me.Label1.Location = New System.Drawing.Point(10, 83)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Name"
        Me.Label1.Name = "Label1"
        Me.TextBox_Name.Location = New System.Drawing.Point(110, 80)
        Me.TextBox_Name.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Name.Name = "TextBox_Name"
        Me.Label2.Location = New System.Drawing.Point(10, 108)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "First name"
        Me.Label2.Name = "Label2"
        Me.Text_Prenom.Location = New System.Drawing.Point(110, 105)
        Me.Text_Prenom.Size = New System.Drawing.Size(200, 20)
        Me.Text_Prenom.Name = "Text_Prenom"
        Me.Label9.Location = New System.Drawing.Point(10, 133)
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Real name"
        Me.Label9.Name = "Label9"
        Me.TextBox_Real_Name.Location = New System.Drawing.Point(110, 130)
        Me.TextBox_Real_Name.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Real_Name.Name = "TextBox_Real_Name"
        Me.Label3.Location = New System.Drawing.Point(10, 158)
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Nationality"
        Me.Label3.Name = "Label3"
        Me.ImageComboBox_Nationality_Player.Location = New System.Drawing.Point(110, 155)
        Me.ImageComboBox_Nationality_Player.Size = New System.Drawing.Size(200, 21)
        Me.ImageComboBox_Nationality_Player.Name = "ImageComboBox_Nationality_Player"
        Me.Label4.Location = New System.Drawing.Point(10, 183)
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Age"
        Me.Label4.Name = "Label4"
        Me.NUDAge.Location = New System.Drawing.Point(110, 180)
        Me.NUDAge.Size = New System.Drawing.Size(70, 20)
        Me.NUDAge.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUDAge.Name = "NUDAge"
        Me.Label5.Location = New System.Drawing.Point(10, 208)
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Height"
        Me.Label5.Name = "Label5"
        Me.NUDTaille.Location = New System.Drawing.Point(110, 205)
        Me.NUDTaille.Size = New System.Drawing.Size(70, 20)
        Me.NUDTaille.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUDTaille.Name = "NUDTaille"
        Me.Label6.Location = New System.Drawing.Point(10, 233)
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Weight"
        Me.Label6.Name = "Label6"
        Me.NUDPoids.Location = New System.Drawing.Point(110, 230)
        Me.NUDPoids.Size = New System.Drawing.Size(70, 20)
        Me.NUDPoids.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUDPoids.Name = "NUDPoids"
        Me.Label7.Location = New System.Drawing.Point(10, 258)
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Position"
        Me.Label7.Name = "Label7"
        Me.TextBox_Position.Location = New System.Drawing.Point(110, 255)
        Me.TextBox_Position.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Position.Name = "TextBox_Position"
        Me.Label8.Location = New System.Drawing.Point(10, 283)
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Player type"
        Me.Label8.Name = "Label8"
        Me.TextBoxPlayerType.Location = New System.Drawing.Point(110, 280)
        Me.TextBoxPlayerType.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxPlayerType.Name = "TextBoxPlayerType"
        Me.Label1113.Location = New System.Drawing.Point(10, 308)
        Me.Label1113.AutoSize = True
        Me.Label1113.Text = "Update"
        Me.Label1113.Name = "Label1113"
        Me.TextBox227.Location = New System.Drawing.Point(110, 305)
        Me.TextBox227.Size = New System.Drawing.Size(200, 20)
        Me.TextBox227.Name = "TextBox227"
        Me.Label10.Location = New System.Drawing.Point(10, 333)
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Find in DB"
        Me.Label10.Name = "Label10"
        Me.TextBox_Find_Name_In_DB.Location = New System.Drawing.Point(110, 330)
        Me.TextBox_Find_Name_In_DB.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_Find_Name_In_DB.Name = "TextBox_Find_Name_In_DB"
        Me.GroupControl1.Controls.Add(Me.CheckEdit1)
        Me.GroupControl1.Controls.Add(Me.CheckEdit2)
        Me.GroupControl1.Controls.Add(Me.CheckEdit3)
        Me.GroupControl1.Controls.Add(Me.CheckEdit4)
        Me.GroupControl1.Controls.Add(Me.CheckEdit5)
        Me.GroupControl1.Controls.Add(Me.CheckEdit6)
        Me.GroupControl1.Controls.Add(Me.CheckEdit7)
        Me.GroupControl1.Controls.Add(Me.CheckEdit8)
        Me.GroupControl1.Controls.Add(Me.CheckEdit9)
        Me.GroupControl1.Controls.Add(Me.CheckEdit10)
        Me.GroupControl1.Controls.Add(Me.CheckEdit11)
        Me.GroupControl1.Controls.Add(Me.CheckEdit12)
        Me.GroupControl1.Controls.Add(Me.CheckEdit13)
        Me.GroupControl1.Controls.Add(Me.CheckEdit14)
        Me.GroupControl1.Controls.Add(Me.CheckEdit15)
        Me.GroupControl1.Controls.Add(Me.CheckEdit16)
        Me.GroupControl1.Controls.Add(Me.CheckEdit17)
        Me.GroupControl1.Controls.Add(Me.CheckEdit18)
        Me.GroupControl1.Controls.Add(Me.CheckEdit19)
        Me.GroupControl1.Controls.Add(Me.CheckEdit20)
        Me.GroupControl1.Controls.Add(Me.CheckEdit21)
        Me.GroupControl1.Controls.Add(Me.CheckEdit22)
        Me.GroupControl1.Location = New System.Drawing.Point(798, 6)
        Me.GroupControl1.Size = New System.Drawing.Size(290, 320)
        Me.GroupControl1.Text = "Versions"
        Me.GroupControl1.Name = "GroupControl1"
        Me.CheckEdit1.Location = New System.Drawing.Point(10, 28)
        Me.CheckEdit1.AutoSize = True
        Me.CheckEdit1.Text = "CheckEdit1"
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit2.Location = New System.Drawing.Point(10, 54)
        Me.CheckEdit2.AutoSize = True
        Me.CheckEdit2.Text = "CheckEdit2"
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit3.Location = New System.Drawing.Point(10, 80)
        Me.CheckEdit3.AutoSize = True
        Me.CheckEdit3.Text = "CheckEdit3"
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit4.Location = New System.Drawing.Point(10, 106)
        Me.CheckEdit4.AutoSize = True
        Me.CheckEdit4.Text = "CheckEdit4"
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit5.Location = New System.Drawing.Point(10, 132)
        Me.CheckEdit5.AutoSize = True
        Me.CheckEdit5.Text = "CheckEdit5"
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit6.Location = New System.Drawing.Point(10, 158)
        Me.CheckEdit6.AutoSize = True
        Me.CheckEdit6.Text = "CheckEdit6"
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit7.Location = New System.Drawing.Point(10, 184)
        Me.CheckEdit7.AutoSize = True
        Me.CheckEdit7.Text = "CheckEdit7"
        Me.CheckEdit7.Name = "CheckEdit7"
        Me.CheckEdit8.Location = New System.Drawing.Point(10, 210)
        Me.CheckEdit8.AutoSize = True
        Me.CheckEdit8.Text = "CheckEdit8"
        Me.CheckEdit8.Name = "CheckEdit8"
        Me.CheckEdit9.Location = New System.Drawing.Point(10, 236)
        Me.CheckEdit9.AutoSize = True
        Me.CheckEdit9.Text = "CheckEdit9"
        Me.CheckEdit9.Name = "CheckEdit9"
        Me.CheckEdit10.Location = New System.Drawing.Point(10, 262)
        Me.CheckEdit10.AutoSize = True
        Me.CheckEdit10.Text = "CheckEdit10"
        Me.CheckEdit10.Name = "CheckEdit10"
        Me.CheckEdit11.Location = New System.Drawing.Point(10, 288)
        Me.CheckEdit11.AutoSize = True
        Me.CheckEdit11.Text = "CheckEdit11"
        Me.CheckEdit11.Name = "CheckEdit11"
        Me.CheckEdit12.Location = New System.Drawing.Point(150, 28)
        Me.CheckEdit12.AutoSize = True
        Me.CheckEdit12.Text = "CheckEdit12"
        Me.CheckEdit12.Name = "CheckEdit12"
        Me.CheckEdit13.Location = New System.Drawing.Point(150, 54)
        Me.CheckEdit13.AutoSize = True
        Me.CheckEdit13.Text = "CheckEdit13"
        Me.CheckEdit13.Name = "CheckEdit13"
        Me.CheckEdit14.Location = New System.Drawing.Point(150, 80)
        Me.CheckEdit14.AutoSize = True
        Me.CheckEdit14.Text = "CheckEdit14"
        Me.CheckEdit14.Name = "CheckEdit14"
        Me.CheckEdit15.Location = New System.Drawing.Point(150, 106)
        Me.CheckEdit15.AutoSize = True
        Me.CheckEdit15.Text = "CheckEdit15"
        Me.CheckEdit15.Name = "CheckEdit15"
        Me.CheckEdit16.Location = New System.Drawing.Point(150, 132)
        Me.CheckEdit16.AutoSize = True
        Me.CheckEdit16.Text = "CheckEdit16"
        Me.CheckEdit16.Name = "CheckEdit16"
        Me.CheckEdit17.Location = New System.Drawing.Point(150, 158)
        Me.CheckEdit17.AutoSize = True
        Me.CheckEdit17.Text = "CheckEdit17"
        Me.CheckEdit17.Name = "CheckEdit17"
        Me.CheckEdit18.Location = New System.Drawing.Point(150, 184)
        Me.CheckEdit18.AutoSize = True
        Me.CheckEdit18.Text = "CheckEdit18"
        Me.CheckEdit18.Name = "CheckEdit18"
        Me.CheckEdit19.Location = New System.Drawing.Point(150, 210)
        Me.CheckEdit19.AutoSize = True
        Me.CheckEdit19.Text = "CheckEdit19"
        Me.CheckEdit19.Name = "CheckEdit19"
        Me.CheckEdit20.Location = New System.Drawing.Point(150, 236)
        Me.CheckEdit20.AutoSize = True
        Me.CheckEdit20.Text = "CheckEdit20"
        Me.CheckEdit20.Name = "CheckEdit20"
        Me.CheckEdit21.Location = New System.Drawing.Point(150, 262)
        Me.CheckEdit21.AutoSize = True
        Me.CheckEdit21.Text = "CheckEdit21"
        Me.CheckEdit21.Name = "CheckEdit21"
        Me.CheckEdit22.Location = New System.Drawing.Point(150, 288)
        Me.CheckEdit22.AutoSize = True
        Me.CheckEdit22.Text = "CheckEdit22"
        Me.CheckEdit22.Name = "CheckEdit22"
        Me.Button_Merge_DB.Location = New System.Drawing.Point(372, 378)
        Me.Button_Merge_DB.Size = New System.Drawing.Size(200, 23)
        Me.Button_Merge_DB.Text = "Merge DB"
        Me.Button_Merge_DB.UseVisualStyleBackColor = True
        Me.Button_Merge_DB.Name = "Button_Merge_DB"
        Me.Button_Update_DB.Location = New System.Drawing.Point(592, 378)
        Me.Button_Update_DB.Size = New System.Drawing.Size(200, 23)
        Me.Button_Update_DB.Text = "Update DB"
        Me.Button_Update_DB.UseVisualStyleBackColor = True
        Me.Button_Update_DB.Name = "Button_Update_DB"
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Controls.Add(Me.GroupControl3)
        Me.TabPage2.Controls.Add(Me.GroupControl2)
        Me.TabPage2.Controls.Add(Me.ToolStrip1)
        Me.TabPage2.Text = "Search"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Name = "TabPage2"
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader8})
        Me.ListView1.Location = New System.Drawing.Point(6, 31)
        Me.ListView1.Size = New System.Drawing.Size(560, 575)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView1.Name = "ListView1"
        Me.ColumnHeader5.Text = "Index"
        Me.ColumnHeader5.Width = 60
        Me.ColumnHeader5.Name = "ColumnHeader5"
        Me.ColumnHeader2.Text = "ID"
        Me.ColumnHeader2.Width = 80
        Me.ColumnHeader2.Name = "ColumnHeader2"
        Me.ColumnHeader3.Text = "Name"
        Me.ColumnHeader3.Width = 180
        Me.ColumnHeader3.Name = "ColumnHeader3"
        Me.ColumnHeader4.Text = "Nationality"
        Me.ColumnHeader4.Width = 120
        Me.ColumnHeader4.Name = "ColumnHeader4"
        Me.ColumnHeader8.Text = "Position"
        Me.ColumnHeader8.Width = 70
        Me.ColumnHeader8.Name = "ColumnHeader8"
        Me.GroupControl3.Controls.Add(Me.Label11)
        Me.GroupControl3.Controls.Add(Me.TextBox1)
        Me.GroupControl3.Controls.Add(Me.Label12)
        Me.GroupControl3.Controls.Add(Me.TextBox2)
        Me.GroupControl3.Controls.Add(Me.Label14)
        Me.GroupControl3.Controls.Add(Me.TextBox4)
        Me.GroupControl3.Controls.Add(Me.Label17)
        Me.GroupControl3.Controls.Add(Me.TextBox5)
        Me.GroupControl3.Controls.Add(Me.Label20)
        Me.GroupControl3.Controls.Add(Me.TextBox6)
        Me.GroupControl3.Controls.Add(Me.TextBox8)
        Me.GroupControl3.Controls.Add(Me.Button1)
        Me.GroupControl3.Controls.Add(Me.Button2)
        Me.GroupControl3.Location = New System.Drawing.Point(572, 31)
        Me.GroupControl3.Size = New System.Drawing.Size(300, 220)
        Me.GroupControl3.Text = "Player"
        Me.GroupControl3.Name = "GroupControl3"
        Me.Label11.Location = New System.Drawing.Point(10, 33)
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Label11"
        Me.Label11.Name = "Label11"
        Me.TextBox1.Location = New System.Drawing.Point(90, 30)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.Label12.Location = New System.Drawing.Point(10, 58)
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Label12"
        Me.Label12.Name = "Label12"
        Me.TextBox2.Location = New System.Drawing.Point(90, 55)
        Me.TextBox2.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.Label14.Location = New System.Drawing.Point(10, 83)
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Label14"
        Me.Label14.Name = "Label14"
        Me.TextBox4.Location = New System.Drawing.Point(90, 80)
        Me.TextBox4.Size = New System.Drawing.Size(200, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.Label17.Location = New System.Drawing.Point(10, 108)
        Me.Label17.AutoSize = True
        Me.Label17.Text = "Label17"
        Me.Label17.Name = "Label17"
        Me.TextBox5.Location = New System.Drawing.Point(90, 105)
        Me.TextBox5.Size = New System.Drawing.Size(200, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.Label20.Location = New System.Drawing.Point(10, 133)
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Label20"
        Me.Label20.Name = "Label20"
        Me.TextBox6.Location = New System.Drawing.Point(90, 130)
        Me.TextBox6.Size = New System.Drawing.Size(200, 20)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox8.Location = New System.Drawing.Point(90, 155)
        Me.TextBox8.Size = New System.Drawing.Size(200, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.Button1.Location = New System.Drawing.Point(90, 184)
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        Me.Button2.Location = New System.Drawing.Point(195, 184)
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        Me.GroupControl2.Controls.Add(Me.CheckEdit24)
        Me.GroupControl2.Controls.Add(Me.CheckEdit25)
        Me.GroupControl2.Controls.Add(Me.CheckEdit29)
        Me.GroupControl2.Controls.Add(Me.CheckEdit33)
        Me.GroupControl2.Controls.Add(Me.CheckEdit39)
        Me.GroupControl2.Controls.Add(Me.CheckEdit43)
        Me.GroupControl2.Controls.Add(Me.CheckEdit44)
        Me.GroupControl2.Location = New System.Drawing.Point(572, 257)
        Me.GroupControl2.Size = New System.Drawing.Size(300, 210)
        Me.GroupControl2.Text = "Versions"
        Me.GroupControl2.Name = "GroupControl2"
        Me.CheckEdit24.Location = New System.Drawing.Point(10, 28)
        Me.CheckEdit24.AutoSize = True
        Me.CheckEdit24.Text = "CheckEdit24"
        Me.CheckEdit24.Name = "CheckEdit24"
        Me.CheckEdit25.Location = New System.Drawing.Point(10, 53)
        Me.CheckEdit25.AutoSize = True
        Me.CheckEdit25.Text = "CheckEdit25"
        Me.CheckEdit25.Name = "CheckEdit25"
        Me.CheckEdit29.Location = New System.Drawing.Point(10, 78)
        Me.CheckEdit29.AutoSize = True
        Me.CheckEdit29.Text = "CheckEdit29"
        Me.CheckEdit29.Name = "CheckEdit29"
        Me.CheckEdit33.Location = New System.Drawing.Point(10, 103)
        Me.CheckEdit33.AutoSize = True
        Me.CheckEdit33.Text = "CheckEdit33"
        Me.CheckEdit33.Name = "CheckEdit33"
        Me.CheckEdit39.Location = New System.Drawing.Point(10, 128)
        Me.CheckEdit39.AutoSize = True
        Me.CheckEdit39.Text = "CheckEdit39"
        Me.CheckEdit39.Name = "CheckEdit39"
        Me.CheckEdit43.Location = New System.Drawing.Point(10, 153)
        Me.CheckEdit43.AutoSize = True
        Me.CheckEdit43.Text = "CheckEdit43"
        Me.CheckEdit43.Name = "CheckEdit43"
        Me.CheckEdit44.Location = New System.Drawing.Point(10, 178)
        Me.CheckEdit44.AutoSize = True
        Me.CheckEdit44.Text = "CheckEdit44"
        Me.CheckEdit44.Name = "CheckEdit44"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripTextBox1, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripComboBox3, Me.ToolStripComboBox4, Me.ToolStripComboBox5, Me.ToolStripDropDownButton2})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStripLabel2.Text = "Search"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Text = "Exact"
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Text = "Starts with"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Text = "Contains"
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.CheckOnClick = True
        Me.ToolStripButton4.Text = "Aa"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox4.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripComboBox4.Name = "ToolStripComboBox4"
        Me.ToolStripComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox5.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripComboBox5.Name = "ToolStripComboBox5"
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.Text = "Tools"
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberPlayers})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.ToolStripStatusLabelNumberPlayers.Text = "0 players"
        Me.ToolStripStatusLabelNumberPlayers.Name = "ToolStripStatusLabelNumberPlayers"
        Me.ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1, Me.ToolStripComboSelec, Me.ToolStripComboBox2, Me.ToolStripLabel1, Me.ToolStripButtonSearchExact, Me.ToolStripButtonSearchStartWith, Me.ToolStripButtonSearchContains, Me.ToolStripTextRecherche, Me.ToolStripButtonCaseSensitive, Me.ToolStripDropDownButton1})
        Me.ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All players", "By nationality"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboSelec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboSelec.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripComboSelec.Name = "ToolStripComboSelec"
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripLabel1.Text = "Search"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripButtonSearchExact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchExact.Text = "Exact"
        Me.ToolStripButtonSearchExact.Name = "ToolStripButtonSearchExact"
        Me.ToolStripButtonSearchStartWith.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchStartWith.Text = "Starts with"
        Me.ToolStripButtonSearchStartWith.Name = "ToolStripButtonSearchStartWith"
        Me.ToolStripButtonSearchContains.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSearchContains.Text = "Contains"
        Me.ToolStripButtonSearchContains.Name = "ToolStripButtonSearchContains"
        Me.ToolStripTextRecherche.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        Me.ToolStripButtonCaseSensitive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonCaseSensitive.CheckOnClick = True
        Me.ToolStripButtonCaseSensitive.Text = "Aa"
        Me.ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator3, Me.CurrentPlayersListToolStripMenuItem})
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.Text = "Tools"
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ImportToolStripMenuItem.Text = "Import"
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Text = "Export"
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.CurrentPlayersListToolStripMenuItem.Text = "Current players list"
        Me.CurrentPlayersListToolStripMenuItem.Name = "CurrentPlayersListToolStripMenuItem"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.Name = "PES_DB_2013_Form"
        Me.Text = "PES Database"
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTaille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPoids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ToolStrip_Main_Team.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupControl13.ResumeLayout(False)
        Me.GroupControl13.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
