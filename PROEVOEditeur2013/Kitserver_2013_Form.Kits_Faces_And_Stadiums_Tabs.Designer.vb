Partial Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBoxStadium
        '
        Me.TextBoxStadium.Name = "TextBoxStadium"
        Me.TextBoxStadium.ReadOnly = True
        Me.TextBoxStadium.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxStadium.TabIndex = 28
        '
        'TextBoxTime
        '
        Me.TextBoxTime.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxTime.Location = New System.Drawing.Point(113, 479)
        Me.TextBoxTime.Name = "TextBoxTime"
        Me.TextBoxTime.ReadOnly = True
        Me.TextBoxTime.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxTime.TabIndex = 27
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label440.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label440.Location = New System.Drawing.Point(6, 457)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(87, 13)
        Me.Label440.TabIndex = 26
        Me.Label440.Text = "stadium.dll :"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label441.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label441.Location = New System.Drawing.Point(6, 484)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(64, 13)
        Me.Label441.TabIndex = 25
        Me.Label441.Text = "time.dll :"
        '
        'TextBoxCamera
        '
        Me.TextBoxCamera.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxCamera.Location = New System.Drawing.Point(113, 182)
        Me.TextBoxCamera.Name = "TextBoxCamera"
        Me.TextBoxCamera.ReadOnly = True
        Me.TextBoxCamera.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxCamera.TabIndex = 24
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label442.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label442.Location = New System.Drawing.Point(6, 187)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(84, 13)
        Me.Label442.TabIndex = 23
        Me.Label442.Text = "camera.dll :"
        '
        'TextBoxrwdata
        '
        Me.TextBoxrwdata.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxrwdata.Location = New System.Drawing.Point(113, 344)
        Me.TextBoxrwdata.Name = "TextBoxrwdata"
        Me.TextBoxrwdata.ReadOnly = True
        Me.TextBoxrwdata.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxrwdata.TabIndex = 22
        '
        'TextBoxsched
        '
        Me.TextBoxsched.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxsched.Location = New System.Drawing.Point(113, 371)
        Me.TextBoxsched.Name = "TextBoxsched"
        Me.TextBoxsched.ReadOnly = True
        Me.TextBoxsched.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxsched.TabIndex = 21
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label436.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label436.Location = New System.Drawing.Point(6, 349)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(80, 13)
        Me.Label436.TabIndex = 20
        Me.Label436.Text = "rwdata.dll :"
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label435.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label435.Location = New System.Drawing.Point(6, 376)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(73, 13)
        Me.Label435.TabIndex = 19
        Me.Label435.Text = "sched.dll :"
        '
        'TextBoxfserv
        '
        Me.TextBoxfserv.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxfserv.Location = New System.Drawing.Point(113, 209)
        Me.TextBoxfserv.Name = "TextBoxfserv"
        Me.TextBoxfserv.ReadOnly = True
        Me.TextBoxfserv.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxfserv.TabIndex = 18
        '
        'TextBoxafs2fs
        '
        Me.TextBoxafs2fs.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxafs2fs.Location = New System.Drawing.Point(113, 74)
        Me.TextBoxafs2fs.Name = "TextBoxafs2fs"
        Me.TextBoxafs2fs.ReadOnly = True
        Me.TextBoxafs2fs.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxafs2fs.TabIndex = 17
        '
        'TextBoxlodmixer
        '
        Me.TextBoxlodmixer.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxlodmixer.Location = New System.Drawing.Point(113, 317)
        Me.TextBoxlodmixer.Name = "TextBoxlodmixer"
        Me.TextBoxlodmixer.ReadOnly = True
        Me.TextBoxlodmixer.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxlodmixer.TabIndex = 16
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label434.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label434.Location = New System.Drawing.Point(6, 214)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(69, 13)
        Me.Label434.TabIndex = 15
        Me.Label434.Text = "fserv.dll :"
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label433.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label433.Location = New System.Drawing.Point(6, 79)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(75, 13)
        Me.Label433.TabIndex = 14
        Me.Label433.Text = "afs2fs.dll :"
        '
        'TextBoxkserv
        '
        Me.TextBoxkserv.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxkserv.Location = New System.Drawing.Point(113, 263)
        Me.TextBoxkserv.Name = "TextBoxkserv"
        Me.TextBoxkserv.ReadOnly = True
        Me.TextBoxkserv.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxkserv.TabIndex = 13
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label432.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label432.Location = New System.Drawing.Point(6, 322)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(93, 13)
        Me.Label432.TabIndex = 2
        Me.Label432.Text = "lodmixer.dll :"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label430.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label430.Location = New System.Drawing.Point(6, 21)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(101, 13)
        Me.Label430.TabIndex = 1
        Me.Label430.Text = "manager.exe :"
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label400.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label400.Location = New System.Drawing.Point(6, 268)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(72, 13)
        Me.Label400.TabIndex = 0
        Me.Label400.Text = "kserv.dll :"
        '
        'TextBoxSetupVer
        '
        Me.TextBoxSetupVer.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBoxSetupVer.Location = New System.Drawing.Point(113, 18)
        Me.TextBoxSetupVer.Name = "TextBoxSetupVer"
        Me.TextBoxSetupVer.ReadOnly = True
        Me.TextBoxSetupVer.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxSetupVer.TabIndex = 12
        '
        'BtnInstallKitserver
        '
        Me.BtnInstallKitserver.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnInstallKitserver.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnInstallKitserver.Location = New System.Drawing.Point(6, 7)
        Me.BtnInstallKitserver.Name = "BtnInstallKitserver"
        Me.BtnInstallKitserver.Size = New System.Drawing.Size(134, 38)
        Me.BtnInstallKitserver.TabIndex = 8
        Me.BtnInstallKitserver.Text = "Install Kitserver"
        Me.BtnInstallKitserver.UseVisualStyleBackColor = True
        '
        'BtnConfigEXE
        '
        Me.BtnConfigEXE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnConfigEXE.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnConfigEXE.Location = New System.Drawing.Point(6, 51)
        Me.BtnConfigEXE.Name = "BtnConfigEXE"
        Me.BtnConfigEXE.Size = New System.Drawing.Size(134, 38)
        Me.BtnConfigEXE.TabIndex = 9
        Me.BtnConfigEXE.Text = "Config.exe"
        Me.BtnConfigEXE.UseVisualStyleBackColor = True
        '
        'TabPage38
        '
        Me.TabPage38.ImageIndex = 27
        Me.TabPage38.Location = New System.Drawing.Point(4, 27)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(968, 668)
        Me.TabPage38.TabIndex = 4
        Me.TabPage38.Text = "Kits"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'TabPage44
        '
        Me.TabPage44.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage44.Controls.Add(Me.GroupBox116)
        Me.TabPage44.Controls.Add(Me.GroupBox119)
        Me.TabPage44.Controls.Add(Me.GroupBox114)
        Me.TabPage44.ImageIndex = 3
        Me.TabPage44.Location = New System.Drawing.Point(4, 27)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(968, 668)
        Me.TabPage44.TabIndex = 1
        Me.TabPage44.Text = "Faces|Hairs|Boots"
        Me.TabPage44.UseVisualStyleBackColor = True
        '
        'GroupBox116
        '
        Me.GroupBox116.Controls.Add(Me.ListBox2)
        Me.GroupBox116.Location = New System.Drawing.Point(383, 354)
        Me.GroupBox116.Name = "GroupBox116"
        Me.GroupBox116.Size = New System.Drawing.Size(525, 196)
        Me.GroupBox116.TabIndex = 16
        Me.GroupBox116.TabStop = False
        Me.GroupBox116.Text = "Errors"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(6, 17)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.Size = New System.Drawing.Size(513, 173)
        Me.ListBox2.TabIndex = 26
        '
        'GroupBox119
        '
        Me.GroupBox119.Controls.Add(Me.BtnSaveMapFace)
        Me.GroupBox119.Controls.Add(Me.TextBoxMapFace)
        Me.GroupBox119.Controls.Add(Me.BtnLoadMapFace)
        Me.GroupBox119.Location = New System.Drawing.Point(383, 6)
        Me.GroupBox119.Name = "GroupBox119"
        Me.GroupBox119.Size = New System.Drawing.Size(525, 342)
        Me.GroupBox119.TabIndex = 15
        Me.GroupBox119.TabStop = False
        Me.GroupBox119.Text = "Edit maps .txt files manually"
        '
        'BtnSaveMapFace
        '
        Me.BtnSaveMapFace.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSaveMapFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSaveMapFace.Location = New System.Drawing.Point(126, 20)
        Me.BtnSaveMapFace.Name = "BtnSaveMapFace"
        Me.BtnSaveMapFace.Size = New System.Drawing.Size(120, 30)
        Me.BtnSaveMapFace.TabIndex = 14
        Me.BtnSaveMapFace.Text = "Save map.txt"
        Me.BtnSaveMapFace.UseVisualStyleBackColor = True
        '
        'TextBoxMapFace
        '
        Me.TextBoxMapFace.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.TextBoxMapFace.Location = New System.Drawing.Point(6, 59)
        Me.TextBoxMapFace.Multiline = True
        Me.TextBoxMapFace.Name = "TextBoxMapFace"
        Me.TextBoxMapFace.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxMapFace.Size = New System.Drawing.Size(513, 277)
        Me.TextBoxMapFace.TabIndex = 13
        '
        'BtnLoadMapFace
        '
        Me.BtnLoadMapFace.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnLoadMapFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnLoadMapFace.Location = New System.Drawing.Point(6, 20)
        Me.BtnLoadMapFace.Name = "BtnLoadMapFace"
        Me.BtnLoadMapFace.Size = New System.Drawing.Size(114, 30)
        Me.BtnLoadMapFace.TabIndex = 11
        Me.BtnLoadMapFace.Text = "Load map.txt"
        Me.BtnLoadMapFace.UseVisualStyleBackColor = True
        '
        'GroupBox114
        '
        Me.GroupBox114.Controls.Add(Me.LabelClub)
        Me.GroupBox114.Controls.Add(Me.BtnCheckBootMap)
        Me.GroupBox114.Controls.Add(Me.Label514)
        Me.GroupBox114.Controls.Add(Me.TextBoxBootFindinGDB)
        Me.GroupBox114.Controls.Add(Me.Label513)
        Me.GroupBox114.Controls.Add(Me.TextBoxBootFindinMap)
        Me.GroupBox114.Controls.Add(Me.Label453)
        Me.GroupBox114.Controls.Add(Me.Label452)
        Me.GroupBox114.Controls.Add(Me.Label451)
        Me.GroupBox114.Controls.Add(Me.Label450)
        Me.GroupBox114.Controls.Add(Me.GroupBox117)
        Me.GroupBox114.Controls.Add(Me.BtnCheckFaceMap)
        Me.GroupBox114.Controls.Add(Me.TextBoxHairFindinGDB)
        Me.GroupBox114.Controls.Add(Me.TextBoxFaceFindinGDB)
        Me.GroupBox114.Controls.Add(Me.TextBoxHairFindinMap)
        Me.GroupBox114.Controls.Add(Me.BtnSaveGDBBoots)
        Me.GroupBox114.Controls.Add(Me.BtnLoadGDBBoots)
        Me.GroupBox114.Controls.Add(Me.BtnSaveGDBFace)
        Me.GroupBox114.Controls.Add(Me.TextBoxFaceFindinMap)
        Me.GroupBox114.Controls.Add(Me.BtnLoadGDBFace)
        Me.GroupBox114.Controls.Add(Me.LabelNationalite)
        Me.GroupBox114.Controls.Add(Me.LabelIdName)
        Me.GroupBox114.Controls.Add(Me.BtnImportBoot)
        Me.GroupBox114.Controls.Add(Me.BtnClearBoot)
        Me.GroupBox114.Controls.Add(Me.TextBoxBoot)
        Me.GroupBox114.Controls.Add(Me.Label439)
        Me.GroupBox114.Controls.Add(Me.BtnImportHair)
        Me.GroupBox114.Controls.Add(Me.BtnClearHair)
        Me.GroupBox114.Controls.Add(Me.TextBoxHair)
        Me.GroupBox114.Controls.Add(Me.Label438)
        Me.GroupBox114.Controls.Add(Me.BtnImportFace)
        Me.GroupBox114.Controls.Add(Me.BtnClearFace)
        Me.GroupBox114.Controls.Add(Me.TextBoxFace)
        Me.GroupBox114.Controls.Add(Me.Label437)
        Me.GroupBox114.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox114.Name = "GroupBox114"
        Me.GroupBox114.Size = New System.Drawing.Size(371, 544)
        Me.GroupBox114.TabIndex = 14
        Me.GroupBox114.TabStop = False
        Me.GroupBox114.Text = "GDB Faces Manager"
        '
        'LabelClub
        '
        Me.LabelClub.AutoSize = True
        Me.LabelClub.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.LabelClub.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelClub.Location = New System.Drawing.Point(7, 62)
        Me.LabelClub.Name = "LabelClub"
        Me.LabelClub.Size = New System.Drawing.Size(35, 14)
        Me.LabelClub.TabIndex = 36
        Me.LabelClub.Text = "Club"
        '
        'BtnCheckBootMap
        '
        Me.BtnCheckBootMap.Enabled = False
        Me.BtnCheckBootMap.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.BtnCheckBootMap.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnCheckBootMap.Location = New System.Drawing.Point(257, 420)
        Me.BtnCheckBootMap.Name = "BtnCheckBootMap"
        Me.BtnCheckBootMap.Size = New System.Drawing.Size(108, 34)
        Me.BtnCheckBootMap.TabIndex = 35
        Me.BtnCheckBootMap.Text = "Check boots with map"
        Me.BtnCheckBootMap.UseVisualStyleBackColor = True
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label514.Location = New System.Drawing.Point(50, 517)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(148, 13)
        Me.Label514.TabIndex = 34
        Me.Label514.Text = "boots find in GDB boots folder"
        '
        'TextBoxBootFindinGDB
        '
        Me.TextBoxBootFindinGDB.Location = New System.Drawing.Point(6, 514)
        Me.TextBoxBootFindinGDB.Name = "TextBoxBootFindinGDB"
        Me.TextBoxBootFindinGDB.ReadOnly = True
        Me.TextBoxBootFindinGDB.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxBootFindinGDB.TabIndex = 33
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label513.Location = New System.Drawing.Point(50, 436)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(164, 13)
        Me.Label513.TabIndex = 32
        Me.Label513.Text = "boots entries find in boots map.txt"
        '
        'TextBoxBootFindinMap
        '
        Me.TextBoxBootFindinMap.Location = New System.Drawing.Point(6, 433)
        Me.TextBoxBootFindinMap.Name = "TextBoxBootFindinMap"
        Me.TextBoxBootFindinMap.ReadOnly = True
        Me.TextBoxBootFindinMap.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxBootFindinMap.TabIndex = 31
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label453.Location = New System.Drawing.Point(50, 490)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(144, 13)
        Me.Label453.TabIndex = 30
        Me.Label453.Text = "hairs find in GDB faces folder"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label452.Location = New System.Drawing.Point(50, 463)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(148, 13)
        Me.Label452.TabIndex = 29
        Me.Label452.Text = "faces find in GDB faces folder"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label451.Location = New System.Drawing.Point(50, 409)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(160, 13)
        Me.Label451.TabIndex = 28
        Me.Label451.Text = "hairs entries find in faces map.txt"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label450.Location = New System.Drawing.Point(50, 382)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(164, 13)
        Me.Label450.TabIndex = 27
        Me.Label450.Text = "faces entries find in faces map.txt"
        '
        'GroupBox117
        '
        Me.GroupBox117.Controls.Add(Me.RBtnSaveTeam)
        Me.GroupBox117.Controls.Add(Me.RBtnSaveID)
        Me.GroupBox117.Location = New System.Drawing.Point(263, 303)
        Me.GroupBox117.Name = "GroupBox117"
        Me.GroupBox117.Size = New System.Drawing.Size(102, 70)
        Me.GroupBox117.TabIndex = 26
        Me.GroupBox117.TabStop = False
        Me.GroupBox117.Text = "Save Method"
        '
        'RBtnSaveTeam
        '
        Me.RBtnSaveTeam.AutoSize = True
        Me.RBtnSaveTeam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBtnSaveTeam.Location = New System.Drawing.Point(6, 42)
        Me.RBtnSaveTeam.Name = "RBtnSaveTeam"
        Me.RBtnSaveTeam.Size = New System.Drawing.Size(67, 17)
        Me.RBtnSaveTeam.TabIndex = 1
        Me.RBtnSaveTeam.TabStop = True
        Me.RBtnSaveTeam.Text = "By Team"
        Me.RBtnSaveTeam.UseVisualStyleBackColor = True
        '
        'RBtnSaveID
        '
        Me.RBtnSaveID.AutoSize = True
        Me.RBtnSaveID.Checked = True
        Me.RBtnSaveID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBtnSaveID.Location = New System.Drawing.Point(6, 20)
        Me.RBtnSaveID.Name = "RBtnSaveID"
        Me.RBtnSaveID.Size = New System.Drawing.Size(51, 17)
        Me.RBtnSaveID.TabIndex = 0
        Me.RBtnSaveID.TabStop = True
        Me.RBtnSaveID.Text = "By ID"
        Me.RBtnSaveID.UseVisualStyleBackColor = True
        '
        'BtnCheckFaceMap
        '
        Me.BtnCheckFaceMap.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.BtnCheckFaceMap.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnCheckFaceMap.Location = New System.Drawing.Point(257, 379)
        Me.BtnCheckFaceMap.Name = "BtnCheckFaceMap"
        Me.BtnCheckFaceMap.Size = New System.Drawing.Size(108, 39)
        Me.BtnCheckFaceMap.TabIndex = 25
        Me.BtnCheckFaceMap.Text = "Check faces and Hairs with map"
        Me.BtnCheckFaceMap.UseVisualStyleBackColor = True
        '
        'TextBoxHairFindinGDB
        '
        Me.TextBoxHairFindinGDB.Location = New System.Drawing.Point(6, 487)
        Me.TextBoxHairFindinGDB.Name = "TextBoxHairFindinGDB"
        Me.TextBoxHairFindinGDB.ReadOnly = True
        Me.TextBoxHairFindinGDB.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxHairFindinGDB.TabIndex = 24
        '
        'TextBoxFaceFindinGDB
        '
        Me.TextBoxFaceFindinGDB.Location = New System.Drawing.Point(6, 460)
        Me.TextBoxFaceFindinGDB.Name = "TextBoxFaceFindinGDB"
        Me.TextBoxFaceFindinGDB.ReadOnly = True
        Me.TextBoxFaceFindinGDB.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxFaceFindinGDB.TabIndex = 23
        '
        'TextBoxHairFindinMap
        '
        Me.TextBoxHairFindinMap.Location = New System.Drawing.Point(6, 406)
        Me.TextBoxHairFindinMap.Name = "TextBoxHairFindinMap"
        Me.TextBoxHairFindinMap.ReadOnly = True
        Me.TextBoxHairFindinMap.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxHairFindinMap.TabIndex = 21
        '
        'BtnSaveGDBBoots
        '
        Me.BtnSaveGDBBoots.Enabled = False
        Me.BtnSaveGDBBoots.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSaveGDBBoots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSaveGDBBoots.Location = New System.Drawing.Point(134, 343)
        Me.BtnSaveGDBBoots.Name = "BtnSaveGDBBoots"
        Me.BtnSaveGDBBoots.Size = New System.Drawing.Size(123, 30)
        Me.BtnSaveGDBBoots.TabIndex = 1
        Me.BtnSaveGDBBoots.Text = "Save GDB Boots"
        Me.BtnSaveGDBBoots.UseVisualStyleBackColor = True
        '
        'BtnLoadGDBBoots
        '
        Me.BtnLoadGDBBoots.Enabled = False
        Me.BtnLoadGDBBoots.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnLoadGDBBoots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnLoadGDBBoots.Location = New System.Drawing.Point(6, 343)
        Me.BtnLoadGDBBoots.Name = "BtnLoadGDBBoots"
        Me.BtnLoadGDBBoots.Size = New System.Drawing.Size(122, 30)
        Me.BtnLoadGDBBoots.TabIndex = 1
        Me.BtnLoadGDBBoots.Text = "Load GDB Boots"
        Me.BtnLoadGDBBoots.UseVisualStyleBackColor = True
        '
        'BtnSaveGDBFace
        '
        Me.BtnSaveGDBFace.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSaveGDBFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSaveGDBFace.Location = New System.Drawing.Point(134, 309)
        Me.BtnSaveGDBFace.Name = "BtnSaveGDBFace"
        Me.BtnSaveGDBFace.Size = New System.Drawing.Size(123, 30)
        Me.BtnSaveGDBFace.TabIndex = 0
        Me.BtnSaveGDBFace.Text = "Save GDB faces"
        Me.BtnSaveGDBFace.UseVisualStyleBackColor = True
        '
        'TextBoxFaceFindinMap
        '
        Me.TextBoxFaceFindinMap.Location = New System.Drawing.Point(6, 379)
        Me.TextBoxFaceFindinMap.Name = "TextBoxFaceFindinMap"
        Me.TextBoxFaceFindinMap.ReadOnly = True
        Me.TextBoxFaceFindinMap.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxFaceFindinMap.TabIndex = 20
        '
        'BtnLoadGDBFace
        '
        Me.BtnLoadGDBFace.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnLoadGDBFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnLoadGDBFace.Location = New System.Drawing.Point(6, 309)
        Me.BtnLoadGDBFace.Name = "BtnLoadGDBFace"
        Me.BtnLoadGDBFace.Size = New System.Drawing.Size(122, 30)
        Me.BtnLoadGDBFace.TabIndex = 0
        Me.BtnLoadGDBFace.Text = "Load GDB faces"
        Me.BtnLoadGDBFace.UseVisualStyleBackColor = True
        '
        'LabelNationalite
        '
        Me.LabelNationalite.AutoSize = True
        Me.LabelNationalite.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.LabelNationalite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelNationalite.Location = New System.Drawing.Point(6, 42)
        Me.LabelNationalite.Name = "LabelNationalite"
        Me.LabelNationalite.Size = New System.Drawing.Size(75, 14)
        Me.LabelNationalite.TabIndex = 14
        Me.LabelNationalite.Text = "Nationalité"
        '
        'LabelIdName
        '
        Me.LabelIdName.AutoSize = True
        Me.LabelIdName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelIdName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelIdName.Location = New System.Drawing.Point(6, 15)
        Me.LabelIdName.Name = "LabelIdName"
        Me.LabelIdName.Size = New System.Drawing.Size(99, 24)
        Me.LabelIdName.TabIndex = 12
        Me.LabelIdName.Text = "ID, Name"
        '
        'BtnImportBoot
        '
        Me.BtnImportBoot.Enabled = False
        Me.BtnImportBoot.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnImportBoot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnImportBoot.Location = New System.Drawing.Point(246, 274)
        Me.BtnImportBoot.Name = "BtnImportBoot"
        Me.BtnImportBoot.Size = New System.Drawing.Size(75, 23)
        Me.BtnImportBoot.TabIndex = 11
        Me.BtnImportBoot.Text = "Import"
        Me.BtnImportBoot.UseVisualStyleBackColor = True
        '
        'BtnClearBoot
        '
        Me.BtnClearBoot.Enabled = False
        Me.BtnClearBoot.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnClearBoot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnClearBoot.Location = New System.Drawing.Point(327, 274)
        Me.BtnClearBoot.Name = "BtnClearBoot"
        Me.BtnClearBoot.Size = New System.Drawing.Size(34, 23)
        Me.BtnClearBoot.TabIndex = 10
        Me.BtnClearBoot.Text = "X"
        Me.BtnClearBoot.UseVisualStyleBackColor = True
        '
        'TextBoxBoot
        '
        Me.TextBoxBoot.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxBoot.Location = New System.Drawing.Point(5, 247)
        Me.TextBoxBoot.Name = "TextBoxBoot"
        Me.TextBoxBoot.Size = New System.Drawing.Size(356, 20)
        Me.TextBoxBoot.TabIndex = 9
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label439.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label439.Location = New System.Drawing.Point(6, 231)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(44, 13)
        Me.Label439.TabIndex = 8
        Me.Label439.Text = "Boot :"
        '
        'BtnImportHair
        '
        Me.BtnImportHair.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnImportHair.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnImportHair.Location = New System.Drawing.Point(247, 203)
        Me.BtnImportHair.Name = "BtnImportHair"
        Me.BtnImportHair.Size = New System.Drawing.Size(75, 23)
        Me.BtnImportHair.TabIndex = 7
        Me.BtnImportHair.Text = "Import"
        Me.BtnImportHair.UseVisualStyleBackColor = True
        '
        'BtnClearHair
        '
        Me.BtnClearHair.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnClearHair.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnClearHair.Location = New System.Drawing.Point(328, 203)
        Me.BtnClearHair.Name = "BtnClearHair"
        Me.BtnClearHair.Size = New System.Drawing.Size(34, 23)
        Me.BtnClearHair.TabIndex = 6
        Me.BtnClearHair.Text = "X"
        Me.ToolTip1.SetToolTip(Me.BtnClearHair, "Clear")
        Me.BtnClearHair.UseVisualStyleBackColor = True
        '
        'TextBoxHair
        '
        Me.TextBoxHair.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxHair.Location = New System.Drawing.Point(6, 176)
        Me.TextBoxHair.Name = "TextBoxHair"
        Me.TextBoxHair.Size = New System.Drawing.Size(356, 20)
        Me.TextBoxHair.TabIndex = 5
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label438.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label438.Location = New System.Drawing.Point(7, 160)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(42, 13)
        Me.Label438.TabIndex = 4
        Me.Label438.Text = "Hair :"
        '
        'BtnImportFace
        '
        Me.BtnImportFace.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnImportFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnImportFace.Location = New System.Drawing.Point(246, 129)
        Me.BtnImportFace.Name = "BtnImportFace"
        Me.BtnImportFace.Size = New System.Drawing.Size(75, 23)
        Me.BtnImportFace.TabIndex = 3
        Me.BtnImportFace.Text = "Import"
        Me.BtnImportFace.UseVisualStyleBackColor = True
        '
        'BtnClearFace
        '
        Me.BtnClearFace.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnClearFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnClearFace.Location = New System.Drawing.Point(327, 129)
        Me.BtnClearFace.Name = "BtnClearFace"
        Me.BtnClearFace.Size = New System.Drawing.Size(34, 23)
        Me.BtnClearFace.TabIndex = 2
        Me.BtnClearFace.Text = "X"
        Me.ToolTip1.SetToolTip(Me.BtnClearFace, "Clear")
        Me.BtnClearFace.UseVisualStyleBackColor = True
        '
        'TextBoxFace
        '
        Me.TextBoxFace.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxFace.Location = New System.Drawing.Point(5, 102)
        Me.TextBoxFace.Name = "TextBoxFace"
        Me.TextBoxFace.Size = New System.Drawing.Size(356, 20)
        Me.TextBoxFace.TabIndex = 1
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label437.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label437.Location = New System.Drawing.Point(6, 86)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(46, 13)
        Me.Label437.TabIndex = 0
        Me.Label437.Text = "Face :"
        '
        'TabPage42
        '
        Me.TabPage42.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage42.Controls.Add(Me.GroupBox121)
        Me.TabPage42.Controls.Add(Me.GroupBox120)
        Me.TabPage42.Controls.Add(Me.ListBoxTeamStadium)
        Me.TabPage42.ImageIndex = 6
        Me.TabPage42.Location = New System.Drawing.Point(4, 27)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(968, 668)
        Me.TabPage42.TabIndex = 2
        Me.TabPage42.Text = "Stadiums"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'GroupBox121
        '
        Me.GroupBox121.Controls.Add(Me.GroupBox143)
        Me.GroupBox121.Controls.Add(Me.ButtonDeleteStadiumGDB)
        Me.GroupBox121.Controls.Add(Me.ButtonRenameStadium)
        Me.GroupBox121.Controls.Add(Me.TextBoxStadiumName)
        Me.GroupBox121.Controls.Add(Me.BtnSelStadium)
        Me.GroupBox121.Controls.Add(Me.ButtonImportStadium)
        Me.GroupBox121.Controls.Add(Me.ListBoxGDBStadium)
        Me.GroupBox121.Enabled = False
        Me.GroupBox121.Location = New System.Drawing.Point(9, 366)
        Me.GroupBox121.Name = "GroupBox121"
        Me.GroupBox121.Size = New System.Drawing.Size(899, 304)
        Me.GroupBox121.TabIndex = 41
        Me.GroupBox121.TabStop = False
        Me.GroupBox121.Text = "GDB Stadiums Manager"
        '
        'GroupBox143
        '
        Me.GroupBox143.Controls.Add(Me.Label445)
        Me.GroupBox143.Controls.Add(Me.Label443)
        Me.GroupBox143.Controls.Add(Me.Label444)
        Me.GroupBox143.Controls.Add(Me.BtnSaveInfo)
        Me.GroupBox143.Controls.Add(Me.TextBoxBuilt)
        Me.GroupBox143.Controls.Add(Me.TextBoxNameInInfo)
        Me.GroupBox143.Controls.Add(Me.TextBoxCapacity)
        Me.GroupBox143.Location = New System.Drawing.Point(637, 45)
        Me.GroupBox143.Name = "GroupBox143"
        Me.GroupBox143.Size = New System.Drawing.Size(256, 133)
        Me.GroupBox143.TabIndex = 61
        Me.GroupBox143.TabStop = False
        Me.GroupBox143.Text = "Info.txt"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label445.Location = New System.Drawing.Point(6, 18)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(84, 13)
        Me.Label445.TabIndex = 47
        Me.Label445.Text = "Name (optional):"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label443.Location = New System.Drawing.Point(6, 45)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(33, 13)
        Me.Label443.TabIndex = 45
        Me.Label443.Text = "Built :"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label444.Location = New System.Drawing.Point(6, 74)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(54, 13)
        Me.Label444.TabIndex = 46
        Me.Label444.Text = "Capacity :"
        '
        'BtnSaveInfo
        '
        Me.BtnSaveInfo.Image = My.Resources.Resources.Save2
        Me.BtnSaveInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSaveInfo.Location = New System.Drawing.Point(87, 97)
        Me.BtnSaveInfo.Name = "BtnSaveInfo"
        Me.BtnSaveInfo.Size = New System.Drawing.Size(95, 30)
        Me.BtnSaveInfo.TabIndex = 51
        Me.BtnSaveInfo.Text = "Save info"
        Me.BtnSaveInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSaveInfo.UseVisualStyleBackColor = True
        '
        'TextBoxBuilt
        '
        Me.TextBoxBuilt.Location = New System.Drawing.Point(112, 42)
        Me.TextBoxBuilt.Name = "TextBoxBuilt"
        Me.TextBoxBuilt.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxBuilt.TabIndex = 48
        '
        'TextBoxNameInInfo
        '
        Me.TextBoxNameInInfo.Location = New System.Drawing.Point(112, 15)
        Me.TextBoxNameInInfo.Name = "TextBoxNameInInfo"
        Me.TextBoxNameInInfo.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxNameInInfo.TabIndex = 50
        '
        'TextBoxCapacity
        '
        Me.TextBoxCapacity.Location = New System.Drawing.Point(112, 69)
        Me.TextBoxCapacity.Name = "TextBoxCapacity"
        Me.TextBoxCapacity.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxCapacity.TabIndex = 49
        '
        'ButtonDeleteStadiumGDB
        '
        Me.ButtonDeleteStadiumGDB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonDeleteStadiumGDB.Image = My.Resources.Resources.delete3
        Me.ButtonDeleteStadiumGDB.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonDeleteStadiumGDB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDeleteStadiumGDB.Location = New System.Drawing.Point(563, 45)
        Me.ButtonDeleteStadiumGDB.Name = "ButtonDeleteStadiumGDB"
        Me.ButtonDeleteStadiumGDB.Size = New System.Drawing.Size(68, 68)
        Me.ButtonDeleteStadiumGDB.TabIndex = 55
        Me.ButtonDeleteStadiumGDB.Text = "Delete"
        Me.ButtonDeleteStadiumGDB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonDeleteStadiumGDB.UseVisualStyleBackColor = True
        '
        'ButtonRenameStadium
        '
        Me.ButtonRenameStadium.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonRenameStadium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonRenameStadium.Image = My.Resources.Resources.rename
        Me.ButtonRenameStadium.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonRenameStadium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonRenameStadium.Location = New System.Drawing.Point(489, 45)
        Me.ButtonRenameStadium.Name = "ButtonRenameStadium"
        Me.ButtonRenameStadium.Size = New System.Drawing.Size(68, 68)
        Me.ButtonRenameStadium.TabIndex = 54
        Me.ButtonRenameStadium.Text = "Rename"
        Me.ButtonRenameStadium.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonRenameStadium.UseVisualStyleBackColor = True
        '
        'TextBoxStadiumName
        '
        Me.TextBoxStadiumName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxStadiumName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxStadiumName.Location = New System.Drawing.Point(417, 17)
        Me.TextBoxStadiumName.Name = "TextBoxStadiumName"
        Me.TextBoxStadiumName.ReadOnly = True
        Me.TextBoxStadiumName.Size = New System.Drawing.Size(476, 22)
        Me.TextBoxStadiumName.TabIndex = 44
        Me.TextBoxStadiumName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSelStadium
        '
        Me.BtnSelStadium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSelStadium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSelStadium.Location = New System.Drawing.Point(417, 134)
        Me.BtnSelStadium.Name = "BtnSelStadium"
        Me.BtnSelStadium.Size = New System.Drawing.Size(214, 30)
        Me.BtnSelStadium.TabIndex = 43
        Me.BtnSelStadium.Text = "Select stadium"
        Me.BtnSelStadium.UseVisualStyleBackColor = True
        '
        'ButtonImportStadium
        '
        Me.ButtonImportStadium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonImportStadium.Image = My.Resources.Resources.import2
        Me.ButtonImportStadium.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonImportStadium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonImportStadium.Location = New System.Drawing.Point(415, 45)
        Me.ButtonImportStadium.Name = "ButtonImportStadium"
        Me.ButtonImportStadium.Size = New System.Drawing.Size(68, 68)
        Me.ButtonImportStadium.TabIndex = 57
        Me.ButtonImportStadium.Text = "Import"
        Me.ButtonImportStadium.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.ButtonImportStadium, "Clear")
        Me.ButtonImportStadium.UseVisualStyleBackColor = True
        '
        'ListBoxGDBStadium
        '
        Me.ListBoxGDBStadium.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListBoxGDBStadium.FormattingEnabled = True
        Me.ListBoxGDBStadium.ItemHeight = 14
        Me.ListBoxGDBStadium.Location = New System.Drawing.Point(6, 17)
        Me.ListBoxGDBStadium.Name = "ListBoxGDBStadium"
        Me.ListBoxGDBStadium.Size = New System.Drawing.Size(405, 284)
        Me.ListBoxGDBStadium.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.ListBoxGDBStadium, "List GDB Stadiums")
        '
        'GroupBox120
        '
        Me.GroupBox120.Controls.Add(Me.GroupBox142)
        Me.GroupBox120.Controls.Add(Me.Label404)
        Me.GroupBox120.Controls.Add(Me.Label449)
        Me.GroupBox120.Controls.Add(Me.PictureBox16)
        Me.GroupBox120.Controls.Add(Me.TextBoxEntriesInMapStadium)
        Me.GroupBox120.Controls.Add(Me.BtnSaveGDBStadium)
        Me.GroupBox120.Controls.Add(Me.TextBoxTeamNameStadium)
        Me.GroupBox120.Controls.Add(Me.BtnLoadGDBStadium)
        Me.GroupBox120.Controls.Add(Me.BtnClearStade)
        Me.GroupBox120.Controls.Add(Me.TextBoxNomStade)
        Me.GroupBox120.Controls.Add(Me.TextBoxNbStadium)
        Me.GroupBox120.Controls.Add(Me.Label426)
        Me.GroupBox120.Enabled = False
        Me.GroupBox120.Location = New System.Drawing.Point(273, 3)
        Me.GroupBox120.Name = "GroupBox120"
        Me.GroupBox120.Size = New System.Drawing.Size(635, 361)
        Me.GroupBox120.TabIndex = 39
        Me.GroupBox120.TabStop = False
        Me.GroupBox120.Text = "Map Stadiums"
        '
        'GroupBox142
        '
        Me.GroupBox142.Controls.Add(Me.Label446)
        Me.GroupBox142.Controls.Add(Me.Label448)
        Me.GroupBox142.Controls.Add(Me.Label447)
        Me.GroupBox142.Controls.Add(Me.TextBox20)
        Me.GroupBox142.Controls.Add(Me.TextBox18)
        Me.GroupBox142.Controls.Add(Me.TextBox19)
        Me.GroupBox142.Location = New System.Drawing.Point(373, 244)
        Me.GroupBox142.Name = "GroupBox142"
        Me.GroupBox142.Size = New System.Drawing.Size(256, 97)
        Me.GroupBox142.TabIndex = 60
        Me.GroupBox142.TabStop = False
        Me.GroupBox142.Text = "Info.txt"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label446.Location = New System.Drawing.Point(6, 17)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(41, 13)
        Me.Label446.TabIndex = 53
        Me.Label446.Text = "Name :"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label448.Location = New System.Drawing.Point(6, 44)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(33, 13)
        Me.Label448.TabIndex = 51
        Me.Label448.Text = "Built :"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label447.Location = New System.Drawing.Point(6, 73)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(54, 13)
        Me.Label447.TabIndex = 52
        Me.Label447.Text = "Capacity :"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(78, 41)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(172, 20)
        Me.TextBox20.TabIndex = 54
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(78, 14)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(172, 20)
        Me.TextBox18.TabIndex = 56
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(78, 68)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(172, 20)
        Me.TextBox19.TabIndex = 55
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label404.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label404.Location = New System.Drawing.Point(6, 50)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(68, 13)
        Me.Label404.TabIndex = 59
        Me.Label404.Text = "Stadium :"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label449.Location = New System.Drawing.Point(52, 266)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(127, 13)
        Me.Label449.TabIndex = 53
        Me.Label449.Text = "stadiums assigned in map"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.NoStadiumPreview
        Me.PictureBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox16.Location = New System.Drawing.Point(373, 96)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(256, 128)
        Me.PictureBox16.TabIndex = 58
        Me.PictureBox16.TabStop = False
        '
        'TextBoxEntriesInMapStadium
        '
        Me.TextBoxEntriesInMapStadium.Location = New System.Drawing.Point(6, 262)
        Me.TextBoxEntriesInMapStadium.Name = "TextBoxEntriesInMapStadium"
        Me.TextBoxEntriesInMapStadium.ReadOnly = True
        Me.TextBoxEntriesInMapStadium.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxEntriesInMapStadium.TabIndex = 52
        '
        'BtnSaveGDBStadium
        '
        Me.BtnSaveGDBStadium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSaveGDBStadium.Image = My.Resources.Resources.Save2
        Me.BtnSaveGDBStadium.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveGDBStadium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSaveGDBStadium.Location = New System.Drawing.Point(6, 325)
        Me.BtnSaveGDBStadium.Name = "BtnSaveGDBStadium"
        Me.BtnSaveGDBStadium.Size = New System.Drawing.Size(150, 30)
        Me.BtnSaveGDBStadium.TabIndex = 19
        Me.BtnSaveGDBStadium.Text = "Save GDB Stadium"
        Me.BtnSaveGDBStadium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSaveGDBStadium.UseVisualStyleBackColor = True
        '
        'TextBoxTeamNameStadium
        '
        Me.TextBoxTeamNameStadium.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxTeamNameStadium.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxTeamNameStadium.Location = New System.Drawing.Point(6, 14)
        Me.TextBoxTeamNameStadium.Name = "TextBoxTeamNameStadium"
        Me.TextBoxTeamNameStadium.ReadOnly = True
        Me.TextBoxTeamNameStadium.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTeamNameStadium.Size = New System.Drawing.Size(339, 25)
        Me.TextBoxTeamNameStadium.TabIndex = 18
        Me.TextBoxTeamNameStadium.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLoadGDBStadium
        '
        Me.BtnLoadGDBStadium.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnLoadGDBStadium.Image = My.Resources.Resources.open
        Me.BtnLoadGDBStadium.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLoadGDBStadium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnLoadGDBStadium.Location = New System.Drawing.Point(6, 289)
        Me.BtnLoadGDBStadium.Name = "BtnLoadGDBStadium"
        Me.BtnLoadGDBStadium.Size = New System.Drawing.Size(150, 30)
        Me.BtnLoadGDBStadium.TabIndex = 17
        Me.BtnLoadGDBStadium.Text = "Load GDB Stadium"
        Me.BtnLoadGDBStadium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnLoadGDBStadium.UseVisualStyleBackColor = True
        '
        'BtnClearStade
        '
        Me.BtnClearStade.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnClearStade.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnClearStade.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnClearStade.Location = New System.Drawing.Point(606, 68)
        Me.BtnClearStade.Name = "BtnClearStade"
        Me.BtnClearStade.Size = New System.Drawing.Size(23, 23)
        Me.BtnClearStade.TabIndex = 15
        Me.BtnClearStade.Text = "X"
        Me.ToolTip1.SetToolTip(Me.BtnClearStade, "Clear")
        Me.BtnClearStade.UseVisualStyleBackColor = True
        '
        'TextBoxNomStade
        '
        Me.TextBoxNomStade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNomStade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxNomStade.Location = New System.Drawing.Point(6, 68)
        Me.TextBoxNomStade.Name = "TextBoxNomStade"
        Me.TextBoxNomStade.ReadOnly = True
    End Sub

End Class
