Partial Class Options
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        '
        'TextBox_PES_Version
        '
        Me.TextBox_PES_Version.Location = New System.Drawing.Point(737, 13)
        Me.TextBox_PES_Version.Name = "TextBox_PES_Version"
        Me.TextBox_PES_Version.ReadOnly = True
        Me.TextBox_PES_Version.Size = New System.Drawing.Size(72, 20)
        Me.TextBox_PES_Version.TabIndex = 26
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(638, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "PES 2013 Version"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Profil2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'ButtonClearAll
        '
        Me.ButtonClearAll.Location = New System.Drawing.Point(519, 32)
        Me.ButtonClearAll.Name = "ButtonClearAll"
        Me.ButtonClearAll.Size = New System.Drawing.Size(98, 25)
        Me.ButtonClearAll.TabIndex = 18
        Me.ButtonClearAll.Text = "Clear All"
        Me.ButtonClearAll.UseVisualStyleBackColor = True
        '
        'BtnDelProfile
        '
        Me.BtnDelProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelProfile.Image = My.Resources.Resources.Profile_Delete
        Me.BtnDelProfile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDelProfile.Location = New System.Drawing.Point(519, 6)
        Me.BtnDelProfile.Name = "BtnDelProfile"
        Me.BtnDelProfile.Size = New System.Drawing.Size(98, 25)
        Me.BtnDelProfile.TabIndex = 17
        Me.BtnDelProfile.Text = "Delete profile"
        Me.BtnDelProfile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BtnDelProfile, "Delete current profil")
        Me.BtnDelProfile.UseVisualStyleBackColor = True
        '
        'BtnAddProfiles
        '
        Me.BtnAddProfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddProfiles.Image = My.Resources.Resources.Profile_Add
        Me.BtnAddProfiles.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAddProfiles.Location = New System.Drawing.Point(415, 6)
        Me.BtnAddProfiles.Name = "BtnAddProfiles"
        Me.BtnAddProfiles.Size = New System.Drawing.Size(98, 25)
        Me.BtnAddProfiles.TabIndex = 16
        Me.BtnAddProfiles.Text = "New profile"
        Me.BtnAddProfiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BtnAddProfiles, "Create a new profile")
        Me.BtnAddProfiles.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(65, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Profils :"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.Button_Open_DLC_Folder)
        Me.GroupControl9.Controls.Add(Me.PictureBox_DLC_Folder)
        Me.GroupControl9.Controls.Add(Me.Label79)
        Me.GroupControl9.Controls.Add(Me.TextBox_DLC_Folder)
        Me.GroupControl9.Controls.Add(Me.PictureBox_PES_EXE)
        Me.GroupControl9.Controls.Add(Me.Button_Open_OF)
        Me.GroupControl9.Controls.Add(Me.Button_Open_PES_Folder)
        Me.GroupControl9.Controls.Add(Me.CheckBox_AutoLoad_PES_EXE)
        Me.GroupControl9.Controls.Add(Me.Button_Open_PES_EXE)
        Me.GroupControl9.Controls.Add(Me.PictureBox_PES_Folder)
        Me.GroupControl9.Controls.Add(Me.PictureBox_OF)
        Me.GroupControl9.Controls.Add(Me.CheckBox_AutoLoad_OF)
        Me.GroupControl9.Controls.Add(Me.Label24)
        Me.GroupControl9.Controls.Add(Me.Label3)
        Me.GroupControl9.Controls.Add(Me.TextBoxPathOF1)
        Me.GroupControl9.Controls.Add(Me.TextBox_Path_PES_Exe)
        Me.GroupControl9.Controls.Add(Me.Label5)
        Me.GroupControl9.Controls.Add(Me.TextBox_PES_Folder)
        Me.GroupControl9.Location = New System.Drawing.Point(6, 89)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(800, 134)
        Me.GroupControl9.TabIndex = 83
        Me.GroupControl9.Text = "OF AND DATABASE MODE"
        '
        'Button_Open_DLC_Folder
        '
        Me.Button_Open_DLC_Folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_DLC_Folder.Image = CType(resources.GetObject("Button_Open_DLC_Folder.Image"), System.Drawing.Image)
        Me.Button_Open_DLC_Folder.Location = New System.Drawing.Point(749, 100)
        Me.Button_Open_DLC_Folder.Name = "Button_Open_DLC_Folder"
        Me.Button_Open_DLC_Folder.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_DLC_Folder.TabIndex = 45
        Me.Button_Open_DLC_Folder.UseVisualStyleBackColor = True
        '
        'PictureBox_DLC_Folder
        '
        Me.PictureBox_DLC_Folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_DLC_Folder.Location = New System.Drawing.Point(718, 100)
        Me.PictureBox_DLC_Folder.Name = "PictureBox_DLC_Folder"
        Me.PictureBox_DLC_Folder.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_DLC_Folder.TabIndex = 47
        Me.PictureBox_DLC_Folder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_DLC_Folder, "Show if file exists !")
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(5, 106)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(60, 13)
        Me.Label79.TabIndex = 46
        Me.Label79.Text = "DLC Folder"
        '
        'TextBox_DLC_Folder
        '
        Me.TextBox_DLC_Folder.BackColor = System.Drawing.Color.White
        Me.TextBox_DLC_Folder.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DLC_Folder.Location = New System.Drawing.Point(111, 103)
        Me.TextBox_DLC_Folder.Name = "TextBox_DLC_Folder"
        Me.TextBox_DLC_Folder.ReadOnly = True
        Me.TextBox_DLC_Folder.Size = New System.Drawing.Size(601, 21)
        Me.TextBox_DLC_Folder.TabIndex = 44
        '
        'PictureBox_PES_EXE
        '
        Me.PictureBox_PES_EXE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_PES_EXE.Location = New System.Drawing.Point(718, 73)
        Me.PictureBox_PES_EXE.Name = "PictureBox_PES_EXE"
        Me.PictureBox_PES_EXE.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_PES_EXE.TabIndex = 42
        Me.PictureBox_PES_EXE.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_PES_EXE, "Show if file exists !")
        '
        'Button_Open_OF
        '
        Me.Button_Open_OF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_OF.Image = CType(resources.GetObject("Button_Open_OF.Image"), System.Drawing.Image)
        Me.Button_Open_OF.Location = New System.Drawing.Point(749, 21)
        Me.Button_Open_OF.Name = "Button_Open_OF"
        Me.Button_Open_OF.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_OF.TabIndex = 1
        Me.Button_Open_OF.UseVisualStyleBackColor = True
        '
        'Button_Open_PES_Folder
        '
        Me.Button_Open_PES_Folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_PES_Folder.Image = CType(resources.GetObject("Button_Open_PES_Folder.Image"), System.Drawing.Image)
        Me.Button_Open_PES_Folder.Location = New System.Drawing.Point(749, 47)
        Me.Button_Open_PES_Folder.Name = "Button_Open_PES_Folder"
        Me.Button_Open_PES_Folder.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_PES_Folder.TabIndex = 7
        Me.Button_Open_PES_Folder.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_PES_EXE
        '
        Me.CheckBox_AutoLoad_PES_EXE.AutoSize = True
        Me.CheckBox_AutoLoad_PES_EXE.Location = New System.Drawing.Point(780, 79)
        Me.CheckBox_AutoLoad_PES_EXE.Name = "CheckBox_AutoLoad_PES_EXE"
        Me.CheckBox_AutoLoad_PES_EXE.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_PES_EXE.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_PES_EXE, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBox_AutoLoad_PES_EXE.UseVisualStyleBackColor = True
        '
        'Button_Open_PES_EXE
        '
        Me.Button_Open_PES_EXE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_PES_EXE.Image = CType(resources.GetObject("Button_Open_PES_EXE.Image"), System.Drawing.Image)
        Me.Button_Open_PES_EXE.Location = New System.Drawing.Point(749, 73)
        Me.Button_Open_PES_EXE.Name = "Button_Open_PES_EXE"
        Me.Button_Open_PES_EXE.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_PES_EXE.TabIndex = 10
        Me.Button_Open_PES_EXE.UseVisualStyleBackColor = True
        '
        'PictureBox_PES_Folder
        '
        Me.PictureBox_PES_Folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_PES_Folder.Location = New System.Drawing.Point(718, 47)
        Me.PictureBox_PES_Folder.Name = "PictureBox_PES_Folder"
        Me.PictureBox_PES_Folder.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_PES_Folder.TabIndex = 40
        Me.PictureBox_PES_Folder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_PES_Folder, "Show if file exists !")
        '
        'PictureBox_OF
        '
        Me.PictureBox_OF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_OF.Location = New System.Drawing.Point(718, 21)
        Me.PictureBox_OF.Name = "PictureBox_OF"
        Me.PictureBox_OF.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_OF.TabIndex = 2
        Me.PictureBox_OF.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_OF, "Show if file exists !")
        '
        'CheckBox_AutoLoad_OF
        '
        Me.CheckBox_AutoLoad_OF.AutoSize = True
        Me.CheckBox_AutoLoad_OF.Location = New System.Drawing.Point(780, 27)
        Me.CheckBox_AutoLoad_OF.Name = "CheckBox_AutoLoad_OF"
        Me.CheckBox_AutoLoad_OF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_OF.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_OF, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBox_AutoLoad_OF.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(5, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "PES2013 exe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Option File"
        '
        'TextBoxPathOF1
        '
        Me.TextBoxPathOF1.BackColor = System.Drawing.Color.White
        Me.TextBoxPathOF1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPathOF1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPathOF1.Location = New System.Drawing.Point(111, 24)
        Me.TextBoxPathOF1.Name = "TextBoxPathOF1"
        Me.TextBoxPathOF1.ReadOnly = True
        Me.TextBoxPathOF1.Size = New System.Drawing.Size(601, 21)
        Me.TextBoxPathOF1.TabIndex = 0
        '
        'TextBox_Path_PES_Exe
        '
        Me.TextBox_Path_PES_Exe.BackColor = System.Drawing.Color.White
        Me.TextBox_Path_PES_Exe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Path_PES_Exe.Location = New System.Drawing.Point(111, 76)
        Me.TextBox_Path_PES_Exe.Name = "TextBox_Path_PES_Exe"
        Me.TextBox_Path_PES_Exe.ReadOnly = True
        Me.TextBox_Path_PES_Exe.Size = New System.Drawing.Size(601, 21)
        Me.TextBox_Path_PES_Exe.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "PES2013 Folder"
        '
        'TextBox_PES_Folder
        '
        Me.TextBox_PES_Folder.BackColor = System.Drawing.Color.White
        Me.TextBox_PES_Folder.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PES_Folder.Location = New System.Drawing.Point(111, 50)
        Me.TextBox_PES_Folder.Name = "TextBox_PES_Folder"
        Me.TextBox_PES_Folder.ReadOnly = True
        Me.TextBox_PES_Folder.Size = New System.Drawing.Size(601, 21)
        Me.TextBox_PES_Folder.TabIndex = 6
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.ListViewBackup)
        Me.TabPage3.Controls.Add(Me.ComboBoxProfilesBackup)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.BtnDelBackup)
        Me.TabPage3.Controls.Add(Me.BtnCreateBackup)
        Me.TabPage3.ImageIndex = 0
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(815, 621)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Backups"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.backup2
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un13)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un12)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un9)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un1)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un6)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un7)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapUni)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapBalls)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapBoots)
        Me.GroupBox3.Controls.Add(Me.CheckBoxAll)
        Me.GroupBox3.Controls.Add(Me.CheckBoxbackup_OF)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un4)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapStadiums)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un10)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMapFaces)
        Me.GroupBox3.Controls.Add(Me.CheckBox_backup_un11)
        Me.GroupBox3.Location = New System.Drawing.Point(556, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(247, 412)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select files to Save"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(6, 65)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(175, 17)
        Me.CheckBox3.TabIndex = 20
        Me.CheckBox3.Text = "Unnamed_23 (Teams Location)"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un13
        '
        Me.CheckBox_backup_un13.AutoSize = True
        Me.CheckBox_backup_un13.Enabled = False
        Me.CheckBox_backup_un13.Location = New System.Drawing.Point(6, 249)
        Me.CheckBox_backup_un13.Name = "CheckBox_backup_un13"
        Me.CheckBox_backup_un13.Size = New System.Drawing.Size(147, 17)
        Me.CheckBox_backup_un13.TabIndex = 19
        Me.CheckBox_backup_un13.Text = "Unnamed_34 (Kits Datas)"
        Me.CheckBox_backup_un13.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un12
        '
        Me.CheckBox_backup_un12.AutoSize = True
        Me.CheckBox_backup_un12.Location = New System.Drawing.Point(6, 226)
        Me.CheckBox_backup_un12.Name = "CheckBox_backup_un12"
        Me.CheckBox_backup_un12.Size = New System.Drawing.Size(140, 17)
        Me.CheckBox_backup_un12.TabIndex = 18
        Me.CheckBox_backup_un12.Text = "Unnamed_33 (Leagues)"
        Me.CheckBox_backup_un12.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un9
        '
        Me.CheckBox_backup_un9.AutoSize = True
        Me.CheckBox_backup_un9.Location = New System.Drawing.Point(6, 157)
        Me.CheckBox_backup_un9.Name = "CheckBox_backup_un9"
        Me.CheckBox_backup_un9.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox_backup_un9.TabIndex = 17
        Me.CheckBox_backup_un9.Text = "Unnamed_28 (Boots Names)"
        Me.CheckBox_backup_un9.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un1
        '
        Me.CheckBox_backup_un1.AutoSize = True
        Me.CheckBox_backup_un1.Location = New System.Drawing.Point(6, 42)
        Me.CheckBox_backup_un1.Name = "CheckBox_backup_un1"
        Me.CheckBox_backup_un1.Size = New System.Drawing.Size(174, 17)
        Me.CheckBox_backup_un1.TabIndex = 14
        Me.CheckBox_backup_un1.Text = "Unnamed_22.bin (Balls Names)"
        Me.CheckBox_backup_un1.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un6
        '
        Me.CheckBox_backup_un6.AutoSize = True
        Me.CheckBox_backup_un6.Location = New System.Drawing.Point(6, 111)
        Me.CheckBox_backup_un6.Name = "CheckBox_backup_un6"
        Me.CheckBox_backup_un6.Size = New System.Drawing.Size(188, 17)
        Me.CheckBox_backup_un6.TabIndex = 15
        Me.CheckBox_backup_un6.Text = "Unnamed_xx (Numbers of Players)"
        Me.CheckBox_backup_un6.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un7
        '
        Me.CheckBox_backup_un7.AutoSize = True
        Me.CheckBox_backup_un7.Location = New System.Drawing.Point(6, 134)
        Me.CheckBox_backup_un7.Name = "CheckBox_backup_un7"
        Me.CheckBox_backup_un7.Size = New System.Drawing.Size(188, 17)
        Me.CheckBox_backup_un7.TabIndex = 16
        Me.CheckBox_backup_un7.Text = "Unnamed_xx (Locked ML Players)"
        Me.CheckBox_backup_un7.UseVisualStyleBackColor = True
        '
        'CheckBoxMapUni
        '
        Me.CheckBoxMapUni.AutoSize = True
        Me.CheckBoxMapUni.Location = New System.Drawing.Point(6, 364)
        Me.CheckBoxMapUni.Name = "CheckBoxMapUni"
        Me.CheckBoxMapUni.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxMapUni.TabIndex = 13
        Me.CheckBoxMapUni.Text = "Uni map.txt"
        Me.CheckBoxMapUni.UseVisualStyleBackColor = True
        '
        'CheckBoxMapBalls
        '
        Me.CheckBoxMapBalls.AutoSize = True
        Me.CheckBoxMapBalls.Enabled = False
        Me.CheckBoxMapBalls.Location = New System.Drawing.Point(6, 318)
        Me.CheckBoxMapBalls.Name = "CheckBoxMapBalls"
        Me.CheckBoxMapBalls.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxMapBalls.TabIndex = 12
        Me.CheckBoxMapBalls.Text = "Balls map.txt"
        Me.CheckBoxMapBalls.UseVisualStyleBackColor = True
        '
        'CheckBoxMapBoots
        '
        Me.CheckBoxMapBoots.AutoSize = True
        Me.CheckBoxMapBoots.Enabled = False
        Me.CheckBoxMapBoots.Location = New System.Drawing.Point(6, 295)
        Me.CheckBoxMapBoots.Name = "CheckBoxMapBoots"
        Me.CheckBoxMapBoots.Size = New System.Drawing.Size(93, 17)
        Me.CheckBoxMapBoots.TabIndex = 11
        Me.CheckBoxMapBoots.Text = "Boots  map.txt"
        Me.CheckBoxMapBoots.UseVisualStyleBackColor = True
        '
        'CheckBoxAll
        '
        Me.CheckBoxAll.AutoSize = True
        Me.CheckBoxAll.Enabled = False
        Me.CheckBoxAll.Location = New System.Drawing.Point(6, 387)
        Me.CheckBoxAll.Name = "CheckBoxAll"
        Me.CheckBoxAll.Size = New System.Drawing.Size(71, 17)
        Me.CheckBoxAll.TabIndex = 10
        Me.CheckBoxAll.Text = "Check All"
        Me.CheckBoxAll.UseVisualStyleBackColor = True
        '
        'CheckBoxbackup_OF
        '
        Me.CheckBoxbackup_OF.AutoSize = True
        Me.CheckBoxbackup_OF.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxbackup_OF.Name = "CheckBoxbackup_OF"
        Me.CheckBoxbackup_OF.Size = New System.Drawing.Size(127, 17)
        Me.CheckBoxbackup_OF.TabIndex = 4
        Me.CheckBoxbackup_OF.Text = "Option File (EDIT.bin)"
        Me.CheckBoxbackup_OF.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un4
        '
        Me.CheckBox_backup_un4.AutoSize = True
        Me.CheckBox_backup_un4.Enabled = False
        Me.CheckBox_backup_un4.Location = New System.Drawing.Point(6, 88)
        Me.CheckBox_backup_un4.Name = "CheckBox_backup_un4"
        Me.CheckBox_backup_un4.Size = New System.Drawing.Size(181, 17)
        Me.CheckBox_backup_un4.TabIndex = 5
        Me.CheckBox_backup_un4.Text = "Unnamed_26.bin (Players Datas)"
        Me.CheckBox_backup_un4.UseVisualStyleBackColor = True
        '
        'CheckBoxMapStadiums
        '
        Me.CheckBoxMapStadiums.AutoSize = True
        Me.CheckBoxMapStadiums.Enabled = False
        Me.CheckBoxMapStadiums.Location = New System.Drawing.Point(6, 341)
        Me.CheckBoxMapStadiums.Name = "CheckBoxMapStadiums"
        Me.CheckBoxMapStadiums.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxMapStadiums.TabIndex = 9
        Me.CheckBoxMapStadiums.Text = "Stadiums map.txt"
        Me.CheckBoxMapStadiums.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un10
        '
        Me.CheckBox_backup_un10.AutoSize = True
        Me.CheckBox_backup_un10.Enabled = False
        Me.CheckBox_backup_un10.Location = New System.Drawing.Point(6, 180)
        Me.CheckBox_backup_un10.Name = "CheckBox_backup_un10"
        Me.CheckBox_backup_un10.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox_backup_un10.TabIndex = 6
        Me.CheckBox_backup_un10.Text = "Unnamed_31 (Formations)"
        Me.CheckBox_backup_un10.UseVisualStyleBackColor = True
        '
        'CheckBoxMapFaces
        '
        Me.CheckBoxMapFaces.AutoSize = True
        Me.CheckBoxMapFaces.Enabled = False
        Me.CheckBoxMapFaces.Location = New System.Drawing.Point(6, 272)
        Me.CheckBoxMapFaces.Name = "CheckBoxMapFaces"
        Me.CheckBoxMapFaces.Size = New System.Drawing.Size(92, 17)
        Me.CheckBoxMapFaces.TabIndex = 8
        Me.CheckBoxMapFaces.Text = "Faces map.txt"
        Me.CheckBoxMapFaces.UseVisualStyleBackColor = True
        '
        'CheckBox_backup_un11
        '
        Me.CheckBox_backup_un11.AutoSize = True
        Me.CheckBox_backup_un11.Location = New System.Drawing.Point(6, 203)
        Me.CheckBox_backup_un11.Name = "CheckBox_backup_un11"
        Me.CheckBox_backup_un11.Size = New System.Drawing.Size(157, 17)
        Me.CheckBox_backup_un11.TabIndex = 7
        Me.CheckBox_backup_un11.Text = "Unnamed_32 (Teams Data)"
        Me.CheckBox_backup_un11.UseVisualStyleBackColor = True
        '
        'ListViewBackup
        '
        Me.ListViewBackup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SaveName, Me.Profile, Me.SaveDate})
        Me.ListViewBackup.FullRowSelect = True
        Me.ListViewBackup.Location = New System.Drawing.Point(9, 76)
        Me.ListViewBackup.Name = "ListViewBackup"
        Me.ListViewBackup.Size = New System.Drawing.Size(541, 173)
        Me.ListViewBackup.TabIndex = 17
        Me.ListViewBackup.UseCompatibleStateImageBehavior = False
        Me.ListViewBackup.View = System.Windows.Forms.View.Details
        '
        'SaveName
        '
        Me.SaveName.Text = "Save Name"
        Me.SaveName.Width = 139
        '
        'Profile
        '
        Me.Profile.Text = "Profile"
        Me.Profile.Width = 132
        '
        'SaveDate
        '
        Me.SaveDate.Text = "Date"
        Me.SaveDate.Width = 119
        '
        'ComboBoxProfilesBackup
        '
        Me.ComboBoxProfilesBackup.FormattingEnabled = True
        Me.ComboBoxProfilesBackup.Location = New System.Drawing.Point(146, 12)
        Me.ComboBoxProfilesBackup.Name = "ComboBoxProfilesBackup"
        Me.ComboBoxProfilesBackup.Size = New System.Drawing.Size(268, 21)
        Me.ComboBoxProfilesBackup.TabIndex = 16
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.ListViewBackupContent)
        Me.GroupBox2.Controls.Add(Me.BtnRestoreBackup)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 255)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(541, 263)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Backup Content"
        '
        'ListViewBackupContent
        '
        Me.ListViewBackupContent.CheckBoxes = True
        Me.ListViewBackupContent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FileName, Me.Repertoire, Me.ColumnHeader1})
        Me.ListViewBackupContent.Location = New System.Drawing.Point(3, 23)
        Me.ListViewBackupContent.Name = "ListViewBackupContent"
        Me.ListViewBackupContent.Size = New System.Drawing.Size(529, 199)
        Me.ListViewBackupContent.TabIndex = 0
        Me.ListViewBackupContent.UseCompatibleStateImageBehavior = False
        Me.ListViewBackupContent.View = System.Windows.Forms.View.Details
        '
        'FileName
        '
        Me.FileName.Text = "File Name"
        Me.FileName.Width = 138
        '
        'Repertoire
        '
        Me.Repertoire.Text = "Répertoire"
        Me.Repertoire.Width = 251
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 121
        '
        'BtnRestoreBackup
        '
        Me.BtnRestoreBackup.Location = New System.Drawing.Point(402, 228)
        Me.BtnRestoreBackup.Name = "BtnRestoreBackup"
        Me.BtnRestoreBackup.Size = New System.Drawing.Size(130, 28)
        Me.BtnRestoreBackup.TabIndex = 2
        Me.BtnRestoreBackup.Text = "Restore backup"
        Me.ToolTip1.SetToolTip(Me.BtnRestoreBackup, "Don't forget to check the files that you want to restore !")
        Me.BtnRestoreBackup.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(65, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Select Profile :"
        '
        'BtnDelBackup
        '
        Me.BtnDelBackup.Location = New System.Drawing.Point(282, 39)
        Me.BtnDelBackup.Name = "BtnDelBackup"
        Me.BtnDelBackup.Size = New System.Drawing.Size(130, 28)
        Me.BtnDelBackup.TabIndex = 3
        Me.BtnDelBackup.Text = "Delete backup"
        Me.BtnDelBackup.UseVisualStyleBackColor = True
        '
        'BtnCreateBackup
        '
        Me.BtnCreateBackup.Location = New System.Drawing.Point(146, 39)
        Me.BtnCreateBackup.Name = "BtnCreateBackup"
        Me.BtnCreateBackup.Size = New System.Drawing.Size(130, 28)
        Me.BtnCreateBackup.TabIndex = 1
        Me.BtnCreateBackup.Text = "Create New backup"
        Me.BtnCreateBackup.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.ImageIndex = 2
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(815, 621)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Languages"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox20.Controls.Add(Me.Button4)
        Me.GroupBox20.Controls.Add(Me.Label31)
        Me.GroupBox20.Controls.Add(Me.ComboBox_OF2_Language)
        Me.GroupBox20.Location = New System.Drawing.Point(373, 298)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(302, 83)
        Me.GroupBox20.TabIndex = 23
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "OF2 Language"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = My.Resources.Resources.Save2
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(166, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 23)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(111, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Select OF2 Language"
        '
        'ComboBox_OF2_Language
        '
        Me.ComboBox_OF2_Language.FormattingEnabled = True
        Me.ComboBox_OF2_Language.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish", "Unknown"})
        Me.ComboBox_OF2_Language.Location = New System.Drawing.Point(117, 22)
        Me.ComboBox_OF2_Language.Name = "ComboBox_OF2_Language"
        Me.ComboBox_OF2_Language.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox_OF2_Language.TabIndex = 0
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox17.Controls.Add(Me.Button3)
        Me.GroupBox17.Controls.Add(Me.Label29)
        Me.GroupBox17.Controls.Add(Me.ComboBox_DB_Language)
        Me.GroupBox17.Location = New System.Drawing.Point(65, 387)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(302, 83)
        Me.GroupBox17.TabIndex = 22
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "DB Language"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = My.Resources.Resources.Save2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(166, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Select DB Language"
        '
        'ComboBox_DB_Language
        '
        Me.ComboBox_DB_Language.FormattingEnabled = True
        Me.ComboBox_DB_Language.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish", "Unknown"})
        Me.ComboBox_DB_Language.Location = New System.Drawing.Point(117, 22)
        Me.ComboBox_DB_Language.Name = "ComboBox_DB_Language"
        Me.ComboBox_DB_Language.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox_DB_Language.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox16.Controls.Add(Me.Button2)
        Me.GroupBox16.Controls.Add(Me.Label28)
        Me.GroupBox16.Controls.Add(Me.ComboBox_OF_Language)
        Me.GroupBox16.Location = New System.Drawing.Point(65, 298)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(302, 83)
        Me.GroupBox16.TabIndex = 21
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "OF Language"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.Save2
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(166, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Select OF Language"
        '
        'ComboBox_OF_Language
        '
        Me.ComboBox_OF_Language.FormattingEnabled = True
        Me.ComboBox_OF_Language.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "USA", "Polish", "Portugues", "Mexican", "Russian", "Greek", "Swedish", "Dutch", "Brasilian", "Turkish", "Unknown"})
        Me.ComboBox_OF_Language.Location = New System.Drawing.Point(117, 22)
        Me.ComboBox_OF_Language.Name = "ComboBox_OF_Language"
        Me.ComboBox_OF_Language.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox_OF_Language.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.langue
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.TextBoxCommentaire)
        Me.GroupBox5.Controls.Add(Me.BtnSaveLanguage)
        Me.GroupBox5.Controls.Add(Me.ListViewLanguage)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(65, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(740, 286)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Editor Language"
        '
        'TextBoxCommentaire
        '
        Me.TextBoxCommentaire.Location = New System.Drawing.Point(6, 197)
        Me.TextBoxCommentaire.Multiline = True
        Me.TextBoxCommentaire.Name = "TextBoxCommentaire"
        Me.TextBoxCommentaire.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxCommentaire.Size = New System.Drawing.Size(582, 79)
        Me.TextBoxCommentaire.TabIndex = 1
        '
        'BtnSaveLanguage
        '
        Me.BtnSaveLanguage.Enabled = False
        Me.BtnSaveLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveLanguage.Image = My.Resources.Resources.Save2
        Me.BtnSaveLanguage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveLanguage.Location = New System.Drawing.Point(594, 19)
        Me.BtnSaveLanguage.Name = "BtnSaveLanguage"
        Me.BtnSaveLanguage.Size = New System.Drawing.Size(140, 23)
        Me.BtnSaveLanguage.TabIndex = 20
        Me.BtnSaveLanguage.Text = "Save"
        Me.BtnSaveLanguage.UseVisualStyleBackColor = True
        '
        'ListViewLanguage
        '
        Me.ListViewLanguage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Flag, Me.Language, Me.Version, Me.Auteur, Me.Fichier})
        Me.ListViewLanguage.FullRowSelect = True
        Me.ListViewLanguage.GridLines = True
        Me.ListViewLanguage.Location = New System.Drawing.Point(6, 19)
        Me.ListViewLanguage.Name = "ListViewLanguage"
        Me.ListViewLanguage.Size = New System.Drawing.Size(582, 172)
        Me.ListViewLanguage.SmallImageList = Me.ImageListLanguage
        Me.ListViewLanguage.TabIndex = 0
        Me.ListViewLanguage.UseCompatibleStateImageBehavior = False
        Me.ListViewLanguage.View = System.Windows.Forms.View.Details
        '
        'Flag
        '
        Me.Flag.Text = ""
        Me.Flag.Width = 30
        '
        'Language
        '
        Me.Language.Text = "Langues"
        Me.Language.Width = 112
        '
        'Version
        '
        Me.Version.Text = "Version"
        Me.Version.Width = 53
        '
        'Auteur
        '
        Me.Auteur.Text = "Auteur"
        Me.Auteur.Width = 191
        '
        'Fichier
        '
        Me.Fichier.Text = "Fichier"
        Me.Fichier.Width = 168
        '
        'ImageListLanguage
        '
        Me.ImageListLanguage.ImageStream = CType(resources.GetObject("ImageListLanguage.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLanguage.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListLanguage.Images.SetKeyName(0, "France.png")
        Me.ImageListLanguage.Images.SetKeyName(1, "United_Kingdom.png")
        Me.ImageListLanguage.Images.SetKeyName(2, "Germany.png")
        Me.ImageListLanguage.Images.SetKeyName(3, "Bosnian.png")
        Me.ImageListLanguage.Images.SetKeyName(4, "bulgarian.png")
        Me.ImageListLanguage.Images.SetKeyName(5, "spanish.png")
        Me.ImageListLanguage.Images.SetKeyName(6, "croatian.png")
        Me.ImageListLanguage.Images.SetKeyName(7, "dutch.png")
        Me.ImageListLanguage.Images.SetKeyName(8, "Italian.png")
        Me.ImageListLanguage.Images.SetKeyName(9, "portuguese.png")
        Me.ImageListLanguage.Images.SetKeyName(10, "polish.png")
        Me.ImageListLanguage.Images.SetKeyName(11, "Romanian.png")
        Me.ImageListLanguage.Images.SetKeyName(12, "serbian.png")
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupControl10)
        Me.TabPage1.Controls.Add(Me.GroupControl7)
        Me.TabPage1.Controls.Add(Me.GroupControl6)
        Me.TabPage1.Controls.Add(Me.GroupControl5)
        Me.TabPage1.Controls.Add(Me.GroupControl4)
        Me.TabPage1.Controls.Add(Me.GroupControl3)
        Me.TabPage1.Controls.Add(Me.GroupControl2)
        Me.TabPage1.Controls.Add(Me.GroupControl1)
        Me.TabPage1.Controls.Add(Me.Button_Save_Preferences)
        Me.TabPage1.ImageIndex = 3
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(815, 621)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Preferences"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.ComboBox_Callnames)
        Me.GroupControl10.Location = New System.Drawing.Point(288, 265)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(279, 57)
        Me.GroupControl10.TabIndex = 29
        Me.GroupControl10.Text = "Callnames Country"
        '
        'ComboBox_Callnames
        '
        Me.ComboBox_Callnames.FormattingEnabled = True
        Me.ComboBox_Callnames.Items.AddRange(New Object() {"Brasilian", "English", "French", "German", "Greek", "Italian", "Japanese", "Mexican", "Portuguese", "Spanish", ""})
        Me.ComboBox_Callnames.Location = New System.Drawing.Point(5, 24)
        Me.ComboBox_Callnames.Name = "ComboBox_Callnames"
        Me.ComboBox_Callnames.Size = New System.Drawing.Size(269, 21)
        Me.ComboBox_Callnames.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Physique)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Appearance)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Basic_Settings)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Positions)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Player_Name)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Accessories)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Motions)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Abilities)
        Me.GroupControl7.Controls.Add(Me.CheckBox_Import_Player_Index)
        Me.GroupControl7.Location = New System.Drawing.Point(6, 307)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(276, 234)
        Me.GroupControl7.TabIndex = 28
        Me.GroupControl7.Text = "Import/Paste players datas Options"
        '
        'CheckBox_Import_Physique
        '
        Me.CheckBox_Import_Physique.AutoSize = True
        Me.CheckBox_Import_Physique.Checked = True
        Me.CheckBox_Import_Physique.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Physique.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Physique.Location = New System.Drawing.Point(5, 162)
        Me.CheckBox_Import_Physique.Name = "CheckBox_Import_Physique"
        Me.CheckBox_Import_Physique.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox_Import_Physique.TabIndex = 100
        Me.CheckBox_Import_Physique.Text = "Physique"
        Me.CheckBox_Import_Physique.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Appearance
        '
        Me.CheckBox_Import_Appearance.AutoSize = True
        Me.CheckBox_Import_Appearance.Checked = True
        Me.CheckBox_Import_Appearance.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Appearance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Appearance.Location = New System.Drawing.Point(5, 139)
        Me.CheckBox_Import_Appearance.Name = "CheckBox_Import_Appearance"
        Me.CheckBox_Import_Appearance.Size = New System.Drawing.Size(160, 17)
        Me.CheckBox_Import_Appearance.TabIndex = 99
        Me.CheckBox_Import_Appearance.Text = "Appearance (Face and Hair)"
        Me.CheckBox_Import_Appearance.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Basic_Settings
        '
        Me.CheckBox_Import_Basic_Settings.AutoSize = True
        Me.CheckBox_Import_Basic_Settings.Checked = True
        Me.CheckBox_Import_Basic_Settings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Basic_Settings.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Basic_Settings.Location = New System.Drawing.Point(6, 47)
        Me.CheckBox_Import_Basic_Settings.Name = "CheckBox_Import_Basic_Settings"
        Me.CheckBox_Import_Basic_Settings.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox_Import_Basic_Settings.TabIndex = 92
    End Sub

End Class
