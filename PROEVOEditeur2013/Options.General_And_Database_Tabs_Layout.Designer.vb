Partial Class Options
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        '
        'GroupControl8
        '
        Me.GroupControl8.CaptionImage = My.Resources.Resources.ks13_16
        Me.GroupControl8.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl8.Location = New System.Drawing.Point(6, 229)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(800, 386)
        Me.GroupControl8.TabIndex = 82
        Me.GroupControl8.Text = "KITSERVER MODE"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 24)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage_General
        Me.XtraTabControl1.Size = New System.Drawing.Size(796, 360)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage_General, Me.XtraTabPage_dt04, Me.XtraTabPage_dt0f, Me.XtraTabPage_dt0f_Extras, Me.XtraTabPage_dt03, Me.XtraTabPage_dt0c, Me.XtraTabPage_dt07, Me.XtraTabPage_Kitserver_Maps})
        '
        'XtraTabPage_General
        '
        Me.XtraTabPage_General.Controls.Add(Me.GroupBox19)
        Me.XtraTabPage_General.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage_General.Controls.Add(Me.GroupBox18)
        Me.XtraTabPage_General.Image = My.Resources.Resources.Find_16
        Me.XtraTabPage_General.Name = "XtraTabPage_General"
        Me.XtraTabPage_General.Size = New System.Drawing.Size(790, 329)
        Me.XtraTabPage_General.Text = "General"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ListBoxFileNotFound)
        Me.GroupBox19.Location = New System.Drawing.Point(300, 84)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(294, 245)
        Me.GroupBox19.TabIndex = 61
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Files not Founds"
        '
        'ListBoxFileNotFound
        '
        Me.ListBoxFileNotFound.FormattingEnabled = True
        Me.ListBoxFileNotFound.Location = New System.Drawing.Point(6, 17)
        Me.ListBoxFileNotFound.Name = "ListBoxFileNotFound"
        Me.ListBoxFileNotFound.Size = New System.Drawing.Size(279, 212)
        Me.ListBoxFileNotFound.TabIndex = 41
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox_Kitserver_IMG_Folder)
        Me.GroupBox1.Controls.Add(Me.PictureBox_Kitserver_Folder)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button_Open_Kitserver_IMG_Folder)
        Me.GroupBox1.Controls.Add(Me.TextBoxKitserver)
        Me.GroupBox1.Controls.Add(Me.TextBoxKitserverIMG)
        Me.GroupBox1.Controls.Add(Me.Button_Open_Kitserver_Folder)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(784, 74)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Folders"
        '
        'PictureBox_Kitserver_IMG_Folder
        '
        Me.PictureBox_Kitserver_IMG_Folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kitserver_IMG_Folder.Location = New System.Drawing.Point(712, 39)
        Me.PictureBox_Kitserver_IMG_Folder.Name = "PictureBox_Kitserver_IMG_Folder"
        Me.PictureBox_Kitserver_IMG_Folder.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kitserver_IMG_Folder.TabIndex = 44
        Me.PictureBox_Kitserver_IMG_Folder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Kitserver_IMG_Folder, "Show if file exists !")
        '
        'PictureBox_Kitserver_Folder
        '
        Me.PictureBox_Kitserver_Folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kitserver_Folder.Location = New System.Drawing.Point(712, 13)
        Me.PictureBox_Kitserver_Folder.Name = "PictureBox_Kitserver_Folder"
        Me.PictureBox_Kitserver_Folder.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kitserver_Folder.TabIndex = 43
        Me.PictureBox_Kitserver_Folder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Kitserver_Folder, "Show if file exists !")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(103, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Kitserver IMG Folder"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Kitserver Folder"
        '
        'Button_Open_Kitserver_IMG_Folder
        '
        Me.Button_Open_Kitserver_IMG_Folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kitserver_IMG_Folder.Image = CType(resources.GetObject("Button_Open_Kitserver_IMG_Folder.Image"), System.Drawing.Image)
        Me.Button_Open_Kitserver_IMG_Folder.Location = New System.Drawing.Point(743, 39)
        Me.Button_Open_Kitserver_IMG_Folder.Name = "Button_Open_Kitserver_IMG_Folder"
        Me.Button_Open_Kitserver_IMG_Folder.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kitserver_IMG_Folder.TabIndex = 13
        Me.Button_Open_Kitserver_IMG_Folder.UseVisualStyleBackColor = True
        '
        'TextBoxKitserver
        '
        Me.TextBoxKitserver.BackColor = System.Drawing.Color.White
        Me.TextBoxKitserver.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxKitserver.Name = "TextBoxKitserver"
        Me.TextBoxKitserver.ReadOnly = True
        Me.TextBoxKitserver.Size = New System.Drawing.Size(594, 20)
        Me.TextBoxKitserver.TabIndex = 3
        '
        'TextBoxKitserverIMG
        '
        Me.TextBoxKitserverIMG.BackColor = System.Drawing.Color.White
        Me.TextBoxKitserverIMG.Location = New System.Drawing.Point(112, 42)
        Me.TextBoxKitserverIMG.Name = "TextBoxKitserverIMG"
        Me.TextBoxKitserverIMG.ReadOnly = True
        Me.TextBoxKitserverIMG.Size = New System.Drawing.Size(594, 20)
        Me.TextBoxKitserverIMG.TabIndex = 12
        '
        'Button_Open_Kitserver_Folder
        '
        Me.Button_Open_Kitserver_Folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kitserver_Folder.Image = CType(resources.GetObject("Button_Open_Kitserver_Folder.Image"), System.Drawing.Image)
        Me.Button_Open_Kitserver_Folder.Location = New System.Drawing.Point(743, 13)
        Me.Button_Open_Kitserver_Folder.Name = "Button_Open_Kitserver_Folder"
        Me.Button_Open_Kitserver_Folder.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kitserver_Folder.TabIndex = 4
        Me.Button_Open_Kitserver_Folder.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ListBoxFileExiste)
        Me.GroupBox18.Location = New System.Drawing.Point(3, 84)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(291, 245)
        Me.GroupBox18.TabIndex = 60
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Files Founds"
        '
        'ListBoxFileExiste
        '
        Me.ListBoxFileExiste.FormattingEnabled = True
        Me.ListBoxFileExiste.Location = New System.Drawing.Point(6, 19)
        Me.ListBoxFileExiste.Name = "ListBoxFileExiste"
        Me.ListBoxFileExiste.Size = New System.Drawing.Size(279, 212)
        Me.ListBoxFileExiste.TabIndex = 40
        '
        'XtraTabPage_dt04
        '
        Me.XtraTabPage_dt04.Controls.Add(Me.GroupBox13)
        Me.XtraTabPage_dt04.Image = My.Resources.Resources.Not_Find_16
        Me.XtraTabPage_dt04.Name = "XtraTabPage_dt04"
        Me.XtraTabPage_dt04.Size = New System.Drawing.Size(790, 329)
        Me.XtraTabPage_dt04.Text = "[dt04.img] Database"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_CL_Kits_DB)
        Me.GroupBox13.Controls.Add(Me.Label74)
        Me.GroupBox13.Controls.Add(Me.PictureBox_CL_Kits_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_CL_Kits_DB)
        Me.GroupBox13.Controls.Add(Me.GroupBox6)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Flags_128)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Flags_128)
        Me.GroupBox13.Controls.Add(Me.Label39)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Flags_128)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Rosters_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Rosters_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Rosters_DB)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.PictureBox_TeamsNames_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_TeamsNames_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_TeamsNames_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Nationalities_Groups_DB)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Nationalities_Groups_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Nationalities_Groups_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Nationalities_DB)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Nationalities_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Nationalities_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox5)
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.PictureBox7)
        Me.GroupBox13.Controls.Add(Me.Button1)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Teams_Locations_DB)
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Teams_Locations_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Teams_Locations_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Kits_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Kits_DB)
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Kits_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Balls_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Players_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Formations_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Boots_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoad_Locked_Players_Data)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Locked_Players_Data)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Players_DB)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Boots_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Boots_DB)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Balls_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Balls_DB)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoad_Nb_Players_Data)
        Me.GroupBox13.Controls.Add(Me.BtnLoad_Nb_Players_Data)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Nb_Players_Data)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Formations_DB)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.BtnLoad_Locked_Players_Data)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Teams_Data_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Players_DB)
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Formations_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Leagues_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Teams_Data_DB)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Teams_Data_DB)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Leagues_DB)
        Me.GroupBox13.Controls.Add(Me.Label21)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Leagues_DB)
        Me.GroupBox13.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox13.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(782, 322)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Database Kitserver"
        '
        'CheckBox_AutoLoad_CL_Kits_DB
        '
        Me.CheckBox_AutoLoad_CL_Kits_DB.AutoSize = True
        Me.CheckBox_AutoLoad_CL_Kits_DB.Location = New System.Drawing.Point(245, 21)
        Me.CheckBox_AutoLoad_CL_Kits_DB.Name = "CheckBox_AutoLoad_CL_Kits_DB"
        Me.CheckBox_AutoLoad_CL_Kits_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_CL_Kits_DB.TabIndex = 106
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_CL_Kits_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_CL_Kits_DB.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(130, 13)
        Me.Label74.TabIndex = 103
        Me.Label74.Text = "Unnamed_21.bin (CL Kits)"
        '
        'PictureBox_CL_Kits_DB
        '
        Me.PictureBox_CL_Kits_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_CL_Kits_DB.Location = New System.Drawing.Point(183, 14)
        Me.PictureBox_CL_Kits_DB.Name = "PictureBox_CL_Kits_DB"
        Me.PictureBox_CL_Kits_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_CL_Kits_DB.TabIndex = 104
        Me.PictureBox_CL_Kits_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_CL_Kits_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_CL_Kits_DB
        '
        Me.Button_Open_CL_Kits_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_CL_Kits_DB.Image = CType(resources.GetObject("Button_Open_CL_Kits_DB.Image"), System.Drawing.Image)
        Me.Button_Open_CL_Kits_DB.Location = New System.Drawing.Point(214, 15)
        Me.Button_Open_CL_Kits_DB.Name = "Button_Open_CL_Kits_DB"
        Me.Button_Open_CL_Kits_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_CL_Kits_DB.TabIndex = 105
        Me.ToolTip1.SetToolTip(Me.Button_Open_CL_Kits_DB, "Load file manually")
        Me.Button_Open_CL_Kits_DB.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.CheckBox1)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Rosters_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Rosters_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.PictureBox5)
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Rosters_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.PictureBox_TeamsNames_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Button_Open_TeamsNames_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_TeamsNames_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Kits_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Kits_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Kits_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Teams_Data_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Leagues_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Teams_Data_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Teams_Data_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Leagues_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Leagues_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Players_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Formations_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Players_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        Me.GroupBox6.Controls.Add(Me.BtnLoad_Nb_Players_CLB_Data)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.PictureBox6)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Formations_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Players_CLB_DB)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Formations_CLB_DB)
        Me.GroupBox6.Location = New System.Drawing.Point(507, 14)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(269, 302)
        Me.GroupBox6.TabIndex = 102
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Copa Libertadores Database"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 182)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(116, 13)
        Me.Label41.TabIndex = 141
        Me.Label41.Text = "Unnamed_40 (Rosters)"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(247, 26)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox_Rosters_CLB_DB
        '
        Me.PictureBox_Rosters_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Rosters_CLB_DB.Location = New System.Drawing.Point(185, 174)
        Me.PictureBox_Rosters_CLB_DB.Name = "PictureBox_Rosters_CLB_DB"
        Me.PictureBox_Rosters_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Rosters_CLB_DB.TabIndex = 142
        Me.PictureBox_Rosters_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Rosters_CLB_DB, "Show if file exists in Kitserver !")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Enabled = False
        Me.Label40.Location = New System.Drawing.Point(6, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(151, 13)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "Unnamed_xx.bin (Teams Loc.)"
        '
        'Button_Open_Rosters_CLB_DB
        '
        Me.Button_Open_Rosters_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Rosters_CLB_DB.Image = CType(resources.GetObject("Button_Open_Rosters_CLB_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Rosters_CLB_DB.Location = New System.Drawing.Point(216, 175)
        Me.Button_Open_Rosters_CLB_DB.Name = "Button_Open_Rosters_CLB_DB"
        Me.Button_Open_Rosters_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Rosters_CLB_DB.TabIndex = 143
        Me.ToolTip1.SetToolTip(Me.Button_Open_Rosters_CLB_DB, "Load file manually")
        Me.Button_Open_Rosters_CLB_DB.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Enabled = False
        Me.PictureBox5.Location = New System.Drawing.Point(185, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.TabIndex = 99
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Show if file exists in Kitserver !")
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(216, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 25)
        Me.Button5.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.Button5, "Load file manually")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Rosters_CLB_DB
        '
        Me.CheckBox_AutoLoad_Rosters_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Rosters_CLB_DB.Location = New System.Drawing.Point(247, 181)
        Me.CheckBox_AutoLoad_Rosters_CLB_DB.Name = "CheckBox_AutoLoad_Rosters_CLB_DB"
        Me.CheckBox_AutoLoad_Rosters_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Rosters_CLB_DB.TabIndex = 144
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Rosters_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Rosters_CLB_DB.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 151)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(148, 13)
        Me.Label42.TabIndex = 137
        Me.Label42.Text = "Unnamed_39 (Teams Names)"
        '
        'PictureBox_TeamsNames_CLB_DB
        '
        Me.PictureBox_TeamsNames_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_TeamsNames_CLB_DB.Location = New System.Drawing.Point(185, 143)
        Me.PictureBox_TeamsNames_CLB_DB.Name = "PictureBox_TeamsNames_CLB_DB"
        Me.PictureBox_TeamsNames_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_TeamsNames_CLB_DB.TabIndex = 138
        Me.PictureBox_TeamsNames_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_TeamsNames_CLB_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_TeamsNames_CLB_DB
        '
        Me.Button_Open_TeamsNames_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_TeamsNames_CLB_DB.Image = CType(resources.GetObject("Button_Open_TeamsNames_CLB_DB.Image"), System.Drawing.Image)
        Me.Button_Open_TeamsNames_CLB_DB.Location = New System.Drawing.Point(216, 144)
        Me.Button_Open_TeamsNames_CLB_DB.Name = "Button_Open_TeamsNames_CLB_DB"
        Me.Button_Open_TeamsNames_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_TeamsNames_CLB_DB.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.Button_Open_TeamsNames_CLB_DB, "Load file manually")
        Me.Button_Open_TeamsNames_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_TeamsNames_CLB_DB
        '
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB.Location = New System.Drawing.Point(247, 150)
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB.Name = "CheckBox_AutoLoad_TeamsNames_CLB_DB"
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_TeamsNames_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Kits_CLB_DB
        '
        Me.CheckBox_AutoLoad_Kits_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Kits_CLB_DB.Location = New System.Drawing.Point(247, 274)
        Me.CheckBox_AutoLoad_Kits_CLB_DB.Name = "CheckBox_AutoLoad_Kits_CLB_DB"
        Me.CheckBox_AutoLoad_Kits_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Kits_CLB_DB.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Kits_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Kits_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Kits_CLB_DB
        '
        Me.Button_Open_Kits_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kits_CLB_DB.Image = My.Resources.Resources.open
        Me.Button_Open_Kits_CLB_DB.Location = New System.Drawing.Point(216, 268)
        Me.Button_Open_Kits_CLB_DB.Name = "Button_Open_Kits_CLB_DB"
        Me.Button_Open_Kits_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kits_CLB_DB.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.Button_Open_Kits_CLB_DB, "Load file manually")
        Me.Button_Open_Kits_CLB_DB.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(5, 275)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(97, 13)
        Me.Label43.TabIndex = 133
        Me.Label43.Text = "Unnamed_43 (Kits)"
        '
        'PictureBox_Kits_CLB_DB
        '
        Me.PictureBox_Kits_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kits_CLB_DB.Location = New System.Drawing.Point(185, 267)
        Me.PictureBox_Kits_CLB_DB.Name = "PictureBox_Kits_CLB_DB"
        Me.PictureBox_Kits_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kits_CLB_DB.TabIndex = 134
        Me.PictureBox_Kits_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Kits_CLB_DB, "Show if file exists in Kitserver !")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 213)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(130, 13)
        Me.Label44.TabIndex = 125
        Me.Label44.Text = "Unnamed_41 (Teams DB)"
        '
        'PictureBox_Teams_Data_CLB_DB
        '
        Me.PictureBox_Teams_Data_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Data_CLB_DB.Location = New System.Drawing.Point(185, 205)
        Me.PictureBox_Teams_Data_CLB_DB.Name = "PictureBox_Teams_Data_CLB_DB"
        Me.PictureBox_Teams_Data_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Data_CLB_DB.TabIndex = 126
        Me.PictureBox_Teams_Data_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Teams_Data_CLB_DB, "Show if file exists in Kitserver !")
        '
        'CheckBox_AutoLoad_Leagues_CLB_DB
        '
        Me.CheckBox_AutoLoad_Leagues_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Leagues_CLB_DB.Location = New System.Drawing.Point(247, 243)
        Me.CheckBox_AutoLoad_Leagues_CLB_DB.Name = "CheckBox_AutoLoad_Leagues_CLB_DB"
        Me.CheckBox_AutoLoad_Leagues_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Leagues_CLB_DB.TabIndex = 132
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Leagues_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Leagues_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Teams_Data_CLB_DB
        '
        Me.Button_Open_Teams_Data_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Data_CLB_DB.Image = My.Resources.Resources.open
        Me.Button_Open_Teams_Data_CLB_DB.Location = New System.Drawing.Point(216, 206)
        Me.Button_Open_Teams_Data_CLB_DB.Name = "Button_Open_Teams_Data_CLB_DB"
        Me.Button_Open_Teams_Data_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Data_CLB_DB.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.Button_Open_Teams_Data_CLB_DB, "Load file manually")
        Me.Button_Open_Teams_Data_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Teams_Data_CLB_DB
        '
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB.Location = New System.Drawing.Point(247, 212)
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB.Name = "CheckBox_AutoLoad_Teams_Data_CLB_DB"
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB.TabIndex = 128
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Teams_Data_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Leagues_CLB_DB
        '
        Me.Button_Open_Leagues_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Leagues_CLB_DB.Image = My.Resources.Resources.open
        Me.Button_Open_Leagues_CLB_DB.Location = New System.Drawing.Point(216, 237)
        Me.Button_Open_Leagues_CLB_DB.Name = "Button_Open_Leagues_CLB_DB"
        Me.Button_Open_Leagues_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Leagues_CLB_DB.TabIndex = 131
        Me.ToolTip1.SetToolTip(Me.Button_Open_Leagues_CLB_DB, "Load file manually")
        Me.Button_Open_Leagues_CLB_DB.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(5, 244)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(121, 13)
        Me.Label45.TabIndex = 129
        Me.Label45.Text = "Unnamed_42 (Leagues)"
        '
        'PictureBox_Leagues_CLB_DB
        '
        Me.PictureBox_Leagues_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Leagues_CLB_DB.Location = New System.Drawing.Point(185, 236)
        Me.PictureBox_Leagues_CLB_DB.Name = "PictureBox_Leagues_CLB_DB"
        Me.PictureBox_Leagues_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Leagues_CLB_DB.TabIndex = 130
        Me.PictureBox_Leagues_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Leagues_CLB_DB, "Show if file exists in Kitserver !")
        '
        'CheckBox_AutoLoad_Players_CLB_DB
        '
        Me.CheckBox_AutoLoad_Players_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Players_CLB_DB.Location = New System.Drawing.Point(247, 57)
        Me.CheckBox_AutoLoad_Players_CLB_DB.Name = "CheckBox_AutoLoad_Players_CLB_DB"
        Me.CheckBox_AutoLoad_Players_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Players_CLB_DB.TabIndex = 124
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Players_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Players_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Formations_CLB_DB
        '
        Me.CheckBox_AutoLoad_Formations_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Formations_CLB_DB.Location = New System.Drawing.Point(247, 119)
        Me.CheckBox_AutoLoad_Formations_CLB_DB.Name = "CheckBox_AutoLoad_Formations_CLB_DB"
        Me.CheckBox_AutoLoad_Formations_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Formations_CLB_DB.TabIndex = 123
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Formations_CLB_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Formations_CLB_DB.UseVisualStyleBackColor = True
        '
        'PictureBox_Players_CLB_DB
        '
        Me.PictureBox_Players_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Players_CLB_DB.Location = New System.Drawing.Point(185, 50)
        Me.PictureBox_Players_CLB_DB.Name = "PictureBox_Players_CLB_DB"
        Me.PictureBox_Players_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Players_CLB_DB.TabIndex = 122
        Me.PictureBox_Players_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Players_CLB_DB, "Show if file exists in Kitserver !")
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 57)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(131, 13)
        Me.Label46.TabIndex = 113
        Me.Label46.Text = "Unnamed_36.bin (Players)"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(247, 87)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 121
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'BtnLoad_Nb_Players_CLB_Data
        '
        Me.BtnLoad_Nb_Players_CLB_Data.Enabled = False
        Me.BtnLoad_Nb_Players_CLB_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoad_Nb_Players_CLB_Data.Image = CType(resources.GetObject("BtnLoad_Nb_Players_CLB_Data.Image"), System.Drawing.Image)
        Me.BtnLoad_Nb_Players_CLB_Data.Location = New System.Drawing.Point(216, 82)
        Me.BtnLoad_Nb_Players_CLB_Data.Name = "BtnLoad_Nb_Players_CLB_Data"
        Me.BtnLoad_Nb_Players_CLB_Data.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoad_Nb_Players_CLB_Data.TabIndex = 120
        Me.ToolTip1.SetToolTip(Me.BtnLoad_Nb_Players_CLB_Data, "Load file manually")
        Me.BtnLoad_Nb_Players_CLB_Data.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 119)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(148, 13)
        Me.Label47.TabIndex = 114
        Me.Label47.Text = "Unnamed_38.bin (Formations)"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Enabled = False
        Me.PictureBox6.Location = New System.Drawing.Point(185, 81)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox6.TabIndex = 119
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Show if file exists in Kitserver !")
        '
        'PictureBox_Formations_CLB_DB
        '
        Me.PictureBox_Formations_CLB_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Formations_CLB_DB.Location = New System.Drawing.Point(185, 112)
        Me.PictureBox_Formations_CLB_DB.Name = "PictureBox_Formations_CLB_DB"
        Me.PictureBox_Formations_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Formations_CLB_DB.TabIndex = 115
        Me.PictureBox_Formations_CLB_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Formations_CLB_DB, "Show if file exists in Kitserver !")
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Enabled = False
        Me.Label48.Location = New System.Drawing.Point(5, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(109, 13)
        Me.Label48.TabIndex = 118
        Me.Label48.Text = "Unnamed_37.bin (??)"
        '
        'Button_Open_Players_CLB_DB
        '
        Me.Button_Open_Players_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Players_CLB_DB.Image = CType(resources.GetObject("Button_Open_Players_CLB_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Players_CLB_DB.Location = New System.Drawing.Point(216, 51)
        Me.Button_Open_Players_CLB_DB.Name = "Button_Open_Players_CLB_DB"
        Me.Button_Open_Players_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Players_CLB_DB.TabIndex = 116
        Me.ToolTip1.SetToolTip(Me.Button_Open_Players_CLB_DB, "Load file manually")
        Me.Button_Open_Players_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Formations_CLB_DB
        '
        Me.Button_Open_Formations_CLB_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Formations_CLB_DB.Image = CType(resources.GetObject("Button_Open_Formations_CLB_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Formations_CLB_DB.Location = New System.Drawing.Point(216, 113)
        Me.Button_Open_Formations_CLB_DB.Name = "Button_Open_Formations_CLB_DB"
        Me.Button_Open_Formations_CLB_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Formations_CLB_DB.TabIndex = 117
        Me.ToolTip1.SetToolTip(Me.Button_Open_Formations_CLB_DB, "Load file manually")
        Me.Button_Open_Formations_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Flags_128
        '
        Me.CheckBox_AutoLoad_Flags_128.AutoSize = True
        Me.CheckBox_AutoLoad_Flags_128.Location = New System.Drawing.Point(483, 207)
        Me.CheckBox_AutoLoad_Flags_128.Name = "CheckBox_AutoLoad_Flags_128"
        Me.CheckBox_AutoLoad_Flags_128.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Flags_128.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Flags_128, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Flags_128.UseVisualStyleBackColor = True
        '
        'Button_Open_Flags_128
        '
        Me.Button_Open_Flags_128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Flags_128.Image = My.Resources.Resources.open
        Me.Button_Open_Flags_128.Location = New System.Drawing.Point(452, 201)
        Me.Button_Open_Flags_128.Name = "Button_Open_Flags_128"
        Me.Button_Open_Flags_128.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Flags_128.TabIndex = 96
        Me.ToolTip1.SetToolTip(Me.Button_Open_Flags_128, "Load file manually")
        Me.Button_Open_Flags_128.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(266, 208)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(126, 13)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "Unnamed_77 (Flags 128)"
        '
        'PictureBox_Flags_128
        '
        Me.PictureBox_Flags_128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Flags_128.Location = New System.Drawing.Point(421, 200)
        Me.PictureBox_Flags_128.Name = "PictureBox_Flags_128"
        Me.PictureBox_Flags_128.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Flags_128.TabIndex = 95
        Me.PictureBox_Flags_128.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Flags_128, "Show if file exists in Kitserver !")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(266, 84)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(116, 13)
        Me.Label38.TabIndex = 89
        Me.Label38.Text = "Unnamed_32 (Rosters)"
        '
        'PictureBox_Rosters_DB
        '
        Me.PictureBox_Rosters_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Rosters_DB.Location = New System.Drawing.Point(421, 76)
        Me.PictureBox_Rosters_DB.Name = "PictureBox_Rosters_DB"
        Me.PictureBox_Rosters_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Rosters_DB.TabIndex = 90
        Me.PictureBox_Rosters_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Rosters_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_Rosters_DB
        '
        Me.Button_Open_Rosters_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Rosters_DB.Image = CType(resources.GetObject("Button_Open_Rosters_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Rosters_DB.Location = New System.Drawing.Point(452, 77)
        Me.Button_Open_Rosters_DB.Name = "Button_Open_Rosters_DB"
        Me.Button_Open_Rosters_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Rosters_DB.TabIndex = 91
        Me.ToolTip1.SetToolTip(Me.Button_Open_Rosters_DB, "Load file manually")
        Me.Button_Open_Rosters_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Rosters_DB
        '
        Me.CheckBox_AutoLoad_Rosters_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Rosters_DB.Location = New System.Drawing.Point(483, 83)
        Me.CheckBox_AutoLoad_Rosters_DB.Name = "CheckBox_AutoLoad_Rosters_DB"
        Me.CheckBox_AutoLoad_Rosters_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Rosters_DB.TabIndex = 92
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Rosters_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Rosters_DB.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(266, 53)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(148, 13)
        Me.Label37.TabIndex = 85
        Me.Label37.Text = "Unnamed_31 (Teams Names)"
        '
        'PictureBox_TeamsNames_DB
        '
        Me.PictureBox_TeamsNames_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_TeamsNames_DB.Location = New System.Drawing.Point(421, 45)
        Me.PictureBox_TeamsNames_DB.Name = "PictureBox_TeamsNames_DB"
        Me.PictureBox_TeamsNames_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_TeamsNames_DB.TabIndex = 86
        Me.PictureBox_TeamsNames_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_TeamsNames_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_TeamsNames_DB
        '
        Me.Button_Open_TeamsNames_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_TeamsNames_DB.Image = CType(resources.GetObject("Button_Open_TeamsNames_DB.Image"), System.Drawing.Image)
        Me.Button_Open_TeamsNames_DB.Location = New System.Drawing.Point(452, 46)
        Me.Button_Open_TeamsNames_DB.Name = "Button_Open_TeamsNames_DB"
        Me.Button_Open_TeamsNames_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_TeamsNames_DB.TabIndex = 87
        Me.ToolTip1.SetToolTip(Me.Button_Open_TeamsNames_DB, "Load file manually")
        Me.Button_Open_TeamsNames_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_TeamsNames_DB
        '
        Me.CheckBox_AutoLoad_TeamsNames_DB.AutoSize = True
        Me.CheckBox_AutoLoad_TeamsNames_DB.Location = New System.Drawing.Point(483, 52)
        Me.CheckBox_AutoLoad_TeamsNames_DB.Name = "CheckBox_AutoLoad_TeamsNames_DB"
        Me.CheckBox_AutoLoad_TeamsNames_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_TeamsNames_DB.TabIndex = 88
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_TeamsNames_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_TeamsNames_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Nationalities_Groups_DB
        '
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB.Location = New System.Drawing.Point(245, 176)
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB.Name = "CheckBox_AutoLoad_Nationalities_Groups_DB"
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Nationalities_Groups_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 175)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(171, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Unnamed_25.bin (Nationalities Gr.)"
        '
        'PictureBox_Nationalities_Groups_DB
        '
        Me.PictureBox_Nationalities_Groups_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nationalities_Groups_DB.Location = New System.Drawing.Point(183, 169)
        Me.PictureBox_Nationalities_Groups_DB.Name = "PictureBox_Nationalities_Groups_DB"
        Me.PictureBox_Nationalities_Groups_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nationalities_Groups_DB.TabIndex = 82
        Me.PictureBox_Nationalities_Groups_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Nationalities_Groups_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_Nationalities_Groups_DB
        '
        Me.Button_Open_Nationalities_Groups_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Nationalities_Groups_DB.Image = CType(resources.GetObject("Button_Open_Nationalities_Groups_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Nationalities_Groups_DB.Location = New System.Drawing.Point(214, 170)
        Me.Button_Open_Nationalities_Groups_DB.Name = "Button_Open_Nationalities_Groups_DB"
        Me.Button_Open_Nationalities_Groups_DB.Size = New System.Drawing.Size(25, 25)
    End Sub

End Class
