Partial Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kitserver_2013_Form))
        Label108.Location = New System.Drawing.Point(188, 504)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(20, 20)
        Label108.TabIndex = 44
        Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label109.Location = New System.Drawing.Point(188, 481)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(20, 20)
        Label109.TabIndex = 43
        Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label110.Location = New System.Drawing.Point(188, 456)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(20, 20)
        Label110.TabIndex = 42
        Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label111.Location = New System.Drawing.Point(188, 435)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(20, 20)
        Label111.TabIndex = 41
        Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label112.Location = New System.Drawing.Point(188, 410)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(20, 20)
        Label112.TabIndex = 40
        Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label113.Location = New System.Drawing.Point(188, 387)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(20, 20)
        Label113.TabIndex = 39
        Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label114.Location = New System.Drawing.Point(188, 368)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(20, 20)
        Label114.TabIndex = 38
        Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label115.Location = New System.Drawing.Point(188, 343)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(20, 20)
        Label115.TabIndex = 37
        Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label116.Location = New System.Drawing.Point(188, 320)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(20, 20)
        Label116.TabIndex = 36
        Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label117.Location = New System.Drawing.Point(188, 295)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(20, 20)
        Label117.TabIndex = 35
        Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label118.Location = New System.Drawing.Point(188, 274)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(20, 20)
        Label118.TabIndex = 34
        Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label119.Location = New System.Drawing.Point(188, 249)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(20, 20)
        Label119.TabIndex = 33
        Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label120.Location = New System.Drawing.Point(188, 226)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(20, 20)
        Label120.TabIndex = 32
        Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label121.Location = New System.Drawing.Point(188, 201)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(20, 20)
        Label121.TabIndex = 31
        Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label122.Location = New System.Drawing.Point(188, 180)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(20, 20)
        Label122.TabIndex = 30
        Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label123.Location = New System.Drawing.Point(188, 155)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(20, 20)
        Label123.TabIndex = 29
        Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label124.Location = New System.Drawing.Point(188, 132)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(20, 20)
        Label124.TabIndex = 28
        Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label125.Location = New System.Drawing.Point(188, 107)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(20, 20)
        Label125.TabIndex = 27
        Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label126.Location = New System.Drawing.Point(188, 86)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(20, 20)
        Label126.TabIndex = 26
        Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label127.Location = New System.Drawing.Point(188, 61)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(20, 20)
        Label127.TabIndex = 25
        Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label128.Location = New System.Drawing.Point(188, 38)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(20, 20)
        Label128.TabIndex = 24
        Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label129.Location = New System.Drawing.Point(188, 14)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(20, 20)
        Label129.TabIndex = 23
        CheckBox9.AutoSize = True
        CheckBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox9.Location = New System.Drawing.Point(7, 524)
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New System.Drawing.Size(83, 17)
        CheckBox9.TabIndex = 22
        CheckBox9.Text = "Long Throw"
        CheckBox9.UseVisualStyleBackColor = True
        CheckBox10.AutoSize = True
        CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox10.Location = New System.Drawing.Point(7, 501)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(96, 17)
        CheckBox10.TabIndex = 21
        CheckBox10.Text = "1 on 1 Stopper"
        CheckBox10.UseVisualStyleBackColor = True
        CheckBox11.AutoSize = True
        CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox11.Location = New System.Drawing.Point(7, 478)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(101, 17)
        CheckBox11.TabIndex = 20
        CheckBox11.Text = "Penalty Stopper"
        CheckBox11.UseVisualStyleBackColor = True
        CheckBox12.AutoSize = True
        CheckBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox12.Location = New System.Drawing.Point(7, 455)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(76, 17)
        CheckBox12.TabIndex = 19
        CheckBox12.Text = "DF Control"
        CheckBox12.UseVisualStyleBackColor = True
        CheckBox13.AutoSize = True
        CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox13.Location = New System.Drawing.Point(7, 432)
        CheckBox13.Name = "CheckBox13"
        CheckBox13.Size = New System.Drawing.Size(68, 17)
        CheckBox13.TabIndex = 18
        CheckBox13.Text = "Covering"
        CheckBox13.UseVisualStyleBackColor = True
        CheckBox14.AutoSize = True
        CheckBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox14.Location = New System.Drawing.Point(7, 410)
        CheckBox14.Name = "CheckBox14"
        CheckBox14.Size = New System.Drawing.Size(93, 17)
        CheckBox14.TabIndex = 17
        CheckBox14.Text = "Sliding Tackle"
        CheckBox14.UseVisualStyleBackColor = True
        CheckBox15.AutoSize = True
        CheckBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox15.Location = New System.Drawing.Point(7, 386)
        CheckBox15.Name = "CheckBox15"
        CheckBox15.Size = New System.Drawing.Size(64, 17)
        CheckBox15.TabIndex = 16
        CheckBox15.Text = "Marking"
        CheckBox15.UseVisualStyleBackColor = True
        CheckBox16.AutoSize = True
        CheckBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox16.Location = New System.Drawing.Point(7, 363)
        CheckBox16.Name = "CheckBox16"
        CheckBox16.Size = New System.Drawing.Size(124, 17)
        CheckBox16.TabIndex = 15
        CheckBox16.Text = "Outside off The Boot"
        CheckBox16.UseVisualStyleBackColor = True
        CheckBox17.AutoSize = True
        CheckBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox17.Location = New System.Drawing.Point(7, 340)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(106, 17)
        CheckBox17.TabIndex = 14
        CheckBox17.Text = "One Touch Pass"
        CheckBox17.UseVisualStyleBackColor = True
        CheckBox18.AutoSize = True
        CheckBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox18.Location = New System.Drawing.Point(7, 317)
        CheckBox18.Name = "CheckBox18"
        CheckBox18.Size = New System.Drawing.Size(69, 17)
        CheckBox18.TabIndex = 13
        CheckBox18.Text = "Penalties"
        CheckBox18.UseVisualStyleBackColor = True
        CheckBox19.AutoSize = True
        CheckBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox19.Location = New System.Drawing.Point(7, 294)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.Size = New System.Drawing.Size(57, 17)
        CheckBox19.TabIndex = 12
        CheckBox19.Text = "Centre"
        CheckBox19.UseVisualStyleBackColor = True
        CheckBox20.AutoSize = True
        CheckBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox20.Location = New System.Drawing.Point(7, 271)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.Size = New System.Drawing.Size(47, 17)
        CheckBox20.TabIndex = 11
        CheckBox20.Text = "Side"
        CheckBox20.UseVisualStyleBackColor = True
        CheckBox21.AutoSize = True
        CheckBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox21.Location = New System.Drawing.Point(7, 248)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.Size = New System.Drawing.Size(139, 17)
        CheckBox21.TabIndex = 10
        CheckBox21.Text = "Shooting From Distance"
        CheckBox21.UseVisualStyleBackColor = True
        CheckBox22.AutoSize = True
        CheckBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox22.Location = New System.Drawing.Point(7, 225)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New System.Drawing.Size(100, 17)
        CheckBox22.TabIndex = 9
        CheckBox22.Text = "DF Positionning"
        CheckBox22.UseVisualStyleBackColor = True
        CheckBox23.AutoSize = True
        CheckBox23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox23.Location = New System.Drawing.Point(7, 202)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.Size = New System.Drawing.Size(79, 17)
        CheckBox23.TabIndex = 8
        CheckBox23.Text = "Post Player"
        CheckBox23.UseVisualStyleBackColor = True
        CheckBox24.AutoSize = True
        CheckBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox24.Location = New System.Drawing.Point(7, 179)
        CheckBox24.Name = "CheckBox24"
        CheckBox24.Size = New System.Drawing.Size(95, 17)
        CheckBox24.TabIndex = 7
        CheckBox24.Text = "1 on 1 Scoring"
        CheckBox24.UseVisualStyleBackColor = True
        CheckBox25.AutoSize = True
        CheckBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox25.Location = New System.Drawing.Point(7, 156)
        CheckBox25.Name = "CheckBox25"
        CheckBox25.Size = New System.Drawing.Size(62, 17)
        CheckBox25.TabIndex = 6
        CheckBox25.Text = "Scoring"
        CheckBox25.UseVisualStyleBackColor = True
        CheckBox26.AutoSize = True
        CheckBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox26.Location = New System.Drawing.Point(7, 133)
        CheckBox26.Name = "CheckBox26"
        CheckBox26.Size = New System.Drawing.Size(63, 17)
        CheckBox26.TabIndex = 5
        CheckBox26.Text = "Passing"
        CheckBox26.UseVisualStyleBackColor = True
        CheckBox27.AutoSize = True
        CheckBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox27.Location = New System.Drawing.Point(7, 110)
        CheckBox27.Name = "CheckBox27"
        CheckBox27.Size = New System.Drawing.Size(80, 17)
        CheckBox27.TabIndex = 4
        CheckBox27.Text = "Playmaking"
        CheckBox27.UseVisualStyleBackColor = True
        CheckBox28.AutoSize = True
        CheckBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox28.Location = New System.Drawing.Point(7, 87)
        CheckBox28.Name = "CheckBox28"
        CheckBox28.Size = New System.Drawing.Size(69, 17)
        CheckBox28.TabIndex = 3
        CheckBox28.Text = "Reaction"
        CheckBox28.UseVisualStyleBackColor = True
        CheckBox29.AutoSize = True
        CheckBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox29.Location = New System.Drawing.Point(7, 64)
        CheckBox29.Name = "CheckBox29"
        CheckBox29.Size = New System.Drawing.Size(83, 17)
        CheckBox29.TabIndex = 2
        CheckBox29.Text = "Positionning"
        CheckBox29.UseVisualStyleBackColor = True
        CheckBox30.AutoSize = True
        CheckBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox30.Location = New System.Drawing.Point(7, 41)
        CheckBox30.Name = "CheckBox30"
        CheckBox30.Size = New System.Drawing.Size(108, 17)
        CheckBox30.TabIndex = 1
        CheckBox30.Text = "Tactical Dribbling"
        CheckBox30.UseVisualStyleBackColor = True
        CheckBox31.AutoSize = True
        CheckBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBox31.Location = New System.Drawing.Point(7, 18)
        CheckBox31.Name = "CheckBox31"
        CheckBox31.Size = New System.Drawing.Size(67, 17)
        CheckBox31.TabIndex = 0
        CheckBox31.Text = "Dribbling"
        CheckBox31.UseVisualStyleBackColor = True
        ContextMenuStrip1166.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ContextMenuStrip1166.Items.AddRange(New System.Windows.Forms.ToolStripItem() {RemoveSelectedTeamToolStripMenuItem, DeleteSelectedTeamToolStripMenuItem})
        ContextMenuStrip1166.Name = "ContextMenuStrip4"
        ContextMenuStrip1166.Size = New System.Drawing.Size(226, 48)
        RemoveSelectedTeamToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.delete2
        RemoveSelectedTeamToolStripMenuItem.Name = "RemoveSelectedTeamToolStripMenuItem"
        RemoveSelectedTeamToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        RemoveSelectedTeamToolStripMenuItem.Text = "Remove Selected Nationality"
        DeleteSelectedTeamToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.eraser
        DeleteSelectedTeamToolStripMenuItem.Name = "DeleteSelectedTeamToolStripMenuItem"
        DeleteSelectedTeamToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        DeleteSelectedTeamToolStripMenuItem.Text = "Delete Selected Nationality"
        ToolTip1.IsBalloon = True
        ToolTip1.ShowAlways = True
        ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        ToolTip1.ToolTipTitle = "Tips"
        ImageListSub_Tab.ImageStream = CType(resources.GetObject("ImageListSub_Tab.ImageStream"), System.Windows.Forms.ImageListStreamer)
        ImageListSub_Tab.TransparentColor = System.Drawing.Color.Transparent
        ImageListSub_Tab.Images.SetKeyName(0, "Info.png")
        ImageListSub_Tab.Images.SetKeyName(1, "Skills.png")
        ImageListSub_Tab.Images.SetKeyName(2, "Accept.png")
        ImageListSub_Tab.Images.SetKeyName(3, "Face.png")
        ImageListSub_Tab.Images.SetKeyName(4, "formation.png")
        ImageListSub_Tab.Images.SetKeyName(5, "Kits.png")
        ImageListSub_Tab.Images.SetKeyName(6, "Stadiums.png")
        ImageListSub_Tab.Images.SetKeyName(7, "Balls.png")
        ImageListSub_Tab.Images.SetKeyName(8, "Star.png")
        ImageListSub_Tab.Images.SetKeyName(9, "OK.png")
        ImageListSub_Tab.Images.SetKeyName(10, "No.png")
        ImageListSub_Tab.Images.SetKeyName(11, "C01.png")
        ImageListSub_Tab.Images.SetKeyName(12, "S_card.png")
        ImageListSub_Tab.Images.SetKeyName(13, "P_card.png")
        ImageListSub_Tab.Images.SetKeyName(14, "Banner.png")
        ImageListSub_Tab.Images.SetKeyName(15, "Tactic.png")
        ImageListSub_Tab.Images.SetKeyName(16, "names_edit.png")
        ImageListSub_Tab.Images.SetKeyName(17, "chart_pie.png")
        ImageListSub_Tab.Images.SetKeyName(18, "world.png")
        ImageListSub_Tab.Images.SetKeyName(19, "Strategy.png")
        ImageListSub_Tab.Images.SetKeyName(20, "Team_style.png")
        ImageListSub_Tab.Images.SetKeyName(21, "Formation.png")
        ImageListSub_Tab.Images.SetKeyName(22, "Boots.png")
        ImageListSub_Tab.Images.SetKeyName(23, "database.png")
        ImageListSub_Tab.Images.SetKeyName(24, "Edit.png")
        ImageListSub_Tab.Images.SetKeyName(25, "map.png")
        ImageListSub_Tab.Images.SetKeyName(26, "Leagues_Structure.png")
        ImageListSub_Tab.Images.SetKeyName(27, "Kits_20.png")
        ToolStrip_Main_Team.AutoSize = False
        ToolStrip_Main_Team.BackColor = System.Drawing.Color.LightGreen
        ToolStrip_Main_Team.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ToolStripButton_Refresh, ToolStripList_Countries, ToolStripSeparator1, ToolStripLabel2, ToolStripButtonSearchExact, ToolStripButtonSearchStartWith, ToolStripButtonSearchContains, ToolStripTextRecherche, ToolStripButtonCaseSensitive, ToolStripComboBox1, ToolStripSeparator5, ToolStripDropDownButton1, ToolStripComboBox_Search_Mode, ToolStripSeparator7})
        ToolStrip_Main_Team.Location = New System.Drawing.Point(0, 0)
        ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        ToolStrip_Main_Team.Size = New System.Drawing.Size(1008, 30)
        ToolStrip_Main_Team.TabIndex = 132
        ToolStrip_Main_Team.Text = "ToolStrip1"
        ToolStripButton_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        ToolStripButton_Refresh.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Refresh
        ToolStripButton_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        ToolStripButton_Refresh.Name = "ToolStripButton_Refresh"
        ToolStripButton_Refresh.Size = New System.Drawing.Size(23, 27)
        ToolStripButton_Refresh.Text = "Refresh"
        ToolStripList_Countries.AutoSize = False
        ToolStripList_Countries.MaxDropDownItems = 40
        ToolStripList_Countries.Name = "ToolStripList_Countries"
        ToolStripList_Countries.Size = New System.Drawing.Size(200, 23)
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        ToolStripLabel2.Name = "ToolStripLabel2"
        ToolStripLabel2.Size = New System.Drawing.Size(38, 27)
        ToolStripLabel2.Text = "Filters"
        ToolStripButtonSearchExact.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripButtonSearchExact.CheckOnClick = True
        ToolStripButtonSearchExact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        ToolStripButtonSearchExact.Image = Global.PROEVOEditeur2013.My.Resources.Resources.searchexact
        ToolStripButtonSearchExact.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        ToolStripButtonSearchExact.ImageTransparentColor = System.Drawing.Color.RoyalBlue
        ToolStripButtonSearchExact.Name = "ToolStripButtonSearchExact"
        ToolStripButtonSearchExact.Size = New System.Drawing.Size(28, 27)
        ToolStripButtonSearchExact.Text = "ToolStripButton1"
        ToolStripButtonSearchExact.ToolTipText = "Search ""Exact"""
        ToolStripButtonSearchStartWith.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripButtonSearchStartWith.CheckOnClick = True
        ToolStripButtonSearchStartWith.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        ToolStripButtonSearchStartWith.Image = Global.PROEVOEditeur2013.My.Resources.Resources.searchstart
        ToolStripButtonSearchStartWith.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        ToolStripButtonSearchStartWith.ImageTransparentColor = System.Drawing.Color.Magenta
        ToolStripButtonSearchStartWith.Name = "ToolStripButtonSearchStartWith"
        ToolStripButtonSearchStartWith.Size = New System.Drawing.Size(28, 27)
        ToolStripButtonSearchStartWith.Text = "ToolStripButton1"
        ToolStripButtonSearchStartWith.ToolTipText = "Search ""Start with"""
        ToolStripButtonSearchContains.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripButtonSearchContains.CheckOnClick = True
        ToolStripButtonSearchContains.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        ToolStripButtonSearchContains.Image = Global.PROEVOEditeur2013.My.Resources.Resources.searchcontains
        ToolStripButtonSearchContains.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        ToolStripButtonSearchContains.ImageTransparentColor = System.Drawing.Color.Magenta
        ToolStripButtonSearchContains.Name = "ToolStripButtonSearchContains"
        ToolStripButtonSearchContains.Size = New System.Drawing.Size(28, 27)
        ToolStripButtonSearchContains.Text = "ToolStripButton1"
        ToolStripButtonSearchContains.ToolTipText = "Search ""Contains"""
        ToolStripTextRecherche.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        ToolStripTextRecherche.Size = New System.Drawing.Size(130, 30)
        ToolStripTextRecherche.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolStripButtonCaseSensitive.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripButtonCaseSensitive.CheckOnClick = True
        ToolStripButtonCaseSensitive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        ToolStripButtonCaseSensitive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        ToolStripButtonCaseSensitive.Image = Global.PROEVOEditeur2013.My.Resources.Resources.casesensitive
        ToolStripButtonCaseSensitive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        ToolStripButtonCaseSensitive.ImageTransparentColor = System.Drawing.Color.Magenta
        ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        ToolStripButtonCaseSensitive.Size = New System.Drawing.Size(28, 27)
        ToolStripButtonCaseSensitive.ToolTipText = "Case sensitive"
        ToolStripComboBox1.Items.AddRange(New Object() {"Sorted by Index", "Sorted by ID"})
        ToolStripComboBox1.MaxDropDownItems = 22
        ToolStripComboBox1.Name = "ToolStripComboBox1"
        ToolStripComboBox1.Size = New System.Drawing.Size(150, 30)
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ToolStripSeparator5.Size = New System.Drawing.Size(6, 30)
        ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {ImportToolStripMenuItem, ExportToolStripMenuItem, ToolStripSeparator4, GenerateNewTeamToolStripMenuItem})
        ToolStripDropDownButton1.Image = Global.PROEVOEditeur2013.My.Resources.Resources.toolbox
        ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 27)
        ToolStripDropDownButton1.Text = "TOOLS"
        ImportToolStripMenuItem.Enabled = False
        ImportToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Import
        ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        ImportToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        ImportToolStripMenuItem.Text = "Import..."
        ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {CountriesAstxtFileToolStripMenuItem, CountriesAscsvFileToolStripMenuItem})
        ExportToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Export
        ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        ExportToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        ExportToolStripMenuItem.Text = "Export..."
        CountriesAstxtFileToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.document_text
        CountriesAstxtFileToolStripMenuItem.Name = "CountriesAstxtFileToolStripMenuItem"
        CountriesAstxtFileToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        CountriesAstxtFileToolStripMenuItem.Text = "Countries as .txt file"
        CountriesAscsvFileToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.document_excel_csv
        CountriesAscsvFileToolStripMenuItem.Name = "CountriesAscsvFileToolStripMenuItem"
        CountriesAscsvFileToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        CountriesAscsvFileToolStripMenuItem.Text = "Countries as .csv file"
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        ToolStripSeparator4.Size = New System.Drawing.Size(180, 6)
        GenerateNewTeamToolStripMenuItem.Enabled = False
        GenerateNewTeamToolStripMenuItem.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Add_Teams
        GenerateNewTeamToolStripMenuItem.Name = "GenerateNewTeamToolStripMenuItem"
        GenerateNewTeamToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        GenerateNewTeamToolStripMenuItem.Text = "Add new Countrie(s)"
        ToolStripComboBox_Search_Mode.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripComboBox_Search_Mode.AutoSize = False
        ToolStripComboBox_Search_Mode.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolStripComboBox_Search_Mode.Items.AddRange(New Object() {"Name", "ID", "Index"})
        ToolStripComboBox_Search_Mode.Name = "ToolStripComboBox_Search_Mode"
        ToolStripComboBox_Search_Mode.Size = New System.Drawing.Size(65, 21)
        ToolStripComboBox_Search_Mode.ToolTipText = "Search Mode"
        ToolStripSeparator7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        ToolStripSeparator7.Name = "ToolStripSeparator7"
        ToolStripSeparator7.Size = New System.Drawing.Size(6, 30)
        PictureBox1.Image = Global.PROEVOEditeur2013.My.Resources.Resources.kitFrance
        PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PictureBox1.Location = New System.Drawing.Point(782, 6)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(164, 384)
        PictureBox1.TabIndex = 74
        PictureBox1.TabStop = False
        TabControl4.Controls.Add(TabPage43)
        TabControl4.Controls.Add(TabPage38)
        TabControl4.Controls.Add(TabPage44)
        TabControl4.Controls.Add(TabPage42)
        TabControl4.Controls.Add(TabPage51)
        TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        TabControl4.ImageList = ImageListSub_Tab
        TabControl4.Location = New System.Drawing.Point(0, 30)
        TabControl4.Name = "TabControl4"
        TabControl4.SelectedIndex = 0
        TabControl4.Size = New System.Drawing.Size(1008, 695)
        TabControl4.TabIndex = 133
        TabPage43.BackColor = System.Drawing.Color.WhiteSmoke
        TabPage43.Controls.Add(Button_Sel_Kitserver)
        TabPage43.Controls.Add(Label882)
        TabPage43.Controls.Add(ButtonRemoveKitserver)
        TabPage43.Controls.Add(CheckBoxLoadInfoKitserver)
        TabPage43.Controls.Add(TextBoxKitserverPath)
        TabPage43.Controls.Add(Button24)
        TabPage43.Controls.Add(GroupBox118)
        TabPage43.Controls.Add(ButtonDocs)
        TabPage43.Controls.Add(GroupBox111)
        TabPage43.Controls.Add(GroupBox115)
        TabPage43.Controls.Add(BtnInstallKitserver)
        TabPage43.Controls.Add(BtnConfigEXE)
        TabPage43.ImageIndex = 0
        TabPage43.Location = New System.Drawing.Point(4, 27)
        TabPage43.Name = "TabPage43"
        TabPage43.Padding = New System.Windows.Forms.Padding(3)
        TabPage43.Size = New System.Drawing.Size(1000, 664)
        TabPage43.TabIndex = 0
        TabPage43.Text = "Kitserver Infos"
        TabPage43.UseVisualStyleBackColor = True
        Button_Sel_Kitserver.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Sel_Kitserver.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Button_Sel_Kitserver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Button_Sel_Kitserver.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button_Sel_Kitserver.Location = New System.Drawing.Point(933, 27)
        Button_Sel_Kitserver.Name = "Button_Sel_Kitserver"
        Button_Sel_Kitserver.Size = New System.Drawing.Size(25, 25)
        Button_Sel_Kitserver.TabIndex = 22
        ToolTip1.SetToolTip(Button_Sel_Kitserver, "Select your kitserver folder manually")
        Button_Sel_Kitserver.UseVisualStyleBackColor = True
        Label882.AutoSize = True
        Label882.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label882.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label882.Location = New System.Drawing.Point(286, 10)
        Label882.Name = "Label882"
        Label882.Size = New System.Drawing.Size(108, 13)
        Label882.TabIndex = 21
        Label882.Text = "Kitserver path :"
        ButtonRemoveKitserver.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        ButtonRemoveKitserver.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ButtonRemoveKitserver.Location = New System.Drawing.Point(146, 7)
        ButtonRemoveKitserver.Name = "ButtonRemoveKitserver"
        ButtonRemoveKitserver.Size = New System.Drawing.Size(134, 38)
        ButtonRemoveKitserver.TabIndex = 20
        ButtonRemoveKitserver.Text = "Remove Kitserver"
        ButtonRemoveKitserver.UseVisualStyleBackColor = True
        CheckBoxLoadInfoKitserver.AutoSize = True
        CheckBoxLoadInfoKitserver.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxLoadInfoKitserver.Location = New System.Drawing.Point(289, 57)
        CheckBoxLoadInfoKitserver.Name = "CheckBoxLoadInfoKitserver"
        CheckBoxLoadInfoKitserver.Size = New System.Drawing.Size(123, 17)
        CheckBoxLoadInfoKitserver.TabIndex = 19
        CheckBoxLoadInfoKitserver.Text = "Show Kitserver Infos"
        CheckBoxLoadInfoKitserver.UseVisualStyleBackColor = True
        TextBoxKitserverPath.Location = New System.Drawing.Point(289, 30)
        TextBoxKitserverPath.Name = "TextBoxKitserverPath"
        TextBoxKitserverPath.Size = New System.Drawing.Size(638, 20)
        TextBoxKitserverPath.TabIndex = 18
        Button24.Enabled = False
        Button24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button24.Location = New System.Drawing.Point(567, 208)
        Button24.Name = "Button24"
        Button24.Size = New System.Drawing.Size(223, 32)
        Button24.TabIndex = 17
        Button24.Text = "Generate map face and hair.txt"
        Button24.UseVisualStyleBackColor = True
        GroupBox118.Controls.Add(BtnLoadConfig)
        GroupBox118.Controls.Add(BtnSaveConfig)
        GroupBox118.Controls.Add(TextBoxConfig)
        GroupBox118.Location = New System.Drawing.Point(202, 95)
        GroupBox118.Name = "GroupBox118"
        GroupBox118.Size = New System.Drawing.Size(346, 414)
        GroupBox118.TabIndex = 17
        GroupBox118.TabStop = False
        GroupBox118.Text = "Config.txt"
        BtnLoadConfig.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        BtnLoadConfig.ImeMode = System.Windows.Forms.ImeMode.NoControl
        BtnLoadConfig.Location = New System.Drawing.Point(6, 20)
        BtnLoadConfig.Name = "BtnLoadConfig"
        BtnLoadConfig.Size = New System.Drawing.Size(150, 38)
        BtnLoadConfig.TabIndex = 4
        BtnLoadConfig.Text = "Load Config.txt"
        BtnLoadConfig.UseVisualStyleBackColor = True
        BtnSaveConfig.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        BtnSaveConfig.ImeMode = System.Windows.Forms.ImeMode.NoControl
        BtnSaveConfig.Location = New System.Drawing.Point(7, 370)
        BtnSaveConfig.Name = "BtnSaveConfig"
        BtnSaveConfig.Size = New System.Drawing.Size(150, 38)
        BtnSaveConfig.TabIndex = 7
        BtnSaveConfig.Text = "Save Config.txt"
        BtnSaveConfig.UseVisualStyleBackColor = True
        TextBoxConfig.Font = New System.Drawing.Font("Verdana", 8.25!)
        TextBoxConfig.Location = New System.Drawing.Point(6, 64)
        TextBoxConfig.Multiline = True
        TextBoxConfig.Name = "TextBoxConfig"
        TextBoxConfig.ScrollBars = System.Windows.Forms.ScrollBars.Both
        TextBoxConfig.Size = New System.Drawing.Size(331, 303)
        TextBoxConfig.TabIndex = 5
        ButtonDocs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        ButtonDocs.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ButtonDocs.Location = New System.Drawing.Point(146, 51)
        ButtonDocs.Name = "ButtonDocs"
        ButtonDocs.Size = New System.Drawing.Size(134, 38)
        ButtonDocs.TabIndex = 16
        ButtonDocs.Text = "Documentation"
        ButtonDocs.UseVisualStyleBackColor = True
        GroupBox111.Controls.Add(RBtnSortTeam)
        GroupBox111.Controls.Add(RBtnDefault)
        GroupBox111.Controls.Add(Button23)
        GroupBox111.Enabled = False
        GroupBox111.Location = New System.Drawing.Point(566, 109)
        GroupBox111.Name = "GroupBox111"
        GroupBox111.Size = New System.Drawing.Size(187, 90)
        GroupBox111.TabIndex = 16
        GroupBox111.TabStop = False
        GroupBox111.Text = "Players ID List"
        RBtnSortTeam.AutoSize = True
        RBtnSortTeam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RBtnSortTeam.Location = New System.Drawing.Point(74, 22)
        RBtnSortTeam.Name = "RBtnSortTeam"
        RBtnSortTeam.Size = New System.Drawing.Size(88, 17)
        RBtnSortTeam.TabIndex = 2
        RBtnSortTeam.TabStop = True
        RBtnSortTeam.Text = "Sort by Team"
        RBtnSortTeam.UseVisualStyleBackColor = True
        RBtnDefault.AutoSize = True
        RBtnDefault.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RBtnDefault.Location = New System.Drawing.Point(6, 22)
        RBtnDefault.Name = "RBtnDefault"
        RBtnDefault.Size = New System.Drawing.Size(59, 17)
        RBtnDefault.TabIndex = 1
        RBtnDefault.TabStop = True
        RBtnDefault.Text = "Default"
        RBtnDefault.UseVisualStyleBackColor = True
        Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button23.Location = New System.Drawing.Point(6, 48)
        Button23.Name = "Button23"
        Button23.Size = New System.Drawing.Size(168, 32)
        Button23.TabIndex = 0
        Button23.Text = "Generate Players ID List"
        Button23.UseVisualStyleBackColor = True
        GroupBox115.Controls.Add(TextBox_krun)
        GroupBox115.Controls.Add(Label929)
        GroupBox115.Controls.Add(TextBox_sides)
        GroupBox115.Controls.Add(Label917)
        GroupBox115.Controls.Add(TextBoxspeeder)
        GroupBox115.Controls.Add(Label1027)
        GroupBox115.Controls.Add(TextBoxkset)
        GroupBox115.Controls.Add(Label1026)
        GroupBox115.Controls.Add(TextBoxkload)
        GroupBox115.Controls.Add(Label1025)
        GroupBox115.Controls.Add(TextBoxafsio)
        GroupBox115.Controls.Add(Label1038)
        GroupBox115.Controls.Add(TextBoxBallserv)
        GroupBox115.Controls.Add(TextBoxBootserv)
        GroupBox115.Controls.Add(Label474)
        GroupBox115.Controls.Add(Label512)
        GroupBox115.Controls.Add(TextBoxStadium)
        GroupBox115.Controls.Add(TextBoxTime)
        GroupBox115.Controls.Add(Label440)
        GroupBox115.Controls.Add(Label441)
        GroupBox115.Controls.Add(TextBoxCamera)
        GroupBox115.Controls.Add(Label442)
        GroupBox115.Controls.Add(TextBoxrwdata)
        GroupBox115.Controls.Add(TextBoxsched)
        GroupBox115.Controls.Add(Label436)
        GroupBox115.Controls.Add(Label435)
        GroupBox115.Controls.Add(TextBoxfserv)
        GroupBox115.Controls.Add(TextBoxafs2fs)
        GroupBox115.Controls.Add(TextBoxlodmixer)
        GroupBox115.Controls.Add(Label434)
        GroupBox115.Controls.Add(Label433)
        GroupBox115.Controls.Add(TextBoxkserv)
        GroupBox115.Controls.Add(Label432)
        GroupBox115.Controls.Add(Label430)
        GroupBox115.Controls.Add(Label400)
        GroupBox115.Controls.Add(TextBoxSetupVer)
        GroupBox115.Location = New System.Drawing.Point(6, 95)
        GroupBox115.Name = "GroupBox115"
        GroupBox115.Size = New System.Drawing.Size(190, 567)
        GroupBox115.TabIndex = 15
        GroupBox115.TabStop = False
        GroupBox115.Text = "Kitserver exe and  dll version"
        TextBox_krun.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBox_krun.Location = New System.Drawing.Point(113, 47)
        TextBox_krun.Name = "TextBox_krun"
        TextBox_krun.ReadOnly = True
        TextBox_krun.Size = New System.Drawing.Size(60, 21)
        TextBox_krun.TabIndex = 44
        Label929.AutoSize = True
        Label929.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label929.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label929.Location = New System.Drawing.Point(6, 52)
        Label929.Name = "Label929"
        Label929.Size = New System.Drawing.Size(73, 13)
        Label929.TabIndex = 43
        Label929.Text = "krun.exe :"
        TextBox_sides.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBox_sides.Location = New System.Drawing.Point(112, 398)
        TextBox_sides.Name = "TextBox_sides"
        TextBox_sides.ReadOnly = True
        TextBox_sides.Size = New System.Drawing.Size(60, 21)
        TextBox_sides.TabIndex = 42
        Label917.AutoSize = True
        Label917.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label917.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label917.Location = New System.Drawing.Point(5, 403)
        Label917.Name = "Label917"
        Label917.Size = New System.Drawing.Size(69, 13)
        Label917.TabIndex = 41
        Label917.Text = "sides.dll :"
        TextBoxspeeder.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxspeeder.Location = New System.Drawing.Point(113, 425)
        TextBoxspeeder.Name = "TextBoxspeeder"
        TextBoxspeeder.ReadOnly = True
        TextBoxspeeder.Size = New System.Drawing.Size(60, 21)
        TextBoxspeeder.TabIndex = 40
        Label1027.AutoSize = True
        Label1027.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label1027.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1027.Location = New System.Drawing.Point(6, 430)
        Label1027.Name = "Label1027"
        Label1027.Size = New System.Drawing.Size(88, 13)
        Label1027.TabIndex = 39
        Label1027.Text = "speeder.dll :"
        TextBoxkset.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxkset.Location = New System.Drawing.Point(113, 290)
        TextBoxkset.Name = "TextBoxkset"
        TextBoxkset.ReadOnly = True
        TextBoxkset.Size = New System.Drawing.Size(60, 21)
        TextBoxkset.TabIndex = 38
        Label1026.AutoSize = True
        Label1026.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label1026.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1026.Location = New System.Drawing.Point(6, 295)
        Label1026.Name = "Label1026"
        Label1026.Size = New System.Drawing.Size(63, 13)
        Label1026.TabIndex = 37
        Label1026.Text = "kset.dll :"
        TextBoxkload.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxkload.Location = New System.Drawing.Point(113, 236)
        TextBoxkload.Name = "TextBoxkload"
        TextBoxkload.ReadOnly = True
        TextBoxkload.Size = New System.Drawing.Size(60, 21)
        TextBoxkload.TabIndex = 36
        Label1025.AutoSize = True
        Label1025.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label1025.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1025.Location = New System.Drawing.Point(6, 241)
        Label1025.Name = "Label1025"
        Label1025.Size = New System.Drawing.Size(71, 13)
        Label1025.TabIndex = 35
        Label1025.Text = "kload.dll :"
        TextBoxafsio.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxafsio.Location = New System.Drawing.Point(113, 101)
        TextBoxafsio.Name = "TextBoxafsio"
        TextBoxafsio.ReadOnly = True
        TextBoxafsio.Size = New System.Drawing.Size(60, 21)
        TextBoxafsio.TabIndex = 34
        Label1038.AutoSize = True
        Label1038.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label1038.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1038.Location = New System.Drawing.Point(6, 106)
        Label1038.Name = "Label1038"
        Label1038.Size = New System.Drawing.Size(67, 13)
        Label1038.TabIndex = 33
        Label1038.Text = "afsio.dll :"
        TextBoxBallserv.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxBallserv.Location = New System.Drawing.Point(113, 155)
        TextBoxBallserv.Name = "TextBoxBallserv"
        TextBoxBallserv.ReadOnly = True
        TextBoxBallserv.Size = New System.Drawing.Size(60, 21)
        TextBoxBallserv.TabIndex = 32
        TextBoxBootserv.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxBootserv.Location = New System.Drawing.Point(113, 128)
        TextBoxBootserv.Name = "TextBoxBootserv"
        TextBoxBootserv.ReadOnly = True
        TextBoxBootserv.Size = New System.Drawing.Size(60, 21)
        TextBoxBootserv.TabIndex = 31
        Label474.AutoSize = True
        Label474.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label474.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label474.Location = New System.Drawing.Point(6, 160)
        Label474.Name = "Label474"
        Label474.Size = New System.Drawing.Size(72, 13)
        Label474.TabIndex = 30
        Label474.Text = "bserv.dll :"
        Label512.AutoSize = True
        Label512.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Label512.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label512.Location = New System.Drawing.Point(6, 133)
        Label512.Name = "Label512"
        Label512.Size = New System.Drawing.Size(93, 13)
        Label512.TabIndex = 29
        Label512.Text = "bootserv.dll :"
        TextBoxStadium.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        TextBoxStadium.Location = New System.Drawing.Point(113, 452)
    End Sub

End Class
